Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the restart choice as last saved. 雙賣建倉ApplyColorChange compares it with the combo box
    ''' text to decide whether Apply shows unsaved changes.
    ''' </summary>
    Private 雙賣建倉重啟總開關狀態 As String

    ''' <summary>
    ''' The settings of the 雙賣建倉 tab in the order of conf\BothSellOpenSetup.txt.
    ''' </summary>
    Private Function 雙賣建倉控制項() As Control()
        ' The array order is the file format. Save writes the values by position and Load reads
        ' them back by index. A new control must go at the end, or existing files will load values
        ' into the wrong controls. 雙賣建倉立即啟動CheckBox is not in the array, so it is never stored.
        Return {雙賣建倉總開關CheckBox, 雙賣建倉重啟總開關狀態ComboBox, 雙賣建倉價位ComboBox, 雙賣建倉下限點數RadioButton, 雙賣建倉下限點數NumericUpDown,
                雙賣建倉下限檔位RadioButton, 雙賣建倉下限檔位ComboBox, 雙賣建倉上限點數RadioButton, 雙賣建倉上限點數NumericUpDown, 雙賣建倉上限檔位RadioButton,
                雙賣建倉上限檔位ComboBox, 雙賣建倉口數NumericUpDown, 雙賣建倉秒數NumericUpDown, 雙賣建倉保證金不足CheckBox, 雙賣建倉保證金不足錢NumericUpDown,
                雙賣建倉點數均高CheckBox, 雙賣建倉點數均高點NumericUpDown, 雙賣建倉定時啟動1CheckBox, 雙賣建倉定時啟動2CheckBox, 雙賣建倉定時啟動3CheckBox,
                雙賣建倉預約時間1DateTimePicker, 雙賣建倉預約時間2DateTimePicker, 雙賣建倉預約時間3DateTimePicker, 雙賣建倉完畢啟動CheckBox,
                雙賣建倉完畢啟動CP比值平衡法CheckBox, 雙賣建倉完畢啟動Call總點數管控CheckBox, 雙賣建倉完畢啟動Put總點數管控CheckBox, 雙賣建倉完畢啟動保證金回收1CheckBox,
                雙賣建倉完畢啟動保證金回收2CheckBox, 雙賣建倉完畢啟動穩步清倉CheckBox, 雙賣建倉完畢啟動指定清倉1CheckBox, 雙賣建倉完畢啟動指定清倉2CheckBox, 雙賣建倉完畢啟動指定清倉3CheckBox,
                雙賣建倉保證金不足錢RadioButton, 雙賣建倉保證金不足趴RadioButton, 雙賣建倉保證金不足趴NumericUpDown, 雙賣建倉完畢啟動閃電清倉CheckBox, 雙賣建倉完畢啟動雙買建倉CheckBox,
                雙賣建倉時間價值大於CheckBox, 雙賣建倉時間價值小於CheckBox, 雙賣建倉時間價值大於值NumericUpDown, 雙賣建倉時間價值小於值NumericUpDown,
                雙賣建倉時間價值大於秒NumericUpDown, 雙賣建倉時間價值小於秒NumericUpDown}
    End Function

    ''' <summary>
    ''' Copies the controls into the fields and writes conf\BothSellOpenSetup.txt; with save also
    ''' the preset conf\para\&lt;myname&gt;.txt.
    ''' </summary>
    Sub 雙賣建倉參數Save(myname As String, Optional save As Boolean = False)
        ' Every call is logged, including the silent working-file saves that Load and Apply pass
        ' an empty name to.
        writeLog("雙賣建倉參數Save  myname=" & myname & "  save=" & save, False)

        雙賣建倉總開關 = 雙賣建倉總開關CheckBox.Checked
        雙賣建倉重啟總開關狀態 = 雙賣建倉重啟總開關狀態ComboBox.Text
        雙賣建倉價位 = 雙賣建倉價位ComboBox.Text
        雙賣建倉下限點數RB = 雙賣建倉下限點數RadioButton.Checked
        雙賣建倉下限點數 = 雙賣建倉下限點數NumericUpDown.Value
        雙賣建倉下限檔位RB = 雙賣建倉下限檔位RadioButton.Checked
        雙賣建倉下限檔位 = 雙賣建倉下限檔位ComboBox.Text
        雙賣建倉上限點數RB = 雙賣建倉上限點數RadioButton.Checked
        雙賣建倉上限點數 = 雙賣建倉上限點數NumericUpDown.Value
        雙賣建倉上限檔位RB = 雙賣建倉上限檔位RadioButton.Checked
        雙賣建倉上限檔位 = 雙賣建倉上限檔位ComboBox.Text
        雙賣建倉口數 = 雙賣建倉口數NumericUpDown.Value
        雙賣建倉秒數 = 雙賣建倉秒數NumericUpDown.Value
        雙賣建倉保證金不足 = 雙賣建倉保證金不足CheckBox.Checked
        雙賣建倉保證金不足錢 = 雙賣建倉保證金不足錢NumericUpDown.Value
        雙賣建倉點數均高 = 雙賣建倉點數均高CheckBox.Checked
        雙賣建倉點數均高點 = 雙賣建倉點數均高點NumericUpDown.Value
        雙賣建倉定時啟動1 = 雙賣建倉定時啟動1CheckBox.Checked
        雙賣建倉定時啟動2 = 雙賣建倉定時啟動2CheckBox.Checked
        雙賣建倉定時啟動3 = 雙賣建倉定時啟動3CheckBox.Checked
        雙賣建倉預約時間1 = 雙賣建倉預約時間1DateTimePicker.Value
        雙賣建倉預約時間2 = 雙賣建倉預約時間2DateTimePicker.Value
        雙賣建倉預約時間3 = 雙賣建倉預約時間3DateTimePicker.Value
        雙賣建倉完畢啟動 = 雙賣建倉完畢啟動CheckBox.Checked
        雙賣建倉完畢啟動CP比值平衡法 = 雙賣建倉完畢啟動CP比值平衡法CheckBox.Checked
        雙賣建倉完畢啟動Call總點數管控 = 雙賣建倉完畢啟動Call總點數管控CheckBox.Checked
        雙賣建倉完畢啟動Put總點數管控 = 雙賣建倉完畢啟動Put總點數管控CheckBox.Checked
        雙賣建倉完畢啟動保證金回收1 = 雙賣建倉完畢啟動保證金回收1CheckBox.Checked
        雙賣建倉完畢啟動保證金回收2 = 雙賣建倉完畢啟動保證金回收2CheckBox.Checked
        雙賣建倉完畢啟動穩步清倉 = 雙賣建倉完畢啟動穩步清倉CheckBox.Checked
        雙賣建倉完畢啟動指定清倉1 = 雙賣建倉完畢啟動指定清倉1CheckBox.Checked
        雙賣建倉完畢啟動指定清倉2 = 雙賣建倉完畢啟動指定清倉2CheckBox.Checked
        雙賣建倉完畢啟動指定清倉3 = 雙賣建倉完畢啟動指定清倉3CheckBox.Checked
        雙賣建倉保證金不足錢RB = 雙賣建倉保證金不足錢RadioButton.Checked
        雙賣建倉保證金不足趴RB = 雙賣建倉保證金不足趴RadioButton.Checked
        雙賣建倉保證金不足趴 = 雙賣建倉保證金不足趴NumericUpDown.Value
        雙賣建倉完畢啟動閃電清倉 = 雙賣建倉完畢啟動閃電清倉CheckBox.Checked
        雙賣建倉完畢啟動雙買建倉 = 雙賣建倉完畢啟動雙買建倉CheckBox.Checked
        雙賣建倉時間價值大於 = 雙賣建倉時間價值大於CheckBox.Checked
        雙賣建倉時間價值小於 = 雙賣建倉時間價值小於CheckBox.Checked
        雙賣建倉時間價值大於值 = 雙賣建倉時間價值大於值NumericUpDown.Value
        雙賣建倉時間價值小於值 = 雙賣建倉時間價值小於值NumericUpDown.Value
        雙賣建倉時間價值大於持續秒 = 雙賣建倉時間價值大於秒NumericUpDown.Value
        雙賣建倉時間價值小於持續秒 = 雙賣建倉時間價值小於秒NumericUpDown.Value

        ' The trailing comma adds one empty element when Load splits the text. Load only reads as
        ' many elements as there are controls, so that extra element is ignored.
        Dim mydata As String = String.Join(",", 雙賣建倉控制項().Select(AddressOf 控制項值)) & ","
        writeLog("雙賣建倉參數Save data=" & mydata, False)
        ' The working file is overwritten on every call, whether or not a preset is also saved.
        File.WriteAllText(mydocpath + "\conf\BothSellOpenSetup.txt", mydata, System.Text.Encoding.UTF8)
        If save Then
            ' The preset name is used directly as the file name under conf\para, so a preset with
            ' the same name is replaced.
            File.WriteAllText(mydocpath + "\conf\para\" & myname & ".txt", mydata, System.Text.Encoding.UTF8)
            MsgBox("雙賣建倉參數Save  " & myname)
        End If

        雙賣建倉ApplyColorChange(Nothing, System.EventArgs.Empty)
        ' The tab control is repainted so any drawing based on the saved values is refreshed.
        TabControl2.Invalidate()
    End Sub

    ''' <summary>
    ''' Loads the preset conf\para\&lt;myname&gt;.txt, or with ori the working file. A file that does
    ''' not load is deleted and the program is told to close; a missing one leaves the screen as it
    ''' is. Either way the screen is saved back to the working file.
    ''' </summary>
    Sub 雙賣建倉參數Load(myname As String, Optional ori As Boolean = False)
        ' With ori, the path is switched to the working file, so myname then only matters for the
        ' preset-name display further down.
        Dim mypath As String = mydocpath + "\conf\para\" & myname & ".txt"
        If ori Then
            mypath = mydocpath + "\conf\BothSellOpenSetup.txt"
        Else
            ' Only preset loads are logged; the working-file load at start-up is not.
            writeLog("雙賣建倉參數Load  myname=" & myname, False)
        End If

        ' If the file is missing, the load step is skipped and only the final save runs, so the
        ' current screen values become the working file.
        If File.Exists(mypath) Then
            ' Fields are split on commas with no escaping, so a value containing a comma would
            ' shift every later field by one.
            Dim alldata() As String = File.ReadAllText(mypath, System.Text.Encoding.UTF8).Split(","c)
            ' The controls are filled in the same order Save wrote them.
            Dim ctrls = 雙賣建倉控制項()
            Try
                ' If the file has fewer fields than there are controls, alldata(i) throws, and the
                ' file is treated like one that failed to load.
                For i As Integer = 0 To ctrls.Length - 1
                    設控制項值(ctrls(i), alldata(i))
                Next
            Catch ex As Exception
                ' When ori is set, this deletes the working file itself.
                File.Delete(mypath)
                ' The program is not closed here. The flag set on the next line is left for other
                ' code to act on.
                MsgBox("雙賣建倉參數讀檔失敗，將關閉程式")
                參數讀檔失敗要關程式 = True
                ' Leaving here skips the final save, so a failed file is not written back over.
                Exit Sub
            End Try

            ' A preset never arms the strategy; at start-up the restart choice decides.
            If Not ori Then
                雙賣建倉總開關CheckBox.Checked = False
            ElseIf 雙賣建倉重啟總開關狀態ComboBox.Text = "不執行" Then
                雙賣建倉總開關CheckBox.Checked = False
                雙賣建倉立即啟動CheckBox.Checked = False
            ElseIf 雙賣建倉重啟總開關狀態ComboBox.Text = "執行" Then
                雙賣建倉總開關CheckBox.Checked = True
                雙賣建倉立即啟動CheckBox.Checked = False
            ElseIf 雙賣建倉重啟總開關狀態ComboBox.Text = "維持重啟前狀態" Then
                雙賣建倉立即啟動CheckBox.Checked = False
            End If

            ' The tab control is repainted after the master switch may have changed above.
            TabControl2.Invalidate()
            ' For a name such as "abc_def", the dialog's combo box gets "def". Any part after a
            ' second underscore is dropped, so "a_b_c" gives "b".
            If InStr(myname, "_") > 0 Then
                存參數Form.ComboBox1.Text = Split(myname, "_")(1)
            End If
        End If
        雙賣建倉參數Save("", False)
        雙賣建倉ApplyColorChange(Nothing, System.EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' These defaults assume each combo box has enough items for these indexes; otherwise setting
    ''' SelectedIndex throws. The three scheduled times are set to today at 09:45, 22:45 and 23:45.
    ''' The change handlers are attached last.
    ''' </summary>
    Public Sub 雙賣建倉畫面預設()
        雙賣建倉重啟總開關狀態ComboBox.SelectedIndex = 2
        雙賣建倉價位ComboBox.SelectedIndex = 2
        雙賣建倉下限檔位ComboBox.SelectedIndex = 3
        雙賣建倉上限檔位ComboBox.SelectedIndex = 3
        雙賣建倉預約時間1DateTimePicker.Value = Today.Add(New TimeSpan(9, 45, 0))
        雙賣建倉預約時間2DateTimePicker.Value = Today.Add(New TimeSpan(22, 45, 0))
        雙賣建倉預約時間3DateTimePicker.Value = Today.Add(New TimeSpan(23, 45, 0))
        雙賣建倉初始委派()
    End Sub

    ''' <summary>
    ''' Attaching the handler to the same array as Save means that any edit to a stored control
    ''' re-checks the Apply colour.
    ''' </summary>
    Public Sub 雙賣建倉初始委派()
        加入變更事件(AddressOf 雙賣建倉ApplyColorChange, 雙賣建倉控制項())
    End Sub

    ''' <summary>
    ''' Apply turns red while a control differs from the value last saved.
    ''' </summary>
    Public Sub 雙賣建倉ApplyColorChange(sender As Object, e As EventArgs)
        ' This list must match the field copies in 雙賣建倉參數Save. A control added there but left out
        ' here will never turn Apply red. Assigning Nothing to the Color structure gives
        ' Color.Empty, which restores the button's default colour.
        Dim 變了 As Boolean = 雙賣建倉總開關 <> 雙賣建倉總開關CheckBox.Checked OrElse
            雙賣建倉重啟總開關狀態 <> 雙賣建倉重啟總開關狀態ComboBox.Text OrElse
            雙賣建倉價位 <> 雙賣建倉價位ComboBox.Text OrElse
            雙賣建倉下限點數RB <> 雙賣建倉下限點數RadioButton.Checked OrElse
            雙賣建倉下限點數 <> 雙賣建倉下限點數NumericUpDown.Value OrElse
            雙賣建倉下限檔位RB <> 雙賣建倉下限檔位RadioButton.Checked OrElse
            雙賣建倉下限檔位 <> 雙賣建倉下限檔位ComboBox.Text OrElse
            雙賣建倉上限點數RB <> 雙賣建倉上限點數RadioButton.Checked OrElse
            雙賣建倉上限點數 <> 雙賣建倉上限點數NumericUpDown.Value OrElse
            雙賣建倉上限檔位RB <> 雙賣建倉上限檔位RadioButton.Checked OrElse
            雙賣建倉上限檔位 <> 雙賣建倉上限檔位ComboBox.Text OrElse
            雙賣建倉口數 <> 雙賣建倉口數NumericUpDown.Value OrElse
            雙賣建倉秒數 <> 雙賣建倉秒數NumericUpDown.Value OrElse
            雙賣建倉保證金不足 <> 雙賣建倉保證金不足CheckBox.Checked OrElse
            雙賣建倉保證金不足錢 <> 雙賣建倉保證金不足錢NumericUpDown.Value OrElse
            雙賣建倉點數均高 <> 雙賣建倉點數均高CheckBox.Checked OrElse
            雙賣建倉點數均高點 <> 雙賣建倉點數均高點NumericUpDown.Value OrElse
            雙賣建倉定時啟動1 <> 雙賣建倉定時啟動1CheckBox.Checked OrElse
            雙賣建倉定時啟動2 <> 雙賣建倉定時啟動2CheckBox.Checked OrElse
            雙賣建倉定時啟動3 <> 雙賣建倉定時啟動3CheckBox.Checked OrElse
            雙賣建倉預約時間1 <> 雙賣建倉預約時間1DateTimePicker.Value OrElse
            雙賣建倉預約時間2 <> 雙賣建倉預約時間2DateTimePicker.Value OrElse
            雙賣建倉預約時間3 <> 雙賣建倉預約時間3DateTimePicker.Value OrElse
            雙賣建倉完畢啟動 <> 雙賣建倉完畢啟動CheckBox.Checked OrElse
            雙賣建倉完畢啟動CP比值平衡法 <> 雙賣建倉完畢啟動CP比值平衡法CheckBox.Checked OrElse
            雙賣建倉完畢啟動Call總點數管控 <> 雙賣建倉完畢啟動Call總點數管控CheckBox.Checked OrElse
            雙賣建倉完畢啟動Put總點數管控 <> 雙賣建倉完畢啟動Put總點數管控CheckBox.Checked OrElse
            雙賣建倉完畢啟動保證金回收1 <> 雙賣建倉完畢啟動保證金回收1CheckBox.Checked OrElse
            雙賣建倉完畢啟動保證金回收2 <> 雙賣建倉完畢啟動保證金回收2CheckBox.Checked OrElse
            雙賣建倉完畢啟動穩步清倉 <> 雙賣建倉完畢啟動穩步清倉CheckBox.Checked OrElse
            雙賣建倉完畢啟動指定清倉1 <> 雙賣建倉完畢啟動指定清倉1CheckBox.Checked OrElse
            雙賣建倉完畢啟動指定清倉2 <> 雙賣建倉完畢啟動指定清倉2CheckBox.Checked OrElse
            雙賣建倉完畢啟動指定清倉3 <> 雙賣建倉完畢啟動指定清倉3CheckBox.Checked OrElse
            雙賣建倉保證金不足錢RB <> 雙賣建倉保證金不足錢RadioButton.Checked OrElse
            雙賣建倉保證金不足趴RB <> 雙賣建倉保證金不足趴RadioButton.Checked OrElse
            雙賣建倉保證金不足趴 <> 雙賣建倉保證金不足趴NumericUpDown.Value OrElse
            雙賣建倉完畢啟動閃電清倉 <> 雙賣建倉完畢啟動閃電清倉CheckBox.Checked OrElse
            雙賣建倉完畢啟動雙買建倉 <> 雙賣建倉完畢啟動雙買建倉CheckBox.Checked OrElse
            雙賣建倉時間價值大於 <> 雙賣建倉時間價值大於CheckBox.Checked OrElse
            雙賣建倉時間價值小於 <> 雙賣建倉時間價值小於CheckBox.Checked OrElse
            雙賣建倉時間價值大於值 <> 雙賣建倉時間價值大於值NumericUpDown.Value OrElse
            雙賣建倉時間價值小於值 <> 雙賣建倉時間價值小於值NumericUpDown.Value OrElse
            雙賣建倉時間價值大於持續秒 <> 雙賣建倉時間價值大於秒NumericUpDown.Value OrElse
            雙賣建倉時間價值小於持續秒 <> 雙賣建倉時間價值小於秒NumericUpDown.Value
        雙賣建倉ApplyButton.ForeColor = If(變了, Color.Red, Nothing)
    End Sub

    ''' <summary>
    ''' The shared save dialog reads Label1 to tell which strategy's settings it is handling.
    ''' </summary>
    Private Sub 雙賣建倉SaveButton_Click(sender As Object, e As EventArgs) Handles 雙賣建倉SaveButton.Click
        存參數Form.Label1.Text = "雙賣建倉"
        存參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' The same label approach tells the shared load dialog which strategy to load.
    ''' </summary>
    Private Sub 雙賣建倉LoadButton_Click(sender As Object, e As EventArgs) Handles 雙賣建倉LoadButton.Click
        取參數Form.Label1.Text = "雙賣建倉"
        取參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Apply writes only the working file, never a preset. Because Save recolours the button, Apply
    ''' turns back from red at once.
    ''' </summary>
    Private Sub 雙賣建倉ApplyButton_Click(sender As Object, e As EventArgs) Handles 雙賣建倉ApplyButton.Click
        雙賣建倉參數Save("", False)
        ' The confirmation is shown after the file has been written.
        MsgBox("雙賣建倉_參數已儲存")
    End Sub
End Class
