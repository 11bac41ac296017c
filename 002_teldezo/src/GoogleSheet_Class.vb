Imports System.IO
Imports System.Text
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Services
Imports Google.Apis.Sheets.v4
Imports Google.Apis.Sheets.v4.Data ' 加入此行以解決型別解析問題

''' <summary>
''' Wraps a Google Sheets API client that reads column A of, and writes single rows to, the sheet
''' whose title matches "teldezo" in any letter case. InitializeService must run first: it decrypts
''' a service-account JSON file from the application folder, builds a scoped credential and stores
''' the SheetsService that the other methods call through. Each public operation first resolves the
''' real sheet title through GetSheetNameIgnoreCase and then builds an A1-notation range from it.
''' Public methods catch errors, log them through Form1.writeLog and return sentinel values (-999,
''' 0, an empty list) or simply return. WriteDataLastRow also stores the row it wrote in
''' Form1.GoogleSheetIndex.
''' </summary>
Public Class GoogleSheet_Class
    Public 電腦名稱 As String
    Public 策略名稱 As String
    Public 表單ID As String
    Public GUID As String
    Private credential As GoogleCredential
    Private service As SheetsService
    ''' <summary>
    ''' Guards against rebuilding the client; it stays False when setup throws, so a later
    ''' InitializeService call tries again.
    ''' </summary>
    Public serviceInitialized As Boolean = False


    ''' <summary>
    ''' Folder that holds the encrypted credential file secret3.dat.
    ''' </summary>
    Dim mydocpath As String = AppDomain.CurrentDomain.BaseDirectory

    ' 初始化 Google Sheets API 服務
    Public Sub InitializeService()
        If Not serviceInitialized Then
            Try
                ' 定義 Google Sheets API 的範圍
                Dim scopes As String() = {SheetsService.Scope.Spreadsheets}

                ' 應用程式名稱（可隨意設定）
                Dim applicationName As String = "Trading Sheet Writer"

                ' 解密並取得 JSON 字串
                Dim filepath = mydocpath & "\secret3.dat"
                Dim password As String = "YOUR_SECRET_PASSWORD"
                ' The decrypted text is the service-account JSON that GoogleCredential.FromStream
                ' reads below.
                Dim goldsheetID As String = Decrypt(File.ReadAllText(filepath, Encoding.UTF8), password)

                ' 將 JSON 字串轉換為 Stream
                Dim json As MemoryStream = New MemoryStream(Encoding.UTF8.GetBytes(goldsheetID))

                ' 建立 GoogleCredential
                credential = GoogleCredential.FromStream(json).CreateScoped(scopes)

                ' 初始化 Google Sheets API 服務
                service = New SheetsService(New BaseClientService.Initializer() With {
                .HttpClientInitializer = credential,
                .ApplicationName = applicationName
            })
                ' Set only after both credential and service exist; any exception above skips this
                ' line.
                serviceInitialized = True
            Catch ex As Exception
                Form1.writeLog("Google Sheets Service Account 初始化失敗: " & ex.Message, False)
            End Try
        End If
    End Sub

    ' 取得第一個工作表的名稱
    Private Function GetFirstSheetName(SpreadsheetId As String) As String
        Try

            ' Reads spreadsheet metadata; returns "" both when there are no sheets and on error.
            Dim spreadsheet As Spreadsheet = service.Spreadsheets.Get(SpreadsheetId).Execute()
            If spreadsheet.Sheets IsNot Nothing AndAlso spreadsheet.Sheets.Count > 0 Then
                Return spreadsheet.Sheets(0).Properties.Title ' 返回第一個工作表的名稱
            End If
            Return ""
        Catch ex As Exception
            Form1.writeLog("GetFirstSheetName 發生錯誤: " & ex.Message, False)
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Compares lowercased titles and returns the sheet's own spelling, so ranges built from it
    ''' match the real title; returns Nothing when no title matches or the request fails, which
    ''' callers test with IsNullOrEmpty.
    ''' </summary>
    Private Function GetSheetNameIgnoreCase(spreadsheetId As String, targetName As String) As String
        Try
            Dim spreadsheet = service.Spreadsheets.Get(spreadsheetId).Execute()
            For Each sheet As Sheet In spreadsheet.Sheets
                If sheet.Properties.Title.ToLower() = targetName.ToLower() Then
                    Return sheet.Properties.Title ' 返回原始的 title（可能是 teldezo 或 Teldezo）
                End If
            Next
            Return Nothing
        Catch ex As Exception
            Form1.writeLog("GetSheetNameIgnoreCase 錯誤: " & ex.Message, False)
            Return Nothing
        End Try
    End Function

    ' 搜尋特定值並返回對應行號
    Public Function GetRow(SpreadsheetId As String, searchValue As String) As Integer
        Try

            Dim sheetName = GetSheetNameIgnoreCase(SpreadsheetId, "teldezo")
            If String.IsNullOrEmpty(sheetName) Then
                Form1.writeLog("無法取得工作表名稱 GetRow", False)
                ' -999 marks a failure, kept apart from -1, which means the sheet was read but no
                ' cell matched.
                Return -999 ' 返回無效行號
            End If


            Dim range As String = $"{sheetName}!A:A" ' 搜尋 A 列
            Dim response As ValueRange = service.Spreadsheets.Values.Get(SpreadsheetId, range).Execute()

            If response.Values IsNot Nothing Then
                For i As Integer = 0 To response.Values.Count - 1
                    ' A row whose A cell is blank can come back with no entries, so Count is
                    ' checked before indexing; the match is an exact, case-sensitive string
                    ' comparison.
                    If response.Values(i).Count > 0 AndAlso response.Values(i)(0).ToString() = searchValue Then
                        ' Values are zero-based, sheet rows one-based: a match at index 4 is row
                        ' 5.
                        Return i + 1 ' 返回行號（從 1 開始）
                    End If
                Next
            End If

            Return -1 ' 如果為空，返回有效行號，但未找到
        Catch ex As Exception
            Form1.writeLog("GetRow 發生錯誤: " & ex.Message, False)
            Return -999 ' 返回無效行號
        End Try
    End Function

    ' 在最後一行寫入資料
    Public Sub WriteDataLastRow(SpreadsheetId As String, mydata As String())
        Try


            Dim sheetName = GetSheetNameIgnoreCase(SpreadsheetId, "teldezo")
            If String.IsNullOrEmpty(sheetName) Then
                Form1.writeLog("無法取得工作表名稱 WriteDataLastRow", False)
                Return
            End If


            ' 使用第一個空行寫入資料
            Dim lastRow As Integer = GetFirstEmptyRow(service, SpreadsheetId)
            Dim range As String = $"{sheetName}!A{lastRow}"

            WriteDataToSheet(service, mydata, range, SpreadsheetId)
            ' Set even when WriteDataToSheet logs a failure, because that method catches its own
            ' exceptions.
            Form1.GoogleSheetIndex = lastRow
        Catch ex As Exception
            Form1.writeLog("WriteDataLastRow 錯誤: " & ex.Message, False)
        End Try
    End Sub

    ' 在指定行寫入資料
    Public Sub WriteDataSpecifyRow(SpreadsheetId As String, mydata As String(), rowcount As Integer)
        Try


            Dim sheetName = GetSheetNameIgnoreCase(SpreadsheetId, "teldezo")
            If String.IsNullOrEmpty(sheetName) Then
                Form1.writeLog("無法取得工作表名稱 WriteDataSpecifyRow", False)
                Return
            End If


            ' rowcount is a one-based sheet row; only the start cell is named, and the values
            ' extend to the right from column A.
            Dim range As String = $"{sheetName}!A{rowcount}"
            WriteDataToSheet(service, mydata, range, SpreadsheetId)
        Catch ex As Exception
            Form1.writeLog("WriteDataSpecifyRow 錯誤: " & ex.Message, False)
        End Try
    End Sub

    ' 寫入資料到指定範圍
    Private Sub WriteDataToSheet(service As SheetsService, data As String(), range As String, SpreadsheetId As String)
        Try
            Dim values As IList(Of IList(Of Object)) = New List(Of IList(Of Object))
            ' The whole array becomes one row, element 0 in column A, element 1 in column B, and
            ' so on.
            Dim row As IList(Of Object) = New List(Of Object)(data)
            values.Add(row)

            Dim valueRange As ValueRange = New ValueRange With {
                .Values = values
            }

            Dim updateRequest = service.Spreadsheets.Values.Update(valueRange, SpreadsheetId, range)
            ' RAW stores each string as typed, without parsing numbers, dates or formulas.
            updateRequest.ValueInputOption = SpreadsheetsResource.ValuesResource.UpdateRequest.ValueInputOptionEnum.RAW
            updateRequest.Execute()
        Catch ex As Exception
            Form1.writeLog("WriteDataToSheet 錯誤: " & ex.Message, False)
        End Try
    End Sub

    ' 獲取最後一行行號 - 使用A欄有資料的最後一行
    Public Function GetLastRowOpen(SpreadsheetId As String) As Integer
        Return GetLastRow(service, SpreadsheetId)
    End Function

    Private Function GetLastRow(service As SheetsService, SpreadsheetId As String) As Integer
        Try

            Dim sheetName = GetSheetNameIgnoreCase(SpreadsheetId, "teldezo")
            If String.IsNullOrEmpty(sheetName) Then
                Form1.writeLog("無法取得工作表名稱 GetLastRow", False)
                Return 0
            End If


            ' 獲取 A 欄所有資料
            Dim range As String = $"{sheetName}!A:A"
            ' The API leaves out trailing empty rows, so the row count returned is the last row
            ' with a value in column A.
            Dim response As ValueRange = service.Spreadsheets.Values.Get(SpreadsheetId, range).Execute()

            ' Blank cells inside the range still count: A1 and A2 filled, A3 blank, A4 filled
            ' gives 4.
            If response.Values IsNot Nothing AndAlso response.Values.Count > 0 Then
                ' 有資料時，直接返回 response.Values.Count，代表 A欄最後有值的行
                Return response.Values.Count
            Else
                ' A欄完全沒有資料，返回0（這樣第一行空白行會返回1）
                Return 0
            End If
        Catch ex As Exception
            Form1.writeLog("GetLastRow 錯誤: " & ex.Message, False)
            ' 0 is returned for an empty column, a missing sheet and an error alike, so callers
            ' cannot tell them apart.
            Return 0
        End Try
    End Function

    ' 獲取所有 A 列值的新方法
    Public Function GetAllAColumnValues(SpreadsheetId As String) As List(Of String)
        ' Created before the Try so that after an error the caller still gets a list, holding
        ' whatever was added before it.
        Dim aColumnValues As New List(Of String)
        Try

            Dim sheetName = GetSheetNameIgnoreCase(SpreadsheetId, "teldezo")
            If String.IsNullOrEmpty(sheetName) Then
                Form1.writeLog("無法取得工作表名稱 GetAllAColumnValues", False)
                Return aColumnValues
            End If


            Dim range As String = $"{sheetName}!A:A" ' 獲取 A 列所有資料
            Dim response As ValueRange = service.Spreadsheets.Values.Get(SpreadsheetId, range).Execute()

            If response.Values IsNot Nothing AndAlso response.Values.Count > 0 Then
                For Each row In response.Values
                    ' Blank cells are skipped, so list positions do not match sheet row numbers.
                    If row.Count > 0 AndAlso Not String.IsNullOrEmpty(row(0).ToString()) Then
                        aColumnValues.Add(row(0).ToString())
                    End If
                Next
            End If

        Catch ex As Exception
            Form1.writeLog("GetAllAColumnValues 錯誤: " & ex.Message, False)
        End Try

        Return aColumnValues
    End Function

    ' 獲取第一個空行行號
    Private Function GetFirstEmptyRow(service As SheetsService, SpreadsheetId As String) As Integer
        ' Has no Try of its own; a failed request throws to the caller, which in WriteDataLastRow
        ' is caught and logged.
        Dim sheetName = GetSheetNameIgnoreCase(SpreadsheetId, "teldezo")
        If String.IsNullOrEmpty(sheetName) Then
            Return 1 ' 如果找不到工作表，返回第一行
        End If

        Dim range As String = $"{sheetName}!A:A"
        Dim response As ValueRange = service.Spreadsheets.Values.Get(SpreadsheetId, range).Execute()

        If response.Values Is Nothing Then
            Return 1 ' 空表，返回第一行
        End If

        ' 尋找第一個空行（A列為空）
        For i As Integer = 0 To response.Values.Count - 1
            ' Whitespace-only cells count as empty here, while GetAllAColumnValues skips only
            ' empty strings.
            If response.Values(i).Count = 0 OrElse String.IsNullOrWhiteSpace(response.Values(i)(0).ToString()) Then
                Return i + 1 ' 找到第一個空行
            End If
        Next

        ' 如果所有行都滿了，返回下一行
        Return response.Values.Count + 1
    End Function


End Class
