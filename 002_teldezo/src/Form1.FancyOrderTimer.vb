' Runs a panel of up to 20 timed option-order rows: controls are gathered into per-column lists,
' edits are compared against the saved 花式下單 settings to flag unsaved changes, and a timer tick
' repeatedly places orders for rows marked "執行中". Each order is tagged "花式下單-<row>", and the same
' tick cancels tagged working orders once a delay has passed. When every row that ran is back to
' "閒置中", the master switch is turned off and the settings are saved. The visible row count is
' persisted to a text file and drives control visibility and the panel scroll height. A second set
' of 20 status buttons toggles rows of 花式下單2 and logs their settings.
Imports System.IO

Partial Public Class Form1
    Inherits Form


#Region "花式下單"
    ''' <summary>
    ''' Puts the feature name into the label of the shared parameter dialog so the dialog knows
    ''' which feature it is serving, then shows it modally.
    ''' </summary>
    Private Sub 花式下單LoadButton_Click(sender As Object, e As EventArgs) Handles 花式下單LoadButton.Click
        取參數Form.Label1.Text = "花式下單"
        取參數Form.ShowDialog()
    End Sub
    ''' <summary>
    ''' Saves the on-screen values into the 花式下單 settings and notifies the user.
    ''' </summary>
    Private Sub 花式下單ApplyButton_Click(sender As Object, e As EventArgs) Handles 花式下單ApplyButton.Click
        '將ui內的值放到花式下單的全域變數內

        花式下單參數Save("", False)

        MsgBox("花式下單_參數已儲存")

    End Sub
    ''' <summary>
    ''' Prepares the panel once at startup. Each list's index 0..19 maps to the control numbered
    ''' 1..20, and the timer and change tracking rely on this mapping.
    ''' </summary>
    Sub 花式下單初始委派()
        ' The send time is set to an early date, so the first interval check on each row passes at
        ' once and the first order goes out on the first tick.
        For i As Integer = 0 To 19
            花式下單.委託時間(i) = CDate("1911/01/01 08:45:00")
        Next

        花式下單.狀態ButtonList = {花式下單狀態1Button, 花式下單狀態2Button, 花式下單狀態3Button, 花式下單狀態4Button, 花式下單狀態5Button, 花式下單狀態6Button, 花式下單狀態7Button, 花式下單狀態8Button, 花式下單狀態9Button, 花式下單狀態10Button,
                                 花式下單狀態11Button, 花式下單狀態12Button, 花式下單狀態13Button, 花式下單狀態14Button, 花式下單狀態15Button, 花式下單狀態16Button, 花式下單狀態17Button, 花式下單狀態18Button, 花式下單狀態19Button, 花式下單狀態20Button}
        花式下單.買賣權CBList = {花式下單買賣權1ComboBox, 花式下單買賣權2ComboBox, 花式下單買賣權3ComboBox, 花式下單買賣權4ComboBox, 花式下單買賣權5ComboBox, 花式下單買賣權6ComboBox, 花式下單買賣權7ComboBox, 花式下單買賣權8ComboBox, 花式下單買賣權9ComboBox, 花式下單買賣權10ComboBox,
                                  花式下單買賣權11ComboBox, 花式下單買賣權12ComboBox, 花式下單買賣權13ComboBox, 花式下單買賣權14ComboBox, 花式下單買賣權15ComboBox, 花式下單買賣權16ComboBox, 花式下單買賣權17ComboBox, 花式下單買賣權18ComboBox, 花式下單買賣權19ComboBox, 花式下單買賣權20ComboBox}
        花式下單.履約價CBList = {花式下單履約價1ComboBox, 花式下單履約價2ComboBox, 花式下單履約價3ComboBox, 花式下單履約價4ComboBox, 花式下單履約價5ComboBox, 花式下單履約價6ComboBox, 花式下單履約價7ComboBox, 花式下單履約價8ComboBox, 花式下單履約價9ComboBox, 花式下單履約價10ComboBox,
                                 花式下單履約價11ComboBox, 花式下單履約價12ComboBox, 花式下單履約價13ComboBox, 花式下單履約價14ComboBox, 花式下單履約價15ComboBox, 花式下單履約價16ComboBox, 花式下單履約價17ComboBox, 花式下單履約價18ComboBox, 花式下單履約價19ComboBox, 花式下單履約價20ComboBox}
        花式下單.買賣CBList = {花式下單買賣1ComboBox, 花式下單買賣2ComboBox, 花式下單買賣3ComboBox, 花式下單買賣4ComboBox, 花式下單買賣5ComboBox, 花式下單買賣6ComboBox, 花式下單買賣7ComboBox, 花式下單買賣8ComboBox, 花式下單買賣9ComboBox, 花式下單買賣10ComboBox,
                                  花式下單買賣11ComboBox, 花式下單買賣12ComboBox, 花式下單買賣13ComboBox, 花式下單買賣14ComboBox, 花式下單買賣15ComboBox, 花式下單買賣16ComboBox, 花式下單買賣17ComboBox, 花式下單買賣18ComboBox, 花式下單買賣19ComboBox, 花式下單買賣20ComboBox}
        花式下單.價位CBList = {花式下單價位1ComboBox, 花式下單價位2ComboBox, 花式下單價位3ComboBox, 花式下單價位4ComboBox, 花式下單價位5ComboBox, 花式下單價位6ComboBox, 花式下單價位7ComboBox, 花式下單價位8ComboBox, 花式下單價位9ComboBox, 花式下單價位10ComboBox,
                                花式下單價位11ComboBox, 花式下單價位12ComboBox, 花式下單價位13ComboBox, 花式下單價位14ComboBox, 花式下單價位15ComboBox, 花式下單價位16ComboBox, 花式下單價位17ComboBox, 花式下單價位18ComboBox, 花式下單價位19ComboBox, 花式下單價位20ComboBox}
        花式下單.口數NumUpDownList = {花式下單口數1NumericUpDown, 花式下單口數2NumericUpDown, 花式下單口數3NumericUpDown, 花式下單口數4NumericUpDown, 花式下單口數5NumericUpDown, 花式下單口數6NumericUpDown, 花式下單口數7NumericUpDown, 花式下單口數8NumericUpDown, 花式下單口數9NumericUpDown, 花式下單口數10NumericUpDown,
                                      花式下單口數11NumericUpDown, 花式下單口數12NumericUpDown, 花式下單口數13NumericUpDown, 花式下單口數14NumericUpDown, 花式下單口數15NumericUpDown, 花式下單口數16NumericUpDown, 花式下單口數17NumericUpDown, 花式下單口數18NumericUpDown, 花式下單口數19NumericUpDown, 花式下單口數20NumericUpDown}
        花式下單.間隔秒NumUpDownList = {花式下單間隔秒1NumericUpDown, 花式下單間隔秒2NumericUpDown, 花式下單間隔秒3NumericUpDown, 花式下單間隔秒4NumericUpDown, 花式下單間隔秒5NumericUpDown, 花式下單間隔秒6NumericUpDown, 花式下單間隔秒7NumericUpDown, 花式下單間隔秒8NumericUpDown, 花式下單間隔秒9NumericUpDown, 花式下單間隔秒10NumericUpDown,
                                      花式下單間隔秒11NumericUpDown, 花式下單間隔秒12NumericUpDown, 花式下單間隔秒13NumericUpDown, 花式下單間隔秒14NumericUpDown, 花式下單間隔秒15NumericUpDown, 花式下單間隔秒16NumericUpDown, 花式下單間隔秒17NumericUpDown, 花式下單間隔秒18NumericUpDown, 花式下單間隔秒19NumericUpDown, 花式下單間隔秒20NumericUpDown}
        花式下單.下單次數NumUpDownList = {花式下單次數1NumericUpDown, 花式下單次數2NumericUpDown, 花式下單次數3NumericUpDown, 花式下單次數4NumericUpDown, 花式下單次數5NumericUpDown, 花式下單次數6NumericUpDown, 花式下單次數7NumericUpDown, 花式下單次數8NumericUpDown, 花式下單次數9NumericUpDown, 花式下單次數10NumericUpDown,
                                      花式下單次數11NumericUpDown, 花式下單次數12NumericUpDown, 花式下單次數13NumericUpDown, 花式下單次數14NumericUpDown, 花式下單次數15NumericUpDown, 花式下單次數16NumericUpDown, 花式下單次數17NumericUpDown, 花式下單次數18NumericUpDown, 花式下單次數19NumericUpDown, 花式下單次數20NumericUpDown}
        花式下單.保證金NumUpDownList = {花式下單保證金1NumericUpDown, 花式下單保證金2NumericUpDown, 花式下單保證金3NumericUpDown, 花式下單保證金4NumericUpDown, 花式下單保證金5NumericUpDown, 花式下單保證金6NumericUpDown, 花式下單保證金7NumericUpDown, 花式下單保證金8NumericUpDown, 花式下單保證金9NumericUpDown, 花式下單保證金10NumericUpDown,
                                      花式下單保證金11NumericUpDown, 花式下單保證金12NumericUpDown, 花式下單保證金13NumericUpDown, 花式下單保證金14NumericUpDown, 花式下單保證金15NumericUpDown, 花式下單保證金16NumericUpDown, 花式下單保證金17NumericUpDown, 花式下單保證金18NumericUpDown, 花式下單保證金19NumericUpDown, 花式下單保證金20NumericUpDown}
        花式下單.倒數計時NumUpDownList = {花式下單倒數計時1NumericUpDown, 花式下單倒數計時2NumericUpDown, 花式下單倒數計時3NumericUpDown, 花式下單倒數計時4NumericUpDown, 花式下單倒數計時5NumericUpDown, 花式下單倒數計時6NumericUpDown, 花式下單倒數計時7NumericUpDown, 花式下單倒數計時8NumericUpDown, 花式下單倒數計時9NumericUpDown, 花式下單倒數計時10NumericUpDown,
                                      花式下單倒數計時11NumericUpDown, 花式下單倒數計時12NumericUpDown, 花式下單倒數計時13NumericUpDown, 花式下單倒數計時14NumericUpDown, 花式下單倒數計時15NumericUpDown, 花式下單倒數計時16NumericUpDown, 花式下單倒數計時17NumericUpDown, 花式下單倒數計時18NumericUpDown, 花式下單倒數計時19NumericUpDown, 花式下單倒數計時20NumericUpDown}
        花式下單.已跑次數NumUpDownList = {花式下單已跑次數1NumericUpDown, 花式下單已跑次數2NumericUpDown, 花式下單已跑次數3NumericUpDown, 花式下單已跑次數4NumericUpDown, 花式下單已跑次數5NumericUpDown, 花式下單已跑次數6NumericUpDown, 花式下單已跑次數7NumericUpDown, 花式下單已跑次數8NumericUpDown, 花式下單已跑次數9NumericUpDown, 花式下單已跑次數10NumericUpDown,
                                      花式下單已跑次數11NumericUpDown, 花式下單已跑次數12NumericUpDown, 花式下單已跑次數13NumericUpDown, 花式下單已跑次數14NumericUpDown, 花式下單已跑次數15NumericUpDown, 花式下單已跑次數16NumericUpDown, 花式下單已跑次數17NumericUpDown, 花式下單已跑次數18NumericUpDown, 花式下單已跑次數19NumericUpDown, 花式下單已跑次數20NumericUpDown}
        花式下單.狀態備註TextBoxList = {花式下單狀態備註1TextBox, 花式下單狀態備註2TextBox, 花式下單狀態備註3TextBox, 花式下單狀態備註4TextBox, 花式下單狀態備註5TextBox, 花式下單狀態備註6TextBox, 花式下單狀態備註7TextBox, 花式下單狀態備註8TextBox, 花式下單狀態備註9TextBox, 花式下單狀態備註10TextBox,
                                      花式下單狀態備註11TextBox, 花式下單狀態備註12TextBox, 花式下單狀態備註13TextBox, 花式下單狀態備註14TextBox, 花式下單狀態備註15TextBox, 花式下單狀態備註16TextBox, 花式下單狀態備註17TextBox, 花式下單狀態備註18TextBox, 花式下單狀態備註19TextBox, 花式下單狀態備註20TextBox}


        ' Defaults alternate the first combo entry between even and odd rows, set side to index 1
        ' and price level to index 3. These run before the handlers below are attached, so they do
        ' not mark the Apply button as changed.
        For i As Integer = 0 To 19
            花式下單.買賣權CBList(i).SelectedIndex = IIf(i Mod 2 = 0, 0, 1)
            花式下單.買賣CBList(i).SelectedIndex = 1  'SELL
            花式下單.價位CBList(i).SelectedIndex = 3
        Next


        ' Any edit to the master switch, the delete option, the delete delay or any row field
        ' re-runs the change check below.
        AddHandler 花式下單總開關CheckBox.CheckedChanged, AddressOf 花式下單ApplyColorChange
        AddHandler 花式下單刪單CheckBox.CheckedChanged, AddressOf 花式下單ApplyColorChange
        AddHandler 花式下單刪單秒數NumericUpDown.ValueChanged, AddressOf 花式下單ApplyColorChange

        For i As Integer = 0 To 19
            AddHandler 花式下單.買賣權CBList(i).TextChanged, AddressOf 花式下單ApplyColorChange
            AddHandler 花式下單.履約價CBList(i).TextChanged, AddressOf 花式下單ApplyColorChange
            AddHandler 花式下單.買賣CBList(i).TextChanged, AddressOf 花式下單ApplyColorChange
            AddHandler 花式下單.價位CBList(i).TextChanged, AddressOf 花式下單ApplyColorChange
            AddHandler 花式下單.口數NumUpDownList(i).ValueChanged, AddressOf 花式下單ApplyColorChange
            AddHandler 花式下單.間隔秒NumUpDownList(i).ValueChanged, AddressOf 花式下單ApplyColorChange
            AddHandler 花式下單.下單次數NumUpDownList(i).ValueChanged, AddressOf 花式下單ApplyColorChange
            AddHandler 花式下單.保證金NumUpDownList(i).ValueChanged, AddressOf 花式下單ApplyColorChange
        Next




    End Sub
    ''' <summary>
    ''' Compares every saved 花式下單 value with its control and turns the Apply button red when any of
    ''' them differ. It resets the button to its default color when they all match, for example
    ''' after an edit is undone.
    ''' </summary>
    Sub 花式下單ApplyColorChange(sender As Object, e As EventArgs)

        Dim 改變了 As Boolean = False

        If 花式下單.總開關 <> 花式下單總開關CheckBox.Checked Then
            改變了 = True
        End If
        If 花式下單.刪單秒數 <> 花式下單刪單秒數NumericUpDown.Value Then
            改變了 = True
        End If

        For i As Integer = 0 To 19
            If 花式下單.買賣權(i) <> 花式下單.買賣權CBList(i).Text Then
                改變了 = True
            End If
            If 花式下單.履約價(i) <> 花式下單.履約價CBList(i).Text Then
                改變了 = True
            End If
            If 花式下單.買賣(i) <> 花式下單.買賣CBList(i).Text Then
                改變了 = True
            End If
            If 花式下單.價位(i) <> 花式下單.價位CBList(i).Text Then
                改變了 = True
            End If
            If 花式下單.口數(i) <> 花式下單.口數NumUpDownList(i).Value Then
                改變了 = True
            End If
            If 花式下單.間隔秒(i) <> 花式下單.間隔秒NumUpDownList(i).Value Then
                改變了 = True
            End If
            If 花式下單.下單次數(i) <> 花式下單.下單次數NumUpDownList(i).Value Then
                改變了 = True
            End If
            If 花式下單.保證金(i) <> 花式下單.保證金NumUpDownList(i).Value Then
                改變了 = True
            End If
        Next

        If 改變了 Then
            花式下單ApplyButton.ForeColor = Color.Red
        Else
            花式下單ApplyButton.ForeColor = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Runs on each timer tick. It first cancels at most one tagged order, then places due orders
    ''' for running rows, then switches everything off when all rows are done.
    ''' </summary>
    Private Sub 花式下單Timer_Tick(sender As Object, e As EventArgs) Handles 花式下單Timer.Tick


        Dim 是刪單時段 As Boolean
        Dim 不是刪單時段 As Boolean

        ' Cancellation is considered only when the delete option is checked and the order status
        ' grid has rows.
        If 花式下單刪單CheckBox.Checked AndAlso OrderStatusDataGridView.RowCount > 0 Then
            ' The first window is 08:45–13:45. The second wraps past midnight (15:00–05:00).
            ' Between 13:45 and 15:00, and between 05:00 and 08:45, neither flag is set and
            ' nothing is cancelled.
            If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00") Then
                是刪單時段 = True
                不是刪單時段 = False
            ElseIf TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00") Then
                是刪單時段 = False
                不是刪單時段 = True
            Else
                是刪單時段 = False
                不是刪單時段 = False
            End If

            For i = 0 To OrderStatusDataGridView.RowCount - 1
                ' Reads the source tag, order number, deletable flag and order time from each row
                ' through SafeCellString.
                Dim strFrom As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("下單者O"))  'strFrom 顯示委託來自
                Dim strOrderid As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託書號O"))  'strOrderNum 委託書號
                Dim strFlag As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("刪O"))    'strFlag 可刪不可刪
                Dim dlog As DateTime = ParseLogTime(SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託時間O")))

                ' Only rows whose flag cell reads "刪" are candidates for cancelling.
                If strFlag = "刪" Then
                    ' A tag such as "花式下單-3" splits into the feature name and the row index that
                    ' was appended when the order was placed.
                    Dim 來源 As String() = Split(strFrom, "-")

                    If 來源(0) = "花式下單" Then
                        If 是刪單時段 Then

                            ' In the first window, a row is skipped while both the row's last send
                            ' time and the order's own time are still within the delete delay. It
                            ' is cancelled once either delay has elapsed.
                            If Now < 花式下單.委託時間(來源(1)).AddSeconds(花式下單.刪單秒數) AndAlso
                                Now < dlog.AddSeconds(花式下單.刪單秒數) Then Continue For

                            ' Exit For limits cancellation to one order per tick, so several stale
                            ' orders are removed over several ticks.
                            Delete(strOrderid, strFrom)
                            Exit For

                        End If
                        If 不是刪單時段 Then

                            ' In the second window the same rule applies: cancel when either
                            ' elapsed-time test is met.
                            If Now >= 花式下單.委託時間(來源(1)).AddSeconds(花式下單.刪單秒數) OrElse
                            Now >= dlog.AddSeconds(花式下單.刪單秒數) Then
                                Delete(strOrderid, strFrom)
                                Exit For
                            End If

                        End If
                    End If

                End If
            Next

        End If

        ' Order placement runs only while the saved master switch is on. It checks the 花式下單 value,
        ' not the checkbox itself.
        If 花式下單.總開關 = True Then
            For i = 0 To 19

                If 花式下單.狀態ButtonList(i).Text = "執行中" Then

                    花式下單有執行 = True

                    ' Uses the virtual account's available funds when 虛擬checkbox is set, otherwise
                    ' the real account's.
                    Dim 可動用保證金 As Double = IIf(虛擬checkbox = False, 實際帳務.可動用金額, 虛擬帳務.可動用金額)
                    Dim 所需保證金 As Integer = 花式下單.保證金(i)

                    ' A required margin of 0 skips the margin check. Otherwise the row waits with
                    ' the note "保證金不夠" until funds reach the required amount.
                    If 所需保證金 = 0 OrElse 可動用保證金 >= 所需保證金 Then

                        ' While the run count is below the configured order count, the row keeps
                        ' ordering. Once it reaches that count, the else branch returns the row to
                        ' idle.
                        If 花式下單.已跑次數NumUpDownList(i).Value < 花式下單.下單次數(i) Then


                            ' An order is due when the configured interval has passed since the
                            ' row's last send time. Storing Now right away restarts the interval.
                            If Now >= 花式下單.委託時間(i).AddSeconds(花式下單.間隔秒(i)) Then

                                花式下單.委託時間(i) = Now
                                ' Converts the saved text settings into order codes: BUY becomes B
                                ' and anything else S; CALL becomes C and anything else P. The
                                ' strike is converted to an integer.
                                Dim cm_bs As String = IIf(花式下單.買賣(i) = "BUY", "B", "S")
                                Dim cm_qty As Integer = 花式下單.口數(i)
                                Dim cm_lscd As String = IIf(花式下單.買賣權(i) = "CALL", "C", "P")
                                Dim cm_px1 As Integer = 花式下單.履約價(i)
                                Dim cm_prtp As String = "R"
                                Dim cm_prcd As String = ""

                                If cm_lscd = "C" Then
                                    ' Builds the contract code from the first row of
                                    ' DataGridView1: its first 3 characters, then the strike
                                    ' padded to 5 digits, then characters 9–10. A strike of 9800
                                    ' gives "09800" and 17500 gives "17500".
                                    cm_prcd = Mid(DataGridView1.Rows(0).Cells("代碼_C").Value.ToString, 1, 3) & cm_px1.ToString("D5") & Mid(DataGridView1.Rows(0).Cells("代碼_C").Value.ToString, 9, 2)
                                ElseIf cm_lscd = "P" Then
                                    cm_prcd = Mid(DataGridView1.Rows(0).Cells("代碼_P").Value.ToString, 1, 3) & cm_px1.ToString("D5") & Mid(DataGridView1.Rows(0).Cells("代碼_P").Value.ToString, 9, 2)
                                End If


                                ' CheckOPOrderPrice turns the side, contract code and price-level
                                ' choice into the actual limit price.
                                Dim cm_trpc As Decimal = CheckOPOrderPrice(cm_bs, cm_prcd, 花式下單.價位(i))


                                ' The tag "花式下單-" & i is what the cancellation loop above splits
                                ' to find this row's send time. Real or simulated routing depends
                                ' on SimOrderCheckBox.
                                Order(Not SimOrderCheckBox.Checked, cm_bs, cm_qty, cm_lscd, cm_px1, cm_trpc, cm_prtp, cm_prcd, "花式下單-" & i.ToString)

                                花式下單.倒數計時NumUpDownList(i).Value = 花式下單.間隔秒(i)
                                花式下單.已跑次數NumUpDownList(i).Value += 1
                                花式下單.狀態備註TextBoxList(i).Text = "第 " & 花式下單.已跑次數NumUpDownList(i).Value.ToString & " 次下單"

                            Else
                                ' Drops milliseconds from the send time so the countdown steps in
                                ' whole seconds. For example, with an interval of 10, a send at
                                ' 09:00:00.700 and now at 09:00:04.200: the base becomes 09:00:00,
                                ' the difference is 4.2s, the floor is 4, and 6 is shown.
                                Dim 轉換後次時間 As DateTime = New DateTime(花式下單.委託時間(i).Year, 花式下單.委託時間(i).Month, 花式下單.委託時間(i).Day, 花式下單.委託時間(i).Hour, 花式下單.委託時間(i).Minute, 花式下單.委託時間(i).Second)
                                Dim diff As TimeSpan = DateTime.Now - 轉換後次時間
                                花式下單.倒數計時NumUpDownList(i).Value = 花式下單.間隔秒(i) - CInt(Math.Floor(diff.TotalSeconds))

                            End If


                        Else '單跑完的表單歸零
                            花式下單.狀態備註TextBoxList(i).Text = ""
                            花式下單.狀態ButtonList(i).Text = "閒置中"
                            花式下單.狀態ButtonList(i).ForeColor = System.Drawing.SystemColors.ControlText
                            花式下單.已跑次數NumUpDownList(i).Value = 0
                            花式下單.倒數計時NumUpDownList(i).Value = 0

                        End If

                    Else

                        花式下單.狀態備註TextBoxList(i).Text = "保證金不夠"

                    End If

                End If

            Next

        End If

        ' 花式下單有執行 is set only when some row was running. Once every row reads "閒置中", the master
        ' switch is cleared and the settings are saved, so the next tick skips placement.
        If 花式下單有執行 Then
            Dim 全部跑完了 As Boolean = True
            For i As Integer = 0 To 19
                If 花式下單.狀態ButtonList(i).Text <> "閒置中" Then
                    全部跑完了 = False
                    Exit For
                End If

            Next
            If 全部跑完了 Then
                花式下單有執行 = False
                writeLog("花式下單 全部執行完畢，關閉總開關", False)
                花式下單總開關CheckBox.Checked = False

                花式下單參數Save("", False)
                TabControl2.Invalidate()
            End If

        End If

    End Sub
    ''' <summary>
    ''' Restores the saved visible-row count before building the control lists. Setting the value
    ''' fires its ValueChanged handler, which updates the layout.
    ''' </summary>
    Sub 花式下單畫面預設()
        Dim configsPath As String = mydocpath & "\conf\FlowerOrderShowRowsCount.txt"

        If File.Exists(configsPath) Then
            花式下單顯示列數NumericUpDown.Value = Val(File.ReadAllText(configsPath))
        End If
        花式下單初始委派()


    End Sub
    ''' <summary>
    ''' Shows rows 1..顯示行數 and hides the rest by looking up each row's controls by name.
    ''' </summary>
    Public Sub 更新花式下單行數(顯示行數 As Integer)

        ' 根據 顯示行數 控制每一行的顯示狀態
        For i As Integer = 1 To 20
            Dim visible As Boolean = (i <= 顯示行數)


            ' 控制每一行的相關控件
            控制可見Panel2("花式下單狀態" & i & "Button", visible)
            控制可見Panel2("花式下單買賣權" & i & "ComboBox", visible)
            控制可見Panel2("花式下單履約價" & i & "ComboBox", visible)
            控制可見Panel2("花式下單買賣" & i & "ComboBox", visible)
            控制可見Panel2("花式下單價位" & i & "ComboBox", visible)
            控制可見Panel2("花式下單口數" & i & "NumericUpDown", visible)
            控制可見Panel2("花式下單間隔秒" & i & "NumericUpDown", visible)
            控制可見Panel2("花式下單次數" & i & "NumericUpDown", visible)
            控制可見Panel2("花式下單保證金" & i & "NumericUpDown", visible)
            控制可見Panel2("花式下單倒數計時" & i & "NumericUpDown", visible)
            控制可見Panel2("花式下單已跑次數" & i & "NumericUpDown", visible)
            控制可見Panel2("花式下單狀態備註" & i & "TextBox", visible)

            ' The scroll height is rows × 31 + 20 + 91. For example, 5 rows give 155 + 111 = 266.
            ' The same value is reassigned on each loop pass.
            Dim 頂部固定高度 As Integer = 91
            Dim 檔位列高 As Integer = 31   ' 每行的檔位行高
            Dim 檔位行固定距離 As Integer = 20
            Dim panel2Height As Integer = 顯示行數 * 檔位列高 + 檔位行固定距離 + 頂部固定高度
            Panel2.AutoScrollMinSize = New Size(Panel2.AutoScrollMinSize.Width, panel2Height)

        Next

    End Sub
    ''' <summary>
    ''' Searches Panel2 and all nested containers for the named control. A name that is not found is
    ''' ignored.
    ''' </summary>
    Private Sub 控制可見Panel2(控制項名稱 As String, 是否顯示 As Boolean)

        Dim control As Control = Panel2.Controls.Find(控制項名稱, True).FirstOrDefault()
        If control IsNot Nothing Then
            control.Visible = 是否顯示
        End If

    End Sub

    ''' <summary>
    ''' Applies the new row count immediately. The file is written only after LoadFinish, so the
    ''' value restored during startup is not written straight back.
    ''' </summary>
    Private Sub 花式下單顯示列數NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 花式下單顯示列數NumericUpDown.ValueChanged

        更新花式下單行數(Convert.ToInt32(花式下單顯示列數NumericUpDown.Value))

        If LoadFinish Then
            File.WriteAllText(mydocpath & "\conf\FlowerOrderShowRowsCount.txt", 花式下單顯示列數NumericUpDown.Value.ToString)
        End If

    End Sub
    Private Sub 花式下單2總開關CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 花式下單2總開關CheckBox.CheckedChanged

    End Sub
    ''' <summary>
    ''' One handler serves all 20 status buttons of 花式下單2 and toggles a row between "閒置中" and "執行中".
    ''' </summary>
    Private Sub 花式下單2狀態1Button_Click(sender As Object, e As EventArgs) Handles 花式下單2狀態1Button.Click, 花式下單2狀態2Button.Click, 花式下單2狀態3Button.Click, 花式下單2狀態4Button.Click, 花式下單2狀態5Button.Click, 花式下單2狀態6Button.Click, 花式下單2狀態7Button.Click, 花式下單2狀態8Button.Click, 花式下單2狀態9Button.Click, 花式下單2狀態10Button.Click,
        花式下單2狀態11Button.Click, 花式下單2狀態12Button.Click, 花式下單2狀態13Button.Click, 花式下單2狀態14Button.Click, 花式下單2狀態15Button.Click, 花式下單2狀態16Button.Click, 花式下單2狀態17Button.Click, 花式下單2狀態18Button.Click, 花式下單2狀態19Button.Click, 花式下單2狀態20Button.Click
        Dim btn As Button = CType(sender, Button)
        If Mid(btn.Name, 1, 7) = "花式下單2狀態" Then
            ' The prefix takes 7 characters, so the row number starts at character 8. If character
            ' 9 is "B", the number is one digit, otherwise two. For example, "花式下單2狀態12Button"
            ' gives "12", which becomes index 11.
            Dim n As Integer = CInt(Val(Mid(btn.Name, 8, IIf(Mid(btn.Name, 9, 1) = "B", 1, 2))) - 1)
            ' Starting a row resets its send time so it is due immediately. Stopping a row also
            ' clears its run count, countdown and note.
            If btn.Text = "閒置中" Then
                btn.Text = "執行中"
                btn.ForeColor = Color.Red
                花式下單2.委託時間(n) = CDate("1911/01/01 08:45:00")
            ElseIf btn.Text = "執行中" Then
                btn.Text = "閒置中"
                btn.ForeColor = SystemColors.ControlText
                花式下單2.委託時間(n) = CDate("1911/01/01 08:45:00")
                花式下單2.已跑次數NumUpDownList(n).Value = 0
                花式下單2.倒數計時NumUpDownList(n).Value = 0
                花式下單2.狀態備註TextBoxList(n).Text = ""
            End If
            ' Logs the button pressed, its new state and the row's current 花式下單2 settings.
            Dim msg As String = "花式下單2按下按鈕:" & n & " " & btn.Name & " " & btn.Text & " "
            msg &= "買賣權=" & 花式下單2.買賣權(n) & " "
            msg &= "檔位=" & 花式下單2.檔位(n) & " "
            msg &= "買賣=" & 花式下單2.買賣(n) & " "
            msg &= "價位=" & 花式下單2.價位(n) & " "
            msg &= "口數=" & 花式下單2.口數(n) & " "
            msg &= "間隔秒=" & 花式下單2.間隔秒(n) & " "
            msg &= "下單次數=" & 花式下單2.下單次數(n) & " "
            msg &= "保證金=" & 花式下單2.保證金(n) & " "
            writeLog(msg, False)
        End If
    End Sub
    Sub 花式下單2sub()
    End Sub
#End Region

End Class
