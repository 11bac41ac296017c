' Keeps the 閃電清倉 settings on Form1 in step with a comma-separated text file, and switches off
' other strategies when 閃電清倉 starts. 閃電清倉參數Save copies the tab's controls into the 閃電清倉 fields and
' writes them to conf\LightningCloseSetup.txt, and to a named preset under conf\para when asked.
' 閃電清倉參數Load reads either file back into the controls, then saves again, so the default file
' always ends up matching the controls. 閃電清倉初始委派 routes every setting control's change event to
' 閃電清倉ApplyColorChange, which Save and Load also call directly after they finish.
Imports System.Net.Sockets
Imports System.IO
Imports System.Runtime.InteropServices
Imports TradeCom
Imports Package
Imports System.Net.Mail
Imports HtmlAgilityPack
Imports System.Text
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Security.Cryptography
Imports System.Data.Common

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each strategy is handled the same way: if its master switch is on, the step is logged, its
    ''' master checkbox is unchecked, its parameters are saved without a preset name, and
    ''' TabControl2 is repainted. Strategies already off are left alone and produce no log line.
    ''' </summary>
    Sub 閃電清倉啟動後關閉其他策略()
        writeLog("執行閃電清倉啟動後關閉其他策略", False)
        ' The test reads the strategy's own field, not its checkbox, so a checkbox that is out of
        ' step with its field decides nothing here.
        If CP比值平衡法總開關 = True Then
            writeLog("閃電清倉啟動後關閉其他策略=CP比值平衡法", False)
            CP比值平衡法總開關CheckBox.Checked = False
            CP比值平衡法參數Save("", False)
            TabControl2.Invalidate()
        End If
        If Call總點數管控總開關 = True Then
            writeLog("閃電清倉啟動後關閉其他策略=Call總點數管控", False)
            Call總點數管控總開關CheckBox.Checked = False
            Call總點數參數Save("", False)
            TabControl2.Invalidate()
        End If
        If Put總點數管控總開關 = True Then
            writeLog("閃電清倉啟動後關閉其他策略=Put總點數管控", False)
            Put總點數管控總開關CheckBox.Checked = False
            Put總點數參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 保證金回收總開關 = True Then
            writeLog("閃電清倉啟動後關閉其他策略=保證金回收1", False)
            保證金回收總開關CheckBox.Checked = False
            保證金回收參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 保證金回收2總開關 = True Then
            writeLog("閃電清倉啟動後關閉其他策略=保證金回收2", False)
            保證金回收2總開關CheckBox.Checked = False
            保證金回收2參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 花式下單.總開關 = True Then
            writeLog("閃電清倉啟動後關閉其他策略=花式下單", False)
            花式下單總開關CheckBox.Checked = False
            花式下單參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 花式下單2.總開關 = True Then
            writeLog("閃電清倉啟動後關閉其他策略=花式下單2", False)
            花式下單2總開關CheckBox.Checked = False
            花式下單2參數Save("", False)
            TabControl2.Invalidate()
        End If
        雙賣建倉立即啟動CheckBox.Checked = False
        ' The 雙賣建倉 immediate-start box just above is cleared whatever the master switch says.
        ' 穩步清倉, the three 指定清倉 and 雙買建倉 get the same unconditional reset, and the other strategies
        ' get none.
        If 雙賣建倉總開關 = True Then
            writeLog("閃電清倉啟動後關閉其他策略=雙賣建倉", False)
            雙賣建倉總開關CheckBox.Checked = False
            雙賣建倉參數Save("", False)
            TabControl2.Invalidate()
        End If
        穩步清倉立即啟動CheckBox.Checked = False
        If 穩步清倉總開關 = True Then
            writeLog("指閃電清倉啟動後關閉其他策略=穩步清倉", False)
            穩步清倉總開關CheckBox.Checked = False
            穩步清倉參數Save("", False)
            TabControl2.Invalidate()
        End If
        指定清倉1立即啟動CheckBox.Checked = False
        If 指定清倉1.總開關 = True Then
            writeLog("閃電清倉啟動後關閉其他策略=指定清倉1", False)
            指定清倉1總開關CheckBox.Checked = False
            指定清倉參數Save("", False, 1)
            TabControl2.Invalidate()
        End If
        指定清倉2立即啟動CheckBox.Checked = False
        If 指定清倉2.總開關 = True Then
            writeLog("閃電清倉啟動後關閉其他策略=指定清倉2", False)
            指定清倉2總開關CheckBox.Checked = False
            指定清倉參數Save("", False, 2)
            TabControl2.Invalidate()
        End If
        指定清倉3立即啟動CheckBox.Checked = False
        If 指定清倉3.總開關 = True Then
            writeLog("閃電清倉啟動後關閉其他策略=指定清倉3", False)
            指定清倉3總開關CheckBox.Checked = False
            指定清倉參數Save("", False, 3)
            TabControl2.Invalidate()
        End If
        If 加碼策略.總開關 = True Then
            writeLog("閃電清倉啟動後關閉其他策略=加碼策略", False)
            加碼策略總開關CheckBox.Checked = False
            加碼策略參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 減碼策略.總開關 = True Then
            writeLog("閃電清倉啟動後關閉其他策略=減碼策略", False)
            減碼策略總開關CheckBox.Checked = False
            減碼策略參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 加碼策略2.總開關 = True Then
            writeLog("閃電清倉啟動後關閉其他策略=加碼策略2", False)
            加碼策略2總開關CheckBox.Checked = False
            加碼策略2參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 減碼策略2.總開關 = True Then
            writeLog("閃電清倉啟動後關閉其他策略=減碼策略2", False)
            減碼策略2總開關CheckBox.Checked = False
            減碼策略2參數Save("", False)
            TabControl2.Invalidate()
        End If
        雙買建倉立即啟動CheckBox.Checked = False
        If 雙買建倉總開關 = True Then
            writeLog("閃電清倉啟動後關閉其他策略=雙買建倉", False)
            雙買建倉總開關CheckBox.Checked = False
            雙買建倉參數Save("", False)
            TabControl2.Invalidate()
        End If
    End Sub

    ''' <summary>
    ''' Copies each control into its 閃電清倉 field and appends it to s, giving 40 values in the fixed
    ''' order that 閃電清倉參數Load reads back by index 0 to 39. Booleans become "True" or "False", and
    ''' every value is followed by a comma, so the text ends with one.
    ''' </summary>
    Sub 閃電清倉參數Save(ByVal myname As String, Optional ByVal save As Boolean = False)
        writeLog("閃電清倉參數Save  myname=" + myname + "  save=" & save, False)
        Dim s As String = ""

        閃電清倉.總開關 = 閃電清倉總開關CheckBox.Checked
        ' The field order is the file format. A new setting must be appended here and read at the
        ' same index in Load, or every later index shifts.
        s += 閃電清倉.總開關 & ","
        閃電清倉.重啟總開關狀態 = 閃電清倉重啟總開關狀態ComboBox.Text
        s += 閃電清倉.重啟總開關狀態 & ","
        閃電清倉.價位 = 閃電清倉價位ComboBox.Text
        s += 閃電清倉.價位 & ","
        閃電清倉.口數 = 閃電清倉口數NumericUpDown.Value
        s += 閃電清倉.口數 & ","
        閃電清倉.秒數 = 閃電清倉秒數NumericUpDown.Value
        s += 閃電清倉.秒數 & ","
        閃電清倉.下限點數RB = 閃電清倉下限點數RadioButton.Checked
        s += 閃電清倉.下限點數RB & ","
        閃電清倉.下限點數 = 閃電清倉下限點數NumericUpDown.Value
        s += 閃電清倉.下限點數 & ","
        閃電清倉.下限檔位RB = 閃電清倉下限檔位RadioButton.Checked
        s += 閃電清倉.下限檔位RB & ","
        閃電清倉.下限檔位 = 閃電清倉下限檔位ComboBox.Text
        ' Text from the ComboBoxes is written unescaped, so a value containing a comma would split
        ' into two fields on load and shift all later indices.
        s += 閃電清倉.下限檔位 & ","
        閃電清倉.下限履約價RB = 閃電清倉下限履約價RadioButton.Checked
        s += 閃電清倉.下限履約價RB & ","
        閃電清倉.下限履約價 = 閃電清倉下限履約價NumericUpDown.Value.ToString
        s += 閃電清倉.下限履約價 & ","
        閃電清倉.上限點數RB = 閃電清倉上限點數RadioButton.Checked
        s += 閃電清倉.上限點數RB & ","
        閃電清倉.上限點數 = 閃電清倉上限點數NumericUpDown.Value
        s += 閃電清倉.上限點數 & ","
        閃電清倉.上限檔位RB = 閃電清倉上限檔位RadioButton.Checked
        s += 閃電清倉.上限檔位RB & ","
        閃電清倉.上限檔位 = 閃電清倉上限檔位ComboBox.Text
        s += 閃電清倉.上限檔位 & ","
        閃電清倉.上限履約價RB = 閃電清倉上限履約價RadioButton.Checked
        s += 閃電清倉.上限履約價RB & ","
        閃電清倉.上限履約價 = 閃電清倉上限履約價NumericUpDown.Value.ToString
        s += 閃電清倉.上限履約價 & ","
        閃電清倉.庫存BS = 閃電清倉庫存BSComboBox.Text
        s += 閃電清倉.庫存BS & ","
        閃電清倉.庫存CP = 閃電清倉庫存CPComboBox.Text
        s += 閃電清倉.庫存CP & ","
        閃電清倉.定時啟動1 = 閃電清倉定時啟動1CheckBox.Checked
        s += 閃電清倉.定時啟動1 & ","
        閃電清倉.定時啟動2 = 閃電清倉定時啟動2CheckBox.Checked
        s += 閃電清倉.定時啟動2 & ","
        閃電清倉.定時啟動3 = 閃電清倉定時啟動3CheckBox.Checked
        s += 閃電清倉.定時啟動3 & ","
        閃電清倉.預約時間1 = 閃電清倉預約時間1DateTimePicker.Value
        ' Date values are turned into text in the current culture's format. Load gives this text
        ' back to DateTimePicker.Value.
        s += 閃電清倉.預約時間1 & ","
        閃電清倉.預約時間2 = 閃電清倉預約時間2DateTimePicker.Value
        s += 閃電清倉.預約時間2 & ","
        閃電清倉.預約時間3 = 閃電清倉預約時間3DateTimePicker.Value
        s += 閃電清倉.預約時間3 & ","
        閃電清倉.完畢啟動 = 閃電清倉完畢啟動CheckBox.Checked
        s += 閃電清倉.完畢啟動 & ","
        閃電清倉.完畢啟動CP比值平衡法 = 閃電清倉完畢啟動CP比值平衡法CheckBox.Checked
        s += 閃電清倉.完畢啟動CP比值平衡法 & ","
        閃電清倉.完畢啟動Call總點數管控 = 閃電清倉完畢啟動Call總點數管控CheckBox.Checked
        s += 閃電清倉.完畢啟動Call總點數管控 & ","
        閃電清倉.完畢啟動Put總點數管控 = 閃電清倉完畢啟動Put總點數管控CheckBox.Checked
        s += 閃電清倉.完畢啟動Put總點數管控 & ","
        閃電清倉.完畢啟動保證金回收1 = 閃電清倉完畢啟動保證金回收1CheckBox.Checked
        s += 閃電清倉.完畢啟動保證金回收1 & ","
        閃電清倉.完畢啟動保證金回收2 = 閃電清倉完畢啟動保證金回收2CheckBox.Checked
        s += 閃電清倉.完畢啟動保證金回收2 & ","
        閃電清倉.完畢啟動雙賣建倉 = 閃電清倉完畢啟動雙賣建倉CheckBox.Checked
        s += 閃電清倉.完畢啟動雙賣建倉 & ","
        閃電清倉.完畢啟動穩步清倉 = 閃電清倉完畢啟動穩步清倉CheckBox.Checked
        s += 閃電清倉.完畢啟動穩步清倉 & ","
        閃電清倉.完畢啟動指定清倉1 = 閃電清倉完畢啟動指定清倉1CheckBox.Checked
        s += 閃電清倉.完畢啟動指定清倉1 & ","
        閃電清倉.完畢啟動指定清倉2 = 閃電清倉完畢啟動指定清倉2CheckBox.Checked
        s += 閃電清倉.完畢啟動指定清倉2 & ","
        閃電清倉.完畢啟動指定清倉3 = 閃電清倉完畢啟動指定清倉3CheckBox.Checked
        s += 閃電清倉.完畢啟動指定清倉3 & ","
        閃電清倉.完畢啟動雙買建倉 = 閃電清倉完畢啟動雙買建倉CheckBox.Checked
        s += 閃電清倉.完畢啟動雙買建倉 & ","
        閃電清倉.AI智能 = 閃電清倉AI智能CheckBox.Checked
        s += 閃電清倉.AI智能 & ","
        閃電清倉.AI智能下限 = 閃電清倉AI智能下限NumericUpDown.Value
        s += 閃電清倉.AI智能下限 & ","
        閃電清倉.AI智能上限 = 閃電清倉AI智能上限NumericUpDown.Value
        s += 閃電清倉.AI智能上限 & ","

        writeLog("閃電清倉參數Save data=" + s, False)

        ' The default file is rewritten on every call, even when save is False. This is how Apply,
        ' Load and 閃電清倉啟動後關閉其他策略-style callers persist the current state.
        System.IO.File.WriteAllText(mydocpath + "\conf\" + "LightningCloseSetup.txt", s, System.Text.Encoding.UTF8)

        ' Only with save True is a preset written. For example, myname "A" also writes
        ' conf\para\A.txt with the same text and shows a confirmation box.
        If save = True Then
            System.IO.File.WriteAllText(mydocpath + "\conf\para\" + myname + ".txt", s, System.Text.Encoding.UTF8)

            MsgBox("閃電清倉參數Save  " + myname)
        End If

        閃電清倉ApplyColorChange(Nothing, EventArgs.Empty)
        ' Repaints the tab strip after the color update so its drawing reflects the new settings.
        TabControl2.Invalidate()
    End Sub

    ''' <summary>
    ''' With ori True the default file is read, as at start-up, and the restart rule below applies.
    ''' Otherwise the preset conf\para\&lt;myname&gt;.txt is read and the master switch is forced
    ''' off afterwards.
    ''' </summary>
    Sub 閃電清倉參數Load(ByVal myname As String, Optional ByVal ori As Boolean = False)
        Dim mypath As String = mydocpath + "\conf\para\" + myname + ".txt"
        If ori = True Then
            mypath = mydocpath + "\conf\" + "LightningCloseSetup.txt"

        Else
            writeLog("閃電清倉參數Load  myname=" + myname, False)

        End If


        ' A missing file skips straight to the final save, which then creates the default file
        ' from the controls' current values.
        If System.IO.File.Exists(mypath) = False Then
            GoTo 最後
        End If

        Dim sr As New System.IO.StreamReader(mypath, System.Text.Encoding.UTF8)
        ' Splitting the saved text gives 41 pieces, the last one empty because of the trailing
        ' comma, so only indices 0 to 39 are used.
        Dim s() As String = Split(sr.ReadToEnd(), ",")
        sr.Close()

        ' Strings are turned into Boolean, Decimal and Date by implicit conversion as each control
        ' is set. Each assignment can also fire 閃電清倉ApplyColorChange once the handlers from
        ' 閃電清倉初始委派 are attached.
        Try

            閃電清倉總開關CheckBox.Checked = s(0)
            閃電清倉重啟總開關狀態ComboBox.Text = s(1)
            閃電清倉價位ComboBox.Text = s(2)
            閃電清倉口數NumericUpDown.Value = s(3)
            閃電清倉秒數NumericUpDown.Value = s(4)
            閃電清倉下限點數RadioButton.Checked = s(5)
            閃電清倉下限點數NumericUpDown.Value = s(6)
            閃電清倉下限檔位RadioButton.Checked = s(7)
            閃電清倉下限檔位ComboBox.Text = s(8)
            閃電清倉下限履約價RadioButton.Checked = s(9)
            閃電清倉下限履約價NumericUpDown.Value = s(10)
            閃電清倉上限點數RadioButton.Checked = s(11)
            閃電清倉上限點數NumericUpDown.Value = s(12)
            閃電清倉上限檔位RadioButton.Checked = s(13)
            閃電清倉上限檔位ComboBox.Text = s(14)
            閃電清倉上限履約價RadioButton.Checked = s(15)
            閃電清倉上限履約價NumericUpDown.Value = s(16)
            閃電清倉庫存BSComboBox.Text = s(17)
            閃電清倉庫存CPComboBox.Text = s(18)
            閃電清倉定時啟動1CheckBox.Checked = s(19)
            閃電清倉定時啟動2CheckBox.Checked = s(20)
            閃電清倉定時啟動3CheckBox.Checked = s(21)
            閃電清倉預約時間1DateTimePicker.Value = s(22)
            閃電清倉預約時間2DateTimePicker.Value = s(23)
            閃電清倉預約時間3DateTimePicker.Value = s(24)
            閃電清倉完畢啟動CheckBox.Checked = s(25)
            閃電清倉完畢啟動CP比值平衡法CheckBox.Checked = s(26)
            閃電清倉完畢啟動Call總點數管控CheckBox.Checked = s(27)
            閃電清倉完畢啟動Put總點數管控CheckBox.Checked = s(28)
            閃電清倉完畢啟動保證金回收1CheckBox.Checked = s(29)
            閃電清倉完畢啟動保證金回收2CheckBox.Checked = s(30)
            閃電清倉完畢啟動雙賣建倉CheckBox.Checked = s(31)
            閃電清倉完畢啟動穩步清倉CheckBox.Checked = s(32)
            閃電清倉完畢啟動指定清倉1CheckBox.Checked = s(33)
            閃電清倉完畢啟動指定清倉2CheckBox.Checked = s(34)
            閃電清倉完畢啟動指定清倉3CheckBox.Checked = s(35)
            閃電清倉完畢啟動雙買建倉CheckBox.Checked = s(36)
            閃電清倉AI智能CheckBox.Checked = s(37)
            閃電清倉AI智能下限NumericUpDown.Value = s(38)
            閃電清倉AI智能上限NumericUpDown.Value = s(39)

        Catch ex As Exception
            ' A file with too few fields, or one that fails to convert, lands here. It is deleted,
            ' the close flag is raised, and the method returns before the final save, so the
            ' controls may be left partly loaded.
            System.IO.File.Delete(mypath)
            MsgBox("閃電清倉參數讀檔失敗，將關閉程式")
            參數讀檔失敗要關程式 = True

            Exit Sub
        End Try

        ' Loading a preset never switches the strategy on. The master box is cleared, and the
        ' immediate-start box is left as it was.
        If ori = False Then
            閃電清倉總開關CheckBox.Checked = False

        ElseIf ori = True Then
            ' 不執行 clears both boxes. 執行 turns the master on whatever was saved. 維持重啟前狀態 keeps the
            ' saved master value from s(0). Any other text leaves the loaded values untouched.
            If 閃電清倉重啟總開關狀態ComboBox.Text = "不執行" Then
                閃電清倉總開關CheckBox.Checked = False
                閃電清倉立即啟動CheckBox.Checked = False
            ElseIf 閃電清倉重啟總開關狀態ComboBox.Text = "執行" Then
                閃電清倉總開關CheckBox.Checked = True
                ' The immediate-start state lives in its own file, LightningCloseStart.txt. Its
                ' trimmed text must convert to a Boolean such as "True". This read is outside the
                ' Try, so bad text is not caught here.
                Dim mypath2 As String = mydocpath + "\conf\" + "LightningCloseStart.txt"
                If System.IO.File.Exists(mypath2) = True Then
                    Dim s2 As String = System.IO.File.ReadAllText(mypath2, System.Text.Encoding.UTF8).Trim

                    閃電清倉立即啟動CheckBox.Checked = s2

                End If
            ElseIf 閃電清倉重啟總開關狀態ComboBox.Text = "維持重啟前狀態" Then
                閃電清倉總開關CheckBox.Checked = s(0)  '維持重啟前狀態總開關
                ' Same read as in the 執行 branch. Only the master switch's source differs between
                ' the two branches.
                Dim mypath2 As String = mydocpath + "\conf\" + "LightningCloseStart.txt"
                If System.IO.File.Exists(mypath2) = True Then
                    Dim s2 As String = System.IO.File.ReadAllText(mypath2, System.Text.Encoding.UTF8).Trim

                    閃電清倉立即啟動CheckBox.Checked = s2


                End If
            End If

        End If

        ' After this, control falls through to the final save. A loaded preset therefore also
        ' overwrites the default file, with the master switch already forced off.
        TabControl2.Invalidate()

        ' Only the part after the first underscore is shown. For example, myname "x_abc" sets
        ' ComboBox1 to "abc", and "a_b_c" gives "b".
        If InStr(myname, "_") > 0 Then
            Dim nameParts() As String = Split(myname, "_")
            存參數Form.ComboBox1.Text = nameParts(1)
        End If
最後:
        閃電清倉參數Save("", False)
        閃電清倉ApplyColorChange(Nothing, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Labels the shared save dialog with "閃電清倉" before opening it modally. This method waits until
    ''' the dialog closes.
    ''' </summary>
    Private Sub 閃電清倉SaveButton_Click(sender As Object, e As EventArgs) Handles 閃電清倉SaveButton.Click
        存參數Form.Label1.Text = "閃電清倉"
        存參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same pattern as the save button, using the shared load dialog.
    ''' </summary>
    Private Sub 閃電清倉LoadButton_Click(sender As Object, e As EventArgs) Handles 閃電清倉LoadButton.Click
        取參數Form.Label1.Text = "閃電清倉"
        取參數Form.ShowDialog()

    End Sub

    ''' <summary>
    ''' Applies the settings by saving them to the default file only. No preset is written.
    ''' </summary>
    Private Sub 閃電清倉ApplyButton_Click(sender As Object, e As EventArgs) Handles 閃電清倉ApplyButton.Click
        ' Immediate start cannot stay checked while the master switch is off, so it is cleared
        ' before the save records it.
        If 閃電清倉總開關CheckBox.Checked = False Then
            閃電清倉立即啟動CheckBox.Checked = False
        End If

        閃電清倉參數Save("", False)
        MsgBox("閃電清倉_參數已儲存")
    End Sub

    ''' <summary>
    ''' Must run once. Each AddHandler adds another subscription, so calling this again would make
    ''' 閃電清倉ApplyColorChange run several times per change. The controls listed match the 40 saved
    ''' fields, and the immediate-start box is not among them.
    ''' </summary>
    Sub 閃電清倉初始委派()
        AddHandler 閃電清倉總開關CheckBox.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        ' These two ComboBoxes use SelectedValueChanged, while the 檔位 and 庫存 ComboBoxes below use
        ' TextChanged, so typed text there also triggers the color update.
        AddHandler 閃電清倉重啟總開關狀態ComboBox.SelectedValueChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉價位ComboBox.SelectedValueChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉口數NumericUpDown.ValueChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉秒數NumericUpDown.ValueChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉下限點數RadioButton.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉下限點數NumericUpDown.ValueChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉下限檔位RadioButton.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉下限檔位ComboBox.TextChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉下限履約價RadioButton.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉下限履約價NumericUpDown.ValueChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉上限點數RadioButton.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉上限點數NumericUpDown.ValueChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉上限檔位RadioButton.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉上限檔位ComboBox.TextChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉上限履約價RadioButton.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉上限履約價NumericUpDown.ValueChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉庫存BSComboBox.TextChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉庫存CPComboBox.TextChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉定時啟動1CheckBox.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉定時啟動2CheckBox.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉定時啟動3CheckBox.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        ' DateTimePicker changes fire ValueChanged. This includes the assignments made by
        ' 閃電清倉參數Load.
        AddHandler 閃電清倉預約時間1DateTimePicker.ValueChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉預約時間2DateTimePicker.ValueChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉預約時間3DateTimePicker.ValueChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉完畢啟動CheckBox.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉完畢啟動CP比值平衡法CheckBox.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉完畢啟動Call總點數管控CheckBox.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉完畢啟動Put總點數管控CheckBox.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉完畢啟動保證金回收1CheckBox.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉完畢啟動保證金回收2CheckBox.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉完畢啟動雙賣建倉CheckBox.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉完畢啟動穩步清倉CheckBox.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉完畢啟動指定清倉1CheckBox.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉完畢啟動指定清倉2CheckBox.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉完畢啟動指定清倉3CheckBox.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉完畢啟動雙買建倉CheckBox.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉AI智能CheckBox.CheckedChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉AI智能下限NumericUpDown.ValueChanged, AddressOf 閃電清倉ApplyColorChange
        AddHandler 閃電清倉AI智能上限NumericUpDown.ValueChanged, AddressOf 閃電清倉ApplyColorChange

    End Sub


End Class
