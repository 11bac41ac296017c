' Saves, restores and validates the CP比值平衡法 settings panel of Form1. Save checks the five
' lower/upper range pairs, copies every control into the form field of the same stem, and joins
' the values into one comma string. It writes that string to conf\CPPointRatioSetup.txt and, when
' asked, to a named file under conf\para. Load reads either file back by position into the
' controls and then calls Save so the fields and the working file match the controls. Because Load
' reads by index, any value added, removed or moved in Save needs the same change in Load, or
' older files load into the wrong controls.
Imports System.IO
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.DataVisualization.Charting
Imports Telegram.Bot
Imports Telegram.Bot.Types
Imports Telegram.Bot.Requests
Imports Google.Apis.Sheets.v4
Imports Google.Apis.Sheets.v4.Data
Imports HtmlAgilityPack
Imports System.Net.Http
Imports Google.Apis.Auth.OAuth2

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Called with an empty name and save=False by Load and the Apply button, which refreshes only
    ''' the working file. The named copy is written only when save is True. The string has 48
    ''' values, each followed by a comma, so it ends with a trailing comma.
    ''' </summary>
    Public Sub CP比值平衡法參數Save(myname As String, Optional save As Boolean = False)
        ' Each range check shows a message and leaves before anything is written. When a pair is
        ' inverted, neither the fields nor either file changes, so the previously saved values
        ' stay on disk.
        If CP比值平衡法不介於1下限NumericUpDown.Value > CP比值平衡法不介於1上限NumericUpDown.Value Then MsgBox("CP比值平衡法:項目1的上下限設定錯誤") : Exit Sub
        If CP比值平衡法不介於2下限NumericUpDown.Value > CP比值平衡法不介於2上限NumericUpDown.Value Then MsgBox("CP比值平衡法:項目2的上下限設定錯誤") : Exit Sub
        If CP比值平衡法不介於3下限NumericUpDown.Value > CP比值平衡法不介於3上限NumericUpDown.Value Then MsgBox("CP比值平衡法:項目3的上下限設定錯誤") : Exit Sub

        If CP比值平衡法智能下限NumericUpDown.Value > CP比值平衡法智能上限NumericUpDown.Value Then MsgBox("CP比值平衡法:智能移檔範圍設定錯誤") : Exit Sub
        If CP比值平衡法AI智能下限NumericUpDown.Value > CP比值平衡法AI智能上限NumericUpDown.Value Then MsgBox("CP比值平衡法:AI智能執行範圍設定錯誤") : Exit Sub

        writeLog("CP比值平衡法參數Save  myname=" & myname & "  save=" & save, 0)

        Dim str1 As String = ""

        ' Booleans are concatenated as "True"/"False", the same text that Load converts back when
        ' it assigns Checked from a string.
        CP比值平衡法總開關 = CP比值平衡法總開關CheckBox.Checked : str1 &= CP比值平衡法總開關 & ","

        CP比值平衡法不介於1下限 = CP比值平衡法不介於1下限NumericUpDown.Value : str1 &= CP比值平衡法不介於1下限 & ","
        CP比值平衡法不介於1上限 = CP比值平衡法不介於1上限NumericUpDown.Value : str1 &= CP比值平衡法不介於1上限 & ","
        CP比值平衡法不介於1檔位a = CP比值平衡法不介於1檔位aComboBox.Text : str1 &= CP比值平衡法不介於1檔位a & ","
        ' Convert.ToInt32 on a Decimal rounds to the nearest integer, with halves going to the
        ' even neighbour, so a control showing 2.5 would be stored as 2. The range bounds on the
        ' 下限/上限 lines, by contrast, keep the control's Decimal value.
        CP比值平衡法不介於1口數a = Convert.ToInt32(CP比值平衡法不介於1口數aNumericUpDown.Value) : str1 &= CP比值平衡法不介於1口數a & ","
        CP比值平衡法不介於1檔位b = CP比值平衡法不介於1檔位bComboBox.Text : str1 &= CP比值平衡法不介於1檔位b & ","
        CP比值平衡法不介於1價位a = CP比值平衡法不介於1價位aComboBox.Text : str1 &= CP比值平衡法不介於1價位a & ","
        CP比值平衡法不介於1價位b = CP比值平衡法不介於1價位bComboBox.Text : str1 &= CP比值平衡法不介於1價位b & ","
        CP比值平衡法不介於1口數b = Convert.ToInt32(CP比值平衡法不介於1口數bNumericUpDown.Value) : str1 &= CP比值平衡法不介於1口數b & ","
        CP比值平衡法不介於1優先平價內 = CP比值平衡法不介於1優先平價內CheckBox.Checked : str1 &= CP比值平衡法不介於1優先平價內 & ","

        CP比值平衡法不介於2下限 = CP比值平衡法不介於2下限NumericUpDown.Value : str1 &= CP比值平衡法不介於2下限 & ","
        CP比值平衡法不介於2上限 = CP比值平衡法不介於2上限NumericUpDown.Value : str1 &= CP比值平衡法不介於2上限 & ","
        CP比值平衡法不介於2檔位a = CP比值平衡法不介於2檔位aComboBox.Text : str1 &= CP比值平衡法不介於2檔位a & ","
        CP比值平衡法不介於2口數a = Convert.ToInt32(CP比值平衡法不介於2口數aNumericUpDown.Value) : str1 &= CP比值平衡法不介於2口數a & ","
        CP比值平衡法不介於2檔位b = CP比值平衡法不介於2檔位bComboBox.Text : str1 &= CP比值平衡法不介於2檔位b & ","
        CP比值平衡法不介於2價位a = CP比值平衡法不介於2價位aComboBox.Text : str1 &= CP比值平衡法不介於2價位a & ","
        CP比值平衡法不介於2價位b = CP比值平衡法不介於2價位bComboBox.Text : str1 &= CP比值平衡法不介於2價位b & ","
        CP比值平衡法不介於2口數b = Convert.ToInt32(CP比值平衡法不介於2口數bNumericUpDown.Value) : str1 &= CP比值平衡法不介於2口數b & ","
        CP比值平衡法不介於2優先平價內 = CP比值平衡法不介於2優先平價內CheckBox.Checked : str1 &= CP比值平衡法不介於2優先平價內 & ","

        CP比值平衡法不介於3下限 = CP比值平衡法不介於3下限NumericUpDown.Value : str1 &= CP比值平衡法不介於3下限 & ","
        CP比值平衡法不介於3上限 = CP比值平衡法不介於3上限NumericUpDown.Value : str1 &= CP比值平衡法不介於3上限 & ","
        CP比值平衡法不介於3檔位a = CP比值平衡法不介於3檔位aComboBox.Text : str1 &= CP比值平衡法不介於3檔位a & ","
        CP比值平衡法不介於3口數a = Convert.ToInt32(CP比值平衡法不介於3口數aNumericUpDown.Value) : str1 &= CP比值平衡法不介於3口數a & ","
        CP比值平衡法不介於3檔位b = CP比值平衡法不介於3檔位bComboBox.Text : str1 &= CP比值平衡法不介於3檔位b & ","
        CP比值平衡法不介於3價位a = CP比值平衡法不介於3價位aComboBox.Text : str1 &= CP比值平衡法不介於3價位a & ","
        CP比值平衡法不介於3價位b = CP比值平衡法不介於3價位bComboBox.Text : str1 &= CP比值平衡法不介於3價位b & ","
        CP比值平衡法不介於3口數b = Convert.ToInt32(CP比值平衡法不介於3口數bNumericUpDown.Value) : str1 &= CP比值平衡法不介於3口數b & ","
        CP比值平衡法不介於3優先平價內 = CP比值平衡法不介於3優先平價內CheckBox.Checked : str1 &= CP比值平衡法不介於3優先平價內 & ","

        CP比值平衡法日盤刪單秒數 = Convert.ToInt32(CP比值平衡法日盤刪單秒數NumericUpDown.Value) : str1 &= CP比值平衡法日盤刪單秒數 & ","
        CP比值平衡法日盤刪單 = CP比值平衡法日盤刪單CheckBox.Checked : str1 &= CP比值平衡法日盤刪單 & ","
        CP比值平衡法下單間距秒數 = Convert.ToInt32(CP比值平衡法下單間距秒數NumericUpDown.Value) : str1 &= CP比值平衡法下單間距秒數 & ","
        CP比值平衡法不下總量低於 = Convert.ToInt32(CP比值平衡法不下總量低於NumericUpDown.Value) : str1 &= CP比值平衡法不下總量低於 & ","
        CP比值平衡法新賣點數小 = Convert.ToInt32(CP比值平衡法新賣點數小NumericUpDown.Value) : str1 &= CP比值平衡法新賣點數小 & ","

        ' The four mode radio buttons are each stored as their own True/False value, not as a
        ' single selected index. Load restores them one at a time, in the same order.
        CP比值平衡法智能移檔 = CP比值平衡法智能移檔RadioButton.Checked : str1 &= CP比值平衡法智能移檔 & ","
        CP比值平衡法智能下限 = Convert.ToInt32(CP比值平衡法智能下限NumericUpDown.Value) : str1 &= CP比值平衡法智能下限 & ","
        CP比值平衡法智能上限 = Convert.ToInt32(CP比值平衡法智能上限NumericUpDown.Value) : str1 &= CP比值平衡法智能上限 & ","
        CP比值平衡法智能口數 = Convert.ToInt32(CP比值平衡法智能口數NumericUpDown.Value) : str1 &= CP比值平衡法智能口數 & ","

        CP比值平衡法保證金不足錢 = Convert.ToInt32(CP比值平衡法保證金不足錢NumericUpDown.Value) : str1 &= CP比值平衡法保證金不足錢 & ","

        CP比值平衡法三階段 = CP比值平衡法三階段RadioButton.Checked : str1 &= CP比值平衡法三階段 & ","
        CP比值平衡法全階段 = CP比值平衡法全階段RadioButton.Checked : str1 &= CP比值平衡法全階段 & ","
        CP比值平衡法AI智能 = CP比值平衡法AI智能RadioButton.Checked : str1 &= CP比值平衡法AI智能 & ","
        CP比值平衡法AI智能下限 = CP比值平衡法AI智能下限NumericUpDown.Value : str1 &= CP比值平衡法AI智能下限 & ","
        CP比值平衡法AI智能上限 = CP比值平衡法AI智能上限NumericUpDown.Value : str1 &= CP比值平衡法AI智能上限 & ","

        CP比值平衡法保證金不足錢RB = CP比值平衡法保證金不足錢RadioButton.Checked : str1 &= CP比值平衡法保證金不足錢RB & ","
        CP比值平衡法保證金不足趴RB = CP比值平衡法保證金不足趴RadioButton.Checked : str1 &= CP比值平衡法保證金不足趴RB & ","
        CP比值平衡法保證金不足趴 = Convert.ToInt32(CP比值平衡法保證金不足趴NumericUpDown.Value) : str1 &= CP比值平衡法保證金不足趴 & ","
        CP比值平衡法買賣權皆負保證金不足停止 = CP比值平衡法買賣權皆負買進取代停止下單CheckBox.Checked : str1 &= CP比值平衡法買賣權皆負保證金不足停止 & ","
        CP比值平衡法口數失衡 = CP比值平衡法口數失衡CheckBox.Checked : str1 &= CP比值平衡法口數失衡 & ","

        writeLog("CP比值平衡法參數Save data=" & str1, 0)
        ' The working file is overwritten on every call and is the file that Load reads when ori
        ' is True.
        File.WriteAllText(mydocpath & "\conf\CPPointRatioSetup.txt", str1, System.Text.Encoding.UTF8)

        ' The named parameter set is written only when the caller explicitly asks for a persistent
        ' copy. In this file, Load and Apply both pass False.
        If save = True Then
            File.WriteAllText(mydocpath & "\conf\para\" & myname & ".txt", str1, System.Text.Encoding.UTF8)
            MsgBox("CP比值平衡法參數Save  " & myname)
        End If

        ' Re-runs the colour update after the fields change. It passes Nothing as the sender, like
        ' the event wiring in 初始委派 but without a real control.
        CP比值平衡法ApplyColorChange(Nothing, EventArgs.Empty)
        TabControl2.Invalidate()
    End Sub

    ''' <summary>
    ''' With ori=True, the working file is read and myname is ignored apart from the "_" check
    ''' below. Otherwise the file is conf\para\&lt;myname&gt;.txt, and the load is logged. If the
    ''' file does not exist, nothing is assigned, and Save simply writes out the controls' current
    ''' values.
    ''' </summary>
    Public Sub CP比值平衡法參數Load(myname As String, Optional ori As Boolean = False)
        Dim filepath As String = mydocpath & "\conf\para\" & myname & ".txt"
        If ori = True Then
            filepath = mydocpath & "\conf\CPPointRatioSetup.txt"
        Else
            writeLog("CP比值平衡法參數Load  myname=" & myname, 0)
        End If

        If File.Exists(filepath) = True Then
            Dim delim() As Char = {CChar(",")}
            ' Splitting a file written by Save gives 49 pieces, the last one empty because of the
            ' trailing comma. Only indices 0 to 47 are read.
            Dim str() As String = File.ReadAllText(filepath, System.Text.Encoding.UTF8).Split(delim)
            Try
                ' Assigning strings to Checked and Value relies on implicit conversion. Text that
                ' is not a Boolean or number, a value outside a NumericUpDown's Minimum/Maximum,
                ' or a file with fewer than 48 fields throws and lands in the Catch.
                CP比值平衡法總開關CheckBox.Checked = str(0)

                CP比值平衡法不介於1下限NumericUpDown.Value = str(1)
                CP比值平衡法不介於1上限NumericUpDown.Value = str(2)
                CP比值平衡法不介於1檔位aComboBox.Text = str(3)
                CP比值平衡法不介於1口數aNumericUpDown.Value = str(4)
                CP比值平衡法不介於1檔位bComboBox.Text = str(5)
                CP比值平衡法不介於1價位aComboBox.Text = str(6)
                CP比值平衡法不介於1價位bComboBox.Text = str(7)
                CP比值平衡法不介於1口數bNumericUpDown.Value = str(8)
                CP比值平衡法不介於1優先平價內CheckBox.Checked = str(9)

                CP比值平衡法不介於2下限NumericUpDown.Value = str(10)
                CP比值平衡法不介於2上限NumericUpDown.Value = str(11)
                CP比值平衡法不介於2檔位aComboBox.Text = str(12)
                CP比值平衡法不介於2口數aNumericUpDown.Value = str(13)
                CP比值平衡法不介於2檔位bComboBox.Text = str(14)
                CP比值平衡法不介於2價位aComboBox.Text = str(15)
                CP比值平衡法不介於2價位bComboBox.Text = str(16)
                CP比值平衡法不介於2口數bNumericUpDown.Value = str(17)
                CP比值平衡法不介於2優先平價內CheckBox.Checked = str(18)

                CP比值平衡法不介於3下限NumericUpDown.Value = str(19)
                CP比值平衡法不介於3上限NumericUpDown.Value = str(20)
                CP比值平衡法不介於3檔位aComboBox.Text = str(21)
                CP比值平衡法不介於3口數aNumericUpDown.Value = str(22)
                CP比值平衡法不介於3檔位bComboBox.Text = str(23)
                CP比值平衡法不介於3價位aComboBox.Text = str(24)
                CP比值平衡法不介於3價位bComboBox.Text = str(25)
                CP比值平衡法不介於3口數bNumericUpDown.Value = str(26)
                CP比值平衡法不介於3優先平價內CheckBox.Checked = str(27)

                CP比值平衡法日盤刪單秒數NumericUpDown.Value = str(28)
                CP比值平衡法日盤刪單CheckBox.Checked = str(29)
                CP比值平衡法下單間距秒數NumericUpDown.Value = str(30)
                CP比值平衡法不下總量低於NumericUpDown.Value = str(31)
                CP比值平衡法新賣點數小NumericUpDown.Value = str(32)

                CP比值平衡法智能移檔RadioButton.Checked = str(33)
                CP比值平衡法智能下限NumericUpDown.Value = str(34)
                CP比值平衡法智能上限NumericUpDown.Value = str(35)
                CP比值平衡法智能口數NumericUpDown.Value = str(36)

                CP比值平衡法保證金不足錢NumericUpDown.Value = str(37)

                CP比值平衡法三階段RadioButton.Checked = str(38)
                CP比值平衡法全階段RadioButton.Checked = str(39)
                CP比值平衡法AI智能RadioButton.Checked = str(40)
                CP比值平衡法AI智能下限NumericUpDown.Value = str(41)
                CP比值平衡法AI智能上限NumericUpDown.Value = str(42)

                CP比值平衡法保證金不足錢RadioButton.Checked = str(43)
                CP比值平衡法保證金不足趴RadioButton.Checked = str(44)
                CP比值平衡法保證金不足趴NumericUpDown.Value = str(45)
                CP比值平衡法買賣權皆負買進取代停止下單CheckBox.Checked = str(46)
                CP比值平衡法口數失衡CheckBox.Checked = str(47)
            Catch ex As Exception
                ' A file that fails to parse is deleted, so the next start does not fail on it
                ' again. The flag tells other code to close the program. Exit Sub skips the final
                ' Save, so the working file is not rewritten from half-loaded controls.
                File.Delete(filepath)
                MsgBox("CP比值平衡法參數讀檔失敗，將關閉程式")
                參數讀檔失敗要關程式 = True : Exit Sub
            End Try

            ' Loading a named set always leaves the master switch off, so choosing a saved set
            ' never turns the strategy on by itself. Restoring the working file keeps the switch
            ' as it was saved.
            If ori = False Then
                CP比值平衡法總開關CheckBox.Checked = False
            End If
            TabControl2.Invalidate()

            ' When the name contains an underscore, the part after the first underscore is shown
            ' in the save dialog's combo box. For example, "x_y" puts "y" there, and "x_y_z" also
            ' puts "y".
            If InStr(myname, "_") > 0 Then
                Dim myarray() As String = Split(myname, "_")
                存參數Form.ComboBox1.Text = myarray(1)
            End If
        End If

        ' Copies the loaded control values into the fields and the working file. This runs after
        ' the master switch is forced off, so that state is what gets persisted. If a loaded range
        ' pair is inverted, Save shows its message and nothing is updated.
        CP比值平衡法參數Save("", False)
        CP比值平衡法ApplyColorChange(Nothing, EventArgs.Empty)


    End Sub


    ''' <summary>
    ''' Writing the strategy name into Label1 tells the shared save dialog which settings group it
    ''' is saving. ShowDialog blocks until the dialog closes.
    ''' </summary>
    Private Sub CP比值平衡法SaveButton_Click(sender As Object, e As EventArgs) Handles CP比值平衡法SaveButton.Click
        存參數Form.Label1.Text = "CP比值平衡法"
        存參數Form.ShowDialog()
    End Sub
    ''' <summary>
    ''' Works the same way as the save button, but with the shared load dialog.
    ''' </summary>
    Private Sub CP比值平衡法LoadButton_Click(sender As Object, e As EventArgs) Handles CP比值平衡法LoadButton.Click
        取參數Form.Label1.Text = "CP比值平衡法"
        取參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Applies the same five conditions that Save checks, but without messages, so a caller can
    ''' tell whether Save actually stored the values.
    ''' </summary>
    Private Function CP比值平衡法範圍正確() As Boolean
        Return CP比值平衡法不介於1下限NumericUpDown.Value <= CP比值平衡法不介於1上限NumericUpDown.Value AndAlso
            CP比值平衡法不介於2下限NumericUpDown.Value <= CP比值平衡法不介於2上限NumericUpDown.Value AndAlso
            CP比值平衡法不介於3下限NumericUpDown.Value <= CP比值平衡法不介於3上限NumericUpDown.Value AndAlso
            CP比值平衡法智能下限NumericUpDown.Value <= CP比值平衡法智能上限NumericUpDown.Value AndAlso
            CP比值平衡法AI智能下限NumericUpDown.Value <= CP比值平衡法AI智能上限NumericUpDown.Value
    End Function

    Private Sub CP比值平衡法ApplyButton_Click(sender As Object, e As EventArgs) Handles CP比值平衡法ApplyButton.Click
        ' Save runs first and reports any inverted range itself. The check below then stops the
        ' "saved" message and the margin reminders from appearing when nothing was written.
        CP比值平衡法參數Save("", False)
        If Not CP比值平衡法範圍正確() Then Exit Sub
        MsgBox("CP比值平衡法_參數已儲存")

        ' The margin reminders only warn; the values are already saved. In money mode, the
        ' threshold is 30% of total equity, taken from the virtual or the real account depending
        ' on 虛擬checkbox. With equity of 1,000,000, any setting below CInt(300000) = 300000
        ' triggers the warning.
        If CP比值平衡法保證金不足錢RadioButton.Checked Then
            Dim check As Double = IIf(虛擬checkbox = False, 實際帳務.權益總值, 虛擬帳務.權益總值)
            If CP比值平衡法保證金不足錢NumericUpDown.Value < CInt(check * 0.3) Then
                MsgBox("友情提醒：保證金過低，可能導致賣方下單失敗，影響交易。")
            End If
        ElseIf CP比值平衡法保證金不足趴RadioButton.Checked Then
            ' In percentage mode, the fixed cutoff is 30, the same proportion as the money-mode
            ' threshold.
            If CP比值平衡法保證金不足趴NumericUpDown.Value < 30 Then
                MsgBox("友情提醒：保證金過低，可能導致賣方下單失敗，影響交易。")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Routes every change event of the panel's controls to ApplyColorChange, so the colours follow
    ''' edits immediately. AddHandler adds another subscription each time it runs, so calling this
    ''' more than once would make each change fire the handler that many times.
    ''' </summary>
    Public Sub CP比值平衡法初始委派()
        AddHandler CP比值平衡法總開關CheckBox.CheckedChanged, AddressOf CP比值平衡法ApplyColorChange

        AddHandler CP比值平衡法不介於1下限NumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於1上限NumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        ' Combo boxes use SelectedValueChanged, while numeric boxes use ValueChanged and check and
        ' radio boxes use CheckedChanged.
        AddHandler CP比值平衡法不介於1檔位aComboBox.SelectedValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於1口數aNumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於1檔位bComboBox.SelectedValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於1價位aComboBox.SelectedValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於1價位bComboBox.SelectedValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於1口數bNumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於1優先平價內CheckBox.CheckedChanged, AddressOf CP比值平衡法ApplyColorChange

        AddHandler CP比值平衡法不介於2下限NumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於2上限NumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於2檔位aComboBox.SelectedValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於2口數aNumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於2檔位bComboBox.SelectedValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於2價位aComboBox.SelectedValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於2價位bComboBox.SelectedValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於2口數bNumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於2優先平價內CheckBox.CheckedChanged, AddressOf CP比值平衡法ApplyColorChange

        AddHandler CP比值平衡法不介於3下限NumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於3上限NumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於3檔位aComboBox.SelectedValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於3口數aNumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於3檔位bComboBox.SelectedValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於3價位aComboBox.SelectedValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於3價位bComboBox.SelectedValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於3口數bNumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不介於3優先平價內CheckBox.CheckedChanged, AddressOf CP比值平衡法ApplyColorChange

        AddHandler CP比值平衡法日盤刪單秒數NumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法日盤刪單CheckBox.CheckedChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法下單間距秒數NumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法不下總量低於NumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法新賣點數小NumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法智能移檔RadioButton.CheckedChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法智能下限NumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法智能上限NumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法智能口數NumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法保證金不足錢NumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法三階段RadioButton.CheckedChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法全階段RadioButton.CheckedChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法AI智能RadioButton.CheckedChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法AI智能下限NumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法AI智能上限NumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange

        ' The money/percentage radio buttons, the percentage box and the two last checkboxes are
        ' also wired, so every control that Save stores triggers a colour update.
        AddHandler CP比值平衡法保證金不足錢RadioButton.CheckedChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法保證金不足趴RadioButton.CheckedChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法保證金不足趴NumericUpDown.ValueChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法買賣權皆負買進取代停止下單CheckBox.CheckedChanged, AddressOf CP比值平衡法ApplyColorChange
        AddHandler CP比值平衡法口數失衡CheckBox.CheckedChanged, AddressOf CP比值平衡法ApplyColorChange

    End Sub

End Class
