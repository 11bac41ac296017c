' Manages the Put總點數 settings panel and a timer that deletes this module's orders once they have
' waited past a set number of seconds. Every panel control is wired to one check that compares the
' screen with the stored setting fields and turns the apply button's text red while they differ,
' so an edit counts only after it is confirmed. On each tick the timer scans
' OrderStatusDataGridView and works out the day or night session from the clock. For rows marked 刪
' that belong to one of the four Put總點數管控 groups, it calls Delete when a timeout has passed.
' Put總點數畫面預設 sets default selections first and then wires the handlers, so colour tracking starts
' only after it has run.
Imports Telegram.Bot.Types
Imports Color = System.Drawing.Color
Imports HtmlAgilityPack
Imports System.Security.Cryptography
Imports Telegram.Bot
Imports TradeCom
Imports System.Management

Partial Public Class Form1
#Region "Put總點數"
    ''' <summary>
    ''' Points every editable Put總點數 control at the same change check, Put總點數ApplyColorChange. Any
    ''' control added here needs a matching comparison in that method, and the reverse is true too;
    ''' otherwise its edits never, or always, mark the button. Each AddHandler call adds one more
    ''' subscription, so calling this method twice makes the check run twice per event.
    ''' </summary>
    Sub Put總點數初始委派()

        '說明 : Put總點數的所有 數字盒 選單盒 核取方塊 選擇鈕 的 改變時註冊在ApplyColorChange的事件, 會讓 ApplyButton 顏色變紅, 得再按確認才能生效
        AddHandler Put總點數大於1點數NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於2點數NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於1點數NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於2點數NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange

        AddHandler Put總點數大於1操作ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於2操作ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於1操作ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於2操作ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於1檔位ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於2檔位ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於1檔位ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於2檔位ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於1價位ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於2價位ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於1價位ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於2價位ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於1口數NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於2口數NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於1口數NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於2口數NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於1操作2ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於2操作2ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於1操作2ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於2操作2ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於1檔位2ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於2檔位2ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於1檔位2ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於2檔位2ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於1價位2ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於2價位2ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於1價位2ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於2價位2ComboBox.SelectedValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於1口數2NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於2口數2NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於1口數2NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於2口數2NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於1秒數NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於2秒數NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於1秒數NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於2秒數NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於1複合單CheckBox.CheckedChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於2複合單CheckBox.CheckedChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於1複合單CheckBox.CheckedChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於2複合單CheckBox.CheckedChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於1優先平價內CheckBox.CheckedChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數大於2優先平價內CheckBox.CheckedChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於1優先平價內CheckBox.CheckedChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數小於2優先平價內CheckBox.CheckedChanged, AddressOf Me.Put總點數ApplyColorChange
        ' A radio switch raises CheckedChanged on both the button being cleared and the one being
        ' set. The check is rebuilt from scratch on each call, so running it twice gives the same
        ' colour.
        AddHandler Put總點數二階段RadioButton.CheckedChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數全階段RadioButton.CheckedChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數日盤刪單秒數NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數日盤刪單CheckBox.CheckedChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數管控總開關CheckBox.CheckedChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數智能移檔RadioButton.CheckedChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數智能aNumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數智能bNumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數智能cNumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數智能dNumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數智能eNumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數點數小移檔RadioButton.CheckedChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數新賣點數小NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數保證金不足CheckBox.CheckedChanged, AddressOf Me.Put總點數ApplyColorChange

        AddHandler Put總點數保證金不足錢NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數保證金不足錢RadioButton.CheckedChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數保證金不足趴RadioButton.CheckedChanged, AddressOf Me.Put總點數ApplyColorChange
        AddHandler Put總點數保證金不足趴NumericUpDown.ValueChanged, AddressOf Me.Put總點數ApplyColorChange

    End Sub
#End Region
#Region "Put總點數ApplyColorChange"
    ''' <summary>
    ''' Recomputes the dirty state from nothing on every event rather than toggling a flag. If a
    ''' user changes 大於1點數 from 10 to 12 and back to 10, the second event finds no difference and
    ''' clears the red.
    ''' </summary>
    Sub Put總點數ApplyColorChange(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '說明 : 畫面值與目前設定值不同時, ApplyButton 顏色變紅
        Dim 變更 As Boolean = False

        ' Numeric settings are compared against NumericUpDown.Value, which is Decimal. A stored
        ' value that the control cannot represent exactly would always count as changed.
        If Put總點數大於1點數 <> Put總點數大於1點數NumericUpDown.Value Then 變更 = True
        If Put總點數大於2點數 <> Put總點數大於2點數NumericUpDown.Value Then 變更 = True
        If Put總點數小於1點數 <> Put總點數小於1點數NumericUpDown.Value Then 變更 = True
        If Put總點數小於2點數 <> Put總點數小於2點數NumericUpDown.Value Then 變更 = True

        ' The 操作, 檔位 and 價位 settings are compared as the combo box's displayed Text, not its
        ' index. The stored strings must match the item text exactly for the button to clear.
        If Put總點數大於1操作 <> Put總點數大於1操作ComboBox.Text Then 變更 = True
        If Put總點數大於2操作 <> Put總點數大於2操作ComboBox.Text Then 變更 = True
        If Put總點數小於1操作 <> Put總點數小於1操作ComboBox.Text Then 變更 = True
        If Put總點數小於2操作 <> Put總點數小於2操作ComboBox.Text Then 變更 = True
        If Put總點數大於1檔位 <> Put總點數大於1檔位ComboBox.Text Then 變更 = True
        If Put總點數大於2檔位 <> Put總點數大於2檔位ComboBox.Text Then 變更 = True
        If Put總點數小於1檔位 <> Put總點數小於1檔位ComboBox.Text Then 變更 = True
        If Put總點數小於2檔位 <> Put總點數小於2檔位ComboBox.Text Then 變更 = True
        If Put總點數大於1價位 <> Put總點數大於1價位ComboBox.Text Then 變更 = True
        If Put總點數大於2價位 <> Put總點數大於2價位ComboBox.Text Then 變更 = True
        If Put總點數小於1價位 <> Put總點數小於1價位ComboBox.Text Then 變更 = True
        If Put總點數小於2價位 <> Put總點數小於2價位ComboBox.Text Then 變更 = True
        If Put總點數大於1口數 <> Put總點數大於1口數NumericUpDown.Value Then 變更 = True
        If Put總點數大於2口數 <> Put總點數大於2口數NumericUpDown.Value Then 變更 = True
        If Put總點數小於1口數 <> Put總點數小於1口數NumericUpDown.Value Then 變更 = True
        If Put總點數小於2口數 <> Put總點數小於2口數NumericUpDown.Value Then 變更 = True

        If Put總點數大於1操作2 <> Put總點數大於1操作2ComboBox.Text Then 變更 = True
        If Put總點數大於2操作2 <> Put總點數大於2操作2ComboBox.Text Then 變更 = True
        If Put總點數小於1操作2 <> Put總點數小於1操作2ComboBox.Text Then 變更 = True
        If Put總點數小於2操作2 <> Put總點數小於2操作2ComboBox.Text Then 變更 = True
        If Put總點數大於1檔位2 <> Put總點數大於1檔位2ComboBox.Text Then 變更 = True
        If Put總點數大於2檔位2 <> Put總點數大於2檔位2ComboBox.Text Then 變更 = True
        If Put總點數小於1檔位2 <> Put總點數小於1檔位2ComboBox.Text Then 變更 = True
        If Put總點數小於2檔位2 <> Put總點數小於2檔位2ComboBox.Text Then 變更 = True
        If Put總點數大於1價位2 <> Put總點數大於1價位2ComboBox.Text Then 變更 = True
        If Put總點數大於2價位2 <> Put總點數大於2價位2ComboBox.Text Then 變更 = True
        If Put總點數小於1價位2 <> Put總點數小於1價位2ComboBox.Text Then 變更 = True
        If Put總點數小於2價位2 <> Put總點數小於2價位2ComboBox.Text Then 變更 = True
        If Put總點數大於1口數2 <> Put總點數大於1口數2NumericUpDown.Value Then 變更 = True
        If Put總點數大於2口數2 <> Put總點數大於2口數2NumericUpDown.Value Then 變更 = True
        If Put總點數小於1口數2 <> Put總點數小於1口數2NumericUpDown.Value Then 變更 = True
        If Put總點數小於2口數2 <> Put總點數小於2口數2NumericUpDown.Value Then 變更 = True

        If Put總點數大於1秒數 <> Put總點數大於1秒數NumericUpDown.Value Then 變更 = True
        If Put總點數大於2秒數 <> Put總點數大於2秒數NumericUpDown.Value Then 變更 = True
        If Put總點數小於1秒數 <> Put總點數小於1秒數NumericUpDown.Value Then 變更 = True
        If Put總點數小於2秒數 <> Put總點數小於2秒數NumericUpDown.Value Then 變更 = True

        ' Check boxes and radio buttons are compared by their Checked state against stored Boolean
        ' settings.
        If Put總點數大於1複合單 <> Put總點數大於1複合單CheckBox.Checked Then 變更 = True
        If Put總點數大於2複合單 <> Put總點數大於2複合單CheckBox.Checked Then 變更 = True
        If Put總點數小於1複合單 <> Put總點數小於1複合單CheckBox.Checked Then 變更 = True
        If Put總點數小於2複合單 <> Put總點數小於2複合單CheckBox.Checked Then 變更 = True
        If Put總點數大於1優先平價內 <> Put總點數大於1優先平價內CheckBox.Checked Then 變更 = True
        If Put總點數大於2優先平價內 <> Put總點數大於2優先平價內CheckBox.Checked Then 變更 = True
        If Put總點數小於1優先平價內 <> Put總點數小於1優先平價內CheckBox.Checked Then 變更 = True
        If Put總點數小於2優先平價內 <> Put總點數小於2優先平價內CheckBox.Checked Then 變更 = True

        If Put總點數二階段執行 <> Put總點數二階段RadioButton.Checked Then 變更 = True
        If Put總點數全階段執行 <> Put總點數全階段RadioButton.Checked Then 變更 = True
        If Put總點數日盤刪單秒數 <> Put總點數日盤刪單秒數NumericUpDown.Value Then 變更 = True
        If Put總點數日盤刪單 <> Put總點數日盤刪單CheckBox.Checked Then 變更 = True
        If Put總點數管控總開關 <> Put總點數管控總開關CheckBox.Checked Then 變更 = True
        If Put總點數智能移檔 <> Put總點數智能移檔RadioButton.Checked Then 變更 = True
        If Put總點數智能a <> Put總點數智能aNumericUpDown.Value Then 變更 = True
        If Put總點數智能b <> Put總點數智能bNumericUpDown.Value Then 變更 = True
        If Put總點數智能c <> Put總點數智能cNumericUpDown.Value Then 變更 = True
        If Put總點數智能d <> Put總點數智能dNumericUpDown.Value Then 變更 = True
        If Put總點數智能e <> Put總點數智能eNumericUpDown.Value Then 變更 = True
        If Put總點數點數小移檔 <> Put總點數點數小移檔RadioButton.Checked Then 變更 = True
        If Put總點數新賣點數小 <> Put總點數新賣點數小NumericUpDown.Value Then 變更 = True
        If Put總點數保證金不足 <> Put總點數保證金不足CheckBox.Checked Then 變更 = True
        If Put總點數保證金不足錢 <> Put總點數保證金不足錢NumericUpDown.Value Then 變更 = True
        ' The 錢 and 趴 radio buttons have separate stored flags (the RB fields), distinct from the
        ' amount and percent numbers they select between.
        If Put總點數保證金不足錢RB <> Put總點數保證金不足錢RadioButton.Checked Then 變更 = True
        If Put總點數保證金不足趴RB <> Put總點數保證金不足趴RadioButton.Checked Then 變更 = True
        If Put總點數保證金不足趴 <> Put總點數保證金不足趴NumericUpDown.Value Then 變更 = True

        ' A single differing control is enough to mark the button; the flag is never reset inside
        ' the method, so later equal comparisons cannot undo it.
        If 變更 Then
            Put總點數ApplyButton.ForeColor = Color.Red
        Else
            ' Nothing here is Color.Empty, which hands the button back its inherited default text
            ' colour instead of fixing a specific one.
            Put總點數ApplyButton.ForeColor = Nothing
        End If

    End Sub
#End Region
#Region "Put總點數Timer"
    ''' <summary>
    ''' Each tick deletes at most one order, because every successful Delete is followed by Exit
    ''' Sub. Any other overdue rows wait for the following ticks.
    ''' </summary>
    Private Sub Put總點數Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Put總點數Timer.Tick

        ' With no rows there is nothing to check, so the clock work below is skipped.
        If OrderStatusDataGridView.RowCount <= 0 Then Exit Sub

        Dim 日盤判斷, 夜盤判斷 As Boolean
        ' Only the time of day is compared. From 08:45:00 to 13:45:00 inclusive counts as day;
        ' from 15:00:00 onward, or up to 05:00:00, counts as night. Any other time, for example
        ' 14:00, sets neither flag, and no order is deleted in that gap.
        If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00") Then
            '日盤
            日盤判斷 = True
            夜盤判斷 = False
        ElseIf TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00") Then
            '夜盤
            日盤判斷 = False
            夜盤判斷 = True
        Else
            日盤判斷 = False
            夜盤判斷 = False
        End If

        With OrderStatusDataGridView

            ' Rows are scanned top to bottom, so when several rows are overdue the first one in
            ' grid order is deleted first.
            For i = 0 To .RowCount - 1

                Dim 下單者 As String = SafeCellString(.Rows(i).Cells("下單者O"))
                Dim 委託書號 As String = SafeCellString(.Rows(i).Cells("委託書號O"))
                Dim 是否 As String = SafeCellString(.Rows(i).Cells("刪O"))
                ' The row's own order time is one of the two possible starting points for the
                ' timeout below.
                Dim 委託時間 As Date = ParseLogTime(SafeCellString(.Rows(i).Cells("委託時間O")))

                ' Only rows whose 刪O cell reads 刪 are looked at. Every other row is passed over
                ' whatever its 下單者.
                If 是否 = "刪" Then

                    ' ########################### 刪單 ###########################

                    If 下單者 = "Put總點數管控_大1a" OrElse 下單者 = "Put總點數管控_大1b" OrElse 下單者 = "Put總點數管控_大1ab" Then

                        ' The day-session branch needs the 日盤刪單 switch on. If it is on but the
                        ' timeout has not passed, nothing else is tried for this row.
                        If 日盤判斷 AndAlso Put總點數日盤刪單 Then '日盤刪單

                            ' The order is deleted once either starting point is N seconds old:
                            ' the group's stored time Put總點數.委託時間_大1 or the row's 委託時間. Because of
                            ' OrElse, the earlier time decides. For example, with N = 30 and a row
                            ' time of 09:00:00, Delete fires at 09:00:30 at the latest.
                            If Now >= Put總點數.委託時間_大1.AddSeconds(Put總點數日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(Put總點數日盤刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If

                        ElseIf 夜盤判斷 AndAlso Put總點數日盤刪單 AndAlso (Now >= Put總點數.委託時間_大1.AddSeconds(Put總點數日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(Put總點數日盤刪單秒數)) Then '夜盤鎖定刪單
                            ' The night session is also gated by the 日盤刪單 switch and uses the same
                            ' seconds value as the day session. Here the switch and the timeout
                            ' are folded into one condition.
                            Delete(委託書號, 下單者)
                            Exit Sub
                        End If

                    ElseIf 下單者 = "Put總點數管控_大2a" OrElse 下單者 = "Put總點數管控_大2b" OrElse 下單者 = "Put總點數管控_大2ab" Then

                        ' Same as the 大1 group, but the stored starting time is Put總點數.委託時間_大2. It
                        ' covers the 大2a, 大2b and 大2ab 下單者 values.
                        If 日盤判斷 AndAlso Put總點數日盤刪單 Then '日盤刪單

                            If Now >= Put總點數.委託時間_大2.AddSeconds(Put總點數日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(Put總點數日盤刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If

                        ElseIf 夜盤判斷 AndAlso Put總點數日盤刪單 AndAlso (Now >= Put總點數.委託時間_大2.AddSeconds(Put總點數日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(Put總點數日盤刪單秒數)) Then '夜盤鎖定刪單
                            Delete(委託書號, 下單者)
                            Exit Sub
                        End If

                    ElseIf 下單者 = "Put總點數管控_小1a" OrElse 下單者 = "Put總點數管控_小1b" OrElse 下單者 = "Put總點數管控_小1ab" Then

                        ' Same as above for the 小1a, 小1b and 小1ab 下單者 values, timed from
                        ' Put總點數.委託時間_小1.
                        If 日盤判斷 AndAlso Put總點數日盤刪單 Then '日盤刪單

                            If Now >= Put總點數.委託時間_小1.AddSeconds(Put總點數日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(Put總點數日盤刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If

                        ElseIf 夜盤判斷 AndAlso Put總點數日盤刪單 AndAlso (Now >= Put總點數.委託時間_小1.AddSeconds(Put總點數日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(Put總點數日盤刪單秒數)) Then '夜盤鎖定刪單
                            Delete(委託書號, 下單者)
                            Exit Sub
                        End If

                    ElseIf 下單者 = "Put總點數管控_小2a" OrElse 下單者 = "Put總點數管控_小2b" OrElse 下單者 = "Put總點數管控_小2ab" Then

                        ' Same as above for the 小2 values, timed from Put總點數.委託時間_小2. Here the
                        ' night check is nested rather than folded into the ElseIf, but it behaves
                        ' the same way.
                        If 日盤判斷 AndAlso Put總點數日盤刪單 Then '日盤刪單

                            If Now >= Put總點數.委託時間_小2.AddSeconds(Put總點數日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(Put總點數日盤刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If

                        ElseIf 夜盤判斷 AndAlso Put總點數日盤刪單 Then

                            ' For the 小2 group at night, the timeout test sits inside the switch
                            ' test. A row that is not yet due falls through to the next row, just
                            ' as it does in the other groups.
                            If Now >= Put總點數.委託時間_小2.AddSeconds(Put總點數日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(Put總點數日盤刪單秒數) Then '夜盤鎖定刪單
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If

                        End If

                    End If

                End If

            Next

        End With

    End Sub
#End Region
#Region "Put總點數 Put總點數大於1複合單 Put總點數大於2複合單"
    ''' <summary>
    ''' Checking 複合單 for 大於1 clears and locks its second quantity and both price selectors.
    ''' Unchecking only unlocks them; the zeroed quantity and first-item prices stay as they are
    ''' until the user changes them. This handler is bound through Handles, so it works even before
    ''' Put總點數初始委派 has run.
    ''' </summary>
    Private Sub Put總點數大於1複合單CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Put總點數大於1複合單CheckBox.CheckedChanged
        If Put總點數大於1複合單CheckBox.Checked Then
            ' Setting Value to 0 needs the control's Minimum to be 0 or lower, or the assignment
            ' throws. Once the handlers are wired, this change and the two index changes below
            ' also rerun the dirty check.
            Put總點數大於1口數2NumericUpDown.Value = 0
            Put總點數大於1口數2NumericUpDown.Enabled = False
            ' SelectedIndex 0 needs each price combo box to hold at least one item.
            Put總點數大於1價位ComboBox.SelectedIndex = 0
            Put總點數大於1價位2ComboBox.SelectedIndex = 0
            Put總點數大於1價位ComboBox.Enabled = False
            Put總點數大於1價位2ComboBox.Enabled = False
        Else
            ' Only Enabled is restored here; the previous quantity and price choices are not put
            ' back.
            Put總點數大於1口數2NumericUpDown.Enabled = True
            Put總點數大於1價位ComboBox.Enabled = True
            Put總點數大於1價位2ComboBox.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same lock and unlock rule as 大於1, applied to the 大於2 quantity and price controls.
    ''' </summary>
    Private Sub Put總點數大於2複合單CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Put總點數大於2複合單CheckBox.CheckedChanged
        If Put總點數大於2複合單CheckBox.Checked Then
            Put總點數大於2口數2NumericUpDown.Value = 0
            Put總點數大於2口數2NumericUpDown.Enabled = False
            Put總點數大於2價位ComboBox.SelectedIndex = 0
            Put總點數大於2價位2ComboBox.SelectedIndex = 0
            Put總點數大於2價位ComboBox.Enabled = False
            Put總點數大於2價位2ComboBox.Enabled = False
        Else
            Put總點數大於2口數2NumericUpDown.Enabled = True
            Put總點數大於2價位ComboBox.Enabled = True
            Put總點數大於2價位2ComboBox.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same lock and unlock rule, applied to the 小於1 quantity and price controls.
    ''' </summary>
    Private Sub Put總點數小於1複合單CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Put總點數小於1複合單CheckBox.CheckedChanged
        If Put總點數小於1複合單CheckBox.Checked Then
            Put總點數小於1口數2NumericUpDown.Value = 0
            Put總點數小於1口數2NumericUpDown.Enabled = False
            Put總點數小於1價位ComboBox.SelectedIndex = 0
            Put總點數小於1價位2ComboBox.SelectedIndex = 0
            Put總點數小於1價位ComboBox.Enabled = False
            Put總點數小於1價位2ComboBox.Enabled = False
        Else
            Put總點數小於1口數2NumericUpDown.Enabled = True
            Put總點數小於1價位ComboBox.Enabled = True
            Put總點數小於1價位2ComboBox.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same lock and unlock rule, applied to the 小於2 quantity and price controls.
    ''' </summary>
    Private Sub Put總點數小於2複合單CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Put總點數小於2複合單CheckBox.CheckedChanged
        If Put總點數小於2複合單CheckBox.Checked Then
            Put總點數小於2口數2NumericUpDown.Value = 0
            Put總點數小於2口數2NumericUpDown.Enabled = False
            Put總點數小於2價位ComboBox.SelectedIndex = 0
            Put總點數小於2價位2ComboBox.SelectedIndex = 0
            Put總點數小於2價位ComboBox.Enabled = False
            Put總點數小於2價位2ComboBox.Enabled = False
        Else
            Put總點數小於2口數2NumericUpDown.Enabled = True
            Put總點數小於2價位ComboBox.Enabled = True
            Put總點數小於2價位2ComboBox.Enabled = True
        End If
    End Sub
#End Region
#Region "Put總點數畫面預設值"
    ''' <summary>
    ''' Sets default selections before wiring the change handlers, so these assignments do not
    ''' trigger Put總點數ApplyColorChange. Each combo box must already hold enough items for the index
    ''' it is given.
    ''' </summary>
    Sub Put總點數畫面預設()

        '######## 畫面關聯 ########

        Put總點數大於1操作ComboBox.SelectedIndex = 0
        Put總點數大於2操作ComboBox.SelectedIndex = 0
        Put總點數小於1操作ComboBox.SelectedIndex = 0
        Put總點數小於2操作ComboBox.SelectedIndex = 0
        ' Index 18 needs at least 19 items in every first 檔位 combo box.
        Put總點數大於1檔位ComboBox.SelectedIndex = 18
        Put總點數大於2檔位ComboBox.SelectedIndex = 18
        Put總點數小於1檔位ComboBox.SelectedIndex = 18
        Put總點數小於2檔位ComboBox.SelectedIndex = 18
        Put總點數大於1價位ComboBox.SelectedIndex = 2
        Put總點數大於2價位ComboBox.SelectedIndex = 2
        Put總點數小於1價位ComboBox.SelectedIndex = 2
        Put總點數小於2價位ComboBox.SelectedIndex = 2
        Put總點數大於1操作2ComboBox.SelectedIndex = 0
        Put總點數大於2操作2ComboBox.SelectedIndex = 0
        Put總點數小於1操作2ComboBox.SelectedIndex = 0
        Put總點數小於2操作2ComboBox.SelectedIndex = 0
        ' The second 檔位 combo boxes default to index 9, so each must hold at least 10 items.
        Put總點數大於1檔位2ComboBox.SelectedIndex = 9
        Put總點數大於2檔位2ComboBox.SelectedIndex = 9
        Put總點數小於1檔位2ComboBox.SelectedIndex = 9
        Put總點數小於2檔位2ComboBox.SelectedIndex = 9
        Put總點數大於1價位2ComboBox.SelectedIndex = 2
        Put總點數大於2價位2ComboBox.SelectedIndex = 2
        Put總點數小於1價位2ComboBox.SelectedIndex = 2
        Put總點數小於2價位2ComboBox.SelectedIndex = 2

        ' Wired last so that only user edits made after the defaults are in place mark the apply
        ' button. Running this method a second time would register every handler again.
        Put總點數初始委派() '/// Put總點數所有畫面的欄為 都改變時, 都會讓 ApplyButton 顏色變紅, 得再按確認才能生效

    End Sub
#End Region

#Region "保證金回收總開關CheckBox_CheckedChanged"
    Private Sub 保證金回收總開關CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保證金回收總開關CheckBox.CheckedChanged
    End Sub

#End Region

End Class
