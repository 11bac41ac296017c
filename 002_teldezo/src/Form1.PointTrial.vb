' Previews the point trial for a trading form and persists its settings, while a timer runs the
' trial on a schedule and can pull the parameter value from an external text file. The form's
' controls hold the live settings, and a set of snapshot fields holds the last saved copy. Every
' setting change compares the two, colours the Apply button red while they differ, and recomputes
' the preview into the shared 點數試算 object and its labels. Save and Load go through one
' comma-separated line whose 19 positions must stay in the same order in both methods.
Imports System.IO
Imports System.Text
Imports FileClassLibrary

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Shared result holder: the preview writes the CALL/PUT levels and bands into it, and the
    ''' timer keeps the next scheduled run time in 定時執行時間.
    ''' </summary>
    Private 點數試算 As New 點數試算Class
    ''' <summary>
    ''' Snapshot of the settings as last saved, refreshed only by 點數試算參數Save. The timer reads 定時 and
    ''' 定時秒 from here rather than from the controls, so timing changes take effect only after a save
    ''' or Apply.
    ''' </summary>
    Private 點數試算定時 As Boolean
    Private 點數試算定時秒 As Integer
    Private 點數試算指定總點數 As Decimal
    Private 點數試算左第一 As Decimal
    Private 點數試算左第二 As Decimal
    Private 點數試算左第四 As Decimal
    Private 點數試算右第一 As Decimal
    Private 點數試算右第二 As Decimal
    Private 點數試算右第三 As Decimal
    Private 點數試算右AI As Decimal
    Private 點數試算啟動多空策略 As Boolean
    Private 點數試算抓取外部資料 As Boolean
    Private 點數試算外部文字檔路徑 As String
    Private 點數試算抓取外部間隔秒 As Integer
    Private 點數試算手動輸入 As Boolean
    Private 點數試算參數值 As Decimal
    Private 點數試算參數值不介於 As Boolean
    Private 點數試算參數不介於1 As Decimal
    Private 點數試算參數不介於2 As Decimal
    ''' <summary>
    ''' Starts at the default DateTime, so the first qualifying timer tick reads the external file
    ''' at once.
    ''' </summary>
    Private 點數試算上次讀檔時間 As DateTime

#Region "點數試算"

    ''' <summary>
    ''' Rebuilds the preview from the live control values, never from the snapshot fields, and runs
    ''' after every setting change through 點數試算ApplyColorChange.
    ''' </summary>
    Sub 點數試算預先計算()
        ' Ordering the two bounds lets the user enter the excluded range in either direction.
        Dim 最小參照值 = Math.Min(點數試算參數不介於1NumericUpDown.Value, 點數試算參數不介於2NumericUpDown.Value)
        Dim 最大參照值 = Math.Max(點數試算參數不介於1NumericUpDown.Value, 點數試算參數不介於2NumericUpDown.Value)

        ' With the strategy off, or with the exclusion box ticked and the parameter inside the
        ' range, the total splits evenly. Otherwise the split is skewed by the parameter as a
        ' percentage. Example: total 100 and parameter 10 give half 50, CALL3 = 50 - 5 = 45 and
        ' PUT3 = 50 + 5 = 55, and the centre point is 45 / 100 = 0.45.
        If Not 點數試算啟動多空策略CheckBox.Checked Then
            點數試算.CALL3 = CType(Math.Round(點數試算指定總點數NumericUpDown.Value / 2, 2), Double)
            點數試算.PUT3 = CType(Math.Round(點數試算指定總點數NumericUpDown.Value / 2, 2), Double)

        ElseIf 點數試算參數值不介於CheckBox.Checked AndAlso
            (點數試算參數值NumericUpDown.Value >= 最小參照值 AndAlso 點數試算參數值NumericUpDown.Value <= 最大參照值) Then
            點數試算.CALL3 = CType(Math.Round(點數試算指定總點數NumericUpDown.Value / 2, 2), Double)
            點數試算.PUT3 = CType(Math.Round(點數試算指定總點數NumericUpDown.Value / 2, 2), Double)
        Else
            點數試算.CALL3 = CType(Math.Round(點數試算指定總點數NumericUpDown.Value / 2 - (點數試算指定總點數NumericUpDown.Value / 2 * 點數試算參數值NumericUpDown.Value / 100), 2), Double)
            點數試算.PUT3 = CType(Math.Round(點數試算指定總點數NumericUpDown.Value / 2 + (點數試算指定總點數NumericUpDown.Value / 2 * 點數試算參數值NumericUpDown.Value / 100), 2), Double)
        End If

        點數試算.基礎策略中心點 = CDec(Math.Round(點數試算.CALL3 / 點數試算指定總點數NumericUpDown.Value, 2))
        Label310.Text = 點數試算.基礎策略中心點

        ' These locals shadow the snapshot fields of the same name, so the ladder below uses
        ' unsaved values. CALL2 = CALL3 × left second, CALL1 = CALL2 × left first, and CALL4 =
        ' CALL3 ÷ left fourth, each rounded to 2 places. For example, CALL3 45 with a left second
        ' of 0.5 gives CALL2 22.5.
        Dim 點數試算左第一 As Decimal = 點數試算左第一NumericUpDown.Value
        Dim 點數試算左第二 As Decimal = 點數試算左第二NumericUpDown.Value
        Dim 點數試算左第四 As Decimal = 點數試算左第四NumericUpDown.Value

        ' Bands 1 to 3 widen outward from the centre point, and each step adds to the one before.
        ' The AI band instead narrows band 1 inward. Example: centre 0.45 with right values 0.05,
        ' 0.1 and 0.02 gives band 1 of 0.40–0.50, band 2 of 0.30–0.60 and AI band 0.42–0.48.
        Dim 點數試算右第一 As Decimal = 點數試算右第一NumericUpDown.Value
        Dim 點數試算右第二 As Decimal = 點數試算右第二NumericUpDown.Value
        Dim 點數試算右第三 As Decimal = 點數試算右第三NumericUpDown.Value
        Dim 點數試算右AI As Decimal = 點數試算右AINumericUpDown.Value

        點數試算.CALL2 = Math.Round(點數試算.CALL3 * 點數試算左第二, 2)
        點數試算.PUT2 = Math.Round(點數試算.PUT3 * 點數試算左第二, 2)
        點數試算.CALL1 = Math.Round(點數試算.CALL2 * 點數試算左第一, 2)
        點數試算.PUT1 = Math.Round(點數試算.PUT2 * 點數試算左第一, 2)
        點數試算.CALL4 = Math.Round(點數試算.CALL3 / 點數試算左第四, 2)
        點數試算.PUT4 = Math.Round(點數試算.PUT3 / 點數試算左第四, 2)


        點數試算.下限1 = CType(Math.Round((點數試算.基礎策略中心點 - 點數試算右第一), 2), Double)
        點數試算.上限1 = CType(Math.Round((點數試算.基礎策略中心點 + 點數試算右第一), 2), Double)
        點數試算.下限2 = Math.Round(點數試算.下限1 - 點數試算右第二, 2)
        點數試算.上限2 = Math.Round(點數試算.上限1 + 點數試算右第二, 2)
        點數試算.下限3 = Math.Round(點數試算.下限2 - 點數試算右第三, 2)
        點數試算.上限3 = Math.Round(點數試算.上限2 + 點數試算右第三, 2)
        點數試算.下限4 = Math.Round(點數試算.下限1 + 點數試算右AI, 2)
        點數試算.上限4 = Math.Round(點數試算.上限1 - 點數試算右AI, 2)


        點數試算CALL1Label.Text = 點數試算.CALL1
        點數試算PUT1Label.Text = 點數試算.PUT1
        點數試算CALL2Label.Text = 點數試算.CALL2
        點數試算PUT2Label.Text = 點數試算.PUT2
        點數試算CALL3Label.Text = 點數試算.CALL3
        點數試算PUT3Label.Text = 點數試算.PUT3
        點數試算CALL4Label.Text = 點數試算.CALL4
        點數試算PUT4Label.Text = 點數試算.PUT4

        點數試算比值第一下限Label.Text = 點數試算.下限1
        點數試算比值第一上限Label.Text = 點數試算.上限1
        點數試算比值第二下限Label.Text = 點數試算.下限2
        點數試算比值第二上限Label.Text = 點數試算.上限2
        點數試算比值第三下限Label.Text = 點數試算.下限3
        點數試算比值第三上限Label.Text = 點數試算.上限3
        點數試算比值AI下限Label.Text = 點數試算.下限4
        點數試算比值AI上限Label.Text = 點數試算.上限4
    End Sub

    ''' <summary>
    ''' Copies each control into its snapshot field and appends it to a comma-terminated line, so
    ''' the output has 19 values and a trailing comma.
    ''' </summary>
    Sub 點數試算參數Save(ByVal myname As String, ByVal save As Boolean)
        writeLog("點數試算參數Save  myname=" & myname & "  save=" & save, False)
        Dim mydata As String = ""

        點數試算定時 = 點數試算定時CheckBox.Checked
        mydata &= 點數試算定時 & ","

        點數試算定時秒 = 點數試算定時秒NumericUpDown.Value
        mydata &= 點數試算定時秒 & ","

        點數試算指定總點數 = 點數試算指定總點數NumericUpDown.Value
        mydata &= 點數試算指定總點數 & ","

        點數試算左第一 = 點數試算左第一NumericUpDown.Value
        mydata &= 點數試算左第一 & ","

        點數試算左第二 = 點數試算左第二NumericUpDown.Value
        mydata &= 點數試算左第二 & ","

        點數試算左第四 = 點數試算左第四NumericUpDown.Value
        mydata &= 點數試算左第四 & ","

        點數試算右第一 = 點數試算右第一NumericUpDown.Value
        mydata &= 點數試算右第一 & ","

        點數試算右第二 = 點數試算右第二NumericUpDown.Value
        mydata &= 點數試算右第二 & ","

        點數試算右第三 = 點數試算右第三NumericUpDown.Value
        mydata &= 點數試算右第三 & ","

        點數試算右AI = 點數試算右AINumericUpDown.Value
        mydata &= 點數試算右AI & ","

        點數試算啟動多空策略 = 點數試算啟動多空策略CheckBox.Checked
        mydata &= 點數試算啟動多空策略 & ","

        點數試算抓取外部資料 = 點數試算抓取外部資料CheckBox.Checked
        mydata &= 點數試算抓取外部資料 & ","

        點數試算外部文字檔路徑 = 點數試算外部文字檔路徑TextBox.Text
        mydata &= 點數試算外部文字檔路徑 & ","

        點數試算抓取外部間隔秒 = 點數試算抓取外部間隔秒NumericUpDown.Value
        mydata &= 點數試算抓取外部間隔秒 & ","

        點數試算手動輸入 = 點數試算手動輸入CheckBox.Checked
        mydata &= 點數試算手動輸入 & ","

        點數試算參數值 = 點數試算參數值NumericUpDown.Value
        mydata &= 點數試算參數值 & ","

        點數試算參數值不介於 = 點數試算參數值不介於CheckBox.Checked
        mydata &= 點數試算參數值不介於 & ","

        點數試算參數不介於1 = 點數試算參數不介於1NumericUpDown.Value
        mydata &= 點數試算參數不介於1 & ","

        點數試算參數不介於2 = 點數試算參數不介於2NumericUpDown.Value
        mydata &= 點數試算參數不介於2 & ","

        ' The working file is written on every call. Load with ori = True reads it back.
        writeLog("點數試算參數Save data=" & mydata, False)

        sfile.WriteAllTextSafe(Path.Combine(mydocpath, "conf"), "PointCaluSetup.txt", mydata, Encoding.UTF8)

        ' Only an explicit save also writes a named copy under conf\para and confirms with a
        ' message box.
        If save Then
            sfile.WriteAllTextSafe(Path.Combine(mydocpath, "conf", "para"), myname & ".txt", mydata, Encoding.UTF8)
            MsgBox("點數試算參數Save  " & myname)
        End If

        點數試算ApplyColorChange(Nothing, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Restores settings either from a named set or, with ori, from the working file. It then
    ''' always ends by saving the current controls back to the working file, which resets the
    ''' snapshot and clears the Apply highlight. If the file does not exist, the controls keep their
    ''' current values.
    ''' </summary>
    Sub 點數試算參數Load(ByVal myname As String, Optional ByVal ori As Boolean = False)
        Dim myfile As String = mydocpath & "\conf\para\" & myname & ".txt"

        ' With ori set, no log line is written.
        If ori Then
            myfile = mydocpath & "\conf\\" & "PointCaluSetup.txt"
        Else
            writeLog("點數試算參數Load  myname=" & myname, False)
        End If


        If System.IO.File.Exists(myfile) = True Then
            Dim asText As String = System.IO.File.ReadAllText(myfile, Encoding.UTF8)
            ' Index i of the split array must match the i-th value that 點數試算參數Save appends. The
            ' empty piece after the trailing comma is ignored.
            Dim newdata As String() = asText.Split(","c)
            ' Each assignment converts the text implicitly and fires that control's change
            ' handlers, which recompute the preview. Unparsable text, a value outside a
            ' NumericUpDown's Minimum–Maximum, or fewer than 19 fields all fall into the Catch.
            Try
                點數試算定時CheckBox.Checked = newdata(0)
                點數試算定時秒NumericUpDown.Value = newdata(1)
                點數試算指定總點數NumericUpDown.Value = newdata(2)
                點數試算左第一NumericUpDown.Value = newdata(3)
                點數試算左第二NumericUpDown.Value = newdata(4)
                點數試算左第四NumericUpDown.Value = newdata(5)
                點數試算右第一NumericUpDown.Value = newdata(6)
                點數試算右第二NumericUpDown.Value = newdata(7)
                點數試算右第三NumericUpDown.Value = newdata(8)
                點數試算右AINumericUpDown.Value = newdata(9)
                點數試算啟動多空策略CheckBox.Checked = newdata(10)
                點數試算抓取外部資料CheckBox.Checked = newdata(11)
                點數試算外部文字檔路徑TextBox.Text = newdata(12)
                點數試算抓取外部間隔秒NumericUpDown.Value = newdata(13)
                點數試算手動輸入CheckBox.Checked = newdata(14)
                點數試算參數值NumericUpDown.Value = newdata(15)
                點數試算參數值不介於CheckBox.Checked = newdata(16)
                點數試算參數不介於1NumericUpDown.Value = newdata(17)
                點數試算參數不介於2NumericUpDown.Value = newdata(18)
            Catch ex As Exception
                ' The unreadable file is deleted and a shutdown flag is raised. Return skips the
                ' final save, so the working file is not rewritten from partly loaded controls.
                System.IO.File.Delete(myfile)
                MsgBox("點數試算參數讀檔失敗，將關閉程式")
                參數讀檔失敗要關程式 = True
                Return
            End Try

            TabControl2.Invalidate()
            ' A name such as "abc_def" puts "def" into the save dialog's combo box, taken from the
            ' second underscore-separated piece.
            If InStr(myname, "_") > 0 Then
                Dim arr() As String = Split(myname, "_")
                存參數Form.ComboBox1.Text = arr(1)
            End If

        End If

        點數試算參數Save("", False)
        點數試算ApplyColorChange(Nothing, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Tags the shared save dialog with this section's name and then shows it modally.
    ''' </summary>
    Private Sub 點數試算SaveButton_Click(sender As Object, e As EventArgs) Handles 點數試算SaveButton.Click
        存參數Form.Label1.Text = "點數試算"
        存參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Tags the shared load dialog with this section's name and then shows it modally.
    ''' </summary>
    Private Sub 點數試算LoadButton_Click(sender As Object, e As EventArgs) Handles 點數試算LoadButton.Click
        取參數Form.Label1.Text = "點數試算"
        取參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Commits the current controls as the new snapshot and working file, then runs the trial
    ''' immediately.
    ''' </summary>
    Private Sub 點數試算ApplyButton_Click(sender As Object, e As EventArgs) Handles 點數試算ApplyButton.Click
        點數試算參數Save("", False)
        點數試算sub()
        MsgBox("點數試算_參數已儲存，且將結果貼至對應畫面")
    End Sub

    ''' <summary>
    ''' Wires all 19 persisted controls to the change check. Each call adds another set of handlers,
    ''' so it must run only once.
    ''' </summary>
    Sub 點數試算初始委派()
        AddHandler 點數試算定時CheckBox.CheckedChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算定時秒NumericUpDown.ValueChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算指定總點數NumericUpDown.ValueChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算左第一NumericUpDown.ValueChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算左第二NumericUpDown.ValueChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算左第四NumericUpDown.ValueChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算右第一NumericUpDown.ValueChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算右第二NumericUpDown.ValueChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算右第三NumericUpDown.ValueChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算右AINumericUpDown.ValueChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算啟動多空策略CheckBox.CheckedChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算抓取外部資料CheckBox.CheckedChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算外部文字檔路徑TextBox.TextChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算抓取外部間隔秒NumericUpDown.ValueChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算手動輸入CheckBox.CheckedChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算參數值NumericUpDown.ValueChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算參數值不介於CheckBox.CheckedChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算參數不介於1NumericUpDown.ValueChanged, AddressOf 點數試算ApplyColorChange
        AddHandler 點數試算參數不介於2NumericUpDown.ValueChanged, AddressOf 點數試算ApplyColorChange
    End Sub

    ''' <summary>
    ''' The Apply button stays red while any control differs from the saved snapshot and returns to
    ''' its default colour once they all match. The preview recomputes either way.
    ''' </summary>
    Sub 點數試算ApplyColorChange(ByVal sender As Object, ByVal e As EventArgs)
        Dim re As Boolean = False
        If 點數試算定時 <> 點數試算定時CheckBox.Checked Then re = True
        If 點數試算定時秒 <> 點數試算定時秒NumericUpDown.Value Then re = True
        If 點數試算指定總點數 <> 點數試算指定總點數NumericUpDown.Value Then re = True
        If 點數試算左第一 <> 點數試算左第一NumericUpDown.Value Then re = True
        If 點數試算左第二 <> 點數試算左第二NumericUpDown.Value Then re = True
        If 點數試算左第四 <> 點數試算左第四NumericUpDown.Value Then re = True
        If 點數試算右第一 <> 點數試算右第一NumericUpDown.Value Then re = True
        If 點數試算右第二 <> 點數試算右第二NumericUpDown.Value Then re = True
        If 點數試算右第三 <> 點數試算右第三NumericUpDown.Value Then re = True
        If 點數試算右AI <> 點數試算右AINumericUpDown.Value Then re = True
        If 點數試算啟動多空策略 <> 點數試算啟動多空策略CheckBox.Checked Then re = True
        If 點數試算抓取外部資料 <> 點數試算抓取外部資料CheckBox.Checked Then re = True
        If 點數試算外部文字檔路徑 <> 點數試算外部文字檔路徑TextBox.Text Then re = True
        If 點數試算抓取外部間隔秒 <> 點數試算抓取外部間隔秒NumericUpDown.Value Then re = True
        If 點數試算手動輸入 <> 點數試算手動輸入CheckBox.Checked Then re = True
        If 點數試算參數值 <> 點數試算參數值NumericUpDown.Value Then re = True
        If 點數試算參數值不介於 <> 點數試算參數值不介於CheckBox.Checked Then re = True
        If 點數試算參數不介於1 <> 點數試算參數不介於1NumericUpDown.Value Then re = True
        If 點數試算參數不介於2 <> 點數試算參數不介於2NumericUpDown.Value Then re = True


        If re Then
            點數試算ApplyButton.ForeColor = Color.Red
        Else
            點數試算ApplyButton.ForeColor = Nothing
        End If
        點數試算預先計算()

    End Sub

    ''' <summary>
    ''' Runs the timed trial and the throttled read of the external value.
    ''' </summary>
    Private Sub 點數試算Timer_Tick(sender As Object, e As EventArgs) Handles 點數試算Timer.Tick

        Label331.Text = 點數試算.定時執行時間


        ' While timing is off, the schedule is parked at a placeholder time whose year is below
        ' 2000. The year > 2000 check makes the first due tick after enabling only set the next
        ' time without running. For example, with 60 seconds set, the first run comes about 60
        ' seconds after the next tick.
        If 點數試算定時 Then
            If Now < 點數試算.定時執行時間 Then
                點數試算TimeLeftLabel.Text = DateDiff(DateInterval.Second, Now, 點數試算.定時執行時間)
            Else
                If 點數試算.定時執行時間.Year > 2000 Then
                    點數試算sub()
                End If
                點數試算.定時執行時間 = Now.AddSeconds(點數試算定時秒)

            End If
        Else
            點數試算TimeLeftLabel.Text = "0.00"
            點數試算.定時執行時間 = CType("1911/01/01 08:45:00", DateTime)
        End If


        ' 啟用 + 外部資料 + 已設定檔
        If 點數試算啟動多空策略CheckBox.Checked AndAlso
     點數試算抓取外部資料CheckBox.Checked AndAlso
     點數試算外部文字檔路徑TextBox.Text <> "" Then

            ' The external value is read at most once per interval. The last-read time is set even
            ' when the file is missing or unreadable, so a failed attempt waits a full interval
            ' before retrying.
            If (Now - 點數試算上次讀檔時間).TotalSeconds >= 點數試算抓取外部間隔秒NumericUpDown.Value Then

                Try
                    Dim pathText = 點數試算外部文字檔路徑TextBox.Text

                    If sfile.ExistsFullPathSafe(pathText) Then

                        Dim txt As String = sfile.ReadAllTextFullPathSafe(pathText, System.Text.Encoding.UTF8).Trim()

                        Dim val As Decimal
                        ' Parsing uses the current culture. The snapshot field is set before the
                        ' control, so the control's ValueChanged finds them equal and the Apply
                        ' button is not turned red by an automatic update.
                        If Decimal.TryParse(txt, val) Then
                            點數試算參數值 = val
                            點數試算參數值NumericUpDown.Value = val
                            writeLog("點數試算抓取外部資料正常 數值 = " & val, False)
                        Else
                            writeLog("點數試算抓取外部資料 文字檔內容非文字 = " & txt, False)
                        End If
                    End If
                Catch ex As Exception
                    writeLog("點數試算抓取外部資料錯誤 " & ex.Message, False)
                End Try

                點數試算上次讀檔時間 = Now
            End If
        End If

    End Sub

    Sub 點數試算畫面預設()
        點數試算初始委派()
    End Sub

    ''' <summary>
    ''' The strategy group box is editable only while the strategy is on.
    ''' </summary>
    Private Sub 點數試算啟動多空策略CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 點數試算啟動多空策略CheckBox.CheckedChanged
        GroupBox44.Enabled = 點數試算啟動多空策略CheckBox.Checked
    End Sub

    Private Sub 點數試算參數值NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 點數試算參數值NumericUpDown.ValueChanged

    End Sub

    Private Sub 點數試算抓取外部資料CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 點數試算抓取外部資料CheckBox.CheckedChanged

        ' External data and manual input exclude each other, although both may be off at once.
        If 點數試算抓取外部資料CheckBox.Checked Then
            點數試算手動輸入CheckBox.Checked = False
        End If
    End Sub

    Private Sub 點數試算手動輸入CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 點數試算手動輸入CheckBox.CheckedChanged

        ' The parameter box is editable only in manual mode. Otherwise it changes only through the
        ' external file.
        If 點數試算手動輸入CheckBox.Checked Then
            點數試算抓取外部資料CheckBox.Checked = False
        End If
        點數試算參數值NumericUpDown.Enabled = 點數試算手動輸入CheckBox.Checked
    End Sub

    ''' <summary>
    ''' The file picker opens only while external data is selected and lists only .txt files.
    ''' Cancelling keeps the previous path.
    ''' </summary>
    Private Sub 點數試算外部文字檔路徑TextBox_Click(sender As Object, e As EventArgs) Handles 點數試算外部文字檔路徑TextBox.Click
        If 點數試算抓取外部資料CheckBox.Checked Then
            Using ofd As New OpenFileDialog()
                ofd.Filter = "文字檔案 (*.txt)|*.txt" ' 只顯示 txt
                ofd.Title = "選擇文字檔"

                If ofd.ShowDialog() = DialogResult.OK Then
                    點數試算外部文字檔路徑TextBox.Text = ofd.FileName
                End If
            End Using
        End If
    End Sub
#End Region
    Private Sub 雙賣建倉總開關CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 雙賣建倉總開關CheckBox.CheckedChanged

    End Sub

End Class
