' Packs recent diagnostic files into one zip in the application folder and shows it in Explorer.
' Button1 hides the form and takes a screenshot through Form1. It copies each file under conf, Log
' and logs last written within three days, plus the screenshot, into a fresh TempZip folder. It
' then zips that folder, cuts the zip into byte-sliced parts if it exceeds 1 GB and deletes the
' copies. Any exception ends in a message box, and the form is shown again either way.
Imports System.IO
Imports System.IO.Compression

Public Class OneClickErrorForm
    Private Sub CanCelButton_Click(sender As Object, e As EventArgs) Handles CanCelButton.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()

        Try
            Dim basePath As String = AppDomain.CurrentDomain.BaseDirectory
            Dim folders As String() = {"conf", "Log", "logs"}
            Dim cutoffDate As Date = [DateTime].Now.AddDays(-3) ' 設定三天前為篩選時間

            Dim tempFolder As String = Path.Combine(basePath, "TempZip")
            Dim zipPath As String = Path.Combine(basePath, "打包的LOG檔案_" & Now.ToString("yyyyMMdd-HHmmss") & ".zip")
            Dim sizeLimit As Long = 1L * 1024 * 1024 * 1024 ' 1 GB

            ' 刪除暫存資料夾（若已存在），然後建立新資料夾
            If Directory.Exists(tempFolder) Then Directory.Delete(tempFolder, True)
            Directory.CreateDirectory(tempFolder)

            ' 截圖
            Dim screenshotName = "截圖_" & Now.ToString("yyyyMMdd_HHmmss") & ".jpg"
            Dim screenshotPath = Path.Combine(basePath, screenshotName)
            ' The capture is written to the base folder and moved into TempZip only if the file
            ' exists afterwards, so a capture that leaves no file does not block packing.
            Form1.TakePhotoOneClick(screenshotPath)

            ' 複製符合時間條件的檔案到暫存資料夾
            For Each folder In folders
                Dim folderPath As String = Path.Combine(basePath, folder)
                If Directory.Exists(folderPath) Then
                    For Each filePath In Directory.GetFiles(folderPath, "*", SearchOption.AllDirectories)
                        ' The cutoff is exactly three days before the click, not a calendar-day
                        ' boundary: at 10:00, a file written 71 hours earlier is kept and one
                        ' written 73 hours earlier is not.
                        If File.GetLastWriteTime(filePath) >= cutoffDate Then
                            Dim relativePath As String = GetRelativePath(basePath, filePath)
                            ' Paths relative to basePath give the archive conf, Log and logs
                            ' folders. TempZip is not under any scanned folder, so it is never
                            ' copied into itself.
                            Dim destination As String = Path.Combine(tempFolder, relativePath)
                            Directory.CreateDirectory(Path.GetDirectoryName(destination))
                            File.Copy(filePath, destination, True)
                        End If
                    Next
                End If
            Next

            ' 如果有截圖，則把截圖放入暫存資料夾
            If File.Exists(screenshotPath) Then
                File.Copy(screenshotPath, Path.Combine(tempFolder, screenshotName), True)
                File.Delete(screenshotPath)
            End If

            ' 若zip檔已經存在，刪除舊的
            If File.Exists(zipPath) Then File.Delete(zipPath)

            ' 壓縮（使用Optimal）
            ZipFile.CreateFromDirectory(tempFolder, zipPath, System.IO.Compression.CompressionLevel.Optimal, False)

            ' 檢查壓縮檔大小
            Dim zipInfo As New FileInfo(zipPath)
            If zipInfo.Length > sizeLimit Then
                Dim partNum As Integer = 1
                Using zipStream As FileStream = File.OpenRead(zipPath)
                    Dim buffer(10 * 1024 * 1024 - 1) As Byte ' 設置緩衝區為 10 MB 以提高效能
                    Dim bytesReadTotal As Long = 0
                    Dim bytesRead As Integer

                    Dim partStream As FileStream = File.Create(zipPath.Replace(".zip", $"_part{partNum}.zip"))

                    Do
                        bytesRead = zipStream.Read(buffer, 0, buffer.Length)
                        ' A part takes whole 10 MB reads until the next would pass 1 GB, so with
                        ' full reads the first part ends after 102 reads at 1,069,547,520 bytes.
                        ' Joining the parts in order restores the archive.
                        If bytesReadTotal + bytesRead > sizeLimit Then
                            partStream.Close()
                            partNum += 1
                            partStream = File.Create(zipPath.Replace(".zip", $"_part{partNum}.zip"))
                            bytesReadTotal = 0
                        End If

                        partStream.Write(buffer, 0, bytesRead)
                        bytesReadTotal += bytesRead
                    Loop While bytesRead > 0

                    partStream.Close()
                End Using
                ' After a split only the parts remain, which is why selectedFile below falls back
                ' to the _part1 name.
                File.Delete(zipPath) ' 刪除原始大型壓縮檔
            End If

            ' 清理暫存資料夾
            Directory.Delete(tempFolder, True)

            ' 提示使用者打包完成
            MessageBox.Show("打包完成！", "完成", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' 開啟資料夾
            Dim selectedFile As String = If(File.Exists(zipPath), zipPath, zipPath.Replace(".zip", "_part1.zip"))
            Dim explorerPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Windows), "explorer.exe")

            If File.Exists(selectedFile) Then
                Dim psi As New ProcessStartInfo(explorerPath) With {
                .Arguments = $"/select,""{selectedFile}""",
                .UseShellExecute = True
            }
                Process.Start(psi)
            Else
                Dim psi As New ProcessStartInfo(explorerPath) With {
                .Arguments = $"""{AppDomain.CurrentDomain.BaseDirectory}""",
                .UseShellExecute = True
            }
                Process.Start(psi)
            End If

        Catch ex As Exception
            MessageBox.Show("壓縮時發生錯誤：" & ex.Message)
        End Try

        ' Runs after success and after a caught error alike.
        Me.Show()
    End Sub

    ''' <summary>
    ''' Each read is capped at what is left of the current part, so every part but the last is
    ''' exactly maxPartSize: a 2.5 MB file with a 1 MB limit gives 1, 1 and 0.5 MB. The source file
    ''' is left in place.
    ''' </summary>
    Private Sub SplitZipFile(zipPath As String, maxPartSize As Long)
        Dim bufferSize As Integer = &H100000 ' 1 MB buffer

        Dim buffer(bufferSize - 1) As Byte
        Dim partNumber As Integer = 1

        Using inputStream As New FileStream(zipPath, FileMode.Open, FileAccess.Read)
            While inputStream.Position < inputStream.Length
                Dim outputPath As String = Path.Combine(Path.GetDirectoryName(zipPath), $"{Path.GetFileNameWithoutExtension(zipPath)}_part{partNumber}.zip")
                Using outputStream As New FileStream(outputPath, FileMode.Create, FileAccess.Write)
                    Dim bytesWritten As Long = 0
                    While bytesWritten < maxPartSize AndAlso inputStream.Position < inputStream.Length
                        Dim bytesToRead As Integer = CInt(Math.Min(bufferSize, maxPartSize - bytesWritten))
                        Dim bytesRead As Integer = inputStream.Read(buffer, 0, bytesToRead)
                        outputStream.Write(buffer, 0, bytesRead)
                        bytesWritten += bytesRead
                    End While
                End Using
                partNumber += 1
            End While
        End Using
    End Sub

    Public Function GetRelativePath(basePath As String, fullPath As String) As String
        Dim directorySeparatorStr As String = Path.DirectorySeparatorChar.ToString()
        ' The trailing separator makes Uri treat basePath as a folder; without it the result would
        ' start with that folder's own name. For C:\app and C:\app\conf\a b.txt the relative URI
        ' is conf/a%20b.txt, which becomes conf\a b.txt.
        If Not basePath.EndsWith(directorySeparatorStr) Then
            basePath &= directorySeparatorStr
        End If

        Dim baseUri As New Uri(basePath, UriKind.Absolute)
        Dim fileUri As New Uri(fullPath, UriKind.Absolute)
        Dim relativeUri As Uri = baseUri.MakeRelativeUri(fileUri)
        Return Uri.UnescapeDataString(relativeUri.ToString()).Replace("/"c, Path.DirectorySeparatorChar)
    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Shell("explorer.exe """ & AppDomain.CurrentDomain.BaseDirectory & """", AppWinStyle.NormalFocus)
    End Sub
End Class
