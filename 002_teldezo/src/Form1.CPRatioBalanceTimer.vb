' Drives the CP ratio balancing strategy's settings panel and its timed cancellation of the
' strategy's own orders. Each setting is kept twice, as a form field holding the applied value and
' as a control holding the edited value; the compare routine turns the Apply button red whenever
' any pair differs. The timer walks the order status grid during the day and night sessions and
' cancels at most one stale strategy order per tick. Other routines set combo defaults, enable or
' disable inputs for the chosen mode, switch every other strategy off, and copy computed point
' ranges into both controls and fields before saving.
Imports System.Web
Imports HtmlAgilityPack
Imports System.Net.Mail
Imports Telegram.Bot
Imports QuoteCom
Imports TradeCom
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports Package
Imports Newtonsoft.Json.Linq
Imports Google.Apis.Sheets.v4
Imports Google.Apis.Sheets.v4.Data
Imports Google.Apis.Services
Imports Google.Apis.Util.Store
Imports Google.Apis.Auth.OAuth2
Imports System.Management
Imports Microsoft.VisualBasic.Logging
Imports System.Security.Permissions
Imports System.Net.Http


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Event handler shared by the panel's inputs. Each line compares an applied field with its
    ''' control, and the flag is only ever set, never cleared, so one mismatch is enough to mark the
    ''' panel as having unapplied edits. Example: a field lower bound of 1.2 with the control
    ''' showing 1.3 turns the Apply button red until both match again.
    ''' </summary>
    Public Sub CP比值平衡法ApplyColorChange(sender As Object, e As EventArgs)
        Dim color變色 As Boolean = False
        If CP比值平衡法總開關 <> CP比值平衡法總開關CheckBox.Checked Then color變色 = True
        If CP比值平衡法不介於1下限 <> CP比值平衡法不介於1下限NumericUpDown.Value Then color變色 = True
        If CP比值平衡法不介於1上限 <> CP比值平衡法不介於1上限NumericUpDown.Value Then color變色 = True
        If CP比值平衡法不介於1檔位a <> CP比值平衡法不介於1檔位aComboBox.Text Then color變色 = True
        If CP比值平衡法不介於1口數a <> CP比值平衡法不介於1口數aNumericUpDown.Value Then color變色 = True
        If CP比值平衡法不介於1檔位b <> CP比值平衡法不介於1檔位bComboBox.Text Then color變色 = True
        If CP比值平衡法不介於1價位a <> CP比值平衡法不介於1價位aComboBox.Text Then color變色 = True
        If CP比值平衡法不介於1價位b <> CP比值平衡法不介於1價位bComboBox.Text Then color變色 = True
        If CP比值平衡法不介於1口數b <> CP比值平衡法不介於1口數bNumericUpDown.Value Then color變色 = True
        If CP比值平衡法不介於1優先平價內 <> CP比值平衡法不介於1優先平價內CheckBox.Checked Then color變色 = True

        If CP比值平衡法不介於2下限 <> CP比值平衡法不介於2下限NumericUpDown.Value Then color變色 = True
        If CP比值平衡法不介於2上限 <> CP比值平衡法不介於2上限NumericUpDown.Value Then color變色 = True
        If CP比值平衡法不介於2檔位a <> CP比值平衡法不介於2檔位aComboBox.Text Then color變色 = True
        If CP比值平衡法不介於2口數a <> CP比值平衡法不介於2口數aNumericUpDown.Value Then color變色 = True
        If CP比值平衡法不介於2檔位b <> CP比值平衡法不介於2檔位bComboBox.Text Then color變色 = True
        If CP比值平衡法不介於2價位a <> CP比值平衡法不介於2價位aComboBox.Text Then color變色 = True
        If CP比值平衡法不介於2價位b <> CP比值平衡法不介於2價位bComboBox.Text Then color變色 = True
        If CP比值平衡法不介於2口數b <> CP比值平衡法不介於2口數bNumericUpDown.Value Then color變色 = True
        If CP比值平衡法不介於2優先平價內 <> CP比值平衡法不介於2優先平價內CheckBox.Checked Then color變色 = True

        If CP比值平衡法不介於3下限 <> CP比值平衡法不介於3下限NumericUpDown.Value Then color變色 = True
        If CP比值平衡法不介於3上限 <> CP比值平衡法不介於3上限NumericUpDown.Value Then color變色 = True
        If CP比值平衡法不介於3檔位a <> CP比值平衡法不介於3檔位aComboBox.Text Then color變色 = True
        If CP比值平衡法不介於3口數a <> CP比值平衡法不介於3口數aNumericUpDown.Value Then color變色 = True
        If CP比值平衡法不介於3檔位b <> CP比值平衡法不介於3檔位bComboBox.Text Then color變色 = True
        If CP比值平衡法不介於3價位a <> CP比值平衡法不介於3價位aComboBox.Text Then color變色 = True
        If CP比值平衡法不介於3價位b <> CP比值平衡法不介於3價位bComboBox.Text Then color變色 = True
        If CP比值平衡法不介於3口數b <> CP比值平衡法不介於3口數bNumericUpDown.Value Then color變色 = True
        If CP比值平衡法不介於3優先平價內 <> CP比值平衡法不介於3優先平價內CheckBox.Checked Then color變色 = True
        If CP比值平衡法日盤刪單秒數 <> CP比值平衡法日盤刪單秒數NumericUpDown.Value Then color變色 = True
        If CP比值平衡法日盤刪單 <> CP比值平衡法日盤刪單CheckBox.Checked Then color變色 = True
        If CP比值平衡法下單間距秒數 <> CP比值平衡法下單間距秒數NumericUpDown.Value Then color變色 = True

        If CP比值平衡法不下總量低於 <> CP比值平衡法不下總量低於NumericUpDown.Value Then color變色 = True

        If CP比值平衡法新賣點數小 <> CP比值平衡法新賣點數小NumericUpDown.Value Then color變色 = True
        If CP比值平衡法智能移檔 <> CP比值平衡法智能移檔RadioButton.Checked Then color變色 = True
        If CP比值平衡法智能下限 <> CP比值平衡法智能下限NumericUpDown.Value Then color變色 = True
        If CP比值平衡法智能上限 <> CP比值平衡法智能上限NumericUpDown.Value Then color變色 = True
        If CP比值平衡法智能口數 <> CP比值平衡法智能口數NumericUpDown.Value Then color變色 = True
        If CP比值平衡法保證金不足錢 <> CP比值平衡法保證金不足錢NumericUpDown.Value Then color變色 = True
        If CP比值平衡法三階段 <> CP比值平衡法三階段RadioButton.Checked Then color變色 = True
        If CP比值平衡法全階段 <> CP比值平衡法全階段RadioButton.Checked Then color變色 = True
        If CP比值平衡法AI智能 <> CP比值平衡法AI智能RadioButton.Checked Then color變色 = True
        If CP比值平衡法AI智能下限 <> CP比值平衡法AI智能下限NumericUpDown.Value Then color變色 = True
        If CP比值平衡法AI智能上限 <> CP比值平衡法AI智能上限NumericUpDown.Value Then color變色 = True
        If CP比值平衡法保證金不足錢RB <> CP比值平衡法保證金不足錢RadioButton.Checked Then color變色 = True
        If CP比值平衡法保證金不足趴RB <> CP比值平衡法保證金不足趴RadioButton.Checked Then color變色 = True
        If CP比值平衡法保證金不足趴 <> CP比值平衡法保證金不足趴NumericUpDown.Value Then color變色 = True
        If CP比值平衡法買賣權皆負保證金不足停止 <> CP比值平衡法買賣權皆負買進取代停止下單CheckBox.Checked Then color變色 = True
        If CP比值平衡法口數失衡 <> CP比值平衡法口數失衡CheckBox.Checked Then color變色 = True

        ' Color.Empty restores the button's default fore color instead of forcing black.
        If color變色 Then
            CP比值平衡法ApplyButton.ForeColor = Color.Red
        Else
            CP比值平衡法ApplyButton.ForeColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' Runs on each timer tick and does nothing when the order grid has no rows. The session is
    ''' chosen from the wall clock: 08:45:00 to 13:45:00 inclusive is day, and 15:00:00 onward or up
    ''' to 05:00:00 is night. The night test uses OrElse because that window crosses midnight.
    ''' Example: 02:30 is at or before 05:00, so it is night; 14:30 matches neither window, so no
    ''' order is cancelled.
    ''' </summary>
    Private Sub CP比值平衡法Timer_Tick(sender As Object, e As EventArgs) Handles CP比值平衡法Timer.Tick
        If OrderStatusDataGridView.RowCount <= 0 Then Exit Sub
        Dim 是日盤 As Boolean
        Dim 是夜盤 As Boolean
        If TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00") AndAlso TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00") Then
            是日盤 = True
            是夜盤 = False
        ElseIf TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00") OrElse TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00") Then
            是日盤 = False
            是夜盤 = True
        Else
            是日盤 = False
            是夜盤 = False
        End If

        ' Rows are scanned from the top, and the first row that qualifies is cancelled and ends
        ' the tick. Any other stale rows wait for later ticks.
        For i = 0 To OrderStatusDataGridView.RowCount - 1
            Dim 下單者 As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("下單者O"))
            Dim 委託書號 As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託書號O"))
            Dim 刪單 As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("刪O"))
            ' The row's own order time is parsed from the cell text and used as a second timeout
            ' source next to the strategy's remembered time for that entry.
            Dim 委託時間 As DateTime = ParseLogTime(SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託時間O")))
            ' Only rows whose cancel column shows "刪" can still be cancelled; the submitter text
            ' then chooses which entry's timestamp to check.
            If 刪單 = "刪" Then
                If 下單者 = "CP比值平衡法_不介於1" Then
                    If 是日盤 Then
                        If CP比值平衡法日盤刪單 = True Then
                            ' Cancels when either the entry's last order time or the row's own
                            ' time is at least the configured seconds old. Example: with 10
                            ' seconds and a row time of 09:00:00, the row is cancelled at 09:00:10
                            ' or later. Returning right after Delete caps cancellation at one
                            ' order per tick.
                            If Now >= CP比值平衡法.委託時間_不介於1.AddSeconds(CP比值平衡法日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(CP比值平衡法日盤刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If
                        End If
                    ElseIf 是夜盤 Then
                        ' The night branch reads the same on/off switch and seconds setting as the
                        ' day branch, so one setting controls both sessions.
                        If CP比值平衡法日盤刪單 = True Then
                            If Now >= CP比值平衡法.委託時間_不介於1.AddSeconds(CP比值平衡法日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(CP比值平衡法日盤刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If
                        End If
                    End If
                ElseIf 下單者 = "CP比值平衡法_不介於2" Then
                    If 是日盤 Then
                        If CP比值平衡法日盤刪單 = True Then
                            If Now >= CP比值平衡法.委託時間_不介於2.AddSeconds(CP比值平衡法日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(CP比值平衡法日盤刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If
                        End If
                    ElseIf 是夜盤 Then
                        If CP比值平衡法日盤刪單 = True Then
                            If Now >= CP比值平衡法.委託時間_不介於2.AddSeconds(CP比值平衡法日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(CP比值平衡法日盤刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If
                        End If
                    End If
                ElseIf 下單者 = "CP比值平衡法_不介於3" Then
                    If 是日盤 Then
                        If CP比值平衡法日盤刪單 = True Then
                            If Now >= CP比值平衡法.委託時間_不介於3.AddSeconds(CP比值平衡法日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(CP比值平衡法日盤刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If
                        End If
                    ElseIf 是夜盤 Then
                        If CP比值平衡法日盤刪單 = True Then
                            If Now >= CP比值平衡法.委託時間_不介於3.AddSeconds(CP比值平衡法日盤刪單秒數) OrElse Now >= 委託時間.AddSeconds(CP比值平衡法日盤刪單秒數) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If
                        End If
                    End If
                ElseIf 下單者 = "CP比值平衡法_口數失衡" Then
                    If 是日盤 Then
                        If CP比值平衡法日盤刪單 = True Then
                            ' The lot-imbalance entry uses a fixed 6 seconds instead of the
                            ' configured delay, but it still follows the same on/off switch.
                            If Now >= CP比值平衡法.委託時間_口數失衡.AddSeconds(6) OrElse Now >= 委託時間.AddSeconds(6) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If
                        End If
                    ElseIf 是夜盤 Then
                        If CP比值平衡法日盤刪單 = True Then
                            If Now >= CP比值平衡法.委託時間_口數失衡.AddSeconds(6) OrElse Now >= 委託時間.AddSeconds(6) Then
                                Delete(委託書號, 下單者)
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Selects fixed starting items in each tier's combos. Each index refers to a position in the
    ''' combo's item list, so that list must hold at least 15 items or setting SelectedIndex 14
    ''' throws ArgumentOutOfRangeException. Initialisation starts only after every combo has its
    ''' selection.
    ''' </summary>
    Public Sub CP比值平衡法畫面預設()
        CP比值平衡法不介於1檔位aComboBox.SelectedIndex = 6
        CP比值平衡法不介於1檔位bComboBox.SelectedIndex = 14
        CP比值平衡法不介於1價位aComboBox.SelectedIndex = 2
        CP比值平衡法不介於1價位bComboBox.SelectedIndex = 2

        CP比值平衡法不介於2檔位aComboBox.SelectedIndex = 5
        CP比值平衡法不介於2檔位bComboBox.SelectedIndex = 14
        CP比值平衡法不介於2價位aComboBox.SelectedIndex = 2
        CP比值平衡法不介於2價位bComboBox.SelectedIndex = 2

        CP比值平衡法不介於3檔位aComboBox.SelectedIndex = 4
        CP比值平衡法不介於3檔位bComboBox.SelectedIndex = 14
        CP比值平衡法不介於3價位aComboBox.SelectedIndex = 1
        CP比值平衡法不介於3價位bComboBox.SelectedIndex = 2
        CP比值平衡法初始委派()
    End Sub

    ''' <summary>
    ''' The smart-shift inputs and the new-sell points input are enabled in turns: checking this
    ''' radio enables the lower, upper, lots and minimum-volume inputs and disables the new-sell
    ''' points input, and unchecking reverses both.
    ''' </summary>
    Private Sub CP比值平衡法智能移檔RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles CP比值平衡法智能移檔RadioButton.CheckedChanged
        If CP比值平衡法智能移檔RadioButton.Checked = True Then
            CP比值平衡法智能下限NumericUpDown.Enabled = True
            CP比值平衡法智能上限NumericUpDown.Enabled = True
            CP比值平衡法智能口數NumericUpDown.Enabled = True
            CP比值平衡法不下總量低於NumericUpDown.Enabled = True
            CP比值平衡法新賣點數小NumericUpDown.Enabled = False
        Else
            CP比值平衡法智能下限NumericUpDown.Enabled = False
            CP比值平衡法智能上限NumericUpDown.Enabled = False
            CP比值平衡法智能口數NumericUpDown.Enabled = False
            CP比值平衡法不下總量低於NumericUpDown.Enabled = False
            CP比值平衡法新賣點數小NumericUpDown.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' With the AI mode checked, tier 2 and tier 3 inputs are locked and the smart-shift radio is
    ''' unchecked and disabled. In WinForms, clearing that radio's Checked fires its own handler,
    ''' which flips the smart-shift inputs off and the new-sell input on.
    ''' </summary>
    Private Sub CP比值平衡法AI智能RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles CP比值平衡法AI智能RadioButton.CheckedChanged
        If CP比值平衡法AI智能RadioButton.Checked = True Then
            CP比值平衡法不介於2下限NumericUpDown.Enabled = False
            CP比值平衡法不介於2上限NumericUpDown.Enabled = False
            CP比值平衡法不介於2檔位aComboBox.Enabled = False
            CP比值平衡法不介於2口數aNumericUpDown.Enabled = False
            CP比值平衡法不介於2檔位bComboBox.Enabled = False
            CP比值平衡法不介於2價位bComboBox.Enabled = False
            CP比值平衡法不介於2口數bNumericUpDown.Enabled = False
            CP比值平衡法不介於2優先平價內CheckBox.Enabled = False

            CP比值平衡法不介於3下限NumericUpDown.Enabled = False
            CP比值平衡法不介於3上限NumericUpDown.Enabled = False
            CP比值平衡法不介於3檔位aComboBox.Enabled = False
            CP比值平衡法不介於3口數aNumericUpDown.Enabled = False
            CP比值平衡法不介於3檔位bComboBox.Enabled = False
            CP比值平衡法不介於3價位bComboBox.Enabled = False
            CP比值平衡法不介於3口數bNumericUpDown.Enabled = False
            CP比值平衡法不介於3優先平價內CheckBox.Enabled = False

            CP比值平衡法智能移檔RadioButton.Checked = False
            CP比值平衡法智能移檔RadioButton.Enabled = False

            ' The AI range must lie inside tier 1's range. A violation is logged and shown, but
            ' nothing is changed or rolled back. Example: an AI lower bound of 5 against a tier 1
            ' lower bound of 8 shows the warning.
            If CP比值平衡法AI智能下限NumericUpDown.Value < CP比值平衡法不介於1下限NumericUpDown.Value Then
                writeLog("CP比值平衡法 錯誤設定:AI智能下限設定值 < 項目1的下限設定值 AI下限=" & CP比值平衡法AI智能下限NumericUpDown.Value & " 項目1下限=" & CP比值平衡法不介於1下限NumericUpDown.Value)
                MsgBox("錯誤設定:AI智能下限設定值 < 項目1的下限設定值")
            End If

            If CP比值平衡法AI智能上限NumericUpDown.Value > CP比值平衡法不介於1上限NumericUpDown.Value Then
                writeLog("CP比值平衡法 錯誤設定:AI智能上限設定值 > 項目1的上限設定值 AI上限=" & CP比值平衡法AI智能上限NumericUpDown.Value & " 項目1上限=" & CP比值平衡法不介於1上限NumericUpDown.Value)
                MsgBox("錯誤設定:AI智能上限設定值 > 項目1的上限設定值")
                Exit Sub
            End If
        Else
            ' Leaving AI mode unlocks tier 2 and tier 3 again and re-enables the smart-shift
            ' radio, but it does not re-check it.
            CP比值平衡法不介於2下限NumericUpDown.Enabled = True
            CP比值平衡法不介於2上限NumericUpDown.Enabled = True
            CP比值平衡法不介於2檔位aComboBox.Enabled = True
            CP比值平衡法不介於2口數aNumericUpDown.Enabled = True
            CP比值平衡法不介於2檔位bComboBox.Enabled = True
            CP比值平衡法不介於2價位bComboBox.Enabled = True
            CP比值平衡法不介於2口數bNumericUpDown.Enabled = True
            CP比值平衡法不介於2優先平價內CheckBox.Enabled = True

            CP比值平衡法不介於3下限NumericUpDown.Enabled = True
            CP比值平衡法不介於3上限NumericUpDown.Enabled = True
            CP比值平衡法不介於3檔位aComboBox.Enabled = True
            CP比值平衡法不介於3口數aNumericUpDown.Enabled = True
            CP比值平衡法不介於3檔位bComboBox.Enabled = True
            CP比值平衡法不介於3價位bComboBox.Enabled = True
            CP比值平衡法不介於3口數bNumericUpDown.Enabled = True
            CP比值平衡法不介於3優先平價內CheckBox.Enabled = True
            CP比值平衡法智能移檔RadioButton.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Takes effect at once and skips the Apply compare: the checkbox state is logged and copied
    ''' straight into the strategy object's flag.
    ''' </summary>
    Private Sub CP比值平衡法_投資上限不足CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles CP比值平衡法_投資上限不足CheckBox.CheckedChanged
        writeLog("CP比值平衡法.投資上限不足被退單 = CP比值平衡法_投資上限不足CheckBox.Checked =" & CP比值平衡法_投資上限不足CheckBox.Checked)
        CP比值平衡法.投資上限不足被退單 = CP比值平衡法_投資上限不足CheckBox.Checked
    End Sub
    ''' <summary>
    ''' Switches off every other strategy whose master switch field is True. For each one it
    ''' unchecks that strategy's checkbox, saves its parameters with an empty first argument, and
    ''' repaints TabControl2. Strategies that are already off are neither saved nor repainted.
    ''' </summary>
    Public Sub CP比值平衡法關閉其他策略()
        writeLog("執行CP比值平衡法關閉其他策略")

        If Call總點數管控總開關 = True Then
            writeLog("CP比值平衡法關閉其他策略=Call總點數管控")
            Call總點數管控總開關CheckBox.Checked = False
            Call總點數參數Save("")
            TabControl2.Invalidate()
        End If

        If Put總點數管控總開關 = True Then
            writeLog("CP比值平衡法關閉其他策略=Put總點數管控")
            Put總點數管控總開關CheckBox.Checked = False
            Put總點數參數Save("")
            TabControl2.Invalidate()
        End If

        If 保證金回收總開關 = True Then
            writeLog("CP比值平衡法關閉其他策略=保證金回收1")
            保證金回收總開關CheckBox.Checked = False
            保證金回收參數Save("")
            TabControl2.Invalidate()
        End If

        If 保證金回收2總開關 = True Then
            writeLog("CP比值平衡法關閉其他策略=保證金回收2")
            保證金回收2總開關CheckBox.Checked = False
            保證金回收2參數Save("")
            TabControl2.Invalidate()
        End If

        雙賣建倉立即啟動CheckBox.Checked = False
        ' The immediate-start checkbox just above is cleared whether or not this strategy's switch
        ' is on; the same holds for each immediate-start box that follows.
        If 雙賣建倉總開關 = True Then
            writeLog("CP比值平衡法關閉其他策略=雙賣建倉")
            雙賣建倉總開關CheckBox.Checked = False
            雙賣建倉參數Save("")
            TabControl2.Invalidate()
        End If

        穩步清倉立即啟動CheckBox.Checked = False
        If 穩步清倉總開關 = True Then
            writeLog("CP比值平衡法關閉其他策略=穩步清倉")
            穩步清倉總開關CheckBox.Checked = False
            穩步清倉參數Save("")
            TabControl2.Invalidate()
        End If

        指定清倉1立即啟動CheckBox.Checked = False
        ' Each designated-clearance slot saves through one routine that takes the slot number as
        ' its third argument, with the second left at its default.
        If 指定清倉1.總開關 = True Then
            writeLog("CP比值平衡法關閉其他策略=指定清倉1")
            指定清倉1總開關CheckBox.Checked = False
            指定清倉參數Save("", , 1)
            TabControl2.Invalidate()
        End If

        指定清倉2立即啟動CheckBox.Checked = False
        If 指定清倉2.總開關 = True Then
            writeLog("CP比值平衡法關閉其他策略=指定清倉2")
            指定清倉2總開關CheckBox.Checked = False
            指定清倉參數Save("", , 2)
            TabControl2.Invalidate()
        End If

        指定清倉3立即啟動CheckBox.Checked = False
        If 指定清倉3.總開關 = True Then
            writeLog("CP比值平衡法關閉其他策略=指定清倉3")
            指定清倉3總開關CheckBox.Checked = False
            指定清倉參數Save("", , 3)
            TabControl2.Invalidate()
        End If

        閃電清倉立即啟動CheckBox.Checked = False
        If 閃電清倉.總開關 = True Then
            writeLog("CP比值平衡法關閉其他策略=閃電清倉")
            閃電清倉總開關CheckBox.Checked = False
            閃電清倉參數Save("")
            TabControl2.Invalidate()
        End If

        If 加碼策略.總開關 = True Then
            writeLog("CP比值平衡法關閉其他策略=加碼策略")
            加碼策略總開關CheckBox.Checked = False
            加碼策略參數Save("")
            TabControl2.Invalidate()
        End If

        If 減碼策略.總開關 = True Then
            writeLog("CP比值平衡法關閉其他策略=減碼策略")
            減碼策略總開關CheckBox.Checked = False
            減碼策略參數Save("")
            TabControl2.Invalidate()
        End If

        If 加碼策略2.總開關 = True Then
            writeLog("CP比值平衡法關閉其他策略=加碼策略2")
            加碼策略2總開關CheckBox.Checked = False
            加碼策略2參數Save("")
            TabControl2.Invalidate()
        End If

        If 減碼策略2.總開關 = True Then
            writeLog("CP比值平衡法關閉其他策略=減碼策略2")
            減碼策略2總開關CheckBox.Checked = False
            減碼策略2參數Save("")
            TabControl2.Invalidate()
        End If
    End Sub

    ''' <summary>
    ''' Runs the precomputation first, then writes each result into both the control and its backing
    ''' field. Because both sides then match, these values cause no red Apply state in the CP
    ''' compare routine. Assigning a NumericUpDown value outside its Minimum to Maximum range throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub 點數試算sub()
        點數試算預先計算()
        ' Results map from outer to inner: CALL1 goes to greater-than-2, CALL2 to greater-than-1,
        ' CALL3 to less-than-1, and CALL4 to less-than-2. The Put results follow the same order
        ' below.
        Call總點數大於2點數NumericUpDown.Value = 點數試算.CALL1
        Call總點數大於2點數 = 點數試算.CALL1
        Call總點數大於1點數NumericUpDown.Value = 點數試算.CALL2
        Call總點數大於1點數 = 點數試算.CALL2
        Call總點數小於1點數NumericUpDown.Value = 點數試算.CALL3
        Call總點數小於1點數 = 點數試算.CALL3
        Call總點數小於2點數NumericUpDown.Value = 點數試算.CALL4
        Call總點數小於2點數 = 點數試算.CALL4

        Put總點數大於2點數NumericUpDown.Value = 點數試算.PUT1
        Put總點數大於2點數 = 點數試算.PUT1
        Put總點數大於1點數NumericUpDown.Value = 點數試算.PUT2
        Put總點數大於1點數 = 點數試算.PUT2
        Put總點數小於1點數NumericUpDown.Value = 點數試算.PUT3
        Put總點數小於1點數 = 點數試算.PUT3
        Put總點數小於2點數NumericUpDown.Value = 點數試算.PUT4
        Put總點數小於2點數 = 點數試算.PUT4

        ' Computed pairs 1 to 3 become the three tier ranges, and pair 4 becomes the AI range.
        CP比值平衡法不介於1下限NumericUpDown.Value = 點數試算.下限1
        CP比值平衡法不介於1下限 = 點數試算.下限1
        CP比值平衡法不介於1上限NumericUpDown.Value = 點數試算.上限1
        CP比值平衡法不介於1上限 = 點數試算.上限1
        CP比值平衡法不介於2下限NumericUpDown.Value = 點數試算.下限2
        CP比值平衡法不介於2下限 = 點數試算.下限2
        CP比值平衡法不介於2上限NumericUpDown.Value = 點數試算.上限2
        CP比值平衡法不介於2上限 = 點數試算.上限2
        CP比值平衡法不介於3下限NumericUpDown.Value = 點數試算.下限3
        CP比值平衡法不介於3下限 = 點數試算.下限3
        CP比值平衡法不介於3上限NumericUpDown.Value = 點數試算.上限3
        CP比值平衡法不介於3上限 = 點數試算.上限3
        CP比值平衡法AI智能下限NumericUpDown.Value = 點數試算.下限4
        CP比值平衡法AI智能下限 = 點數試算.下限4
        CP比值平衡法AI智能上限NumericUpDown.Value = 點數試算.上限4
        CP比值平衡法AI智能上限 = 點數試算.上限4

        ' Saving comes only after every control and field holds its new value, and the
        ' calculator's own Apply color check runs last.
        Call總點數參數Save("",)
        Put總點數參數Save("",)
        CP比值平衡法參數Save("",)
        點數試算ApplyColorChange(Nothing, System.EventArgs.Empty)
    End Sub

End Class
