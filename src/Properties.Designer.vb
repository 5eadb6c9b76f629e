<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Properties
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GSL = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GSJSButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 12)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "空气隔声量："
        '
        'GSL
        '
        Me.GSL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GSL.Location = New System.Drawing.Point(86, 14)
        Me.GSL.Name = "GSL"
        Me.GSL.Size = New System.Drawing.Size(60, 21)
        Me.GSL.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(150, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "dB"
        '
        'GSJSButton
        '
        Me.GSJSButton.Location = New System.Drawing.Point(176, 12)
        Me.GSJSButton.Name = "GSJSButton"
        Me.GSJSButton.Size = New System.Drawing.Size(65, 23)
        Me.GSJSButton.TabIndex = 3
        Me.GSJSButton.Text = "计算"
        Me.GSJSButton.UseVisualStyleBackColor = True
        '
        'Properties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(251, 47)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.GSL)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GSJSButton)
        Me.Name = "Properties"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "门窗幕墙物理性能"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label9 As Label
    Friend WithEvents GSL As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents GSJSButton As Button
End Class
