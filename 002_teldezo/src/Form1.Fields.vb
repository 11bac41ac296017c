Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Delegate Sub ReloadMenu()

#Region "授權"
    Private 凱基授權碼解碼 As String
    Private 授權_身分別, 授權_身分證字號, 授權_期貨帳號, 授權_額度 As String
    Public 授權_期貨帳號隱藏 As String
    Private 授權_期限 As Date
    Private 授權_AllUser, 授權_只能虛擬 As Boolean
#End Region

#Region "委託與成交回報"
    ''' <summary>
    ''' At most one pending delayed recheck per order number, for fills whose grid row was not found
    ''' yet; it is removed once the row appears, so the fill is not applied twice.
    ''' </summary>
    Private ReFindDict As New Dictionary(Of String, ReFindParams)
    ''' <summary>
    ''' A fill report uses the 總成交量 stored here instead of its own dealQty for the grid and for
    ''' queued rechecks.
    ''' </summary>
    Private 凱基已成交單號Dic As New Dictionary(Of String, 凱基已成交單號Class)
    Private 凱基委託回報回補暫存_Dic As New Dictionary(Of String, Package.PT02010)
    Private 凱基成交回報回補暫存_Dic As New Dictionary(Of String, Package.PT02011)
    ''' <summary>
    ''' CNT of the broker's acknowledgement → the source that placed the order.
    ''' </summary>
    Private thisCNT_Dic As New Dictionary(Of String, String)
    ''' <summary>
    ''' Request id of an order sent → the source that placed it.
    ''' </summary>
    Private RequestID_dic As New Dictionary(Of Long, String)
    ''' <summary>
    ''' Only live fill reports set this, never backfilled ones.
    ''' </summary>
    Private 最後收到成交回報時間 As Date
    Private 組拆動作List As New List(Of 組拆動作Class)
    ''' <summary>
    ''' Every live fill report clears this.
    ''' </summary>
    Private 組拆後查帳務後尚未成交 As Boolean
#End Region

#Region "報價與選擇權"
    Private 凱基報價連線成功 As Boolean
    Private ServerTime As String = ""
    Private MX期貨買價, MX期貨賣價, MX期貨參考價 As Double
    Private MX期貨中文 As String
    Private 下午盤重取最後一筆全商品價格Dic As New Dictionary(Of String, Boolean)
    Private 盤中超過60秒沒收到報價 As Boolean
    Private 選擇的契約 As String = ""
    Private 選擇權結算日 As Date
    Private 選擇權剩餘日 As Double
    Private 近月英C, 近月英P As String
#End Region

#Region "帳務"
    ''' <summary>
    ''' Simulated fills charge 自設手續費 once per lot for a single leg and twice per lot for a combo.
    ''' </summary>
    Private 選擇權A值, 選擇權B值, 自設手續費 As Double
    Private 重設初始資金_時間 As String = ""
    Private 已經收到帳務回報 As Boolean
    Private 已經收到帳務回報_最後時間 As Date
    Private 正在更新部位 As Boolean
#End Region

#Region "程式"
    Private 花式下單有執行, 花式下單2有執行 As Boolean
    Private 穩步清倉結束作業次數 As Integer
    Private 金鑰_IC As Boolean
    Private isClosingHandled As Boolean
    Private 程式開啟時間 As Date
    ''' <summary>
    ''' Set once when the form is built, so each run logs to one file named by its start time to the
    ''' second.
    ''' </summary>
    Private LogFilename As String = "Log_" & Now.ToString("yyyyMMddHHmmss") & ".txt"
    Private OrderLogTemp As String = ""
    Private myTimer2 As System.Threading.Timer
    Private cts As New System.Threading.CancellationTokenSource
#End Region
End Class
