' Places margin-recovery buy orders for options when available funds drop below a threshold, and
' saves that feature's settings. 保證金回收2sub receives the current Call and Put sell and buy lot
' counts, checks timing and account state, then picks the Call side, the Put side or both. For
' each side it resolves a contract through Find價內外OP, builds order fields through BSOP_M2 and
' sends them with Order once volume and per-side delays allow. 保證金回收2參數Save copies the form
' controls into the fields that 保證金回收2sub reads, so the settings take effect only after it runs.
Imports System.IO
Imports System.Net.Sockets
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Text

Imports System.Drawing
Imports Telegram.Bot
Imports Telegram.Bot.Types
Imports Telegram.Bot.Args
Imports Package
Imports TradeCom
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Sheets.v4
Imports Google.Apis.Services
Imports Google.Apis.Sheets.v4.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb

Imports Microsoft.Win32
Imports System.Media

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The four counts are the current holdings per side. Each side is throttled by its own
    ''' last-order time in 保證金回收2.委託時間_Call尋找 or 委託時間_Put尋找, so calling this often places at most
    ''' one order per side per configured interval.
    ''' </summary>
    Public Sub 保證金回收2sub(ByVal Call賣方口數 As Integer, ByVal Call買方口數 As Integer, ByVal Put賣方口數 As Integer, ByVal Put買方口數 As Integer)

        ' Nothing runs once 180 seconds have passed since 最後組拆時間. The flag lets the timeout log be
        ' written once per expiry, and the Else branch clears it so the next expiry is logged
        ' again.
        If 最後組拆時間.AddSeconds(180) < Now Then
            If Not 已寫過保證金回收2超時Log Then
                writeLog("最後組拆時間 = " & 最後組拆時間 & "  超過三分鐘不執行 保證金回收2", False)
                已寫過保證金回收2超時Log = True
            End If
        Else

            已寫過保證金回收2超時Log = False

            ' Label115 turns red and the method stops whenever 組拆後查帳務後尚未成交 is False; the label
            ' goes back to the normal text colour once it is True.
            If Not 組拆後查帳務後尚未成交 Then
                Label115.ForeColor = System.Drawing.Color.Red
                Exit Sub
            Else
                Label115.ForeColor = SystemColors.ControlText
            End If

            ' IIf evaluates both arguments, so both 實際帳務 and 虛擬帳務 are read whichever account
            ' 虛擬checkbox selects.
            Dim 可動用金額tmp As Double = IIf(Not 虛擬checkbox, 實際帳務.可動用金額, 虛擬帳務.可動用金額)
            Dim 權益總值tmp As Double = IIf(Not 虛擬checkbox, 實際帳務.權益總值, 虛擬帳務.權益總值)

            ' The threshold is a fixed amount by default. In percent mode it becomes a share of
            ' equity: 30 percent of 權益總值 1,000,000 gives CInt(30 * 0.01 * 1,000,000) = 300,000.
            Dim 保證金回收2餘額低於tmp As Integer = 保證金回收2餘額低於
            If 保證金回收2餘額低於趴RB Then 保證金回收2餘額低於tmp = CInt(保證金回收2餘額低於趴 * 0.01 * 權益總值tmp)

            ' Orders are considered only while available funds are below the threshold. With the
            ' example above, 250,000 available is below 300,000, so the method continues.
            If 可動用金額tmp < 保證金回收2餘額低於tmp Then

                Dim msg As String = "保證金回收2:" & "可動用金額tmp=" & 可動用金額tmp & " 保證金回收2餘額低於tmp=" & 保證金回收2餘額低於tmp & " 權益總值=" & 權益總值tmp & " " & IIf(保證金回收2餘額低於趴RB, "用%數=" & 保證金回收2餘額低於趴, "用錢=" & 保證金回收2餘額低於)
                ' The status message is logged only when its text differs from the last one, which
                ' keeps repeated calls from flooding the log.
                If msg <> 上次保證金回收2金額Log Then
                    writeLog(msg, False)
                    上次保證金回收2金額Log = msg
                End If

                Dim 停買Call As Boolean = False
                ' Stop-buying applies when net long lots reach the limit. With 5 Call buys, 2 Call
                ' sells and a limit of 3, the result is 5 - 2 = 3 >= 3, so Call buys stop. The Put
                ' check below works the same way.
                If 保證金回收2停買Call AndAlso Abs(Call買方口數) - Abs(Call賣方口數) >= 保證金回收2停買Call口數 Then 停買Call = True

                Dim 停買Put As Boolean = False
                If 保證金回收2停買Put AndAlso Abs(Put買方口數) - Abs(Put賣方口數) >= 保證金回收2停買Put口數 Then 停買Put = True

                Dim 可以雙邊同時下 As Boolean = False
                ' The two net short positions are compared without Abs. Call sells 10 and buys 2
                ' give 8; Put sells 6 and buys 1 give 5. The gap of 3 allows both sides when the
                ' setting is 3 or more.
                If Abs((Call賣方口數 - Call買方口數) - (Put賣方口數 - Put買方口數)) <= 保證金回收2雙方差距小口數 Then 可以雙邊同時下 = True

                Dim msg2 As String = "保證金回收2 # : 停止買CALL=" & 停買Call & " 停止買PUT=" & 停買Put & " 可以雙邊同時下=" & 可以雙邊同時下 & " 智能下單=" & 保證金回收2智能下單
                If msg2 <> 上次保證金回收2狀態Log Then
                    writeLog(msg2, False)
                    上次保證金回收2狀態Log = msg2
                End If

                ' Smart mode chooses sides from the balance between Call and Put. Otherwise each
                ' side is governed only by its own 尋找 checkbox.
                If 保證金回收2智能下單 Then

                    ' Both sides can be ordered in the same call here. Each side still waits for
                    ' its own interval and needs a valid at-the-money index.
                    If 可以雙邊同時下 Then
                        'C
                        If Now >= 保證金回收2.委託時間_Call尋找.AddSeconds(保證金回收2Call尋找秒數) AndAlso 價平履約價index >= 0 Then
                            ' Element 2 of the comma-separated result is the contract code. A
                            ' result with fewer than three fields leaves oc empty, and no order is
                            ' built.
                            Dim ary() As String = Split(Find價內外OP("C", 保證金回收2Call尋找檔位), ",")
                            Dim oc As String = ""
                            If UBound(ary) >= 2 Then
                                oc = ary(2)
                            End If
                            If oc <> "" Then
                                ' BSOP_M2 returns comma-separated order fields. Fields 0 to 6 go
                                ' straight to Order, and field 6 is also the key used to look up
                                ' the contract's volume in Symbol.
                                Dim orderAry As String() = Split(BSOP_M2(oc, "B", 保證金回收2Call尋找口數, 保證金回收2Call尋找價位), ",")
                                ' The order-time stamp is refreshed only inside this branch. While
                                ' Call buying is stopped the stamp stays old, so the interval
                                ' check keeps passing on every call.
                                If Not 停買Call Then

                                    ' An order is sent only if the contract is in Symbol and its
                                    ' traded volume reaches 保證金回收2不下總量低於. A low-volume skip still
                                    ' refreshes the order time, so the next attempt waits a full
                                    ' interval.
                                    If Symbol.ContainsKey(orderAry(6)) AndAlso Symbol(orderAry(6)).成交量 >= 保證金回收2不下總量低於 Then
                                        writeLog("保證金回收2 Call: 可用保證金=" & 可動用金額tmp & " 設定保證金餘額低於=" & 保證金回收2餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                        writeLog("智能下單=" & 保證金回收2智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                        writeLog("商品代碼:" & oc, True)
                                        writeLog("檔位、口數、價位:" & 保證金回收2Call尋找檔位 & "、" & 保證金回收2Call尋找口數 & "、" & 保證金回收2Call尋找價位, True)
                                        ' The first argument is the inverse of SimOrderCheckBox,
                                        ' so that checkbox decides whether Order receives True or
                                        ' False. The last argument tags the order with its source.
                                        Order(Not SimOrderCheckBox.Checked, orderAry(0), orderAry(1), orderAry(2), orderAry(3), orderAry(4), orderAry(5), orderAry(6), "保證金回收2_Call尋找")
                                    Else
                                        writeLog("保證金回收2總量低於，略過此次下單", False)
                                    End If

                                    保證金回收2.委託時間_Call尋找 = Now.ToString("yyyy/MM/dd HH:mm:ss")
                                    ' The new stamp is a whole-second text time. With a 30-second
                                    ' setting, a stamp of 10:00:00 makes the next Call attempt
                                    ' eligible at 10:00:30.
                                    writeLog("保證金回收2.委託時間_Call尋找 = " & 保證金回收2.委託時間_Call尋找, False)
                                End If
                            End If
                        End If

                        'P
                        If Now >= 保證金回收2.委託時間_Put尋找.AddSeconds(保證金回收2Put尋找秒數) AndAlso 價平履約價index >= 0 Then
                            Dim ary() As String = Split(Find價內外OP("P", 保證金回收2Put尋找檔位), ",")
                            Dim op As String = ""
                            If UBound(ary) >= 2 Then
                                op = ary(2)
                            End If
                            If op <> "" Then
                                Dim orderAry As String() = Split(BSOP_M2(op, "B", 保證金回收2Put尋找口數, 保證金回收2Put尋找價位), ",")
                                If Not 停買Put Then

                                    If Symbol.ContainsKey(orderAry(6)) AndAlso Symbol(orderAry(6)).成交量 >= 保證金回收2不下總量低於 Then
                                        writeLog("保證金回收2 Put: 可用保證金=" & 可動用金額tmp & " 設定保證金餘額低於=" & 保證金回收2餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                        writeLog("智能下單=" & 保證金回收2智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                        writeLog("商品代碼:" & op, True)
                                        writeLog("檔位、口數、價位:" & 保證金回收2Put尋找檔位 & "、" & 保證金回收2Put尋找口數 & "、" & 保證金回收2Put尋找價位, True)
                                        Order(Not SimOrderCheckBox.Checked, orderAry(0), orderAry(1), orderAry(2), orderAry(3), orderAry(4), orderAry(5), orderAry(6), "保證金回收2_Put尋找")
                                    Else
                                        writeLog("保證金回收2總量低於，略過此次下單", False)
                                    End If

                                    保證金回收2.委託時間_Put尋找 = Now.ToString("yyyy/MM/dd HH:mm:ss")
                                    writeLog("保證金回收2.委託時間_Put尋找 = " & 保證金回收2.委託時間_Put尋找, False)
                                End If
                            End If
                        End If

                    ElseIf Call賣方口數 - Call買方口數 >= Put賣方口數 - Put買方口數 Then

                        ' When the sides are too far apart, only the side with the larger net
                        ' short position is bought. A tie goes to Call; in the 8 versus 5 example
                        ' with a gap limit of 2, only Call is ordered.
                        If Now >= 保證金回收2.委託時間_Call尋找.AddSeconds(保證金回收2Call尋找秒數) AndAlso 價平履約價index >= 0 Then
                            Dim ary() As String = Split(Find價內外OP("C", 保證金回收2Call尋找檔位), ",")
                            Dim oc As String = ""
                            If UBound(ary) >= 2 Then
                                oc = ary(2)
                            End If
                            If oc <> "" Then
                                Dim orderAry As String() = Split(BSOP_M2(oc, "B", 保證金回收2Call尋找口數, 保證金回收2Call尋找價位), ",")
                                If Not 停買Call Then

                                    If Symbol.ContainsKey(orderAry(6)) AndAlso Symbol(orderAry(6)).成交量 >= 保證金回收2不下總量低於 Then
                                        writeLog("保證金回收2 Call: 可用保證金=" & 可動用金額tmp & " 設定保證金餘額低於=" & 保證金回收2餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                        writeLog("智能下單=" & 保證金回收2智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                        writeLog("商品代碼:" & oc, True)
                                        writeLog("檔位、口數、價位:" & 保證金回收2Call尋找檔位 & "、" & 保證金回收2Call尋找口數 & "、" & 保證金回收2Call尋找價位, True)
                                        Order(Not SimOrderCheckBox.Checked, orderAry(0), orderAry(1), orderAry(2), orderAry(3), orderAry(4), orderAry(5), orderAry(6), "保證金回收2_Call尋找")
                                    Else
                                        writeLog("保證金回收2總量低於，略過此次下單", False)
                                    End If

                                    保證金回收2.委託時間_Call尋找 = Now.ToString("yyyy/MM/dd HH:mm:ss")
                                    writeLog("保證金回收2.委託時間_Call尋找 = " & 保證金回收2.委託時間_Call尋找, False)
                                End If
                            End If
                        End If

                    Else

                        ' The Put side is ordered alone when the Put net short position is
                        ' strictly larger.
                        If Now >= 保證金回收2.委託時間_Put尋找.AddSeconds(保證金回收2Put尋找秒數) AndAlso 價平履約價index >= 0 Then
                            Dim ary() As String = Split(Find價內外OP("P", 保證金回收2Put尋找檔位), ",")
                            Dim op As String = ""
                            If UBound(ary) >= 2 Then
                                op = ary(2)
                            End If
                            If op <> "" Then
                                Dim orderAry As String() = Split(BSOP_M2(op, "B", 保證金回收2Put尋找口數, 保證金回收2Put尋找價位), ",")
                                If Not 停買Put Then

                                    If Symbol.ContainsKey(orderAry(6)) AndAlso Symbol(orderAry(6)).成交量 >= 保證金回收2不下總量低於 Then
                                        writeLog("保證金回收2 Put: 可用保證金=" & 可動用金額tmp & " 設定保證金餘額低於=" & 保證金回收2餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                        writeLog("智能下單=" & 保證金回收2智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                        writeLog("商品代碼:" & op, True)
                                        writeLog("檔位、口數、價位:" & 保證金回收2Put尋找檔位 & "、" & 保證金回收2Put尋找口數 & "、" & 保證金回收2Put尋找價位, True)
                                        Order(Not SimOrderCheckBox.Checked, orderAry(0), orderAry(1), orderAry(2), orderAry(3), orderAry(4), orderAry(5), orderAry(6), "保證金回收2_Put尋找")
                                    Else
                                        writeLog("保證金回收2總量低於，略過此次下單", False)
                                    End If

                                    保證金回收2.委託時間_Put尋找 = Now.ToString("yyyy/MM/dd HH:mm:ss")
                                    writeLog("保證金回收2.委託時間_Put尋找 = " & 保證金回收2.委託時間_Put尋找, False)
                                End If
                            End If
                        End If

                    End If

                Else

                    'C
                    If 保證金回收2Call尋找 Then
                        ' In the non-smart branch the stop-buying and volume rules still apply,
                        ' but the 雙邊 balance is ignored.
                        If Now >= 保證金回收2.委託時間_Call尋找.AddSeconds(保證金回收2Call尋找秒數) AndAlso 價平履約價index >= 0 Then
                            Dim ary() As String = Split(Find價內外OP("C", 保證金回收2Call尋找檔位), ",")
                            Dim oc As String = ""
                            If UBound(ary) >= 2 Then
                                oc = ary(2)
                            End If
                            If oc <> "" Then
                                Dim orderAry As String() = Split(BSOP_M2(oc, "B", 保證金回收2Call尋找口數, 保證金回收2Call尋找價位), ",")
                                If Not 停買Call Then

                                    If Symbol.ContainsKey(orderAry(6)) AndAlso Symbol(orderAry(6)).成交量 >= 保證金回收2不下總量低於 Then
                                        writeLog("保證金回收2 Call: 可用保證金=" & 可動用金額tmp & " 設定保證金餘額低於=" & 保證金回收2餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                        writeLog("智能下單=" & 保證金回收2智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                        writeLog("商品代碼:" & oc, True)
                                        writeLog("檔位、口數、價位:" & 保證金回收2Call尋找檔位 & "、" & 保證金回收2Call尋找口數 & "、" & 保證金回收2Call尋找價位, True)
                                        Order(Not SimOrderCheckBox.Checked, orderAry(0), orderAry(1), orderAry(2), orderAry(3), orderAry(4), orderAry(5), orderAry(6), "保證金回收2_Call尋找")
                                    Else
                                        writeLog("保證金回收2總量低於，略過此次下單", False)
                                    End If

                                    保證金回收2.委託時間_Call尋找 = Now.ToString("yyyy/MM/dd HH:mm:ss")
                                    writeLog("保證金回收2.委託時間_Call尋找 = " & 保證金回收2.委託時間_Call尋找, False)
                                End If
                            End If
                        End If
                    End If

                    'P
                    If 保證金回收2Put尋找 Then
                        ' The Put side is checked after the Call side in the same call, so both
                        ' can be ordered in one pass when both checkboxes are on.
                        If Now >= 保證金回收2.委託時間_Put尋找.AddSeconds(保證金回收2Put尋找秒數) AndAlso 價平履約價index >= 0 Then
                            Dim ary() As String = Split(Find價內外OP("P", 保證金回收2Put尋找檔位), ",")
                            Dim op As String = ""
                            If UBound(ary) >= 2 Then
                                op = ary(2)
                            End If
                            If op <> "" Then
                                Dim orderAry As String() = Split(BSOP_M2(op, "B", 保證金回收2Put尋找口數, 保證金回收2Put尋找價位), ",")
                                If Not 停買Put Then

                                    If Symbol.ContainsKey(orderAry(6)) AndAlso Symbol(orderAry(6)).成交量 >= 保證金回收2不下總量低於 Then
                                        writeLog("保證金回收2 Put: 可用保證金=" & 可動用金額tmp & " 設定保證金餘額低於=" & 保證金回收2餘額低於tmp & " 可以雙邊同時下=" & 可以雙邊同時下, True)
                                        writeLog("智能下單=" & 保證金回收2智能下單 & " 庫存口數(C賣、C買、P賣、P買)=" & Call賣方口數 & "、" & Call買方口數 & "、" & Put賣方口數 & "、" & Put買方口數, True)
                                        writeLog("商品代碼:" & op, True)
                                        writeLog("檔位、口數、價位:" & 保證金回收2Put尋找檔位 & "、" & 保證金回收2Put尋找口數 & "、" & 保證金回收2Put尋找價位, True)
                                        Order(Not SimOrderCheckBox.Checked, orderAry(0), orderAry(1), orderAry(2), orderAry(3), orderAry(4), orderAry(5), orderAry(6), "保證金回收2_Put尋找")
                                    Else
                                        writeLog("保證金回收2總量低於，略過此次下單", False)
                                    End If

                                    保證金回收2.委託時間_Put尋找 = Now.ToString("yyyy/MM/dd HH:mm:ss")
                                    writeLog("保證金回收2.委託時間_Put尋找 = " & 保證金回收2.委託時間_Put尋找, False)
                                End If
                            End If
                        End If
                    End If

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Copies every margin-recovery control into its field before anything else can read it. When
    ''' save is True the same data is also stored as a preset named myname.
    ''' </summary>
    Public Sub 保證金回收2參數Save(ByVal myname As String, Optional ByVal save As Boolean = False)

        writeLog("保證金回收2參數Save  myname=" & myname & "  save=" & save, False)

        ' Values are appended in a fixed order, each followed by a comma, so the text ends with a
        ' trailing comma. A value's position is its only identifier, so adding or reordering a
        ' field changes the file layout.
        Dim s As String = ""

        保證金回收2總開關 = 保證金回收2總開關CheckBox.Checked
        ' Boolean values are concatenated as the text True or False.
        s &= 保證金回收2總開關 & ","
        保證金回收2Call尋找 = 保證金回收2Call尋找CheckBox.Checked
        s &= 保證金回收2Call尋找 & ","
        保證金回收2Put尋找 = 保證金回收2Put尋找CheckBox.Checked
        s &= 保證金回收2Put尋找 & ","

        保證金回收2Call尋找檔位 = 保證金回收2Call尋找檔位ComboBox.Text
        s &= 保證金回收2Call尋找檔位 & ","
        保證金回收2Put尋找檔位 = 保證金回收2Put尋找檔位ComboBox.Text
        s &= 保證金回收2Put尋找檔位 & ","
        保證金回收2Call尋找價位 = 保證金回收2Call尋找價位ComboBox.Text
        s &= 保證金回收2Call尋找價位 & ","
        保證金回收2Put尋找價位 = 保證金回收2Put尋找價位ComboBox.Text
        s &= 保證金回收2Put尋找價位 & ","
        保證金回收2Call尋找口數 = 保證金回收2Call尋找口數NumericUpDown.Value
        s &= 保證金回收2Call尋找口數 & ","
        保證金回收2Put尋找口數 = 保證金回收2Put尋找口數NumericUpDown.Value
        s &= 保證金回收2Put尋找口數 & ","
        保證金回收2Call尋找秒數 = 保證金回收2Call尋找秒數NumericUpDown.Value
        s &= 保證金回收2Call尋找秒數 & ","
        保證金回收2Put尋找秒數 = 保證金回收2Put尋找秒數NumericUpDown.Value
        s &= 保證金回收2Put尋找秒數 & ","
        保證金回收2日盤刪單秒數 = 保證金回收2日盤刪單秒數NumericUpDown.Value
        s &= 保證金回收2日盤刪單秒數 & ","
        保證金回收2日盤刪單 = 保證金回收2日盤刪單CheckBox.Checked
        s &= 保證金回收2日盤刪單 & ","

        保證金回收2不下總量低於 = 保證金回收2不下總量低於NumericUpDown.Value
        s &= 保證金回收2不下總量低於 & ","

        保證金回收2雙方差距小口數 = 保證金回收2雙方差距小口數NumericUpDown.Value
        s &= 保證金回收2雙方差距小口數 & ","
        保證金回收2智能下單 = 保證金回收2智能下單CheckBox.Checked
        s &= 保證金回收2智能下單 & ","
        保證金回收2餘額低於 = 保證金回收2餘額低於NumericUpDown.Value
        s &= 保證金回收2餘額低於 & ","
        保證金回收2停買Call = 保證金回收2停買CallCheckBox.Checked
        s &= 保證金回收2停買Call & ","
        保證金回收2停買Put = 保證金回收2停買PutCheckBox.Checked
        s &= 保證金回收2停買Put & ","
        保證金回收2停買Call口數 = 保證金回收2停買Call口數NumericUpDown.Value
        s &= 保證金回收2停買Call口數 & ","
        保證金回收2停買Put口數 = 保證金回收2停買Put口數NumericUpDown.Value
        s &= 保證金回收2停買Put口數 & ","

        保證金回收2餘額低於RB = 保證金回收2餘額低於RadioButton.Checked
        ' Both radio-button states are written even though only one can be checked. 保證金回收2sub
        ' reads only the percent flag to choose the threshold mode.
        s &= 保證金回收2餘額低於RB & ","
        保證金回收2餘額低於趴RB = 保證金回收2餘額低於趴RadioButton.Checked
        s &= 保證金回收2餘額低於趴RB & ","
        保證金回收2餘額低於趴 = 保證金回收2餘額低於趴NumericUpDown.Value
        s &= 保證金回收2餘額低於趴 & ","

        保證金回收2重啟總開關狀態 = 保證金回收2重啟總開關狀態ComboBox.Text
        s &= 保證金回收2重啟總開關狀態 & ","

        writeLog("保證金回收2參數Save data=" & s, False)

        ' The working settings file is overwritten on every call, whether or not a named preset is
        ' saved.
        System.IO.File.WriteAllText((mydocpath & "\conf\MarginRecycle2Setup.txt"), s, System.Text.Encoding.UTF8)

        If save Then
            ' The preset file name comes straight from myname, and an existing preset with that
            ' name is replaced.
            System.IO.File.WriteAllText((mydocpath & "\conf\para\" & myname & ".txt"), s, System.Text.Encoding.UTF8)
            MsgBox("保證金回收2參數Save  " & myname)
        End If

        保證金回收2ApplyColorChange(Nothing, EventArgs.Empty)
        ' The colour handler is called directly with placeholder arguments, and the tab control is
        ' invalidated so it repaints with the new state.
        TabControl2.Invalidate()

    End Sub

End Class
