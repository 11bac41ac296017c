' Runs a 20-row automatic options ordering panel on the main form. Each row's option type, strike
' level, side, price, lots, interval, repeat count and margin are copied from the controls into
' the 花式下單2 state and saved as one comma-separated line, which can be reloaded or stored as a
' named preset. A timer tick first cancels at most one aged order that this panel tagged, then
' sends an order for each row marked running once its interval has passed. When every row is idle
' again, the tick switches the panel off and saves. 花式下單2初始委派 must run before any other method
' here, because it builds the per-row control arrays they all index.
Option Explicit On

Imports System.IO
Imports Telegram.Bot
Imports Telegram.Bot.Types
Imports Telegram.Bot.Types.ReplyMarkups
Imports Telegram.Bot.Types.InlineKeyboardButtons
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports HtmlAgilityPack
Imports System.Text
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Sheets.v4
Imports Google.Apis.Sheets.v4.Data
Imports Google.Apis.Util.Store
Imports System.Management
Imports FileClassLibrary
Imports TradeCom

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "花式下單2"
    ''' <summary>
    ''' Copies the controls into the 花式下單2 state and builds the text to persist. Because the state
    ''' then equals the controls, the later colour check resets the Apply button. myname is used
    ''' only when save is True.
    ''' </summary>
    Sub 花式下單2參數Save(myname As String, Optional save As Boolean = False)
        writeLog("花式下單2參數Save  myname=" & myname & "  save=" & save)
        Dim mypara As String = ""
        花式下單2.總開關 = 花式下單2總開關CheckBox.Checked
        mypara &= 花式下單2.總開關 & ","
        花式下單2.刪單秒數 = 花式下單2刪單秒數NumericUpDown.Value
        mypara &= 花式下單2.刪單秒數 & ","
        ' Each row adds eight fields in a fixed order, after the two header fields. With the
        ' trailing comma the text splits into 163 pieces, and the last piece is empty. 花式下單2參數Load
        ' reads the rows by this same order, so both methods must change together.
        For i As Integer = 0 To 19
            花式下單2.買賣權(i) = 花式下單2.買賣權CBList(i).Text
            mypara &= 花式下單2.買賣權(i) & ","
            花式下單2.檔位(i) = 花式下單2.檔位CBList(i).Text
            mypara &= 花式下單2.檔位(i) & ","
            花式下單2.買賣(i) = 花式下單2.買賣CBList(i).Text
            mypara &= 花式下單2.買賣(i) & ","
            花式下單2.價位(i) = 花式下單2.價位CBList(i).Text
            mypara &= 花式下單2.價位(i) & ","
            花式下單2.口數(i) = 花式下單2.口數NumUpDownList(i).Value
            mypara &= 花式下單2.口數(i) & ","
            花式下單2.間隔秒(i) = 花式下單2.間隔秒NumUpDownList(i).Text
            mypara &= 花式下單2.間隔秒(i) & ","
            花式下單2.下單次數(i) = 花式下單2.下單次數NumUpDownList(i).Text
            mypara &= 花式下單2.下單次數(i) & ","
            花式下單2.保證金(i) = 花式下單2.保證金NumUpDownList(i).Text
            mypara &= 花式下單2.保證金(i) & ","
        Next
        writeLog("花式下單2參數Save data=" & mypara)
        ' The working setup file is written on every call, including the empty-name calls from
        ' Apply, Load and the timer. The working setup therefore always matches the controls after
        ' any of these calls.
        File.WriteAllText(mydocpath & "\conf\FlowerOrder2Setup.txt", mypara, Encoding.UTF8)
        ' A named preset is written only on request, to conf\para\<name>.txt, and the user is told
        ' by a message box.
        If save Then
            File.WriteAllText(mydocpath & "\conf\para\" & myname & ".txt", mypara, Encoding.UTF8)
            MsgBox("花式下單2參數Save  " & myname)
        End If
        花式下單2ApplyColorChange(Nothing, EventArgs.Empty)
        TabControl2.Invalidate()
    End Sub
    ''' <summary>
    ''' Fills the controls from a named preset, or from the working setup file when ori is True. It
    ''' then calls the save method, so the loaded values become the active state and the working
    ''' file. If the file is missing, the current controls are saved unchanged.
    ''' </summary>
    Sub 花式下單2參數Load(myname As String, Optional ori As Boolean = False)
        Dim filename As String = mydocpath & "\conf\para\" & myname & ".txt"
        If ori = True Then filename = mydocpath & "\conf\FlowerOrder2Setup.txt"
        If ori = False Then writeLog("花式下單2參數Load  myname=" & myname)

        If IO.File.Exists(filename) Then
            ' Field 0, the master switch, is never restored. Field 1 is the delete delay, and row
            ' i begins at field 2 + i*8.
            Dim mypara() As String = File.ReadAllText(filename, Encoding.UTF8).Split(",")
            Try
                花式下單2總開關CheckBox.Checked = False
                花式下單2刪單秒數NumericUpDown.Value = mypara(1)
                ' For example, row i=2 reads option type from field 18, strike level 19, side 20,
                ' price 21, lots 22, interval 23, repeat count 24 and margin 25.
                For i As Integer = 0 To 19
                    花式下單2.買賣權CBList(i).Text = mypara(2 + i * 8)
                    花式下單2.檔位CBList(i).Text = mypara(3 + i * 8)
                    花式下單2.買賣CBList(i).Text = mypara(4 + i * 8)
                    花式下單2.價位CBList(i).Text = mypara(5 + i * 8)
                    花式下單2.口數NumUpDownList(i).Value = mypara(6 + i * 8)
                    花式下單2.間隔秒NumUpDownList(i).Text = mypara(7 + i * 8)
                    花式下單2.下單次數NumUpDownList(i).Text = mypara(8 + i * 8)
                    花式下單2.保證金NumUpDownList(i).Text = mypara(9 + i * 8)
                Next
            Catch ex As Exception
                ' A short or unreadable file raises an exception. The file is then deleted and a
                ' flag tells the caller to close the program. Exit Sub skips the re-save, so the
                ' partly filled controls are not written anywhere.
                File.Delete(filename)
                MsgBox("花式下單2參數讀檔失敗，將關閉程式")
                參數讀檔失敗要關程式 = True
                Exit Sub
            End Try
            ' The master switch stays off after loading a preset, so a loaded setup never starts
            ' ordering on its own.
            If ori = False Then 花式下單2總開關CheckBox.Checked = False
            TabControl2.Invalidate()
            ' For a name such as "abc_xyz", the text after the first underscore ("xyz") is put
            ' back into the save dialog's combo box.
            If InStr(myname, "_") > 0 Then
                Dim temparr() As String = Split(myname, "_")
                存參數Form.ComboBox1.Text = temparr(1)
            End If
        End If
        花式下單2參數Save("", False)
        花式下單2ApplyColorChange(Nothing, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' The label tells the shared save dialog which panel the preset belongs to.
    ''' </summary>
    Private Sub 花式下單2SaveButton_Click(sender As Object, e As EventArgs) Handles 花式下單2SaveButton.Click
        存參數Form.Label1.Text = "花式下單2"
        存參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' The label tells the shared load dialog which panel the preset belongs to.
    ''' </summary>
    Private Sub 花式下單2LoadButton_Click(sender As Object, e As EventArgs) Handles 花式下單2LoadButton.Click
        取參數Form.Label1.Text = "花式下單2"
        取參數Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' The Apply button syncs the state with the controls, so the timer uses the new values from
    ''' its next tick.
    ''' </summary>
    Private Sub 花式下單2ApplyButton_Click(sender As Object, e As EventArgs) Handles 花式下單2ApplyButton.Click
        花式下單2參數Save("", False)
        MsgBox("花式下單2_參數已儲存")
    End Sub

    ''' <summary>
    ''' Links the numbered designer controls into indexable arrays and sets row defaults. After that
    ''' it wires change tracking.
    ''' </summary>
    Sub 花式下單2初始委派()
        ' A far-past order time makes the first interval check of every row pass, so a newly
        ' started row orders on its first tick.
        For i As Integer = 0 To 19
            花式下單2.委託時間(i) = CDate("1911/01/01 08:45:00")
        Next
        花式下單2.狀態ButtonList = {
            花式下單2狀態1Button,
            花式下單2狀態2Button,
            花式下單2狀態3Button,
            花式下單2狀態4Button,
            花式下單2狀態5Button,
            花式下單2狀態6Button,
            花式下單2狀態7Button,
            花式下單2狀態8Button,
            花式下單2狀態9Button,
            花式下單2狀態10Button,
            花式下單2狀態11Button,
            花式下單2狀態12Button,
            花式下單2狀態13Button,
            花式下單2狀態14Button,
            花式下單2狀態15Button,
            花式下單2狀態16Button,
            花式下單2狀態17Button,
            花式下單2狀態18Button,
            花式下單2狀態19Button,
            花式下單2狀態20Button
            }
        花式下單2.買賣權CBList = {
            花式下單2買賣權1ComboBox,
            花式下單2買賣權2ComboBox,
            花式下單2買賣權3ComboBox,
            花式下單2買賣權4ComboBox,
            花式下單2買賣權5ComboBox,
            花式下單2買賣權6ComboBox,
            花式下單2買賣權7ComboBox,
            花式下單2買賣權8ComboBox,
            花式下單2買賣權9ComboBox,
            花式下單2買賣權10ComboBox,
            花式下單2買賣權11ComboBox,
            花式下單2買賣權12ComboBox,
            花式下單2買賣權13ComboBox,
            花式下單2買賣權14ComboBox,
            花式下單2買賣權15ComboBox,
            花式下單2買賣權16ComboBox,
            花式下單2買賣權17ComboBox,
            花式下單2買賣權18ComboBox,
            花式下單2買賣權19ComboBox,
            花式下單2買賣權20ComboBox
            }
        花式下單2.檔位CBList = {
            花式下單2檔位1ComboBox,
            花式下單2檔位2ComboBox,
            花式下單2檔位3ComboBox,
            花式下單2檔位4ComboBox,
            花式下單2檔位5ComboBox,
            花式下單2檔位6ComboBox,
            花式下單2檔位7ComboBox,
            花式下單2檔位8ComboBox,
            花式下單2檔位9ComboBox,
            花式下單2檔位10ComboBox,
            花式下單2檔位11ComboBox,
            花式下單2檔位12ComboBox,
            花式下單2檔位13ComboBox,
            花式下單2檔位14ComboBox,
            花式下單2檔位15ComboBox,
            花式下單2檔位16ComboBox,
            花式下單2檔位17ComboBox,
            花式下單2檔位18ComboBox,
            花式下單2檔位19ComboBox,
            花式下單2檔位20ComboBox
        }
        花式下單2.買賣CBList = {
            花式下單2買賣1ComboBox,
            花式下單2買賣2ComboBox,
            花式下單2買賣3ComboBox,
            花式下單2買賣4ComboBox,
            花式下單2買賣5ComboBox,
            花式下單2買賣6ComboBox,
            花式下單2買賣7ComboBox,
            花式下單2買賣8ComboBox,
            花式下單2買賣9ComboBox,
            花式下單2買賣10ComboBox,
            花式下單2買賣11ComboBox,
            花式下單2買賣12ComboBox,
            花式下單2買賣13ComboBox,
            花式下單2買賣14ComboBox,
            花式下單2買賣15ComboBox,
            花式下單2買賣16ComboBox,
            花式下單2買賣17ComboBox,
            花式下單2買賣18ComboBox,
            花式下單2買賣19ComboBox,
            花式下單2買賣20ComboBox
        }
        花式下單2.價位CBList = {
            花式下單2價位1ComboBox,
            花式下單2價位2ComboBox,
            花式下單2價位3ComboBox,
            花式下單2價位4ComboBox,
            花式下單2價位5ComboBox,
            花式下單2價位6ComboBox,
            花式下單2價位7ComboBox,
            花式下單2價位8ComboBox,
            花式下單2價位9ComboBox,
            花式下單2價位10ComboBox,
            花式下單2價位11ComboBox,
            花式下單2價位12ComboBox,
            花式下單2價位13ComboBox,
            花式下單2價位14ComboBox,
            花式下單2價位15ComboBox,
            花式下單2價位16ComboBox,
            花式下單2價位17ComboBox,
            花式下單2價位18ComboBox,
            花式下單2價位19ComboBox,
            花式下單2價位20ComboBox
        }
        花式下單2.口數NumUpDownList = {
            花式下單2口數1NumericUpDown,
            花式下單2口數2NumericUpDown,
            花式下單2口數3NumericUpDown,
            花式下單2口數4NumericUpDown,
            花式下單2口數5NumericUpDown,
            花式下單2口數6NumericUpDown,
            花式下單2口數7NumericUpDown,
            花式下單2口數8NumericUpDown,
            花式下單2口數9NumericUpDown,
            花式下單2口數10NumericUpDown,
            花式下單2口數11NumericUpDown,
            花式下單2口數12NumericUpDown,
            花式下單2口數13NumericUpDown,
            花式下單2口數14NumericUpDown,
            花式下單2口數15NumericUpDown,
            花式下單2口數16NumericUpDown,
            花式下單2口數17NumericUpDown,
            花式下單2口數18NumericUpDown,
            花式下單2口數19NumericUpDown,
            花式下單2口數20NumericUpDown
        }
        花式下單2.間隔秒NumUpDownList = {
            花式下單2間隔秒1NumericUpDown,
            花式下單2間隔秒2NumericUpDown,
            花式下單2間隔秒3NumericUpDown,
            花式下單2間隔秒4NumericUpDown,
            花式下單2間隔秒5NumericUpDown,
            花式下單2間隔秒6NumericUpDown,
            花式下單2間隔秒7NumericUpDown,
            花式下單2間隔秒8NumericUpDown,
            花式下單2間隔秒9NumericUpDown,
            花式下單2間隔秒10NumericUpDown,
            花式下單2間隔秒11NumericUpDown,
            花式下單2間隔秒12NumericUpDown,
            花式下單2間隔秒13NumericUpDown,
            花式下單2間隔秒14NumericUpDown,
            花式下單2間隔秒15NumericUpDown,
            花式下單2間隔秒16NumericUpDown,
            花式下單2間隔秒17NumericUpDown,
            花式下單2間隔秒18NumericUpDown,
            花式下單2間隔秒19NumericUpDown,
            花式下單2間隔秒20NumericUpDown
        }
        花式下單2.下單次數NumUpDownList = {
            花式下單2次數1NumericUpDown,
            花式下單2次數2NumericUpDown,
            花式下單2次數3NumericUpDown,
            花式下單2次數4NumericUpDown,
            花式下單2次數5NumericUpDown,
            花式下單2次數6NumericUpDown,
            花式下單2次數7NumericUpDown,
            花式下單2次數8NumericUpDown,
            花式下單2次數9NumericUpDown,
            花式下單2次數10NumericUpDown,
            花式下單2次數11NumericUpDown,
            花式下單2次數12NumericUpDown,
            花式下單2次數13NumericUpDown,
            花式下單2次數14NumericUpDown,
            花式下單2次數15NumericUpDown,
            花式下單2次數16NumericUpDown,
            花式下單2次數17NumericUpDown,
            花式下單2次數18NumericUpDown,
            花式下單2次數19NumericUpDown,
            花式下單2次數20NumericUpDown
        }
        花式下單2.保證金NumUpDownList = {
            花式下單2保證金1NumericUpDown,
            花式下單2保證金2NumericUpDown,
            花式下單2保證金3NumericUpDown,
            花式下單2保證金4NumericUpDown,
            花式下單2保證金5NumericUpDown,
            花式下單2保證金6NumericUpDown,
            花式下單2保證金7NumericUpDown,
            花式下單2保證金8NumericUpDown,
            花式下單2保證金9NumericUpDown,
            花式下單2保證金10NumericUpDown,
            花式下單2保證金11NumericUpDown,
            花式下單2保證金12NumericUpDown,
            花式下單2保證金13NumericUpDown,
            花式下單2保證金14NumericUpDown,
            花式下單2保證金15NumericUpDown,
            花式下單2保證金16NumericUpDown,
            花式下單2保證金17NumericUpDown,
            花式下單2保證金18NumericUpDown,
            花式下單2保證金19NumericUpDown,
            花式下單2保證金20NumericUpDown
        }
        花式下單2.倒數計時NumUpDownList = {
            花式下單2倒數計時1NumericUpDown,
            花式下單2倒數計時2NumericUpDown,
            花式下單2倒數計時3NumericUpDown,
            花式下單2倒數計時4NumericUpDown,
            花式下單2倒數計時5NumericUpDown,
            花式下單2倒數計時6NumericUpDown,
            花式下單2倒數計時7NumericUpDown,
            花式下單2倒數計時8NumericUpDown,
            花式下單2倒數計時9NumericUpDown,
            花式下單2倒數計時10NumericUpDown,
            花式下單2倒數計時11NumericUpDown,
            花式下單2倒數計時12NumericUpDown,
            花式下單2倒數計時13NumericUpDown,
            花式下單2倒數計時14NumericUpDown,
            花式下單2倒數計時15NumericUpDown,
            花式下單2倒數計時16NumericUpDown,
            花式下單2倒數計時17NumericUpDown,
            花式下單2倒數計時18NumericUpDown,
            花式下單2倒數計時19NumericUpDown,
            花式下單2倒數計時20NumericUpDown
        }
        花式下單2.已跑次數NumUpDownList = {
            花式下單2已跑次數1NumericUpDown,
            花式下單2已跑次數2NumericUpDown,
            花式下單2已跑次數3NumericUpDown,
            花式下單2已跑次數4NumericUpDown,
            花式下單2已跑次數5NumericUpDown,
            花式下單2已跑次數6NumericUpDown,
            花式下單2已跑次數7NumericUpDown,
            花式下單2已跑次數8NumericUpDown,
            花式下單2已跑次數9NumericUpDown,
            花式下單2已跑次數10NumericUpDown,
            花式下單2已跑次數11NumericUpDown,
            花式下單2已跑次數12NumericUpDown,
            花式下單2已跑次數13NumericUpDown,
            花式下單2已跑次數14NumericUpDown,
            花式下單2已跑次數15NumericUpDown,
            花式下單2已跑次數16NumericUpDown,
            花式下單2已跑次數17NumericUpDown,
            花式下單2已跑次數18NumericUpDown,
            花式下單2已跑次數19NumericUpDown,
            花式下單2已跑次數20NumericUpDown
        }
        花式下單2.狀態備註TextBoxList = {
            花式下單2狀態備註1TextBox,
            花式下單2狀態備註2TextBox,
            花式下單2狀態備註3TextBox,
            花式下單2狀態備註4TextBox,
            花式下單2狀態備註5TextBox,
            花式下單2狀態備註6TextBox,
            花式下單2狀態備註7TextBox,
            花式下單2狀態備註8TextBox,
            花式下單2狀態備註9TextBox,
            花式下單2狀態備註10TextBox,
            花式下單2狀態備註11TextBox,
            花式下單2狀態備註12TextBox,
            花式下單2狀態備註13TextBox,
            花式下單2狀態備註14TextBox,
            花式下單2狀態備註15TextBox,
            花式下單2狀態備註16TextBox,
            花式下單2狀態備註17TextBox,
            花式下單2狀態備註18TextBox,
            花式下單2狀態備註19TextBox,
            花式下單2狀態備註20TextBox
        }
        ' Default row settings: even rows get option-type index 0 and odd rows index 1. Strike
        ' levels rise one index every two rows, so rows 0 and 1 get index 5 and rows 18 and 19 get
        ' index 14. That combo needs at least 15 items.
        For i As Integer = 0 To 19
            花式下單2.買賣權CBList(i).SelectedIndex = IIf(i Mod 2 = 0, 0, 1)
            花式下單2.檔位CBList(i).SelectedIndex = 5 + i \ 2
            花式下單2.買賣CBList(i).SelectedIndex = 1
            花式下單2.價位CBList(i).SelectedIndex = 3
        Next
        ' The handlers are added after the defaults are set, so setting the defaults does not run
        ' the colour check.
        AddHandler 花式下單2總開關CheckBox.CheckedChanged, AddressOf 花式下單2ApplyColorChange
        AddHandler 花式下單2刪單CheckBox.CheckedChanged, AddressOf 花式下單2ApplyColorChange
        AddHandler 花式下單2刪單秒數NumericUpDown.ValueChanged, AddressOf 花式下單2ApplyColorChange
        For i As Integer = 0 To 19
            AddHandler 花式下單2.買賣權CBList(i).TextChanged, AddressOf 花式下單2ApplyColorChange
            AddHandler 花式下單2.檔位CBList(i).TextChanged, AddressOf 花式下單2ApplyColorChange
            AddHandler 花式下單2.買賣CBList(i).TextChanged, AddressOf 花式下單2ApplyColorChange
            AddHandler 花式下單2.價位CBList(i).TextChanged, AddressOf 花式下單2ApplyColorChange
            AddHandler 花式下單2.口數NumUpDownList(i).ValueChanged, AddressOf 花式下單2ApplyColorChange
            AddHandler 花式下單2.間隔秒NumUpDownList(i).ValueChanged, AddressOf 花式下單2ApplyColorChange
            AddHandler 花式下單2.下單次數NumUpDownList(i).ValueChanged, AddressOf 花式下單2ApplyColorChange
            AddHandler 花式下單2.保證金NumUpDownList(i).ValueChanged, AddressOf 花式下單2ApplyColorChange

        Next
    End Sub

    ''' <summary>
    ''' Compares the saved state with every row control. The Apply button turns red while any value
    ''' differs, and returns to the default colour when none differ. The delete checkbox has no
    ''' saved copy; its handler only re-runs this check.
    ''' </summary>
    Sub 花式下單2ApplyColorChange(sender As Object, e As EventArgs)
        Dim myChange As Boolean = False
        If 花式下單2.總開關 <> 花式下單2總開關CheckBox.Checked Then myChange = True
        If 花式下單2.刪單秒數 <> 花式下單2刪單秒數NumericUpDown.Value Then myChange = True
        For i As Integer = 0 To 19
            If 花式下單2.買賣權(i) <> 花式下單2.買賣權CBList(i).Text Then myChange = True
            If 花式下單2.檔位(i) <> 花式下單2.檔位CBList(i).Text Then myChange = True
            If 花式下單2.買賣(i) <> 花式下單2.買賣CBList(i).Text Then myChange = True
            If 花式下單2.價位(i) <> 花式下單2.價位CBList(i).Text Then myChange = True
            If 花式下單2.口數(i) <> 花式下單2.口數NumUpDownList(i).Value Then myChange = True
            If 花式下單2.間隔秒(i) <> 花式下單2.間隔秒NumUpDownList(i).Value Then myChange = True
            If 花式下單2.下單次數(i) <> 花式下單2.下單次數NumUpDownList(i).Value Then myChange = True
            If 花式下單2.保證金(i) <> 花式下單2.保證金NumUpDownList(i).Value Then myChange = True
        Next
        If myChange Then
            花式下單2ApplyButton.ForeColor = System.Drawing.Color.Red
        Else
            花式下單2ApplyButton.ForeColor = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Each tick does three things in order: cancel at most one aged order from this panel, send
    ''' due orders for running rows, then switch the panel off once no row is active.
    ''' </summary>
    Private Sub 花式下單2Timer_Tick(sender As Object, e As EventArgs) Handles 花式下單2Timer.Tick
        If OrderStatusDataGridView.RowCount > 0 Then
            Dim canDelete As Boolean
            Dim canDelete2 As Boolean
            ' Cancelling is limited to two time windows: 08:45–13:45, and 15:00 through midnight
            ' to 05:00. Outside these windows, no orders are cancelled.
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso
               TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00") Then
                canDelete = True
                canDelete2 = False
            ElseIf TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") OrElse
                    TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00") Then
                canDelete = False
                canDelete2 = True
            Else
                canDelete = False
                canDelete2 = False
            End If

            ' The loop leaves after one cancel, so several aged orders are cancelled one per tick.
            For i As Integer = 0 To OrderStatusDataGridView.RowCount - 1 Step 1
                Dim 下單者 As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("下單者O"))
                Dim 委託書號 As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託書號O"))
                Dim 刪 As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("刪O"))
                Dim 委託時間 As DateTime = ParseLogTime(SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託時間O")))
                If 刪 = "刪" Then
                    ' Orders from this panel are tagged "花式下單2-<row>". For "花式下單2-3", temparr(1)
                    ' is "3", which selects row 3's last order time.
                    Dim temparr() As String = Split(下單者, "-")
                    If temparr(0) = "花式下單2" Then
                        If canDelete Then
                            ' Both windows cancel when either the row's last order time or the
                            ' grid's order time is older than the delete delay. For a 10-second
                            ' delay and an order at 09:00:00, the first tick at or after 09:00:10
                            ' cancels it.
                            If Now < 花式下單2.委託時間(temparr(1)).AddSeconds(花式下單2.刪單秒數) AndAlso Now < 委託時間.AddSeconds(花式下單2.刪單秒數) Then
                                Continue For
                            End If
                            Delete(委託書號, 下單者)
                            Exit For
                        ElseIf canDelete2 Then
                            If Now >= 花式下單2.委託時間(temparr(1)).AddSeconds(花式下單2.刪單秒數) OrElse Now >= 委託時間.AddSeconds(花式下單2.刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit For
                            End If
                        End If
                    End If
                End If
            Next
        End If

        ' The saved master switch is checked here, not the checkbox, so ticking the box has no
        ' effect until the state is saved.
        If 花式下單2.總開關 Then
            For i As Integer = 0 To 19
                If 花式下單2.狀態ButtonList(i).Text = "執行中" Then
                    花式下單2有執行 = True
                    ' The available margin comes from the virtual account when the virtual mode is
                    ' on, and from the real account otherwise.
                    Dim bp As Double = IIf(虛擬checkbox = False, 實際帳務.可動用金額, 虛擬帳務.可動用金額)
                    Dim mymargin As Integer = 花式下單2.保證金(i)
                    ' A margin of 0 turns the funds check off. If funds are too low, the row stays
                    ' running and only shows a note, so it is checked again next tick.
                    If mymargin = 0 OrElse bp >= mymargin Then
                        If 花式下單2.已跑次數NumUpDownList(i).Value < 花式下單2.下單次數(i) Then
                            ' The order time is reset before the order is sent, so the next order
                            ' waits a full interval from now.
                            If Now >= 花式下單2.委託時間(i).AddSeconds(花式下單2.間隔秒(i)) Then
                                花式下單2.委託時間(i) = Now
                                Dim 買賣 As String = IIf(花式下單2.買賣(i) = "BUY", "B", "S")
                                Dim 數量 As Integer = 花式下單2.口數(i)
                                Dim 買賣權 As String = IIf(花式下單2.買賣權(i) = "CALL", "C", "P")
                                ' The strike is the second comma-separated field returned for this
                                ' option type and strike level.
                                Dim 價平履約價 As Integer = Split(Find價內外OP(買賣權, 花式下單2.檔位(i)), ",")(1)
                                Dim 新舊倉 As String = "R"
                                Dim validOption As String = ""
                                If 買賣權 = "C" Then
                                    ' The symbol keeps characters 1–3 and 9–10 of the first quote
                                    ' row's code, with the strike padded to five digits in
                                    ' between. For example, 9800 becomes "09800".
                                    validOption = Mid(DataGridView1.Rows(0).Cells("代碼_C").Value.ToString(), 1, 3) & 價平履約價.ToString("D5") & Mid(DataGridView1.Rows(0).Cells("代碼_C").Value.ToString(), 9, 2)
                                ElseIf 買賣權 = "P" Then
                                    validOption = Mid(DataGridView1.Rows(0).Cells("代碼_P").Value.ToString(), 1, 3) & 價平履約價.ToString("D5") & Mid(DataGridView1.Rows(0).Cells("代碼_P").Value.ToString(), 9, 2)
                                End If
                                Dim checkedPrice As Decimal = CheckOPOrderPrice(買賣, validOption, 花式下單2.價位(i))
                                ' The tag holds the row number. The cancel pass above parses it to
                                ' find the row's last order time.
                                Order(Not SimOrderCheckBox.Checked, 買賣, 數量, 買賣權, 價平履約價, checkedPrice, 新舊倉, validOption, "花式下單2" & "-" & i.ToString)
                                花式下單2.倒數計時NumUpDownList(i).Value = 花式下單2.間隔秒(i)
                                花式下單2.已跑次數NumUpDownList(i).Value += 1
                                花式下單2.狀態備註TextBoxList(i).Text = "第 " & 花式下單2.已跑次數NumUpDownList(i).Value.ToString & " 次下單"
                            Else
                                ' The last order time is cut to whole seconds for the countdown.
                                ' With a 30-second interval and a last order at 10:00:05.7, at
                                ' 10:00:17.2 the elapsed time is 12.2 seconds, floored to 12, so
                                ' the countdown shows 18.
                                Dim temp1 As New DateTime(花式下單2.委託時間(i).Year, 花式下單2.委託時間(i).Month, 花式下單2.委託時間(i).Day, 花式下單2.委託時間(i).Hour, 花式下單2.委託時間(i).Minute, 花式下單2.委託時間(i).Second)
                                Dim temp2 As TimeSpan
                                temp2 = Date.Now - temp1
                                花式下單2.倒數計時NumUpDownList(i).Value = 花式下單2.間隔秒(i) - CInt(Math.Floor(temp2.TotalSeconds))
                            End If
                        Else
                            花式下單2.狀態備註TextBoxList(i).Text = ""
                            花式下單2.狀態ButtonList(i).Text = "閒置中"
                            花式下單2.狀態ButtonList(i).ForeColor = System.Drawing.SystemColors.ControlText
                            花式下單2.已跑次數NumUpDownList(i).Value = 0
                            花式下單2.倒數計時NumUpDownList(i).Value = 0
                        End If
                    Else
                        花式下單2.狀態備註TextBoxList(i).Text = "保證金不夠"
                    End If
                End If
            Next
        End If

        ' The switch-off happens only after some row was seen running. The check needs all 20
        ' status buttons to read idle, including rows never started.
        If 花式下單2有執行 Then
            Dim myFin As Boolean = True
            For i As Integer = 0 To 19
                If 花式下單2.狀態ButtonList(i).Text <> "閒置中" Then
                    myFin = False
                    Exit For
                End If
            Next
            If myFin Then
                花式下單2有執行 = False
                writeLog("花式下單2 全部執行完畢，關閉總開關")
                花式下單2總開關CheckBox.Checked = False '不要無限刷吃手續費
                花式下單2參數Save("", False)
                TabControl2.Invalidate()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Restores the saved visible-row count, where unreadable text gives 0 through Val, and then
    ''' builds the row arrays and defaults.
    ''' </summary>
    Sub 花式下單2畫面預設()
        Dim myptah As String = mydocpath & "\conf\FlowerOrder2ShowRowsCount.txt"
        If File.Exists(myptah) Then
            花式下單2顯示列數NumericUpDown.Value = Val(File.ReadAllText(myptah))
        End If
        花式下單2初始委派()
    End Sub

#End Region

End Class
