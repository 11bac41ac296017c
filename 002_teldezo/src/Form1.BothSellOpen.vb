' Runs the double-sell position-building strategy on the main form. 雙賣建倉sub is written to be
' evaluated again and again with the current Call and Put total points: on each pass it can sell
' one option, or it can arm itself from a scheduled time of day or from a time value that holds
' past a threshold. Each order goes to the listed contract with the smallest MyOI inside a strike
' range, and that range is built from point or tier settings. Before arming, 雙賣建倉啟動後關閉其他策略
' switches off the competing strategies. When a margin or points limit ends the run, 雙賣建倉完畢後啟動其他策略
' switches on the follow-up strategies chosen in settings. Switch state is shared through form
' fields, checkboxes and each strategy's parameter save routine.
Imports System.Management
Imports System.Net.Http
Imports Telegram.Bot
Imports System.Drawing.Imaging
Imports System.Drawing
Imports Telegram.Bot.Types.ReplyMarkups
Imports System.IO.Ports

Imports System.Security.Cryptography

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cleared along with the less-than checkbox once either time-value trigger fires, so a trigger
    ''' arms the strategy only once until it is checked again.
    ''' </summary>
    Friend WithEvents 雙賣建倉時間價值大於CheckBox As CheckBox

#Region "選擇權 dim"


#Region "虛擬帳戶"
#End Region

#Region "設定"


#End Region

#Region "TG"
    Private TG_ChatId As String = ""
    Private TG_稅, TG_存提款, TG_維持率 As String
    Private TG_價平和 As Double
#End Region


#Region "Call總點數管控"
    ''' <summary>
    ''' Call total-points control settings. In this file only the master switch is read, by
    ''' 雙賣建倉啟動後關閉其他策略, when it decides whether to turn that strategy off.
    ''' </summary>
    Private Call總點數管控總開關 As Boolean
    Private Call總點數二階段執行 As Boolean
    Private Call總點數保證金不足 As Boolean
    Private Call總點數保證金不足趴 As Decimal
    Private Call總點數保證金不足趴RB As Boolean
    Private Call總點數保證金不足錢 As Decimal
    Private Call總點數保證金不足錢RB As Boolean
    Private Call總點數全階段執行 As Boolean
    Private Call總點數大於1價位 As String
    Private Call總點數大於1價位2 As String
    Private Call總點數大於1優先平價內 As Boolean
    Private Call總點數大於1口數 As Decimal
    Private Call總點數大於1口數2 As Decimal
    Private Call總點數大於1操作 As String
    Private Call總點數大於1操作2 As String
    Private Call總點數大於1檔位 As String
    Private Call總點數大於1檔位2 As String
    Private Call總點數大於1秒數 As Decimal
    Private Call總點數大於1複合單 As Boolean
    Private Call總點數大於1點數 As Decimal
    Private Call總點數大於2價位 As String
    Private Call總點數大於2價位2 As String
    Private Call總點數大於2優先平價內 As Boolean
    Private Call總點數大於2口數 As Decimal
    Private Call總點數大於2口數2 As Decimal
    Private Call總點數大於2操作 As String
    Private Call總點數大於2操作2 As String
    Private Call總點數大於2檔位 As String
    Private Call總點數大於2檔位2 As String
    Private Call總點數大於2秒數 As Decimal
    Private Call總點數大於2複合單 As Boolean
    Private Call總點數大於2點數 As Decimal
    Private Call總點數小於1價位 As String
    Private Call總點數小於1價位2 As String
    Private Call總點數小於1優先平價內 As Boolean
    Private Call總點數小於1口數 As Decimal
    Private Call總點數小於1口數2 As Decimal
    Private Call總點數小於1操作 As String
    Private Call總點數小於1操作2 As String
    Private Call總點數小於1檔位 As String
    Private Call總點數小於1檔位2 As String
    Private Call總點數小於1秒數 As Decimal
    Private Call總點數小於1複合單 As Boolean
    Private Call總點數小於1點數 As Decimal
    Private Call總點數小於2價位 As String
    Private Call總點數小於2價位2 As String
    Private Call總點數小於2優先平價內 As Boolean
    Private Call總點數小於2口數 As Decimal
    Private Call總點數小於2口數2 As Decimal
    Private Call總點數小於2操作 As String
    Private Call總點數小於2操作2 As String
    Private Call總點數小於2檔位 As String
    Private Call總點數小於2檔位2 As String
    Private Call總點數小於2秒數 As Decimal
    Private Call總點數小於2複合單 As Boolean
    Private Call總點數小於2點數 As Decimal
    Private Call總點數新賣點數小 As Decimal
    Private Call總點數日盤刪單 As Boolean
    Private Call總點數日盤刪單秒數 As Decimal
    Private Call總點數智能a As Decimal
    Private Call總點數智能b As Decimal
    Private Call總點數智能c As Decimal
    Private Call總點數智能d As Decimal
    Private Call總點數智能e As Decimal
    Private Call總點數智能移檔 As Boolean
    Private Call總點數點數小移檔 As Boolean
#End Region

#Region "Put總點數管控"
    ''' <summary>
    ''' Put total-points control settings. As with the Call set, only the master switch is read
    ''' here, by the routine that closes other strategies.
    ''' </summary>
    Private Put總點數管控總開關 As Boolean
    Private Put總點數二階段執行 As Boolean
    Private Put總點數保證金不足 As Boolean
    Private Put總點數保證金不足趴 As Decimal
    Private Put總點數保證金不足趴RB As Boolean
    Private Put總點數保證金不足錢 As Decimal
    Private Put總點數保證金不足錢RB As Boolean
    Private Put總點數全階段執行 As Boolean
    Private Put總點數大於1價位 As String
    Private Put總點數大於1價位2 As String
    Private Put總點數大於1優先平價內 As Boolean
    Private Put總點數大於1口數 As Decimal
    Private Put總點數大於1口數2 As Decimal
    Private Put總點數大於1操作 As String
    Private Put總點數大於1操作2 As String
    Private Put總點數大於1檔位 As String
    Private Put總點數大於1檔位2 As String
    Private Put總點數大於1秒數 As Decimal
    Private Put總點數大於1複合單 As Boolean
    Private Put總點數大於1點數 As Decimal
    Private Put總點數大於2價位 As String
    Private Put總點數大於2價位2 As String
    Private Put總點數大於2優先平價內 As Boolean
    Private Put總點數大於2口數 As Decimal
    Private Put總點數大於2口數2 As Decimal
    Private Put總點數大於2操作 As String
    Private Put總點數大於2操作2 As String
    Private Put總點數大於2檔位 As String
    Private Put總點數大於2檔位2 As String
    Private Put總點數大於2秒數 As Decimal
    Private Put總點數大於2複合單 As Boolean
    Private Put總點數大於2點數 As Decimal
    Private Put總點數小於1價位 As String
    Private Put總點數小於1價位2 As String
    Private Put總點數小於1優先平價內 As Boolean
    Private Put總點數小於1口數 As Decimal
    Private Put總點數小於1口數2 As Decimal
    Private Put總點數小於1操作 As String
    Private Put總點數小於1操作2 As String
    Private Put總點數小於1檔位 As String
    Private Put總點數小於1檔位2 As String
    Private Put總點數小於1秒數 As Decimal
    Private Put總點數小於1複合單 As Boolean
    Private Put總點數小於1點數 As Decimal
    Private Put總點數小於2價位 As String
    Private Put總點數小於2價位2 As String
    Private Put總點數小於2優先平價內 As Boolean
    Private Put總點數小於2口數 As Decimal
    Private Put總點數小於2口數2 As Decimal
    Private Put總點數小於2操作 As String
    Private Put總點數小於2操作2 As String
    Private Put總點數小於2檔位 As String
    Private Put總點數小於2檔位2 As String
    Private Put總點數小於2秒數 As Decimal
    Private Put總點數小於2複合單 As Boolean
    Private Put總點數小於2點數 As Decimal
    Private Put總點數新賣點數小 As Decimal
    Private Put總點數日盤刪單 As Boolean
    Private Put總點數日盤刪單秒數 As Decimal
    Private Put總點數智能a As Decimal
    Private Put總點數智能b As Decimal
    Private Put總點數智能c As Decimal
    Private Put總點數智能d As Decimal
    Private Put總點數智能e As Decimal
    Private Put總點數智能移檔 As Boolean
    Private Put總點數點數小移檔 As Boolean
#End Region

#Region "保證金回收1"
    Private 上次保證金回收金額Log As String
    Private 已寫過保證金回收超時Log As Boolean
#End Region

#Region "保證金回收2"
    Private 上次保證金回收2金額Log, 上次保證金回收2狀態Log As String
    Private 已寫過保證金回收2超時Log As Boolean
#End Region

#Region "CP比值平衡法"
    ''' <summary>
    ''' CP ratio balancing settings. Here only the master switch is consulted, when the double-sell
    ''' strategy starts and closes it.
    ''' </summary>
    Private CP比值平衡法總開關 As Boolean
    Private CP比值平衡法AI智能上限 As Decimal
    Private CP比值平衡法AI智能下限 As Decimal
    Private CP比值平衡法下單間距秒數 As Integer
    Private CP比值平衡法不下總量低於 As Integer
    Private CP比值平衡法不介於1上限 As Decimal
    Private CP比值平衡法不介於1下限 As Decimal
    Private CP比值平衡法不介於1價位a As String
    Private CP比值平衡法不介於1價位b As String
    Private CP比值平衡法不介於1優先平價內 As Boolean
    Private CP比值平衡法不介於1口數a As Integer
    Private CP比值平衡法不介於1口數b As Integer
    Private CP比值平衡法不介於1檔位a As String
    Private CP比值平衡法不介於1檔位b As String
    Private CP比值平衡法不介於2上限 As Decimal
    Private CP比值平衡法不介於2下限 As Decimal
    Private CP比值平衡法不介於2價位a As String
    Private CP比值平衡法不介於2價位b As String
    Private CP比值平衡法不介於2優先平價內 As Boolean
    Private CP比值平衡法不介於2口數a As Integer
    Private CP比值平衡法不介於2口數b As Integer
    Private CP比值平衡法不介於2檔位a As String
    Private CP比值平衡法不介於2檔位b As String
    Private CP比值平衡法不介於3上限 As Decimal
    Private CP比值平衡法不介於3下限 As Decimal
    Private CP比值平衡法不介於3價位a As String
    Private CP比值平衡法不介於3價位b As String
    Private CP比值平衡法不介於3優先平價內 As Boolean
    Private CP比值平衡法不介於3口數a As Integer
    Private CP比值平衡法不介於3口數b As Integer
    Private CP比值平衡法不介於3檔位a As String
    Private CP比值平衡法不介於3檔位b As String
    Private CP比值平衡法保證金不足趴RB As Boolean
    Private CP比值平衡法保證金不足錢 As Integer
    Private CP比值平衡法保證金不足錢RB As Boolean
    Private CP比值平衡法新賣點數小 As Integer
    Private CP比值平衡法日盤刪單 As Boolean
    Private CP比值平衡法日盤刪單秒數 As Integer
    Private CP比值平衡法智能上限 As Integer
    Private CP比值平衡法智能下限 As Integer
    Private CP比值平衡法智能口數 As Integer
    Private CP比值平衡法智能移檔 As Boolean
    Private CP比值平衡法買賣權皆負保證金不足停止 As Boolean
#End Region

#Region "雙賣建倉"
    ''' <summary>
    ''' 價位 is handed to CheckOPOrderPrice to price each sell order. Each pair of RB flags picks
    ''' point mode or tier mode for one end of the strike range.
    ''' </summary>
    Private 雙賣建倉價位 As String
    Private 雙賣建倉下限點數RB As Boolean
    Private 雙賣建倉下限點數 As Double
    Private 雙賣建倉下限檔位RB As Boolean
    Private 雙賣建倉下限檔位 As String
    Private 雙賣建倉上限點數RB As Boolean
    Private 雙賣建倉上限點數 As Double
    Private 雙賣建倉上限檔位RB As Boolean
    Private 雙賣建倉上限檔位 As String
    ''' <summary>
    ''' 口數 is the quantity of every sell order. 秒數 is the minimum gap in seconds between two orders.
    ''' </summary>
    Private 雙賣建倉口數 As Integer
    Private 雙賣建倉秒數 As Integer
    ''' <summary>
    ''' Margin stop. The check runs only when 雙賣建倉保證金不足 is set; the RB flags pick a fixed amount or
    ''' a percent of total equity as the threshold.
    ''' </summary>
    Private 雙賣建倉保證金不足 As Boolean
    Private 雙賣建倉保證金不足錢 As Integer
    ''' <summary>
    ''' Points stop. The run ends once both the Call and Put totals reach 雙賣建倉點數均高點.
    ''' </summary>
    Private 雙賣建倉點數均高 As Boolean
    Private 雙賣建倉點數均高點 As Double
    ''' <summary>
    ''' Scheduled starts, each compared by time of day only, within a two-second window after its
    ''' set time.
    ''' </summary>
    Private 雙賣建倉定時啟動1 As Boolean
    Private 雙賣建倉定時啟動2 As Boolean
    Private 雙賣建倉定時啟動3 As Boolean
    Private 雙賣建倉預約時間3 As Date
    ''' <summary>
    ''' Master gate for every 完畢啟動 flag that follows. With it off, no follow-up strategy is started
    ''' when the run ends.
    ''' </summary>
    Private 雙賣建倉完畢啟動 As Boolean
    Private 雙賣建倉完畢啟動CP比值平衡法 As Boolean
    Private 雙賣建倉完畢啟動Call總點數管控 As Boolean
    Private 雙賣建倉完畢啟動Put總點數管控 As Boolean
    Private 雙賣建倉完畢啟動保證金回收1 As Boolean
    Private 雙賣建倉完畢啟動保證金回收2 As Boolean
    Private 雙賣建倉完畢啟動穩步清倉 As Boolean
    Private 雙賣建倉完畢啟動指定清倉1 As Boolean
    Private 雙賣建倉完畢啟動指定清倉2 As Boolean
    Private 雙賣建倉完畢啟動指定清倉3 As Boolean
    Private 雙賣建倉保證金不足錢RB As Boolean
    Private 雙賣建倉保證金不足趴RB As Boolean
    Private 雙賣建倉保證金不足趴 As Integer
    Private 雙賣建倉完畢啟動閃電清倉 As Boolean
    Private 雙賣建倉完畢啟動雙買建倉 As Boolean
    ''' <summary>
    ''' Time-value triggers. Each one arms the strategy once TG_時間價值 has stayed above or below its
    ''' value for the given number of seconds.
    ''' </summary>
    Private 雙賣建倉時間價值大於 As Boolean
    Private 雙賣建倉時間價值小於 As Boolean
    Private 雙賣建倉時間價值大於值 As Decimal
    Private 雙賣建倉時間價值小於值 As Decimal
    Private 雙賣建倉時間價值大於持續秒 As Integer
    Private 雙賣建倉時間價值小於持續秒 As Integer
#End Region

#Region "雙買建倉"
    Dim 雙買建倉 As New 雙買建倉Class
    Private 雙買建倉總開關 As Boolean

#End Region



#Region "穩步清倉"
    Private 穩步清倉總開關 As Boolean

#End Region

#Region "指定清倉"
    ''' <summary>
    ''' Strategy objects whose 總開關 is read by the two switching routines at the end of this file.
    ''' </summary>
    Dim 指定清倉1 As New 指定清倉Class
    Dim 指定清倉2 As New 指定清倉Class
    Dim 指定清倉3 As New 指定清倉Class

#End Region

#Region "花式下單"
    ''' <summary>
    ''' Public strategy objects. Their 總開關 decides whether 雙賣建倉啟動後關閉其他策略 turns them off.
    ''' </summary>
    Public 花式下單 As New 花式下單Class

#End Region

#Region "花式下單2"
    Public 花式下單2 As New 花式下單2Class


#End Region

#Region "加碼策略"
    Public 加碼策略 As New 加碼策略Class

#End Region

#Region "減碼策略"
    Public 減碼策略 As New 減碼策略Class

#End Region

#Region "閃電清倉"
    Dim 閃電清倉 As New 閃電清倉Class

#End Region

#Region "加碼策略2"
    Public 加碼策略2 As New 加碼策略2Class

#End Region

#Region "減碼策略2"
    Public 減碼策略2 As New 減碼策略2Class

#End Region
#End Region

    ''' <summary>
    ''' One evaluation pass with no loop of its own: each call places at most one sell order and
    ''' checks every start trigger once. The side with the smaller total points decides whether a
    ''' Call or a Put is sold.
    ''' </summary>
    Public Sub 雙賣建倉sub(CallPoint As Decimal, PutPoint As Decimal)
        ' Orders are throttled and need immediate start to be on. With 秒數=30 and the last order at
        ' 09:00:00, nothing is placed before 09:00:30.
        If Now >= 雙賣建倉.委託時間.AddSeconds(雙賣建倉秒數) AndAlso 雙賣建倉立即啟動CheckBox.Checked Then
            ' Figures come from the real account, or from the virtual one when 虛擬checkbox is set.
            ' CInt rounds available funds to a whole amount.
            Dim 可動用金額 As Integer = CInt(IIf(Not 虛擬checkbox, Module2.實際帳務.可動用金額, Module2.虛擬帳務.可動用金額))
            Dim 權益總值 As Double = CDbl(IIf(Not 虛擬checkbox, Module2.實際帳務.權益總值, Module2.虛擬帳務.權益總值))
            ' The threshold defaults to the fixed amount. In percent mode, 20 with equity
            ' 1,000,000 gives 20*0.01*1,000,000 = 200,000. If neither RB flag is set, the fixed
            ' amount stays.
            Dim 不足金額 As Integer = 雙賣建倉保證金不足錢
            If 雙賣建倉保證金不足錢RB Then
                不足金額 = 雙賣建倉保證金不足錢
            ElseIf 雙賣建倉保證金不足趴RB Then
                不足金額 = CInt(雙賣建倉保證金不足趴 * 0.01 * 權益總值)
            End If
            ' Too little available funds ends the run. Both checkboxes are cleared, the parameters
            ' saved and the follow-up strategies started, and no order is sent.
            If 雙賣建倉保證金不足 AndAlso 可動用金額 < 不足金額 Then
                writeLog("雙賣建倉 結束作業 設定保證金不足金額=" & CStr(不足金額) & "  目前可用=" & CStr(可動用金額), False)
                雙賣建倉立即啟動CheckBox.Checked = False
                雙賣建倉總開關CheckBox.Checked = False
                雙賣建倉參數Save("", False)
                雙賣建倉完畢後啟動其他策略()
                Return
            End If
            ' With a level of 150, a Call total of 160 and a Put total of 155 both qualify, so the
            ' run ends the same way as the margin stop.
            If 雙賣建倉點數均高 AndAlso Convert.ToDouble(CallPoint) >= 雙賣建倉點數均高點 AndAlso Convert.ToDouble(PutPoint) >= 雙賣建倉點數均高點 Then
                writeLog("雙賣建倉 結束作業 CALL/PUT總點數均高於=" & CStr(雙賣建倉點數均高點) & "  Call總點數=" & CStr(CallPoint) & "  Put總點數=" & CStr(PutPoint), False)
                雙賣建倉立即啟動CheckBox.Checked = False
                雙賣建倉總開關CheckBox.Checked = False
                雙賣建倉參數Save("", False)
                雙賣建倉完畢後啟動其他策略()
                Return
            End If
            雙賣建倉.委託時間 = Now
            ' The order time is stamped before any strike is resolved. A failed range lookup below
            ' therefore still waits a full interval before the next try.
            writeLog("雙賣建倉.委託時間=" & CStr(雙賣建倉.委託時間), False)
            Dim 下限商品代碼 As String = ""
            Dim 上限商品代碼 As String = ""
            Dim 下限index As Integer = -1
            Dim 上限index As Integer = -1
            Dim CP As String = ""
            ' The lower total is sold; equal totals go to Call.
            If CallPoint <= PutPoint Then
                CP = "C"
            Else
                CP = "P"
            End If
            ' Point mode: FindAboveOP returns a product code. Its strike, characters 4 to 8, is
            ' matched as text in 選擇權履約價ArrayList to get the index, and no match leaves -1.
            If 雙賣建倉下限點數RB Then
                下限商品代碼 = Module1.FindAboveOP(CP, 雙賣建倉下限點數)
                For idx As Integer = 0 To 選擇權履約價ArrayList.Count - 1
                    If Mid(下限商品代碼, 4, 5) = 選擇權履約價ArrayList(idx).ToString() Then
                        下限index = idx
                        Exit For
                    End If
                Next
            ElseIf 雙賣建倉下限檔位RB Then
                ' Tier mode: Find價內外OP returns a comma list whose field 0 is the strike index and
                ' field 2 the product code. Fewer than three fields leaves this end at -1.
                Dim 下限陣列 As String() = Split(Module1.Find價內外OP(CP, 雙賣建倉下限檔位), ",")
                If UBound(下限陣列) >= 2 Then
                    下限index = CInt(下限陣列(0))
                    下限商品代碼 = 下限陣列(2)
                End If
            End If
            ' The upper end uses the same two lookups, with FindBelowOP in point mode.
            If 雙賣建倉上限點數RB Then
                上限商品代碼 = Module1.FindBelowOP(CP, 雙賣建倉上限點數)
                For idx As Integer = 0 To 選擇權履約價ArrayList.Count - 1
                    If Mid(上限商品代碼, 4, 5) = 選擇權履約價ArrayList(idx).ToString() Then
                        上限index = idx
                        Exit For
                    End If
                Next
            ElseIf 雙賣建倉上限檔位RB Then
                Dim 上限陣列 As String() = Split(Module1.Find價內外OP(CP, 雙賣建倉上限檔位), ",")
                If UBound(上限陣列) >= 2 Then
                    上限index = CInt(上限陣列(0))
                    上限商品代碼 = 上限陣列(2)
                End If
            End If
            writeLog("雙賣建倉 下單範圍 CP=" & CP & " CallPoint=" & CStr(CallPoint) & " PutPoint=" & CStr(PutPoint) & " 下限商品代碼=" & 下限商品代碼 & " 上限商品代碼=" & 上限商品代碼 & " 下限商品index=" & CStr(下限index) & " 上限商品index=" & CStr(上限index), True)
            ' Only when both ends use point mode can the range shrink to the lower end's strike.
            ' For Call this happens when a valid lower index is below the upper one; for Put, when
            ' the lower index is above the upper.
            If 雙賣建倉下限點數RB AndAlso 雙賣建倉上限點數RB Then
                If CP = "C" Then
                    If 下限index >= 0 AndAlso 下限index < 上限index Then
                        上限index = 下限index
                    End If
                ElseIf CP = "P" AndAlso 下限index > 上限index Then
                    上限index = 下限index
                End If
            End If
            ' If only one end resolved, the range becomes that single strike.
            If 下限index < 0 AndAlso 上限index >= 0 Then
                下限index = 上限index
                下限商品代碼 = 上限商品代碼
                writeLog("雙賣建倉 下限商品無效，改以上限商品取代", False)
            ElseIf 下限index >= 0 AndAlso 上限index < 0 Then
                上限index = 下限index
                上限商品代碼 = 下限商品代碼
                writeLog("雙賣建倉 上限商品無效，改以下限商品取代", False)
            End If
            If 下限index >= 0 AndAlso 上限index >= 0 Then
                ' The range can run either way, so the step follows the two indexes. For example,
                ' lower 12 and upper 9 walks 12, 11, 10, 9.
                Dim 步進 As Integer = CInt(IIf(上限index >= 下限index, 1, -1))
                Dim 最小庫存商品代碼 As String = ""
                For idx As Integer = 下限index To 上限index Step 步進
                    Dim 履約價 As Integer = CInt(選擇權履約價ArrayList(idx))
                    ' Each candidate code keeps the lower end's first three and last two
                    ' characters and puts the strike, padded to five digits, in positions 4 to 8.
                    ' Codes missing from Module1.Symbol are skipped.
                    Dim 商品代碼 As String = Mid(下限商品代碼, 1, 3) & 履約價.ToString("D5") & Mid(下限商品代碼, 9, 2)
                    If Module1.Symbol.ContainsKey(商品代碼) Then
                        ' The first listed candidate seeds the minimum. A later one replaces it
                        ' only with strictly smaller MyOI, so a tie keeps the strike nearer the
                        ' lower end.
                        If 最小庫存商品代碼 = "" Then
                            最小庫存商品代碼 = 商品代碼
                        End If
                        If Module1.Symbol(商品代碼).MyOI < Module1.Symbol(最小庫存商品代碼).MyOI Then
                            最小庫存商品代碼 = 商品代碼
                        End If
                    End If
                Next
                If 最小庫存商品代碼 <> "" Then
                    writeLog("雙賣建倉  下單Sell 最小庫存商品代碼=" & 最小庫存商品代碼 & "  口數=" & CStr(雙賣建倉口數) & " CP=" & CP & " 價位=" & 雙賣建倉價位, True)
                    ' The price is checked for a sell at the 價位 setting. The order is live unless
                    ' SimOrderCheckBox is checked, and its strike is read back from the chosen
                    ' code.
                    Dim 下單價格 As Double = CDbl(Module1.CheckOPOrderPrice("S", 最小庫存商品代碼, 雙賣建倉價位))
                    Order(Not SimOrderCheckBox.Checked, "S", 雙賣建倉口數, CP, CInt(Mid(最小庫存商品代碼, 4, 5)), CDec(下單價格), "R", 最小庫存商品代碼, "雙賣建倉")
                Else
                    writeLog("雙賣建倉  找不到 最小庫存商品代碼", False)
                End If
            Else
                ' Reached when neither end resolved. The stamped order time still delays the next
                ' try.
                writeLog("雙賣建倉 上下限有誤 無法執行", False)
            End If
        End If
        ' Scheduled start fires only from the set time to two seconds after it, and only while
        ' immediate start is off. If calls pause for longer than that window, the start is missed.
        If 雙賣建倉定時啟動1 Then
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue(雙賣建倉預約時間1.ToString("HH:mm:ss")) Then
                If TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue(雙賣建倉預約時間1.AddSeconds(2).ToString("HH:mm:ss")) AndAlso Not 雙賣建倉立即啟動CheckBox.Checked Then
                    writeLog("雙賣建倉 達到預約時間1=" & CStr(雙賣建倉預約時間1) & " Now=" & Now.ToString("HH:mm:ss"), False)
                    雙賣建倉啟動後關閉其他策略()
                    雙賣建倉立即啟動CheckBox.Checked = True
                End If
            End If
        End If
        ' Same window check for the second scheduled time.
        If 雙賣建倉定時啟動2 Then
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue(雙賣建倉預約時間2.ToString("HH:mm:ss")) Then
                If TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue(雙賣建倉預約時間2.AddSeconds(2).ToString("HH:mm:ss")) AndAlso Not 雙賣建倉立即啟動CheckBox.Checked Then
                    writeLog("雙賣建倉 達到預約時間2=" & CStr(雙賣建倉預約時間2) & " Now=" & Now.ToString("HH:mm:ss"), False)
                    雙賣建倉啟動後關閉其他策略()
                    雙賣建倉立即啟動CheckBox.Checked = True
                End If
            End If
        End If
        ' Same window check for the third scheduled time.
        If 雙賣建倉定時啟動3 Then
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue(雙賣建倉預約時間3.ToString("HH:mm:ss")) Then
                If TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue(雙賣建倉預約時間3.AddSeconds(2).ToString("HH:mm:ss")) AndAlso Not 雙賣建倉立即啟動CheckBox.Checked Then
                    writeLog("雙賣建倉 達到預約時間3=" & CStr(雙賣建倉預約時間3) & " Now=" & Now.ToString("HH:mm:ss"), False)
                    雙賣建倉啟動後關閉其他策略()
                    雙賣建倉立即啟動CheckBox.Checked = True
                End If
            End If
        End If
        ' The first call above the value records a start time, and later calls measure how long it
        ' has held. Any call at or below the value resets the start, so the count begins again.
        ' Set to 10 seconds and first seen at 09:00:00, it fires on a call at 09:00:10 or later.
        If 雙賣建倉時間價值大於 Then
            If CDec(TG_時間價值) > 雙賣建倉時間價值大於值 Then
                If Not 雙賣建倉.時間價值大於達到 Then
                    雙賣建倉.時間價值大於達到 = True
                    雙賣建倉.時間價值大於達到初始時間 = Now
                Else
                    Dim 持續秒數 As Integer = CInt(DateDiff("s", 雙賣建倉.時間價值大於達到初始時間, Now))
                    雙賣建倉.時間價值大於達到持續秒數 = 持續秒數
                    ' On firing, both time-value triggers are cleared so neither can re-arm the
                    ' run. The other strategies are then closed and immediate start is turned on.
                    If 持續秒數 >= 雙賣建倉時間價值大於持續秒 Then
                        writeLog("雙賣建倉 時間價值大於達到 持續秒=" & CStr(雙賣建倉時間價值大於持續秒) & " 時間價值大於達到初始時間=" & CStr(雙賣建倉.時間價值大於達到初始時間) & " 時間價值=" & TG_時間價值, False)
                        雙賣建倉.時間價值大於達到 = False
                        雙賣建倉時間價值大於 = False
                        雙賣建倉時間價值大於CheckBox.Checked = False
                        雙賣建倉時間價值小於 = False
                        雙賣建倉時間價值小於CheckBox.Checked = False
                        雙賣建倉.時間價值大於達到持續秒數 = 0
                        雙賣建倉啟動後關閉其他策略()
                        雙賣建倉立即啟動CheckBox.Checked = True
                    End If
                End If
            Else
                雙賣建倉.時間價值大於達到 = False
            End If
        End If
        ' Mirror of the trigger above, for staying below the lower value. A first detection
        ' returns at once, so the hold time is measured from the next call.
        If 雙賣建倉時間價值小於 Then
            If CDec(TG_時間價值) < 雙賣建倉時間價值小於值 Then
                If Not 雙賣建倉.時間價值小於達到 Then
                    雙賣建倉.時間價值小於達到 = True
                    雙賣建倉.時間價值小於達到初始時間 = Now
                    Return
                End If
                Dim 持續秒數 As Integer = CInt(DateDiff("s", 雙賣建倉.時間價值小於達到初始時間, Now))
                雙賣建倉.時間價值小於達到持續秒數 = 持續秒數
                If 持續秒數 >= 雙賣建倉時間價值小於持續秒 Then
                    writeLog("雙賣建倉 時間價值小於達到 持續秒=" & CStr(雙賣建倉時間價值小於持續秒) & " 時間價值小於達到初始時間=" & CStr(雙賣建倉.時間價值小於達到初始時間) & " 時間價值=" & TG_時間價值, False)
                    雙賣建倉.時間價值小於達到 = False
                    雙賣建倉時間價值大於 = False
                    雙賣建倉時間價值大於CheckBox.Checked = False
                    雙賣建倉時間價值小於 = False
                    雙賣建倉時間價值小於CheckBox.Checked = False
                    雙賣建倉.時間價值小於達到持續秒數 = 0
                    雙賣建倉啟動後關閉其他策略()
                    雙賣建倉立即啟動CheckBox.Checked = True
                    Return
                End If
            Else
                雙賣建倉.時間價值小於達到 = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Turns off every other strategy whose master switch is on: it clears that strategy's
    ''' checkbox, saves its parameters and repaints TabControl2. The immediate-start boxes of the
    ''' clearing strategies and of 雙買建倉 are cleared whatever their master switch shows. The
    ''' double-sell strategy itself is left as it is.
    ''' </summary>
    Public Sub 雙賣建倉啟動後關閉其他策略()
        writeLog("執行雙賣建倉啟動後關閉其他策略", False)
        ' Each test reads a form field or the strategy object's 總開關, but the change is made
        ' through the checkbox.
        If CP比值平衡法總開關 Then
            writeLog("雙賣建倉啟動後關閉其他策略=CP比值平衡法", False)
            CP比值平衡法總開關CheckBox.Checked = False
            CP比值平衡法參數Save("", False)
            TabControl2.Invalidate()
        End If
        If Call總點數管控總開關 Then
            writeLog("雙賣建倉啟動後關閉其他策略=Call總點數管控", False)
            Call總點數管控總開關CheckBox.Checked = False
            Call總點數參數Save("", False)
            TabControl2.Invalidate()
        End If
        If Put總點數管控總開關 Then
            writeLog("雙賣建倉啟動後關閉其他策略=Put總點數管控", False)
            Put總點數管控總開關CheckBox.Checked = False
            Put總點數參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 保證金回收總開關 Then
            writeLog("雙賣建倉啟動後關閉其他策略=保證金回收1", False)
            保證金回收總開關CheckBox.Checked = False
            保證金回收參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 保證金回收2總開關 Then
            writeLog("雙賣建倉啟動後關閉其他策略=保證金回收2", False)
            保證金回收2總開關CheckBox.Checked = False
            保證金回收2參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 花式下單.總開關 Then
            writeLog("雙賣建倉啟動後關閉其他策略=花式下單", False)
            花式下單總開關CheckBox.Checked = False
            花式下單參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 花式下單2.總開關 Then
            writeLog("雙賣建倉啟動後關閉其他策略=花式下單2", False)
            花式下單2總開關CheckBox.Checked = False
            花式下單2參數Save("", False)
            TabControl2.Invalidate()
        End If
        穩步清倉立即啟動CheckBox.Checked = False
        If 穩步清倉總開關 Then
            writeLog("雙賣建倉啟動後關閉其他策略=穩步清倉", False)
            穩步清倉總開關CheckBox.Checked = False
            穩步清倉參數Save("", False)
            TabControl2.Invalidate()
        End If
        指定清倉1立即啟動CheckBox.Checked = False
        If 指定清倉1.總開關 Then
            writeLog("雙賣建倉啟動後關閉其他策略=指定清倉1", False)
            指定清倉1總開關CheckBox.Checked = False
            指定清倉參數Save("", False, 1)
            TabControl2.Invalidate()
        End If
        指定清倉2立即啟動CheckBox.Checked = False
        If 指定清倉2.總開關 Then
            writeLog("雙賣建倉啟動後關閉其他策略=指定清倉2", False)
            指定清倉2總開關CheckBox.Checked = False
            指定清倉參數Save("", False, 2)
            TabControl2.Invalidate()
        End If
        指定清倉3立即啟動CheckBox.Checked = False
        If 指定清倉3.總開關 Then
            writeLog("雙賣建倉啟動後關閉其他策略=指定清倉3", False)
            指定清倉3總開關CheckBox.Checked = False
            指定清倉參數Save("", False, 3)
            TabControl2.Invalidate()
        End If
        閃電清倉立即啟動CheckBox.Checked = False
        If 閃電清倉.總開關 Then
            writeLog("雙賣建倉啟動後關閉其他策略=閃電清倉", False)
            閃電清倉總開關CheckBox.Checked = False
            閃電清倉參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 加碼策略.總開關 Then
            writeLog("雙賣建倉啟動後關閉其他策略=加碼策略", False)
            加碼策略總開關CheckBox.Checked = False
            加碼策略參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 減碼策略.總開關 Then
            writeLog("雙賣建倉啟動後關閉其他策略=減碼策略", False)
            減碼策略總開關CheckBox.Checked = False
            減碼策略參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 加碼策略2.總開關 Then
            writeLog("雙賣建倉啟動後關閉其他策略=加碼策略2", False)
            加碼策略2總開關CheckBox.Checked = False
            加碼策略2參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 減碼策略2.總開關 Then
            writeLog("雙賣建倉啟動後關閉其他策略=減碼策略2", False)
            減碼策略2總開關CheckBox.Checked = False
            減碼策略2參數Save("", False)
            TabControl2.Invalidate()
        End If
        雙買建倉立即啟動CheckBox.Checked = False
        If 雙買建倉總開關 Then
            writeLog("雙賣建倉啟動後關閉其他策略=雙買建倉", False)
            雙買建倉總開關CheckBox.Checked = False
            雙買建倉參數Save("", False)
            TabControl2.Invalidate()
        End If
    End Sub

    ''' <summary>
    ''' Starts the chosen follow-up strategies once a run ends. Nothing happens unless 雙賣建倉完畢啟動 is
    ''' set. Each strategy also needs its own follow-up flag and its 設定.顯示 option, and is then
    ''' turned on through its master checkbox, saved and shown by repainting TabControl2.
    ''' </summary>
    Public Sub 雙賣建倉完畢後啟動其他策略()
        If 雙賣建倉完畢啟動 Then
            If 雙賣建倉完畢啟動CP比值平衡法 AndAlso 設定.顯示CP比值平衡法 Then
                writeLog("雙賣建倉完畢後啟動其他策略=CP比值平衡法", False)
                CP比值平衡法總開關CheckBox.Checked = True
                CP比值平衡法參數Save("", False)
                TabControl2.Invalidate()
            End If
            If 雙賣建倉完畢啟動Call總點數管控 AndAlso 設定.顯示Call總點數管控 Then
                writeLog("雙賣建倉完畢後啟動其他策略=Call總點數管控", False)
                Call總點數管控總開關CheckBox.Checked = True
                Call總點數參數Save("", False)
                TabControl2.Invalidate()
            End If
            If 雙賣建倉完畢啟動Put總點數管控 AndAlso 設定.顯示Put總點數管控 Then
                writeLog("雙賣建倉完畢後啟動其他策略=Put總點數管控", False)
                Put總點數管控總開關CheckBox.Checked = True
                Put總點數參數Save("", False)
                TabControl2.Invalidate()
            End If
            If 雙賣建倉完畢啟動保證金回收1 AndAlso 設定.顯示保證金回收 Then
                writeLog("雙賣建倉完畢後啟動其他策略=保證金回收1", False)
                保證金回收總開關CheckBox.Checked = True
                保證金回收參數Save("", False)
                TabControl2.Invalidate()
            End If
            If 雙賣建倉完畢啟動保證金回收2 AndAlso 設定.顯示保證金回收2 Then
                writeLog("雙賣建倉完畢後啟動其他策略=保證金回收2", False)
                保證金回收2總開關CheckBox.Checked = True
                保證金回收2參數Save("", False)
                TabControl2.Invalidate()
            End If
            If 雙賣建倉完畢啟動穩步清倉 AndAlso 設定.顯示穩步清倉 Then
                writeLog("雙賣建倉完畢後啟動其他策略=穩步清倉", False)
                穩步清倉總開關CheckBox.Checked = True
                穩步清倉參數Save("", False)
                TabControl2.Invalidate()
            End If
            ' The 指定清倉 strategies also get immediate start. It is set after their parameters are
            ' saved.
            If 雙賣建倉完畢啟動指定清倉1 AndAlso 設定.顯示指定清倉1 Then
                writeLog("雙賣建倉完畢後啟動其他策略=指定清倉1 並打開立即啟動", False)
                指定清倉1總開關CheckBox.Checked = True
                指定清倉參數Save("", False, 1)
                指定清倉1立即啟動CheckBox.Checked = True
                TabControl2.Invalidate()
            End If
            If 雙賣建倉完畢啟動指定清倉2 AndAlso 設定.顯示指定清倉2 Then
                writeLog("雙賣建倉完畢後啟動其他策略=指定清倉2 並打開立即啟動", False)
                指定清倉2總開關CheckBox.Checked = True
                指定清倉參數Save("", False, 2)
                指定清倉2立即啟動CheckBox.Checked = True
                TabControl2.Invalidate()
            End If
            If 雙賣建倉完畢啟動指定清倉3 AndAlso 設定.顯示指定清倉3 Then
                writeLog("雙賣建倉完畢後啟動其他策略=指定清倉3 並打開立即啟動", False)
                指定清倉3總開關CheckBox.Checked = True
                指定清倉參數Save("", False, 3)
                指定清倉3立即啟動CheckBox.Checked = True
                TabControl2.Invalidate()
            End If
            If 雙賣建倉完畢啟動閃電清倉 AndAlso 設定.顯示閃電清倉 Then
                writeLog("雙賣建倉完畢後啟動其他策略=閃電清倉", False)
                閃電清倉總開關CheckBox.Checked = True
                閃電清倉參數Save("", False)
                TabControl2.Invalidate()
            End If
            If 雙賣建倉完畢啟動雙買建倉 AndAlso 設定.顯示雙買建倉 Then
                writeLog("雙賣建倉完畢後啟動其他策略=雙買建倉", False)
                雙買建倉總開關CheckBox.Checked = True
                雙買建倉參數Save("", False)
                TabControl2.Invalidate()
            End If
        End If
    End Sub

End Class
