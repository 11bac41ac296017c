' Turns a Call total-points reading into option orders, using thresholds, lot sizes, price levels
' and cooldowns held in Form1 fields. Call總點數管控sub first checks whether usable margin is high
' enough, then compares the point value against two upper and two lower thresholds. In the
' all-stages mode each threshold is tested on its own, so one call can fire several rules. In the
' two-stage mode only the stronger of each pair is tried. A rule that fires logs its settings, has
' BSOP build a comma-separated order description, sends it through Order as two single legs or one
' combo, and stores its fire time.
Imports System.Data.SqlClient

Imports System.Net.Sockets

Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports Telegram.Bot
Imports Telegram.Bot.Types



Imports QuoteCom
Imports HtmlAgilityPack

Imports System.Net.Mail

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes the latest point value and places orders only for rules whose threshold is crossed and
    ''' whose cooldown has passed. Nothing is returned; the only lasting effect is the four 委託時間
    ''' timestamps on Call總點數, which decide when each rule may fire again.
    ''' </summary>
    Sub Call總點數管控sub(ByVal point As Decimal)
        ' The margin guard applies to both modes, so with too little usable margin no rule fires
        ' and no timestamp is updated.
        If Call總點數保證金不足 Then
            ' IIf evaluates both the real and the virtual account values before it picks one, so
            ' both account objects must be readable even when only one is used.
            Dim 可動用金額 As Double = IIf(虛擬checkbox = False, 實際帳務.可動用金額, 虛擬帳務.可動用金額)
            Dim 權益總值 As Double = IIf(虛擬checkbox = False, 實際帳務.權益總值, 虛擬帳務.權益總值)
            ' The limit is a fixed amount by default; the percentage option replaces it with a
            ' share of total equity. For example, 30 percent of an equity of 1,000,000 gives 0.30
            ' × 1,000,000 = 300,000.
            Dim 限制 As Integer = Call總點數保證金不足錢
            If Call總點數保證金不足趴RB Then 限制 = CInt(Call總點數保證金不足趴 * 0.01 * 權益總值)
            ' Usable margin strictly below the limit ends the call; a value exactly equal to the
            ' limit still lets the rules run.
            If 可動用金額 < 限制 Then Exit Sub
        End If

        ' In all-stages mode the four rules are separate If blocks, so when the point clears both
        ' upper thresholds, both upper rules can fire in one call, each on its own cooldown.
        If Call總點數全階段執行 Then
            ' Cooldown check: with a last fire at 09:00:00 and a setting of 30 seconds, the rule
            ' may fire again from 09:00:30. The point must be strictly above the threshold; being
            ' equal does not fire.
            If Convert.ToDouble(point) > Call總點數大於1點數 AndAlso Now >= Call總點數.委託時間_大1.AddSeconds(Call總點數大於1秒數) Then

                ' These log lines record the point and the full settings of the rule before any
                ' order goes out, so the log shows the inputs even if an order call fails later.
                writeLog("point > Call總點數大於1點數  CallPoint=" & point & "  設定點數=" & Call總點數大於1點數, True)
                writeLog("主側設定(操作、口數、檔位、價位):" & Call總點數大於1操作 & "," & Call總點數大於1口數 & "," & Call總點數大於1檔位 & "," & Call總點數大於1價位, True)
                writeLog("右側設定(操作、口數、檔位、價位):" & Call總點數大於1操作2 & "," & Call總點數大於1口數2 & "," & Call總點數大於1檔位2 & "," & Call總點數大於1價位2, True)
                writeLog("複合單=" & Call總點數大於1複合單 & " 優先平價內=" & Call總點數大於1優先平價內 & "  新賣點數不得小於=" & Call總點數新賣點數小, True)
                If Call總點數智能移檔 Then
                    writeLog("Call總點數智能移檔(" & Call總點數智能a & "、" & Call總點數智能b & "、" & Call總點數智能c & "、" & Call總點數智能d & "、" & Call總點數智能e & ")", True)
                End If

                ' BSOP gets both legs' operation, lots, level and price, together with the
                ' in-the-money priority flag, the smart level-shift flag with its five parameters,
                ' the minimum new-sell points and the combo flag. It returns one comma-separated
                ' string that the code below indexes by position.
                Dim tmp_s As String = BSOP(Call總點數大於1操作, Call總點數大於1口數, Call總點數大於1檔位, Call總點數大於1價位, Call總點數大於1操作2, Call總點數大於1口數2, Call總點數大於1檔位2, Call總點數大於1價位2, Call總點數大於1優先平價內, Call總點數智能移檔, Call總點數智能a, Call總點數智能b, Call總點數智能c, Call總點數智能d, Call總點數智能e, Call總點數新賣點數小, Call總點數大於1複合單)

                ' Fields 0 to 6 describe the main leg, 7 to 13 the right leg, and field 14, when
                ' present, holds extra text that is only logged.
                Dim cc_array() = Split(tmp_s, ",")
                ' The UBound check keeps a shorter result from raising an index error when the
                ' extra field is missing.
                If UBound(cc_array) >= 14 Then writeLog("其他:" & cc_array(14), True)
                ' In single-leg mode each leg is sent only when its configured lot count is above
                ' zero, so a leg set to zero lots is skipped entirely.
                If Not Call總點數大於1複合單 Then
                    ' The first argument is True when SimOrderCheckBox is unchecked. The final
                    ' text labels the order with the rule and leg, here the main leg of the first
                    ' upper rule.
                    If Call總點數大於1口數 > 0 Then Order(SimOrderCheckBox.Checked = False, cc_array(0), cc_array(1), cc_array(2), cc_array(3), cc_array(4), cc_array(5), cc_array(6), "Call總點數管控_大1a")
                    ' The right leg reads fields 7 to 13; if BSOP returned fewer fields than that,
                    ' this indexing would fail.
                    If Call總點數大於1口數2 > 0 Then Order(SimOrderCheckBox.Checked = False, cc_array(7), cc_array(8), cc_array(9), cc_array(10), cc_array(11), cc_array(12), cc_array(13), "Call總點數管控_大1b")
                Else
                    ' In combo mode BSOP_COMBO reshapes the whole BSOP string into one seven-field
                    ' order. That order is sent without the lot-count checks used in single-leg
                    ' mode.
                    Dim cc_array_combo() = Split(BSOP_COMBO(tmp_s), ",")
                    Order(SimOrderCheckBox.Checked = False, cc_array_combo(0), cc_array_combo(1), cc_array_combo(2), cc_array_combo(3), cc_array_combo(4), cc_array_combo(5), cc_array_combo(6), "Call總點數管控_大1ab")
                End If

                ' The fire time is saved at whole-second precision, and it is saved even when both
                ' legs were skipped for zero lots, so the cooldown restarts either way.
                Call總點數.委託時間_大1 = Now.ToString("yyyy/MM/dd HH:mm:ss")
                writeLog("Call總點數.委託時間_大1 = " & Call總點數.委託時間_大1, False)
            End If
            ' Checked separately from the first upper rule, so if this threshold is the higher
            ' one, a strong reading fires both rules in the same call.
            If Convert.ToDouble(point) > Call總點數大於2點數 AndAlso Now >= Call總點數.委託時間_大2.AddSeconds(Call總點數大於2秒數) Then

                writeLog("point > Call總點數大於2點數  CallPoint=" & point & "  設定點數=" & Call總點數大於2點數, True)
                writeLog("主側設定(操作、口數、檔位、價位):" & Call總點數大於2操作 & "," & Call總點數大於2口數 & "," & Call總點數大於2檔位 & "," & Call總點數大於2價位, True)
                writeLog("右側設定(操作、口數、檔位、價位):" & Call總點數大於2操作2 & "," & Call總點數大於2口數2 & "," & Call總點數大於2檔位2 & "," & Call總點數大於2價位2, True)
                writeLog("複合單=" & Call總點數大於2複合單 & " 優先平價內=" & Call總點數大於2優先平價內 & "  新賣點數不得小於=" & Call總點數新賣點數小, True)
                If Call總點數智能移檔 Then
                    writeLog("Call總點數智能移檔(" & Call總點數智能a & "、" & Call總點數智能b & "、" & Call總點數智能c & "、" & Call總點數智能d & "、" & Call總點數智能e & ")", True)
                End If

                ' Same flow as the first upper rule but with the second rule's settings. The smart
                ' level-shift parameters and the minimum new-sell points are shared by all four
                ' rules.
                Dim tmp_s As String = BSOP(Call總點數大於2操作, Call總點數大於2口數, Call總點數大於2檔位, Call總點數大於2價位, Call總點數大於2操作2, Call總點數大於2口數2, Call總點數大於2檔位2, Call總點數大於2價位2, Call總點數大於2優先平價內, Call總點數智能移檔, Call總點數智能a, Call總點數智能b, Call總點數智能c, Call總點數智能d, Call總點數智能e, Call總點數新賣點數小, Call總點數大於2複合單)

                Dim cc_array() = Split(tmp_s, ",")
                If UBound(cc_array) >= 14 Then writeLog("其他:" & cc_array(14), True)
                If Not Call總點數大於2複合單 Then
                    If Call總點數大於2口數 > 0 Then Order(SimOrderCheckBox.Checked = False, cc_array(0), cc_array(1), cc_array(2), cc_array(3), cc_array(4), cc_array(5), cc_array(6), "Call總點數管控_大2a")
                    If Call總點數大於2口數2 > 0 Then Order(SimOrderCheckBox.Checked = False, cc_array(7), cc_array(8), cc_array(9), cc_array(10), cc_array(11), cc_array(12), cc_array(13), "Call總點數管控_大2b")
                Else
                    Dim cc_array_combo() = Split(BSOP_COMBO(tmp_s), ",")
                    Order(SimOrderCheckBox.Checked = False, cc_array_combo(0), cc_array_combo(1), cc_array_combo(2), cc_array_combo(3), cc_array_combo(4), cc_array_combo(5), cc_array_combo(6), "Call總點數管控_大2ab")
                End If

                ' Each rule has its own timestamp field, so firing one rule never delays another.
                Call總點數.委託時間_大2 = Now.ToString("yyyy/MM/dd HH:mm:ss")
                writeLog("Call總點數.委託時間_大2 = " & Call總點數.委託時間_大2, False)
            End If

            ' The lower rules fire when the point is strictly below their threshold and are
            ' independent of the upper rules. If both an upper and a lower threshold are crossed,
            ' both sides can trade in one call.
            If Convert.ToDouble(point) < Call總點數小於1點數 AndAlso Now >= Call總點數.委託時間_小1.AddSeconds(Call總點數小於1秒數) Then

                writeLog("point < Call總點數小於1點數  CallPoint=" & point & "  設定點數=" & Call總點數小於1點數, True)
                writeLog("主側設定(操作、口數、檔位、價位):" & Call總點數小於1操作 & "," & Call總點數小於1口數 & "," & Call總點數小於1檔位 & "," & Call總點數小於1價位, True)
                writeLog("右側設定(操作、口數、檔位、價位):" & Call總點數小於1操作2 & "," & Call總點數小於1口數2 & "," & Call總點數小於1檔位2 & "," & Call總點數小於1價位2, True)
                writeLog("複合單=" & Call總點數小於1複合單 & " 優先平價內=" & Call總點數小於1優先平價內 & "  新賣點數不得小於=" & Call總點數新賣點數小, True)
                If Call總點數智能移檔 Then
                    writeLog("Call總點數智能移檔(" & Call總點數智能a & "、" & Call總點數智能b & "、" & Call總點數智能c & "、" & Call總點數智能d & "、" & Call總點數智能e & ")", True)
                End If

                ' The lower rules pass their own operation, lots, level, price, priority and combo
                ' settings, so they can trade in a different direction from the upper rules.
                Dim tmp_s As String = BSOP(Call總點數小於1操作, Call總點數小於1口數, Call總點數小於1檔位, Call總點數小於1價位, Call總點數小於1操作2, Call總點數小於1口數2, Call總點數小於1檔位2, Call總點數小於1價位2, Call總點數小於1優先平價內, Call總點數智能移檔, Call總點數智能a, Call總點數智能b, Call總點數智能c, Call總點數智能d, Call總點數智能e, Call總點數新賣點數小, Call總點數小於1複合單)

                Dim cc_array() = Split(tmp_s, ",")
                If UBound(cc_array) >= 14 Then writeLog("其他:" & cc_array(14), True)
                If Not Call總點數小於1複合單 Then
                    If Call總點數小於1口數 > 0 Then Order(SimOrderCheckBox.Checked = False, cc_array(0), cc_array(1), cc_array(2), cc_array(3), cc_array(4), cc_array(5), cc_array(6), "Call總點數管控_小1a")
                    If Call總點數小於1口數2 > 0 Then Order(SimOrderCheckBox.Checked = False, cc_array(7), cc_array(8), cc_array(9), cc_array(10), cc_array(11), cc_array(12), cc_array(13), "Call總點數管控_小1b")
                Else
                    Dim cc_array_combo() = Split(BSOP_COMBO(tmp_s), ",")
                    Order(SimOrderCheckBox.Checked = False, cc_array_combo(0), cc_array_combo(1), cc_array_combo(2), cc_array_combo(3), cc_array_combo(4), cc_array_combo(5), cc_array_combo(6), "Call總點數管控_小1ab")
                End If

                Call總點數.委託時間_小1 = Now.ToString("yyyy/MM/dd HH:mm:ss")
                writeLog("Call總點數.委託時間_小1 = " & Call總點數.委託時間_小1, False)
            End If
            ' Like the upper pair, the second lower rule is tested even when the first lower rule
            ' has just fired in this call.
            If Convert.ToDouble(point) < Call總點數小於2點數 AndAlso Now >= Call總點數.委託時間_小2.AddSeconds(Call總點數小於2秒數) Then

                writeLog("point < Call總點數小於2點數  CallPoint=" & point & "  設定點數=" & Call總點數小於2點數, True)
                writeLog("主側設定(操作、口數、檔位、價位):" & Call總點數小於2操作 & "," & Call總點數小於2口數 & "," & Call總點數小於2檔位 & "," & Call總點數小於2價位, True)
                writeLog("右側設定(操作、口數、檔位、價位):" & Call總點數小於2操作2 & "," & Call總點數小於2口數2 & "," & Call總點數小於2檔位2 & "," & Call總點數小於2價位2, True)
                writeLog("複合單=" & Call總點數小於2複合單 & " 優先平價內=" & Call總點數小於2優先平價內 & "  新賣點數不得小於=" & Call總點數新賣點數小, True)
                If Call總點數智能移檔 Then
                    writeLog("Call總點數智能移檔(" & Call總點數智能a & "、" & Call總點數智能b & "、" & Call總點數智能c & "、" & Call總點數智能d & "、" & Call總點數智能e & ")", True)
                End If

                ' The call matches the other rules apart from the rule-specific settings; the
                ' order labels end in a, b or ab, which tells the legs apart in the log.
                Dim tmp_s As String = BSOP(Call總點數小於2操作, Call總點數小於2口數, Call總點數小於2檔位, Call總點數小於2價位, Call總點數小於2操作2, Call總點數小於2口數2, Call總點數小於2檔位2, Call總點數小於2價位2, Call總點數小於2優先平價內, Call總點數智能移檔, Call總點數智能a, Call總點數智能b, Call總點數智能c, Call總點數智能d, Call總點數智能e, Call總點數新賣點數小, Call總點數小於2複合單)
                Dim cc_array() = Split(tmp_s, ",")
                If UBound(cc_array) >= 14 Then writeLog("其他:" & cc_array(14), True)
                If Not Call總點數小於2複合單 Then
                    If Call總點數小於2口數 > 0 Then Order(SimOrderCheckBox.Checked = False, cc_array(0), cc_array(1), cc_array(2), cc_array(3), cc_array(4), cc_array(5), cc_array(6), "Call總點數管控_小2a")
                    If Call總點數小於2口數2 > 0 Then Order(SimOrderCheckBox.Checked = False, cc_array(7), cc_array(8), cc_array(9), cc_array(10), cc_array(11), cc_array(12), cc_array(13), "Call總點數管控_小2b")
                Else
                    Dim cc_array_combo() = Split(BSOP_COMBO(tmp_s), ",")
                    Order(SimOrderCheckBox.Checked = False, cc_array_combo(0), cc_array_combo(1), cc_array_combo(2), cc_array_combo(3), cc_array_combo(4), cc_array_combo(5), cc_array_combo(6), "Call總點數管控_小2ab")
                End If

                ' Stores the second lower rule's fire time, which starts its own cooldown.
                Call總點數.委託時間_小2 = Now.ToString("yyyy/MM/dd HH:mm:ss")
                writeLog("Call總點數.委託時間_小2 = " & Call總點數.委託時間_小2, False)
            End If
        ElseIf Call總點數二階段執行 Then
#Region "第一段"


            ' Two-stage mode tries the second upper threshold first, and the ElseIf below makes
            ' the pair exclusive. For example, with 大於1 = 50 and 大於2 = 80, a point of 90 considers
            ' only the second rule and a point of 60 only the first.
            If Convert.ToDouble(point) > Call總點數大於2點數 Then
                ' Because the cooldown is checked inside the threshold branch, a point above the
                ' second threshold during that rule's cooldown fires nothing at all; it does not
                ' fall back to the first rule.
                If Now >= Call總點數.委託時間_大2.AddSeconds(Call總點數大於2秒數) Then

                    writeLog("point > Call總點數大於2點數  CallPoint=" & point & "  設定點數=" & Call總點數大於2點數, True)
                    writeLog("主側設定(操作、口數、檔位、價位):" & Call總點數大於2操作 & "," & Call總點數大於2口數 & "," & Call總點數大於2檔位 & "," & Call總點數大於2價位, True)
                    writeLog("右側設定(操作、口數、檔位、價位):" & Call總點數大於2操作2 & "," & Call總點數大於2口數2 & "," & Call總點數大於2檔位2 & "," & Call總點數大於2價位2, True)
                    writeLog("複合單=" & Call總點數大於2複合單 & " 優先平價內=" & Call總點數大於2優先平價內 & "  新賣點數不得小於=" & Call總點數新賣點數小, True)
                    If Call總點數智能移檔 Then
                        writeLog("Call總點數智能移檔(" & Call總點數智能a & "、" & Call總點數智能b & "、" & Call總點數智能c & "、" & Call總點數智能d & "、" & Call總點數智能e & ")", True)
                    End If

                    ' The order building and sending match the all-stages branch, with the same
                    ' field positions and the same combo handling.
                    Dim tmp_s As String = BSOP(Call總點數大於2操作, Call總點數大於2口數, Call總點數大於2檔位, Call總點數大於2價位, Call總點數大於2操作2, Call總點數大於2口數2, Call總點數大於2檔位2, Call總點數大於2價位2, Call總點數大於2優先平價內, Call總點數智能移檔, Call總點數智能a, Call總點數智能b, Call總點數智能c, Call總點數智能d, Call總點數智能e, Call總點數新賣點數小, Call總點數大於2複合單)
                    Dim cc_array() = Split(tmp_s, ",")
                    If UBound(cc_array) >= 14 Then writeLog("其他:" & cc_array(14), True)


                    If Not Call總點數大於2複合單 Then
                        If Call總點數大於2口數 > 0 Then Order(SimOrderCheckBox.Checked = False, cc_array(0), cc_array(1), cc_array(2), cc_array(3), cc_array(4), cc_array(5), cc_array(6), "Call總點數管控_大2a")
                        If Call總點數大於2口數2 > 0 Then Order(SimOrderCheckBox.Checked = False, cc_array(7), cc_array(8), cc_array(9), cc_array(10), cc_array(11), cc_array(12), cc_array(13), "Call總點數管控_大2b")
                    Else
                        Dim cc_array_combo() = Split(BSOP_COMBO(tmp_s), ",")
                        Order(SimOrderCheckBox.Checked = False, cc_array_combo(0), cc_array_combo(1), cc_array_combo(2), cc_array_combo(3), cc_array_combo(4), cc_array_combo(5), cc_array_combo(6), "Call總點數管控_大2ab")
                    End If


                    ' Shares the same timestamp field as the all-stages branch, so switching modes
                    ' keeps any cooldown that is still running.
                    Call總點數.委託時間_大2 = Now.ToString("yyyy/MM/dd HH:mm:ss")
                    writeLog("Call總點數.委託時間_大2 = " & Call總點數.委託時間_大2, False)
                End If
            ElseIf Convert.ToDouble(point) > Call總點數大於1點數 Then
                If Now >= Call總點數.委託時間_大1.AddSeconds(Call總點數大於1秒數) Then

                    writeLog("point > Call總點數大於1點數  CallPoint=" & point & "  設定點數=" & Call總點數大於1點數, True)
                    writeLog("主側設定(操作、口數、檔位、價位):" & Call總點數大於1操作 & "," & Call總點數大於1口數 & "," & Call總點數大於1檔位 & "," & Call總點數大於1價位, True)
                    writeLog("右側設定(操作、口數、檔位、價位):" & Call總點數大於1操作2 & "," & Call總點數大於1口數2 & "," & Call總點數大於1檔位2 & "," & Call總點數大於1價位2, True)
                    writeLog("複合單=" & Call總點數大於1複合單 & " 優先平價內=" & Call總點數大於1優先平價內 & "  新賣點數不得小於=" & Call總點數新賣點數小, True)
                    If Call總點數智能移檔 Then
                        writeLog("Call總點數智能移檔(" & Call總點數智能a & "、" & Call總點數智能b & "、" & Call總點數智能c & "、" & Call總點數智能d & "、" & Call總點數智能e & ")", True)
                    End If

                    ' Builds the first upper rule's orders the same way as in the all-stages
                    ' branch.
                    Dim tmp_s As String = BSOP(Call總點數大於1操作, Call總點數大於1口數, Call總點數大於1檔位, Call總點數大於1價位, Call總點數大於1操作2, Call總點數大於1口數2, Call總點數大於1檔位2, Call總點數大於1價位2, Call總點數大於1優先平價內, Call總點數智能移檔, Call總點數智能a, Call總點數智能b, Call總點數智能c, Call總點數智能d, Call總點數智能e, Call總點數新賣點數小, Call總點數大於1複合單)
                    Dim cc_array() = Split(tmp_s, ",")
                    If UBound(cc_array) >= 14 Then writeLog("其他:" & cc_array(14), True)

                    If Not Call總點數大於1複合單 Then
                        If Call總點數大於1口數 > 0 Then Order(SimOrderCheckBox.Checked = False, cc_array(0), cc_array(1), cc_array(2), cc_array(3), cc_array(4), cc_array(5), cc_array(6), "Call總點數管控_大1a")
                        If Call總點數大於1口數2 > 0 Then Order(SimOrderCheckBox.Checked = False, cc_array(7), cc_array(8), cc_array(9), cc_array(10), cc_array(11), cc_array(12), cc_array(13), "Call總點數管控_大1b")
                    Else
                        Dim cc_array_combo() = Split(BSOP_COMBO(tmp_s), ",")
                        Order(SimOrderCheckBox.Checked = False, cc_array_combo(0), cc_array_combo(1), cc_array_combo(2), cc_array_combo(3), cc_array_combo(4), cc_array_combo(5), cc_array_combo(6), "Call總點數管控_大1ab")
                    End If

                    ' Only the rule that actually fired updates its timestamp; the second upper
                    ' rule's cooldown is left as it was.
                    Call總點數.委託時間_大1 = Now.ToString("yyyy/MM/dd HH:mm:ss")
                    writeLog("Call總點數.委託時間_大1 = " & Call總點數.委託時間_大1, False)
                End If

            End If

            ' The lower pair is evaluated after the upper pair and independently of it, with the
            ' second lower threshold taking precedence in the same way.
            If Convert.ToDouble(point) < Call總點數小於2點數 Then

                ' As on the upper side, a lower reading past the second threshold during its
                ' cooldown does not fall through to the first lower rule.
                If Now >= Call總點數.委託時間_小2.AddSeconds(Call總點數小於2秒數) Then


                    writeLog("point < Call總點數小於2點數  CallPoint=" & point & "  設定點數=" & Call總點數小於2點數, True)
                    writeLog("主側設定(操作、口數、檔位、價位):" & Call總點數小於2操作 & "," & Call總點數小於2口數 & "," & Call總點數小於2檔位 & "," & Call總點數小於2價位, True)
                    writeLog("右側設定(操作、口數、檔位、價位):" & Call總點數小於2操作2 & "," & Call總點數小於2口數2 & "," & Call總點數小於2檔位2 & "," & Call總點數小於2價位2, True)
                    writeLog("複合單=" & Call總點數小於2複合單 & " 優先平價內=" & Call總點數小於2優先平價內 & "  新賣點數不得小於=" & Call總點數新賣點數小, True)
                    If Call總點數智能移檔 Then
                        writeLog("Call總點數智能移檔(" & Call總點數智能a & "、" & Call總點數智能b & "、" & Call總點數智能c & "、" & Call總點數智能d & "、" & Call總點數智能e & ")", True)
                    End If

                    ' The order building and sending here mirror the second lower rule in the
                    ' all-stages branch.
                    Dim tmp_s As String = BSOP(Call總點數小於2操作, Call總點數小於2口數, Call總點數小於2檔位, Call總點數小於2價位, Call總點數小於2操作2, Call總點數小於2口數2, Call總點數小於2檔位2, Call總點數小於2價位2, Call總點數小於2優先平價內, Call總點數智能移檔, Call總點數智能a, Call總點數智能b, Call總點數智能c, Call總點數智能d, Call總點數智能e, Call總點數新賣點數小, Call總點數小於2複合單)
                    Dim cc_array() = Split(tmp_s, ",")
                    If UBound(cc_array) >= 14 Then writeLog("其他:" & cc_array(14), True)

                    If Not Call總點數小於2複合單 Then
                        If Call總點數小於2口數 > 0 Then Order(SimOrderCheckBox.Checked = False, cc_array(0), cc_array(1), cc_array(2), cc_array(3), cc_array(4), cc_array(5), cc_array(6), "Call總點數管控_小2a")
                        If Call總點數小於2口數2 > 0 Then Order(SimOrderCheckBox.Checked = False, cc_array(7), cc_array(8), cc_array(9), cc_array(10), cc_array(11), cc_array(12), cc_array(13), "Call總點數管控_小2b")
                    Else
                        Dim cc_array_combo() = Split(BSOP_COMBO(tmp_s), ",")
                        Order(SimOrderCheckBox.Checked = False, cc_array_combo(0), cc_array_combo(1), cc_array_combo(2), cc_array_combo(3), cc_array_combo(4), cc_array_combo(5), cc_array_combo(6), "Call總點數管控_小2ab")
                    End If

                    ' Stores the time for the second lower rule only.
                    Call總點數.委託時間_小2 = Now.ToString("yyyy/MM/dd HH:mm:ss")
                    writeLog("Call總點數.委託時間_小2 = " & Call總點數.委託時間_小2, False)
                End If
            ElseIf Convert.ToDouble(point) < Call總點數小於1點數 Then

                If Now >= Call總點數.委託時間_小1.AddSeconds(Call總點數小於1秒數) Then

                    writeLog("point < Call總點數小於1點數  CallPoint=" & point & "  設定點數=" & Call總點數小於1點數, True)
                    writeLog("主側設定(操作、口數、檔位、價位):" & Call總點數小於1操作 & "," & Call總點數小於1口數 & "," & Call總點數小於1檔位 & "," & Call總點數小於1價位, True)
                    writeLog("右側設定(操作、口數、檔位、價位):" & Call總點數小於1操作2 & "," & Call總點數小於1口數2 & "," & Call總點數小於1檔位2 & "," & Call總點數小於1價位2, True)
                    writeLog("複合單=" & Call總點數小於1複合單 & " 優先平價內=" & Call總點數小於1優先平價內 & "  新賣點數不得小於=" & Call總點數新賣點數小, True)
                    If Call總點數智能移檔 Then
                        writeLog("Call總點數智能移檔(" & Call總點數智能a & "、" & Call總點數智能b & "、" & Call總點數智能c & "、" & Call總點數智能d & "、" & Call總點數智能e & ")", True)
                    End If

                    ' Builds the first lower rule's orders from its own settings, with the same
                    ' field layout as the other rules.
                    Dim tmp_s As String = BSOP(Call總點數小於1操作, Call總點數小於1口數, Call總點數小於1檔位, Call總點數小於1價位, Call總點數小於1操作2, Call總點數小於1口數2, Call總點數小於1檔位2, Call總點數小於1價位2, Call總點數小於1優先平價內, Call總點數智能移檔, Call總點數智能a, Call總點數智能b, Call總點數智能c, Call總點數智能d, Call總點數智能e, Call總點數新賣點數小, Call總點數小於1複合單)
                    Dim cc_array() = Split(tmp_s, ",")
                    If UBound(cc_array) >= 14 Then writeLog("其他:" & cc_array(14), True)

                    If Not Call總點數小於1複合單 Then
                        If Call總點數小於1口數 > 0 Then Order(SimOrderCheckBox.Checked = False, cc_array(0), cc_array(1), cc_array(2), cc_array(3), cc_array(4), cc_array(5), cc_array(6), "Call總點數管控_小1a")
                        If Call總點數小於1口數2 > 0 Then Order(SimOrderCheckBox.Checked = False, cc_array(7), cc_array(8), cc_array(9), cc_array(10), cc_array(11), cc_array(12), cc_array(13), "Call總點數管控_小1b")
                    Else
                        Dim cc_array_combo() = Split(BSOP_COMBO(tmp_s), ",")
                        Order(SimOrderCheckBox.Checked = False, cc_array_combo(0), cc_array_combo(1), cc_array_combo(2), cc_array_combo(3), cc_array_combo(4), cc_array_combo(5), cc_array_combo(6), "Call總點數管控_小1ab")
                    End If

                    ' Records the fire time, which stops this rule from repeating until its
                    ' configured number of seconds has passed.
                    Call總點數.委託時間_小1 = Now.ToString("yyyy/MM/dd HH:mm:ss")
                    writeLog("Call總點數.委託時間_小1 = " & Call總點數.委託時間_小1, False)
                End If
            End If
#End Region

        End If

    End Sub

End Class
