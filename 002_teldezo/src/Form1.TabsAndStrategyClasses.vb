' Part of the main form: a few form controls, plus nested classes that hold order details, global
' settings and per-strategy state. Most nested classes are plain public-field containers with no
' logic. The settings class alone has behaviour. It stores hidden tab pages in a dictionary keyed
' by caption and later puts them back in the order it first recorded. RecordOriginalTabOrder must
' run while every page is still on the control, before any HideTab or ShowTab call, because
' ShowTab rebuilds the strip only from that recorded list.
Imports System.Math
Imports Microsoft.Win32

Imports System.Drawing.Drawing2D

Imports System.Runtime.InteropServices
Imports System.Runtime.Serialization.Formatters.Binary


Imports System.Threading.Thread
Imports System.Data.SqlClient
Imports Telegram.Bot.Types.Enums
Imports Telegram.Bot

Imports Telegram.Bot.Types
Imports Telegram.Bot.Types.ReplyMarkups
Imports System.Data.OleDb
Imports TradeCom.Basic

Imports TradeApi
Imports QuoteCom
Imports QuoteCom.Basic
Imports Package.Basic.Func
Imports TradeCom
Imports System.Security.Cryptography
Imports HtmlAgilityPack

Partial Public Class Form1

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods elsewhere in the partial Form1 attach to these controls' events
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents Label364 As Label
    Friend WithEvents Label566 As Label
    Friend WithEvents Label567 As Label
    Friend WithEvents Label568 As Label
    Friend WithEvents Label569 As Label
    Friend WithEvents SetLoginButton As Button
    Friend WithEvents Label570 As Label
    Friend WithEvents Label571 As Label
    Friend WithEvents Label572 As Label

    ''' <summary>
    ''' Holds the state of one order as public fields. The four quantity fields are assigned
    ''' separately, and nothing in the class keeps them consistent with each other, so code that
    ''' changes one must update the others itself.
    ''' </summary>
    Public Class OrderNoDicClass

        Public real As Boolean
        Public bs As String
        Public qty As Integer
        Public dealQty As Integer
        Public cancelQty As Integer
        Public leaveQty As Integer
        Public CP As String
        Public strike As Integer
        Public p As Decimal
        Public RIF As String
        Public symbolCode As String
        Public WebID As String
        Public CNT As String
        Public Source As String
    End Class
    ''' <summary>
    ''' 委託時間 has no initializer, so it stays at DateTime.MinValue until assigned, and 錯誤訊息 stays
    ''' Nothing.
    ''' </summary>
    Public Class 委託單號詳細資料class

        Public 原始委託量 As Integer
        Public 總成交量 As Integer
        Public 委託來源 As String
        Public 委託時間 As Date
        Public 錯誤訊息 As String
    End Class
    ''' <summary>
    ''' Private to Form1, so only code inside the form can create one. It bundles deal price,
    ''' quantities, flags and identifiers as a single parameter object. 建立時間 starts at
    ''' DateTime.MinValue because it has no initializer.
    ''' </summary>
    Private Class ReFindParams

        Public DealPrice As Decimal
        Public dealQty As Integer
        Public cancelQty As Integer
        Public qty As Integer
        Public 委託書號 As String
        Public reportTime As String
        Public 回補資料 As Boolean
        Public real As Boolean
        Public bs As String
        Public CP As String
        Public symbolCode As String
        Public leaveQty As Integer
        Public 建立時間 As DateTime

    End Class
    ''' <summary>
    ''' Three counters that start at 0. Nothing in this class ties MYOI to MYOI_B or MYOI_S.
    ''' </summary>
    Public Class loadMyOI_Class
        Public MYOI As Integer
        Public MYOI_B As Integer
        Public MYOI_S As Integer

    End Class
    ''' <summary>
    ''' Only the first five settings and the two tab collections have initializers (False, 60, 1,
    ''' True, 1). Every other setting starts at its type's default: False, 0, Nothing or
    ''' DateTime.MinValue.
    ''' </summary>
    Public Class 設定Class

        Public 達到暖機時間 As Boolean = False
        Public 暖機時間秒 As Integer = 60

        Public 組拆單間隔秒數 As Integer = 1
        Public 價平是否自動置中 As Boolean = True


        Public 開盤不下分 As Integer = 1
        Public 定時重啟 As Boolean
        Public 定時啟動時間 As Date
        Public 發送委託回報 As Boolean
        Public 發送成交回報 As Boolean
        Public 發送T字報價 As Boolean
        Public 發送庫存回報 As Boolean
        Public 策略名稱 As String
        Public 發訊間距 As Integer

        Public 存圖路徑 As String
        Public GS紀錄秒數 As Integer

        Public 顯示保證金回收 As Boolean
        Public 顯示保證金回收2 As Boolean
        Public 顯示Call總點數管控 As Boolean
        Public 顯示Put總點數管控 As Boolean
        Public 顯示點數試算 As Boolean
        Public 顯示CP比值平衡法 As Boolean
        Public 顯示雙賣建倉 As Boolean
        Public 顯示雙買建倉 As Boolean
        Public 顯示穩步清倉 As Boolean
        Public 顯示指定清倉1 As Boolean
        Public 顯示指定清倉2 As Boolean
        Public 顯示指定清倉3 As Boolean
        Public 顯示花式下單 As Boolean
        Public 顯示花式下單2 As Boolean
        Public 顯示加碼策略 As Boolean
        Public 顯示減碼策略 As Boolean
        Public 顯示閃電清倉 As Boolean
        Public 顯示加碼策略2 As Boolean
        Public 顯示減碼策略2 As Boolean


        Public 時間價值取樣秒 As Integer
        Public 時間價值取樣次 As Integer
        Public 時間價值延遲秒 As Integer

        Public 啟用自動記錄 As String
        Public 紀錄間距 As Integer
        Public 刪單秒數 As Integer

        Public 結算日停止監盤 As Boolean
        Public 結算日停止監盤時間 As Date

        Public 停止下單分 As Integer

        Public 重啟程式分 As Integer


        Public 強制發通知1 As Boolean
        Public 強制發通知2 As Boolean
        Public 強制發通知3 As Boolean
        Public 強制發通知4 As Boolean


        Public 強制發通知時間1 As Date
        Public 強制發通知時間2 As Date
        Public 強制發通知時間3 As Date
        Public 強制發通知時間4 As Date

        ' ▼▼▼ 【專供「顯示新分頁」插入漂移功能使用】 ▼▼▼
        Public hiddenTabs As New Dictionary(Of String, TabPage)
        Public originalTabOrder As New List(Of String) ' 原始分頁順序備份

        ' 初始化時，記錄原始順序 (請在您載入 UI 完成後呼叫一次)
        Public Sub RecordOriginalTabOrder(tt As TabControl)
            ' Clearing first makes a second call replace the recorded order instead of appending
            ' duplicate captions.
            originalTabOrder.Clear()
            For Each page As TabPage In tt.TabPages
                originalTabOrder.Add(page.Text)
            Next
        End Sub

        ' 隱藏分頁的方法
        Public Sub HideTab(tabName As String, tt As TabControl)
            ' Pages are matched by their Text caption, not by Name. If no page matches, nothing is
            ' stored and the control is unchanged.
            For Each page As TabPage In tt.TabPages
                If page.Text = tabName Then
                    ' Assigning by key overwrites an earlier entry with the same caption instead
                    ' of throwing, as Dictionary.Add would.
                    hiddenTabs(tabName) = page ' 存入字典記憶
                    tt.TabPages.Remove(page)   ' 直接拿掉，不跟右邊換
                    ' Leaving the loop right after Remove means each call hides at most one page,
                    ' the first one with that caption.
                    Exit For
                End If
            Next
        End Sub

        ' 顯示分頁的方法 (依原始順序由左到右插入)
        Public Sub ShowTab(tabName As String, tt As TabControl)
            ' A caption that is not in hiddenTabs, including one that is already visible, leaves
            ' the control untouched.
            If hiddenTabs.ContainsKey(tabName) Then
                Dim pageToShow As TabPage = hiddenTabs(tabName)
                ' The entry is removed before the rebuild, so a second ShowTab for the same
                ' caption does nothing.
                hiddenTabs.Remove(tabName)

                ' 把目前所有「還在畫面上的」分頁抓出來放進字典
                Dim currentPages As New Dictionary(Of String, TabPage)
                ' Visible pages are keyed by caption. If two pages share a caption, the later one
                ' replaces the earlier one here, and only the later one is added back after the
                ' Clear below.
                For Each p As TabPage In tt.TabPages
                    currentPages(p.Text) = p
                Next
                ' 把「剛被按出來的這個」也加入字典
                currentPages(tabName) = pageToShow

                ' 清空目前的分頁區
                tt.TabPages.Clear()

                ' 根據最初的陣列順序，重新由左往右，一個一個把分頁塞回去
                For Each pName As String In originalTabOrder
                    ' Only captions in originalTabOrder are added back, so a page added after
                    ' RecordOriginalTabOrder ran does not return, and an empty list leaves the
                    ' control with no pages. Example: recorded A,B,C,D with B hidden shows A,C,D;
                    ' ShowTab("B") rebuilds the strip as A,B,C,D rather than appending B after D.
                    If currentPages.ContainsKey(pName) Then
                        tt.TabPages.Add(currentPages(pName))
                    End If
                Next
            End If
        End Sub
    End Class
    Public Class Call總點數管控Class
        ''' <summary>
        ''' The string literal is converted to DateTime when the object is constructed, through
        ''' Visual Basic's implicit string-to-date conversion. The same 1911 morning value seeds the
        ''' order-time fields of several strategy classes below.
        ''' </summary>
        Public 委託時間_大1 As DateTime = "1911/01/01 08:45:00"
        Public 委託時間_大2 As DateTime = "1911/01/01 08:45:00"
        Public 委託時間_小1 As DateTime = "1911/01/01 08:45:00"
        Public 委託時間_小2 As DateTime = "1911/01/01 08:45:00"
    End Class
    Public Class Put總點數管控Class
        Public 委託時間_大1 As DateTime = "1911/01/01 08:45:00"
        Public 委託時間_大2 As DateTime = "1911/01/01 08:45:00"
        Public 委託時間_小1 As DateTime = "1911/01/01 08:45:00"
        Public 委託時間_小2 As DateTime = "1911/01/01 08:45:00"

    End Class
    Public Class 保證金回收Class
        Public 委託時間_Call大1 As DateTime = "1911/01/01 08:45:00"
        Public 委託時間_Call大2 As DateTime = "1911/01/01 08:45:00"
        Public 委託時間_Call大3 As DateTime = "1911/01/01 08:45:00"

        Public 委託時間_Put大1 As DateTime = "1911/01/01 08:45:00"
        Public 委託時間_Put大2 As DateTime = "1911/01/01 08:45:00"
        Public 委託時間_Put大3 As DateTime = "1911/01/01 08:45:00"

    End Class
    Public Class 保證金回收2Class
        Public 委託時間_Call尋找 As DateTime = "1911/01/01 08:45:00"
        Public 委託時間_Put尋找 As DateTime = "1911/01/01 08:45:00"

    End Class
    ''' <summary>
    ''' 投資上限不足被退單 starts False, and all four timestamps share the 1911 starting value.
    ''' </summary>
    Public Class CP比值平衡法Class
        Public 委託時間_不介於1 As DateTime = "1911/01/01 08:45:00"
        Public 委託時間_不介於2 As DateTime = "1911/01/01 08:45:00"
        Public 委託時間_不介於3 As DateTime = "1911/01/01 08:45:00"
        Public 委託時間_口數失衡 As DateTime = "1911/01/01 08:45:00"
        Public 投資上限不足被退單 As Boolean


    End Class
    Public Class 點數試算Class
        Public CALL1 As Double
        Public CALL2 As Double
        Public CALL3 As Double
        Public CALL4 As Double

        Public PUT1 As Double

        Public PUT2 As Double
        Public PUT3 As Double
        Public PUT4 As Double

        ''' <summary>
        ''' This is the only field in the class with an initializer: 0.5 as a Decimal. The CALL,
        ''' PUT, 下限 and 上限 values are Doubles that start at 0.
        ''' </summary>
        Public 基礎策略中心點 As Decimal = 0.5D

        Public 下限1 As Double
        Public 下限2 As Double
        Public 下限3 As Double
        Public 下限4 As Double

        Public 上限1 As Double
        Public 上限2 As Double
        Public 上限3 As Double
        Public 上限4 As Double


        Public 定時執行時間 As DateTime
    End Class
    Public Class 雙賣建倉Class
        Public 委託時間 As DateTime = "1911/01/01 08:45:00"
        ''' <summary>
        ''' Built at construction from yesterday's date at 08:45:00, formatted to a string and then
        ''' parsed back to DateTime. The value therefore depends on the day the instance was
        ''' created, and nothing in this class refreshes it later.
        ''' </summary>
        Public 時間價值大於達到初始時間 As DateTime = Now.AddDays(-1).ToString("yyyy/MM/dd") & " 08:45:00"
        Public 時間價值大於達到 As Boolean = False
        Public 時間價值大於達到持續秒數 As Integer = 0 '第一次持續達到起始時間秒數
        Public 時間價值小於達到初始時間 As DateTime = Now.AddDays(-1).ToString("yyyy/MM/dd") & " 08:45:00"
        Public 時間價值小於達到 As Boolean = False
        Public 時間價值小於達到持續秒數 As Integer = 0 '第一次持續達到起始時間秒數

    End Class
    Public Class 雙買建倉Class
        Public 委託時間 As DateTime = "1911/01/01 08:45:00"

    End Class
    Public Class 穩步清倉Class
        Public 委託時間 As DateTime = "1911/01/01 08:45:00"

        ''' <summary>
        ''' Uses the same start-time, flag and seconds-counter pattern as 雙賣建倉Class, with a third
        ''' tracked condition for 獲利虧損 that has its own set of three fields.
        ''' </summary>
        Public 獲利虧損達到初始時間 As DateTime = Now.AddDays(-1).ToString("yyyy/MM/dd") & " 08:45:00"
        Public 獲利虧損達到 As Boolean = False
        Public 獲利虧損達到持續秒數 As Integer = 0 '第一次持續達到起始時間秒數
        Public 時間價值大於達到初始時間 As DateTime = Now.AddDays(-1).ToString("yyyy/MM/dd") & " 08:45:00"
        Public 時間價值大於達到 As Boolean = False
        Public 時間價值大於達到持續秒數 As Integer = 0 '第一次持續達到起始時間秒數
        Public 時間價值小於達到初始時間 As DateTime = Now.AddDays(-1).ToString("yyyy/MM/dd") & " 08:45:00"
        Public 時間價值小於達到 As Boolean = False
        Public 時間價值小於達到持續秒數 As Integer = 0 '第一次持續達到起始時間秒數



    End Class
    ''' <summary>
    ''' One instance holds a single set of parameters. Each side's bound can be given as points, 檔位
    ''' or strike, and each option has its own RB Boolean beside its value.
    ''' </summary>
    Public Class 指定清倉Class

        Public 委託時間 As DateTime = "1911/01/01 08:45:00"

        Public 總開關 As Boolean

        Public 立即啟動 As Boolean
        Public 重啟總開關狀態 As String
        Public 價位 As String
        Public 口數 As Integer
        Public 秒數 As Integer
        Public 下限點數RB As Boolean
        Public 下限點數 As Double
        Public 下限檔位RB As Boolean
        Public 下限檔位 As String
        Public 下限履約價RB As Boolean
        Public 下限履約價 As String
        Public 上限點數RB As Boolean
        Public 上限點數 As Double
        Public 上限檔位RB As Boolean
        Public 上限檔位 As String
        Public 上限履約價RB As Boolean
        Public 上限履約價 As String
        Public 庫存BS As String
        Public 庫存CP As String

        ''' <summary>
        ''' Three schedule slots, each pairing a 定時啟動 flag with the 預約時間 of the same number.
        ''' </summary>
        Public 定時啟動1 As Boolean
        Public 定時啟動2 As Boolean
        Public 定時啟動3 As Boolean
        Public 預約時間1 As DateTime
        Public 預約時間2 As DateTime
        Public 預約時間3 As DateTime
    End Class
    Public Class 花式下單Class

        Public 總開關 As Boolean
        Public 刪單秒數 As Integer

        ''' <summary>
        ''' Declaring (19) gives 20 elements, indices 0 to 19, in every array of this class, so the
        ''' value arrays and the control arrays share one index range. The control arrays hold
        ''' Nothing until they are filled.
        ''' </summary>
        Public 買賣權(19) As String
        Public 履約價(19) As String
        Public 買賣(19) As String
        Public 價位(19) As String
        Public 口數(19) As Integer
        Public 間隔秒(19) As Integer
        Public 下單次數(19) As Integer
        Public 保證金(19) As Integer
        Public 倒數計時(19) As String
        Public 已跑次數(19) As String

        Public 狀態ButtonList(19) As Button
        Public 買賣權CBList(19) As ComboBox
        Public 履約價CBList(19) As ComboBox
        Public 買賣CBList(19) As ComboBox
        Public 價位CBList(19) As ComboBox
        Public 口數NumUpDownList(19) As NumericUpDown
        Public 間隔秒NumUpDownList(19) As NumericUpDown
        Public 下單次數NumUpDownList(19) As NumericUpDown
        Public 保證金NumUpDownList(19) As NumericUpDown
        Public 倒數計時NumUpDownList(19) As NumericUpDown
        Public 已跑次數NumUpDownList(19) As NumericUpDown
        Public 狀態備註TextBoxList(19) As TextBox

        '已實現可接續執行的架構
        Public 委託時間(19) As DateTime
        ''' <summary>
        ''' Exists only in this class, not in 花式下單2Class, and starts False.
        ''' </summary>
        Public 已設定初始默認 As Boolean

    End Class

    ''' <summary>
    ''' Same layout as 花式下單Class, except that 檔位 and 檔位CBList replace 履約價 and its combo boxes, and
    ''' there is no 已設定初始默認 flag.
    ''' </summary>
    Public Class 花式下單2Class

        Public 總開關 As Boolean
        Public 刪單秒數 As Integer

        Public 買賣權(19) As String
        Public 檔位(19) As String
        Public 買賣(19) As String
        Public 價位(19) As String
        Public 口數(19) As Integer
        Public 間隔秒(19) As Integer
        Public 下單次數(19) As Integer
        Public 保證金(19) As Integer
        Public 倒數計時(19) As String
        Public 已跑次數(19) As String

        Public 狀態ButtonList(19) As Button
        Public 買賣權CBList(19) As ComboBox
        Public 檔位CBList(19) As ComboBox
        Public 買賣CBList(19) As ComboBox
        Public 價位CBList(19) As ComboBox
        Public 口數NumUpDownList(19) As NumericUpDown
        Public 間隔秒NumUpDownList(19) As NumericUpDown
        Public 下單次數NumUpDownList(19) As NumericUpDown
        Public 保證金NumUpDownList(19) As NumericUpDown
        Public 倒數計時NumUpDownList(19) As NumericUpDown
        Public 已跑次數NumUpDownList(19) As NumericUpDown
        Public 狀態備註TextBoxList(19) As TextBox

        '已實現可接續執行的架構
        Public 委託時間(19) As DateTime

    End Class
    Partial Public Class 加碼策略Class

        ''' <summary>
        ''' The class is declared Partial, so other source files can add members to it. 紀錄時間價值時間 has
        ''' no initializer and starts at DateTime.MinValue.
        ''' </summary>
        Public 總開關 As Boolean
        Public 刪單秒數 As Integer
        Public 設定振幅 As Double

        Public 紀錄時間價值時間 As DateTime

    End Class

End Class
