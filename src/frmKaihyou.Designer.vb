<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKaihyou
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        'この呼び出しは, Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    '注意:  以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKaihyou))
        Me.barKita = New System.Windows.Forms.ProgressBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.barHigashi = New System.Windows.Forms.ProgressBar()
        Me.barNishi = New System.Windows.Forms.ProgressBar()
        Me.barMinami = New System.Windows.Forms.ProgressBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.barTouraku = New System.Windows.Forms.ProgressBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblKita = New System.Windows.Forms.Label()
        Me.lblHigashi = New System.Windows.Forms.Label()
        Me.lblNishi = New System.Windows.Forms.Label()
        Me.lblMinami = New System.Windows.Forms.Label()
        Me.lblTouraku = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'barKita
        '
        Me.barKita.Location = New System.Drawing.Point(92, 64)
        Me.barKita.Name = "barKita"
        Me.barKita.Size = New System.Drawing.Size(252, 20)
        Me.barKita.Step = 1
        Me.barKita.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.barKita.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(0, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "大蒲田市議会議員補選"
        '
        'barHigashi
        '
        Me.barHigashi.Location = New System.Drawing.Point(92, 100)
        Me.barHigashi.Name = "barHigashi"
        Me.barHigashi.Size = New System.Drawing.Size(252, 20)
        Me.barHigashi.Step = 1
        Me.barHigashi.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.barHigashi.TabIndex = 0
        '
        'barNishi
        '
        Me.barNishi.Location = New System.Drawing.Point(92, 136)
        Me.barNishi.Name = "barNishi"
        Me.barNishi.Size = New System.Drawing.Size(252, 20)
        Me.barNishi.Step = 1
        Me.barNishi.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.barNishi.TabIndex = 0
        '
        'barMinami
        '
        Me.barMinami.Location = New System.Drawing.Point(92, 172)
        Me.barMinami.Name = "barMinami"
        Me.barMinami.Size = New System.Drawing.Size(252, 20)
        Me.barMinami.Step = 1
        Me.barMinami.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.barMinami.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(324, 28)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "間暮　當　候補 得票数"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'barTouraku
        '
        Me.barTouraku.Location = New System.Drawing.Point(16, 212)
        Me.barTouraku.Name = "barTouraku"
        Me.barTouraku.Size = New System.Drawing.Size(328, 36)
        Me.barTouraku.Step = 1
        Me.barTouraku.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.barTouraku.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Red
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(180, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(164, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "当選ライン"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(16, 248)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(164, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 12)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "北地区 得票数"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 12)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "東地区 得票数"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 140)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 12)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "西地区 得票数"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(4, 176)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 12)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "南地区 得票数"
        '
        'lblKita
        '
        Me.lblKita.Location = New System.Drawing.Point(232, 84)
        Me.lblKita.Name = "lblKita"
        Me.lblKita.Size = New System.Drawing.Size(109, 12)
        Me.lblKita.TabIndex = 4
        Me.lblKita.Text = "/"
        Me.lblKita.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHigashi
        '
        Me.lblHigashi.Location = New System.Drawing.Point(232, 120)
        Me.lblHigashi.Name = "lblHigashi"
        Me.lblHigashi.Size = New System.Drawing.Size(108, 12)
        Me.lblHigashi.TabIndex = 4
        Me.lblHigashi.Text = "/"
        Me.lblHigashi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNishi
        '
        Me.lblNishi.Location = New System.Drawing.Point(232, 156)
        Me.lblNishi.Name = "lblNishi"
        Me.lblNishi.Size = New System.Drawing.Size(108, 12)
        Me.lblNishi.TabIndex = 4
        Me.lblNishi.Text = "/"
        Me.lblNishi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMinami
        '
        Me.lblMinami.Location = New System.Drawing.Point(232, 192)
        Me.lblMinami.Name = "lblMinami"
        Me.lblMinami.Size = New System.Drawing.Size(108, 12)
        Me.lblMinami.TabIndex = 4
        Me.lblMinami.Text = "/"
        Me.lblMinami.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTouraku
        '
        Me.lblTouraku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTouraku.Location = New System.Drawing.Point(184, 260)
        Me.lblTouraku.Name = "lblTouraku"
        Me.lblTouraku.Size = New System.Drawing.Size(160, 16)
        Me.lblTouraku.TabIndex = 4
        Me.lblTouraku.Text = "/"
        Me.lblTouraku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmKaihyou
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(352, 285)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblTouraku)
        Me.Controls.Add(Me.lblMinami)
        Me.Controls.Add(Me.lblNishi)
        Me.Controls.Add(Me.lblHigashi)
        Me.Controls.Add(Me.lblKita)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.barTouraku)
        Me.Controls.Add(Me.barMinami)
        Me.Controls.Add(Me.barNishi)
        Me.Controls.Add(Me.barHigashi)
        Me.Controls.Add(Me.barKita)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKaihyou"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "開票速報"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
    Friend WithEvents barKita As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents barHigashi As System.Windows.Forms.ProgressBar
    Friend WithEvents barNishi As System.Windows.Forms.ProgressBar
    Friend WithEvents barMinami As System.Windows.Forms.ProgressBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents barTouraku As System.Windows.Forms.ProgressBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblKita As System.Windows.Forms.Label
    Friend WithEvents lblHigashi As System.Windows.Forms.Label
    Friend WithEvents lblNishi As System.Windows.Forms.Label
    Friend WithEvents lblMinami As System.Windows.Forms.Label
    Friend WithEvents lblTouraku As System.Windows.Forms.Label
End Class
