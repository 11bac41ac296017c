' Stores the double-buy opening settings group as one comma-separated text line and restores it.
' 雙買建倉參數Save copies each control into its matching field, appends the values in a fixed order and
' always writes conf\BothBuyOpenSetup.txt; it can also write a named copy under conf\para.
' 雙買建倉參數Load reads either file back by position, applies the restart rule for the master switch,
' then calls Save so the fields and the working file match the controls. The Apply button saves,
' clears auto-start options whose features are hidden, and saves again, while 雙買建倉初始委派 routes
' every control's change event to 雙買建倉ApplyColorChange.
Imports System.IO
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "雙買建倉"
    ''' <summary>
    ''' Restart rule text taken from its combo box; when Load reads the working file, it compares
    ''' the combo text with three fixed values to set the master switch.
    ''' </summary>
    Dim 雙買建倉重啟總開關狀態 As String

    ''' <summary>
    ''' Mirrors the negative-points radio button and is written as the 16th value (index 15) of the
    ''' saved line.
    ''' </summary>
    Dim 雙買建倉點數負 As Boolean


#Region "雙買建倉"

    ''' <summary>
    ''' Each statement copies one control into its field and then appends that field plus a comma,
    ''' so the line has 36 values and a trailing comma. The position of every value must match the
    ''' index Load reads: for example 口數 is the 12th value, so Load reads it from index 11. Booleans
    ''' are written as True/False text, which Load turns back with CType. When save is False, only
    ''' the working file is written.
    ''' </summary>
    Sub 雙買建倉參數Save(myname As String, Optional save As Boolean = False)
        writeLog("雙買建倉參數Save  myname=" & myname & "  save=" & save, False)

        ' Accumulates the values in save order; it is logged and written unchanged, so the log
        ' shows exactly what reaches the file.
        Dim mydata As String = ""
        雙買建倉總開關 = 雙買建倉總開關CheckBox.Checked : mydata &= 雙買建倉總開關 & ","
        雙買建倉重啟總開關狀態 = 雙買建倉重啟總開關狀態ComboBox.Text : mydata &= 雙買建倉重啟總開關狀態 & ","
        雙買建倉價位 = 雙買建倉價位ComboBox.Text : mydata &= 雙買建倉價位 & ","
        雙買建倉下限點數RB = 雙買建倉下限點數RadioButton.Checked : mydata &= 雙買建倉下限點數RB & ","
        雙買建倉下限點數 = 雙買建倉下限點數NumericUpDown.Value : mydata &= 雙買建倉下限點數 & ","
        雙買建倉下限檔位RB = 雙買建倉下限檔位RadioButton.Checked : mydata &= 雙買建倉下限檔位RB & ","
        雙買建倉下限檔位 = 雙買建倉下限檔位ComboBox.Text : mydata &= 雙買建倉下限檔位 & ","
        雙買建倉上限點數RB = 雙買建倉上限點數RadioButton.Checked : mydata &= 雙買建倉上限點數RB & ","
        雙買建倉上限點數 = 雙買建倉上限點數NumericUpDown.Value : mydata &= 雙買建倉上限點數 & ","
        雙買建倉上限檔位RB = 雙買建倉上限檔位RadioButton.Checked : mydata &= 雙買建倉上限檔位RB & ","
        雙買建倉上限檔位 = 雙買建倉上限檔位ComboBox.Text : mydata &= 雙買建倉上限檔位 & ","
        雙買建倉口數 = 雙買建倉口數NumericUpDown.Value : mydata &= 雙買建倉口數 & ","
        雙買建倉秒數 = 雙買建倉秒數NumericUpDown.Value : mydata &= 雙買建倉秒數 & ","
        雙買建倉優先平倉價內 = 雙買建倉優先平倉價內CheckBox.Checked : mydata &= 雙買建倉優先平倉價內 & ","


        雙買建倉點數均低 = 雙買建倉點數均低CheckBox.Checked : mydata &= 雙買建倉點數均低 & ","
        雙買建倉點數負 = 雙買建倉點數負RadioButton.Checked : mydata &= 雙買建倉點數負 & ","
        雙買建倉點數正 = 雙買建倉點數正RadioButton.Checked : mydata &= 雙買建倉點數正 & ","
        雙買建倉點數均低點 = 雙買建倉點數均低點NumericUpDown.Value : mydata &= 雙買建倉點數均低點 & ","
        雙買建倉定時啟動1 = 雙買建倉定時啟動1CheckBox.Checked : mydata &= 雙買建倉定時啟動1 & ","
        雙買建倉定時啟動2 = 雙買建倉定時啟動2CheckBox.Checked : mydata &= 雙買建倉定時啟動2 & ","
        雙買建倉定時啟動3 = 雙買建倉定時啟動3CheckBox.Checked : mydata &= 雙買建倉定時啟動3 & ","
        雙買建倉預約時間1 = 雙買建倉預約時間1DateTimePicker.Value : mydata &= 雙買建倉預約時間1 & ","
        雙買建倉預約時間2 = 雙買建倉預約時間2DateTimePicker.Value : mydata &= 雙買建倉預約時間2 & ","
        雙買建倉預約時間3 = 雙買建倉預約時間3DateTimePicker.Value : mydata &= 雙買建倉預約時間3 & ","
        雙買建倉完畢啟動 = 雙買建倉完畢啟動CheckBox.Checked : mydata &= 雙買建倉完畢啟動 & ","
        雙買建倉完畢啟動CP比值平衡法 = 雙買建倉完畢啟動CP比值平衡法CheckBox.Checked : mydata &= 雙買建倉完畢啟動CP比值平衡法 & ","
        雙買建倉完畢啟動Call總點數管控 = 雙買建倉完畢啟動Call總點數管控CheckBox.Checked : mydata &= 雙買建倉完畢啟動Call總點數管控 & ","
        雙買建倉完畢啟動Put總點數管控 = 雙買建倉完畢啟動Put總點數管控CheckBox.Checked : mydata &= 雙買建倉完畢啟動Put總點數管控 & ","
        雙買建倉完畢啟動保證金回收1 = 雙買建倉完畢啟動保證金回收1CheckBox.Checked : mydata &= 雙買建倉完畢啟動保證金回收1 & ","
        雙買建倉完畢啟動保證金回收2 = 雙買建倉完畢啟動保證金回收2CheckBox.Checked : mydata &= 雙買建倉完畢啟動保證金回收2 & ","
        雙買建倉完畢啟動穩步清倉 = 雙買建倉完畢啟動穩步清倉CheckBox.Checked : mydata &= 雙買建倉完畢啟動穩步清倉 & ","
        雙買建倉完畢啟動指定清倉1 = 雙買建倉完畢啟動指定清倉1CheckBox.Checked : mydata &= 雙買建倉完畢啟動指定清倉1 & ","
        雙買建倉完畢啟動指定清倉2 = 雙買建倉完畢啟動指定清倉2CheckBox.Checked : mydata &= 雙買建倉完畢啟動指定清倉2 & ","
        雙買建倉完畢啟動指定清倉3 = 雙買建倉完畢啟動指定清倉3CheckBox.Checked : mydata &= 雙買建倉完畢啟動指定清倉3 & ","
        雙買建倉完畢啟動閃電清倉 = 雙買建倉完畢啟動閃電清倉CheckBox.Checked : mydata &= 雙買建倉完畢啟動閃電清倉 & ","
        雙買建倉完畢啟動雙賣建倉 = 雙買建倉完畢啟動雙賣建倉CheckBox.Checked : mydata &= 雙買建倉完畢啟動雙賣建倉 & ","

        ' Writes the full data line to the log before any file is touched, so the logged values
        ' can be compared with the file contents.
        writeLog("雙買建倉參數Save data=" & mydata, False)

        ' The working file is overwritten on every call, including the call at the end of Load, so
        ' it always holds the latest control state.
        File.WriteAllText(mydocpath + "\conf\BothBuyOpenSetup.txt", mydata, System.Text.Encoding.UTF8)
        ' Only an explicit save writes the named parameter file conf\para\<myname>.txt and
        ' confirms with a message box.
        If save Then
            File.WriteAllText(mydocpath + "\conf\para\" & myname & ".txt", mydata, System.Text.Encoding.UTF8)
            MsgBox("雙買建倉參數Save  " & myname)
        End If

        雙買建倉ApplyColorChange(Nothing, System.EventArgs.Empty)
        ' Forces a repaint of the tab control after the color handler has run.
        TabControl2.Invalidate()
    End Sub

    ''' <summary>
    ''' With ori True, the working file is read and myname does not affect the path. Otherwise
    ''' conf\para\&lt;myname&gt;.txt is read and logged. If the file is absent, no control changes,
    ''' but the final Save still writes the current controls to the working file.
    ''' </summary>
    Sub 雙買建倉參數Load(myname As String, Optional ori As Boolean = False)
        Dim mypath As String = mydocpath + "\conf\para\" & myname & ".txt"

        If ori Then
            mypath = mydocpath + "\conf\BothBuyOpenSetup.txt"
        Else
            writeLog("雙買建倉參數Load  myname=" & myname, False)

        End If

        If File.Exists(mypath) Then

            Dim alldata() As String
            ' A line written by Save splits into 37 elements, the last one empty because of the
            ' trailing comma. A shorter line raises inside the Try when an index is missing.
            alldata = File.ReadAllText(mypath, System.Text.Encoding.UTF8).Split(",")

            ' Values are assigned by position. Index 14 is never read: the 點數均低 checkbox is always
            ' set True. Any bad conversion or missing element jumps to the Catch block, and
            ' controls set before the failure keep their new values.
            Try
                雙買建倉總開關CheckBox.Checked = CType(alldata(0), Boolean)
                雙買建倉重啟總開關狀態ComboBox.Text = alldata(1)
                雙買建倉價位ComboBox.Text = alldata(2)
                雙買建倉下限點數RadioButton.Checked = CType(alldata(3), Boolean)
                雙買建倉下限點數NumericUpDown.Value = alldata(4)
                雙買建倉下限檔位RadioButton.Checked = CType(alldata(5), Boolean)
                雙買建倉下限檔位ComboBox.Text = alldata(6)
                雙買建倉上限點數RadioButton.Checked = CType(alldata(7), Boolean)
                雙買建倉上限點數NumericUpDown.Value = alldata(8)
                雙買建倉上限檔位RadioButton.Checked = CType(alldata(9), Boolean)
                雙買建倉上限檔位ComboBox.Text = alldata(10)
                雙買建倉口數NumericUpDown.Value = alldata(11)
                雙買建倉秒數NumericUpDown.Value = alldata(12)
                雙買建倉優先平倉價內CheckBox.Checked = alldata(13)

                雙買建倉點數均低CheckBox.Checked = True

                雙買建倉點數負RadioButton.Checked = CType(alldata(15), Boolean)
                雙買建倉點數正RadioButton.Checked = CType(alldata(16), Boolean)
                雙買建倉點數均低點NumericUpDown.Value = alldata(17)
                雙買建倉定時啟動1CheckBox.Checked = CType(alldata(18), Boolean)
                雙買建倉定時啟動2CheckBox.Checked = CType(alldata(19), Boolean)
                雙買建倉定時啟動3CheckBox.Checked = CType(alldata(20), Boolean)
                雙買建倉預約時間1DateTimePicker.Value = alldata(21)
                雙買建倉預約時間2DateTimePicker.Value = alldata(22)
                雙買建倉預約時間3DateTimePicker.Value = alldata(23)
                雙買建倉完畢啟動CheckBox.Checked = CType(alldata(24), Boolean)
                雙買建倉完畢啟動CP比值平衡法CheckBox.Checked = CType(alldata(25), Boolean)
                雙買建倉完畢啟動Call總點數管控CheckBox.Checked = CType(alldata(26), Boolean)
                雙買建倉完畢啟動Put總點數管控CheckBox.Checked = CType(alldata(27), Boolean)
                雙買建倉完畢啟動保證金回收1CheckBox.Checked = CType(alldata(28), Boolean)
                雙買建倉完畢啟動保證金回收2CheckBox.Checked = CType(alldata(29), Boolean)
                雙買建倉完畢啟動穩步清倉CheckBox.Checked = CType(alldata(30), Boolean)
                雙買建倉完畢啟動指定清倉1CheckBox.Checked = CType(alldata(31), Boolean)
                雙買建倉完畢啟動指定清倉2CheckBox.Checked = CType(alldata(32), Boolean)
                雙買建倉完畢啟動指定清倉3CheckBox.Checked = CType(alldata(33), Boolean)
                雙買建倉完畢啟動閃電清倉CheckBox.Checked = CType(alldata(34), Boolean)
                雙買建倉完畢啟動雙賣建倉CheckBox.Checked = CType(alldata(35), Boolean)

            Catch ex As Exception
                ' The unreadable file is deleted so it is not read again, and the flag is set for
                ' the caller. Exit Sub skips the closing Save, so the working file is not
                ' rewritten from partly loaded controls.
                File.Delete(mypath)
                MsgBox("雙買建倉參數讀檔失敗，將關閉程式")
                參數讀檔失敗要關程式 = True
                Exit Sub
            End Try

            ' A named parameter file never turns the master switch on. Only the restart path,
            ' reading the working file, consults the restart rule.
            If Not ori Then

                雙買建倉總開關CheckBox.Checked = False

            ElseIf ori Then

                ' 不執行 forces the switch off, 執行 forces it on, and 維持重啟前狀態 restores the saved index
                ' 0 value. Any other text leaves the value already loaded. The immediate-start
                ' checkbox is cleared in each of the three branches.
                If 雙買建倉重啟總開關狀態ComboBox.Text = "不執行" Then
                    雙買建倉總開關CheckBox.Checked = False
                    雙買建倉立即啟動CheckBox.Checked = False
                ElseIf 雙買建倉重啟總開關狀態ComboBox.Text = "執行" Then
                    雙買建倉總開關CheckBox.Checked = True
                    雙買建倉立即啟動CheckBox.Checked = False
                ElseIf 雙買建倉重啟總開關狀態ComboBox.Text = "維持重啟前狀態" Then
                    雙買建倉總開關CheckBox.Checked = CType(alldata(0), Boolean)
                    雙買建倉立即啟動CheckBox.Checked = False
                End If

            End If

            ' Repaints the tab control after the switch states may have changed.
            TabControl2.Invalidate()

            ' For a name such as "A_B_C", Split gives "A", "B" and "C", and "B" is placed in the
            ' save dialog's combo box. A name without an underscore leaves the combo box alone.
            If InStr(myname, "_") > 0 Then

                Dim result() As String
                result = Split(myname, "_")
                存參數Form.ComboBox1.Text = result(1)

            End If
        End If
        雙買建倉參數Save("", False)
        雙買建倉ApplyColorChange(Nothing, System.EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Labels the shared save dialog with this settings group's name before it is shown modally.
    ''' </summary>
    Private Sub 雙買建倉SaveButton_Click(sender As Object, e As EventArgs) Handles 雙買建倉SaveButton.Click
        存參數Form.Label1.Text = "雙買建倉"
        存參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Labels the shared load dialog with this settings group's name before it is shown modally.
    ''' </summary>
    Private Sub 雙買建倉LoadButton_Click(sender As Object, e As EventArgs) Handles 雙買建倉LoadButton.Click
        取參數Form.Label1.Text = "雙買建倉"
        取參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' The first Save must run before the checks below, because they read the fields that Save
    ''' copies from the controls rather than the checkboxes themselves.
    ''' </summary>
    Private Sub 雙買建倉ApplyButton_Click(sender As Object, e As EventArgs) Handles 雙買建倉ApplyButton.Click

        ' With the master switch off, the immediate-start box is cleared before saving, so an
        ' immediate start is never stored while the group is disabled.
        If 雙買建倉總開關CheckBox.Checked = False Then
            雙買建倉立即啟動CheckBox.Checked = False
        End If

        雙買建倉參數Save("", False)

        ' The hidden-feature checks run only when post-completion auto-start is enabled. With it
        ' off, the sub-options are saved as they are, even for hidden features.
        If 雙買建倉完畢啟動 Then

            ' Each block pairs one auto-start checkbox with its 設定 visibility flag. A checked
            ' option for a hidden feature produces a message and is unchecked, and the second Save
            ' then stores the corrected state.
            If 雙買建倉完畢啟動CP比值平衡法 AndAlso 設定.顯示CP比值平衡法 = False Then
                MsgBox("CP比值平衡法，目前隱藏無法設定自動啟動")
                雙買建倉完畢啟動CP比值平衡法CheckBox.Checked = False
            End If

            If 雙買建倉完畢啟動Call總點數管控 AndAlso 設定.顯示Call總點數管控 = False Then
                MsgBox("Call總點數管控，目前隱藏無法設定自動啟動")
                雙買建倉完畢啟動Call總點數管控CheckBox.Checked = False
            End If

            If 雙買建倉完畢啟動Put總點數管控 AndAlso 設定.顯示Put總點數管控 = False Then
                MsgBox("Put總點數管控，目前隱藏無法設定自動啟動")
                雙買建倉完畢啟動Put總點數管控CheckBox.Checked = False
            End If

            If 雙買建倉完畢啟動保證金回收1 AndAlso 設定.顯示保證金回收 = False Then
                MsgBox("保證金回收，目前隱藏無法設定自動啟動")
                雙買建倉完畢啟動保證金回收1CheckBox.Checked = False
            End If

            If 雙買建倉完畢啟動保證金回收2 AndAlso 設定.顯示保證金回收2 = False Then
                MsgBox("保證金回收2，目前隱藏無法設定自動啟動")
                雙買建倉完畢啟動保證金回收2CheckBox.Checked = False
            End If

            If 雙買建倉完畢啟動穩步清倉 AndAlso 設定.顯示穩步清倉 = False Then
                MsgBox("穩步清倉，目前隱藏無法設定自動啟動")
                雙買建倉完畢啟動穩步清倉CheckBox.Checked = False
            End If

            If 雙買建倉完畢啟動指定清倉1 AndAlso 設定.顯示指定清倉1 = False Then
                MsgBox("指定清倉1，目前隱藏無法設定自動啟動")
                雙買建倉完畢啟動指定清倉1CheckBox.Checked = False
            End If

            If 雙買建倉完畢啟動指定清倉2 AndAlso 設定.顯示指定清倉2 = False Then
                MsgBox("指定清倉2，目前隱藏無法設定自動啟動")
                雙買建倉完畢啟動指定清倉2CheckBox.Checked = False
            End If

            If 雙買建倉完畢啟動指定清倉3 AndAlso 設定.顯示指定清倉3 = False Then
                MsgBox("指定清倉3，目前隱藏無法設定自動啟動")
                雙買建倉完畢啟動指定清倉3CheckBox.Checked = False
            End If

            If 雙買建倉完畢啟動閃電清倉 AndAlso 設定.顯示閃電清倉 = False Then
                MsgBox("閃電清倉，目前隱藏無法設定自動啟動")
                雙買建倉完畢啟動閃電清倉CheckBox.Checked = False
            End If

            If 雙買建倉完畢啟動雙賣建倉 AndAlso 設定.顯示雙賣建倉 = False Then
                MsgBox("雙賣建倉，目前隱藏無法設定自動啟動")
                雙買建倉完畢啟動雙賣建倉CheckBox.Checked = False
            End If

        End If

        雙買建倉參數Save("", False)

        ' The confirmation appears after the second Save, so it reflects the state that actually
        ' reached the working file.
        MsgBox("雙買建倉_參數已儲存")

    End Sub

    ''' <summary>
    ''' Every control that Save reads, except the immediate-start checkbox, which Save does not
    ''' store, has its change event routed to the same color handler. A control added to Save and
    ''' Load should also be wired here.
    ''' </summary>
    Sub 雙買建倉初始委派()

        ' The master switch and the restart rule each refresh the colors as soon as they change.
        AddHandler 雙買建倉總開關CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉重啟總開關狀態ComboBox.SelectedValueChanged, AddressOf 雙買建倉ApplyColorChange

        AddHandler 雙買建倉價位ComboBox.SelectedValueChanged, AddressOf 雙買建倉ApplyColorChange

        ' Each lower and upper limit has both a radio button and a value control wired, so
        ' switching mode and editing the value both trigger a refresh.
        AddHandler 雙買建倉下限點數RadioButton.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉下限點數NumericUpDown.ValueChanged, AddressOf 雙買建倉ApplyColorChange

        AddHandler 雙買建倉下限檔位RadioButton.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉下限檔位ComboBox.SelectedValueChanged, AddressOf 雙買建倉ApplyColorChange

        AddHandler 雙買建倉上限點數RadioButton.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉上限點數NumericUpDown.ValueChanged, AddressOf 雙買建倉ApplyColorChange

        AddHandler 雙買建倉上限檔位RadioButton.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉上限檔位ComboBox.SelectedValueChanged, AddressOf 雙買建倉ApplyColorChange

        AddHandler 雙買建倉口數NumericUpDown.ValueChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉秒數NumericUpDown.ValueChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉優先平倉價內CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange


        ' The 點數均低 checkbox is wired even though Load always sets it True, so a user change still
        ' updates the colors.
        AddHandler 雙買建倉點數均低CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange

        AddHandler 雙買建倉點數負RadioButton.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉點數正RadioButton.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉點數均低點NumericUpDown.ValueChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉定時啟動1CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉定時啟動2CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉定時啟動3CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        ' The three scheduled times use ValueChanged, so any edit in a picker triggers the color
        ' handler.
        AddHandler 雙買建倉預約時間1DateTimePicker.ValueChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉預約時間2DateTimePicker.ValueChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉預約時間3DateTimePicker.ValueChanged, AddressOf 雙買建倉ApplyColorChange
        ' The post-completion master checkbox and each of its sub-options are wired separately,
        ' matching the order Save writes them.
        AddHandler 雙買建倉完畢啟動CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉完畢啟動CP比值平衡法CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉完畢啟動Call總點數管控CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉完畢啟動Put總點數管控CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉完畢啟動保證金回收1CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉完畢啟動保證金回收2CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉完畢啟動穩步清倉CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉完畢啟動指定清倉1CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉完畢啟動指定清倉2CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉完畢啟動指定清倉3CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉完畢啟動閃電清倉CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange
        AddHandler 雙買建倉完畢啟動雙賣建倉CheckBox.CheckedChanged, AddressOf 雙買建倉ApplyColorChange

    End Sub
#End Region

#End Region


End Class
