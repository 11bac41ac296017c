' Captures the form's own screen area as a JPEG, files it under dated folders and sends it to a
' Telegram chat, but only while quotes are fresh. A timer periodically pushes account and position
' figures, held in the TG_ string fields and several text boxes, as one row per machine to a
' Google Sheet. The same freshness rule gates that upload. Other members handle a countdown that
' locks ordering, cancelling a strategy's orders, persisting a hide setting and reopening the
' login dialog.
Imports System.IO
Imports System.Security.Cryptography
Imports QuoteCom
Imports Telegram.Bot
Imports Telegram.Bot.Types.Enums
Imports Telegram.Bot.Types

Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Time of the last received quote. Both the Telegram send and the sheet upload skip their work
	''' when this is more than 30 seconds old.
	''' </summary>
	Dim 收到報價時間 As DateTime

	''' <summary>
	''' Preformatted display strings. UpdateToGoogleSheet copies them as they are into the uploaded
	''' row.
	''' </summary>
	Dim TG_帳戶總市值 As String
	Dim TG_可動用保證金 As String
	Dim TG_買權Delta As String
	Dim TG_賣權Delta As String
	Dim TG_Delta總和 As String
	Dim TG_時間價值 As String
	Dim TG_期指 As String
	Dim TG_總點數 As String
	Dim TG_C點數 As String
	Dim TG_P點數 As String
	Dim TG_起始資金 As String
	Dim TG_獲利率 As String
	Dim TG_比值 As String
	Dim TG_手續費 As String
	Dim TG_獲利金額 As String

	''' <summary>
	''' Probes by writing and deleting a scratch file. Any exception, such as a missing folder or
	''' denied access, yields False, and an existing file of that name is overwritten.
	''' </summary>
	Public Function 資料夾可寫入(path As String) As Boolean
		Try
			Dim testFile As String = IO.Path.Combine(path, "temp_write_test.tmp")
			File.WriteAllText(testFile, "test")
			File.Delete(testFile)
			Return True
		Catch ex As Exception
			Return False
		End Try
	End Function
	Public Sub TakePhotoOld2(myfilename As String)
		Try
			' CopyFromScreen grabs whatever pixels are on screen, so the form is raised first to
			' keep overlapping windows out of the capture.
			TopMost = True
			Activate()
			Dim Location As New Point(Bounds.Left, Bounds.Top)
			Dim Size As New Size(Bounds.Width, Bounds.Height)
			Using Screen_Shot_New As New Bitmap(Size.Width, Size.Height)
				Using g As Graphics = Graphics.FromImage(Screen_Shot_New)
					g.CopyFromScreen(Location, New Point(0, 0), Size)
				End Using
				Dim currentDate As String = Now.ToString("yyyyMM")
				Dim currentDate1 As String = Now.ToString("yyyyMMdd")
				' Layout is 存圖路徑\yyyyMM\yyyyMMdd\file. CreateDirectory also builds any missing
				' parent folders.
				Dim mypath As String = IO.Path.Combine(設定.存圖路徑, currentDate, currentDate1)
				If Not IO.Directory.Exists(mypath) Then
					IO.Directory.CreateDirectory(mypath)
				End If
				Dim svpath As String = IO.Path.Combine(mypath, myfilename)
				Screen_Shot_New.Save(svpath, Imaging.ImageFormat.Jpeg)
				SendImageToTelegram(svpath)
				'----------------------------------------
			End Using
		Catch ex As Exception
			writeLog("截圖失敗：" & ex.Message, False)
		Finally
			' Runs on success and on failure, so the form never stays pinned on top after a
			' capture.
			TopMost = False
		End Try
	End Sub
	Public Sub TakePhotoOld(myfilename As String)
		TopMost = True
		Activate()
		'---------擷取畫面大小----------------------------------------
		Dim Location As New Point(Bounds.Left, Bounds.Top) '擷取的起始位置
		Dim Size As New Size(Bounds.Width, Bounds.Height) '擷取的大小
		Dim Screen_Shot_New As New Bitmap(Size.Width, Size.Height)
		Using g As Graphics = Graphics.FromImage(Screen_Shot_New)
			g.CopyFromScreen(Location, New Point(0, 0), Size)
		End Using
		'---------儲存-----------------------------------------
		Dim currentDate As String = Now.ToString("yyyyMM")
		Dim currentDate1 As String = Now.ToString("yyyyMMdd")
		' Folders are created one level at a time, and only when a base path is configured.
		If 設定.存圖路徑 <> "" Then
			If Not Directory.Exists(設定.存圖路徑) Then Directory.CreateDirectory(設定.存圖路徑)
			If Not Directory.Exists(設定.存圖路徑 & "\" & currentDate) Then Directory.CreateDirectory(設定.存圖路徑 & "\" & currentDate)
			If Not Directory.Exists(設定.存圖路徑 & "\" & currentDate & "\" & currentDate1) Then Directory.CreateDirectory(設定.存圖路徑 & "\" & currentDate & "\" & currentDate1)
		End If
		Dim realfilename As String = myfilename
		Screen_Shot_New.Save(設定.存圖路徑 & "\" & currentDate & "\" & currentDate1 & "\" & realfilename, Drawing.Imaging.ImageFormat.Jpeg)
		TopMost = False
		'--------傳送----------------------------------------
		SendImageToTelegram(設定.存圖路徑 & "\" & currentDate & "\" & currentDate1 & "\" & realfilename)
	End Sub
	Public Sub SendImageToTelegram(ByVal filename As String)
		Try
			'-----選擇圖片檔-----------------------------
			Dim PhotoUrl As String = filename
			'----------------------
			If DateTime.Now.AddSeconds(-30) > 收到報價時間 Then Exit Sub
			' The whole file is loaded into memory, so the image on disk is not held open during
			' the send.
			Dim PhotoFileStream As IO.Stream = New IO.MemoryStream(File.ReadAllBytes(PhotoUrl))
			If TG_ChatId <> "" Then
				TG2.SendPhoto(TG_ChatId, PhotoFileStream)
			End If
		Catch ex As Exception
			' Every failure, including a missing file or a send error, is dropped silently.
			Exit Sub
		End Try
	End Sub
	Private Sub 設定GoogleSheetButton_Click(sender As Object, e As EventArgs) Handles 設定GoogleSheetButton.Click
		GoogleSheetForm.Show()
	End Sub
	Public GoogleSheetIndex As Integer
	Public GoogleSheet初始化 As Boolean
	Public gs As New GoogleSheet_Class
	Private Sub SaveGoogleSheetTimer_Tick(sender As Object, e As EventArgs) Handles SaveGoogleSheetTimer.Tick
		If gs.表單ID = "" Then Exit Sub
		If GoogleSheet初始化 = False Then
			GoogleSheet初始化 = True
			writeLog("SaveGoogleSheetTimer_Tick  GoogleSheet初始化", False)
			' Runs once, on the first tick that has a sheet ID. The A-column dump is written only
			' for the log.
			gs.InitializeService()
			Dim googleSheetValues As List(Of String) = gs.GetAllAColumnValues(gs.表單ID)
			Dim myvl As String = ""
			For Each value As String In googleSheetValues
				myvl += value & " ; "
			Next
			writeLog("googleSheet A欄(" & gs.表單ID & ")=" & myvl, False)
		End If
		Dim mainTimeBegin_早盤 As Boolean
		Dim mainTimeBegin_夜盤 As Boolean
		' Day session is 08:45–13:45. The night window wraps midnight: from 15:00 onward, or up to
		' 05:00.
		If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00") Then
			mainTimeBegin_早盤 = True
			mainTimeBegin_夜盤 = False
		ElseIf TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00") Then
			mainTimeBegin_早盤 = False
			mainTimeBegin_夜盤 = True
		Else
			mainTimeBegin_早盤 = False
			mainTimeBegin_夜盤 = False
		End If
		If mainTimeBegin_早盤 OrElse mainTimeBegin_夜盤 Then
			If DateTime.Now.AddSeconds(-30) <= 收到報價時間 Then UpdateToGoogleSheet(gs.表單ID)
		End If
		' The next interval is drawn at random between the base and base + 90 s. For example, a
		' setting of 60 s gives a value between 60000 and 150000 ms. The numeric control is used
		' when the setting is zero or negative.
		Dim minutes As Integer = CInt(IIf(設定.GS紀錄秒數 > 0, 設定.GS紀錄秒數, 設定GS紀錄秒數NumericUpDown.Value)) * 1000
		Dim variance As Integer = minutes + 90000
		Dim newvalue As Integer = SecureRandomInt(minutes, variance)
		SaveGoogleSheetTimer.Interval = newvalue
		SaveGoogleSheetTimer.Enabled = True
	End Sub
	Public Sub UpdateToGoogleSheet(ByVal SpreadsheetId As String)
		Dim allvalue2() As String
		' Only the first 30 characters are compared, so the upload runs only on the machine whose
		' GUID the sheet record holds.
		If Mid(GetGUID(), 1, 30) <> Mid(gs.GUID, 1, 30) Then
			writeLog("此電腦GUID與紀錄不符，不上傳", False)
			Exit Sub
		End If
		Dim aa1 As String = gs.GUID
		Dim bb1 As String = gs.電腦名稱
		Dim cc1 As String = gs.策略名稱
		' A ten-character value becomes its first character, six asterisks and its last three
		' characters.
		Dim dd1 As String = Mid(凱基身分證, 1, 1) & "******" & Strings.Right(凱基身分證, 3)
		Dim ee2 As String = My.Application.Info.Version.ToString
		Dim ff As String = If(虛擬checkbox = False, "實單-" & 重設初始資金_時間, "虛擬單-" & 重設初始資金_時間)
		Dim gg As String = Now.ToString("yyyy/MM/dd HH:mm:ss")
		Dim hh As String = TG_帳戶總市值
		Dim ii As String = TG_可動用保證金
		Dim jj As String = TG_C點數
		Dim kk As String = TG_P點數
		Dim ll As String = TG_總點數
		Dim mm As String = TG_比值
		Dim nn As String = ShortCallQtyTextBox.Text
		Dim oo As String = LongCallQtyTextBox.Text
		Dim pp As String = CallQtyTextBox.Text
		Dim qq As String = ShortPutQtyTextBox.Text
		Dim rr As String = LongPutQtyTextBox.Text
		Dim ss As String = PutQtyTextBox.Text
		Dim tt As String = TG_Delta總和
		Dim uu As String = TG_時間價值
		Dim vv As String = TG_期指
		Dim ww As String = TG_手續費
		Dim xx As String = TG_起始資金
		Dim yy As String = TG_獲利金額
		Dim zz As String = TG_獲利率
		Dim bs1 As String = TG_買權Delta
		Dim bs2 As String = TG_賣權Delta
		' The array order is the sheet's column order and differs from the order of the variable
		' names, so change both together.
		allvalue2 = {aa1, bb1, cc1, dd1, ee2, gg, hh, ii, jj, kk, ll, mm, nn, oo, pp, qq, rr, ss, ww, uu, vv, ff, xx, yy, zz, bs1, bs2, tt}
		' A negative index triggers a lookup of the row by GUID. A row that is found is cached and
		' updated. When none is found, a row is inserted and the index is left as it was, so the
		' next call looks it up again.
		If GoogleSheetIndex <= -1 Then
			Dim aa As Integer = gs.GetRow(SpreadsheetId, aa1)
			If aa >= 0 Then
				GoogleSheetIndex = aa
				' The write runs in the background without being awaited. The log line below can
				' therefore come before the write finishes, and a write failure is not seen here.
				Task.Run(Sub() gs.UpdateRow(SpreadsheetId, aa, allvalue2))
			Else
				Task.Run(Sub() gs.InsertRow(SpreadsheetId, allvalue2))
			End If
		Else
			Task.Run(Sub() gs.UpdateRow(SpreadsheetId, GoogleSheetIndex, allvalue2))
		End If
		writeLog("上傳google sheet=" & String.Join(", ", allvalue2) & "  表單ID=" & SpreadsheetId & "  行數=" & GoogleSheetIndex & "  上傳間隔秒數=" & (SaveGoogleSheetTimer.Interval \ 1000) & " (" & SaveGoogleSheetTimer.Enabled & ")", False)
	End Sub
	Dim stopTime As Date
	Private Sub 倒數計時停止下單Timer_Tick(sender As Object, e As EventArgs) Handles 倒數計時停止下單Timer.Tick
		' Milliseconds are dropped for the display only. The stop test below still compares
		' against the full stopTime.
		Dim StopNow As New Date(stopTime.Year, stopTime.Month, stopTime.Day, stopTime.Hour, stopTime.Minute, stopTime.Second)
		Dim Now2 As Date = DateTime.Now

		Dim 間隔 As TimeSpan = StopNow - Now2
		Dim remainingMinutes As Integer = CInt(間隔.TotalSeconds) \ 60
		' CInt rounds, so 59.6 s becomes 60. That case is folded to 0. For example, 119.6 s shows
		' as 02:00.
		Dim remainingSeconds As Integer = CInt(間隔.TotalSeconds Mod 60)
		If remainingSeconds = 60 Then remainingSeconds = 0
		If remainingSeconds < 0 Then remainingSeconds = 0
		AlertLabel.Text = $"權益總值已超過授權金額，將在 {remainingMinutes:D2}:{remainingSeconds:D2} 後停止，請洽營業員"

		If Now >= stopTime Then
			' 到達設定的時間，停止計時器
			writeSimpleLog("權益總值已超過授權金額，停止下單")
			' Ordering is stopped, and the checkbox is disabled so the user cannot re-enable it.
			StopOrderCheckBox.Checked = True
			StopOrderCheckBox.Enabled = False
			倒數計時停止下單Timer.Enabled = False
		End If
	End Sub
	Private Sub HideCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles HideCheckBox.CheckedChanged
		If HideCheckBox.Checked Then
			FIDComboBox.Visible = False
		Else
			FIDComboBox.Visible = True
		End If
		' Saves "True" or "False" under conf so the setting can be restored later.
		File.WriteAllText(mydocpath & "\conf\hide.dat", HideCheckBox.Checked.ToString)
	End Sub
	Public Sub DeleteAll(ByVal 策略名稱 As String)
		writeLog("run " & 策略名稱 & "DeleteAll", False)
		' The first pass cancels grid rows marked 刪 that this strategy placed. Unlike the second
		' pass, it is not guarded by a Try block.
		For i = 0 To OrderStatusDataGridView.RowCount - 1
			Dim 下單者 As String = OrderStatusDataGridView.Rows(i).Cells("下單者O").Value.ToString
			Dim 委託書號 As String = OrderStatusDataGridView.Rows(i).Cells("委託書號O").Value.ToString
			Dim 狀態 As String = OrderStatusDataGridView.Rows(i).Cells("刪O").Value.ToString
			Dim MinuteCount As Integer = ParseLogTime(OrderStatusDataGridView.Rows(i).Cells("委託時間O").Value.ToString)
			If 狀態 = "刪" Then
				If 下單者 = 策略名稱 Then
					Delete(委託書號, 下單者)
				End If
			End If
		Next
		Try
			' Keys are copied with ToList so entries can be removed while looping. Each order the
			' strategy still tracks is cancelled again and dropped from the dictionary.
			For Each 委託書號 In 委託單號詳細資料.Keys.ToList()
				If 委託單號詳細資料(委託書號).委託來源 = 策略名稱 Then
					writeLog("DeleteAll 二次檢查 策略名稱=" & 策略名稱 & " 單號=" & 委託書號, False)
					Delete(委託書號, 委託單號詳細資料(委託書號).委託來源)
					委託單號詳細資料.Remove(委託書號)
				End If
			Next
		Catch ex As Exception
			writeLog("DeleteAll 二次檢查錯誤 策略名稱=" & 策略名稱 & " msg=" & ex.Message, False)
		End Try
	End Sub
	Public reSetLogin As Boolean
	Private Sub SetLoginButton_Click(sender As Object, e As EventArgs) Handles SetLoginButton.Click
		reSetLogin = True
		' ShowDialog blocks, so reSetLogin is True only while the login dialog is open.
		LoginForm1.ShowDialog()
		reSetLogin = False
		MsgBox("重設帳號、密碼及金鑰後，請重新啟動程式")
	End Sub


	Private Sub Call總點數管控總開關CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Call總點數管控總開關CheckBox.CheckedChanged

	End Sub
	
End Class
