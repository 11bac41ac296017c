' Holds the settings and handlers for the 穩步清倉 strategy tab of the form. Private fields keep a
' stored copy of most settings, and 穩步清倉ApplyColorChange compares each copy with its control,
' turning the apply button red while any differ. A timer scans the order status grid during the
' day or night session and deletes the first 穩步清倉 order marked for deletion once its wait has
' passed. 穩步清倉畫面預設 fills default control values and then calls 穩步清倉初始委派, and the immediate-start
' checkbox saves its state to a text file.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stored copies of the tab's settings. 穩步清倉立即啟動 is set by handle穩步清倉立即啟動, and the rest are
    ''' checked against their controls in 穩步清倉ApplyColorChange.
    ''' </summary>
    Private 穩步清倉立即啟動 As Boolean
    Private 穩步清倉重啟總開關狀態 As String
    Private 穩步清倉價位 As String
    Private 穩步清倉口數 As Integer
    Private 穩步清倉秒數 As Integer
    Private 穩步清倉不處理 As Boolean
    Private 穩步清倉不處理點 As Double
    Private 穩步清倉點數均低 As Boolean
    Private 穩步清倉點數均低點 As Double
    Private 穩步清倉定時啟動1 As Boolean
    Private 穩步清倉定時啟動2 As Boolean
    Private 穩步清倉定時啟動3 As Boolean
    Private 穩步清倉預約時間3 As DateTime
    Private 穩步清倉獲利率停止 As Boolean
    Private 穩步清倉獲利率高於 As Double
    Private 穩步清倉獲利率低於 As Double
    Private 穩步清倉獲利率持續秒 As Integer
    Private 穩步清倉完畢啟動 As Boolean
    Private 穩步清倉完畢啟動CP比值平衡法 As Boolean
    Private 穩步清倉完畢啟動Call總點數管控 As Boolean
    Private 穩步清倉完畢啟動Put總點數管控 As Boolean
    Private 穩步清倉完畢啟動保證金回收1 As Boolean
    Private 穩步清倉完畢啟動保證金回收2 As Boolean
    Private 穩步清倉完畢啟動雙賣建倉 As Boolean
    Private 穩步清倉完畢啟動指定清倉1 As Boolean
    Private 穩步清倉完畢啟動指定清倉2 As Boolean
    Private 穩步清倉完畢啟動指定清倉3 As Boolean
    Private 穩步清倉完畢啟動閃電清倉 As Boolean
    Private 穩步清倉完畢啟動雙買建倉 As Boolean
    Private 穩步清倉時間價值大於 As Boolean
    Private 穩步清倉時間價值小於 As Boolean
    Private 穩步清倉時間價值大於值 As Decimal
    Private 穩步清倉時間價值小於值 As Decimal
    Private 穩步清倉時間價值大於持續秒 As Integer
    Private 穩步清倉時間價值小於持續秒 As Integer

    ''' <summary>
    ''' These controls are declared WithEvents, so handlers can bind to them with Handles clauses.
    ''' </summary>
    Friend WithEvents 穩步清倉時間價值小於秒NumericUpDown As NumericUpDown
    Friend WithEvents 穩步清倉時間價值大於秒NumericUpDown As NumericUpDown
    Friend WithEvents 穩步清倉時間價值小於值NumericUpDown As NumericUpDown
    Friend WithEvents 穩步清倉時間價值大於值NumericUpDown As NumericUpDown
    Friend WithEvents 穩步清倉時間價值小於CheckBox As CheckBox
    Friend WithEvents 穩步清倉時間價值大於CheckBox As CheckBox

    Public Sub 穩步清倉ApplyColorChange(sender As Object, e As EventArgs)
        ' vbo becomes True once any stored value differs from its control. Later checks still run,
        ' but the result only depends on whether at least one mismatch was found.
        Dim vbo As Boolean = False
        If 穩步清倉總開關 <> 穩步清倉總開關CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉重啟總開關狀態 <> 穩步清倉重啟總開關狀態ComboBox.Text Then
            vbo = True
        End If

        If 穩步清倉價位 <> 穩步清倉價位ComboBox.Text Then
            vbo = True
        End If

        ' The Integer field is widened to compare with the Decimal NumericUpDown.Value, so a
        ' control value of 3.5 against a stored 3 counts as a change.
        If 穩步清倉口數 <> 穩步清倉口數NumericUpDown.Value Then
            vbo = True
        End If

        If 穩步清倉秒數 <> 穩步清倉秒數NumericUpDown.Value Then
            vbo = True
        End If

        If 穩步清倉不處理 <> 穩步清倉不處理CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉不處理點 <> 穩步清倉不處理點NumericUpDown.Value Then
            vbo = True
        End If

        If 穩步清倉點數均低 <> 穩步清倉點數均低CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉點數均低點 <> 穩步清倉點數均低點NumericUpDown.Value Then
            vbo = True
        End If

        If 穩步清倉定時啟動1 <> 穩步清倉定時啟動1CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉定時啟動2 <> 穩步清倉定時啟動2CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉定時啟動3 <> 穩步清倉定時啟動3CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉預約時間1 <> 穩步清倉預約時間1DateTimePicker.Value Then
            vbo = True
        End If

        If 穩步清倉預約時間2 <> 穩步清倉預約時間2DateTimePicker.Value Then
            vbo = True
        End If

        If 穩步清倉預約時間3 <> 穩步清倉預約時間3DateTimePicker.Value Then
            vbo = True
        End If

        If 穩步清倉獲利率停止 <> 穩步清倉獲利率停止CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉獲利率高於 <> 穩步清倉獲利率高於NumericUpDown.Value Then
            vbo = True
        End If

        If 穩步清倉獲利率低於 <> 穩步清倉獲利率低於NumericUpDown.Value Then
            vbo = True
        End If

        If 穩步清倉獲利率持續秒 <> 穩步清倉獲利率持續秒NumericUpDown.Value Then
            vbo = True
        End If

        If 穩步清倉完畢啟動 <> 穩步清倉完畢啟動CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉完畢啟動CP比值平衡法 <> 穩步清倉完畢啟動CP比值平衡法CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉完畢啟動Call總點數管控 <> 穩步清倉完畢啟動Call總點數管控CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉完畢啟動Put總點數管控 <> 穩步清倉完畢啟動Put總點數管控CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉完畢啟動保證金回收1 <> 穩步清倉完畢啟動保證金回收1CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉完畢啟動保證金回收2 <> 穩步清倉完畢啟動保證金回收2CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉完畢啟動雙賣建倉 <> 穩步清倉完畢啟動雙賣建倉CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉完畢啟動指定清倉1 <> 穩步清倉完畢啟動指定清倉1CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉完畢啟動指定清倉2 <> 穩步清倉完畢啟動指定清倉2CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉完畢啟動指定清倉3 <> 穩步清倉完畢啟動指定清倉3CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉完畢啟動閃電清倉 <> 穩步清倉完畢啟動閃電清倉CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉完畢啟動雙買建倉 <> 穩步清倉完畢啟動雙買建倉CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉時間價值大於值 <> 穩步清倉時間價值大於值NumericUpDown.Value Then
            vbo = True
        End If

        If 穩步清倉時間價值小於值 <> 穩步清倉時間價值小於值NumericUpDown.Value Then
            vbo = True
        End If

        ' The control value is converted with CInt before comparing, so a value of 2.4 becomes 2
        ' and matches a stored 2 without being flagged.
        If 穩步清倉時間價值大於持續秒 <> CInt(穩步清倉時間價值大於秒NumericUpDown.Value) Then
            vbo = True
        End If

        If 穩步清倉時間價值小於持續秒 <> CInt(穩步清倉時間價值小於秒NumericUpDown.Value) Then
            vbo = True
        End If

        If 穩步清倉時間價值大於 <> 穩步清倉時間價值大於CheckBox.Checked Then
            vbo = True
        End If

        If 穩步清倉時間價值小於 <> 穩步清倉時間價值小於CheckBox.Checked Then
            vbo = True
        End If

        ' New Color is Color.Empty, so the button returns to its default text color when nothing
        ' differs.
        If vbo Then
            穩步清倉ApplyButton.ForeColor = Color.Red
        Else
            穩步清倉ApplyButton.ForeColor = New Color
        End If
    End Sub

    Private Sub 穩步清倉Timer_Tick(sender As Object, e As EventArgs) Handles 穩步清倉Timer.Tick
        ' Nothing happens while the grid has no rows.
        If OrderStatusDataGridView.RowCount > 0 Then
            '日盤為08:45~13:45
            '夜盤為15:00~隔天5:00

            Dim 匯出1 As Boolean
            Dim 匯出2 As Boolean

            ' The clock time is classified first. 08:45 to 13:45 inclusive is the day session.
            ' 15:00 onward, or up to 05:00, is the night session across midnight. A time such as
            ' 14:30 sets neither flag, so no order is deleted.
            If (TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("08:45:00")) AndAlso (TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("13:45:00")) Then
                匯出1 = True
                匯出2 = False
            ElseIf (TimeValue(Now.ToString("HH:mm:ss")) >= TimeValue("15:00:00")) OrElse (TimeValue(Now.ToString("HH:mm:ss")) <= TimeValue("05:00:00")) Then
                匯出1 = False
                匯出2 = True
            Else
                匯出1 = False
                匯出2 = False
            End If

            ' Rows are scanned from the top. The first due row is deleted and the sub returns, so
            ' at most one delete is issued per tick.
            For i As Integer = 0 To (OrderStatusDataGridView.RowCount - 1)
                Dim myname As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("下單者O"))
                Dim myOrdNo As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託書號O"))
                Dim myISDEL As String = SafeCellString(OrderStatusDataGridView.Rows(i).Cells("刪O"))
                Dim mytime As DateTime = ParseLogTime(SafeCellString(OrderStatusDataGridView.Rows(i).Cells("委託時間O")))

                If myISDEL = "刪" Then
                    If myname = "穩步清倉" Then
                        If 匯出1 Then
                            ' A row is due when the current time reaches either the strategy's
                            ' 委託時間 or the row's own order time, plus 穩步清倉秒數 minus 2 seconds. For
                            ' example, with 穩步清倉秒數 = 10 and a row time of 09:00:00, the delete
                            ' fires from 09:00:08.
                            If Now >= 穩步清倉.委託時間.AddSeconds(穩步清倉秒數 - 2) OrElse Now >= mytime.AddSeconds(穩步清倉秒數 - 2) Then
                                Call Delete(myOrdNo, myname)
                                Exit Sub
                            End If
                        ElseIf 匯出2 Then
                            ' The night branch uses the same test as the day branch. The session
                            ' flags only decide whether the test runs at all.
                            If Now >= 穩步清倉.委託時間.AddSeconds(穩步清倉秒數 - 2) OrElse Now >= mytime.AddSeconds(穩步清倉秒數 - 2) Then
                                Call Delete(myOrdNo, myname)
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Sets the default control values first, then calls 穩步清倉初始委派 after they are in place.
    ''' </summary>
    Public Sub 穩步清倉畫面預設()
        穩步清倉重啟總開關狀態ComboBox.SelectedIndex = 2
        穩步清倉價位ComboBox.SelectedIndex = 2
        穩步清倉預約時間1DateTimePicker.Value = Now.ToString("yyyy/MM/dd") + " 13:30:00"
        穩步清倉預約時間2DateTimePicker.Value = Now.ToString("yyyy/MM/dd") + " 02:30:00"
        穩步清倉預約時間3DateTimePicker.Value = Now.ToString("yyyy/MM/dd") + " 04:17:43"
        Call 穩步清倉初始委派()
    End Sub

    Private Sub 穩步清倉立即啟動CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 穩步清倉立即啟動CheckBox.CheckedChanged
        Call handle穩步清倉立即啟動()
    End Sub

    Public Sub handle穩步清倉立即啟動()
        writeLog("穩步清倉立即啟動CheckBox=" & 穩步清倉立即啟動CheckBox.Checked & "  穩步清倉總開關=" & 穩步清倉總開關, False)
        ' 穩步清倉啟動後關閉其他策略 runs only when the box is checked and 穩步清倉總開關 is on. It runs before the
        ' field below takes the new state.
        If 穩步清倉立即啟動CheckBox.Checked AndAlso 穩步清倉總開關 Then
            Call 穩步清倉啟動後關閉其他策略()
        End If

        穩步清倉立即啟動 = 穩步清倉立即啟動CheckBox.Checked

        ' Writes the state as the text True or False to conf\SteadilyCloseStart.txt under
        ' mydocpath, overwriting the file on every change.
        IO.File.WriteAllText(mydocpath + "\conf\SteadilyCloseStart.txt", 穩步清倉立即啟動.ToString, System.Text.Encoding.UTF8)
    End Sub

    ''' <summary>
    ''' This handler is empty, so toggling this box runs nothing here.
    ''' </summary>
    Private Sub 指定清倉1總開關CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 指定清倉1總開關CheckBox.CheckedChanged

    End Sub

    Private Sub 指定清倉2總開關CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 指定清倉2總開關CheckBox.CheckedChanged

    End Sub

    Private Sub 指定清倉3總開關CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 指定清倉3總開關CheckBox.CheckedChanged

    End Sub
End Class
