' Stepwise closing of an options book: each call to 穩步清倉sub may place one closing order for the
' largest in-the-money position on the heavier side, and it decides when that closing mode
' switches on or off. The mode is switched on by 穩步清倉立即啟動CheckBox, which this file checks from
' three triggers: scheduled times, a profit-rate band held for a set time, or TG_時間價值 staying
' above or below a level for a set time. Each trigger first runs 穩步清倉啟動後關閉其他策略 to switch off the
' other strategies, then checks the box. The mode switches off again after no closable position is
' found enough times in a row. At that point 穩步清倉完畢後啟動其他策略 re-enables the strategies chosen for
' restart. All coordination goes through Form1 fields, the 穩步清倉 state object and the form's
' checkboxes.
Imports System.Math
Imports System.Data.OleDb

Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports Microsoft.Win32
Imports System.Net.Mail
Imports AxTradeCom
Imports KGI.Rino
Imports System.Threading.Thread
Imports System.Drawing.Drawing2D
Imports Telegram.Bot
Imports Telegram.Bot.Types
Imports Telegram.Bot.Types.InputFiles
Imports Telegram.Bot.Types.ReplyMarkups
Imports TradeL

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 穩步清倉Sub
    ''' </summary>
    Sub 穩步清倉sub(CallPoint As Decimal, PutPoint As Decimal)

        '時間到就執行
        If Now >= 穩步清倉.委託時間.AddSeconds(穩步清倉秒數) Then
            ' Orders are spaced by at least 穩步清倉秒數 seconds from 穩步清倉.委託時間, and they are only
            ' placed while the immediate-start box is checked.
            If 穩步清倉立即啟動CheckBox.Checked = True Then

                ' With the 點數均低 switch on and both totals at or below the threshold, the GoTo
                ' jumps to the end of the Sub. That skips the scheduled, profit-rate and
                ' time-value checks for this call, and it leaves 委託時間 unchanged, so the same test
                ' repeats on the next call.
                If 穩步清倉點數均低 = True AndAlso CallPoint <= 穩步清倉點數均低點 AndAlso PutPoint <= 穩步清倉點數均低點 Then
                    GoTo writelog1
                Else
                    ' This log line is also written when the 點數均低 switch is off, because any case
                    ' that does not jump away ends up in this Else branch.
                    writeLog("穩步清倉 不符合暫緩作業 CALL/PUT總點數均低於=" & 穩步清倉點數均低點 & "  Call總點數=" & CallPoint & "  Put總點數=" & PutPoint & "  點數均低開關=" & 穩步清倉點數均低)
                End If


                穩步清倉.委託時間 = Now
                ' 委託時間 was just reset to Now, so the next order on this path is at least 穩步清倉秒數
                ' seconds away, whether or not an order is actually placed below.
                writeLog("穩步清倉.委託時間=" & 穩步清倉.委託時間)


                ' The side with the larger total points is reduced. A tie counts as the Call side.
                ' On that side the short call is bought back or the long put is sold.
                If CallPoint >= PutPoint Then
                    'CALL方點數較大

                    Dim CallPutOP1 As String = Find最價內OP有部位("C", "空")
                    ' Each Find result is either empty or a "code,quantity" string, for example
                    ' "ABC12345,-3", which gives the code ABC12345 and 3 lots after Abs.
                    Dim CallPutOP2 As String = Find最價內OP有部位("P", "多")
                    Dim CallOP1 As String = ""
                    Dim PutOP1 As String = ""
                    Dim CallOP1數量 As Integer = 0
                    Dim PutOP1數量 As Integer = 0

                    If CallPutOP1 <> "" Then
                        ' The empty third argument to Split keeps its default limit, so every
                        ' comma splits. Element 0 is the contract code and element 1 is the signed
                        ' quantity.
                        Dim tmample As String() = Split(CallPutOP1, ",",)
                        CallOP1 = tmample(0)
                        ' Abs is taken because short positions may come back as negative
                        ' quantities, while Order receives an unsigned lot count.
                        CallOP1數量 = Abs(CInt(tmample(1)))
                        '數字顯示用完整合約代碼 若要下單時要修改 最後一位合約
                        If 穩步清倉不處理 AndAlso Symbol(CallOP1).買價 <= 穩步清倉不處理點 Then
                            ' Clearing the code drops this leg from the decision below, and its
                            ' quantity is left as parsed. A leg whose bid is at or below 穩步清倉不處理點
                            ' is therefore never closed while the 不處理 switch is on.
                            writeLog("穩步清倉 點數太小不處理  " & CallOP1 & " 點數太小")
                            CallOP1 = ""
                        End If

                    End If
                    If CallPutOP2 <> "" Then
                        Dim tmample As String() = Split(CallPutOP2, ",",)
                        PutOP1 = tmample(0)
                        PutOP1數量 = Abs(CInt(tmample(1)))
                        '數字顯示用完整合約代碼 若要下單時要修改 最後一位合約
                        If 穩步清倉不處理 AndAlso Symbol(PutOP1).買價 <= 穩步清倉不處理點 Then
                            writeLog("穩步清倉 點數太小不處理  " & PutOP1 & " 點數太小")
                            PutOP1 = ""
                        End If
                    End If

                    ' The quantities logged here are the held lots before the 穩步清倉口數 cap is
                    ' applied.
                    writeLog("穩步清倉 CALL總點數較大 CALL=" & CallPoint & " PUT=" & PutPoint & " CALL空頭代碼=" & CallOP1 & " PUT多頭代碼=" & PutOP1 & " CALL空頭口數=" & CallOP1數量 & " PUT多頭口數=" & PutOP1數量, True)

                    ' When both legs are still eligible, only one order is sent per call: the leg
                    ' with the higher bid. A tie goes to the short call.
                    If CallOP1 <> "" AndAlso PutOP1 <> "" Then
                        'CALL方與PUT方都有部位
                        If Symbol(CallOP1).買價 >= Symbol(PutOP1).買價 Then
                            ' "B" buys back the short call. The order price comes from
                            ' CheckOPOrderPrice, using the 穩步清倉價位 setting.
                            Dim mp As Double = MODULE1.CheckOPOrderPrice("B", CallOP1, 穩步清倉價位)
                            ' The lot count is capped per order. For example, 穩步清倉口數 = 2 with 5
                            ' lots held sends 2 now and leaves the rest for later calls. Mid
                            ' passes characters 4 through 8 of the code, and the full code is
                            ' passed separately.
                            Order(Not SimOrderCheckBox.Checked, "B", Min(穩步清倉口數, CallOP1數量), "C", Mid(CallOP1, 4, 5), mp, "R", CallOP1, "穩步清倉")
                        Else
                            Dim mp As Double = MODULE1.CheckOPOrderPrice("S", PutOP1, 穩步清倉價位)
                            Order(Not SimOrderCheckBox.Checked, "S", Min(穩步清倉口數, PutOP1數量), "P", Mid(PutOP1, 4, 5), mp, "R", PutOP1, "穩步清倉")
                        End If

                    ElseIf CallOP1 <> "" Then
                        'CALL方有部位
                        Dim mp As Double = MODULE1.CheckOPOrderPrice("B", CallOP1, 穩步清倉價位)
                        ' Only the short call is eligible, so it is bought back regardless of
                        ' prices.
                        Order(Not SimOrderCheckBox.Checked, "B", Min(穩步清倉口數, CallOP1數量), "C", Mid(CallOP1, 4, 5), mp, "R", CallOP1, "穩步清倉")

                    ElseIf PutOP1 <> "" Then
                        'PUT方有部位
                        Dim mp As Double = MODULE1.CheckOPOrderPrice("S", PutOP1, 穩步清倉價位)
                        Order(Not SimOrderCheckBox.Checked, "S", Min(穩步清倉口數, PutOP1數量), "P", Mid(PutOP1, 4, 5), mp, "R", PutOP1, "穩步清倉")

                    Else

                        ' The finish target converts about 40 seconds into a number of empty
                        ' passes. For example, 穩步清倉秒數 = 3 gives Ceiling(13.33) = 14, and since the
                        ' test is "greater than", the 15th empty pass ends the mode.
                        Dim 結束作業秒數 As Integer = CInt(Ceiling(40 / 穩步清倉秒數))

                        穩步清倉結束作業次數 += 1
                        writeLog("穩步清倉 結束作業 找不到可平倉部位 C>P  結束作業次數=" & 穩步清倉結束作業次數 & "  目標次數=" & 結束作業秒數)

                        ' The counter is only reset here, so empty passes add up even if an order
                        ' is placed between them. Unchecking the immediate box stops further
                        ' orders before the other strategies are restarted.
                        If 穩步清倉結束作業次數 > 結束作業秒數 Then
                            穩步清倉結束作業次數 = 0
                            穩步清倉立即啟動CheckBox.Checked = False
                            穩步清倉完畢後啟動其他策略()
                        End If
                    End If

                ElseIf CallPoint < PutPoint Then
                    'PUT方點數較大

                    Dim CallPutOP1 As String = Find最價內OP有部位("P", "空")
                    ' This mirrors the Call branch with the sides swapped: the short put is bought
                    ' back or the long call is sold.
                    Dim CallPutOP2 As String = Find最價內OP有部位("C", "多")
                    Dim PutOP1 As String = ""
                    Dim CallOP1 As String = ""
                    Dim PutOP1數量 As Integer = 0
                    Dim CallOP1數量 As Integer = 0

                    If CallPutOP1 <> "" Then
                        ' The parsing is the same as above: the code comes first, then the signed
                        ' quantity, turned into an absolute lot count.
                        Dim tmample As String() = Split(CallPutOP1, ",",)
                        PutOP1 = tmample(0)
                        PutOP1數量 = Abs(CInt(tmample(1)))
                        '數字顯示用完整合約代碼 若要下單時要修改 最後一位合約
                        If 穩步清倉不處理 AndAlso Symbol(PutOP1).買價 <= 穩步清倉不處理點 Then
                            writeLog("穩步清倉 點數太小不處理  " & PutOP1 & " 點數太小")
                            PutOP1 = ""
                        End If
                    End If
                    If CallPutOP2 <> "" Then
                        Dim tmample As String() = Split(CallPutOP2, ",",)
                        CallOP1 = tmample(0)
                        CallOP1數量 = Abs(CInt(tmample(1)))
                        '數字顯示用完整合約代碼 若要下單時要修改 最後一位合約
                        If 穩步清倉不處理 AndAlso Symbol(CallOP1).買價 <= 穩步清倉不處理點 Then
                            writeLog("穩步清倉 點數太小不處理  " & CallOP1 & " 點數太小")
                            CallOP1 = ""
                        End If

                    End If

                    writeLog("穩步清倉 PUT總點數較大 CALL=" & CallPoint & " PUT=" & PutPoint & " PUT空頭代碼=" & PutOP1 & " CALL多頭代碼=" & CallOP1 & " PUT空頭口數=" & PutOP1數量 & " CALL多頭口數=" & CallOP1數量, True)

                    ' When both legs are eligible, the leg with the higher bid is closed. A tie
                    ' goes to the short put.
                    If PutOP1 <> "" AndAlso CallOP1 <> "" Then
                        'PUT方與CALL方都有部位
                        If Symbol(PutOP1).買價 >= Symbol(CallOP1).買價 Then
                            Dim mp As Double = MODULE1.CheckOPOrderPrice("B", PutOP1, 穩步清倉價位)
                            ' "B" buys back the short put. The lot count is capped by 穩步清倉口數, the
                            ' same as on the Call side.
                            Order(Not SimOrderCheckBox.Checked, "B", Min(穩步清倉口數, PutOP1數量), "P", Mid(PutOP1, 4, 5), mp, "R", PutOP1, "穩步清倉")
                        Else
                            Dim mp As Double = MODULE1.CheckOPOrderPrice("S", CallOP1, 穩步清倉價位)
                            Order(Not SimOrderCheckBox.Checked, "S", Min(穩步清倉口數, CallOP1數量), "C", Mid(CallOP1, 4, 5), mp, "R", CallOP1, "穩步清倉")
                        End If

                    ElseIf PutOP1 <> "" Then
                        'PUT方有部位
                        Dim mp As Double = MODULE1.CheckOPOrderPrice("B", PutOP1, 穩步清倉價位)
                        Order(Not SimOrderCheckBox.Checked, "B", Min(穩步清倉口數, PutOP1數量), "P", Mid(PutOP1, 4, 5), mp, "R", PutOP1, "穩步清倉")

                    ElseIf CallOP1 <> "" Then
                        'CALL方有部位
                        Dim mp As Double = MODULE1.CheckOPOrderPrice("S", CallOP1, 穩步清倉價位)
                        Order(Not SimOrderCheckBox.Checked, "S", Min(穩步清倉口數, CallOP1數量), "C", Mid(CallOP1, 4, 5), mp, "R", CallOP1, "穩步清倉")

                    Else

                        ' This uses the same empty-pass target as the Call branch, for example 40
                        ' / 5 = 8 passes before the ninth ends the mode.
                        Dim 結束作業秒數 As Integer = CInt(Ceiling(40 / 穩步清倉秒數))

                        穩步清倉結束作業次數 += 1
                        writeLog("穩步清倉 結束作業 找不到可平倉部位 C<P  結束作業次數=" & 穩步清倉結束作業次數 & "  目標次數=" & 結束作業秒數)

                        If 穩步清倉結束作業次數 > 結束作業秒數 Then
                            穩步清倉結束作業次數 = 0
                            穩步清倉立即啟動CheckBox.Checked = False
                            穩步清倉完畢後啟動其他策略()
                        End If
                    End If

                End If
            End If
        End If

        ' These scheduled triggers run on every call, even when the order interval has not yet
        ' elapsed. Each of the three time slots has its own enable flag.
        If 穩步清倉定時啟動1 = True Then
            ' Both sides go through an "HH:mm:ss" string and TimeValue, so only the time of day is
            ' compared. The date and fractional seconds are dropped, which makes the schedule
            ' repeat daily.
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue(穩步清倉預約時間1.ToString("HH:mm:ss")) Then
                ' The window is three whole seconds wide, from the scheduled time to two seconds
                ' after it. A call must land inside it for the trigger to fire.
                If TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue(穩步清倉預約時間1.AddSeconds(2).ToString("HH:mm:ss")) Then
                    ' The unchecked-box guard stops the window from firing again and rerunning the
                    ' strategy shutdown once the mode is already on.
                    If 穩步清倉立即啟動CheckBox.Checked = False Then
                        writeLog("穩步清倉 達到預約時間1=" & 穩步清倉預約時間1 & " Now=" & Now.ToString("HH:mm:ss"))
                        穩步清倉啟動後關閉其他策略()
                        穩步清倉立即啟動CheckBox.Checked = True
                    End If
                End If
            End If
        End If
        ' Slot 2 works exactly like slot 1, with its own flag and time.
        If 穩步清倉定時啟動2 = True Then
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue(穩步清倉預約時間2.ToString("HH:mm:ss")) Then
                If TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue(穩步清倉預約時間2.AddSeconds(2).ToString("HH:mm:ss")) Then
                    If 穩步清倉立即啟動CheckBox.Checked = False Then
                        writeLog("穩步清倉 達到預約時間2=" & 穩步清倉預約時間2 & " Now=" & Now.ToString("HH:mm:ss"))
                        穩步清倉啟動後關閉其他策略()
                        穩步清倉立即啟動CheckBox.Checked = True
                    End If
                End If
            End If
        End If
        ' Slot 3 works exactly like slot 1, with its own flag and time.
        If 穩步清倉定時啟動3 = True Then
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue(穩步清倉預約時間3.ToString("HH:mm:ss")) Then
                If TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue(穩步清倉預約時間3.AddSeconds(2).ToString("HH:mm:ss")) Then
                    If 穩步清倉立即啟動CheckBox.Checked = False Then
                        writeLog("穩步清倉 達到預約時間3=" & 穩步清倉預約時間3 & " Now=" & Now.ToString("HH:mm:ss"))
                        穩步清倉啟動後關閉其他策略()
                        穩步清倉立即啟動CheckBox.Checked = True
                    End If
                End If
            End If
        End If

        '穩步清倉條件滿足獲利或損失停止
        If 穩步清倉獲利率停止 = True Then
            '計算獲利率
            Dim 獲利率 As Double = 0
            ' The profit rate comes from the real account or the virtual one, depending on
            ' 虛擬checkbox. For example, a start of 1,000,000 and equity of 1,050,000 gives 5.
            If 虛擬checkbox = False Then
                ' The guard against a non-positive starting capital avoids dividing by zero and
                ' reports 0 instead.
                If 實際帳務.起始資金 > 0 Then
                    獲利率 = Round(((實際帳務.權益總值 - 實際帳務.起始資金) / 實際帳務.起始資金) * 100, 小數點顯示位數)
                Else
                    獲利率 = 0
                End If
            Else
                If 虛擬帳務.起始資金 > 0 Then
                    獲利率 = Round(((虛擬帳務.權益總值 - 虛擬帳務.起始資金) / 虛擬帳務.起始資金) * 100, 小數點顯示位數)
                Else
                    獲利率 = 0
                End If
            End If

            ' The rate has to stay outside the band, at or above the upper bound or at or below
            ' the lower bound. Moving back inside resets the flag, which restarts the timing.
            If 獲利率 >= 穩步清倉獲利率高於 OrElse 獲利率 <= 穩步清倉獲利率低於 Then
                ' The first call outside the band only records the start time. Later calls measure
                ' how long the condition has lasted.
                If 穩步清倉.獲利虧損達到 = False Then
                    穩步清倉.獲利虧損達到 = True
                    穩步清倉.獲利虧損達到初始時間 = Now
                Else
                    ' DateDiff with "s" counts whole second boundaries between the stored start
                    ' and Now.
                    Dim difftime As Integer = DateDiff("s", 穩步清倉.獲利虧損達到初始時間, Now)
                    穩步清倉.獲利虧損達到持續秒數 = difftime
                    ' After it fires once, the profit-rate switch and its checkbox are turned off,
                    ' so it cannot fire again until the user re-enables it.
                    If difftime >= 穩步清倉獲利率持續秒 Then
                        writeLog("穩步清倉 獲利率達到開啟 持續秒=" & 穩步清倉獲利率持續秒 & " 獲利虧損達到初始時間=" & 穩步清倉.獲利虧損達到初始時間 & _
                                 "獲利率=" & 獲利率)
                        穩步清倉.獲利虧損達到 = False
                        穩步清倉獲利率停止 = False
                        穩步清倉獲利率停止CheckBox.Checked = False
                        穩步清倉.獲利虧損達到持續秒數 = 0
                        穩步清倉啟動後關閉其他策略()
                        穩步清倉立即啟動CheckBox.Checked = True
                    End If
                End If

            Else
                穩步清倉.獲利虧損達到 = False

            End If
        End If
        '穩步清倉TG_時間價值大於
        If 穩步清倉時間價值大於 = True Then
            ' CDec converts the TG_時間價值 value on every call, and the value must stay strictly
            ' above the level for the required seconds.
            If CDec(TG_時間價值) > 穩步清倉時間價值大於值 Then
                If 穩步清倉.時間價值大於達到 = False Then
                    穩步清倉.時間價值大於達到 = True
                    穩步清倉.時間價值大於達到初始時間 = Now
                Else
                    Dim difftime As Integer = DateDiff("s", 穩步清倉.時間價值大於達到初始時間, Now)
                    穩步清倉.時間價值大於達到持續秒數 = difftime
                    If difftime >= 穩步清倉時間價值大於持續秒 Then
                        ' When this fires, both time-value switches are cleared, the "above" one
                        ' and the "below" one. Neither can then start the mode again until it is
                        ' re-enabled.
                        writeLog("穩步清倉 時間價值大於達到 持續秒=" & 穩步清倉時間價值大於持續秒 & " 時間價值大於達到初始時間=" & 穩步清倉.時間價值大於達到初始時間 & " 時間價值=" & TG_時間價值)
                        穩步清倉.時間價值大於達到 = False
                        穩步清倉時間價值大於 = False
                        穩步清倉時間價值大於CheckBox.Checked = False
                        穩步清倉時間價值小於 = False
                        穩步清倉時間價值小於CheckBox.Checked = False
                        穩步清倉.時間價值大於達到持續秒數 = 0
                        穩步清倉啟動後關閉其他策略()
                        穩步清倉立即啟動CheckBox.Checked = True
                    End If
                End If

            Else
                穩步清倉.時間價值大於達到 = False

            End If
        End If


        '穩步清倉TG_時間價值小於
        If 穩步清倉時間價值小於 = True Then
            ' This is the "below" counterpart, with a strict less-than test. When it fires it also
            ' clears both time-value switches.
            If CDec(TG_時間價值) < 穩步清倉時間價值小於值 Then
                If 穩步清倉.時間價值小於達到 = False Then
                    穩步清倉.時間價值小於達到 = True
                    穩步清倉.時間價值小於達到初始時間 = Now
                Else
                    Dim difftime As Integer = DateDiff("s", 穩步清倉.時間價值小於達到初始時間, Now)
                    穩步清倉.時間價值小於達到持續秒數 = difftime
                    If difftime >= 穩步清倉時間價值小於持續秒 Then
                        writeLog("穩步清倉 時間價值小於達到 持續秒=" & 穩步清倉時間價值小於持續秒 & " 時間價值小於達到初始時間=" & 穩步清倉.時間價值小於達到初始時間 & " 時間價值=" & TG_時間價值)
                        穩步清倉.時間價值小於達到 = False
                        穩步清倉時間價值大於 = False
                        穩步清倉時間價值大於CheckBox.Checked = False
                        穩步清倉時間價值小於 = False
                        穩步清倉時間價值小於CheckBox.Checked = False
                        穩步清倉.時間價值小於達到持續秒數 = 0
                        穩步清倉啟動後關閉其他策略()
                        穩步清倉立即啟動CheckBox.Checked = True
                    End If
                End If

            Else
                穩步清倉.時間價值小於達到 = False

            End If
        End If
' This label is the target of the GoTo used when both point totals are low. It skips all the
' remaining checks.
writelog1:
    End Sub
    ''' <summary>
    ''' Switches off every other strategy that has its master switch on, before stepwise closing
    ''' begins. Callers run it before checking 穩步清倉立即啟動CheckBox, so the other strategies are already
    ''' off when closing starts.
    ''' </summary>
    Sub 穩步清倉啟動後關閉其他策略()
        ' Each block tests the strategy's field, clears the matching checkbox, saves that
        ' strategy's settings, and invalidates TabControl2 so the tabs repaint.
        writeLog("執行穩步清倉啟動後關閉其他策略", False)
        'CP比值平衡法='================================
        If CP比值平衡法總開關 = True Then
            writeLog("穩步清倉啟動後關閉其他策略=CP比值平衡法")
            CP比值平衡法總開關CheckBox.Checked = False
            ' The save runs after the checkbox has been cleared.
            CP比值平衡法參數Save("")
            TabControl2.Invalidate()
        End If
        'Call總點數管控='================================
        If Call總點數管控總開關 = True Then
            writeLog("穩步清倉啟動後關閉其他策略=Call總點數管控")
            Call總點數管控總開關CheckBox.Checked = False
            Call總點數參數Save("")
            TabControl2.Invalidate()
        End If
        'Put總點數管控='================================
        If Put總點數管控總開關 = True Then
            writeLog("穩步清倉啟動後關閉其他策略=Put總點數管控")
            Put總點數管控總開關CheckBox.Checked = False
            Put總點數參數Save("")
            TabControl2.Invalidate()
        End If

        '保證金回收='================================
        If 保證金回收總開關 = True Then
            writeLog("穩步清倉啟動後關閉其他策略=保證金回收1")
            保證金回收總開關CheckBox.Checked = False
            保證金回收參數Save("")
            TabControl2.Invalidate()
        End If
        If 保證金回收2總開關 = True Then
            writeLog("穩步清倉啟動後關閉其他策略=保證金回收2")
            保證金回收2總開關CheckBox.Checked = False
            保證金回收2參數Save("")
            TabControl2.Invalidate()
        End If
        '花式下單='================================
        If 花式下單.總開關 = True Then
            writeLog("穩步清倉啟動後關閉其他策略=花式下單")
            花式下單總開關CheckBox.Checked = False
            花式下單參數Save("")
            TabControl2.Invalidate()
        End If
        If 花式下單2.總開關 = True Then
            writeLog("穩步清倉啟動後關閉其他策略=花式下單2")
            花式下單2總開關CheckBox.Checked = False
            花式下單2參數Save("")
            TabControl2.Invalidate()
        End If
        雙賣建倉立即啟動CheckBox.Checked = False
        ' The immediate-start box on the line above is cleared even when the 雙賣建倉 master switch is
        ' already off. The same happens for 指定清倉1 to 3, 閃電清倉 and 雙買建倉.
        If 雙賣建倉總開關 = True Then
            writeLog("穩步清倉啟動後關閉其他策略=雙賣建倉")
            雙賣建倉總開關CheckBox.Checked = False
            雙賣建倉參數Save("")
            TabControl2.Invalidate()
        End If
        指定清倉1立即啟動CheckBox.Checked = False
        If 指定清倉1.總開關 = True Then
            writeLog("穩步清倉啟動後關閉其他策略=指定清倉1")
            指定清倉1總開關CheckBox.Checked = False
            指定清倉參數Save("", False, 1)
            TabControl2.Invalidate()
        End If
        指定清倉2立即啟動CheckBox.Checked = False
        If 指定清倉2.總開關 = True Then
            writeLog("穩步清倉啟動後關閉其他策略=指定清倉2")
            指定清倉2總開關CheckBox.Checked = False
            指定清倉參數Save("", False, 2)
            TabControl2.Invalidate()
        End If
        指定清倉3立即啟動CheckBox.Checked = False
        If 指定清倉3.總開關 = True Then
            writeLog("穩步清倉啟動後關閉其他策略=指定清倉3")
            指定清倉3總開關CheckBox.Checked = False
            指定清倉參數Save("", False, 3)
            TabControl2.Invalidate()
        End If
        閃電清倉立即啟動CheckBox.Checked = False
        If 閃電清倉.總開關 = True Then
            writeLog("穩步清倉啟動後關閉其他策略=閃電清倉")
            閃電清倉總開關CheckBox.Checked = False
            閃電清倉參數Save("")
            TabControl2.Invalidate()
        End If
        ' 加碼策略, 減碼策略 and their second instances, as well as both 花式下單 instances, are switched off
        ' here. 穩步清倉完畢後啟動其他策略 has no restart block for any of them.
        If 加碼策略.總開關 = True Then
            writeLog("穩步清倉啟動後關閉其他策略=加碼策略")
            加碼策略總開關CheckBox.Checked = False
            加碼策略參數Save("")
            TabControl2.Invalidate()
        End If
        If 減碼策略.總開關 = True Then
            writeLog("穩步清倉啟動後關閉其他策略=減碼策略")
            減碼策略總開關CheckBox.Checked = False
            減碼策略參數Save("")
            TabControl2.Invalidate()
        End If
        If 加碼策略2.總開關 = True Then
            writeLog("穩步清倉啟動後關閉其他策略=加碼策略2")
            加碼策略2總開關CheckBox.Checked = False
            加碼策略2參數Save("")
            TabControl2.Invalidate()
        End If
        If 減碼策略2.總開關 = True Then
            writeLog("穩步清倉啟動後關閉其他策略=減碼策略2")
            減碼策略2總開關CheckBox.Checked = False
            減碼策略2參數Save("")
            TabControl2.Invalidate()
        End If
        雙買建倉立即啟動CheckBox.Checked = False
        If 雙買建倉總開關 = True Then
            writeLog("穩步清倉啟動後關閉其他策略=雙買建倉")
            雙買建倉總開關CheckBox.Checked = False
            雙買建倉參數Save("")
            TabControl2.Invalidate()
        End If


    End Sub

    ''' <summary>
    ''' Called when stepwise closing finds nothing left to close. It re-enables the strategies
    ''' picked for restart, and does so only when 穩步清倉完畢啟動 is on.
    ''' </summary>
    Sub 穩步清倉完畢後啟動其他策略()


        ' Each strategy restarts only if its own restart flag is set and its 設定.顯示 flag is also
        ' true.
        If 穩步清倉完畢啟動 = True Then

            'CP比值平衡法='================================

            If 穩步清倉完畢啟動CP比值平衡法 = True Then
                ' This block tests 設定.顯示穩步清倉, unlike the other blocks, which test their own
                ' strategy's 顯示 flag.
                If 設定.顯示穩步清倉 = True Then
                    writeLog("穩步清倉完畢後啟動其他策略=CP比值平衡法")
                    CP比值平衡法總開關CheckBox.Checked = True
                    CP比值平衡法參數Save("")
                    TabControl2.Invalidate()
                End If
            End If
            'Call總點數管控='================================
            If 穩步清倉完畢啟動Call總點數管控 = True Then
                If 設定.顯示Call總點數管控 = True Then
                    writeLog("穩步清倉完畢後啟動其他策略=Call總點數管控")
                    Call總點數管控總開關CheckBox.Checked = True
                    Call總點數參數Save("")
                    TabControl2.Invalidate()
                End If
            End If
            'Put總點數管控='================================
            If 穩步清倉完畢啟動Put總點數管控 = True Then
                If 設定.顯示Put總點數管控 = True Then
                    writeLog("穩步清倉完畢後啟動其他策略=Put總點數管控")
                    Put總點數管控總開關CheckBox.Checked = True
                    Put總點數參數Save("")
                    TabControl2.Invalidate()
                End If
            End If
            '保證金回收='================================
            If 穩步清倉完畢啟動保證金回收1 = True Then
                If 設定.顯示保證金回收 = True Then
                    writeLog("穩步清倉完畢後啟動其他策略=保證金回收1")
                    保證金回收總開關CheckBox.Checked = True
                    保證金回收參數Save("")
                    TabControl2.Invalidate()
                End If
            End If
            If 穩步清倉完畢啟動保證金回收2 = True Then
                If 設定.顯示保證金回收2 = True Then
                    writeLog("穩步清倉完畢後啟動其他策略=保證金回收2")
                    保證金回收2總開關CheckBox.Checked = True
                    保證金回收2參數Save("")
                    TabControl2.Invalidate()
                End If
            End If
            If 穩步清倉完畢啟動雙賣建倉 = True Then
                If 設定.顯示雙賣建倉 = True Then
                    writeLog("穩步清倉完畢後啟動其他策略=雙賣建倉")
                    雙賣建倉總開關CheckBox.Checked = True
                    雙賣建倉參數Save("")
                    TabControl2.Invalidate()
                End If
            End If
            If 穩步清倉完畢啟動指定清倉1 = True Then
                If 設定.顯示指定清倉1 = True Then
                    ' For 指定清倉1 to 3, the master switch is turned on and the settings are saved
                    ' first. Only then is the immediate-start box checked, so they begin at once.
                    writeLog("穩步清倉完畢後啟動其他策略=指定清倉1 並打開立即啟動")
                    指定清倉1總開關CheckBox.Checked = True
                    指定清倉參數Save("", False, 1)
                    指定清倉1立即啟動CheckBox.Checked = True
                    TabControl2.Invalidate()
                End If
            End If
            If 穩步清倉完畢啟動指定清倉2 = True Then
                If 設定.顯示指定清倉2 = True Then
                    writeLog("穩步清倉完畢後啟動其他策略=指定清倉2 並打開立即啟動")
                    指定清倉2總開關CheckBox.Checked = True
                    指定清倉參數Save("", False, 2)
                    指定清倉2立即啟動CheckBox.Checked = True
                    TabControl2.Invalidate()
                End If
            End If
            If 穩步清倉完畢啟動指定清倉3 = True Then
                If 設定.顯示指定清倉3 = True Then
                    writeLog("穩步清倉完畢後啟動其他策略=指定清倉3 並打開立即啟動")
                    指定清倉3總開關CheckBox.Checked = True
                    指定清倉參數Save("", False, 3)
                    指定清倉3立即啟動CheckBox.Checked = True
                    TabControl2.Invalidate()
                End If
            End If
            If 穩步清倉完畢啟動閃電清倉 = True Then
                If 設定.顯示閃電清倉 = True Then
                    writeLog("穩步清倉完畢後啟動其他策略=閃電清倉")
                    閃電清倉總開關CheckBox.Checked = True
                    閃電清倉參數Save("")
                    TabControl2.Invalidate()
                End If
            End If
            ' 雙買建倉 is the last one restarted. Its immediate-start box, which was cleared at
            ' shutdown, is not checked again here.
            If 穩步清倉完畢啟動雙買建倉 = True Then
                If 設定.顯示雙買建倉 = True Then
                    writeLog("穩步清倉完畢後啟動其他策略=雙買建倉")
                    雙買建倉總開關CheckBox.Checked = True
                    雙買建倉參數Save("")
                    TabControl2.Invalidate()
                End If
            End If
        End If

    End Sub

End Class
