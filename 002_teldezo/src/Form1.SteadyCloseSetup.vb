' Stores and restores the 穩步清倉 settings as one comma-separated line of text. 穩步清倉參數Save copies
' each control into a same-named form field and writes the line to conf\SteadilyCloseSetup.txt,
' and on request also to a named preset under conf\para. 穩步清倉參數Load reads either file back into
' the controls, decides the master switch for a restart, and then calls Save so that what was
' loaded becomes the current setup file. The Apply button saves, unchecks follow-up targets whose
' 設定 display flag is off, and saves again. 穩步清倉初始委派 wires every saved control to
' 穩步清倉ApplyColorChange.
Imports System.IO
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports page = System.IO.Path

Imports System.Data.Sql
Imports System.Data.SqlClient

Imports Telegram.Bot
Imports Telegram.Bot.Args
Imports TradeCom

Imports System.Text

Imports System.Media
Imports System.Net.NetworkInformation
Imports System.Security.Cryptography
Imports HtmlAgilityPack

Imports QuoteCom
Imports FileClass
Imports mytrade

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 穩步清倉參數Save
    ''' </summary>
    Sub 穩步清倉參數Save(myname As String, Optional save As Boolean = False)
        ' Each field is refreshed from its control just before it is appended, so after this call
        ' the fields, the text and the file all hold the same values.
        writeLog("穩步清倉參數Save  myname=" & myname & "  save=" & save, False)
        ' Fields are joined in a fixed order with a trailing comma, and Load reads them back by
        ' position as tokens 0 to 36. Adding, removing or moving a field here means changing every
        ' index in Load to match. No value may contain a comma, because nothing is escaped.
        Dim data As String = ""
        穩步清倉總開關 = 穩步清倉總開關CheckBox.Checked
        data &= 穩步清倉總開關 & ","
        穩步清倉重啟總開關狀態 = 穩步清倉重啟總開關狀態ComboBox.Text
        data &= 穩步清倉重啟總開關狀態 & ","
        穩步清倉價位 = 穩步清倉價位ComboBox.Text
        data &= 穩步清倉價位 & ","
        穩步清倉口數 = 穩步清倉口數NumericUpDown.Value
        data &= 穩步清倉口數 & ","
        穩步清倉秒數 = 穩步清倉秒數NumericUpDown.Value
        data &= 穩步清倉秒數 & ","
        穩步清倉不處理 = 穩步清倉不處理CheckBox.Checked
        data &= 穩步清倉不處理 & ","
        穩步清倉不處理點 = 穩步清倉不處理點NumericUpDown.Value
        data &= 穩步清倉不處理點 & ","
        穩步清倉點數均低 = 穩步清倉點數均低CheckBox.Checked
        data &= 穩步清倉點數均低 & ","
        穩步清倉點數均低點 = 穩步清倉點數均低點NumericUpDown.Value
        data &= 穩步清倉點數均低點 & ","
        穩步清倉定時啟動1 = 穩步清倉定時啟動1CheckBox.Checked
        data &= 穩步清倉定時啟動1 & ","
        穩步清倉定時啟動2 = 穩步清倉定時啟動2CheckBox.Checked
        data &= 穩步清倉定時啟動2 & ","
        穩步清倉定時啟動3 = 穩步清倉定時啟動3CheckBox.Checked
        data &= 穩步清倉定時啟動3 & ","
        穩步清倉預約時間1 = 穩步清倉預約時間1DateTimePicker.Value
        ' A Date is appended using the default string conversion, which follows the current
        ' culture. Load turns that text back into a Date implicitly, so reading the file back
        ' depends on the machine's culture settings.
        data &= 穩步清倉預約時間1 & ","
        穩步清倉預約時間2 = 穩步清倉預約時間2DateTimePicker.Value
        data &= 穩步清倉預約時間2 & ","
        穩步清倉預約時間3 = 穩步清倉預約時間3DateTimePicker.Value
        data &= 穩步清倉預約時間3 & ","
        穩步清倉獲利率停止 = 穩步清倉獲利率停止CheckBox.Checked
        data &= 穩步清倉獲利率停止 & ","
        穩步清倉獲利率高於 = 穩步清倉獲利率高於NumericUpDown.Value
        data &= 穩步清倉獲利率高於 & ","
        穩步清倉獲利率低於 = 穩步清倉獲利率低於NumericUpDown.Value
        data &= 穩步清倉獲利率低於 & ","
        穩步清倉獲利率持續秒 = 穩步清倉獲利率持續秒NumericUpDown.Value
        data &= 穩步清倉獲利率持續秒 & ","
        穩步清倉完畢啟動 = 穩步清倉完畢啟動CheckBox.Checked
        data &= 穩步清倉完畢啟動 & ","
        穩步清倉完畢啟動CP比值平衡法 = 穩步清倉完畢啟動CP比值平衡法CheckBox.Checked
        data &= 穩步清倉完畢啟動CP比值平衡法 & ","
        穩步清倉完畢啟動Call總點數管控 = 穩步清倉完畢啟動Call總點數管控CheckBox.Checked
        data &= 穩步清倉完畢啟動Call總點數管控 & ","
        穩步清倉完畢啟動Put總點數管控 = 穩步清倉完畢啟動Put總點數管控CheckBox.Checked
        data &= 穩步清倉完畢啟動Put總點數管控 & ","
        穩步清倉完畢啟動保證金回收1 = 穩步清倉完畢啟動保證金回收1CheckBox.Checked
        data &= 穩步清倉完畢啟動保證金回收1 & ","
        穩步清倉完畢啟動保證金回收2 = 穩步清倉完畢啟動保證金回收2CheckBox.Checked
        data &= 穩步清倉完畢啟動保證金回收2 & ","
        穩步清倉完畢啟動雙賣建倉 = 穩步清倉完畢啟動雙賣建倉CheckBox.Checked
        data &= 穩步清倉完畢啟動雙賣建倉 & ","
        穩步清倉完畢啟動指定清倉1 = 穩步清倉完畢啟動指定清倉1CheckBox.Checked
        data &= 穩步清倉完畢啟動指定清倉1 & ","
        穩步清倉完畢啟動指定清倉2 = 穩步清倉完畢啟動指定清倉2CheckBox.Checked
        data &= 穩步清倉完畢啟動指定清倉2 & ","
        穩步清倉完畢啟動指定清倉3 = 穩步清倉完畢啟動指定清倉3CheckBox.Checked
        data &= 穩步清倉完畢啟動指定清倉3 & ","
        穩步清倉完畢啟動閃電清倉 = 穩步清倉完畢啟動閃電清倉CheckBox.Checked
        data &= 穩步清倉完畢啟動閃電清倉 & ","
        穩步清倉完畢啟動雙買建倉 = 穩步清倉完畢啟動雙買建倉CheckBox.Checked
        data &= 穩步清倉完畢啟動雙買建倉 & ","
        穩步清倉時間價值大於值 = 穩步清倉時間價值大於值NumericUpDown.Value
        data &= 穩步清倉時間價值大於值 & ","
        穩步清倉時間價值小於值 = 穩步清倉時間價值小於值NumericUpDown.Value
        data &= 穩步清倉時間價值小於值 & ","
        穩步清倉時間價值大於持續秒 = 穩步清倉時間價值大於秒NumericUpDown.Value
        data &= 穩步清倉時間價值大於持續秒 & ","
        穩步清倉時間價值小於持續秒 = 穩步清倉時間價值小於秒NumericUpDown.Value
        data &= 穩步清倉時間價值小於持續秒 & ","

        穩步清倉時間價值大於 = 穩步清倉時間價值大於CheckBox.Checked
        data &= 穩步清倉時間價值大於 & ","
        穩步清倉時間價值小於 = 穩步清倉時間價值小於CheckBox.Checked
        data &= 穩步清倉時間價值小於 & ","
        writeLog("穩步清倉參數Save data=" & data, False)
        ' The active setup file is overwritten on every call, even when save is False. An empty
        ' myname is therefore fine, because myname is used only for the preset path.
        File.WriteAllText(mydocpath & "\conf\SteadilyCloseSetup.txt", data, Encoding.UTF8)
        If save Then
            ' With save True, the same text is also stored as a named preset. For example, myname
            ' "A_1" gives conf\para\A_1.txt, and Load finds it again by that name.
            File.WriteAllText(mydocpath & "\conf\para\" & myname & ".txt", data, Encoding.UTF8)
            MsgBox("穩步清倉參數Save  " & myname)
        End If
        穩步清倉ApplyColorChange(Nothing, EventArgs.Empty)
        ' Invalidate asks TabControl2 to repaint, so its drawing reflects the new state.
        TabControl2.Invalidate()
    End Sub
    ''' <summary>
    ''' 穩步清倉參數Load
    ''' </summary>
    Sub 穩步清倉參數Load(myname As String, Optional ori As Boolean = False)
        ' By default the named preset is read. ori True switches to the active setup file that
        ' Save always writes, and it also skips the log line.
        Dim fname = mydocpath & "\conf\para\" & myname & ".txt"
        If ori Then
            fname = mydocpath & "\conf\SteadilyCloseSetup.txt"
        Else
            writeLog("穩步清倉參數Load  myname=" & myname, False)
        End If
        ' A missing file is not an error. The controls keep their current values, and the Save at
        ' the end still runs and writes them out.
        If File.Exists(fname) Then
            Dim s As String = File.ReadAllText(fname, Encoding.UTF8)
            ' The trailing comma written by Save yields one extra empty token after index 36,
            ' which is never read. A file with fewer than 37 fields fails inside the Try.
            Dim token() = s.Split(","c)

            ' Any failure while applying tokens ends up in the Catch: a missing index, text that
            ' CBool cannot convert, or a number outside a NumericUpDown's Minimum to Maximum
            ' range. Controls assigned before the failing token keep their new values.
            Try
                穩步清倉總開關CheckBox.Checked = CBool(token(0))
                穩步清倉重啟總開關狀態ComboBox.Text = token(1)
                穩步清倉價位ComboBox.Text = token(2)
                穩步清倉口數NumericUpDown.Value = token(3)
                穩步清倉秒數NumericUpDown.Value = token(4)
                穩步清倉不處理CheckBox.Checked = CBool(token(5))
                穩步清倉不處理點NumericUpDown.Value = token(6)
                穩步清倉點數均低CheckBox.Checked = CBool(token(7))
                穩步清倉點數均低點NumericUpDown.Value = token(8)
                穩步清倉定時啟動1CheckBox.Checked = CBool(token(9))
                穩步清倉定時啟動2CheckBox.Checked = CBool(token(10))
                穩步清倉定時啟動3CheckBox.Checked = CBool(token(11))
                穩步清倉預約時間1DateTimePicker.Value = token(12)
                穩步清倉預約時間2DateTimePicker.Value = token(13)
                穩步清倉預約時間3DateTimePicker.Value = token(14)
                穩步清倉獲利率停止CheckBox.Checked = CBool(token(15))
                穩步清倉獲利率高於NumericUpDown.Value = token(16)
                穩步清倉獲利率低於NumericUpDown.Value = token(17)
                穩步清倉獲利率持續秒NumericUpDown.Value = token(18)

                穩步清倉完畢啟動CheckBox.Checked = CBool(token(19))
                穩步清倉完畢啟動CP比值平衡法CheckBox.Checked = CBool(token(20))
                穩步清倉完畢啟動Call總點數管控CheckBox.Checked = CBool(token(21))
                穩步清倉完畢啟動Put總點數管控CheckBox.Checked = CBool(token(22))
                穩步清倉完畢啟動保證金回收1CheckBox.Checked = CBool(token(23))
                穩步清倉完畢啟動保證金回收2CheckBox.Checked = CBool(token(24))
                穩步清倉完畢啟動雙賣建倉CheckBox.Checked = CBool(token(25))
                穩步清倉完畢啟動指定清倉1CheckBox.Checked = CBool(token(26))
                穩步清倉完畢啟動指定清倉2CheckBox.Checked = CBool(token(27))
                穩步清倉完畢啟動指定清倉3CheckBox.Checked = CBool(token(28))
                穩步清倉完畢啟動閃電清倉CheckBox.Checked = CBool(token(29))
                穩步清倉完畢啟動雙買建倉CheckBox.Checked = CBool(token(30))
                穩步清倉時間價值大於值NumericUpDown.Value = token(31)
                穩步清倉時間價值小於值NumericUpDown.Value = token(32)
                穩步清倉時間價值大於秒NumericUpDown.Value = CInt(token(33))
                穩步清倉時間價值小於秒NumericUpDown.Value = CInt(token(34))
                穩步清倉時間價值大於CheckBox.Checked = CBool(token(35))
                穩步清倉時間價值小於CheckBox.Checked = CBool(token(36))
            Catch ex As Exception
                ' The unreadable file is deleted so it is not read again, and the close-program
                ' flag is raised. Exit Sub skips the closing Save, so the partly loaded controls
                ' are not written back.
                File.Delete(fname)
                MsgBox("穩步清倉參數讀檔失敗，將關閉程式")
                參數讀檔失敗要關程式 = True
                Exit Sub
            End Try
            ' Loading a named preset always leaves the master switch off, so a preset never arms
            ' itself. Only a load with ori True can turn the switch on.
            If Not ori Then
                穩步清倉總開關CheckBox.Checked = False
            ElseIf ori Then
                ' The restart rule comes from the ComboBox text just loaded from token 1. "不執行"
                ' clears both checkboxes, "執行" forces the switch on, and "維持重啟前狀態" restores the
                ' saved token 0. Any other text leaves the loaded values as they are.
                If 穩步清倉重啟總開關狀態ComboBox.Text = "不執行" Then
                    穩步清倉總開關CheckBox.Checked = False
                    穩步清倉立即啟動CheckBox.Checked = False
                ElseIf 穩步清倉重啟總開關狀態ComboBox.Text = "執行" Then
                    穩步清倉總開關CheckBox.Checked = True
                    ' The immediate-start checkbox is read from a separate file that the code here
                    ' does not write. When that file is absent, the checkbox keeps its current
                    ' value.
                    Dim f = Path.Combine(mydocpath, "conf\SteadilyCloseStart.txt")
                    If File.Exists(f) Then
                        ' Trim drops a trailing newline before CBool. Text that is neither a
                        ' Boolean nor a number throws here, outside the Try.
                        Dim s2 As String = File.ReadAllText(f, Encoding.UTF8).Trim
                        穩步清倉立即啟動CheckBox.Checked = CBool(s2)
                    End If
                ElseIf 穩步清倉重啟總開關狀態ComboBox.Text = "維持重啟前狀態" Then
                    穩步清倉總開關CheckBox.Checked = CBool(token(0))
                    Dim f = Path.Combine(mydocpath, "conf\SteadilyCloseStart.txt")
                    If File.Exists(f) Then
                        Dim s2 As String = File.ReadAllText(f, Encoding.UTF8).Trim
                        穩步清倉立即啟動CheckBox.Checked = CBool(s2)
                    End If
                End If
            End If
            TabControl2.Invalidate()
            ' For a name such as "steady_B", the second piece, "B", goes into 存參數Form.ComboBox1.
            ' With several underscores, only the piece between the first and second underscore is
            ' used.
            If InStr(myname, "_") > 0 Then
                Dim strAry() = Split(myname, "_")
                存參數Form.ComboBox1.Text = strAry(1)
            End If
        End If
        穩步清倉參數Save("", False)

        穩步清倉ApplyColorChange(Nothing, EventArgs.Empty)

    End Sub

    ''' <summary>
    ''' Sets the dialog's Label1 to "穩步清倉" and shows the dialog modally, so this handler returns
    ''' only when the dialog closes.
    ''' </summary>
    Private Sub 穩步清倉SaveButton_Click(sender As Object, e As EventArgs) Handles 穩步清倉SaveButton.Click
        存參數Form.Label1.Text = "穩步清倉"
        存參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same pattern as the save button, but for the load dialog. Label1 is set before ShowDialog so
    ''' that the text is already in place when the dialog appears.
    ''' </summary>
    Private Sub 穩步清倉LoadButton_Click(sender As Object, e As EventArgs) Handles 穩步清倉LoadButton.Click
        取參數Form.Label1.Text = "穩步清倉"
        取參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Turning the master switch off also clears the immediate-start checkbox before saving, so
    ''' both are stored off together.
    ''' </summary>
    Private Sub 穩步清倉ApplyButton_Click(sender As Object, e As EventArgs) Handles 穩步清倉ApplyButton.Click
        If Not 穩步清倉總開關CheckBox.Checked Then
            穩步清倉立即啟動CheckBox.Checked = False
        End If
        穩步清倉參數Save("", False)
        '回寫設定，避免隱藏
        If 穩步清倉完畢啟動 Then
            ' The first Save refreshed the fields these checks read. Each follow-up target is
            ' allowed only while its 設定 display flag is on; otherwise a message is shown and the
            ' box is unchecked. Unchecking changes only the control, not the field, so the second
            ' Save below is needed to store the cleared state.
            If 穩步清倉完畢啟動CP比值平衡法 Then
                If Not 設定.顯示CP比值平衡法 Then
                    MsgBox("CP比值平衡法，目前隱藏無法設定自動啟動")
                    穩步清倉完畢啟動CP比值平衡法CheckBox.Checked = False
                End If
            End If
            If 穩步清倉完畢啟動Call總點數管控 Then
                If Not 設定.顯示Call總點數管控 Then
                    MsgBox("Call總點數管控，目前隱藏無法設定自動啟動")
                    穩步清倉完畢啟動Call總點數管控CheckBox.Checked = False
                End If
            End If
            If 穩步清倉完畢啟動Put總點數管控 Then
                If Not 設定.顯示Put總點數管控 Then
                    MsgBox("Put總點數管控，目前隱藏無法設定自動啟動")
                    穩步清倉完畢啟動Put總點數管控CheckBox.Checked = False
                End If
            End If
            If 穩步清倉完畢啟動保證金回收1 Then
                If Not 設定.顯示保證金回收 Then
                    MsgBox("保證金回收，目前隱藏無法設定自動啟動")
                    穩步清倉完畢啟動保證金回收1CheckBox.Checked = False
                End If

            End If
            If 穩步清倉完畢啟動保證金回收2 Then
                If Not 設定.顯示保證金回收2 Then
                    MsgBox("保證金回收2，目前隱藏無法設定自動啟動")
                    穩步清倉完畢啟動保證金回收2CheckBox.Checked = False
                End If
            End If
            If 穩步清倉完畢啟動雙賣建倉 Then
                If Not 設定.顯示雙賣建倉 Then
                    MsgBox("雙賣建倉，目前隱藏無法設定自動啟動")
                    穩步清倉完畢啟動雙賣建倉CheckBox.Checked = False
                End If
            End If
            If 穩步清倉完畢啟動指定清倉1 Then
                If Not 設定.顯示指定清倉1 Then
                    MsgBox("指定清倉1，目前隱藏無法設定自動啟動")
                    穩步清倉完畢啟動指定清倉1CheckBox.Checked = False
                End If
            End If
            If 穩步清倉完畢啟動指定清倉2 Then
                If Not 設定.顯示指定清倉2 Then
                    MsgBox("指定清倉2，目前隱藏無法設定自動啟動")
                    穩步清倉完畢啟動指定清倉2CheckBox.Checked = False
                End If
            End If
            If 穩步清倉完畢啟動指定清倉3 Then
                If Not 設定.顯示指定清倉3 Then
                    MsgBox("指定清倉3，目前隱藏無法設定自動啟動")
                    穩步清倉完畢啟動指定清倉3CheckBox.Checked = False
                End If
            End If
            If 穩步清倉完畢啟動閃電清倉 Then
                If Not 設定.顯示閃電清倉 Then
                    MsgBox("閃電清倉，目前隱藏無法設定自動啟動")
                    穩步清倉完畢啟動閃電清倉CheckBox.Checked = False
                End If
            End If
            If 穩步清倉完畢啟動雙買建倉 Then
                If Not 設定.顯示雙買建倉 Then
                    MsgBox("雙買建倉，目前隱藏無法設定自動啟動")
                    穩步清倉完畢啟動雙買建倉CheckBox.Checked = False
                End If
            End If
        End If
        穩步清倉參數Save("", False)

        ' The confirmation appears after the second Save, so the stored file already excludes any
        ' targets cleared above.
        MsgBox("穩步清倉_參數已儲存")
    End Sub
    ''' <summary>
    ''' Attaches 穩步清倉ApplyColorChange to the change event of each of the 37 controls that Save
    ''' writes, so editing any of them recolours at once. AddHandler adds a new subscription on
    ''' every call, so calling this method twice makes the handler run twice per change.
    ''' </summary>
    Sub 穩步清倉初始委派()
        AddHandler 穩步清倉總開關CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉重啟總開關狀態ComboBox.SelectedValueChanged, AddressOf 穩步清倉ApplyColorChange

        AddHandler 穩步清倉價位ComboBox.SelectedValueChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉口數NumericUpDown.ValueChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉秒數NumericUpDown.ValueChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉不處理CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉不處理點NumericUpDown.ValueChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉點數均低CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉點數均低點NumericUpDown.ValueChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉定時啟動1CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉定時啟動2CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉定時啟動3CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        ' The DateTimePicker events also fire while Load assigns a different saved time, so
        ' recolouring runs during a load as well as on user edits.
        AddHandler 穩步清倉預約時間1DateTimePicker.ValueChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉預約時間2DateTimePicker.ValueChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉預約時間3DateTimePicker.ValueChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉獲利率停止CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉獲利率高於NumericUpDown.ValueChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉獲利率低於NumericUpDown.ValueChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉獲利率持續秒NumericUpDown.ValueChanged, AddressOf 穩步清倉ApplyColorChange

        ' The twelve 完畢啟動 checkboxes are the same ones the Apply button may uncheck. Unchecking
        ' one there fires this handler before the second Save stores the change.
        AddHandler 穩步清倉完畢啟動CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉完畢啟動CP比值平衡法CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉完畢啟動Call總點數管控CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉完畢啟動Put總點數管控CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉完畢啟動保證金回收1CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉完畢啟動保證金回收2CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉完畢啟動雙賣建倉CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉完畢啟動指定清倉1CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉完畢啟動指定清倉2CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉完畢啟動指定清倉3CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉完畢啟動閃電清倉CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉完畢啟動雙買建倉CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange

        ' These six controls are the last six fields in the file, tokens 31 to 36. A new saved
        ' control needs a handler here as well as a field in Save and an index in Load.
        AddHandler 穩步清倉時間價值大於值NumericUpDown.ValueChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉時間價值小於值NumericUpDown.ValueChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉時間價值大於秒NumericUpDown.ValueChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉時間價值小於秒NumericUpDown.ValueChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉時間價值大於CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange
        AddHandler 穩步清倉時間價值小於CheckBox.CheckedChanged, AddressOf 穩步清倉ApplyColorChange

    End Sub
End Class
