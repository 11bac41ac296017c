' Cancels orders placed under the six 保證金回收 Call/Put tags once they have waited a set number of
' seconds, and runs the settings panel for that feature. Each setting exists twice, once in a
' private field and once in a panel control, and 保證金回收ApplyColorChange turns the apply button red
' while any pair differs. The timer reads the cancel switch and delay from the fields, not the
' controls, so an edit in the panel changes nothing until the fields are updated. 保證金回收畫面預設 seeds
' the combo boxes and then calls 保證金回收初始委派. The 智能下單 box clears and locks the six per-slot boxes.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One flag per Call/Put slot, each compared with its own CheckBox in 保證金回收ApplyColorChange.
    ''' </summary>
    Private 保證金回收Call大1尋找, 保證金回收Call大2尋找, 保證金回收Call大3尋找, 保證金回收Put大1尋找, 保證金回收Put大2尋找, 保證金回收Put大3尋找 As Boolean
    ''' <summary>
    ''' Held as Double while NumericUpDown.Value is Decimal, so each comparison in
    ''' 保證金回收ApplyColorChange converts the Decimal to Double before testing for a difference.
    ''' </summary>
    Private 保證金回收Call大1點數, 保證金回收Call大2點數, 保證金回收Call大3點數, 保證金回收Put大1點數, 保證金回收Put大2點數, 保證金回收Put大3點數 As Double
    ''' <summary>
    ''' Compared with ComboBox.Text as plain strings, so only an exact text match counts as
    ''' unchanged; in VB a field still Nothing equals an empty Text.
    ''' </summary>
    Private 保證金回收Call大1檔位, 保證金回收Call大2檔位, 保證金回收Call大3檔位, 保證金回收Put大1檔位, 保證金回收Put大2檔位, 保證金回收Put大3檔位 As String
    ''' <summary>
    ''' Compared with ComboBox.Text in the same exact-text way as the 檔位 fields.
    ''' </summary>
    Private 保證金回收Call大1價位, 保證金回收Call大2價位, 保證金回收Call大3價位, 保證金回收Put大1價位, 保證金回收Put大2價位, 保證金回收Put大3價位 As String
    ''' <summary>
    ''' Whole-number copies of the 口數 NumericUpDown values, compared after conversion to Decimal.
    ''' </summary>
    Private 保證金回收Call大1口數, 保證金回收Call大2口數, 保證金回收Call大3口數, 保證金回收Put大1口數, 保證金回收Put大2口數, 保證金回收Put大3口數 As Integer  '口數
    ''' <summary>
    ''' Whole-number copies of the 秒數 NumericUpDown values, compared the same way as the 口數 fields.
    ''' </summary>
    Private 保證金回收Call大1秒數, 保證金回收Call大2秒數, 保證金回收Call大3秒數, 保證金回收Put大1秒數, 保證金回收Put大2秒數, 保證金回收Put大3秒數 As Integer  '秒數
    ''' <summary>
    ''' Delay added to an order's time before the timer may delete it; with 0, any matching row
    ''' qualifies on the next tick.
    ''' </summary>
    Private 保證金回收日盤刪單秒數 As Integer
    ''' <summary>
    ''' Master gate for the timer's deletions: while False, no row is deleted in either session
    ''' window.
    ''' </summary>
    Private 保證金回收日盤刪單 As Boolean
    Private 保證金回收不下總量低於 As Integer  '不下總量低於
    Private 保證金回收雙方差距小口數 As Integer
    Private 保證金回收智能下單 As Boolean
    Private 保證金回收餘額低於 As Integer
    Private 保證金回收停買Call, 保證金回收停買Put As Boolean
    Private 保證金回收停買Call口數, 保證金回收停買Put口數 As Integer  '口數
    Private 保證金回收總開關 As Boolean
    ''' <summary>
    ''' Paired with two RadioButtons that are each compared on their own, so switching the selected
    ''' one counts as a change for both.
    ''' </summary>
    Private 保證金回收餘額低於RB, 保證金回收餘額低於趴RB As Boolean
    Private 保證金回收餘額低於趴 As Integer
    ''' <summary>
    ''' Compared as text with 保證金回收重啟總開關狀態ComboBox.Text, not by selected index.
    ''' </summary>
    Private 保證金回收重啟總開關狀態 As String

    ''' <summary>
    ''' Declared WithEvents here; 保證金回收畫面預設 sets its index to 2 and 保證金回收ApplyColorChange reads its
    ''' Text.
    ''' </summary>
    Friend WithEvents 保證金回收重啟總開關狀態ComboBox As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Flags unapplied edits by comparing every stored field with its control and coloring the
    ''' apply button. It reads state only and never copies values, so it can run as often as any
    ''' control raises an event. Example: if the Call大1 點數 field holds 50 and its NumericUpDown
    ''' shows 60, the button turns red until the two match again.
    ''' </summary>
    Public Sub 保證金回收ApplyColorChange(sender As Object, e As EventArgs)
        Dim ApplyFlag As Boolean = False
        ' Each check below can only set the flag, never clear it, so one mismatch anywhere is
        ' enough, and the order of the checks does not matter.
        If 保證金回收總開關 <> 保證金回收總開關CheckBox.Checked Then
            ApplyFlag = True
        End If
        If 保證金回收Call大1尋找 <> 保證金回收Call大1CheckBox.Checked Then
            ApplyFlag = True
        End If
        If 保證金回收Call大2尋找 <> 保證金回收Call大2CheckBox.Checked Then
            ApplyFlag = True
        End If
        If 保證金回收Call大3尋找 <> 保證金回收Call大3CheckBox.Checked Then
            ApplyFlag = True
        End If
        If 保證金回收Put大1尋找 <> 保證金回收Put大1CheckBox.Checked Then
            ApplyFlag = True
        End If
        If 保證金回收Put大2尋找 <> 保證金回收Put大2CheckBox.Checked Then
            ApplyFlag = True
        End If
        If 保證金回收Put大3尋找 <> 保證金回收Put大3CheckBox.Checked Then
            ApplyFlag = True
        End If
        If 保證金回收Call大1點數 <> 保證金回收Call大1點數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收Call大2點數 <> 保證金回收Call大2點數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收Call大3點數 <> 保證金回收Call大3點數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收Put大1點數 <> 保證金回收Put大1點數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收Put大2點數 <> 保證金回收Put大2點數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收Put大3點數 <> 保證金回收Put大3點數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收Call大1檔位 <> 保證金回收Call大1檔位ComboBox.Text Then
            ApplyFlag = True
        End If
        If 保證金回收Call大2檔位 <> 保證金回收Call大2檔位ComboBox.Text Then
            ApplyFlag = True
        End If
        If 保證金回收Call大3檔位 <> 保證金回收Call大3檔位ComboBox.Text Then
            ApplyFlag = True
        End If
        If 保證金回收Put大1檔位 <> 保證金回收Put大1檔位ComboBox.Text Then
            ApplyFlag = True
        End If
        If 保證金回收Put大2檔位 <> 保證金回收Put大2檔位ComboBox.Text Then
            ApplyFlag = True
        End If
        If 保證金回收Put大3檔位 <> 保證金回收Put大3檔位ComboBox.Text Then
            ApplyFlag = True
        End If
        If 保證金回收Call大1價位 <> 保證金回收Call大1價位ComboBox.Text Then
            ApplyFlag = True
        End If
        If 保證金回收Call大2價位 <> 保證金回收Call大2價位ComboBox.Text Then
            ApplyFlag = True
        End If
        If 保證金回收Call大3價位 <> 保證金回收Call大3價位ComboBox.Text Then
            ApplyFlag = True
        End If
        If 保證金回收Put大1價位 <> 保證金回收Put大1價位ComboBox.Text Then
            ApplyFlag = True
        End If
        If 保證金回收Put大2價位 <> 保證金回收Put大2價位ComboBox.Text Then
            ApplyFlag = True
        End If
        If 保證金回收Put大3價位 <> 保證金回收Put大3價位ComboBox.Text Then
            ApplyFlag = True
        End If
        If 保證金回收Call大1口數 <> 保證金回收Call大1口數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收Call大2口數 <> 保證金回收Call大2口數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收Call大3口數 <> 保證金回收Call大3口數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收Put大1口數 <> 保證金回收Put大1口數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收Put大2口數 <> 保證金回收Put大2口數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收Put大3口數 <> 保證金回收Put大3口數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收Call大1秒數 <> 保證金回收Call大1秒數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收Call大2秒數 <> 保證金回收Call大2秒數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收Call大3秒數 <> 保證金回收Call大3秒數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收Put大1秒數 <> 保證金回收Put大1秒數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收Put大2秒數 <> 保證金回收Put大2秒數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收Put大3秒數 <> 保證金回收Put大3秒數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收日盤刪單秒數 <> 保證金回收日盤刪單秒數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收日盤刪單 <> 保證金回收日盤刪單CheckBox.Checked Then
            ApplyFlag = True
        End If
        If 保證金回收不下總量低於 <> 保證金回收不下總量低於NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收雙方差距小口數 <> 保證金回收雙方差距小口數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收智能下單 <> 保證金回收智能下單CheckBox.Checked Then
            ApplyFlag = True
        End If
        If 保證金回收餘額低於 <> 保證金回收餘額低於NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收停買Call <> 保證金回收停買CallCheckBox.Checked Then
            ApplyFlag = True
        End If
        If 保證金回收停買Put <> 保證金回收停買PutCheckBox.Checked Then
            ApplyFlag = True
        End If
        If 保證金回收停買Call口數 <> 保證金回收停買Call口數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收停買Put口數 <> 保證金回收停買Put口數NumericUpDown.Value Then
            ApplyFlag = True
        End If
        ' The RadioButton names differ from the field names (RB versus RadioButton), so keep them
        ' paired by hand when renaming.
        If 保證金回收餘額低於RB <> 保證金回收餘額低於RadioButton.Checked Then
            ApplyFlag = True
        End If
        If 保證金回收餘額低於趴RB <> 保證金回收餘額低於趴RadioButton.Checked Then
            ApplyFlag = True
        End If
        If 保證金回收餘額低於趴 <> 保證金回收餘額低於趴NumericUpDown.Value Then
            ApplyFlag = True
        End If
        If 保證金回收重啟總開關狀態 <> 保證金回收重啟總開關狀態ComboBox.Text Then
            ApplyFlag = True
        End If
        ' Assigning Nothing gives Color.Empty, so the button falls back to its inherited default
        ' color instead of a fixed one.
        If ApplyFlag Then
            保證金回收ApplyButton.ForeColor = Color.Red
        Else
            保證金回收ApplyButton.ForeColor = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Runs on every tick of 保證金回收Timer and scans the order grid for rows marked for deletion under
    ''' one of the six tags. At most one Delete is issued per tick, so several qualifying rows are
    ''' cleared one tick apart.
    ''' </summary>
    Private Sub 保證金回收Timer_Tick(sender As Object, e As EventArgs) Handles 保證金回收Timer.Tick
        ' With an empty grid nothing is classified or deleted.
        If OrderStatusDataGridView.RowCount > 0 Then
            Dim RegularMarketTrading, ExtendMarketTrading As Boolean
            ' Only the time of day is compared, so the date in Now is ignored; both ends are
            ' inclusive, so 08:45:00 and 13:45:00 both count as regular trading.
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00") Then
                RegularMarketTrading = True
                ExtendMarketTrading = False
            ElseIf TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00") Then
                RegularMarketTrading = False
                ExtendMarketTrading = True
            Else
                RegularMarketTrading = False
                ExtendMarketTrading = False
            End If
            ' Rows are read by column name, so renaming any of these grid columns breaks the
            ' lookup.
            For I = 0 To OrderStatusDataGridView.RowCount - 1
                Dim OBJ As String = SafeCellString(OrderStatusDataGridView.Rows(I).Cells("下單者O"))
                Dim OrdNo As String = SafeCellString(OrderStatusDataGridView.Rows(I).Cells("委託書號O"))
                Dim 刪單 As String = SafeCellString(OrderStatusDataGridView.Rows(I).Cells("刪O"))
                ' This row time is the second clock checked below, next to the time kept on 保證金回收
                ' for each tag.
                Dim 委託時間 As DateTime = ParseLogTime(SafeCellString(OrderStatusDataGridView.Rows(I).Cells("委託時間O")))
                ' Only rows whose 刪O cell reads exactly "刪" are considered; every other row is
                ' skipped without checking its owner.
                If 刪單 = "刪" Then
                    If OBJ = "保證金回收_Call大1" Then
                        ' Both session branches apply the same test, so the regular/extended split
                        ' only decides whether the current time allows deletion at all.
                        If RegularMarketTrading AndAlso 保證金回收日盤刪單 Then
                            ' Either clock is enough: with a 30-second delay and a row time of
                            ' 10:00:00, a tick at 10:00:31 deletes even if the 保證金回收 time for the
                            ' slot is later.
                            If Now >= 保證金回收.委託時間_Call大1.AddSeconds(保證金回收日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(保證金回收日盤刪單秒數) Then
                                Delete(OrdNo, OBJ)
                                ' Leaving the loop after one Delete means rows below this one wait
                                ' for a later tick, even if they already qualify.
                                Exit For
                            End If
                        ElseIf ExtendMarketTrading AndAlso 保證金回收日盤刪單 Then
                            If Now >= 保證金回收.委託時間_Call大1.AddSeconds(保證金回收日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(保證金回收日盤刪單秒數) Then
                                Delete(OrdNo, OBJ)
                                Exit For
                            End If
                        End If
                    ElseIf OBJ = "保證金回收_Call大2" Then
                        If RegularMarketTrading AndAlso 保證金回收日盤刪單 Then
                            If Now >= 保證金回收.委託時間_Call大2.AddSeconds(保證金回收日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(保證金回收日盤刪單秒數) Then
                                Delete(OrdNo, OBJ)
                                Exit For
                            End If
                        ElseIf ExtendMarketTrading AndAlso 保證金回收日盤刪單 Then
                            If Now >= 保證金回收.委託時間_Call大2.AddSeconds(保證金回收日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(保證金回收日盤刪單秒數) Then
                                Delete(OrdNo, OBJ)
                                Exit For
                            End If
                        End If
                    ElseIf OBJ = "保證金回收_Call大3" Then
                        If RegularMarketTrading AndAlso 保證金回收日盤刪單 Then
                            If Now >= 保證金回收.委託時間_Call大3.AddSeconds(保證金回收日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(保證金回收日盤刪單秒數) Then
                                Delete(OrdNo, OBJ)
                                Exit For
                            End If
                        ElseIf ExtendMarketTrading AndAlso 保證金回收日盤刪單 Then
                            If Now >= 保證金回收.委託時間_Call大3.AddSeconds(保證金回收日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(保證金回收日盤刪單秒數) Then
                                Delete(OrdNo, OBJ)
                                Exit For
                            End If
                        End If
                    ElseIf OBJ = "保證金回收_Put大1" Then
                        If RegularMarketTrading AndAlso 保證金回收日盤刪單 Then
                            If Now >= 保證金回收.委託時間_Put大1.AddSeconds(保證金回收日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(保證金回收日盤刪單秒數) Then
                                Delete(OrdNo, OBJ)
                                Exit For
                            End If
                        ElseIf ExtendMarketTrading AndAlso 保證金回收日盤刪單 Then
                            If Now >= 保證金回收.委託時間_Put大1.AddSeconds(保證金回收日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(保證金回收日盤刪單秒數) Then
                                Delete(OrdNo, OBJ)
                                Exit For
                            End If
                        End If
                    ElseIf OBJ = "保證金回收_Put大2" Then
                        If RegularMarketTrading AndAlso 保證金回收日盤刪單 Then
                            If Now >= 保證金回收.委託時間_Put大2.AddSeconds(保證金回收日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(保證金回收日盤刪單秒數) Then
                                Delete(OrdNo, OBJ)
                                Exit For
                            End If
                        ElseIf ExtendMarketTrading AndAlso 保證金回收日盤刪單 Then
                            If Now >= 保證金回收.委託時間_Put大2.AddSeconds(保證金回收日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(保證金回收日盤刪單秒數) Then
                                Delete(OrdNo, OBJ)
                                Exit For
                            End If
                        End If
                    ElseIf OBJ = "保證金回收_Put大3" Then
                        If RegularMarketTrading AndAlso 保證金回收日盤刪單 Then
                            If Now >= 保證金回收.委託時間_Put大3.AddSeconds(保證金回收日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(保證金回收日盤刪單秒數) Then
                                Delete(OrdNo, OBJ)
                                Exit For
                            End If
                        ElseIf ExtendMarketTrading AndAlso 保證金回收日盤刪單 Then
                            If Now >= 保證金回收.委託時間_Put大3.AddSeconds(保證金回收日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(保證金回收日盤刪單秒數) Then
                                Delete(OrdNo, OBJ)
                                Exit For
                            End If
                        End If

                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Sets combo box indices and then calls 保證金回收初始委派. Each combo must already hold enough items,
    ''' because an index past the end, such as 12 on a list of 12 items, throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub 保證金回收畫面預設()
        保證金回收重啟總開關狀態ComboBox.SelectedIndex = 2
        保證金回收Call大1檔位ComboBox.SelectedIndex = 11
        保證金回收Call大2檔位ComboBox.SelectedIndex = 12
        保證金回收Call大3檔位ComboBox.SelectedIndex = 10
        保證金回收Put大1檔位ComboBox.SelectedIndex = 11
        保證金回收Put大2檔位ComboBox.SelectedIndex = 12
        保證金回收Put大3檔位ComboBox.SelectedIndex = 10
        保證金回收Call大1價位ComboBox.SelectedIndex = 2
        保證金回收Call大2價位ComboBox.SelectedIndex = 2
        保證金回收Call大3價位ComboBox.SelectedIndex = 2
        保證金回收Put大1價位ComboBox.SelectedIndex = 2
        保證金回收Put大2價位ComboBox.SelectedIndex = 2
        保證金回收Put大3價位ComboBox.SelectedIndex = 2
        保證金回收初始委派()
    End Sub

    ''' <summary>
    ''' Makes 智能下單 and the six per-slot boxes mutually exclusive in the panel. Turning 智能下單 off
    ''' re-enables the six boxes but leaves them unchecked, so earlier choices are not restored.
    ''' </summary>
    Private Sub 保證金回收智能下單CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 保證金回收智能下單CheckBox.CheckedChanged
        ' The boxes are unchecked before they are disabled, so their CheckedChanged handlers, if
        ' any, run while the boxes are still enabled.
        If 保證金回收智能下單CheckBox.Checked Then
            保證金回收Call大1CheckBox.Checked = False
            保證金回收Call大2CheckBox.Checked = False
            保證金回收Call大3CheckBox.Checked = False
            保證金回收Put大1CheckBox.Checked = False
            保證金回收Put大2CheckBox.Checked = False
            保證金回收Put大3CheckBox.Checked = False
            保證金回收Call大1CheckBox.Enabled = False
            保證金回收Call大2CheckBox.Enabled = False
            保證金回收Call大3CheckBox.Enabled = False
            保證金回收Put大1CheckBox.Enabled = False
            保證金回收Put大2CheckBox.Enabled = False
            保證金回收Put大3CheckBox.Enabled = False
        Else
            保證金回收Call大1CheckBox.Enabled = True
            保證金回收Call大2CheckBox.Enabled = True
            保證金回收Call大3CheckBox.Enabled = True
            保證金回收Put大1CheckBox.Enabled = True
            保證金回收Put大2CheckBox.Enabled = True
            保證金回收Put大3CheckBox.Enabled = True
        End If
    End Sub

    Private Sub 保證金回收2總開關CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 保證金回收2總開關CheckBox.CheckedChanged

    End Sub
End Class
