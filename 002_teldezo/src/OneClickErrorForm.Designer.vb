<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OneClickErrorForm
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
        Me.CanCelButton = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CanCelButton
        '
        Me.CanCelButton.Location = New System.Drawing.Point(514, 190)
        Me.CanCelButton.Name = "CanCelButton"
        Me.CanCelButton.Size = New System.Drawing.Size(75, 23)
        Me.CanCelButton.TabIndex = 7
        Me.CanCelButton.Text = "Cancel"
        Me.CanCelButton.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(63, 42)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(465, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "產生LOG壓縮包"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(63, 96)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(465, 23)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "開啟程式資料夾"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'OneClickErrorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(626, 244)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CanCelButton)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OneClickErrorForm"
        Me.ShowIcon = False
        Me.Text = "一鍵報錯"
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents CanCelButton As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
End Class
