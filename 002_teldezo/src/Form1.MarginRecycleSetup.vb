Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The settings of the 保證金回收 tab in the order of conf\MarginRecycleSetup.txt.
    ''' </summary>
    Private Function 保證金回收控制項() As Control()
        ' Array position is the file format: element i is field i of the comma-separated file, and
        ' Load treats element 0 as the master switch, so inserting or reordering a control shifts
        ' every later field and breaks files already saved.
        Return {保證金回收總開關CheckBox, 保證金回收Call大1CheckBox, 保證金回收Call大2CheckBox, 保證金回收Call大3CheckBox, 保證金回收Put大1CheckBox,
                保證金回收Put大2CheckBox, 保證金回收Put大3CheckBox, 保證金回收Call大1點數NumericUpDown, 保證金回收Call大2點數NumericUpDown,
                保證金回收Call大3點數NumericUpDown, 保證金回收Put大1點數NumericUpDown, 保證金回收Put大2點數NumericUpDown, 保證金回收Put大3點數NumericUpDown,
                保證金回收Call大1檔位ComboBox, 保證金回收Call大2檔位ComboBox, 保證金回收Call大3檔位ComboBox, 保證金回收Put大1檔位ComboBox, 保證金回收Put大2檔位ComboBox,
                保證金回收Put大3檔位ComboBox, 保證金回收Call大1價位ComboBox, 保證金回收Call大2價位ComboBox, 保證金回收Call大3價位ComboBox, 保證金回收Put大1價位ComboBox,
                保證金回收Put大2價位ComboBox, 保證金回收Put大3價位ComboBox, 保證金回收Call大1口數NumericUpDown, 保證金回收Call大2口數NumericUpDown,
                保證金回收Call大3口數NumericUpDown, 保證金回收Put大1口數NumericUpDown, 保證金回收Put大2口數NumericUpDown, 保證金回收Put大3口數NumericUpDown,
                保證金回收Call大1秒數NumericUpDown, 保證金回收Call大2秒數NumericUpDown, 保證金回收Call大3秒數NumericUpDown, 保證金回收Put大1秒數NumericUpDown,
                保證金回收Put大2秒數NumericUpDown, 保證金回收Put大3秒數NumericUpDown, 保證金回收日盤刪單秒數NumericUpDown, 保證金回收日盤刪單CheckBox,
                保證金回收不下總量低於NumericUpDown, 保證金回收雙方差距小口數NumericUpDown, 保證金回收智能下單CheckBox, 保證金回收餘額低於NumericUpDown, 保證金回收停買CallCheckBox,
                保證金回收停買PutCheckBox, 保證金回收停買Call口數NumericUpDown, 保證金回收停買Put口數NumericUpDown, 保證金回收餘額低於RadioButton,
                保證金回收餘額低於趴RadioButton, 保證金回收餘額低於趴NumericUpDown, 保證金回收重啟總開關狀態ComboBox}
    End Function

    ''' <summary>
    ''' Copies the controls into the fields and writes conf\MarginRecycleSetup.txt; with save also
    ''' the preset conf\para\&lt;myname&gt;.txt.
    ''' </summary>
    Public Sub 保證金回收參數Save(ByVal myname As String, Optional ByVal save As Boolean = False)
        ' Every stored field is set from its control before anything is written, so when Save
        ' returns the fields and the working file hold the same values.
        writeLog("保證金回收參數Save  myname=" & myname & "  save=" & save, False)

        保證金回收總開關 = 保證金回收總開關CheckBox.Checked
        保證金回收Call大1尋找 = 保證金回收Call大1CheckBox.Checked
        保證金回收Call大2尋找 = 保證金回收Call大2CheckBox.Checked
        保證金回收Call大3尋找 = 保證金回收Call大3CheckBox.Checked
        保證金回收Put大1尋找 = 保證金回收Put大1CheckBox.Checked
        保證金回收Put大2尋找 = 保證金回收Put大2CheckBox.Checked
        保證金回收Put大3尋找 = 保證金回收Put大3CheckBox.Checked
        保證金回收Call大1點數 = 保證金回收Call大1點數NumericUpDown.Value
        保證金回收Call大2點數 = 保證金回收Call大2點數NumericUpDown.Value
        保證金回收Call大3點數 = 保證金回收Call大3點數NumericUpDown.Value
        保證金回收Put大1點數 = 保證金回收Put大1點數NumericUpDown.Value
        保證金回收Put大2點數 = 保證金回收Put大2點數NumericUpDown.Value
        保證金回收Put大3點數 = 保證金回收Put大3點數NumericUpDown.Value
        保證金回收Call大1檔位 = 保證金回收Call大1檔位ComboBox.Text
        保證金回收Call大2檔位 = 保證金回收Call大2檔位ComboBox.Text
        保證金回收Call大3檔位 = 保證金回收Call大3檔位ComboBox.Text
        保證金回收Put大1檔位 = 保證金回收Put大1檔位ComboBox.Text
        保證金回收Put大2檔位 = 保證金回收Put大2檔位ComboBox.Text
        保證金回收Put大3檔位 = 保證金回收Put大3檔位ComboBox.Text
        保證金回收Call大1價位 = 保證金回收Call大1價位ComboBox.Text
        保證金回收Call大2價位 = 保證金回收Call大2價位ComboBox.Text
        保證金回收Call大3價位 = 保證金回收Call大3價位ComboBox.Text
        保證金回收Put大1價位 = 保證金回收Put大1價位ComboBox.Text
        保證金回收Put大2價位 = 保證金回收Put大2價位ComboBox.Text
        保證金回收Put大3價位 = 保證金回收Put大3價位ComboBox.Text
        保證金回收Call大1口數 = 保證金回收Call大1口數NumericUpDown.Value
        保證金回收Call大2口數 = 保證金回收Call大2口數NumericUpDown.Value
        保證金回收Call大3口數 = 保證金回收Call大3口數NumericUpDown.Value
        保證金回收Put大1口數 = 保證金回收Put大1口數NumericUpDown.Value
        保證金回收Put大2口數 = 保證金回收Put大2口數NumericUpDown.Value
        保證金回收Put大3口數 = 保證金回收Put大3口數NumericUpDown.Value
        保證金回收Call大1秒數 = 保證金回收Call大1秒數NumericUpDown.Value
        保證金回收Call大2秒數 = 保證金回收Call大2秒數NumericUpDown.Value
        保證金回收Call大3秒數 = 保證金回收Call大3秒數NumericUpDown.Value
        保證金回收Put大1秒數 = 保證金回收Put大1秒數NumericUpDown.Value
        保證金回收Put大2秒數 = 保證金回收Put大2秒數NumericUpDown.Value
        保證金回收Put大3秒數 = 保證金回收Put大3秒數NumericUpDown.Value
        保證金回收日盤刪單秒數 = 保證金回收日盤刪單秒數NumericUpDown.Value
        保證金回收日盤刪單 = 保證金回收日盤刪單CheckBox.Checked
        保證金回收不下總量低於 = 保證金回收不下總量低於NumericUpDown.Value
        保證金回收雙方差距小口數 = 保證金回收雙方差距小口數NumericUpDown.Value
        保證金回收智能下單 = 保證金回收智能下單CheckBox.Checked
        保證金回收餘額低於 = 保證金回收餘額低於NumericUpDown.Value
        保證金回收停買Call = 保證金回收停買CallCheckBox.Checked
        保證金回收停買Put = 保證金回收停買PutCheckBox.Checked
        保證金回收停買Call口數 = 保證金回收停買Call口數NumericUpDown.Value
        保證金回收停買Put口數 = 保證金回收停買Put口數NumericUpDown.Value
        保證金回收餘額低於RB = 保證金回收餘額低於RadioButton.Checked
        保證金回收餘額低於趴RB = 保證金回收餘額低於趴RadioButton.Checked
        保證金回收餘額低於趴 = 保證金回收餘額低於趴NumericUpDown.Value
        保證金回收重啟總開關狀態 = 保證金回收重啟總開關狀態ComboBox.Text

        ' Values follow the order of 保證金回收控制項 and end with a trailing comma. For example, the
        ' values True, False, …, 執行 become "True,False,…,執行,", which splits into one extra empty
        ' field that Load never reads.
        Dim s As String = String.Join(",", 保證金回收控制項().Select(AddressOf 控制項值)) & ","
        writeLog("保證金回收參數Save data=" & s, False)
        ' The working file is rewritten on every call, including Apply and Load, which pass an
        ' empty name and save False.
        File.WriteAllText(mydocpath & "\conf\MarginRecycleSetup.txt", s, System.Text.Encoding.UTF8)
        ' Only with save True does the same text also go to the named preset, followed by a
        ' confirmation box.
        If save Then
            File.WriteAllText(mydocpath & "\conf\para\" & myname & ".txt", s, System.Text.Encoding.UTF8)
            MsgBox("保證金回收參數Save  " & myname)
        End If

        保證金回收ApplyColorChange(Nothing, EventArgs.Empty)
        TabControl2.Invalidate()
    End Sub

    ''' <summary>
    ''' Loads the preset conf\para\&lt;myname&gt;.txt, or with ori the working file. A file that does
    ''' not load is deleted and the program is told to close; a missing one leaves the screen as it
    ''' is. Either way the screen is saved back to the working file.
    ''' </summary>
    Public Sub 保證金回收參數Load(ByVal myname As String, Optional ori As Boolean = False)
        ' By default the path is the named preset; ori switches it to the working file, and only a
        ' preset load is logged.
        Dim str = mydocpath & "\conf\para\" & myname & ".txt"
        If ori Then
            str = mydocpath & "\conf\MarginRecycleSetup.txt"
        Else
            writeLog("保證金回收參數Load  myname=" & myname, False)
        End If
        ' When the file is missing, nothing below runs, and the current screen values are written
        ' back to the working file.
        If File.Exists(str) Then
            ' The split is on every comma, so a combo text containing a comma would shift all
            ' later fields by one.
            Dim sArr() As String = File.ReadAllText(str, System.Text.Encoding.UTF8).Split(","c)
            ' The control list is fetched once, and its index i pairs each control with sArr(i).
            Dim ctrls = 保證金回收控制項()
            ' Field 0, the master switch, is set after the others: off for a preset, by the
            ' restart choice for the working file.
            Try
                保證金回收總開關CheckBox.Checked = False
                ' The loop starts at 1 because field 0 is applied after the loop. A file with
                ' fewer fields than controls throws here and goes to the Catch; extra fields are
                ' ignored.
                For i As Integer = 1 To ctrls.Length - 1
                    設控制項值(ctrls(i), sArr(i))
                Next
            Catch ex As Exception
                ' Exit Sub skips the Save below, so the deleted working file stays gone until a
                ' later Load or Save writes it again.
                File.Delete(str)
                MsgBox("保證金回收參數讀檔失敗，將關閉程式")
                參數讀檔失敗要關程式 = True
                Exit Sub
            End Try

            ' Only the working file honours the restart choice. 不執行, or any other text, leaves the
            ' switch off as set at the top of the Try. Field 0 is converted outside the Try, so a
            ' value CBool cannot convert throws to the caller without deleting the file.
            If ori AndAlso 保證金回收重啟總開關狀態ComboBox.Text = "執行" Then
                保證金回收總開關CheckBox.Checked = True
            ElseIf ori AndAlso 保證金回收重啟總開關狀態ComboBox.Text = "維持重啟前狀態" Then
                保證金回收總開關CheckBox.Checked = CBool(sArr(0))
            End If

            TabControl2.Invalidate()
            ' The part after the first underscore goes to the save dialog's combo, so a name like
            ' "x_y_z" fills in "y".
            If InStr(myname, "_") > 0 Then
                存參數Form.ComboBox1.Text = Split(myname, "_")(1)
            End If
        End If
        保證金回收參數Save("", False)

        保證金回收ApplyColorChange(Nothing, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' This passes the same list that Save and Load use, so a control added to 保證金回收控制項 also joins
    ''' the change check.
    ''' </summary>
    Public Sub 保證金回收初始委派()
        加入變更事件(AddressOf 保證金回收ApplyColorChange, 保證金回收控制項())
    End Sub

    ''' <summary>
    ''' The label is set before ShowDialog, which blocks until the dialog closes, so the dialog
    ''' shows this strategy's name while it is open.
    ''' </summary>
    Private Sub 保證金回收SaveButton_Click(sender As Object, e As EventArgs) Handles 保證金回收SaveButton.Click
        存參數Form.Label1.Text = "保證金回收"
        存參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' This uses the same labelling as the save dialog, but for the load dialog.
    ''' </summary>
    Private Sub 保證金回收LoadButton_Click(sender As Object, e As EventArgs) Handles 保證金回收LoadButton.Click
        取參數Form.Label1.Text = "保證金回收"
        取參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Apply stores the screen and writes only the working file; presets stay untouched.
    ''' </summary>
    Private Sub 保證金回收ApplyButton_Click(sender As Object, e As EventArgs) Handles 保證金回收ApplyButton.Click
        保證金回收參數Save("", False)
        MsgBox("保證金回收_參數已儲存")
    End Sub
End Class
