' Places put-side option orders when the point value passed to Put總點數管控sub crosses configured
' upper or lower thresholds, after an optional funds check. Each of the four stages (大1, 大2, 小1,
' 小2) has its own threshold, cooldown in seconds, last-order time on Put總點數, and two legs of
' settings (操作, 口數, 檔位, 價位). A stage that fires logs its settings and asks BSOP for a
' comma-separated order description. It then sends one or two orders through Order, or a single
' combined order built by BSOP_COMBO. The firing time is stored so that stage stays quiet until
' its cooldown has passed.
Option Explicit On
Imports System
Imports Package
Imports System.Math
Imports System.Drawing
Imports System.Windows.Forms
Imports FileClassLibrary
Imports Telegram.Bot
Imports System.Net.Http

Imports HtmlAgilityPack

Partial Public Class Form1 'jo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns nothing; its effects are log lines, orders and updated stage timestamps. When
    ''' Put總點數全階段執行 is set, every stage is tested on its own. Otherwise, when Put總點數二階段執行 is set,
    ''' only the further stage on each side is taken. With neither set, no order is placed.
    ''' </summary>
    Sub Put總點數管控sub(ByVal point As Decimal)

        ' The funds gate runs before any stage, so when it exits no stage is tested and no
        ' timestamp changes; a blocked stage can fire as soon as funds recover.
        If Put總點數保證金不足 Then
            ' IIf evaluates both account objects whatever 虛擬checkbox holds and returns the chosen
            ' one as Object, converted here to Double; the virtual figures are used only when the
            ' box is True.
            Dim 可動用金額 As Double = IIf(虛擬checkbox = False, 實際帳務.可動用金額, 虛擬帳務.可動用金額)
            Dim 權益總值 As Double = IIf(虛擬checkbox = False, 實際帳務.權益總值, 虛擬帳務.權益總值)
            ' The threshold defaults to the fixed amount; because it is an Integer, the percentage
            ' result below is rounded when assigned.
            Dim 定額 As Integer = Put總點數保證金不足錢
            ' Percentage mode: 保證金不足趴 = 30 and equity 1,000,000 give 30 * 0.01 * 1,000,000 =
            ' 300,000, so available funds of 250,000 skip the whole sub.
            If Put總點數保證金不足趴RB = True Then
                定額 = Put總點數保證金不足趴 * 0.01 * 權益總值
            End If
            ' Strict less-than, so available funds exactly equal to the threshold still allow
            ' orders.
            If 可動用金額 < 定額 Then
                Exit Sub
            End If
        End If

        ' All-stages mode: the four If blocks are independent, so one call can fire several
        ' stages. With 大1 = 50 and 大2 = 80, a point of 90 fires 大1 and then 大2 if neither is
        ' cooling down. Upper and lower sides are both tested in every call.
        If Put總點數全階段執行 Then

            ' Strict comparison: a point equal to the threshold does not fire.
            If point > Put總點數大於1點數 Then
                ' Per-stage cooldown: the stage fires only once its stored time plus Put總點數大於1秒數
                ' has been reached; the other stages keep their own timestamps.
                If Now >= Put總點數.委託時間_大1.AddSeconds(Put總點數大於1秒數) Then
                    ' The trigger and full settings are logged before BSOP runs, so the log shows
                    ' its inputs even if building or sending the order fails afterwards.
                    writeLog("point > Put總點數大於1點數  CallPoint=" & point & "  設定點數=" & Put總點數大於1點數, True)
                    writeLog("主側設定(操作、口數、檔位、價位):" & Put總點數大於1操作 & "," & Put總點數大於1口數 & "," & Put總點數大於1檔位 & "," & Put總點數大於1價位, True)
                    writeLog("右側設定(操作、口數、檔位、價位):" & Put總點數大於1操作2 & "," & Put總點數大於1口數2 & "," & Put總點數大於1檔位2 & "," & Put總點數大於1價位2, True)
                    writeLog("複合單=" & Put總點數大於1複合單 & " 優先平價內=" & Put總點數大於1優先平價內 & "  新賣點數不得小於=" & Put總點數新賣點數小, True)
                    If Put總點數智能移檔 Then writeLog("Call總點數智能移檔(" & Put總點數智能a & "、" & Put總點數智能b & "、" & Put總點數智能c & "、" & Put總點數智能d & "、" & Put總點數智能e & ")", True)

                    ' BSOP receives both legs, the 優先平價內 flag, the 智能移檔 switch with its five
                    ' parameters, the new-sell minimum and the combined-order flag, and returns
                    ' one comma-separated string.
                    Dim dr = BSOP(Put總點數大於1操作, Put總點數大於1口數, Put總點數大於1檔位, Put總點數大於1價位, Put總點數大於1操作2, Put總點數大於1口數2, Put總點數大於1檔位2, Put總點數大於1價位2, Put總點數大於1優先平價內, Put總點數智能移檔, Put總點數智能a, Put總點數智能b, Put總點數智能c, Put總點數智能d, Put總點數智能e, Put總點數新賣點數小, Put總點數大於1複合單)
                    ' Layout as used here: fields 0–6 are the seven Order arguments for the main
                    ' leg, 7–13 those for the second leg, and an optional field 14 holds text that
                    ' is only logged. At least 14 fields are needed whenever the second leg is
                    ' ordered, or the index access throws.
                    Dim t3 As String() = Split(dr, ",")
                    If UBound(t3) >= 14 Then writeLog("其他:" & t3(14), True)
                    ' Separate orders: each leg is sent only when its configured lot count is
                    ' positive, so a zero 口數 suppresses that leg while the other can still go out.
                    If Put總點數大於1複合單 = False Then
                        If Put總點數大於1口數 > 0 Then
                            ' Not SimOrderCheckBox.Checked makes the first argument True only when
                            ' the simulation box is unchecked; the trailing text names the stage
                            ' and leg.
                            Order(Not SimOrderCheckBox.Checked, t3(0), t3(1), t3(2), t3(3), t3(4), t3(5), t3(6), "Put總點數管控_大1a")
                        End If
                        If Put總點數大於1口數2 > 0 Then
                            Order(Not SimOrderCheckBox.Checked, t3(7), t3(8), t3(9), t3(10), t3(11), t3(12), t3(13), "Put總點數管控_大1b")
                        End If
                    Else
                        ' Combined order: BSOP_COMBO reshapes the whole BSOP string into one
                        ' seven-field order, and lot counts are not checked on this path.
                        Dim t4() As String = Split(BSOP_COMBO(dr), ",")
                        Order(Not SimOrderCheckBox.Checked, t4(0), t4(1), t4(2), t4(3), t4(4), t4(5), t4(6), "Put總點數管控_大1ab")
                    End If
                    ' Formatting and parsing drops the fractional seconds, so the cooldown counts
                    ' from the start of that second. An order at 10:00:05.700 with 秒數 = 10 stores
                    ' 10:00:05 and allows the next one at 10:00:15, 9.3 s later. The time is
                    ' stored even when both lot counts were zero and nothing was sent, which
                    ' restarts the cooldown anyway.
                    Put總點數.委託時間_大1 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                    writeLog("Put總點數.委託時間_大1 = " & Put總點數.委託時間_大1, False)
                End If
            End If

            ' Same steps for stage 大2, using its own threshold, cooldown, settings and order tags.
            If point > Put總點數大於2點數 Then
                If Now >= Put總點數.委託時間_大2.AddSeconds(Put總點數大於2秒數) Then
                    writeLog("point > Put總點數大於2點數  CallPoint=" & point & "  設定點數=" & Put總點數大於2點數, True)
                    writeLog("主側設定(操作、口數、檔位、價位):" & Put總點數大於2操作 & "," & Put總點數大於2口數 & "," & Put總點數大於2檔位 & "," & Put總點數大於2價位, True)
                    writeLog("右側設定(操作、口數、檔位、價位):" & Put總點數大於2操作2 & "," & Put總點數大於2口數2 & "," & Put總點數大於2檔位2 & "," & Put總點數大於2價位2, True)
                    writeLog("複合單=" & Put總點數大於2複合單 & " 優先平價內=" & Put總點數大於2優先平價內 & "  新賣點數不得小於=" & Put總點數新賣點數小, True)
                    If Put總點數智能移檔 Then writeLog("Call總點數智能移檔(" & Put總點數智能a & "、" & Put總點數智能b & "、" & Put總點數智能c & "、" & Put總點數智能d & "、" & Put總點數智能e & ")", True)

                    Dim dr2 = BSOP(Put總點數大於2操作, Put總點數大於2口數, Put總點數大於2檔位, Put總點數大於2價位, Put總點數大於2操作2, Put總點數大於2口數2, Put總點數大於2檔位2, Put總點數大於2價位2, Put總點數大於2優先平價內, Put總點數智能移檔, Put總點數智能a, Put總點數智能b, Put總點數智能c, Put總點數智能d, Put總點數智能e, Put總點數新賣點數小, Put總點數大於2複合單)
                    Dim t3 As String() = Split(dr2, ",")
                    If UBound(t3) >= 14 Then writeLog("其他:" & t3(14), True)
                    If Put總點數大於2複合單 = False Then
                        If Put總點數大於2口數 > 0 Then
                            Order(Not SimOrderCheckBox.Checked, t3(0), t3(1), t3(2), t3(3), t3(4), t3(5), t3(6), "Put總點數管控_大2a")
                        End If
                        If Put總點數大於2口數2 > 0 Then
                            Order(Not SimOrderCheckBox.Checked, t3(7), t3(8), t3(9), t3(10), t3(11), t3(12), t3(13), "Put總點數管控_大2b")
                        End If
                    Else
                        Dim t4() As String = Split(BSOP_COMBO(dr2), ",")
                        Order(Not SimOrderCheckBox.Checked, t4(0), t4(1), t4(2), t4(3), t4(4), t4(5), t4(6), "Put總點數管控_大2ab")
                    End If
                    Put總點數.委託時間_大2 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                    writeLog("Put總點數.委託時間_大2 = " & Put總點數.委託時間_大2, False)
                End If
            End If

            ' Lower side: fires when the point drops strictly below 小於1點數, mirroring the upper
            ' stages.
            If point < Put總點數小於1點數 Then
                If Now >= Put總點數.委託時間_小1.AddSeconds(Put總點數小於1秒數) Then
                    writeLog("point < Put總點數小於1點數  CallPoint=" & point & "  設定點數=" & Put總點數小於1點數, True)
                    writeLog("主側設定(操作、口數、檔位、價位):" & Put總點數小於1操作 & "," & Put總點數小於1口數 & "," & Put總點數小於1檔位 & "," & Put總點數小於1價位, True)
                    writeLog("右側設定(操作、口數、檔位、價位):" & Put總點數小於1操作2 & "," & Put總點數小於1口數2 & "," & Put總點數小於1檔位2 & "," & Put總點數小於1價位2, True)
                    writeLog("複合單=" & Put總點數小於1複合單 & " 優先平價內=" & Put總點數小於1優先平價內 & "  新賣點數不得小於=" & Put總點數新賣點數小, True)
                    If Put總點數智能移檔 Then writeLog("Call總點數智能移檔(" & Put總點數智能a & "、" & Put總點數智能b & "、" & Put總點數智能c & "、" & Put總點數智能d & "、" & Put總點數智能e & ")", True)

                    ' The new-sell minimum and the 智能移檔 parameters are shared by every stage; only
                    ' the per-stage leg settings and flags differ.
                    Dim dr = BSOP(Put總點數小於1操作, Put總點數小於1口數, Put總點數小於1檔位, Put總點數小於1價位, Put總點數小於1操作2, Put總點數小於1口數2, Put總點數小於1檔位2, Put總點數小於1價位2, Put總點數小於1優先平價內, Put總點數智能移檔, Put總點數智能a, Put總點數智能b, Put總點數智能c, Put總點數智能d, Put總點數智能e, Put總點數新賣點數小, Put總點數小於1複合單)
                    Dim t3 As String() = Split(dr, ",")
                    If UBound(t3) >= 14 Then writeLog("其他:" & t3(14), True)
                    If Put總點數小於1複合單 = False Then
                        If Put總點數小於1口數 > 0 Then
                            Order(Not SimOrderCheckBox.Checked, t3(0), t3(1), t3(2), t3(3), t3(4), t3(5), t3(6), "Put總點數管控_小1a")
                        End If
                        If Put總點數小於1口數2 > 0 Then
                            Order(Not SimOrderCheckBox.Checked, t3(7), t3(8), t3(9), t3(10), t3(11), t3(12), t3(13), "Put總點數管控_小1b")
                        End If
                    Else
                        Dim t4() As String = Split(BSOP_COMBO(dr), ",")
                        Order(Not SimOrderCheckBox.Checked, t4(0), t4(1), t4(2), t4(3), t4(4), t4(5), t4(6), "Put總點數管控_小1ab")
                    End If
                    Put總點數.委託時間_小1 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                    writeLog("Put總點數.委託時間_小1 = " & Put總點數.委託時間_小1, False)
                End If
            End If

            If point < Put總點數小於2點數 Then
                If Now >= Put總點數.委託時間_小2.AddSeconds(Put總點數小於2秒數) Then
                    writeLog("point < Put總點數小於2點數  CallPoint=" & point & "  設定點數=" & Put總點數小於2點數, True)
                    writeLog("主側設定(操作、口數、檔位、價位):" & Put總點數小於2操作 & "," & Put總點數小於2口數 & "," & Put總點數小於2檔位 & "," & Put總點數小於2價位, True)
                    writeLog("右側設定(操作、口數、檔位、價位):" & Put總點數小於2操作2 & "," & Put總點數小於2口數2 & "," & Put總點數小於2檔位2 & "," & Put總點數小於2價位2, True)
                    writeLog("複合單=" & Put總點數小於2複合單 & " 優先平價內=" & Put總點數小於2優先平價內 & "  新賣點數不得小於=" & Put總點數新賣點數小, True)
                    If Put總點數智能移檔 Then writeLog("Call總點數智能移檔(" & Put總點數智能a & "、" & Put總點數智能b & "、" & Put總點數智能c & "、" & Put總點數智能d & "、" & Put總點數智能e & ")", True)

                    Dim dr = BSOP(Put總點數小於2操作, Put總點數小於2口數, Put總點數小於2檔位, Put總點數小於2價位, Put總點數小於2操作2, Put總點數小於2口數2, Put總點數小於2檔位2, Put總點數小於2價位2, Put總點數小於2優先平價內, Put總點數智能移檔, Put總點數智能a, Put總點數智能b, Put總點數智能c, Put總點數智能d, Put總點數智能e, Put總點數新賣點數小, Put總點數小於2複合單)
                    Dim t3 As String() = Split(dr, ",")
                    If UBound(t3) >= 14 Then writeLog("其他:" & t3(14), True)
                    If Put總點數小於2複合單 = False Then
                        If Put總點數小於2口數 > 0 Then
                            Order(Not SimOrderCheckBox.Checked, t3(0), t3(1), t3(2), t3(3), t3(4), t3(5), t3(6), "Put總點數管控_小2a")
                        End If
                        If Put總點數小於2口數2 > 0 Then
                            Order(Not SimOrderCheckBox.Checked, t3(7), t3(8), t3(9), t3(10), t3(11), t3(12), t3(13), "Put總點數管控_小2b")
                        End If
                    Else
                        Dim t4() As String = Split(BSOP_COMBO(dr), ",")
                        Order(Not SimOrderCheckBox.Checked, t4(0), t4(1), t4(2), t4(3), t4(4), t4(5), t4(6), "Put總點數管控_小2ab")
                    End If
                    Put總點數.委託時間_小2 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                    writeLog("Put總點數.委託時間_小2 = " & Put總點數.委託時間_小2, False)

                    Exit Sub
                End If
            End If

        ElseIf Put總點數二階段執行 Then

            ' Two-stage mode: the upper side is an If/ElseIf, so 大2 is checked first and 大1 only
            ' when the point is not above 大2's threshold. With 大1 = 50 and 大2 = 80, a point of 90
            ' fires only 大2 and a point of 60 fires only 大1. A 大2 still cooling down also keeps 大1
            ' from firing, because the ElseIf is never reached.
            If point > Put總點數大於2點數 Then
                If Now >= Put總點數.委託時間_大2.AddSeconds(Put總點數大於2秒數) Then
                    writeLog("point > Put總點數大於2點數  CallPoint=" & point & "  設定點數=" & Put總點數大於2點數, True)
                    writeLog("主側設定(操作、口數、檔位、價位):" & Put總點數大於2操作 & "," & Put總點數大於2口數 & "," & Put總點數大於2檔位 & "," & Put總點數大於2價位, True)
                    writeLog("右側設定(操作、口數、檔位、價位):" & Put總點數大於2操作2 & "," & Put總點數大於2口數2 & "," & Put總點數大於2檔位2 & "," & Put總點數大於2價位2, True)
                    writeLog("複合單=" & Put總點數大於2複合單 & " 優先平價內=" & Put總點數大於2優先平價內 & "  新賣點數不得小於=" & Put總點數新賣點數小, True)
                    If Put總點數智能移檔 Then writeLog("Call總點數智能移檔(" & Put總點數智能a & "、" & Put總點數智能b & "、" & Put總點數智能c & "、" & Put總點數智能d & "、" & Put總點數智能e & ")", True)

                    Dim dr2 = BSOP(Put總點數大於2操作, Put總點數大於2口數, Put總點數大於2檔位, Put總點數大於2價位, Put總點數大於2操作2, Put總點數大於2口數2, Put總點數大於2檔位2, Put總點數大於2價位2, Put總點數大於2優先平價內, Put總點數智能移檔, Put總點數智能a, Put總點數智能b, Put總點數智能c, Put總點數智能d, Put總點數智能e, Put總點數新賣點數小, Put總點數大於2複合單)
                    Dim t3 As String() = Split(dr2, ",")
                    If UBound(t3) >= 14 Then writeLog("其他:" & t3(14), True)
                    If Put總點數大於2複合單 = False Then
                        If Put總點數大於2口數 > 0 Then
                            Order(Not SimOrderCheckBox.Checked, t3(0), t3(1), t3(2), t3(3), t3(4), t3(5), t3(6), "Put總點數管控_大2a")
                        End If
                        If Put總點數大於2口數2 > 0 Then
                            Order(Not SimOrderCheckBox.Checked, t3(7), t3(8), t3(9), t3(10), t3(11), t3(12), t3(13), "Put總點數管控_大2b")
                        End If
                    Else
                        Dim t4() As String = Split(BSOP_COMBO(dr2), ",")
                        Order(Not SimOrderCheckBox.Checked, t4(0), t4(1), t4(2), t4(3), t4(4), t4(5), t4(6), "Put總點數管控_大2ab")
                    End If
                    Put總點數.委託時間_大2 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                    writeLog("Put總點數.委託時間_大2 = " & Put總點數.委託時間_大2, False)
                End If
            ElseIf point > Put總點數大於1點數 Then
                ' Reached only when the point is above 大1's threshold but not above 大2's; from
                ' here on, the steps match the all-stages 大1 block.
                If Now >= Put總點數.委託時間_大1.AddSeconds(Put總點數大於1秒數) Then
                    writeLog("point > Put總點數大於1點數  CallPoint=" & point & "  設定點數=" & Put總點數大於1點數, True)
                    writeLog("主側設定(操作、口數、檔位、價位):" & Put總點數大於1操作 & "," & Put總點數大於1口數 & "," & Put總點數大於1檔位 & "," & Put總點數大於1價位, True)
                    writeLog("右側設定(操作、口數、檔位、價位):" & Put總點數大於1操作2 & "," & Put總點數大於1口數2 & "," & Put總點數大於1檔位2 & "," & Put總點數大於1價位2, True)
                    writeLog("複合單=" & Put總點數大於1複合單 & " 優先平價內=" & Put總點數大於1優先平價內 & "  新賣點數不得小於=" & Put總點數新賣點數小, True)
                    If Put總點數智能移檔 Then writeLog("Call總點數智能移檔(" & Put總點數智能a & "、" & Put總點數智能b & "、" & Put總點數智能c & "、" & Put總點數智能d & "、" & Put總點數智能e & ")", True)

                    Dim dr = BSOP(Put總點數大於1操作, Put總點數大於1口數, Put總點數大於1檔位, Put總點數大於1價位, Put總點數大於1操作2, Put總點數大於1口數2, Put總點數大於1檔位2, Put總點數大於1價位2, Put總點數大於1優先平價內, Put總點數智能移檔, Put總點數智能a, Put總點數智能b, Put總點數智能c, Put總點數智能d, Put總點數智能e, Put總點數新賣點數小, Put總點數大於1複合單)
                    Dim t3 As String() = Split(dr, ",")
                    If UBound(t3) >= 14 Then writeLog("其他:" & t3(14), True)
                    If Put總點數大於1複合單 = False Then
                        If Put總點數大於1口數 > 0 Then
                            Order(Not SimOrderCheckBox.Checked, t3(0), t3(1), t3(2), t3(3), t3(4), t3(5), t3(6), "Put總點數管控_大1a")
                        End If
                        If Put總點數大於1口數2 > 0 Then
                            Order(Not SimOrderCheckBox.Checked, t3(7), t3(8), t3(9), t3(10), t3(11), t3(12), t3(13), "Put總點數管控_大1b")
                        End If
                    Else
                        Dim t4() As String = Split(BSOP_COMBO(dr), ",")
                        Order(Not SimOrderCheckBox.Checked, t4(0), t4(1), t4(2), t4(3), t4(4), t4(5), t4(6), "Put總點數管控_大1ab")
                    End If
                    Put總點數.委託時間_大1 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                    writeLog("Put總點數.委託時間_大1 = " & Put總點數.委託時間_大1, False)
                End If

            End If

            ' The lower side is ordered the same way, 小2 first. With 小1 = 20 and 小2 = 10, a point
            ' of 5 fires 小2 and a point of 15 fires 小1. The upper and lower chains are separate,
            ' so one call can act on both sides.
            If point < Put總點數小於2點數 Then
                If Now >= Put總點數.委託時間_小2.AddSeconds(Put總點數小於2秒數) Then
                    writeLog("point < Put總點數小於2點數  CallPoint=" & point & "  設定點數=" & Put總點數小於2點數, True)
                    writeLog("主側設定(操作、口數、檔位、價位):" & Put總點數小於2操作 & "," & Put總點數小於2口數 & "," & Put總點數小於2檔位 & "," & Put總點數小於2價位, True)
                    writeLog("右側設定(操作、口數、檔位、價位):" & Put總點數小於2操作2 & "," & Put總點數小於2口數2 & "," & Put總點數小於2檔位2 & "," & Put總點數小於2價位2, True)
                    writeLog("複合單=" & Put總點數小於2複合單 & " 優先平價內=" & Put總點數小於2優先平價內 & "  新賣點數不得小於=" & Put總點數新賣點數小, True)
                    If Put總點數智能移檔 Then writeLog("Call總點數智能移檔(" & Put總點數智能a & "、" & Put總點數智能b & "、" & Put總點數智能c & "、" & Put總點數智能d & "、" & Put總點數智能e & ")", True)

                    Dim dr = BSOP(Put總點數小於2操作, Put總點數小於2口數, Put總點數小於2檔位, Put總點數小於2價位, Put總點數小於2操作2, Put總點數小於2口數2, Put總點數小於2檔位2, Put總點數小於2價位2, Put總點數小於2優先平價內, Put總點數智能移檔, Put總點數智能a, Put總點數智能b, Put總點數智能c, Put總點數智能d, Put總點數智能e, Put總點數新賣點數小, Put總點數小於2複合單)
                    Dim t3 As String() = Split(dr, ",")
                    If UBound(t3) >= 14 Then writeLog("其他:" & t3(14), True)
                    If Put總點數小於2複合單 = False Then
                        If Put總點數小於2口數 > 0 Then
                            Order(Not SimOrderCheckBox.Checked, t3(0), t3(1), t3(2), t3(3), t3(4), t3(5), t3(6), "Put總點數管控_小2a")
                        End If
                        If Put總點數小於2口數2 > 0 Then
                            Order(Not SimOrderCheckBox.Checked, t3(7), t3(8), t3(9), t3(10), t3(11), t3(12), t3(13), "Put總點數管控_小2b")
                        End If
                    Else
                        Dim t4() As String = Split(BSOP_COMBO(dr), ",")
                        Order(Not SimOrderCheckBox.Checked, t4(0), t4(1), t4(2), t4(3), t4(4), t4(5), t4(6), "Put總點數管控_小2ab")
                    End If
                    Put總點數.委託時間_小2 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                    writeLog("Put總點數.委託時間_小2 = " & Put總點數.委託時間_小2, False)

                    Exit Sub
                End If
            ElseIf point < Put總點數小於1點數 Then
                ' Reached only when the point is at or above 小2's threshold and below 小1's; a 小2
                ' that is still cooling down also blocks this stage.
                If Now >= Put總點數.委託時間_小1.AddSeconds(Put總點數小於1秒數) Then
                    writeLog("point < Put總點數小於1點數  CallPoint=" & point & "  設定點數=" & Put總點數小於1點數, True)
                    writeLog("主側設定(操作、口數、檔位、價位):" & Put總點數小於1操作 & "," & Put總點數小於1口數 & "," & Put總點數小於1檔位 & "," & Put總點數小於1價位, True)
                    writeLog("右側設定(操作、口數、檔位、價位):" & Put總點數小於1操作2 & "," & Put總點數小於1口數2 & "," & Put總點數小於1檔位2 & "," & Put總點數小於1價位2, True)
                    writeLog("複合單=" & Put總點數小於1複合單 & " 優先平價內=" & Put總點數小於1優先平價內 & "  新賣點數不得小於=" & Put總點數新賣點數小, True)
                    If Put總點數智能移檔 Then writeLog("Call總點數智能移檔(" & Put總點數智能a & "、" & Put總點數智能b & "、" & Put總點數智能c & "、" & Put總點數智能d & "、" & Put總點數智能e & ")", True)

                    Dim dr = BSOP(Put總點數小於1操作, Put總點數小於1口數, Put總點數小於1檔位, Put總點數小於1價位, Put總點數小於1操作2, Put總點數小於1口數2, Put總點數小於1檔位2, Put總點數小於1價位2, Put總點數小於1優先平價內, Put總點數智能移檔, Put總點數智能a, Put總點數智能b, Put總點數智能c, Put總點數智能d, Put總點數智能e, Put總點數新賣點數小, Put總點數小於1複合單)
                    Dim t3 As String() = Split(dr, ",")
                    If UBound(t3) >= 14 Then writeLog("其他:" & t3(14), True)
                    If Put總點數小於1複合單 = False Then
                        If Put總點數小於1口數 > 0 Then
                            Order(Not SimOrderCheckBox.Checked, t3(0), t3(1), t3(2), t3(3), t3(4), t3(5), t3(6), "Put總點數管控_小1a")
                        End If
                        If Put總點數小於1口數2 > 0 Then
                            Order(Not SimOrderCheckBox.Checked, t3(7), t3(8), t3(9), t3(10), t3(11), t3(12), t3(13), "Put總點數管控_小1b")
                        End If
                    Else
                        Dim t4() As String = Split(BSOP_COMBO(dr), ",")
                        ' The ab suffix tags the single combined order for this stage.
                        Order(Not SimOrderCheckBox.Checked, t4(0), t4(1), t4(2), t4(3), t4(4), t4(5), t4(6), "Put總點數管控_小1ab")
                    End If
                    Put總點數.委託時間_小1 = CDate(Now.ToString("yyyy/MM/dd HH:mm:ss"))
                    writeLog("Put總點數.委託時間_小1 = " & Put總點數.委託時間_小1, False)

                End If
            End If

        End If

    End Sub



End Class
