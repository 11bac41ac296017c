' Loads, saves and wires up three parallel "指定清倉" parameter slots on the main form, one set of
' controls per slot. 指定清倉參數Load reads a comma-separated UTF-8 text file into one slot's controls
' by position. It then decides that slot's master switch and immediate-start state, writes the
' result back through 指定清倉參數Save, and refreshes colours through the slot's ApplyColorChange
' handler. The Save and Load buttons only label and open the shared 存參數Form / 取參數Form dialogs,
' while the Apply buttons save directly. 指定清倉初始委派 hooks one colour handler to every editable
' control of a slot, so any edit reaches it. All paths are built from the shared mydocpath, and a
' failed read is reported through the shared 參數讀檔失敗要關程式 flag.
Imports QuoteCom
Imports Package
Imports System.Text
Imports System.Net.Mail
Imports System.Media
Imports Telegram.Bot
Imports System.IO
Imports System.IO.Compression
Imports TradeCom
Imports Microsoft.VisualBasic.FileIO
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' myname names a preset under conf\para, and ori = True ignores it in favour of the slot's own
    ''' setup file. index picks slot 1, 2 or 3. Any other index skips the control assignments and
    ''' the colour refresh, but Save is still called with that index.
    ''' </summary>
    Public Sub 指定清倉參數Load(myname As String, ori As Boolean, index As Integer)

        Dim mypara As String

        ' Default path for a named preset; for example myname "A_B" gives
        ' mydocpath\conf\para\A_B.txt.
        Dim filefullname = mydocpath & "\conf\para\" & myname & ".txt"

        If ori = True Then
            ' On the ori path each slot has a fixed file; for example index 2 reads
            ' mydocpath\conf\SpecifyCloseSetup2.txt.
            filefullname = mydocpath & "\conf\SpecifyCloseSetup" & index & ".txt"
        Else
            ' Only preset loads are logged; the ori load at startup writes nothing here.
            writeLog("指定清倉" & index & "參數Load" & "  myname=" & myname, False)
        End If

        ' When the file is missing, the controls keep their current values and nothing below runs
        ' until the unconditional Save. That Save writes out the current control state as-is.
        If System.IO.File.Exists(filefullname) = True Then
            mypara = System.IO.File.ReadAllText(filefullname, System.Text.Encoding.UTF8)
            Dim strArr() As String
            ' Plain comma split with no quoting, so a field that contains a comma shifts every
            ' later position. Fields 0 to 24 are positional and must follow the same order that
            ' 指定清倉參數Save writes.
            strArr = mypara.Split(CChar(","))

            ' Each assignment relies on VB implicit conversion of the string: "True"/"False" to
            ' Boolean, numeric text to Decimal, date text to DateTime. Fewer than 25 fields, text
            ' that cannot be converted, or a number outside a NumericUpDown's Minimum/Maximum all
            ' throw into the Catch. Controls assigned before the failing field keep their new
            ' values.
            Try
                ' The three blocks are identical except for the control prefix, so a new field
                ' must be added to all three at the same position.
                If index = 1 Then
                    指定清倉1總開關CheckBox.Checked = strArr(0)
                    指定清倉1重啟總開關狀態ComboBox.Text = strArr(1)
                    指定清倉1價位ComboBox.Text = strArr(2)
                    指定清倉1口數NumericUpDown.Value = strArr(3)
                    指定清倉1秒數NumericUpDown.Value = strArr(4)
                    指定清倉1下限點數RadioButton.Checked = strArr(5)
                    指定清倉1下限點數NumericUpDown.Value = strArr(6)
                    指定清倉1下限檔位RadioButton.Checked = strArr(7)
                    指定清倉1下限檔位ComboBox.Text = strArr(8)
                    指定清倉1下限履約價RadioButton.Checked = strArr(9)
                    指定清倉1下限履約價NumericUpDown.Value = strArr(10)
                    指定清倉1上限點數RadioButton.Checked = strArr(11)
                    指定清倉1上限點數NumericUpDown.Value = strArr(12)
                    指定清倉1上限檔位RadioButton.Checked = strArr(13)
                    指定清倉1上限檔位ComboBox.Text = strArr(14)
                    指定清倉1上限履約價RadioButton.Checked = strArr(15)
                    指定清倉1上限履約價NumericUpDown.Value = strArr(16)
                    指定清倉1庫存BSComboBox.Text = strArr(17)
                    指定清倉1庫存CPComboBox.Text = strArr(18)
                    指定清倉1定時啟動1CheckBox.Checked = strArr(19)
                    指定清倉1定時啟動2CheckBox.Checked = strArr(20)
                    指定清倉1定時啟動3CheckBox.Checked = strArr(21)
                    指定清倉1預約時間1DateTimePicker.Value = strArr(22)
                    指定清倉1預約時間2DateTimePicker.Value = strArr(23)
                    指定清倉1預約時間3DateTimePicker.Value = strArr(24)

                ElseIf index = 2 Then
                    指定清倉2總開關CheckBox.Checked = strArr(0)
                    指定清倉2重啟總開關狀態ComboBox.Text = strArr(1)
                    指定清倉2價位ComboBox.Text = strArr(2)
                    指定清倉2口數NumericUpDown.Value = strArr(3)
                    指定清倉2秒數NumericUpDown.Value = strArr(4)
                    指定清倉2下限點數RadioButton.Checked = strArr(5)
                    指定清倉2下限點數NumericUpDown.Value = strArr(6)
                    指定清倉2下限檔位RadioButton.Checked = strArr(7)
                    指定清倉2下限檔位ComboBox.Text = strArr(8)
                    指定清倉2下限履約價RadioButton.Checked = strArr(9)
                    指定清倉2下限履約價NumericUpDown.Value = strArr(10)
                    指定清倉2上限點數RadioButton.Checked = strArr(11)
                    指定清倉2上限點數NumericUpDown.Value = strArr(12)
                    指定清倉2上限檔位RadioButton.Checked = strArr(13)
                    指定清倉2上限檔位ComboBox.Text = strArr(14)
                    指定清倉2上限履約價RadioButton.Checked = strArr(15)
                    指定清倉2上限履約價NumericUpDown.Value = strArr(16)
                    指定清倉2庫存BSComboBox.Text = strArr(17)
                    指定清倉2庫存CPComboBox.Text = strArr(18)
                    指定清倉2定時啟動1CheckBox.Checked = strArr(19)
                    指定清倉2定時啟動2CheckBox.Checked = strArr(20)
                    指定清倉2定時啟動3CheckBox.Checked = strArr(21)
                    指定清倉2預約時間1DateTimePicker.Value = strArr(22)
                    指定清倉2預約時間2DateTimePicker.Value = strArr(23)
                    指定清倉2預約時間3DateTimePicker.Value = strArr(24)

                ElseIf index = 3 Then
                    指定清倉3總開關CheckBox.Checked = strArr(0)
                    指定清倉3重啟總開關狀態ComboBox.Text = strArr(1)
                    指定清倉3價位ComboBox.Text = strArr(2)
                    指定清倉3口數NumericUpDown.Value = strArr(3)
                    指定清倉3秒數NumericUpDown.Value = strArr(4)
                    指定清倉3下限點數RadioButton.Checked = strArr(5)
                    指定清倉3下限點數NumericUpDown.Value = strArr(6)
                    指定清倉3下限檔位RadioButton.Checked = strArr(7)
                    指定清倉3下限檔位ComboBox.Text = strArr(8)
                    指定清倉3下限履約價RadioButton.Checked = strArr(9)
                    指定清倉3下限履約價NumericUpDown.Value = strArr(10)
                    指定清倉3上限點數RadioButton.Checked = strArr(11)
                    指定清倉3上限點數NumericUpDown.Value = strArr(12)
                    指定清倉3上限檔位RadioButton.Checked = strArr(13)
                    指定清倉3上限檔位ComboBox.Text = strArr(14)
                    指定清倉3上限履約價RadioButton.Checked = strArr(15)
                    指定清倉3上限履約價NumericUpDown.Value = strArr(16)
                    指定清倉3庫存BSComboBox.Text = strArr(17)
                    指定清倉3庫存CPComboBox.Text = strArr(18)
                    指定清倉3定時啟動1CheckBox.Checked = strArr(19)
                    指定清倉3定時啟動2CheckBox.Checked = strArr(20)
                    指定清倉3定時啟動3CheckBox.Checked = strArr(21)
                    指定清倉3預約時間1DateTimePicker.Value = strArr(22)
                    指定清倉3預約時間2DateTimePicker.Value = strArr(23)
                    指定清倉3預約時間3DateTimePicker.Value = strArr(24)

                End If

            Catch ex As Exception
                ' A file that fails to parse is deleted, so a later load of the same name finds no
                ' file instead of failing again. The method then sets the shared failure flag and
                ' returns. The Save and the colour refresh below are skipped.
                System.IO.File.Delete(filefullname)
                MsgBox("指定清倉" & index & "參數讀檔失敗，將關閉程式")
                參數讀檔失敗要關程式 = True
                Exit Sub
            End Try

            ' A preset load never arms a slot: the master switch is forced off whatever field 0
            ' held. The immediate-start box is left untouched.
            If ori <> True Then '不適用ori，都設為不自動
                If index = 1 Then
                    指定清倉1總開關CheckBox.Checked = False
                ElseIf index = 2 Then
                    指定清倉2總開關CheckBox.Checked = False
                ElseIf index = 3 Then
                    指定清倉3總開關CheckBox.Checked = False
                End If
            Else
                ' Restart path: the restart-mode combo, just loaded from field 1, decides the
                ' master switch. "不執行" clears both the master and immediate-start boxes, and "執行"
                ' forces the master on. "維持重啟前狀態" restores field 0. Any other text leaves the
                ' master as loaded from field 0.
                If ori = True Then
                    If index = 1 Then
                        ' Under "不執行", immediate-start is cleared here and not read from the start
                        ' file.
                        If 指定清倉1重啟總開關狀態ComboBox.Text = "不執行" Then
                            指定清倉1總開關CheckBox.Checked = False
                            指定清倉1立即啟動CheckBox.Checked = False
                        ElseIf 指定清倉1重啟總開關狀態ComboBox.Text = "執行" Then
                            指定清倉1總開關CheckBox.Checked = True
                            ' Immediate-start lives in its own file, SpecifyCloseStart1.txt, not
                            ' in the setup file. If that file is absent, the checkbox keeps
                            ' whatever value it already had.
                            Dim Start1Path = mydocpath & "\conf\SpecifyCloseStart1.txt"
                            If System.IO.File.Exists(Start1Path) = True Then
                                ' Trim removes a trailing newline so that "True"/"False" converts
                                ' to Boolean. This conversion sits outside the Try, so any other
                                ' text throws to the caller instead of deleting the file.
                                Dim StartStr = System.IO.File.ReadAllText(Start1Path, System.Text.Encoding.UTF8).Trim
                                指定清倉1立即啟動CheckBox.Checked = StartStr
                            End If
                        ElseIf 指定清倉1重啟總開關狀態ComboBox.Text = "維持重啟前狀態" Then
                            指定清倉1總開關CheckBox.Checked = strArr(0)
                            ' Same start-file read as the "執行" branch; only the master-switch
                            ' source differs.
                            Dim Start1Path = mydocpath & "\conf\SpecifyCloseStart1.txt"
                            If System.IO.File.Exists(Start1Path) = True Then
                                Dim StartStr = System.IO.File.ReadAllText(Start1Path, System.Text.Encoding.UTF8).Trim
                                指定清倉1立即啟動CheckBox.Checked = StartStr
                            End If

                        End If
                    ElseIf index = 2 Then
                        ' Slot 2 follows the same three restart modes as slot 1, reading
                        ' SpecifyCloseStart2.txt.
                        If 指定清倉2重啟總開關狀態ComboBox.Text = "不執行" Then
                            指定清倉2總開關CheckBox.Checked = False
                            指定清倉2立即啟動CheckBox.Checked = False
                        ElseIf 指定清倉2重啟總開關狀態ComboBox.Text = "執行" Then
                            指定清倉2總開關CheckBox.Checked = True
                            ' The variable keeps the name Start1Path but points at slot 2's start
                            ' file.
                            Dim Start1Path = mydocpath & "\conf\SpecifyCloseStart2.txt"
                            If System.IO.File.Exists(Start1Path) = True Then
                                Dim StartStr = System.IO.File.ReadAllText(Start1Path, System.Text.Encoding.UTF8).Trim
                                指定清倉2立即啟動CheckBox.Checked = StartStr
                            End If
                        ElseIf 指定清倉2重啟總開關狀態ComboBox.Text = "維持重啟前狀態" Then
                            指定清倉2總開關CheckBox.Checked = strArr(0)
                            ' Same start-file read for the "維持重啟前狀態" mode of slot 2.
                            Dim Start1Path = mydocpath & "\conf\SpecifyCloseStart2.txt"
                            If System.IO.File.Exists(Start1Path) = True Then
                                Dim StartStr = System.IO.File.ReadAllText(Start1Path, System.Text.Encoding.UTF8).Trim
                                指定清倉2立即啟動CheckBox.Checked = StartStr
                            End If
                        End If
                    ElseIf index = 3 Then
                        ' Slot 3 follows the same three restart modes, reading
                        ' SpecifyCloseStart3.txt.
                        If 指定清倉3重啟總開關狀態ComboBox.Text = "不執行" Then
                            指定清倉3總開關CheckBox.Checked = False
                            指定清倉3立即啟動CheckBox.Checked = False
                        ElseIf 指定清倉3重啟總開關狀態ComboBox.Text = "執行" Then
                            指定清倉3總開關CheckBox.Checked = True
                            ' The variable keeps the name Start1Path but points at slot 3's start
                            ' file.
                            Dim Start1Path = mydocpath & "\conf\SpecifyCloseStart3.txt"
                            If System.IO.File.Exists(Start1Path) = True Then
                                Dim StartStr = System.IO.File.ReadAllText(Start1Path, System.Text.Encoding.UTF8).Trim
                                指定清倉3立即啟動CheckBox.Checked = StartStr
                            End If
                        ElseIf 指定清倉3重啟總開關狀態ComboBox.Text = "維持重啟前狀態" Then
                            指定清倉3總開關CheckBox.Checked = strArr(0)
                            ' Same start-file read for the "維持重啟前狀態" mode of slot 3.
                            Dim Start1Path = mydocpath & "\conf\SpecifyCloseStart3.txt"
                            If System.IO.File.Exists(Start1Path) = True Then
                                Dim StartStr = System.IO.File.ReadAllText(Start1Path, System.Text.Encoding.UTF8).Trim
                                指定清倉3立即啟動CheckBox.Checked = StartStr
                            End If
                        End If
                    End If
                End If
            End If
            ' Forces a repaint of TabControl2 after the bulk control changes.
            TabControl2.Invalidate()
            ' Runs even when ori is True. Split breaks on every underscore and index 1 takes only
            ' the second piece. For example "X_abc" puts "abc" in the save dialog's combo, and
            ' "X_abc_d" also puts "abc".
            If InStr(myname, "_") > 0 Then
                Dim cm() = Split(myname, "_")
                存參數Form.ComboBox1.Text = cm(1)
            End If


        End If
        指定清倉參數Save("", False, index)
        ' Runs after the unconditional Save above, on both the file-found and file-missing paths.
        ' Passing Nothing as the sender calls the colour handler directly, outside any control
        ' event.
        If index = 1 Then
            指定清倉1ApplyColorChange(Nothing, System.EventArgs.Empty)
        ElseIf index = 2 Then
            指定清倉2ApplyColorChange(Nothing, System.EventArgs.Empty)
        ElseIf index = 3 Then
            指定清倉3ApplyColorChange(Nothing, System.EventArgs.Empty)
        End If

    End Sub

    ''' <summary>
    ''' 存參數Form is one dialog shared by all slots; Label1 tells it which slot it is saving.
    ''' ShowDialog blocks until the dialog closes.
    ''' </summary>
    Private Sub 指定清倉1SaveButton_Click(sender As Object, e As EventArgs) Handles 指定清倉1SaveButton.Click
        存參數Form.Label1.Text = "指定清倉1"
        存參數Form.ShowDialog()

    End Sub
    ''' <summary>
    ''' The shared load dialog, labelled with the slot the same way; whatever it loads happens
    ''' before ShowDialog returns.
    ''' </summary>
    Private Sub 指定清倉1LoadButton_Click(sender As Object, e As EventArgs) Handles 指定清倉1LoadButton.Click
        取參數Form.Label1.Text = "指定清倉1"
        取參數Form.ShowDialog()

    End Sub

    ''' <summary>
    ''' Direct save of slot 1 with no preset name.
    ''' </summary>
    Private Sub 指定清倉1ApplyButton_Click(sender As Object, e As EventArgs) Handles 指定清倉1ApplyButton.Click
        ' Turning the master switch off also clears immediate-start before saving. This keeps the
        ' pair from being stored as master off with immediate-start still on.
        If 指定清倉1總開關CheckBox.Checked = False Then
            指定清倉1立即啟動CheckBox.Checked = False
        End If
        指定清倉參數Save("", False, 1)
        ' The confirmation appears only after Save has returned without throwing.
        MsgBox("指定清倉1_參數已儲存")
    End Sub

    ''' <summary>
    ''' Same as slot 1's Save button, with the dialog labelled for slot 2.
    ''' </summary>
    Private Sub 指定清倉2SaveButton_Click(sender As Object, e As EventArgs) Handles 指定清倉2SaveButton.Click
        存參數Form.Label1.Text = "指定清倉2"
        存參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as slot 1's Load button, for slot 2.
    ''' </summary>
    Private Sub 指定清倉2LoadButton_Click(sender As Object, e As EventArgs) Handles 指定清倉2LoadButton.Click
        取參數Form.Label1.Text = "指定清倉2"
        取參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rule as slot 1: master off clears immediate-start before saving slot 2.
    ''' </summary>
    Private Sub 指定清倉2ApplyButton_Click(sender As Object, e As EventArgs) Handles 指定清倉2ApplyButton.Click
        If 指定清倉2總開關CheckBox.Checked = False Then
            指定清倉2立即啟動CheckBox.Checked = False
        End If
        指定清倉參數Save("", False, 2)
        ' Shown only once slot 2's Save has returned.
        MsgBox("指定清倉2_參數已儲存")
    End Sub

    ''' <summary>
    ''' Same as slot 1's Save button, for slot 3.
    ''' </summary>
    Private Sub 指定清倉3SaveButton_Click(sender As Object, e As EventArgs) Handles 指定清倉3SaveButton.Click
        存參數Form.Label1.Text = "指定清倉3"
        存參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as slot 1's Load button, for slot 3.
    ''' </summary>
    Private Sub 指定清倉3LoadButton_Click(sender As Object, e As EventArgs) Handles 指定清倉3LoadButton.Click
        取參數Form.Label1.Text = "指定清倉3"
        取參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rule as slot 1: master off clears immediate-start before saving slot 3.
    ''' </summary>
    Private Sub 指定清倉3ApplyButton_Click(sender As Object, e As EventArgs) Handles 指定清倉3ApplyButton.Click
        If 指定清倉3總開關CheckBox.Checked = False Then
            指定清倉3立即啟動CheckBox.Checked = False
        End If
        指定清倉參數Save("", False, 3)
        ' Shown only once slot 3's Save has returned.
        MsgBox("指定清倉3_參數已儲存")

    End Sub

    ''' <summary>
    ''' Subscribes one slot's colour handler to each of its 25 setting controls, the same set that
    ''' Load fills. AddHandler does not check for an earlier subscription, so calling this twice for
    ''' one index makes the handler run twice per change. An index outside 1..3 subscribes nothing.
    ''' </summary>
    Public Sub 指定清倉初始委派(index As Integer)
        If index = 1 Then
            AddHandler 指定清倉1總開關CheckBox.CheckedChanged, AddressOf 指定清倉1ApplyColorChange
            ' The restart-mode and price combos use SelectedValueChanged, which tracks the
            ' selected item rather than typed text. The 檔位 and 庫存 combos further down use
            ' TextChanged instead.
            AddHandler 指定清倉1重啟總開關狀態ComboBox.SelectedValueChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1價位ComboBox.SelectedValueChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1口數NumericUpDown.ValueChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1秒數NumericUpDown.ValueChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1下限點數RadioButton.CheckedChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1下限點數NumericUpDown.ValueChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1下限檔位RadioButton.CheckedChanged, AddressOf 指定清倉1ApplyColorChange
            ' TextChanged here fires on typed text as well as on a selection.
            AddHandler 指定清倉1下限檔位ComboBox.TextChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1下限履約價RadioButton.CheckedChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1下限履約價NumericUpDown.ValueChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1上限點數RadioButton.CheckedChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1上限點數NumericUpDown.ValueChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1上限檔位RadioButton.CheckedChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1上限檔位ComboBox.TextChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1上限履約價RadioButton.CheckedChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1上限履約價NumericUpDown.ValueChanged, AddressOf 指定清倉1ApplyColorChange
            ' The 庫存 BS and CP combos also use TextChanged.
            AddHandler 指定清倉1庫存BSComboBox.TextChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1庫存CPComboBox.TextChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1定時啟動1CheckBox.CheckedChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1定時啟動2CheckBox.CheckedChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1定時啟動3CheckBox.CheckedChanged, AddressOf 指定清倉1ApplyColorChange
            ' The three reservation-time pickers fire on every value change, including the
            ' assignments Load makes.
            AddHandler 指定清倉1預約時間1DateTimePicker.ValueChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1預約時間2DateTimePicker.ValueChanged, AddressOf 指定清倉1ApplyColorChange
            AddHandler 指定清倉1預約時間3DateTimePicker.ValueChanged, AddressOf 指定清倉1ApplyColorChange
        ElseIf index = 2 Then
            AddHandler 指定清倉2總開關CheckBox.CheckedChanged, AddressOf 指定清倉2ApplyColorChange
            ' Slot 2 uses the same event choices as slot 1.
            AddHandler 指定清倉2重啟總開關狀態ComboBox.SelectedValueChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2價位ComboBox.SelectedValueChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2口數NumericUpDown.ValueChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2秒數NumericUpDown.ValueChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2下限點數RadioButton.CheckedChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2下限點數NumericUpDown.ValueChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2下限檔位RadioButton.CheckedChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2下限檔位ComboBox.TextChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2下限履約價RadioButton.CheckedChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2下限履約價NumericUpDown.ValueChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2上限點數RadioButton.CheckedChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2上限點數NumericUpDown.ValueChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2上限檔位RadioButton.CheckedChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2上限檔位ComboBox.TextChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2上限履約價RadioButton.CheckedChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2上限履約價NumericUpDown.ValueChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2庫存BSComboBox.TextChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2庫存CPComboBox.TextChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2定時啟動1CheckBox.CheckedChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2定時啟動2CheckBox.CheckedChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2定時啟動3CheckBox.CheckedChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2預約時間1DateTimePicker.ValueChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2預約時間2DateTimePicker.ValueChanged, AddressOf 指定清倉2ApplyColorChange
            AddHandler 指定清倉2預約時間3DateTimePicker.ValueChanged, AddressOf 指定清倉2ApplyColorChange
        ElseIf index = 3 Then
            AddHandler 指定清倉3總開關CheckBox.CheckedChanged, AddressOf 指定清倉3ApplyColorChange
            ' Slot 3 uses the same event choices as slot 1.
            AddHandler 指定清倉3重啟總開關狀態ComboBox.SelectedValueChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3價位ComboBox.SelectedValueChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3口數NumericUpDown.ValueChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3秒數NumericUpDown.ValueChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3下限點數RadioButton.CheckedChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3下限點數NumericUpDown.ValueChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3下限檔位RadioButton.CheckedChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3下限檔位ComboBox.TextChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3下限履約價RadioButton.CheckedChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3下限履約價NumericUpDown.ValueChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3上限點數RadioButton.CheckedChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3上限點數NumericUpDown.ValueChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3上限檔位RadioButton.CheckedChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3上限檔位ComboBox.TextChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3上限履約價RadioButton.CheckedChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3上限履約價NumericUpDown.ValueChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3庫存BSComboBox.TextChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3庫存CPComboBox.TextChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3定時啟動1CheckBox.CheckedChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3定時啟動2CheckBox.CheckedChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3定時啟動3CheckBox.CheckedChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3預約時間1DateTimePicker.ValueChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3預約時間2DateTimePicker.ValueChanged, AddressOf 指定清倉3ApplyColorChange
            AddHandler 指定清倉3預約時間3DateTimePicker.ValueChanged, AddressOf 指定清倉3ApplyColorChange
        End If

    End Sub
End Class
