' Moves the put total-points control settings between the form's controls, matching form fields
' and comma-separated UTF-8 text files. Put總點數參數Save copies every control into its field and into
' one 66-value string, always writes that string to the working file, and can also write it to a
' named preset. Put總點數參數Load reads the working file or a preset, fills the controls by position,
' then calls Save so the fields and the working file match the controls. Save and Load must keep
' the same value order, because each value is found only by its index. The three button handlers
' open the save or load dialogs, or apply the current settings.
Imports System.Globalization.CultureInfo
Imports System.Text
Imports System.IO
Imports FileClassLibrary

Partial Public Class Form1

#Region "Put總點數管控_參數"
    ''' <summary>
    ''' Returns before logging or writing when 智能a exceeds 智能b (for example a=5, b=3), so the fields
    ''' and files keep their previous values.
    ''' </summary>
    Public Sub Put總點數參數Save(myname As String, Optional save As Boolean = False)
        If Put總點數智能aNumericUpDown.Value > Put總點數智能bNumericUpDown.Value Then
            MsgBox("Put總點數:智能移檔，範圍設定錯誤")
            Exit Sub
        End If
        writeLog("Put總點數參數Save  myname=" & myname & "  save=" & save)
        ' Every value is followed by a comma, so the 66 values give 66 commas. The order of the
        ' appends sets the index that Load reads for each value.
        Dim mystr As String = ""

        ' Each pair stores a control value in its field and appends the same value to the string.
        ' These first four go to indexes 0 to 3.
        Put總點數大於1點數 = Put總點數大於1點數NumericUpDown.Value
        mystr = mystr & Put總點數大於1點數 & ","
        Put總點數大於2點數 = Put總點數大於2點數NumericUpDown.Value
        mystr = mystr & Put總點數大於2點數 & ","
        Put總點數小於1點數 = Put總點數小於1點數NumericUpDown.Value
        mystr = mystr & Put總點數小於1點數 & ","
        Put總點數小於2點數 = Put總點數小於2點數NumericUpDown.Value
        mystr = mystr & Put總點數小於2點數 & ","

        Put總點數大於1操作 = Put總點數大於1操作ComboBox.Text
        mystr = mystr & Put總點數大於1操作 & ","
        Put總點數大於2操作 = Put總點數大於2操作ComboBox.Text
        mystr = mystr & Put總點數大於2操作 & ","
        Put總點數小於1操作 = Put總點數小於1操作ComboBox.Text
        mystr = mystr & Put總點數小於1操作 & ","
        Put總點數小於2操作 = Put總點數小於2操作ComboBox.Text
        mystr = mystr & Put總點數小於2操作 & ","
        Put總點數大於1檔位 = Put總點數大於1檔位ComboBox.Text
        mystr = mystr & Put總點數大於1檔位 & ","
        Put總點數大於2檔位 = Put總點數大於2檔位ComboBox.Text
        mystr = mystr & Put總點數大於2檔位 & ","
        Put總點數小於1檔位 = Put總點數小於1檔位ComboBox.Text
        mystr = mystr & Put總點數小於1檔位 & ","
        Put總點數小於2檔位 = Put總點數小於2檔位ComboBox.Text
        mystr = mystr & Put總點數小於2檔位 & ","
        Put總點數大於1價位 = Put總點數大於1價位ComboBox.Text
        mystr = mystr & Put總點數大於1價位 & ","
        Put總點數大於2價位 = Put總點數大於2價位ComboBox.Text
        mystr = mystr & Put總點數大於2價位 & ","
        Put總點數小於1價位 = Put總點數小於1價位ComboBox.Text
        mystr = mystr & Put總點數小於1價位 & ","
        Put總點數小於2價位 = Put總點數小於2價位ComboBox.Text
        mystr = mystr & Put總點數小於2價位 & ","

        Put總點數大於1口數 = Put總點數大於1口數NumericUpDown.Value
        mystr = mystr & Put總點數大於1口數 & ","
        Put總點數大於2口數 = Put總點數大於2口數NumericUpDown.Value
        mystr = mystr & Put總點數大於2口數 & ","
        Put總點數小於1口數 = Put總點數小於1口數NumericUpDown.Value
        mystr = mystr & Put總點數小於1口數 & ","
        Put總點數小於2口數 = Put總點數小於2口數NumericUpDown.Value
        mystr = mystr & Put總點數小於2口數 & ","

        Put總點數大於1操作2 = Put總點數大於1操作2ComboBox.Text
        mystr = mystr & Put總點數大於1操作2 & ","
        Put總點數大於2操作2 = Put總點數大於2操作2ComboBox.Text
        mystr = mystr & Put總點數大於2操作2 & ","
        Put總點數小於1操作2 = Put總點數小於1操作2ComboBox.Text
        mystr = mystr & Put總點數小於1操作2 & ","
        Put總點數小於2操作2 = Put總點數小於2操作2ComboBox.Text
        mystr = mystr & Put總點數小於2操作2 & ","
        Put總點數大於1檔位2 = Put總點數大於1檔位2ComboBox.Text
        mystr = mystr & Put總點數大於1檔位2 & ","
        Put總點數大於2檔位2 = Put總點數大於2檔位2ComboBox.Text
        mystr = mystr & Put總點數大於2檔位2 & ","
        Put總點數小於1檔位2 = Put總點數小於1檔位2ComboBox.Text
        mystr = mystr & Put總點數小於1檔位2 & ","
        Put總點數小於2檔位2 = Put總點數小於2檔位2ComboBox.Text
        mystr = mystr & Put總點數小於2檔位2 & ","
        Put總點數大於1價位2 = Put總點數大於1價位2ComboBox.Text
        mystr = mystr & Put總點數大於1價位2 & ","
        Put總點數大於2價位2 = Put總點數大於2價位2ComboBox.Text
        mystr = mystr & Put總點數大於2價位2 & ","
        Put總點數小於1價位2 = Put總點數小於1價位2ComboBox.Text
        mystr = mystr & Put總點數小於1價位2 & ","
        Put總點數小於2價位2 = Put總點數小於2價位2ComboBox.Text
        mystr = mystr & Put總點數小於2價位2 & ","

        Put總點數大於1口數2 = Put總點數大於1口數2NumericUpDown.Value
        mystr = mystr & Put總點數大於1口數2 & ","
        Put總點數大於2口數2 = Put總點數大於2口數2NumericUpDown.Value
        mystr = mystr & Put總點數大於2口數2 & ","
        Put總點數小於1口數2 = Put總點數小於1口數2NumericUpDown.Value
        mystr = mystr & Put總點數小於1口數2 & ","
        Put總點數小於2口數2 = Put總點數小於2口數2NumericUpDown.Value
        mystr = mystr & Put總點數小於2口數2 & ","

        Put總點數大於1秒數 = Put總點數大於1秒數NumericUpDown.Value
        mystr = mystr & Put總點數大於1秒數 & ","
        Put總點數大於2秒數 = Put總點數大於2秒數NumericUpDown.Value
        mystr = mystr & Put總點數大於2秒數 & ","
        Put總點數小於1秒數 = Put總點數小於1秒數NumericUpDown.Value
        mystr = mystr & Put總點數小於1秒數 & ","
        Put總點數小於2秒數 = Put總點數小於2秒數NumericUpDown.Value
        mystr = mystr & Put總點數小於2秒數 & ","

        ' Booleans are appended as "True" or "False". Load converts this text back into Checked
        ' values at indexes 40 to 47.
        Put總點數大於1複合單 = Put總點數大於1複合單CheckBox.Checked
        mystr = mystr & Put總點數大於1複合單 & ","
        Put總點數大於2複合單 = Put總點數大於2複合單CheckBox.Checked
        mystr = mystr & Put總點數大於2複合單 & ","
        Put總點數小於1複合單 = Put總點數小於1複合單CheckBox.Checked
        mystr = mystr & Put總點數小於1複合單 & ","
        Put總點數小於2複合單 = Put總點數小於2複合單CheckBox.Checked
        mystr = mystr & Put總點數小於2複合單 & ","

        Put總點數大於1優先平價內 = Put總點數大於1優先平價內CheckBox.Checked
        mystr = mystr & Put總點數大於1優先平價內 & ","
        Put總點數大於2優先平價內 = Put總點數大於2優先平價內CheckBox.Checked
        mystr = mystr & Put總點數大於2優先平價內 & ","
        Put總點數小於1優先平價內 = Put總點數小於1優先平價內CheckBox.Checked
        mystr = mystr & Put總點數小於1優先平價內 & ","
        Put總點數小於2優先平價內 = Put總點數小於2優先平價內CheckBox.Checked
        mystr = mystr & Put總點數小於2優先平價內 & ","

        ' Both radio states are stored, at indexes 48 and 49, rather than one choice.
        Put總點數二階段執行 = Put總點數二階段RadioButton.Checked
        mystr = mystr & Put總點數二階段執行 & ","
        Put總點數全階段執行 = Put總點數全階段RadioButton.Checked
        mystr = mystr & Put總點數全階段執行 & ","

        Put總點數日盤刪單秒數 = Put總點數日盤刪單秒數NumericUpDown.Value
        mystr = mystr & Put總點數日盤刪單秒數 & ","
        Put總點數日盤刪單 = Put總點數日盤刪單CheckBox.Checked
        mystr = mystr & Put總點數日盤刪單 & ","

        Put總點數管控總開關 = Put總點數管控總開關CheckBox.Checked
        mystr = mystr & Put總點數管控總開關 & ","

        Put總點數智能移檔 = Put總點數智能移檔RadioButton.Checked
        mystr = mystr & Put總點數智能移檔 & ","
        Put總點數智能a = Put總點數智能aNumericUpDown.Value
        mystr = mystr & Put總點數智能a & ","
        Put總點數智能b = Put總點數智能bNumericUpDown.Value
        mystr = mystr & Put總點數智能b & ","
        Put總點數智能c = Put總點數智能cNumericUpDown.Value
        mystr = mystr & Put總點數智能c & ","
        Put總點數智能d = Put總點數智能dNumericUpDown.Value
        mystr = mystr & Put總點數智能d & ","
        Put總點數智能e = Put總點數智能eNumericUpDown.Value
        mystr = mystr & Put總點數智能e & ","

        Put總點數點數小移檔 = Put總點數點數小移檔RadioButton.Checked
        mystr = mystr & Put總點數點數小移檔 & ","
        Put總點數新賣點數小 = Put總點數新賣點數小NumericUpDown.Value
        mystr = mystr & Put總點數新賣點數小 & ","

        Put總點數保證金不足 = Put總點數保證金不足CheckBox.Checked
        mystr = mystr & Put總點數保證金不足 & ","
        Put總點數保證金不足錢 = Put總點數保證金不足錢NumericUpDown.Value
        mystr = mystr & Put總點數保證金不足錢 & ","
        Put總點數保證金不足錢RB = Put總點數保證金不足錢RadioButton.Checked
        mystr = mystr & Put總點數保證金不足錢RB & ","
        Put總點數保證金不足趴RB = Put總點數保證金不足趴RadioButton.Checked
        mystr = mystr & Put總點數保證金不足趴RB & ","
        Put總點數保證金不足趴 = Put總點數保證金不足趴NumericUpDown.Value
        mystr = mystr & Put總點數保證金不足趴 & ","

        writeLog("Put總點數參數Save data=" & mystr)

        ' The working file is overwritten on every successful call. Load reads this file when ori
        ' is True.
        System.IO.File.WriteAllText(mydocpath & "\conf\PutTotalPointSetup.txt", mystr, Encoding.UTF8)

        ' A named preset is written to conf\para\<myname>.txt only when save is True. Callers that
        ' pass an empty name with save False update only the working file.
        If save Then
            System.IO.File.WriteAllText(mydocpath & "\conf\para\" & myname & ".txt", mystr, Encoding.UTF8)
            MsgBox("Put總點數參數Save  " & myname)
        End If

        ' Runs after the fields have been updated, with no real sender.
        Put總點數ApplyColorChange(Nothing, EventArgs.Empty)

        ' Requests a repaint of TabControl2 so it is redrawn with the new values.
        TabControl2.Invalidate()
    End Sub
    ''' <summary>
    ''' ori=True reads the working file. Otherwise it reads the preset named myname, logs the load,
    ''' and turns the master switch off afterwards.
    ''' </summary>
    Public Sub Put總點數參數Load(myname As String, Optional ori As Boolean = False)
        Dim mypath As String = mydocpath & "\conf\para\" & myname & ".txt"
        If ori Then
            mypath = mydocpath & "\conf\PutTotalPointSetup.txt"
        Else
            writeLog("Put總點數參數Load  myname=" & myname)
        End If
        If System.IO.File.Exists(mypath) = True Then
            ' The trailing comma leaves an extra empty element at index 66, which is never read.
            Dim cut() As String = System.IO.File.ReadAllText(mypath, Encoding.UTF8).Split(",")

            ' Each assignment converts text implicitly. The Catch is reached by too few elements,
            ' non-numeric text, text other than a Boolean, or a number outside a NumericUpDown's
            ' Minimum/Maximum. Controls assigned before the failure keep their new values.
            Try
                Put總點數大於1點數NumericUpDown.Value = cut(0)
                Put總點數大於2點數NumericUpDown.Value = cut(1)
                Put總點數小於1點數NumericUpDown.Value = cut(2)
                Put總點數小於2點數NumericUpDown.Value = cut(3)

                Put總點數大於1操作ComboBox.Text = cut(4)
                Put總點數大於2操作ComboBox.Text = cut(5)
                Put總點數小於1操作ComboBox.Text = cut(6)
                Put總點數小於2操作ComboBox.Text = cut(7)
                Put總點數大於1檔位ComboBox.Text = cut(8)
                Put總點數大於2檔位ComboBox.Text = cut(9)
                Put總點數小於1檔位ComboBox.Text = cut(10)
                Put總點數小於2檔位ComboBox.Text = cut(11)
                Put總點數大於1價位ComboBox.Text = cut(12)
                Put總點數大於2價位ComboBox.Text = cut(13)
                Put總點數小於1價位ComboBox.Text = cut(14)
                Put總點數小於2價位ComboBox.Text = cut(15)

                Put總點數大於1口數NumericUpDown.Value = cut(16)
                Put總點數大於2口數NumericUpDown.Value = cut(17)
                Put總點數小於1口數NumericUpDown.Value = cut(18)
                Put總點數小於2口數NumericUpDown.Value = cut(19)

                Put總點數大於1操作2ComboBox.Text = cut(20)
                Put總點數大於2操作2ComboBox.Text = cut(21)
                Put總點數小於1操作2ComboBox.Text = cut(22)
                Put總點數小於2操作2ComboBox.Text = cut(23)
                Put總點數大於1檔位2ComboBox.Text = cut(24)
                Put總點數大於2檔位2ComboBox.Text = cut(25)
                Put總點數小於1檔位2ComboBox.Text = cut(26)
                Put總點數小於2檔位2ComboBox.Text = cut(27)
                Put總點數大於1價位2ComboBox.Text = cut(28)
                Put總點數大於2價位2ComboBox.Text = cut(29)
                Put總點數小於1價位2ComboBox.Text = cut(30)
                Put總點數小於2價位2ComboBox.Text = cut(31)

                Put總點數大於1口數2NumericUpDown.Value = cut(32)
                Put總點數大於2口數2NumericUpDown.Value = cut(33)
                Put總點數小於1口數2NumericUpDown.Value = cut(34)
                Put總點數小於2口數2NumericUpDown.Value = cut(35)

                Put總點數大於1秒數NumericUpDown.Value = cut(36)
                Put總點數大於2秒數NumericUpDown.Value = cut(37)
                Put總點數小於1秒數NumericUpDown.Value = cut(38)
                Put總點數小於2秒數NumericUpDown.Value = cut(39)

                Put總點數大於1複合單CheckBox.Checked = cut(40)
                Put總點數大於2複合單CheckBox.Checked = cut(41)
                Put總點數小於1複合單CheckBox.Checked = cut(42)
                Put總點數小於2複合單CheckBox.Checked = cut(43)

                Put總點數大於1優先平價內CheckBox.Checked = cut(44)
                Put總點數大於2優先平價內CheckBox.Checked = cut(45)
                Put總點數小於1優先平價內CheckBox.Checked = cut(46)
                Put總點數小於2優先平價內CheckBox.Checked = cut(47)

                ' If these radio buttons share a container, checking one clears the other, so the
                ' later assignment decides the result when both values are True.
                Put總點數二階段RadioButton.Checked = cut(48)
                Put總點數全階段RadioButton.Checked = cut(49)

                Put總點數日盤刪單秒數NumericUpDown.Value = cut(50)
                Put總點數日盤刪單CheckBox.Checked = cut(51)

                Put總點數管控總開關CheckBox.Checked = cut(52)

                Put總點數智能移檔RadioButton.Checked = cut(53)
                Put總點數智能aNumericUpDown.Value = cut(54)
                Put總點數智能bNumericUpDown.Value = cut(55)
                Put總點數智能cNumericUpDown.Value = cut(56)
                Put總點數智能dNumericUpDown.Value = cut(57)
                Put總點數智能eNumericUpDown.Value = cut(58)

                Put總點數點數小移檔RadioButton.Checked = cut(59)
                Put總點數新賣點數小NumericUpDown.Value = cut(60)

                Put總點數保證金不足CheckBox.Checked = cut(61)
                Put總點數保證金不足錢NumericUpDown.Value = cut(62)
                Put總點數保證金不足錢RadioButton.Checked = cut(63)
                Put總點數保證金不足趴RadioButton.Checked = cut(64)
                Put總點數保證金不足趴NumericUpDown.Value = cut(65)

            Catch ex As Exception
                ' The unreadable file is deleted, and the flag asks the program to close. Exit Sub
                ' skips the final Save, so the partly loaded controls are not written to the
                ' working file.
                System.IO.File.Delete(mypath)
                MsgBox("Put總點數參數讀檔失敗，將關閉程式")
                參數讀檔失敗要關程式 = True
                Exit Sub
            End Try
            ' After loading a preset, the master switch is forced off, so a preset never turns the
            ' control on. Reloading the working file keeps its saved switch state.
            If ori = False Then
                Put總點數管控總開關CheckBox.Checked = False
            End If
            TabControl2.Invalidate()
            ' For myname "abc_def", the dialog combo box shows "def". With more underscores, only
            ' the second segment is used.
            If InStr(myname, "_") > 0 Then
                Dim mycut() As String = Split(myname, "_")
                存參數Form.ComboBox1.Text = mycut(1)
            End If
        End If
        ' Runs even when the file does not exist, so a missing working file is created from the
        ' current control values. This re-reads the controls into the fields and is where an a>b
        ' range error would be reported.
        Put總點數參數Save("", False)
        Put總點數ApplyColorChange(Nothing, EventArgs.Empty)
    End Sub
    ''' <summary>
    ''' Label1 tells the shared save dialog which settings group it is saving.
    ''' </summary>
    Private Sub Put總點數SaveButton_Click(sender As Object, e As EventArgs) Handles Put總點數SaveButton.Click
        存參數Form.Label1.Text = "Put總點數管控"
        存參數Form.ShowDialog()
    End Sub
    ''' <summary>
    ''' Label1 tells the shared load dialog which settings group it is loading.
    ''' </summary>
    Private Sub Put總點數LoadButton_Click(sender As Object, e As EventArgs) Handles Put總點數LoadButton.Click
        取參數Form.Label1.Text = "Put總點數管控"
        取參數Form.ShowDialog()
    End Sub
    ''' <summary>
    ''' Save is called without a preset name, so only the fields and the working file are updated.
    ''' </summary>
    Private Sub Put總點數ApplyButton_Click(sender As Object, e As EventArgs) Handles Put總點數ApplyButton.Click
        Put總點數參數Save("", False)
        ' Repeats Save's range check because Save returns no result. This prevents the success
        ' message after Save has rejected the input.
        If Put總點數智能aNumericUpDown.Value > Put總點數智能bNumericUpDown.Value Then Exit Sub
        MsgBox("Put總點數管控_參數已儲存")
        ' The check is strict: 大於2 > 大於1 > 小於1 > 小於2. For example, 300, 200, 100, 50 passes, but
        ' 200, 200, 100, 50 warns. The values are already saved either way, so this only warns.
        If (Put總點數大於2點數 > Put總點數大於1點數 AndAlso
            Put總點數大於1點數 > Put總點數小於1點數 AndAlso
            Put總點數小於1點數 > Put總點數小於2點數) = False Then
            MsgBox("點數設定大小有誤(從上至下，應為大到小)，可能造成邏輯異常")
        End If
    End Sub

#End Region


End Class
