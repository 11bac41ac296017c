' Handles two trading strategies on Form1: 閃電清倉, whose settings, defaults, start flag and timed
' cancellations are managed here, and 加碼策略2, which sells options and stores its settings in a
' file. The Apply button of 閃電清倉 turns red while any control differs from the values held in 閃電清倉,
' so unapplied edits stay visible. 閃電清倉Timer scans the order grid and cancels at most one 閃電清倉
' order per tick once its wait has passed, and only during the day or night session. 加碼策略2sub is
' throttled by 加碼策略2.委託時間 and 秒數: it picks Call or Put, builds a strike range, and sells the
' symbol in that range with the lowest MyOI, turning the strategy off when a margin or point limit
' is hit. 加碼策略2參數Save and 加碼策略2參數Load share one comma-separated field order, and Load ends by
' calling Save, so loaded values are written back to RaiseOrder2Setup.txt.
Imports System.IO
Imports HtmlAgilityPack
Imports System.Runtime.InteropServices
Imports System.Net.Mail
Imports System.Text
Imports Telegram.Bot
Imports Telegram.Bot.Types.InlineQueryResults
Imports Telegram.Bot.Types.InputMessageContents
Imports System.Math
Imports System.Threading.Timer
Imports Google.Apis.Sheets.v4
Imports Google.Apis.Sheets.v4.Data
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Services
Imports Google.Apis.Util.Store
Imports System.Globalization.CultureInfo
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Net.Http
Imports System.Net.Http.HttpContent
Imports System.Security.Cryptography.X509Certificates
Imports System.Management


Partial Public Class Form1
   Inherits Form


   ''' <summary>
   ''' Compares every stored 閃電清倉 setting with its control and marks the Apply button red if any of
   ''' them differ, so the user sees edits that have not been applied yet. 立即啟動 is not part of the
   ''' comparison.
   ''' </summary>
   Public Sub 閃電清倉ApplyColorChange(sender As Object, e As EventArgs)
      Dim The_button_been_pressed As Boolean = False

      If 閃電清倉.總開關 <> 閃電清倉總開關CheckBox.Checked Then The_button_been_pressed = True
      If 閃電清倉.重啟總開關狀態 <> 閃電清倉重啟總開關狀態ComboBox.Text Then The_button_been_pressed = True
      If 閃電清倉.價位 <> 閃電清倉價位ComboBox.Text Then The_button_been_pressed = True
      If 閃電清倉.口數 <> 閃電清倉口數NumericUpDown.Value Then The_button_been_pressed = True
      If 閃電清倉.秒數 <> 閃電清倉秒數NumericUpDown.Value Then The_button_been_pressed = True
      If 閃電清倉.下限點數RB <> 閃電清倉下限點數RadioButton.Checked Then The_button_been_pressed = True
      If 閃電清倉.下限點數 <> 閃電清倉下限點數NumericUpDown.Value Then The_button_been_pressed = True
      If 閃電清倉.下限檔位RB <> 閃電清倉下限檔位RadioButton.Checked Then The_button_been_pressed = True
      If 閃電清倉.下限檔位 <> 閃電清倉下限檔位ComboBox.Text Then The_button_been_pressed = True
      If 閃電清倉.下限履約價RB <> 閃電清倉下限履約價RadioButton.Checked Then The_button_been_pressed = True
      If 閃電清倉.下限履約價 <> 閃電清倉下限履約價NumericUpDown.Value Then The_button_been_pressed = True
      If 閃電清倉.上限點數RB <> 閃電清倉上限點數RadioButton.Checked Then The_button_been_pressed = True
      If 閃電清倉.上限點數 <> 閃電清倉上限點數NumericUpDown.Value Then The_button_been_pressed = True
      If 閃電清倉.上限檔位RB <> 閃電清倉上限檔位RadioButton.Checked Then The_button_been_pressed = True
      If 閃電清倉.上限檔位 <> 閃電清倉上限檔位ComboBox.Text Then The_button_been_pressed = True
      If 閃電清倉.上限履約價RB <> 閃電清倉上限履約價RadioButton.Checked Then The_button_been_pressed = True
      If 閃電清倉.上限履約價 <> 閃電清倉上限履約價NumericUpDown.Value Then The_button_been_pressed = True
      If 閃電清倉.庫存BS <> 閃電清倉庫存BSComboBox.Text Then The_button_been_pressed = True
      If 閃電清倉.庫存CP <> 閃電清倉庫存CPComboBox.Text Then The_button_been_pressed = True

      If 閃電清倉.定時啟動1 <> 閃電清倉定時啟動1CheckBox.Checked Then The_button_been_pressed = True
      If 閃電清倉.定時啟動2 <> 閃電清倉定時啟動2CheckBox.Checked Then The_button_been_pressed = True
      If 閃電清倉.定時啟動3 <> 閃電清倉定時啟動3CheckBox.Checked Then The_button_been_pressed = True

      If 閃電清倉.預約時間1 <> 閃電清倉預約時間1DateTimePicker.Value Then The_button_been_pressed = True
      If 閃電清倉.預約時間2 <> 閃電清倉預約時間2DateTimePicker.Value Then The_button_been_pressed = True
      If 閃電清倉.預約時間3 <> 閃電清倉預約時間3DateTimePicker.Value Then The_button_been_pressed = True

      If 閃電清倉.完畢啟動 <> 閃電清倉完畢啟動CheckBox.Checked Then The_button_been_pressed = True
      If 閃電清倉.完畢啟動CP比值平衡法 <> 閃電清倉完畢啟動CP比值平衡法CheckBox.Checked Then The_button_been_pressed = True
      If 閃電清倉.完畢啟動Call總點數管控 <> 閃電清倉完畢啟動Call總點數管控CheckBox.Checked Then The_button_been_pressed = True
      If 閃電清倉.完畢啟動Put總點數管控 <> 閃電清倉完畢啟動Put總點數管控CheckBox.Checked Then The_button_been_pressed = True
      If 閃電清倉.完畢啟動保證金回收1 <> 閃電清倉完畢啟動保證金回收1CheckBox.Checked Then The_button_been_pressed = True
      If 閃電清倉.完畢啟動保證金回收2 <> 閃電清倉完畢啟動保證金回收2CheckBox.Checked Then The_button_been_pressed = True
      If 閃電清倉.完畢啟動雙賣建倉 <> 閃電清倉完畢啟動雙賣建倉CheckBox.Checked Then The_button_been_pressed = True
      If 閃電清倉.完畢啟動穩步清倉 <> 閃電清倉完畢啟動穩步清倉CheckBox.Checked Then The_button_been_pressed = True
      If 閃電清倉.完畢啟動指定清倉1 <> 閃電清倉完畢啟動指定清倉1CheckBox.Checked Then The_button_been_pressed = True
      If 閃電清倉.完畢啟動指定清倉2 <> 閃電清倉完畢啟動指定清倉2CheckBox.Checked Then The_button_been_pressed = True
      If 閃電清倉.完畢啟動指定清倉3 <> 閃電清倉完畢啟動指定清倉3CheckBox.Checked Then The_button_been_pressed = True
      If 閃電清倉.完畢啟動雙買建倉 <> 閃電清倉完畢啟動雙買建倉CheckBox.Checked Then The_button_been_pressed = True

      If 閃電清倉.AI智能 <> 閃電清倉AI智能CheckBox.Checked Then The_button_been_pressed = True
      If 閃電清倉.AI智能下限 <> 閃電清倉AI智能下限NumericUpDown.Value Then The_button_been_pressed = True
      If 閃電清倉.AI智能上限 <> 閃電清倉AI智能上限NumericUpDown.Value Then The_button_been_pressed = True

      ' Setting ForeColor to Nothing clears the red and gives the button its default colour again.
      If The_button_been_pressed Then
         閃電清倉ApplyButton.ForeColor = Color.Red
      Else
         閃電清倉ApplyButton.ForeColor = Nothing
      End If
   End Sub


   ''' <summary>
   ''' Cancels expired 閃電清倉 orders. Exit Sub after each Delete means one cancellation per tick, and
   ''' any others wait for the following ticks.
   ''' </summary>
   Private Sub 閃電清倉Timer_Tick(sender As Object, e As EventArgs) Handles 閃電清倉Timer.Tick


      Dim 日盤, 夜盤 As Boolean

      If OrderStatusDataGridView.RowCount > 0 Then 'Check DataGridView have or not datas.

         ' Day session runs 08:45–13:45. Night session runs from 15:00 through midnight to 05:00,
         ' so the test uses OrElse. Times between these windows count as neither session, and no
         ' order is cancelled then.
         If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") _
             AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00") Then '日盤
            日盤 = True : 夜盤 = False


         ElseIf TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") _
             OrElse TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00") Then '夜盤  早上5點前為  夜盤的一部分
            日盤 = False : 夜盤 = True
         Else                                                          '中場(都不是)
            日盤 = False : 夜盤 = False
         End If

         For i As Integer = 0 To OrderStatusDataGridView.RowCount - 1
            Dim 委託單下單者 As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("下單者O"))
            Dim 委託書號 As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託書號O"))
            Dim 是否已經刪單 As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("刪O"))
            Dim 下單時間os As Date = ParseLogTime(SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託時間O")))
            ' Only rows whose 刪O cell reads "刪" and whose placer is 閃電清倉 are considered. Orders
            ' from other strategies are left alone.
            If 是否已經刪單 = "刪" AndAlso 委託單下單者 = "閃電清倉" Then

               If 日盤 = True Then
                  ' An order is due two seconds before 秒數 runs out, measured from either the
                  ' strategy's last order time or the row's own order time. For example, with 秒數 =
                  ' 10 and an order at 09:00:00, it becomes due at 09:00:08.
                  If Now >= 閃電清倉.委託時間.AddSeconds(閃電清倉.秒數 - 2) OrElse Now >= 下單時間os.AddSeconds(閃電清倉.秒數 - 2) Then
                     Delete(委託書號, 委託單下單者)
                     Exit Sub
                  End If

               ElseIf 夜盤 = True Then
                  ' Uses the same test as the day branch. Keeping the branches separate means
                  ' neither session can fire outside its window.
                  If Now >= 閃電清倉.委託時間.AddSeconds(閃電清倉.秒數 - 2) OrElse Now >= 下單時間os.AddSeconds(閃電清倉.秒數 - 2) Then
                     Delete(委託書號, 委託單下單者)
                     Exit Sub
                  End If

               End If
            End If
         Next
      End If

   End Sub


   ''' <summary>
   ''' Sets the panel's starting selections. The date pickers get today's date with fixed times, and
   ''' the string is converted to a Date on assignment. Index 2 of the BS and CP combos is also the
   ''' value that keeps the AI checkbox enabled.
   ''' </summary>
   Public Sub 閃電清倉畫面預設()
      閃電清倉重啟總開關狀態ComboBox.SelectedIndex = 2
      閃電清倉價位ComboBox.SelectedIndex = 2
      閃電清倉下限檔位ComboBox.SelectedIndex = 0
      閃電清倉上限檔位ComboBox.SelectedIndex = 0
      閃電清倉庫存BSComboBox.SelectedIndex = 2
      閃電清倉庫存CPComboBox.SelectedIndex = 2
      閃電清倉預約時間1DateTimePicker.Value = Now.ToString("yyyy/MM/dd") & " 13:15:00"
      閃電清倉預約時間2DateTimePicker.Value = Now.ToString("yyyy/MM/dd") & " 04:30:00"
      閃電清倉預約時間3DateTimePicker.Value = Now.ToString("yyyy/MM/dd") & " 04:40:00"
      閃電清倉初始委派()
   End Sub

   Private Sub 閃電清倉立即啟動CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 閃電清倉立即啟動CheckBox.CheckedChanged
      handle閃電清倉立即啟動()
   End Sub

   ''' <summary>
   ''' Other strategies are closed only when the checkbox is ticked while the master switch is on.
   ''' The flag is then stored and written to LightningCloseStart.txt as "True" or "False".
   ''' </summary>
   Public Sub handle閃電清倉立即啟動()
      writeLog("閃電清倉立即啟動CheckBox=" & 閃電清倉立即啟動CheckBox.Checked & "  閃電清倉.總開關=" & 閃電清倉.總開關, False)
      If 閃電清倉立即啟動CheckBox.Checked AndAlso 閃電清倉.總開關 Then
         閃電清倉啟動後關閉其他策略()
      End If
      閃電清倉.立即啟動 = 閃電清倉立即啟動CheckBox.Checked
      File.WriteAllText(mydocpath & "\conf\LightningCloseStart.txt", 閃電清倉.立即啟動.ToString, System.Text.Encoding.UTF8)
   End Sub

   Private Sub 閃電清倉庫存BSComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 閃電清倉庫存BSComboBox.SelectedIndexChanged
      handle閃電清倉庫存BSand庫存CPcomboBox()
   End Sub

   Private Sub 閃電清倉庫存CPComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 閃電清倉庫存CPComboBox.SelectedIndexChanged
      handle閃電清倉庫存BSand庫存CPcomboBox()
   End Sub

   Public Sub handle閃電清倉庫存BSand庫存CPcomboBox()
      ' The AI option stays available only while at least one of the BS or CP combos is at index
      ' 2. Once both are set to anything else, it is unchecked and locked.
      If 閃電清倉庫存BSComboBox.SelectedIndex <> 2 AndAlso 閃電清倉庫存CPComboBox.SelectedIndex <> 2 Then
         閃電清倉AI智能CheckBox.Checked = False
         閃電清倉AI智能CheckBox.Enabled = False
      Else
         閃電清倉AI智能CheckBox.Enabled = True
      End If
   End Sub

   Private Sub 加碼策略2總開關CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 加碼策略2總開關CheckBox.CheckedChanged
   End Sub

   ''' <summary>
   '''   '類雙賣建倉
   ''' </summary>
   Public Sub 加碼策略2sub(CallPoint As Double, PutPoint As Double)
      ' The strategy runs only when the master switch is on and the C value parses to more than
      ' 設定振幅. Otherwise the else branch clears 立即啟動.
      If 加碼策略2.總開關 AndAlso 加碼策略2C值TextBox.Text <> "" AndAlso Val(加碼策略2C值TextBox.Text) > 加碼策略2.設定振幅 Then
         加碼策略2立即啟動CheckBox.Checked = True

         ' This throttle lets one order through per 秒數 window. 委託時間 is reset below, before the
         ' order is placed.
         If Now >= 加碼策略2.委託時間.AddSeconds(加碼策略2.秒數) AndAlso 加碼策略2立即啟動CheckBox.Checked Then
            ' Reads the balance and equity from the real or the virtual account, depending on
            ' 虛擬checkbox.
            Dim AccountAvailableBalance As Integer = IIf(Not 虛擬checkbox, 實際帳務.可動用金額, 虛擬帳務.可動用金額)
            Dim AccountEquity As Double = IIf(Not 虛擬checkbox, 實際帳務.權益總值, 虛擬帳務.權益總值)
            Dim 設定保證金不足金額 As Integer = 加碼策略2.保證金不足錢
            ' In percent mode the threshold is a share of equity. For example, 20 × 0.01 ×
            ' 1,000,000 gives 200,000, which is truncated to Integer.
            If 加碼策略2.保證金不足錢RB Then
               設定保證金不足金額 = 加碼策略2.保證金不足錢
            ElseIf 加碼策略2.保證金不足趴RB Then
               設定保證金不足金額 = 加碼策略2.保證金不足趴 * 0.01 * AccountEquity
            End If

            ' When the margin check is on and the available balance is below the threshold, both
            ' checkboxes are cleared and Save is called. Save reads the controls, so the master
            ' switch is stored as off.
            If 加碼策略2.保證金不足 AndAlso AccountAvailableBalance < 設定保證金不足金額 Then
               writeLog("加碼策略2 類雙賣建倉 結束作業(總開關要關) 設定保證金不足金額=" & 設定保證金不足金額 & "  目前可用=" & AccountAvailableBalance, False)
               加碼策略2立即啟動CheckBox.Checked = False
               加碼策略2總開關CheckBox.Checked = False
               加碼策略2參數Save("", False)
               Exit Sub
            End If

            ' Stops the strategy for good once Call and Put total points both reach 點數均高點.
            If 加碼策略2.點數均高 AndAlso CallPoint >= 加碼策略2.點數均高點 AndAlso PutPoint >= 加碼策略2.點數均高點 Then
               writeLog("加碼策略2 類雙賣建倉 結束作業(總開關要關)  CALL/PUT總點數均高於=" & 加碼策略2.點數均高點 & "  Call總點數=" & CallPoint & "  Put總點數=" & PutPoint, False)
               加碼策略2立即啟動CheckBox.Checked = False
               加碼策略2總開關CheckBox.Checked = False
               加碼策略2參數Save("", False)
               Exit Sub
            End If

            加碼策略2.委託時間 = Now
            ' Recording the time before any order is placed means the throttle still holds even if
            ' no symbol is found below.
            writeLog("加碼策略2.委託時間=" & 加碼策略2.委託時間, False)

            Dim 下限商品代碼 As String = ""
            Dim 上限商品代碼 As String = ""
            Dim 下限index As Integer = -1
            Dim 上限index As Integer = -1
            Dim CP As String = ""

            ' Sells the side with fewer total points. A tie goes to Call.
            If CallPoint <= PutPoint Then
               CP = "C"
            Else
               CP = "P"
            End If


            ' In points mode, the strike is read from characters 4–8 of the returned symbol code
            ' and looked up in 選擇權履約價ArrayList. If nothing matches, the index stays at -1.
            If 加碼策略2.下限點數RB Then
               下限商品代碼 = FindAboveOP(CP, 加碼策略2.下限點數)
               For i = 0 To 選擇權履約價ArrayList.Count - 1
                  If Mid(下限商品代碼, 4, 5) = 選擇權履約價ArrayList(i).ToString Then
                     下限index = i
                     Exit For
                  End If
               Next
            ElseIf 加碼策略2.下限檔位RB Then
               ' Find價內外OP returns a comma-separated string in which field 0 is the strike index
               ' and field 2 is the symbol code. Fewer than three fields leaves the bound unset at
               ' -1.
               Dim arr As String() = Split(Find價內外OP(CP, 加碼策略2.下限檔位), ",")
               If UBound(arr) >= 2 Then
                  下限index = arr(0)
                  下限商品代碼 = arr(2)
               End If
            End If
            ' The upper bound is resolved the same way as the lower one, but with FindBelowOP.
            If 加碼策略2.上限點數RB Then
               上限商品代碼 = FindBelowOP(CP, 加碼策略2.上限點數)
               For i = 0 To 選擇權履約價ArrayList.Count - 1
                  If Mid(上限商品代碼, 4, 5) = 選擇權履約價ArrayList(i).ToString Then
                     上限index = i
                     Exit For
                  End If
               Next
            ElseIf 加碼策略2.上限檔位RB Then
               Dim arr As String() = Split(Find價內外OP(CP, 加碼策略2.上限檔位), ",")
               If UBound(arr) >= 2 Then
                  上限index = arr(0)
                  上限商品代碼 = arr(2)
               End If
            End If
            writeLog("加碼策略2 類雙賣建倉 下單範圍 CP=" & CP & " CallPoint=" & CallPoint & " PutPoint=" & PutPoint _
                      & " 下限商品代碼=" & 下限商品代碼 & " 上限商品代碼=" & 上限商品代碼 _
                      & " 下限商品index=" & 下限index & " 上限商品index=" & 上限index, True)

            ' When both bounds are in points mode, an upper index past the lower one in the listed
            ' direction is pulled back to it. For example, a Call with lower 5 and upper 8 gets
            ' upper = 5, so only strike 5 is scanned.
            If 加碼策略2.下限點數RB AndAlso 加碼策略2.上限點數RB Then
               If CP = "C" Then
                  If 下限index < 上限index Then
                     上限index = 下限index
                  End If
               ElseIf CP = "P" Then
                  If 下限index > 上限index Then
                     上限index = 下限index
                  End If
               End If
            End If

            ' The step sign lets the loop run from the lower index toward the upper one in either
            ' direction.
            Dim 下單方向 As Integer = IIf(上限index >= 下限index, 1, -1)
            Dim 最小庫存商品代碼 As String = ""

            '挑選庫存最少的

            If 下限index >= 0 AndAlso 上限index >= 0 Then
            ' The loop runs only when both bounds were resolved to valid indices.
            For i As Integer = 下限index To 上限index Step 下單方向
               ' Rebuilds each symbol from the lower code's 3-character prefix, a 5-digit strike,
               ' and its 2-character suffix. A strike under 10000 gets a leading zero, so 9800
               ' becomes "09800", while 17500 stays as it is.
               Dim s As String = Mid(下限商品代碼, 1, 3) & IIf(選擇權履約價ArrayList(i).ToString < 10000, "0" & CInt(選擇權履約價ArrayList(i)), 選擇權履約價ArrayList(i).ToString) & Mid(下限商品代碼, 9, 2)
               If Symbol.ContainsKey(s) Then

                  ' The first symbol found seeds the minimum. A strict < keeps the earliest symbol
                  ' in scan order when MyOI values tie.
                  If 最小庫存商品代碼 = "" Then 最小庫存商品代碼 = s
                  If Symbol(s).MyOI < Symbol(最小庫存商品代碼).MyOI Then 最小庫存商品代碼 = s
               End If
            Next
            End If

            If 最小庫存商品代碼 <> "" Then
               writeLog("加碼策略2 類雙賣建倉  下單Sell 最小庫存商品代碼=" & 最小庫存商品代碼 & "  口數=" & 加碼策略2.口數 & " CP=" & CP & " 價位=" & 加碼策略2.價位, True)
               ' The price comes from CheckOPOrderPrice using the 價位 setting. The strike passed to
               ' Order is parsed from the chosen symbol code.
               Dim BSPrice As Double = CheckOPOrderPrice("S", 最小庫存商品代碼, 加碼策略2.價位)
               Order(Not SimOrderCheckBox.Checked, "S", 加碼策略2.口數, CP, CInt(Mid(最小庫存商品代碼, 4, 5)), BSPrice, "R", 最小庫存商品代碼, "加碼策略2")
            Else
               writeLog("加碼策略2 類雙賣建倉  找不到 最小庫存商品代碼", False)
            End If
         End If
      Else
         加碼策略2立即啟動CheckBox.Checked = False
      End If

   End Sub

   ''' <summary>
   ''' Copies each control into 加碼策略2 and appends it to a string, giving 21 fields each followed by
   ''' a comma. Load reads fields by these positions, so the order must not change. The string is
   ''' always written to RaiseOrder2Setup.txt, and also to para\&lt;myname&gt;.txt when save is
   ''' True.
   ''' </summary>
   Public Sub 加碼策略2參數Save(myname As String, Optional save As Boolean = False)
      writeLog("加碼策略2參數Save  myname=" & myname & "  save=" & save, False)
      Dim dataString As String = ""
      加碼策略2.總開關 = 加碼策略2總開關CheckBox.Checked : dataString = dataString & 加碼策略2.總開關 & ","
      加碼策略2.刪單秒數 = 加碼策略2刪單秒數NumericUpDown.Value : dataString = dataString & 加碼策略2.刪單秒數 & ","
      加碼策略2.設定振幅 = 加碼策略2振幅NumericUpDown.Value : dataString = dataString & 加碼策略2.設定振幅 & ","
      加碼策略2.價位 = 加碼策略2價位ComboBox.Text : dataString = dataString & 加碼策略2.價位 & ","
      加碼策略2.下限點數RB = 加碼策略2下限點數RadioButton.Checked : dataString = dataString & 加碼策略2.下限點數RB & ","
      加碼策略2.下限點數 = 加碼策略2下限點數NumericUpDown.Value : dataString = dataString & 加碼策略2.下限點數 & ","
      加碼策略2.下限檔位RB = 加碼策略2下限檔位RadioButton.Checked : dataString = dataString & 加碼策略2.下限檔位RB & ","
      加碼策略2.下限檔位 = 加碼策略2下限檔位ComboBox.Text : dataString = dataString & 加碼策略2.下限檔位 & ","
      加碼策略2.上限點數RB = 加碼策略2上限點數RadioButton.Checked : dataString = dataString & 加碼策略2.上限點數RB & ","
      加碼策略2.上限點數 = 加碼策略2上限點數NumericUpDown.Value : dataString = dataString & 加碼策略2.上限點數 & ","
      加碼策略2.上限檔位RB = 加碼策略2上限檔位RadioButton.Checked : dataString = dataString & 加碼策略2.上限檔位RB & ","
      加碼策略2.上限檔位 = 加碼策略2上限檔位ComboBox.Text : dataString = dataString & 加碼策略2.上限檔位 & ","
      加碼策略2.口數 = 加碼策略2口數NumericUpDown.Value : dataString = dataString & 加碼策略2.口數 & ","
      加碼策略2.秒數 = 加碼策略2秒數NumericUpDown.Value : dataString = dataString & 加碼策略2.秒數 & ","
      加碼策略2.保證金不足 = 加碼策略2保證金不足CheckBox.Checked : dataString = dataString & 加碼策略2.保證金不足 & ","
      加碼策略2.保證金不足錢 = 加碼策略2保證金不足錢NumericUpDown.Value : dataString = dataString & 加碼策略2.保證金不足錢 & ","
      加碼策略2.點數均高 = 加碼策略2點數均高CheckBox.Checked : dataString = dataString & 加碼策略2.點數均高 & ","
      加碼策略2.點數均高點 = 加碼策略2點數均高點NumericUpDown.Value : dataString = dataString & 加碼策略2.點數均高點 & ","
      加碼策略2.保證金不足錢RB = 加碼策略2保證金不足錢RadioButton.Checked : dataString = dataString & 加碼策略2.保證金不足錢RB & ","
      加碼策略2.保證金不足趴RB = 加碼策略2保證金不足趴RadioButton.Checked : dataString = dataString & 加碼策略2.保證金不足趴RB & ","
      加碼策略2.保證金不足趴 = 加碼策略2保證金不足趴NumericUpDown.Value : dataString = dataString & 加碼策略2.保證金不足趴 & ","

      writeLog("加碼策略2參數Save data=" & dataString, False)
      File.WriteAllText(mydocpath & "\conf\RaiseOrder2Setup.txt", dataString, System.Text.Encoding.UTF8)

      If save Then
         File.WriteAllText(mydocpath & "\conf\para\" & myname & ".txt", dataString, System.Text.Encoding.UTF8)
         MsgBox("加碼策略2參數Save  " & myname)
      End If

      加碼策略2ApplyColorChange(Nothing, EventArgs.Empty)
      ' Redraws the tab after the Apply colour has been refreshed.
      TabControl2.Invalidate()
   End Sub


   ''' <summary>
   ''' Reads para\&lt;myname&gt;.txt, or RaiseOrder2Setup.txt when ori is True. A missing file skips
   ''' the restore, but the current controls are still saved.
   ''' </summary>
   Public Sub 加碼策略2參數Load(myname As String, Optional ori As Boolean = False)
      Dim fname As String = mydocpath & "\conf\para\" & myname & ".txt"
      If ori Then
         fname = mydocpath & "\conf\RaiseOrder2Setup.txt"
      Else
         writeLog("加碼策略2參數Load  myname=" & myname, False)
      End If

      If File.Exists(fname) Then
         ' The trailing comma written by Save leaves an empty last element, which is ignored here.
         Dim dataStrings As String() = File.ReadAllText(fname, System.Text.Encoding.UTF8).Split(",")

         ' Field 0 is never restored, so the master switch always loads as off. Field 14 is
         ' skipped too, and the margin check is forced on.
         Try
            加碼策略2總開關CheckBox.Checked = False
            加碼策略2刪單秒數NumericUpDown.Value = dataStrings(1)
            加碼策略2振幅NumericUpDown.Value = dataStrings(2)
            加碼策略2價位ComboBox.Text = dataStrings(3)
            加碼策略2下限點數RadioButton.Checked = dataStrings(4)
            加碼策略2下限點數NumericUpDown.Value = dataStrings(5)
            加碼策略2下限檔位RadioButton.Checked = dataStrings(6)
            加碼策略2下限檔位ComboBox.Text = dataStrings(7)
            加碼策略2上限點數RadioButton.Checked = dataStrings(8)
            加碼策略2上限點數NumericUpDown.Value = dataStrings(9)
            加碼策略2上限檔位RadioButton.Checked = dataStrings(10)
            加碼策略2上限檔位ComboBox.Text = dataStrings(11)
            加碼策略2口數NumericUpDown.Value = dataStrings(12)
            加碼策略2秒數NumericUpDown.Value = dataStrings(13)
            加碼策略2保證金不足CheckBox.Checked = True
            加碼策略2保證金不足錢NumericUpDown.Value = dataStrings(15)
            加碼策略2點數均高CheckBox.Checked = dataStrings(16)
            加碼策略2點數均高點NumericUpDown.Value = dataStrings(17)
            加碼策略2保證金不足錢RadioButton.Checked = dataStrings(18)
            加碼策略2保證金不足趴RadioButton.Checked = dataStrings(19)
            加碼策略2保證金不足趴NumericUpDown.Value = dataStrings(20)
         Catch ex As Exception
            ' Any conversion or range error, such as too few fields or a value outside a
            ' NumericUpDown's limits, deletes the file and sets 參數讀檔失敗要關程式. It then returns
            ' without calling Save.
            File.Delete(fname)
            MsgBox("加碼策略2參數讀檔失敗，將關閉程式")
            參數讀檔失敗要關程式 = True
            Exit Sub
         End Try

         If Not ori Then
            加碼策略2總開關CheckBox.Checked = False
         End If

         TabControl2.Invalidate()

         ' For a name such as "abc_C", the text after the first underscore ("C") is placed in
         ' 存參數Form.ComboBox1.
         If InStr(myname, "_") > 0 Then
            Dim BSCP() As String = Split(myname, "_")
            存參數Form.ComboBox1.Text = BSCP(1)
         End If
      End If
      加碼策略2參數Save("", False)
      加碼策略2ApplyColorChange(Nothing, EventArgs.Empty)
   End Sub


   ''' <summary>
   ''' Labels the shared save dialog with this strategy's name before showing it modally.
   ''' </summary>
   Private Sub 加碼策略2SaveButton_Click(sender As Object, e As EventArgs) Handles 加碼策略2SaveButton.Click
      存參數Form.Label1.Text = "加碼策略2"
      存參數Form.ShowDialog()
   End Sub

   ''' <summary>
   ''' Labels the shared load dialog with this strategy's name before showing it modally.
   ''' </summary>
   Private Sub 加碼策略2LoadButton_Click(sender As Object, e As EventArgs) Handles 加碼策略2LoadButton.Click
      取參數Form.Label1.Text = "加碼策略2"
      取參數Form.ShowDialog()
   End Sub


End Class
