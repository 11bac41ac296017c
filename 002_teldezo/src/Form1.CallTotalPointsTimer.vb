' Runs the Call總點數 settings panel of Form1 and a timer that cancels the orders this feature placed
' once they have waited too long. Call總點數畫面預設 fills in default selections and then calls
' Call總點數初始委派. That method sends every settings control's change event to Call總點數ApplyColorChange,
' which compares each control with its saved Call總點數 field and turns the Apply button red while
' any of them differ. The 複合單 check-box handlers clear and lock the second-leg quantity and both
' price boxes of their row. Call總點數Timer_Tick scans OrderStatusDataGridView on each tick and
' deletes at most one deletable order per tick, using the order times kept on Call總點數 and the
' saved 日盤刪單 settings.
Imports System.IO.Ports
Imports System.Security.Cryptography
Imports System.Net.Sockets
Imports TradeCom
Imports FileClassLibrary
Imports QuoteCom
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Services
Imports Google.Apis.Sheets.v4
Imports Google.Apis.Sheets.v4.Data
Imports System.IO.Compression
Imports Microsoft.VisualBasic.DateAndTime


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Call總點數管控"
    ''' <summary>
    ''' Subscribes Call總點數ApplyColorChange to the change event of every settings control in the
    ''' panel: NumericUpDown through ValueChanged, ComboBox through SelectedValueChanged, and
    ''' CheckBox or RadioButton through CheckedChanged. AddHandler adds one more subscription each
    ''' time it runs, so calling this method twice makes every edit run the comparison twice.
    ''' Call總點數畫面預設 calls it once, after the defaults are in place.
    ''' </summary>
    Sub Call總點數初始委派()

        AddHandler Call總點數大於1點數NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數大於2點數NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於1點數NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於2點數NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange

        AddHandler Call總點數大於1操作ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數大於2操作ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於1操作ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於2操作ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange

        AddHandler Call總點數大於1檔位ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數大於2檔位ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於1檔位ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於2檔位ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange

        AddHandler Call總點數大於1價位ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數大於2價位ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於1價位ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於2價位ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange

        AddHandler Call總點數大於1口數NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數大於2口數NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於1口數NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於2口數NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange

        AddHandler Call總點數大於1操作2ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數大於2操作2ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於1操作2ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於2操作2ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange

        AddHandler Call總點數大於1檔位2ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數大於2檔位2ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於1檔位2ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於2檔位2ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange

        AddHandler Call總點數大於1價位2ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數大於2價位2ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於1價位2ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於2價位2ComboBox.SelectedValueChanged, AddressOf Call總點數ApplyColorChange

        AddHandler Call總點數大於1口數2NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數大於2口數2NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於1口數2NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於2口數2NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange

        AddHandler Call總點數大於1秒數NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數大於2秒數NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於1秒數NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於2秒數NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange

        ' These 複合單 boxes also have their own Handles-clause handlers further down, and both run
        ' on each toggle. The quantity and price values those handlers reset raise their own
        ' change events, and those events also reach Call總點數ApplyColorChange.
        AddHandler Call總點數大於1複合單CheckBox.CheckedChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數大於2複合單CheckBox.CheckedChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於1複合單CheckBox.CheckedChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於2複合單CheckBox.CheckedChanged, AddressOf Call總點數ApplyColorChange

        AddHandler Call總點數大於1優先平價內CheckBox.CheckedChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數大於2優先平價內CheckBox.CheckedChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於1優先平價內CheckBox.CheckedChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數小於2優先平價內CheckBox.CheckedChanged, AddressOf Call總點數ApplyColorChange

        ' Both radio buttons of the pair are wired because checking one unchecks the other, so
        ' each raises CheckedChanged, and either saved flag may be the one that now differs.
        AddHandler Call總點數二階段RadioButton.CheckedChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數全階段RadioButton.CheckedChanged, AddressOf Call總點數ApplyColorChange

        AddHandler Call總點數日盤刪單秒數NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數日盤刪單CheckBox.CheckedChanged, AddressOf Call總點數ApplyColorChange

        AddHandler Call總點數管控總開關CheckBox.CheckedChanged, AddressOf Call總點數ApplyColorChange

        AddHandler Call總點數智能移檔RadioButton.CheckedChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數智能aNumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數智能bNumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數智能cNumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數智能dNumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數智能eNumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange

        AddHandler Call總點數點數小移檔RadioButton.CheckedChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數新賣點數小NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange

        AddHandler Call總點數保證金不足CheckBox.CheckedChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數保證金不足錢NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數保證金不足錢RadioButton.CheckedChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數保證金不足趴RadioButton.CheckedChanged, AddressOf Call總點數ApplyColorChange
        AddHandler Call總點數保證金不足趴NumericUpDown.ValueChanged, AddressOf Call總點數ApplyColorChange

    End Sub
    ''' <summary>
    ''' Works out the Apply button colour from scratch on each event by comparing every saved
    ''' Call總點數 field with its control's current value. sender and e are ignored, and every
    ''' comparison runs with no early exit, so the result depends only on the present state of all
    ''' controls and not on which control fired. If the user edits a box and then sets it back to
    ''' its saved value, the red goes away again.
    ''' </summary>
    Sub Call總點數ApplyColorChange(sender As Object, e As EventArgs)

        Dim colorChange = False

        '本紀錄
        If Call總點數大於1點數 <> Convert.ToDouble(Call總點數大於1點數NumericUpDown.Value) Then
            colorChange = True
        End If
        If Call總點數大於2點數 <> Convert.ToDouble(Call總點數大於2點數NumericUpDown.Value) Then
            colorChange = True
        End If
        If Call總點數小於1點數 <> Convert.ToDouble(Call總點數小於1點數NumericUpDown.Value) Then
            colorChange = True
        End If
        If Call總點數小於2點數 <> Convert.ToDouble(Call總點數小於2點數NumericUpDown.Value) Then
            colorChange = True
        End If

        ' ComboBox settings are compared by their displayed Text, so a saved string counts as
        ' unchanged only when it equals that text exactly.
        If Call總點數大於1操作 <> Call總點數大於1操作ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數大於2操作 <> Call總點數大於2操作ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數小於1操作 <> Call總點數小於1操作ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數小於2操作 <> Call總點數小於2操作ComboBox.Text Then
            colorChange = True
        End If

        If Call總點數大於1檔位 <> Call總點數大於1檔位ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數大於2檔位 <> Call總點數大於2檔位ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數小於1檔位 <> Call總點數小於1檔位ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數小於2檔位 <> Call總點數小於2檔位ComboBox.Text Then
            colorChange = True
        End If

        If Call總點數大於1價位 <> Call總點數大於1價位ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數大於2價位 <> Call總點數大於2價位ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數小於1價位 <> Call總點數小於1價位ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數小於2價位 <> Call總點數小於2價位ComboBox.Text Then
            colorChange = True
        End If

        If Call總點數大於1口數 <> Call總點數大於1口數NumericUpDown.Value Then
            colorChange = True
        End If
        If Call總點數大於2口數 <> Call總點數大於2口數NumericUpDown.Value Then
            colorChange = True
        End If
        If Call總點數小於1口數 <> Call總點數小於1口數NumericUpDown.Value Then
            colorChange = True
        End If
        If Call總點數小於2口數 <> Call總點數小於2口數NumericUpDown.Value Then
            colorChange = True
        End If

        If Call總點數大於1操作2 <> Call總點數大於1操作2ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數大於2操作2 <> Call總點數大於2操作2ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數小於1操作2 <> Call總點數小於1操作2ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數小於2操作2 <> Call總點數小於2操作2ComboBox.Text Then
            colorChange = True
        End If

        If Call總點數大於1檔位2 <> Call總點數大於1檔位2ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數大於2檔位2 <> Call總點數大於2檔位2ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數小於1檔位2 <> Call總點數小於1檔位2ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數小於2檔位2 <> Call總點數小於2檔位2ComboBox.Text Then
            colorChange = True
        End If

        If Call總點數大於1價位2 <> Call總點數大於1價位2ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數大於2價位2 <> Call總點數大於2價位2ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數小於1價位2 <> Call總點數小於1價位2ComboBox.Text Then
            colorChange = True
        End If
        If Call總點數小於2價位2 <> Call總點數小於2價位2ComboBox.Text Then
            colorChange = True
        End If

        If Call總點數大於1口數2 <> Call總點數大於1口數2NumericUpDown.Value Then
            colorChange = True
        End If
        If Call總點數大於2口數2 <> Call總點數大於2口數2NumericUpDown.Value Then
            colorChange = True
        End If
        If Call總點數小於1口數2 <> Call總點數小於1口數2NumericUpDown.Value Then
            colorChange = True
        End If
        If Call總點數小於2口數2 <> Call總點數小於2口數2NumericUpDown.Value Then
            colorChange = True
        End If

        If Call總點數大於1秒數 <> Call總點數大於1秒數NumericUpDown.Value Then
            colorChange = True
        End If
        If Call總點數大於2秒數 <> Call總點數大於2秒數NumericUpDown.Value Then
            colorChange = True
        End If
        If Call總點數小於1秒數 <> Call總點數小於1秒數NumericUpDown.Value Then
            colorChange = True
        End If
        If Call總點數小於2秒數 <> Call總點數小於2秒數NumericUpDown.Value Then
            colorChange = True
        End If

        ' Check-box and radio-button settings are compared as Booleans against Checked.
        If Call總點數大於1複合單 <> Call總點數大於1複合單CheckBox.Checked Then
            colorChange = True
        End If
        If Call總點數大於2複合單 <> Call總點數大於2複合單CheckBox.Checked Then
            colorChange = True
        End If
        If Call總點數小於1複合單 <> Call總點數小於1複合單CheckBox.Checked Then
            colorChange = True
        End If
        If Call總點數小於2複合單 <> Call總點數小於2複合單CheckBox.Checked Then
            colorChange = True
        End If

        If Call總點數大於1優先平價內 <> Call總點數大於1優先平價內CheckBox.Checked Then
            colorChange = True
        End If
        If Call總點數大於2優先平價內 <> Call總點數大於2優先平價內CheckBox.Checked Then
            colorChange = True
        End If
        If Call總點數小於1優先平價內 <> Call總點數小於1優先平價內CheckBox.Checked Then
            colorChange = True
        End If
        If Call總點數小於2優先平價內 <> Call總點數小於2優先平價內CheckBox.Checked Then
            colorChange = True
        End If

        If Call總點數二階段執行 <> Call總點數二階段RadioButton.Checked Then
            colorChange = True
        End If
        If Call總點數全階段執行 <> Call總點數全階段RadioButton.Checked Then
            colorChange = True
        End If

        If Call總點數日盤刪單秒數 <> Call總點數日盤刪單秒數NumericUpDown.Value Then
            colorChange = True
        End If
        If Call總點數日盤刪單 <> Call總點數日盤刪單CheckBox.Checked Then
            colorChange = True
        End If

        If Call總點數管控總開關 <> Call總點數管控總開關CheckBox.Checked Then
            colorChange = True
        End If

        If Call總點數智能移檔 <> Call總點數智能移檔RadioButton.Checked Then
            colorChange = True
        End If
        If Call總點數智能a <> Call總點數智能aNumericUpDown.Value Then
            colorChange = True
        End If
        If Call總點數智能b <> Call總點數智能bNumericUpDown.Value Then
            colorChange = True
        End If
        If Call總點數智能c <> Call總點數智能cNumericUpDown.Value Then
            colorChange = True
        End If
        If Call總點數智能d <> Call總點數智能dNumericUpDown.Value Then
            colorChange = True
        End If
        If Call總點數智能e <> Call總點數智能eNumericUpDown.Value Then
            colorChange = True
        End If

        If Call總點數點數小移檔 <> Call總點數點數小移檔RadioButton.Checked Then
            colorChange = True
        End If
        If Call總點數新賣點數小 <> Call總點數新賣點數小NumericUpDown.Value Then
            colorChange = True
        End If

        If Call總點數保證金不足 <> Call總點數保證金不足CheckBox.Checked Then
            colorChange = True
        End If
        If Call總點數保證金不足錢 <> Call總點數保證金不足錢NumericUpDown.Value Then
            colorChange = True
        End If
        If Call總點數保證金不足錢RB <> Call總點數保證金不足錢RadioButton.Checked Then
            colorChange = True
        End If
        If Call總點數保證金不足趴RB <> Call總點數保證金不足趴RadioButton.Checked Then
            colorChange = True
        End If
        If Call總點數保證金不足趴 <> Call總點數保證金不足趴NumericUpDown.Value Then
            colorChange = True
        End If

        ' Red marks edits that have not been applied. Assigning Nothing gives Color.Empty, which
        ' resets ForeColor so the button falls back to its default colour.
        If colorChange Then
            Call總點數ApplyButton.ForeColor = Color.Red
        Else
            Call總點數ApplyButton.ForeColor = Nothing
        End If

    End Sub
    ''' <summary>
    ''' On each tick this finds the first deletable order placed by one of the four Call總點數 groups
    ''' whose wait time has run out, and deletes it. It acts only inside the day or night session
    ''' and only when Call總點數日盤刪單 is on.
    ''' </summary>
    Private Sub Call總點數Timer_Tick(sender As Object, e As EventArgs) Handles Call總點數Timer.Tick

        ' With an empty grid there is nothing to check, and the session test is skipped.
        If OrderStatusDataGridView.RowCount > 0 Then

            Dim dayTime = False
            Dim nightTime = False
            ' TimeValue keeps only the time of day, so these comparisons ignore the date. The day
            ' session is 08:45:00 to 13:45:00 inclusive. The night session wraps past midnight, so
            ' it is 15:00:00 or later OR 05:00:00 or earlier. For example, 04:30 counts as night,
            ' while 14:30 and 07:00 count as neither, and no order is deleted in those gaps.
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00") Then
                dayTime = True
                nightTime = False
            ElseIf TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00") Then
                dayTime = False
                nightTime = True
            Else
                dayTime = False
                nightTime = False
            End If
            ' Cells are read through SafeCellString by column name. The 委託時間O text is turned into
            ' a time by ParseLogTime so it can be compared with Now below.
            For row = 0 To OrderStatusDataGridView.RowCount - 1
                Dim 下單者 = SafeCellString(OrderStatusDataGridView.Rows(row).Cells("下單者O"))
                Dim 委託書號 = SafeCellString(OrderStatusDataGridView.Rows(row).Cells("委託書號O"))
                Dim 刪 = SafeCellString(OrderStatusDataGridView.Rows(row).Cells("刪O"))
                Dim 委託時間 = ParseLogTime(SafeCellString(OrderStatusDataGridView.Rows(row).Cells("委託時間O")))

                ' Only rows whose 刪 cell reads exactly "刪" are checked; every other row is skipped
                ' without any time test.
                If 刪 = "刪" Then
                    ' 下單者 tags fall into four groups (大1, 大2, 小1, 小2), each with a, b and ab
                    ' variants. Each group is checked against its own stored time on Call總點數:
                    ' 委託時間_大1, _大2, _小1 or _小2.
                    If 下單者 = "Call總點數管控_大1a" OrElse 下單者 = "Call總點數管控_大1b" OrElse 下單者 = "Call總點數管控_大1ab" Then
                        ' An order is deleted once Call總點數日盤刪單秒數 seconds have passed since either
                        ' the group's stored time or the row's own 委託時間, whichever comes first.
                        ' For example, with 10 seconds, a row timed 09:00:00 and a stored group
                        ' time of 09:00:05, the row's own time qualifies at 09:00:10 and the order
                        ' is deleted then.
                        If dayTime AndAlso Call總點數日盤刪單 = True Then
                            If Now >= Call總點數.委託時間_大1.AddSeconds(Call總點數日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(Call總點數日盤刪單秒數) Then
                                ' Exit Sub right after Delete means at most one order is removed
                                ' per tick. Any other expired rows wait for later ticks, so the
                                ' timer interval limits how fast deletions are sent.
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If
                        ElseIf nightTime AndAlso Call總點數日盤刪單 = True Then
                            If Now >= Call總點數.委託時間_大1.AddSeconds(Call總點數日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(Call總點數日盤刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If
                        End If
                    ElseIf 下單者 = "Call總點數管控_大2a" OrElse 下單者 = "Call總點數管控_大2b" OrElse 下單者 = "Call總點數管控_大2ab" Then
                        If dayTime AndAlso Call總點數日盤刪單 = True Then
                            If Now >= Call總點數.委託時間_大2.AddSeconds(Call總點數日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(Call總點數日盤刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If
                        ElseIf nightTime AndAlso Call總點數日盤刪單 = True Then
                            If Now >= Call總點數.委託時間_大2.AddSeconds(Call總點數日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(Call總點數日盤刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If
                        End If
                    ElseIf 下單者 = "Call總點數管控_小1a" OrElse 下單者 = "Call總點數管控_小1b" OrElse 下單者 = "Call總點數管控_小1ab" Then
                        If dayTime AndAlso Call總點數日盤刪單 = True Then
                            If Now >= Call總點數.委託時間_小1.AddSeconds(Call總點數日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(Call總點數日盤刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If
                        ElseIf nightTime AndAlso Call總點數日盤刪單 = True Then
                            If Now >= Call總點數.委託時間_小1.AddSeconds(Call總點數日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(Call總點數日盤刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If
                        End If
                    ElseIf 下單者 = "Call總點數管控_小2a" OrElse 下單者 = "Call總點數管控_小2b" OrElse 下單者 = "Call總點數管控_小2ab" Then
                        If dayTime AndAlso Call總點數日盤刪單 = True Then
                            If Now >= Call總點數.委託時間_小2.AddSeconds(Call總點數日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(Call總點數日盤刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If
                        ElseIf nightTime AndAlso Call總點數日盤刪單 = True Then
                            If Now >= Call總點數.委託時間_小2.AddSeconds(Call總點數日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(Call總點數日盤刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            Next
        End If

    End Sub
    ''' <summary>
    ''' Checking 複合單 sets the second-leg quantity to 0 and both price boxes to index 0, then locks
    ''' them so they cannot be edited. The values are set before the controls are disabled.
    ''' Unchecking only unlocks the controls; the zero quantity and the reset prices stay until the
    ''' user changes them. Each reset raises a change event that reruns Call總點數ApplyColorChange once
    ''' the handlers are wired.
    ''' </summary>
    Private Sub Call總點數大於1複合單CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Call總點數大於1複合單CheckBox.CheckedChanged

        If Call總點數大於1複合單CheckBox.Checked Then
            Call總點數大於1口數2NumericUpDown.Value = 0
            Call總點數大於1口數2NumericUpDown.Enabled = False
            Call總點數大於1價位ComboBox.SelectedIndex = 0
            Call總點數大於1價位2ComboBox.SelectedIndex = 0
            Call總點數大於1價位ComboBox.Enabled = False
            Call總點數大於1價位2ComboBox.Enabled = False
        Else
            Call總點數大於1口數2NumericUpDown.Enabled = True
            Call總點數大於1價位ComboBox.Enabled = True
            Call總點數大於1價位2ComboBox.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Same locking rule as the 大於1 row, applied to the 大於2 controls.
    ''' </summary>
    Private Sub Call總點數大於2複合單CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Call總點數大於2複合單CheckBox.CheckedChanged
        If Call總點數大於2複合單CheckBox.Checked Then
            Call總點數大於2口數2NumericUpDown.Value = 0
            Call總點數大於2口數2NumericUpDown.Enabled = False
            Call總點數大於2價位ComboBox.SelectedIndex = 0
            Call總點數大於2價位2ComboBox.SelectedIndex = 0
            Call總點數大於2價位ComboBox.Enabled = False
            Call總點數大於2價位2ComboBox.Enabled = False
        Else
            Call總點數大於2口數2NumericUpDown.Enabled = True
            Call總點數大於2價位ComboBox.Enabled = True
            Call總點數大於2價位2ComboBox.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same locking rule, applied to the 小於1 controls.
    ''' </summary>
    Private Sub Call總點數小於1複合單CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Call總點數小於1複合單CheckBox.CheckedChanged
        If Call總點數小於1複合單CheckBox.Checked Then
            Call總點數小於1口數2NumericUpDown.Value = 0
            Call總點數小於1口數2NumericUpDown.Enabled = False
            Call總點數小於1價位ComboBox.SelectedIndex = 0
            Call總點數小於1價位2ComboBox.SelectedIndex = 0
            Call總點數小於1價位ComboBox.Enabled = False
            Call總點數小於1價位2ComboBox.Enabled = False
        Else
            Call總點數小於1口數2NumericUpDown.Enabled = True
            Call總點數小於1價位ComboBox.Enabled = True
            Call總點數小於1價位2ComboBox.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same locking rule, applied to the 小於2 controls.
    ''' </summary>
    Private Sub Call總點數小於2複合單CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Call總點數小於2複合單CheckBox.CheckedChanged
        If Call總點數小於2複合單CheckBox.Checked Then
            Call總點數小於2口數2NumericUpDown.Value = 0
            Call總點數小於2口數2NumericUpDown.Enabled = False
            Call總點數小於2價位ComboBox.SelectedIndex = 0
            Call總點數小於2價位2ComboBox.SelectedIndex = 0
            Call總點數小於2價位ComboBox.Enabled = False
            Call總點數小於2價位2ComboBox.Enabled = False
        Else
            Call總點數小於2口數2NumericUpDown.Enabled = True
            Call總點數小於2價位ComboBox.Enabled = True
            Call總點數小於2價位2ComboBox.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Sets the starting selection of every 操作, 檔位 and 價位 combo box in all four rows, then wires
    ''' the change handlers. Each SelectedIndex must be within its box's item list, or the
    ''' assignment throws ArgumentOutOfRangeException.
    ''' </summary>
    Sub Call總點數畫面預設()

        Call總點數大於1操作ComboBox.SelectedIndex = 0
        Call總點數大於2操作ComboBox.SelectedIndex = 0
        Call總點數小於1操作ComboBox.SelectedIndex = 0
        Call總點數小於2操作ComboBox.SelectedIndex = 0
        ' Index 18 requires at least 19 items in each 檔位 box.
        Call總點數大於1檔位ComboBox.SelectedIndex = 18
        Call總點數大於2檔位ComboBox.SelectedIndex = 18
        Call總點數小於1檔位ComboBox.SelectedIndex = 18
        Call總點數小於2檔位ComboBox.SelectedIndex = 18
        Call總點數大於1價位ComboBox.SelectedIndex = 2
        Call總點數大於2價位ComboBox.SelectedIndex = 2
        Call總點數小於1價位ComboBox.SelectedIndex = 2
        Call總點數小於2價位ComboBox.SelectedIndex = 2
        Call總點數大於1操作2ComboBox.SelectedIndex = 0
        Call總點數大於2操作2ComboBox.SelectedIndex = 0
        Call總點數小於1操作2ComboBox.SelectedIndex = 0
        Call總點數小於2操作2ComboBox.SelectedIndex = 0
        ' The second-leg 檔位2 boxes default to index 9, so they need at least 10 items.
        Call總點數大於1檔位2ComboBox.SelectedIndex = 9
        Call總點數大於2檔位2ComboBox.SelectedIndex = 9
        Call總點數小於1檔位2ComboBox.SelectedIndex = 9
        Call總點數小於2檔位2ComboBox.SelectedIndex = 9
        Call總點數大於1價位2ComboBox.SelectedIndex = 2
        Call總點數大於2價位2ComboBox.SelectedIndex = 2
        Call總點數小於1價位2ComboBox.SelectedIndex = 2
        Call總點數小於2價位2ComboBox.SelectedIndex = 2
        ' Wiring comes last, so these default assignments do not run the comparison against the
        ' saved fields during setup.
        Call總點數初始委派()

    End Sub
    Private Sub Put總點數管控總開關CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Put總點數管控總開關CheckBox.CheckedChanged

    End Sub
#End Region

End Class
