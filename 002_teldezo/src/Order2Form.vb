''' <summary>
''' Builds a two-leg option combo order and keeps each leg's contract code in step with its strike
''' and call/put fields. When the strike or call/put text changes, the code is rebuilt from the base
''' and month parts of TXOLabel. Load builds both codes once from the current values. The button
''' joins both legs into one comma-delimited string, passes it through Module1.BSOP_COMBO, splits
''' the result on commas, and hands the first seven fields to Form1.Order.
''' </summary>
Public Class Order2Form
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A comma inside a strike or price would shift every later field of the comma-joined
        ' string, so such input stops the order here.
        If InStr(Strike1TextBox.Text & Price1TextBox.Text & Strike2TextBox.Text & Price2TextBox.Text, ",") > 0 Then
            MsgBox("履約價及價格不可包含逗號")
            Exit Sub
        End If
        ' Each leg adds side, quantity, call/put, strike, price, the literal "I" and its code, and
        ' ends with a comma. The result needs at least seven comma-separated fields, or cmd(6)
        ' throws.
        Dim cmd() As String = Split(Module1.BSOP_COMBO(
                      "" & BS1TextBox.Text & "," &
                      Qty1NumericUpDown.Value & "," &
                      CP1TextBox.Text & "," &
                      Strike1TextBox.Text & "," & Price1TextBox.Text & ",I," & code1TextBox.Text & "," &
                      BS2TextBox.Text & "," &
                      Qty2NumericUpDown.Value & "," &
                      CP2TextBox.Text & "," &
                      Strike2TextBox.Text & "," &
                      Price2TextBox.Text & ",I," & code2TextBox.Text & ","), ",")
        ' The first argument is True when the simulated-order box is unchecked.
        Form1.Order(Not Form1.SimOrderCheckBox.Checked, cmd(0), cmd(1), cmd(2), cmd(3), cmd(4), cmd(5), cmd(6), "手動下單(複式)")
    End Sub

    Private Sub CP1TextBox_TextChanged(sender As Object, e As EventArgs) Handles CP1TextBox.TextChanged
        If TXOLabel.Text <> "" Then
            Dim s() As String = Split(TXOLabel.Text, "-")
            ' The label must hold "base-month"; without a "-", s(1) throws. IIf calls both
            ' converters, and any CP other than "C" (ignoring case and spaces) takes the put letter.
            code1TextBox.Text = s(0) & Strike1TextBox.Text & IIf(CP1TextBox.Text.Trim().ToUpper() = "C", C月份數轉英(s(1)), P月份數轉英(s(1)))
        End If
    End Sub

    Private Sub Strike1TextBox_TextChanged(sender As Object, e As EventArgs) Handles Strike1TextBox.TextChanged
        If TXOLabel.Text <> "" Then
            Dim s() As String = Split(TXOLabel.Text, "-")
            ' Example: with the label "TXO-5" and the strike "17000", the code is "TXO17000"
            ' followed by whatever C月份數轉英("5") or P月份數轉英("5") returns.
            code1TextBox.Text = s(0) & Strike1TextBox.Text & IIf(CP1TextBox.Text.Trim().ToUpper() = "C", C月份數轉英(s(1)), P月份數轉英(s(1)))
        End If
    End Sub

    Private Sub CP2TextBox_TextChanged(sender As Object, e As EventArgs) Handles CP2TextBox.TextChanged
        If TXOLabel.Text <> "" Then
            Dim s() As String = Split(TXOLabel.Text, "-")
            code2TextBox.Text = s(0) & Strike2TextBox.Text & IIf(CP2TextBox.Text.Trim().ToUpper() = "C", C月份數轉英(s(1)), P月份數轉英(s(1)))
        End If
    End Sub

    Private Sub Strike2TextBox_TextChanged(sender As Object, e As EventArgs) Handles Strike2TextBox.TextChanged
        If TXOLabel.Text <> "" Then
            Dim s() As String = Split(TXOLabel.Text, "-")
            code2TextBox.Text = s(0) & Strike2TextBox.Text & IIf(CP2TextBox.Text.Trim().ToUpper() = "C", C月份數轉英(s(1)), P月份數轉英(s(1)))
        End If
    End Sub

    Private Sub Order2Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If TXOLabel.Text <> "" Then
            Dim s() As String = Split(TXOLabel.Text, "-")
            ' Fills both codes from the fields as they are at load, so the legs have codes before
            ' any edit.
            code1TextBox.Text = s(0) & Strike1TextBox.Text & IIf(CP1TextBox.Text.Trim().ToUpper() = "C", C月份數轉英(s(1)), P月份數轉英(s(1)))
            If TXOLabel.Text <> "" Then
                s = Split(TXOLabel.Text, "-")
                code2TextBox.Text = s(0) & Strike2TextBox.Text & IIf(CP2TextBox.Text.Trim().ToUpper() = "C", C月份數轉英(s(1)), P月份數轉英(s(1)))
            End If
        End If
    End Sub
End Class
