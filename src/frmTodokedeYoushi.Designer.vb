<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTodokedeYoushi
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtSei = New System.Windows.Forms.TextBox
        Me.txtMei = New System.Windows.Forms.TextBox
        Me.btnTeisyutsu = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 24)
        Me.Label1.Text = "大蒲田市議会議員補欠選挙 立候補届"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 16)
        Me.Label2.Text = "姓"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(140, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 16)
        Me.Label3.Text = "名"
        '
        'txtSei
        '
        Me.txtSei.Location = New System.Drawing.Point(40, 48)
        Me.txtSei.Name = "txtSei"
        Me.txtSei.Size = New System.Drawing.Size(88, 19)
        Me.txtSei.TabIndex = 0
        '
        'txtMei
        '
        Me.txtMei.Location = New System.Drawing.Point(168, 48)
        Me.txtMei.Name = "txtMei"
        Me.txtMei.Size = New System.Drawing.Size(88, 19)
        Me.txtMei.TabIndex = 1
        '
        'btnTeisyutsu
        '
        Me.btnTeisyutsu.Enabled = False
        Me.btnTeisyutsu.Location = New System.Drawing.Point(196, 84)
        Me.btnTeisyutsu.Name = "btnTeisyutsu"
        Me.btnTeisyutsu.Size = New System.Drawing.Size(60, 24)
        Me.btnTeisyutsu.TabIndex = 2
        Me.btnTeisyutsu.Text = "提出"
        '
        'frmTodokedeYoushi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.ClientSize = New System.Drawing.Size(324, 120)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtSei)
        Me.Controls.Add(Me.txtMei)
        Me.Controls.Add(Me.btnTeisyutsu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTodokedeYoushi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "立候補届出用紙"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSei As System.Windows.Forms.TextBox
    Friend WithEvents txtMei As System.Windows.Forms.TextBox
    Friend WithEvents btnTeisyutsu As System.Windows.Forms.Button
End Class
