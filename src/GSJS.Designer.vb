<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GSJS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GSJS))
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Jiao = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AIR = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GLASS3 = New System.Windows.Forms.ComboBox()
        Me.GLASS2 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GLASS1 = New System.Windows.Forms.ComboBox()
        Me.LX = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GSL = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.OK = New System.Windows.Forms.Button()
        Me.Js = New System.Windows.Forms.Button()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Jiao)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.AIR)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.GLASS3)
        Me.GroupBox4.Controls.Add(Me.GLASS2)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.GLASS1)
        Me.GroupBox4.Controls.Add(Me.LX)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(294, 129)
        Me.GroupBox4.TabIndex = 147
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "玻璃组成"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(145, 106)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 157
        Me.Label4.Text = "mm"
        '
        'Jiao
        '
        Me.Jiao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Jiao.Enabled = False
        Me.Jiao.FormattingEnabled = True
        Me.Jiao.Items.AddRange(New Object() {"0.38", "0.76", "1.14", "1.52"})
        Me.Jiao.Location = New System.Drawing.Point(93, 103)
        Me.Jiao.Margin = New System.Windows.Forms.Padding(2)
        Me.Jiao.Name = "Jiao"
        Me.Jiao.Size = New System.Drawing.Size(48, 20)
        Me.Jiao.TabIndex = 156
        Me.Jiao.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 106)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 12)
        Me.Label5.TabIndex = 155
        Me.Label5.Text = "夹层胶片厚度:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(145, 82)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.TabIndex = 154
        Me.Label3.Text = "mm"
        '
        'AIR
        '
        Me.AIR.Enabled = False
        Me.AIR.FormattingEnabled = True
        Me.AIR.Items.AddRange(New Object() {"5", "6", "9", "10", "12", "15", "18", "19", "20", "24"})
        Me.AIR.Location = New System.Drawing.Point(93, 79)
        Me.AIR.Margin = New System.Windows.Forms.Padding(2)
        Me.AIR.Name = "AIR"
        Me.AIR.Size = New System.Drawing.Size(48, 20)
        Me.AIR.TabIndex = 153
        Me.AIR.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 82)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 12)
        Me.Label2.TabIndex = 152
        Me.Label2.Text = "空气层厚度:"
        '
        'GLASS3
        '
        Me.GLASS3.Enabled = False
        Me.GLASS3.FormattingEnabled = True
        Me.GLASS3.Items.AddRange(New Object() {"4", "5", "6", "8", "10", "12", "15", "19", "20"})
        Me.GLASS3.Location = New System.Drawing.Point(199, 55)
        Me.GLASS3.Margin = New System.Windows.Forms.Padding(2)
        Me.GLASS3.Name = "GLASS3"
        Me.GLASS3.Size = New System.Drawing.Size(48, 20)
        Me.GLASS3.TabIndex = 151
        Me.GLASS3.TabStop = False
        '
        'GLASS2
        '
        Me.GLASS2.Enabled = False
        Me.GLASS2.FormattingEnabled = True
        Me.GLASS2.Items.AddRange(New Object() {"4", "5", "6", "8", "10", "12", "15", "19", "20"})
        Me.GLASS2.Location = New System.Drawing.Point(147, 55)
        Me.GLASS2.Margin = New System.Windows.Forms.Padding(2)
        Me.GLASS2.Name = "GLASS2"
        Me.GLASS2.Size = New System.Drawing.Size(48, 20)
        Me.GLASS2.TabIndex = 150
        Me.GLASS2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 40)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(179, 12)
        Me.Label1.TabIndex = 149
        Me.Label1.Text = "玻璃厚度:（由外向内，单位mm）"
        '
        'GLASS1
        '
        Me.GLASS1.FormattingEnabled = True
        Me.GLASS1.Items.AddRange(New Object() {"4", "5", "6", "8", "10", "12", "15", "19", "20"})
        Me.GLASS1.Location = New System.Drawing.Point(94, 55)
        Me.GLASS1.Margin = New System.Windows.Forms.Padding(2)
        Me.GLASS1.Name = "GLASS1"
        Me.GLASS1.Size = New System.Drawing.Size(48, 20)
        Me.GLASS1.TabIndex = 148
        Me.GLASS1.TabStop = False
        '
        'LX
        '
        Me.LX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LX.FormattingEnabled = True
        Me.LX.Items.AddRange(New Object() {"单片玻璃", "中空玻璃", "夹层玻璃", "中空夹层玻璃", "双中空玻璃"})
        Me.LX.Location = New System.Drawing.Point(76, 13)
        Me.LX.Margin = New System.Windows.Forms.Padding(2)
        Me.LX.Name = "LX"
        Me.LX.Size = New System.Drawing.Size(153, 20)
        Me.LX.TabIndex = 147
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(7, 16)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(59, 12)
        Me.Label24.TabIndex = 146
        Me.Label24.Text = "玻璃类型:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.GSL)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 133)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(152, 41)
        Me.GroupBox2.TabIndex = 149
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "计算结果"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(128, 17)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 165
        Me.Label6.Text = "dB"
        '
        'GSL
        '
        Me.GSL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GSL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GSL.Location = New System.Drawing.Point(76, 15)
        Me.GSL.Name = "GSL"
        Me.GSL.Size = New System.Drawing.Size(47, 21)
        Me.GSL.TabIndex = 164
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 17)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 12)
        Me.Label9.TabIndex = 163
        Me.Label9.Text = "空气隔声量："
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(233, 145)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(65, 23)
        Me.OK.TabIndex = 151
        Me.OK.Text = "选取"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Js
        '
        Me.Js.Location = New System.Drawing.Point(162, 145)
        Me.Js.Name = "Js"
        Me.Js.Size = New System.Drawing.Size(65, 23)
        Me.Js.TabIndex = 150
        Me.Js.Text = "计算"
        Me.Js.UseVisualStyleBackColor = True
        '
        'GSJS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(301, 177)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Js)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GSJS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "门窗幕墙空气隔声量计算"
        Me.TopMost = True
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label24 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label9 As Label
    Friend WithEvents GSL As TextBox
    Friend WithEvents OK As Button
    Friend WithEvents Js As Button
    Friend WithEvents LX As ComboBox
    Public WithEvents GLASS1 As ComboBox
    Friend WithEvents Label3 As Label
    Public WithEvents AIR As ComboBox
    Friend WithEvents Label2 As Label
    Public WithEvents GLASS3 As ComboBox
    Public WithEvents GLASS2 As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Public WithEvents Jiao As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
End Class
