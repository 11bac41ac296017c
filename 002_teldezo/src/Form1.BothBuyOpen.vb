' Runs an option-buying routine on the main form. Each call to 雙買建倉sub receives the Call and Put
' totals. It may stop the routine once both totals fall to a threshold. Otherwise it picks a side
' and a strike range, places at most one buy order, and then checks three daily start times. A
' scheduled start first switches off the other strategies through 雙買建倉啟動後關閉其他策略, and a threshold
' stop hands over to 雙買建倉完畢後啟動其他策略, which switches chosen strategies on. This code only reads the
' fields below, while 雙買建倉.委託時間 carries the last order time between calls and spaces out the
' orders.
Imports System.Net.Dns
Imports FileClassLibrary.clsFile
Imports TradeCom
Imports Telegram.Bot
Imports Telegram.Bot.Args
Imports System.Net.Mail
Imports System.Net.Http
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography
Imports HtmlAgilityPack
Imports Google.Apis.Sheets.v4
Imports Google.Apis.Sheets.v4.Data
Imports Google.Apis.Services
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Auth.OAuth2.Flows
Imports Google.Apis.Auth.OAuth2.Responses
Imports Google.Apis.Util.Store
Imports Google.Apis.Http
Imports System.Runtime.Serialization.Json
Imports Newtonsoft
Imports System.Management
Imports System.IO.Compression


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read by 雙買建倉啟動後關閉其他策略 to decide whether the 雙賣建倉 routine must be switched off and its
    ''' settings saved.
    ''' </summary>
    Private 雙賣建倉總開關 As Boolean

    ''' <summary>
    ''' Price mode passed to CheckOPOrderPrice together with the chosen code to get the order price.
    ''' </summary>
    Private 雙買建倉價位 As String
    ''' <summary>
    ''' Each bound has a pair of radio flags. The 點數 flag finds the strike by points (FindAboveOP
    ''' for the lower bound, FindBelowOP for the upper), and the 檔位 flag finds it by level through
    ''' Find價內外OP. If neither flag of a pair is set, that bound stays invalid at index -1.
    ''' </summary>
    Private 雙買建倉下限點數RB As Boolean
    Private 雙買建倉下限點數 As Double
    Private 雙買建倉下限檔位RB As Boolean
    Private 雙買建倉下限檔位 As String
    Private 雙買建倉上限點數RB As Boolean
    Private 雙買建倉上限點數 As Double
    Private 雙買建倉上限檔位RB As Boolean
    Private 雙買建倉上限檔位 As String
    ''' <summary>
    ''' Quantity sent with every order, both the in-the-money order and the largest-holding order.
    ''' </summary>
    Private 雙買建倉口數 As Integer
    ''' <summary>
    ''' Minimum gap in seconds between two order attempts, measured from 雙買建倉.委託時間.
    ''' </summary>
    Private 雙買建倉秒數 As Integer
    ''' <summary>
    ''' When set, a strike beyond the range on the in-the-money side with positive MyOI is bought
    ''' instead of a strike inside the range.
    ''' </summary>
    Private 雙買建倉優先平倉價內 As Boolean
    ''' <summary>
    ''' Stop condition: with 點數均低 on, the routine ends once both the Call and Put totals are at or
    ''' below 點數均低點. That value is used as positive when 點數正 is set and negated otherwise.
    ''' </summary>
    Private 雙買建倉點數均低 As Boolean
    Private 雙買建倉點數正 As Boolean
    Private 雙買建倉點數均低點 As Double
    ''' <summary>
    ''' Three independent daily start times; each enabled one arms the routine within a two-second
    ''' window after its time of day.
    ''' </summary>
    Private 雙買建倉定時啟動1 As Boolean
    Private 雙買建倉定時啟動2 As Boolean
    Private 雙買建倉定時啟動3 As Boolean
    Private 雙買建倉預約時間1 As Date
    Private 雙買建倉預約時間2 As Date
    Private 雙買建倉預約時間3 As Date
    ''' <summary>
    ''' Master flag for the follow-on switches below; each of those only takes effect when 設定 also
    ''' shows its strategy.
    ''' </summary>
    Private 雙買建倉完畢啟動 As Boolean
    Private 雙買建倉完畢啟動CP比值平衡法 As Boolean
    Private 雙買建倉完畢啟動Call總點數管控 As Boolean
    Private 雙買建倉完畢啟動Put總點數管控 As Boolean
    Private 雙買建倉完畢啟動保證金回收1 As Boolean
    Private 雙買建倉完畢啟動保證金回收2 As Boolean
    Private 雙買建倉完畢啟動穩步清倉 As Boolean
    Private 雙買建倉完畢啟動指定清倉1 As Boolean
    Private 雙買建倉完畢啟動指定清倉2 As Boolean
    Private 雙買建倉完畢啟動指定清倉3 As Boolean
    Private 雙買建倉完畢啟動閃電清倉 As Boolean
    Private 雙買建倉完畢啟動雙賣建倉 As Boolean

    ''' <summary>
    ''' The order part runs only when the immediate-start box is checked and 雙買建倉秒數 seconds have
    ''' passed since the stamped order time. The schedule checks at the end run on every call that
    ''' does not stop the routine.
    ''' </summary>
    Sub 雙買建倉sub(ByVal CallPoint As Decimal, ByVal PutPoint As Decimal)
        If Now >= 雙買建倉.委託時間.AddSeconds(雙買建倉秒數) Then

            If 雙買建倉立即啟動CheckBox.Checked Then

                Dim 可動用金額 As Integer = IIf(虛擬checkbox = False, 實際帳務.可動用金額, 虛擬帳務.可動用金額)
                Dim 權益總值 As Double = IIf(虛擬checkbox = False, 實際帳務.權益總值, 虛擬帳務.權益總值)

                ' Example: 點數均低點 = 50 with 點數正 off gives a threshold of -50, so CallPoint -60 with
                ' PutPoint -55 stops the routine, but PutPoint -40 does not. Stopping unchecks
                ' both boxes, saves the settings, runs the follow-on hand-over and leaves the sub
                ' before the schedule checks.
                If 雙買建倉點數均低 AndAlso (CallPoint <= CDec(IIf(雙買建倉點數正, 雙買建倉點數均低點, 雙買建倉點數均低點 * -1)) AndAlso PutPoint <= CDec(IIf(雙買建倉點數正, 雙買建倉點數均低點, 雙買建倉點數均低點 * -1))) Then
                    writeLog("雙買建倉 結束作業 CALL/PUT總點數均低於=" & 雙買建倉點數均低點 & "(" & IIf(雙買建倉點數正, "+", "-") & ")" & "  Call總點數=" & CallPoint & "  Put總點數=" & PutPoint, False)

                    雙買建倉立即啟動CheckBox.Checked = False
                    雙買建倉總開關CheckBox.Checked = False

                    雙買建倉參數Save("", False)
                    雙買建倉完畢後啟動其他策略()
                    Exit Sub
                End If

                雙買建倉.委託時間 = Now
                ' The stamp just set is taken before any strike is resolved. Even an attempt that
                ' ends with invalid bounds, or with no order, therefore waits a full 雙買建倉秒數 before
                ' the next try.
                writeLog("雙買建倉.委託時間=" & 雙買建倉.委託時間, False)
                Dim 下限商品代碼 As String = ""
                Dim 上限商品代碼 As String = ""
                Dim 下限商品index As Integer = -1
                Dim 上限商品index As Integer = -1
                Dim 雙買建倉方向 As String = ""

                ' The side goes to whichever total is larger; a tie picks Call.
                If CallPoint >= PutPoint Then
                    雙買建倉方向 = "C"
                Else
                    雙買建倉方向 = "P"
                End If

                ' Mid(code, 4, 5) is the five-character strike field of a product code. The loop
                ' turns the returned code back into its position in 選擇權履約價ArrayList and leaves -1
                ' when no strike matches.
                If 雙買建倉下限點數RB Then
                    下限商品代碼 = FindAboveOP(雙買建倉方向, 雙買建倉下限點數)  '下限商品一定要是OTM

                    For i = 0 To 選擇權履約價ArrayList.Count - 1
                        If Mid(下限商品代碼, 4, 5) = 選擇權履約價ArrayList(i).ToString Then
                            下限商品index = i
                            Exit For
                        End If
                    Next
                ElseIf 雙買建倉下限檔位RB Then
                    ' Find價內外OP returns a comma-separated string whose first field is the strike
                    ' index and whose third is the product code; fewer than three fields leave
                    ' this bound at -1.
                    Dim s() As String = Split(Find價內外OP(雙買建倉方向, 雙買建倉下限檔位), ",")
                    If UBound(s) >= 2 Then
                        下限商品index = s(0)
                        下限商品代碼 = s(2)
                    End If
                End If

                ' The upper bound is resolved the same way, through FindBelowOP or Find價內外OP.
                If 雙買建倉上限點數RB Then
                    上限商品代碼 = FindBelowOP(雙買建倉方向, 雙買建倉上限點數)

                    For i = 0 To 選擇權履約價ArrayList.Count - 1
                        If Mid(上限商品代碼, 4, 5) = 選擇權履約價ArrayList(i).ToString Then
                            上限商品index = i
                            Exit For
                        End If
                    Next
                ElseIf 雙買建倉上限檔位RB Then
                    Dim s() As String = Split(Find價內外OP(雙買建倉方向, 雙買建倉上限檔位), ",")
                    If UBound(s) >= 2 Then
                        上限商品index = s(0)
                        上限商品代碼 = s(2)
                    End If
                End If

                writeLog("雙買建倉 下單範圍 CP=" & 雙買建倉方向 & " CallPoint=" & CallPoint & " PutPoint=" & PutPoint & " 下限商品代碼=" & 下限商品代碼 & " 上限商品代碼=" & 上限商品代碼 & " 下限商品index=" & 下限商品index & " 上限商品index=" & 上限商品index, True)

                ' The range is narrowed only when both bounds came from points. For Call, a valid
                ' lower index below the upper one collapses the upper onto it; for Put, a lower
                ' index above the upper one does the same. Example: Call with lower 12 and upper
                ' 15 ends as 12 to 12.
                If 雙買建倉下限點數RB AndAlso 雙買建倉上限點數RB Then
                    If 雙買建倉方向 = "C" Then
                        If 下限商品index >= 0 AndAlso 下限商品index < 上限商品index Then
                            上限商品index = 下限商品index '買權下單只能<=上限商品index
                        End If
                    ElseIf 雙買建倉方向 = "P" Then
                        If 下限商品index > 上限商品index Then
                            上限商品index = 下限商品index '賣權下單只能>=上限商品index
                        End If
                    End If
                End If

                ' A single valid bound stands in for the missing one, giving a one-strike range;
                ' with both invalid, nothing is ordered.
                If 下限商品index < 0 AndAlso 上限商品index >= 0 Then
                    下限商品index = 上限商品index
                    下限商品代碼 = 上限商品代碼

                    writeLog("雙買建倉 下限商品無效，改以上限商品取代", False)
                ElseIf 下限商品index >= 0 AndAlso 上限商品index < 0 Then
                    上限商品index = 下限商品index
                    上限商品代碼 = 下限商品代碼

                    writeLog("雙買建倉 上限商品無效，改以下限商品取代", False)
                End If

                If 下限商品index >= 0 AndAlso 上限商品index >= 0 Then

                    Dim 已有指定平倉內 As Boolean = False
                    ' Codes are rebuilt from the lower code: its first three characters, the
                    ' strike padded to five digits, then characters 9 and 10. For example, strike
                    ' 9800 becomes 09800 and 17500 stays 17500. Call scans the indices below both
                    ' bounds and Put those above both. A later match overwrites an earlier one, so
                    ' Call ends on the highest such index and Put on the lowest, the ones nearest
                    ' the range.
                    If 雙買建倉優先平倉價內 Then
                        Dim 指定平倉內 As String = ""


                        If 雙買建倉方向 = "C" Then
                            For i = 0 To Math.Min(上限商品index, 下限商品index) - 1
                                Dim 目前價位 As String = Mid(下限商品代碼, 1, 3) & IIf(CDbl(選擇權履約價ArrayList(i)) < 10000, "0" & CInt(選擇權履約價ArrayList(i)), 選擇權履約價ArrayList(i).ToString) & Mid(下限商品代碼, 9, 2)

                                If symbol.ContainsKey(目前價位) AndAlso symbol(目前價位).MyOI > 0 Then
                                    指定平倉內 = 目前價位
                                End If
                            Next
                        ElseIf 雙買建倉方向 = "P" Then
                            For i = 選擇權履約價ArrayList.Count - 1 To Math.Max(上限商品index, 下限商品index) + 1 Step -1
                                Dim 目前價位 As String = Mid(下限商品代碼, 1, 3) & IIf(CDbl(選擇權履約價ArrayList(i)) < 10000, "0" & CInt(選擇權履約價ArrayList(i)), 選擇權履約價ArrayList(i).ToString) & Mid(下限商品代碼, 9, 2)

                                If symbol.ContainsKey(目前價位) AndAlso symbol(目前價位).MyOI > 0 Then
                                    指定平倉內 = 目前價位
                                End If
                            Next
                        End If

                        If 指定平倉內 <> "" Then
                            已有指定平倉內 = True
                            writeLog("有找到 雙買建倉優先平倉價內   賣方庫存商品代碼=" & 指定平倉內 & "  口數=" & 雙買建倉口數 & " CP=" & 雙買建倉方向 & " 價位=" & 雙買建倉價位, True)

                            ' The order uses that code's own strike field; the first argument is
                            ' true only when simulated ordering is off.
                            Dim symbol_Order_LastestPrice As Double = CheckOPOrderPrice("B", 指定平倉內, 雙買建倉價位)
                            Order(SimOrderCheckBox.Checked = False, "B", 雙買建倉口數, 雙買建倉方向, Mid(指定平倉內, 4, 5), symbol_Order_LastestPrice, "R", 指定平倉內, "雙買建倉")
                        End If
                    End If

                    If 已有指定平倉內 = False Then
                        ' Walks from the lower index toward the upper one, in either direction,
                        ' keeping the listed code with the largest MyOI. Ties keep the first code
                        ' met, and a code is picked even when every MyOI is zero. Not found
                        ' therefore only means that no strike in the range is in symbol.
                        Dim 最大庫存買方向 As Integer = IIf(上限商品index >= 下限商品index, 1, -1)
                        Dim 最大庫存商品 As String = ""
                        For i = 下限商品index To 上限商品index Step 最大庫存買方向
                            Dim 目前價位 As String = Mid(下限商品代碼, 1, 3) & IIf(CDbl(選擇權履約價ArrayList(i)) < 10000, "0" & CInt(選擇權履約價ArrayList(i)), 選擇權履約價ArrayList(i).ToString) & Mid(下限商品代碼, 9, 2)

                            If symbol.ContainsKey(目前價位) Then
                                If 最大庫存商品 = "" Then 最大庫存商品 = 目前價位
                                If symbol(目前價位).MyOI > symbol(最大庫存商品).MyOI Then
                                    最大庫存商品 = 目前價位
                                End If
                            End If
                        Next

                        If 最大庫存商品 <> "" Then
                            writeLog("雙買建倉  下單Buy 最大庫存商品代碼=" & 最大庫存商品 & "  口數=" & 雙買建倉口數 & " CP=" & 雙買建倉方向 & " 價位=" & 雙買建倉價位, True)

                            Dim symbol_Order_LastestPrice As Double = CheckOPOrderPrice("B", 最大庫存商品, 雙買建倉價位)
                            Order(SimOrderCheckBox.Checked = False, "B", 雙買建倉口數, 雙買建倉方向, Mid(最大庫存商品, 4, 5), symbol_Order_LastestPrice, "R", 最大庫存商品, "雙買建倉")
                        Else
                            writeLog("雙買建倉  找不到 最大庫存商品代碼", False)
                        End If
                    End If
                Else
                    ' Reached only when both indices are still -1 after the substitution above.
                    writeLog("雙買建倉 上下限有誤 無法執行", False)
                End If
            End If
        End If
        ' Only the time of day is compared, as HH:mm:ss strings. Example: 08:45:00 arms the
        ' routine from 08:45:00 through 08:45:02. Checking the immediate box right after the other
        ' strategies are switched off blocks a second trigger within the window. A call must land
        ' inside the window for the schedule to fire.
        If 雙買建倉定時啟動1 Then
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue(雙買建倉預約時間1.ToString("HH:mm:ss")) Then
                If TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue(雙買建倉預約時間1.AddSeconds(2).ToString("HH:mm:ss")) Then  '改成2秒後停止 

                    If Not 雙買建倉立即啟動CheckBox.Checked Then

                        writeLog("雙買建倉 達到預約時間1=" & 雙買建倉預約時間1 & " Now=" & Now.ToString("HH:mm:ss"), False)

                        雙買建倉啟動後關閉其他策略()

                        雙買建倉立即啟動CheckBox.Checked = True
                    End If
                End If
            End If
        End If
        ' Second schedule, following the same two-second rule as the first.
        If 雙買建倉定時啟動2 Then
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue(雙買建倉預約時間2.ToString("HH:mm:ss")) Then
                If TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue(雙買建倉預約時間2.AddSeconds(2).ToString("HH:mm:ss")) Then  '改成2秒後停止 

                    If Not 雙買建倉立即啟動CheckBox.Checked Then

                        writeLog("雙買建倉 達到預約時間2=" & 雙買建倉預約時間2 & " Now=" & Now.ToString("HH:mm:ss"), False)

                        雙買建倉啟動後關閉其他策略()

                        雙買建倉立即啟動CheckBox.Checked = True
                    End If
                End If
            End If
        End If
        ' Third schedule, same rule; if several fire in one call, the first checks the box and the
        ' rest skip.
        If 雙買建倉定時啟動3 Then
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue(雙買建倉預約時間3.ToString("HH:mm:ss")) Then
                If TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue(雙買建倉預約時間3.AddSeconds(2).ToString("HH:mm:ss")) Then  '改成2秒後停止 

                    If Not 雙買建倉立即啟動CheckBox.Checked Then

                        writeLog("雙買建倉 達到預約時間3=" & 雙買建倉預約時間3 & " Now=" & Now.ToString("HH:mm:ss"), False)

                        雙買建倉啟動後關閉其他策略()

                        雙買建倉立即啟動CheckBox.Checked = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' For every other strategy whose master flag is set, unchecks its master box, saves its
    ''' settings and invalidates TabControl2 so the tabs redraw. The schedule calls this before
    ''' checking the immediate box, so the strategies listed here are stopped before this routine
    ''' starts.
    ''' </summary>
    Sub 雙買建倉啟動後關閉其他策略()
        writeLog("執行雙買建倉啟動後關閉其他策略", False)
        If CP比值平衡法總開關 Then
            writeLog("雙買建倉啟動後關閉其他策略=CP比值平衡法", False)
            CP比值平衡法總開關CheckBox.Checked = False
            CP比值平衡法參數Save("", False)
            TabControl2.Invalidate()
        End If
        If Call總點數管控總開關 Then
            writeLog("雙買建倉啟動後關閉其他策略=Call總點數管控", False)
            Call總點數管控總開關CheckBox.Checked = False
            Call總點數參數Save("", False)
            TabControl2.Invalidate()
        End If
        If Put總點數管控總開關 Then
            writeLog("雙買建倉啟動後關閉其他策略=Put總點數管控", False)
            Put總點數管控總開關CheckBox.Checked = False
            Put總點數參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 保證金回收總開關 Then
            writeLog("雙買建倉啟動後關閉其他策略=保證金回收1", False)
            保證金回收總開關CheckBox.Checked = False
            保證金回收參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 保證金回收2總開關 Then
            writeLog("雙買建倉啟動後關閉其他策略=保證金回收2", False)
            保證金回收2總開關CheckBox.Checked = False
            保證金回收2參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 花式下單.總開關 Then
            writeLog("雙買建倉啟動後關閉其他策略=花式下單", False)
            花式下單總開關CheckBox.Checked = False
            花式下單參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 花式下單2.總開關 Then
            writeLog("雙買建倉啟動後關閉其他策略=花式下單2", False)
            花式下單2總開關CheckBox.Checked = False
            花式下單2參數Save("", False)
            TabControl2.Invalidate()
        End If
        穩步清倉立即啟動CheckBox.Checked = False
        ' For the clearing routines and 雙賣建倉, the immediate-start box is unchecked unconditionally
        ' just before this check, even when the master flag is already off.
        If 穩步清倉總開關 Then
            writeLog("雙買建倉啟動後關閉其他策略=穩步清倉", False)
            穩步清倉總開關CheckBox.Checked = False
            穩步清倉參數Save("", False)
            TabControl2.Invalidate()
        End If
        指定清倉1立即啟動CheckBox.Checked = False
        ' 指定清倉1 to 3 share one save routine, told apart by the index in its last argument.
        If 指定清倉1.總開關 Then
            writeLog("雙買建倉啟動後關閉其他策略=指定清倉1", False)
            指定清倉1總開關CheckBox.Checked = False
            指定清倉參數Save("", False, 1)
            TabControl2.Invalidate()
        End If
        指定清倉2立即啟動CheckBox.Checked = False
        If 指定清倉2.總開關 Then
            writeLog("雙買建倉啟動後關閉其他策略=指定清倉2", False)
            指定清倉2總開關CheckBox.Checked = False
            指定清倉參數Save("", False, 2)
            TabControl2.Invalidate()
        End If
        指定清倉3立即啟動CheckBox.Checked = False
        If 指定清倉3.總開關 Then
            writeLog("雙買建倉啟動後關閉其他策略=指定清倉3", False)
            指定清倉3總開關CheckBox.Checked = False
            指定清倉參數Save("", False, 3)
            TabControl2.Invalidate()
        End If
        閃電清倉立即啟動CheckBox.Checked = False
        If 閃電清倉.總開關 Then
            writeLog("雙買建倉啟動後關閉其他策略=閃電清倉", False)
            閃電清倉總開關CheckBox.Checked = False
            閃電清倉參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 加碼策略.總開關 Then
            writeLog("雙買建倉啟動後關閉其他策略=加碼策略", False)
            加碼策略總開關CheckBox.Checked = False
            加碼策略參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 減碼策略.總開關 Then
            writeLog("雙買建倉啟動後關閉其他策略=減碼策略", False)
            減碼策略總開關CheckBox.Checked = False
            減碼策略參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 加碼策略2.總開關 Then
            writeLog("雙買建倉啟動後關閉其他策略=加碼策略2", False)
            加碼策略2總開關CheckBox.Checked = False
            加碼策略2參數Save("", False)
            TabControl2.Invalidate()
        End If
        If 減碼策略2.總開關 Then
            writeLog("雙買建倉啟動後關閉其他策略=減碼策略2", False)
            減碼策略2總開關CheckBox.Checked = False
            減碼策略2參數Save("", False)
            TabControl2.Invalidate()
        End If
        雙賣建倉立即啟動CheckBox.Checked = False
        ' The field declared at the top of this file decides whether 雙賣建倉 is switched off.
        If 雙賣建倉總開關 Then
            writeLog("雙買建倉啟動後關閉其他策略=雙賣建倉", False)
            雙賣建倉總開關CheckBox.Checked = False
            雙賣建倉參數Save("", False)
            TabControl2.Invalidate()
        End If
    End Sub


    ''' <summary>
    ''' Runs when the stop threshold ends the routine and does nothing unless 雙買建倉完畢啟動 is set. Each
    ''' strategy is switched on only when its own follow-on flag is set and 設定 shows that strategy.
    ''' Its settings are saved after its box changes.
    ''' </summary>
    Sub 雙買建倉完畢後啟動其他策略()
        If 雙買建倉完畢啟動 Then
            If 雙買建倉完畢啟動CP比值平衡法 AndAlso 設定.顯示CP比值平衡法 Then
                writeLog("雙買建倉完畢後啟動其他策略=CP比值平衡法", False)
                CP比值平衡法總開關CheckBox.Checked = True
                CP比值平衡法參數Save("", False)
                TabControl2.Invalidate()
            End If
            If 雙買建倉完畢啟動Call總點數管控 AndAlso 設定.顯示Call總點數管控 Then
                writeLog("雙買建倉完畢後啟動其他策略=Call總點數管控", False)
                Call總點數管控總開關CheckBox.Checked = True
                Call總點數參數Save("", False)
                TabControl2.Invalidate()
            End If
            If 雙買建倉完畢啟動Put總點數管控 AndAlso 設定.顯示Put總點數管控 Then
                writeLog("雙買建倉完畢後啟動其他策略=Put總點數管控", False)
                Put總點數管控總開關CheckBox.Checked = True
                Put總點數參數Save("", False)
                TabControl2.Invalidate()
            End If
            If 雙買建倉完畢啟動保證金回收1 AndAlso 設定.顯示保證金回收 Then
                writeLog("雙買建倉完畢後啟動其他策略=保證金回收1", False)
                保證金回收總開關CheckBox.Checked = True
                保證金回收參數Save("", False)
                TabControl2.Invalidate()
            End If
            If 雙買建倉完畢啟動保證金回收2 AndAlso 設定.顯示保證金回收2 Then
                writeLog("雙買建倉完畢後啟動其他策略=保證金回收2", False)
                保證金回收2總開關CheckBox.Checked = True
                保證金回收2參數Save("", False)
                TabControl2.Invalidate()
            End If
            If 雙買建倉完畢啟動穩步清倉 AndAlso 設定.顯示穩步清倉 Then
                writeLog("雙買建倉完畢後啟動其他策略=穩步清倉", False)
                穩步清倉總開關CheckBox.Checked = True
                穩步清倉參數Save("", False)
                TabControl2.Invalidate()
            End If
            ' Unlike the others, 指定清倉1 to 3 also get their immediate-start box checked after the
            ' save, so they start at once rather than only being enabled.
            If 雙買建倉完畢啟動指定清倉1 AndAlso 設定.顯示指定清倉1 Then
                writeLog("雙買建倉完畢後啟動其他策略=指定清倉1 並打開立即啟動", False)
                指定清倉1總開關CheckBox.Checked = True
                指定清倉參數Save("", False, 1)
                指定清倉1立即啟動CheckBox.Checked = True
                TabControl2.Invalidate()
            End If
            If 雙買建倉完畢啟動指定清倉2 AndAlso 設定.顯示指定清倉2 Then
                writeLog("雙買建倉完畢後啟動其他策略=指定清倉2 並打開立即啟動", False)
                指定清倉2總開關CheckBox.Checked = True
                指定清倉參數Save("", False, 2)
                指定清倉2立即啟動CheckBox.Checked = True
                TabControl2.Invalidate()
            End If
            If 雙買建倉完畢啟動指定清倉3 AndAlso 設定.顯示指定清倉3 Then
                writeLog("雙買建倉完畢後啟動其他策略=指定清倉3 並打開立即啟動", False)
                指定清倉3總開關CheckBox.Checked = True
                指定清倉參數Save("", False, 3)
                指定清倉3立即啟動CheckBox.Checked = True
                TabControl2.Invalidate()
            End If
            If 雙買建倉完畢啟動閃電清倉 AndAlso 設定.顯示閃電清倉 Then
                writeLog("雙買建倉完畢後啟動其他策略=閃電清倉", False)
                閃電清倉總開關CheckBox.Checked = True
                閃電清倉參數Save("", False)
                TabControl2.Invalidate()
            End If
            ' Turning 雙賣建倉 on here reverses what 雙買建倉啟動後關閉其他策略 does to it when this routine
            ' starts.
            If 雙買建倉完畢啟動雙賣建倉 AndAlso 設定.顯示雙賣建倉 Then
                writeLog("雙買建倉完畢後啟動其他策略=雙賣建倉", False)
                雙賣建倉總開關CheckBox.Checked = True
                雙賣建倉參數Save("", False)
                TabControl2.Invalidate()
            End If
        End If
    End Sub

End Class
