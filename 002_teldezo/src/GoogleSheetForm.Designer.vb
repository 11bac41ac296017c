<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GoogleSheetForm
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.電腦名稱TextBox = New System.Windows.Forms.TextBox()
        Me.策略名稱TextBox = New System.Windows.Forms.TextBox()
        Me.表單IdTextBox = New System.Windows.Forms.TextBox()
        Me.GUIDTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(96, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "暱稱："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(36, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "期貨帳號末四碼："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(44, 154)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Google 表單 ID："
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(92, 201)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "GUID："
        '
        '電腦名稱TextBox
        '
        Me.電腦名稱TextBox.Location = New System.Drawing.Point(143, 54)
        Me.電腦名稱TextBox.Name = "電腦名稱TextBox"
        Me.電腦名稱TextBox.Size = New System.Drawing.Size(570, 22)
        Me.電腦名稱TextBox.TabIndex = 4
        '
        '策略名稱TextBox
        '
        Me.策略名稱TextBox.Location = New System.Drawing.Point(143, 101)
        Me.策略名稱TextBox.Name = "策略名稱TextBox"
        Me.策略名稱TextBox.ReadOnly = True
        Me.策略名稱TextBox.Size = New System.Drawing.Size(570, 22)
        Me.策略名稱TextBox.TabIndex = 5
        '
        '表單IdTextBox
        '
        Me.表單IdTextBox.Location = New System.Drawing.Point(143, 148)
        Me.表單IdTextBox.Name = "表單IdTextBox"
        Me.表單IdTextBox.Size = New System.Drawing.Size(570, 22)
        Me.表單IdTextBox.TabIndex = 6
        Me.表單IdTextBox.Text = "YOUR_SPREADSHEET_ID"
        '
        'GUIDTextBox
        '
        Me.GUIDTextBox.Location = New System.Drawing.Point(143, 194)
        Me.GUIDTextBox.Name = "GUIDTextBox"
        Me.GUIDTextBox.ReadOnly = True
        Me.GUIDTextBox.Size = New System.Drawing.Size(570, 22)
        Me.GUIDTextBox.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(323, 260)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "設定"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(22, 301)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 12)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "目前GUID；"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(670, 260)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 33)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "加密檔案"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'GoogleSheetForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 336)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GUIDTextBox)
        Me.Controls.Add(Me.表單IdTextBox)
        Me.Controls.Add(Me.策略名稱TextBox)
        Me.Controls.Add(Me.電腦名稱TextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "GoogleSheetForm"
        Me.Text = "設定GoogleSheet"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents 電腦名稱TextBox As TextBox
    Friend WithEvents 策略名稱TextBox As TextBox
    Friend WithEvents 表單IdTextBox As TextBox
    Friend WithEvents GUIDTextBox As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents Button2 As Button
End Class
