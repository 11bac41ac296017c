' Stores the Call總點數 control settings as one comma-separated line and restores them into the
' form's controls. Call總點數參數Save first checks the 智能a/智能b range. It then copies 66 control values
' into same-named fields in a fixed order and writes them to conf\CallTotalPointSetup.txt, plus a
' named preset under conf\para when asked. Call總點數參數Load reads either file and assigns the values
' back by position, then calls the save so the loaded values become the working file. Values are
' matched only by index, so the save order and the load order must stay identical.
Imports System.IO
Imports System.Text
Imports System.Net.WebRequestMethods
Imports System.Security.Cryptography

Imports Com
Imports System.Net.Mail
Imports System.IO.Ports
Imports System.Drawing.Imaging
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Call總點數參數Save"
    ''' <summary>
    ''' The working file is overwritten on every successful call, while myname is used only when
    ''' save is True. Callers that pass an empty name with False therefore refresh just the working
    ''' file.
    ''' </summary>
    Public Sub Call總點數參數Save(ByVal myname As String, Optional ByVal save As Boolean = False)

        ' Guard runs before anything is read or written. For example, 智能a = 10 and 智能b = 5 shows
        ' the message and leaves both the fields and the files unchanged.
        If Call總點數智能aNumericUpDown.Value > Call總點數智能bNumericUpDown.Value Then
            MsgBox("Call總點數:智能移檔，範圍設定錯誤")
            Exit Sub
        End If

        writeLog("Call總點數參數Save  myname=" & myname & "  save=" & save, False)

        ' Every value is followed by a comma, so the text ends with a trailing comma. Splitting it
        ' gives 67 parts, and the last one is empty and never read.
        Dim data As String = ""

        ' Index 0. Each setting is stored in its field and appended in the same step, so the
        ' fields always match what reaches disk. Inserting a setting anywhere but the end shifts
        ' every later index read by Call總點數參數Load.
        Call總點數大於1點數 = Call總點數大於1點數NumericUpDown.Value
        data += CStr(Call總點數大於1點數) + ","

        Call總點數大於2點數 = Call總點數大於2點數NumericUpDown.Value
        data += CStr(Call總點數大於2點數) + ","

        Call總點數小於1點數 = Call總點數小於1點數NumericUpDown.Value
        data += CStr(Call總點數小於1點數) + ","

        Call總點數小於2點數 = Call總點數小於2點數NumericUpDown.Value
        data += CStr(Call總點數小於2點數) + ","

        Call總點數大於1操作 = Call總點數大於1操作ComboBox.Text
        data += Call總點數大於1操作 + ","

        Call總點數大於2操作 = Call總點數大於2操作ComboBox.Text
        data += Call總點數大於2操作 + ","

        Call總點數小於1操作 = Call總點數小於1操作ComboBox.Text
        data += Call總點數小於1操作 + ","

        Call總點數小於2操作 = Call總點數小於2操作ComboBox.Text
        data += Call總點數小於2操作 + ","

        Call總點數大於1檔位 = Call總點數大於1檔位ComboBox.Text
        data += Call總點數大於1檔位 + ","

        Call總點數大於2檔位 = Call總點數大於2檔位ComboBox.Text
        data += Call總點數大於2檔位 + ","

        Call總點數小於1檔位 = Call總點數小於1檔位ComboBox.Text
        data += Call總點數小於1檔位 + ","

        Call總點數小於2檔位 = Call總點數小於2檔位ComboBox.Text
        data += Call總點數小於2檔位 + ","

        Call總點數大於1價位 = Call總點數大於1價位ComboBox.Text
        data += Call總點數大於1價位 + ","

        Call總點數大於2價位 = Call總點數大於2價位ComboBox.Text
        data += Call總點數大於2價位 + ","

        Call總點數小於1價位 = Call總點數小於1價位ComboBox.Text
        data += Call總點數小於1價位 + ","

        Call總點數小於2價位 = Call總點數小於2價位ComboBox.Text
        data += Call總點數小於2價位 + ","

        Call總點數大於1口數 = Call總點數大於1口數NumericUpDown.Value
        data += CStr(Call總點數大於1口數) + ","

        Call總點數大於2口數 = Call總點數大於2口數NumericUpDown.Value
        data += CStr(Call總點數大於2口數) + ","

        Call總點數小於1口數 = Call總點數小於1口數NumericUpDown.Value
        data += CStr(Call總點數小於1口數) + ","

        Call總點數小於2口數 = Call總點數小於2口數NumericUpDown.Value
        data += CStr(Call總點數小於2口數) + ","

        Call總點數大於1操作2 = Call總點數大於1操作2ComboBox.Text
        data += Call總點數大於1操作2 + ","

        Call總點數大於2操作2 = Call總點數大於2操作2ComboBox.Text
        data += Call總點數大於2操作2 + ","

        Call總點數小於1操作2 = Call總點數小於1操作2ComboBox.Text
        data += Call總點數小於1操作2 + ","

        Call總點數小於2操作2 = Call總點數小於2操作2ComboBox.Text
        data += Call總點數小於2操作2 + ","


        Call總點數大於1檔位2 = Call總點數大於1檔位2ComboBox.Text
        data += Call總點數大於1檔位2 + ","

        Call總點數大於2檔位2 = Call總點數大於2檔位2ComboBox.Text
        data += Call總點數大於2檔位2 + ","

        Call總點數小於1檔位2 = Call總點數小於1檔位2ComboBox.Text
        data += Call總點數小於1檔位2 + ","

        Call總點數小於2檔位2 = Call總點數小於2檔位2ComboBox.Text
        data += Call總點數小於2檔位2 + ","

        Call總點數大於1價位2 = Call總點數大於1價位2ComboBox.Text
        data += Call總點數大於1價位2 + ","

        Call總點數大於2價位2 = Call總點數大於2價位2ComboBox.Text
        data += Call總點數大於2價位2 + ","

        Call總點數小於1價位2 = Call總點數小於1價位2ComboBox.Text
        data += Call總點數小於1價位2 + ","

        Call總點數小於2價位2 = Call總點數小於2價位2ComboBox.Text
        data += Call總點數小於2價位2 + ","

        Call總點數大於1口數2 = Call總點數大於1口數2NumericUpDown.Value
        data += CStr(Call總點數大於1口數2) + ","

        Call總點數大於2口數2 = Call總點數大於2口數2NumericUpDown.Value
        data += CStr(Call總點數大於2口數2) + ","

        Call總點數小於1口數2 = Call總點數小於1口數2NumericUpDown.Value
        data += CStr(Call總點數小於1口數2) + ","

        Call總點數小於2口數2 = Call總點數小於2口數2NumericUpDown.Value
        data += CStr(Call總點數小於2口數2) + ","


        Call總點數大於1秒數 = Call總點數大於1秒數NumericUpDown.Value
        data += CStr(Call總點數大於1秒數) + ","

        Call總點數大於2秒數 = Call總點數大於2秒數NumericUpDown.Value
        data += CStr(Call總點數大於2秒數) + ","

        Call總點數小於1秒數 = Call總點數小於1秒數NumericUpDown.Value
        data += CStr(Call總點數小於1秒數) + ","

        Call總點數小於2秒數 = Call總點數小於2秒數NumericUpDown.Value
        data += CStr(Call總點數小於2秒數) + ","

        ' Index 40. CStr turns a Boolean into "True" or "False", and CBool parses those back on
        ' load.
        Call總點數大於1複合單 = Call總點數大於1複合單CheckBox.Checked
        data += CStr(Call總點數大於1複合單) + ","

        Call總點數大於2複合單 = Call總點數大於2複合單CheckBox.Checked
        data += CStr(Call總點數大於2複合單) + ","

        Call總點數小於1複合單 = Call總點數小於1複合單CheckBox.Checked
        data += CStr(Call總點數小於1複合單) + ","

        Call總點數小於2複合單 = Call總點數小於2複合單CheckBox.Checked
        data += CStr(Call總點數小於2複合單) + ","

        Call總點數大於1優先平價內 = Call總點數大於1優先平價內CheckBox.Checked
        data += CStr(Call總點數大於1優先平價內) + ","

        Call總點數大於2優先平價內 = Call總點數大於2優先平價內CheckBox.Checked
        data += CStr(Call總點數大於2優先平價內) + ","

        Call總點數小於1優先平價內 = Call總點數小於1優先平價內CheckBox.Checked
        data += CStr(Call總點數小於1優先平價內) + ","

        Call總點數小於2優先平價內 = Call總點數小於2優先平價內CheckBox.Checked
        data += CStr(Call總點數小於2優先平價內) + ","

        ' Indices 48 and 49. Both radio states are stored, so the load can restore whichever one
        ' was selected.
        Call總點數二階段執行 = Call總點數二階段RadioButton.Checked
        data += CStr(Call總點數二階段執行) + ","

        Call總點數全階段執行 = Call總點數全階段RadioButton.Checked
        data += CStr(Call總點數全階段執行) + ","

        Call總點數日盤刪單秒數 = Call總點數日盤刪單秒數NumericUpDown.Value
        data += CStr(Call總點數日盤刪單秒數) + ","
        Call總點數日盤刪單 = Call總點數日盤刪單CheckBox.Checked
        data += CStr(Call總點數日盤刪單) + ","

        Call總點數管控總開關 = Call總點數管控總開關CheckBox.Checked
        data += CStr(Call總點數管控總開關) + ","

        ' Index 53, followed by 智能a through 智能e at indices 54 to 58.
        Call總點數智能移檔 = Call總點數智能移檔RadioButton.Checked
        data += CStr(Call總點數智能移檔) + ","
        Call總點數智能a = Call總點數智能aNumericUpDown.Value
        data += CStr(Call總點數智能a) + ","
        Call總點數智能b = Call總點數智能bNumericUpDown.Value
        data += CStr(Call總點數智能b) + ","
        Call總點數智能c = Call總點數智能cNumericUpDown.Value
        data += CStr(Call總點數智能c) + ","
        Call總點數智能d = Call總點數智能dNumericUpDown.Value
        data += CStr(Call總點數智能d) + ","
        Call總點數智能e = Call總點數智能eNumericUpDown.Value
        data += CStr(Call總點數智能e) + ","

        Call總點數點數小移檔 = Call總點數點數小移檔RadioButton.Checked
        data += CStr(Call總點數點數小移檔) + ","

        Call總點數新賣點數小 = Call總點數新賣點數小NumericUpDown.Value
        data += CStr(Call總點數新賣點數小) + ","

        Call總點數保證金不足 = Call總點數保證金不足CheckBox.Checked
        data += CStr(Call總點數保證金不足) + ","
        Call總點數保證金不足錢 = Call總點數保證金不足錢NumericUpDown.Value
        data += CStr(Call總點數保證金不足錢) + ","

        Call總點數保證金不足錢RB = Call總點數保證金不足錢RadioButton.Checked
        data += CStr(Call總點數保證金不足錢RB) + ","

        Call總點數保證金不足趴RB = Call總點數保證金不足趴RadioButton.Checked
        data += CStr(Call總點數保證金不足趴RB) + ","
        Call總點數保證金不足趴 = Call總點數保證金不足趴NumericUpDown.Value
        data += CStr(Call總點數保證金不足趴) + ","

        writeLog("Call總點數參數Save data=" & data, False)

        ' File.WriteAllText creates or replaces the file, and it throws if the conf folder does
        ' not exist.
        IO.File.WriteAllText(mydocpath & "\conf\CallTotalPointSetup.txt", data, Encoding.UTF8)
        If save = True Then
            ' Same text saved a second time under the preset name, so it can be reloaded later
            ' through Call總點數參數Load.
            IO.File.WriteAllText(mydocpath & "\conf\para\" & myname & ".txt", data, Encoding.UTF8)
            MsgBox("Call總點數參數Save  " & myname)
        End If

        ' Runs only after every field has been updated, so the colour pass sees the new values.
        Call總點數ApplyColorChange(Nothing, EventArgs.Empty)

        TabControl2.Invalidate()

    End Sub

#End Region


#Region "Call總點數參數Load"
    ''' <summary>
    ''' With ori True the working file is read and myname only feeds the underscore handling below.
    ''' Otherwise the preset conf\para\myname.txt is read.
    ''' </summary>
    Public Sub Call總點數參數Load(ByVal myname As String, Optional ori As Boolean = False)

        Dim file As String = mydocpath & "\conf\para\" & myname & ".txt"
        If ori = True Then
            file = mydocpath & "\conf\CallTotalPointSetup.txt"
        Else
            writeLog("Call總點數參數Load  myname=" & myname, False)
        End If

        ' A missing file skips every assignment. The method still falls through to the save at the
        ' end, which rewrites the working file from the current controls.
        If IO.File.Exists(file) = True Then

            Dim lines() As String
            ' Splitting on commas only works while no ComboBox text contains a comma. Such text
            ' would shift every later index.
            lines = IO.File.ReadAllText(file, Encoding.UTF8).Split(","c)

            ' Any failure lands in the Catch: an index beyond the array, a CDec or CBool that
            ' cannot parse its text, or a NumericUpDown value outside its Minimum and Maximum.
            ' Assignments made before the failing one stay applied.
            Try
                ' Indices here must mirror the order in Call總點數參數Save exactly.
                Call總點數大於1點數NumericUpDown.Value = CDec(lines(0))
                Call總點數大於2點數NumericUpDown.Value = CDec(lines(1))
                Call總點數小於1點數NumericUpDown.Value = CDec(lines(2))
                Call總點數小於2點數NumericUpDown.Value = CDec(lines(3))


                Call總點數大於1操作ComboBox.Text = lines(4)
                Call總點數大於2操作ComboBox.Text = lines(5)
                Call總點數小於1操作ComboBox.Text = lines(6)
                Call總點數小於2操作ComboBox.Text = lines(7)
                Call總點數大於1檔位ComboBox.Text = lines(8)
                Call總點數大於2檔位ComboBox.Text = lines(9)
                Call總點數小於1檔位ComboBox.Text = lines(10)
                Call總點數小於2檔位ComboBox.Text = lines(11)
                Call總點數大於1價位ComboBox.Text = lines(12)
                Call總點數大於2價位ComboBox.Text = lines(13)
                Call總點數小於1價位ComboBox.Text = lines(14)
                Call總點數小於2價位ComboBox.Text = lines(15)
                Call總點數大於1口數NumericUpDown.Value = CDec(lines(16))
                Call總點數大於2口數NumericUpDown.Value = CDec(lines(17))
                Call總點數小於1口數NumericUpDown.Value = CDec(lines(18))
                Call總點數小於2口數NumericUpDown.Value = CDec(lines(19))

                Call總點數大於1操作2ComboBox.Text = lines(20)
                Call總點數大於2操作2ComboBox.Text = lines(21)
                Call總點數小於1操作2ComboBox.Text = lines(22)
                Call總點數小於2操作2ComboBox.Text = lines(23)
                Call總點數大於1檔位2ComboBox.Text = lines(24)
                Call總點數大於2檔位2ComboBox.Text = lines(25)
                Call總點數小於1檔位2ComboBox.Text = lines(26)
                Call總點數小於2檔位2ComboBox.Text = lines(27)
                Call總點數大於1價位2ComboBox.Text = lines(28)
                Call總點數大於2價位2ComboBox.Text = lines(29)
                Call總點數小於1價位2ComboBox.Text = lines(30)
                Call總點數小於2價位2ComboBox.Text = lines(31)
                Call總點數大於1口數2NumericUpDown.Value = CDec(lines(32))
                Call總點數大於2口數2NumericUpDown.Value = CDec(lines(33))
                Call總點數小於1口數2NumericUpDown.Value = CDec(lines(34))
                Call總點數小於2口數2NumericUpDown.Value = CDec(lines(35))

                Call總點數大於1秒數NumericUpDown.Value = CDec(lines(36))
                Call總點數大於2秒數NumericUpDown.Value = CDec(lines(37))
                Call總點數小於1秒數NumericUpDown.Value = CDec(lines(38))
                Call總點數小於2秒數NumericUpDown.Value = CDec(lines(39))


                Call總點數大於1複合單CheckBox.Checked = CBool(lines(40))
                Call總點數大於2複合單CheckBox.Checked = CBool(lines(41))
                Call總點數小於1複合單CheckBox.Checked = CBool(lines(42))
                Call總點數小於2複合單CheckBox.Checked = CBool(lines(43))

                Call總點數大於1優先平價內CheckBox.Checked = CBool(lines(44))
                Call總點數大於2優先平價內CheckBox.Checked = CBool(lines(45))
                Call總點數小於1優先平價內CheckBox.Checked = CBool(lines(46))
                Call總點數小於2優先平價內CheckBox.Checked = CBool(lines(47))

                Call總點數二階段RadioButton.Checked = CBool(lines(48))
                Call總點數全階段RadioButton.Checked = CBool(lines(49))

                Call總點數日盤刪單秒數NumericUpDown.Value = CDec(lines(50))
                Call總點數日盤刪單CheckBox.Checked = CBool(lines(51))

                Call總點數管控總開關CheckBox.Checked = CBool(lines(52))

                Call總點數智能移檔RadioButton.Checked = CBool(lines(53))
                Call總點數智能aNumericUpDown.Value = CDec(lines(54))
                Call總點數智能bNumericUpDown.Value = CDec(lines(55))
                Call總點數智能cNumericUpDown.Value = CDec(lines(56))
                Call總點數智能dNumericUpDown.Value = CDec(lines(57))
                Call總點數智能eNumericUpDown.Value = CDec(lines(58))

                Call總點數點數小移檔RadioButton.Checked = CBool(lines(59))

                Call總點數新賣點數小NumericUpDown.Value = CDec(lines(60))

                Call總點數保證金不足CheckBox.Checked = CBool(lines(61))

                Call總點數保證金不足錢NumericUpDown.Value = CDec(lines(62))

                Call總點數保證金不足錢RadioButton.Checked = CBool(lines(63))
                Call總點數保證金不足趴RadioButton.Checked = CBool(lines(64))
                Call總點數保證金不足趴NumericUpDown.Value = CDec(lines(65))

            Catch ex As Exception
                ' The unreadable file is deleted and the close flag is set. Exit Sub also skips
                ' the final save, so the working file is not rewritten from half-loaded controls.
                IO.File.Delete(file)
                MsgBox("Call總點數參數讀檔失敗，將關閉程式")
                參數讀檔失敗要關程式 = True
                Exit Sub
            End Try

            ' Loading a named preset always leaves the master switch unchecked. Only a reload of
            ' the working file keeps its stored state.
            If ori = False Then
                Call總點數管控總開關CheckBox.Checked = False
            End If

            TabControl2.Invalidate()

            '以下是處理存參數時按鍵同名帶入的檔案名稱
            If InStr(myname, "_") > 0 Then
                ' Only the second part is used, so "x_y_z" puts "y" into the save dialog's
                ' ComboBox.
                Dim myname2() As String = Split(myname, "_")
                存參數Form.ComboBox1.Text = myname2(1)
            End If

        End If


        '以下是全部讀完檔再執行

        Call總點數參數Save("", False)
        ' Runs even when the file was missing, after the save above has already rewritten the
        ' working file.
        Call總點數ApplyColorChange(Nothing, EventArgs.Empty)


    End Sub


#End Region


#Region "Call總點數SaveButton_Click"
    ''' <summary>
    ''' Label1 is set before ShowDialog, so the modal dialog opens already labelled for this
    ''' section. The handler waits until the dialog closes.
    ''' </summary>
    Private Sub Call總點數SaveButton_Click(sender As Object, e As EventArgs) Handles Call總點數SaveButton.Click

        存參數Form.Label1.Text = "Call總點數管控"
        存參數Form.ShowDialog()

    End Sub
#End Region

#Region "Call總點數LoadButton_Click"
    ''' <summary>
    ''' Same pattern as the save button, but for the load dialog.
    ''' </summary>
    Private Sub Call總點數LoadButton_Click(sender As Object, e As EventArgs) Handles Call總點數LoadButton.Click

        取參數Form.Label1.Text = "Call總點數管控"
        取參數Form.ShowDialog()

    End Sub
#End Region

#Region "Call總點數ApplyButton_Click"
    ''' <summary>
    ''' Saves first and checks the ordering after. A bad ordering warns but does not undo the save.
    ''' When the range check inside the save blocks it, no success message or ordering check follows.
    ''' </summary>
    Private Sub Call總點數ApplyButton_Click(sender As Object, e As EventArgs) Handles Call總點數ApplyButton.Click

        ' Empty name with False writes only the working file and shows no message from the save
        ' itself.
        Call總點數參數Save("", False)
        ' Call總點數參數Save returns nothing, so the same range test is repeated here to tell whether
        ' it stopped early.
        If Call總點數智能aNumericUpDown.Value > Call總點數智能bNumericUpDown.Value Then Exit Sub

        MsgBox("Call總點數管控_參數已儲存")

        ' Requires strictly descending 大於2 > 大於1 > 小於1 > 小於2. For example 50, 30, -30, -50 passes,
        ' while 30, 50, -30, -50 or two equal values triggers the warning.
        If Not (Call總點數大於2點數 > Call總點數大於1點數 AndAlso Call總點數大於1點數 > Call總點數小於1點數 AndAlso Call總點數小於1點數 > Call總點數小於2點數) Then
            MsgBox("點數設定大小有誤(從上至下，應為大到小)，可能造成邏輯異常")
        End If

    End Sub
#End Region


End Class
