' Saves the settings of one of three close-out slots, chosen by index, from the form's controls.
' The slot's values are copied into the matching 指定清倉N object and also joined into one
' comma-separated line. That line always goes to a per-slot setup file under conf, and it can also
' be saved under a caller-chosen name in conf\para. Afterwards the slot's color handler runs and
' TabControl2 is repainted so the display matches the stored values.
Imports System.IO
Imports System.Text
Imports System.Net.Mail
Imports System.Math
Imports System.IO.Ports
Imports Microsoft
Imports Microsoft.Win32
Imports HtmlAgilityPack
Imports Telegram.Bot
Imports System.Management '用來抓取CPU ID
Imports System.Net.Http.Headers
Imports System.Net.Http
Imports System.IO.Compression


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "指定清倉"
    ''' <summary>
    ''' The index picks the slot (1, 2 or 3) and myname is only used for the named copy and the log.
    ''' For any other index no branch runs, so data stays empty: an empty SpecifyCloseSetup file
    ''' with that number is still written, and no color handler is called.
    ''' </summary>
    Public Sub 指定清倉參數Save(myname As String, Optional save As Boolean = False, Optional index As Integer = 1)
        ' Logs the call's arguments before anything is read or written.
        writeLog("指定清倉" & index & "參數Save  myname=" & myname & "  save=" & save, False)
        ' Each branch below appends every value followed by a comma, so the saved line ends with a
        ' trailing comma. With 25 values per slot, the text holds 25 commas.
        Dim data As String = ""
        ' The three branches are identical except for the slot number. Values are written in a
        ' fixed order, so inserting, removing or reordering a line in one branch shifts the
        ' position of every later value in the saved text. Any such change must be made the same
        ' way in all three branches. Booleans are written as True/False, while decimals and
        ' DateTime values use the current culture's default string format.
        If index = 1 Then
            指定清倉1.總開關 = 指定清倉1總開關CheckBox.Checked : data &= 指定清倉1.總開關 & ","
            指定清倉1.重啟總開關狀態 = 指定清倉1重啟總開關狀態ComboBox.Text : data &= 指定清倉1.重啟總開關狀態 & ","
            指定清倉1.價位 = 指定清倉1價位ComboBox.Text : data &= 指定清倉1.價位 & ","
            指定清倉1.口數 = 指定清倉1口數NumericUpDown.Value : data &= 指定清倉1.口數 & ","
            指定清倉1.秒數 = 指定清倉1秒數NumericUpDown.Value : data &= 指定清倉1.秒數 & ","

            指定清倉1.下限點數RB = 指定清倉1下限點數RadioButton.Checked : data &= 指定清倉1.下限點數RB & ","
            指定清倉1.下限點數 = 指定清倉1下限點數NumericUpDown.Value : data &= 指定清倉1.下限點數 & ","
            指定清倉1.下限檔位RB = 指定清倉1下限檔位RadioButton.Checked : data &= 指定清倉1.下限檔位RB & ","
            指定清倉1.下限檔位 = 指定清倉1下限檔位ComboBox.Text : data &= 指定清倉1.下限檔位 & ","

            指定清倉1.下限履約價RB = 指定清倉1下限履約價RadioButton.Checked : data &= 指定清倉1.下限履約價RB & ","
            指定清倉1.下限履約價 = 指定清倉1下限履約價NumericUpDown.Value.ToString : data &= 指定清倉1.下限履約價 & ","

            指定清倉1.上限點數RB = 指定清倉1上限點數RadioButton.Checked : data &= 指定清倉1.上限點數RB & ","
            指定清倉1.上限點數 = 指定清倉1上限點數NumericUpDown.Value : data &= 指定清倉1.上限點數 & ","
            指定清倉1.上限檔位RB = 指定清倉1上限檔位RadioButton.Checked : data &= 指定清倉1.上限檔位RB & ","
            指定清倉1.上限檔位 = 指定清倉1上限檔位ComboBox.Text : data &= 指定清倉1.上限檔位 & ","

            指定清倉1.上限履約價RB = 指定清倉1上限履約價RadioButton.Checked : data &= 指定清倉1.上限履約價RB & ","
            指定清倉1.上限履約價 = 指定清倉1上限履約價NumericUpDown.Value.ToString : data &= 指定清倉1.上限履約價 & ","

            指定清倉1.庫存BS = 指定清倉1庫存BSComboBox.Text : data &= 指定清倉1.庫存BS & ","
            指定清倉1.庫存CP = 指定清倉1庫存CPComboBox.Text : data &= 指定清倉1.庫存CP & ","

            指定清倉1.定時啟動1 = 指定清倉1定時啟動1CheckBox.Checked : data &= 指定清倉1.定時啟動1 & ","
            指定清倉1.定時啟動2 = 指定清倉1定時啟動2CheckBox.Checked : data &= 指定清倉1.定時啟動2 & ","
            指定清倉1.定時啟動3 = 指定清倉1定時啟動3CheckBox.Checked : data &= 指定清倉1.定時啟動3 & ","
            指定清倉1.預約時間1 = 指定清倉1預約時間1DateTimePicker.Value : data &= 指定清倉1.預約時間1 & ","
            指定清倉1.預約時間2 = 指定清倉1預約時間2DateTimePicker.Value : data &= 指定清倉1.預約時間2 & ","
            指定清倉1.預約時間3 = 指定清倉1預約時間3DateTimePicker.Value : data &= 指定清倉1.預約時間3 & ","

        ElseIf index = 2 Then
            指定清倉2.總開關 = 指定清倉2總開關CheckBox.Checked : data &= 指定清倉2.總開關 & ","
            指定清倉2.重啟總開關狀態 = 指定清倉2重啟總開關狀態ComboBox.Text : data &= 指定清倉2.重啟總開關狀態 & ","
            指定清倉2.價位 = 指定清倉2價位ComboBox.Text : data &= 指定清倉2.價位 & ","
            指定清倉2.口數 = 指定清倉2口數NumericUpDown.Value : data &= 指定清倉2.口數 & ","
            指定清倉2.秒數 = 指定清倉2秒數NumericUpDown.Value : data &= 指定清倉2.秒數 & ","

            指定清倉2.下限點數RB = 指定清倉2下限點數RadioButton.Checked : data &= 指定清倉2.下限點數RB & ","
            指定清倉2.下限點數 = 指定清倉2下限點數NumericUpDown.Value : data &= 指定清倉2.下限點數 & ","
            指定清倉2.下限檔位RB = 指定清倉2下限檔位RadioButton.Checked : data &= 指定清倉2.下限檔位RB & ","
            指定清倉2.下限檔位 = 指定清倉2下限檔位ComboBox.Text : data &= 指定清倉2.下限檔位 & ","

            指定清倉2.下限履約價RB = 指定清倉2下限履約價RadioButton.Checked : data &= 指定清倉2.下限履約價RB & ","
            指定清倉2.下限履約價 = 指定清倉2下限履約價NumericUpDown.Value.ToString : data &= 指定清倉2.下限履約價 & ","

            指定清倉2.上限點數RB = 指定清倉2上限點數RadioButton.Checked : data &= 指定清倉2.上限點數RB & ","
            指定清倉2.上限點數 = 指定清倉2上限點數NumericUpDown.Value : data &= 指定清倉2.上限點數 & ","
            指定清倉2.上限檔位RB = 指定清倉2上限檔位RadioButton.Checked : data &= 指定清倉2.上限檔位RB & ","
            指定清倉2.上限檔位 = 指定清倉2上限檔位ComboBox.Text : data &= 指定清倉2.上限檔位 & ","

            指定清倉2.上限履約價RB = 指定清倉2上限履約價RadioButton.Checked : data &= 指定清倉2.上限履約價RB & ","
            指定清倉2.上限履約價 = 指定清倉2上限履約價NumericUpDown.Value.ToString : data &= 指定清倉2.上限履約價 & ","

            指定清倉2.庫存BS = 指定清倉2庫存BSComboBox.Text : data &= 指定清倉2.庫存BS & ","
            指定清倉2.庫存CP = 指定清倉2庫存CPComboBox.Text : data &= 指定清倉2.庫存CP & ","

            指定清倉2.定時啟動1 = 指定清倉2定時啟動1CheckBox.Checked : data &= 指定清倉2.定時啟動1 & ","
            指定清倉2.定時啟動2 = 指定清倉2定時啟動2CheckBox.Checked : data &= 指定清倉2.定時啟動2 & ","
            指定清倉2.定時啟動3 = 指定清倉2定時啟動3CheckBox.Checked : data &= 指定清倉2.定時啟動3 & ","
            指定清倉2.預約時間1 = 指定清倉2預約時間1DateTimePicker.Value : data &= 指定清倉2.預約時間1 & ","
            指定清倉2.預約時間2 = 指定清倉2預約時間2DateTimePicker.Value : data &= 指定清倉2.預約時間2 & ","
            指定清倉2.預約時間3 = 指定清倉2預約時間3DateTimePicker.Value : data &= 指定清倉2.預約時間3 & ","

        ElseIf index = 3 Then
            指定清倉3.總開關 = 指定清倉3總開關CheckBox.Checked : data &= 指定清倉3.總開關 & ","
            指定清倉3.重啟總開關狀態 = 指定清倉3重啟總開關狀態ComboBox.Text : data &= 指定清倉3.重啟總開關狀態 & ","
            指定清倉3.價位 = 指定清倉3價位ComboBox.Text : data &= 指定清倉3.價位 & ","
            指定清倉3.口數 = 指定清倉3口數NumericUpDown.Value : data &= 指定清倉3.口數 & ","
            指定清倉3.秒數 = 指定清倉3秒數NumericUpDown.Value : data &= 指定清倉3.秒數 & ","

            指定清倉3.下限點數RB = 指定清倉3下限點數RadioButton.Checked : data &= 指定清倉3.下限點數RB & ","
            指定清倉3.下限點數 = 指定清倉3下限點數NumericUpDown.Value : data &= 指定清倉3.下限點數 & ","
            指定清倉3.下限檔位RB = 指定清倉3下限檔位RadioButton.Checked : data &= 指定清倉3.下限檔位RB & ","
            指定清倉3.下限檔位 = 指定清倉3下限檔位ComboBox.Text : data &= 指定清倉3.下限檔位 & ","

            指定清倉3.下限履約價RB = 指定清倉3下限履約價RadioButton.Checked : data &= 指定清倉3.下限履約價RB & ","
            指定清倉3.下限履約價 = 指定清倉3下限履約價NumericUpDown.Value.ToString : data &= 指定清倉3.下限履約價 & ","

            指定清倉3.上限點數RB = 指定清倉3上限點數RadioButton.Checked : data &= 指定清倉3.上限點數RB & ","
            指定清倉3.上限點數 = 指定清倉3上限點數NumericUpDown.Value : data &= 指定清倉3.上限點數 & ","
            指定清倉3.上限檔位RB = 指定清倉3上限檔位RadioButton.Checked : data &= 指定清倉3.上限檔位RB & ","
            指定清倉3.上限檔位 = 指定清倉3上限檔位ComboBox.Text : data &= 指定清倉3.上限檔位 & ","

            指定清倉3.上限履約價RB = 指定清倉3上限履約價RadioButton.Checked : data &= 指定清倉3.上限履約價RB & ","
            指定清倉3.上限履約價 = 指定清倉3上限履約價NumericUpDown.Value.ToString : data &= 指定清倉3.上限履約價 & ","

            指定清倉3.庫存BS = 指定清倉3庫存BSComboBox.Text : data &= 指定清倉3.庫存BS & ","
            指定清倉3.庫存CP = 指定清倉3庫存CPComboBox.Text : data &= 指定清倉3.庫存CP & ","

            指定清倉3.定時啟動1 = 指定清倉3定時啟動1CheckBox.Checked : data &= 指定清倉3.定時啟動1 & ","
            指定清倉3.定時啟動2 = 指定清倉3定時啟動2CheckBox.Checked : data &= 指定清倉3.定時啟動2 & ","
            指定清倉3.定時啟動3 = 指定清倉3定時啟動3CheckBox.Checked : data &= 指定清倉3.定時啟動3 & ","
            指定清倉3.預約時間1 = 指定清倉3預約時間1DateTimePicker.Value : data &= 指定清倉3.預約時間1 & ","
            指定清倉3.預約時間2 = 指定清倉3預約時間2DateTimePicker.Value : data &= 指定清倉3.預約時間2 & ","
            指定清倉3.預約時間3 = 指定清倉3預約時間3DateTimePicker.Value : data &= 指定清倉3.預約時間3 & ","


        End If

        ' Logs the full line so the stored text can be compared with the controls.
        writeLog("指定清倉" & index & "參數Save data=" & data, False)
        ' The setup file is written on every call, replacing its previous content, as UTF-8.
        ' File.WriteAllText throws if the conf folder does not exist.
        File.WriteAllText(mydocpath & "\conf\SpecifyCloseSetup" & index & ".txt", data, System.Text.Encoding.UTF8)
        ' Only an explicit save also keeps a named copy. Without one, only the per-slot setup file
        ' changes.
        If save Then
            ' The same text goes to conf\para under myname. An existing file with that name is
            ' overwritten, and a myname holding characters that are invalid in a file name makes
            ' the write throw.
            File.WriteAllText(mydocpath & "\conf\para\" & myname & ".txt", data, System.Text.Encoding.UTF8)
            ' The confirmation box appears only after the named write has succeeded.
            MsgBox("指定清倉" & index & "參數Save  " & myname)
        End If
        ' The color handler is called directly with no sender and empty arguments. It runs after
        ' the slot object has been updated, so it works from the just-saved values.
        If index = 1 Then
            指定清倉1ApplyColorChange(Nothing, EventArgs.Empty)
        ElseIf index = 2 Then
            指定清倉2ApplyColorChange(Nothing, EventArgs.Empty)
        ElseIf index = 3 Then
            指定清倉3ApplyColorChange(Nothing, EventArgs.Empty)
        End If

        ' Requests a repaint of TabControl2 so it redraws after the changes above.
        TabControl2.Invalidate()

    End Sub


#End Region

End Class
