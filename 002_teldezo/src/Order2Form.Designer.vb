<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Order2Form
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BS1TextBox = New System.Windows.Forms.TextBox()
        Me.BS2TextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Qty1NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Qty2NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CP2TextBox = New System.Windows.Forms.TextBox()
        Me.CP1TextBox = New System.Windows.Forms.TextBox()
        Me.Strike2TextBox = New System.Windows.Forms.TextBox()
        Me.Strike1TextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.code2TextBox = New System.Windows.Forms.TextBox()
        Me.code1TextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Price2TextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Price1TextBox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TXOLabel = New System.Windows.Forms.Label()
        CType(Me.Qty1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qty2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(53, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "腳1買賣"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(53, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "腳2買賣"
        '
        'BS1TextBox
        '
        Me.BS1TextBox.Location = New System.Drawing.Point(106, 47)
        Me.BS1TextBox.Name = "BS1TextBox"
        Me.BS1TextBox.Size = New System.Drawing.Size(38, 22)
        Me.BS1TextBox.TabIndex = 2
        Me.BS1TextBox.Text = "B"
        '
        'BS2TextBox
        '
        Me.BS2TextBox.Location = New System.Drawing.Point(106, 82)
        Me.BS2TextBox.Name = "BS2TextBox"
        Me.BS2TextBox.Size = New System.Drawing.Size(38, 22)
        Me.BS2TextBox.TabIndex = 3
        Me.BS2TextBox.Text = "S"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(168, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "口數"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(168, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "口數"
        '
        'Qty1NumericUpDown
        '
        Me.Qty1NumericUpDown.Location = New System.Drawing.Point(203, 47)
        Me.Qty1NumericUpDown.Name = "Qty1NumericUpDown"
        Me.Qty1NumericUpDown.Size = New System.Drawing.Size(48, 22)
        Me.Qty1NumericUpDown.TabIndex = 6
        Me.Qty1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Qty1NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Qty2NumericUpDown
        '
        Me.Qty2NumericUpDown.Location = New System.Drawing.Point(203, 83)
        Me.Qty2NumericUpDown.Name = "Qty2NumericUpDown"
        Me.Qty2NumericUpDown.Size = New System.Drawing.Size(48, 22)
        Me.Qty2NumericUpDown.TabIndex = 7
        Me.Qty2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Qty2NumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(274, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 12)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "CP"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(274, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 12)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "CP"
        '
        'CP2TextBox
        '
        Me.CP2TextBox.Location = New System.Drawing.Point(299, 82)
        Me.CP2TextBox.Name = "CP2TextBox"
        Me.CP2TextBox.Size = New System.Drawing.Size(38, 22)
        Me.CP2TextBox.TabIndex = 11
        Me.CP2TextBox.Text = "C"
        '
        'CP1TextBox
        '
        Me.CP1TextBox.Location = New System.Drawing.Point(299, 47)
        Me.CP1TextBox.Name = "CP1TextBox"
        Me.CP1TextBox.Size = New System.Drawing.Size(38, 22)
        Me.CP1TextBox.TabIndex = 10
        Me.CP1TextBox.Text = "C"
        '
        'Strike2TextBox
        '
        Me.Strike2TextBox.Location = New System.Drawing.Point(410, 82)
        Me.Strike2TextBox.Name = "Strike2TextBox"
        Me.Strike2TextBox.Size = New System.Drawing.Size(53, 22)
        Me.Strike2TextBox.TabIndex = 15
        Me.Strike2TextBox.Text = "23100"
        '
        'Strike1TextBox
        '
        Me.Strike1TextBox.Location = New System.Drawing.Point(410, 47)
        Me.Strike1TextBox.Name = "Strike1TextBox"
        Me.Strike1TextBox.Size = New System.Drawing.Size(53, 22)
        Me.Strike1TextBox.TabIndex = 14
        Me.Strike1TextBox.Text = "23000"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(360, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 12)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "履約價"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(360, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 12)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "履約價"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(489, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 12)
        Me.Label9.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(489, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(0, 12)
        Me.Label10.TabIndex = 16
        '
        'code2TextBox
        '
        Me.code2TextBox.Location = New System.Drawing.Point(524, 82)
        Me.code2TextBox.Name = "code2TextBox"
        Me.code2TextBox.Size = New System.Drawing.Size(77, 22)
        Me.code2TextBox.TabIndex = 21
        Me.code2TextBox.Text = "TXO23100J4"
        '
        'code1TextBox
        '
        Me.code1TextBox.Location = New System.Drawing.Point(524, 47)
        Me.code1TextBox.Name = "code1TextBox"
        Me.code1TextBox.Size = New System.Drawing.Size(77, 22)
        Me.code1TextBox.TabIndex = 20
        Me.code1TextBox.Text = "TXO23000J4"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(489, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 12)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "代碼"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(489, 50)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 12)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "代碼"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(641, 88)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 12)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "價格"
        '
        'Price2TextBox
        '
        Me.Price2TextBox.Location = New System.Drawing.Point(676, 82)
        Me.Price2TextBox.Name = "Price2TextBox"
        Me.Price2TextBox.Size = New System.Drawing.Size(64, 22)
        Me.Price2TextBox.TabIndex = 23
        Me.Price2TextBox.Text = "10"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(685, 148)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "送出"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Price1TextBox
        '
        Me.Price1TextBox.Location = New System.Drawing.Point(676, 44)
        Me.Price1TextBox.Name = "Price1TextBox"
        Me.Price1TextBox.Size = New System.Drawing.Size(64, 22)
        Me.Price1TextBox.TabIndex = 26
        Me.Price1TextBox.Text = "10"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(641, 50)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "價格"
        '
        'TXOLabel
        '
        Me.TXOLabel.AutoSize = True
        Me.TXOLabel.Location = New System.Drawing.Point(57, 159)
        Me.TXOLabel.Name = "TXOLabel"
        Me.TXOLabel.Size = New System.Drawing.Size(54, 12)
        Me.TXOLabel.TabIndex = 27
        Me.TXOLabel.Text = "TXOLabel"
        '
        'Order2Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(824, 213)
        Me.Controls.Add(Me.TXOLabel)
        Me.Controls.Add(Me.Price1TextBox)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Price2TextBox)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.code2TextBox)
        Me.Controls.Add(Me.code1TextBox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Strike2TextBox)
        Me.Controls.Add(Me.Strike1TextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CP2TextBox)
        Me.Controls.Add(Me.CP1TextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Qty2NumericUpDown)
        Me.Controls.Add(Me.Qty1NumericUpDown)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BS2TextBox)
        Me.Controls.Add(Me.BS1TextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Order2Form"
        Me.Text = "Order2Form"
        Me.TopMost = True
        CType(Me.Qty1NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qty2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents BS1TextBox As TextBox
    Friend WithEvents BS2TextBox As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Qty1NumericUpDown As NumericUpDown
    Friend WithEvents Qty2NumericUpDown As NumericUpDown
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents CP2TextBox As TextBox
    Friend WithEvents CP1TextBox As TextBox
    Friend WithEvents Strike2TextBox As TextBox
    Friend WithEvents Strike1TextBox As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents code2TextBox As TextBox
    Friend WithEvents code1TextBox As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Price2TextBox As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Price1TextBox As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents TXOLabel As Label
End Class
