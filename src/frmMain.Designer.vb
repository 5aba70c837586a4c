<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblSerif = New System.Windows.Forms.Label
        Me.lblRole = New System.Windows.Forms.Label
        Me.YoteiBox = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.boxYotei3 = New System.Windows.Forms.ComboBox
        Me.boxYotei2 = New System.Windows.Forms.ComboBox
        Me.boxYotei1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TargetBox = New System.Windows.Forms.GroupBox
        Me.RadioBasyo4 = New System.Windows.Forms.RadioButton
        Me.RadioBasyo3 = New System.Windows.Forms.RadioButton
        Me.RadioBasyo2 = New System.Windows.Forms.RadioButton
        Me.RadioBasyo1 = New System.Windows.Forms.RadioButton
        Me.Button2 = New System.Windows.Forms.Button
        Me.SeisakuBox = New System.Windows.Forms.GroupBox
        Me.RadioSeisaku4 = New System.Windows.Forms.RadioButton
        Me.RadioSeisaku3 = New System.Windows.Forms.RadioButton
        Me.RadioSeisaku2 = New System.Windows.Forms.RadioButton
        Me.RadioSeisaku1 = New System.Windows.Forms.RadioButton
        Me.Button3 = New System.Windows.Forms.Button
        Me.lblCountDown = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.lblTime = New System.Windows.Forms.Label
        Me.boxSenkyoKatsudou = New System.Windows.Forms.GroupBox
        Me.lblInfo = New System.Windows.Forms.Label
        Me.btnSkip = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.YoteiBox.SuspendLayout()
        Me.TargetBox.SuspendLayout()
        Me.SeisakuBox.SuspendLayout()
        Me.boxSenkyoKatsudou.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(256, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 300)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'lblSerif
        '
        Me.lblSerif.BackColor = System.Drawing.Color.SkyBlue
        Me.lblSerif.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSerif.Location = New System.Drawing.Point(8, 308)
        Me.lblSerif.Name = "lblSerif"
        Me.lblSerif.Size = New System.Drawing.Size(548, 48)
        Me.lblSerif.TabIndex = 1
        Me.lblSerif.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRole
        '
        Me.lblRole.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblRole.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRole.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRole.Location = New System.Drawing.Point(8, 288)
        Me.lblRole.Name = "lblRole"
        Me.lblRole.Size = New System.Drawing.Size(116, 20)
        Me.lblRole.TabIndex = 2
        Me.lblRole.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YoteiBox
        '
        Me.YoteiBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YoteiBox.Controls.Add(Me.Button1)
        Me.YoteiBox.Controls.Add(Me.boxYotei3)
        Me.YoteiBox.Controls.Add(Me.boxYotei2)
        Me.YoteiBox.Controls.Add(Me.boxYotei1)
        Me.YoteiBox.Controls.Add(Me.Label3)
        Me.YoteiBox.Controls.Add(Me.Label2)
        Me.YoteiBox.Controls.Add(Me.Label5)
        Me.YoteiBox.Controls.Add(Me.Label4)
        Me.YoteiBox.Controls.Add(Me.Label1)
        Me.YoteiBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YoteiBox.ForeColor = System.Drawing.Color.Black
        Me.YoteiBox.Location = New System.Drawing.Point(300, 24)
        Me.YoteiBox.Name = "YoteiBox"
        Me.YoteiBox.Size = New System.Drawing.Size(232, 260)
        Me.YoteiBox.TabIndex = 3
        Me.YoteiBox.TabStop = False
        Me.YoteiBox.Text = "1日目の予定"
        Me.YoteiBox.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(168, 228)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 24)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "決定"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'boxYotei3
        '
        Me.boxYotei3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxYotei3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.boxYotei3.FormattingEnabled = True
        Me.boxYotei3.Items.AddRange(New Object() {"街頭演説", "選挙カー"})
        Me.boxYotei3.Location = New System.Drawing.Point(48, 184)
        Me.boxYotei3.Name = "boxYotei3"
        Me.boxYotei3.Size = New System.Drawing.Size(168, 27)
        Me.boxYotei3.TabIndex = 2
        '
        'boxYotei2
        '
        Me.boxYotei2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxYotei2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.boxYotei2.FormattingEnabled = True
        Me.boxYotei2.Items.AddRange(New Object() {"街頭演説", "選挙カー"})
        Me.boxYotei2.Location = New System.Drawing.Point(44, 108)
        Me.boxYotei2.Name = "boxYotei2"
        Me.boxYotei2.Size = New System.Drawing.Size(168, 27)
        Me.boxYotei2.TabIndex = 2
        '
        'boxYotei1
        '
        Me.boxYotei1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxYotei1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.boxYotei1.FormattingEnabled = True
        Me.boxYotei1.Items.AddRange(New Object() {"街頭演説", "選挙カー"})
        Me.boxYotei1.Location = New System.Drawing.Point(44, 32)
        Me.boxYotei1.Name = "boxYotei1"
        Me.boxYotei1.Size = New System.Drawing.Size(168, 27)
        Me.boxYotei1.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(8, 172)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 19)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "夕"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(8, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 19)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "昼"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(100, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 19)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "↓"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(100, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 19)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "↓"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "朝"
        '
        'TargetBox
        '
        Me.TargetBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TargetBox.Controls.Add(Me.RadioBasyo4)
        Me.TargetBox.Controls.Add(Me.RadioBasyo3)
        Me.TargetBox.Controls.Add(Me.RadioBasyo2)
        Me.TargetBox.Controls.Add(Me.RadioBasyo1)
        Me.TargetBox.Controls.Add(Me.Button2)
        Me.TargetBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TargetBox.ForeColor = System.Drawing.Color.Black
        Me.TargetBox.Location = New System.Drawing.Point(320, 60)
        Me.TargetBox.Name = "TargetBox"
        Me.TargetBox.Size = New System.Drawing.Size(184, 164)
        Me.TargetBox.TabIndex = 3
        Me.TargetBox.TabStop = False
        Me.TargetBox.Text = "活動場所"
        Me.TargetBox.Visible = False
        '
        'RadioBasyo4
        '
        Me.RadioBasyo4.AutoSize = True
        Me.RadioBasyo4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioBasyo4.Location = New System.Drawing.Point(12, 100)
        Me.RadioBasyo4.Name = "RadioBasyo4"
        Me.RadioBasyo4.Size = New System.Drawing.Size(140, 19)
        Me.RadioBasyo4.TabIndex = 4
        Me.RadioBasyo4.Text = "南地区(商工業街)"
        Me.RadioBasyo4.UseVisualStyleBackColor = True
        '
        'RadioBasyo3
        '
        Me.RadioBasyo3.AutoSize = True
        Me.RadioBasyo3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioBasyo3.Location = New System.Drawing.Point(12, 76)
        Me.RadioBasyo3.Name = "RadioBasyo3"
        Me.RadioBasyo3.Size = New System.Drawing.Size(125, 19)
        Me.RadioBasyo3.TabIndex = 4
        Me.RadioBasyo3.Text = "西地区(住宅街)"
        Me.RadioBasyo3.UseVisualStyleBackColor = True
        '
        'RadioBasyo2
        '
        Me.RadioBasyo2.AutoSize = True
        Me.RadioBasyo2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioBasyo2.Location = New System.Drawing.Point(12, 52)
        Me.RadioBasyo2.Name = "RadioBasyo2"
        Me.RadioBasyo2.Size = New System.Drawing.Size(125, 19)
        Me.RadioBasyo2.TabIndex = 4
        Me.RadioBasyo2.Text = "東地区(住宅街)"
        Me.RadioBasyo2.UseVisualStyleBackColor = True
        '
        'RadioBasyo1
        '
        Me.RadioBasyo1.AutoSize = True
        Me.RadioBasyo1.Checked = True
        Me.RadioBasyo1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioBasyo1.Location = New System.Drawing.Point(12, 28)
        Me.RadioBasyo1.Name = "RadioBasyo1"
        Me.RadioBasyo1.Size = New System.Drawing.Size(150, 19)
        Me.RadioBasyo1.TabIndex = 4
        Me.RadioBasyo1.TabStop = True
        Me.RadioBasyo1.Text = "北地区(商店街、駅)"
        Me.RadioBasyo1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button2.Location = New System.Drawing.Point(128, 128)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 24)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "決定"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'SeisakuBox
        '
        Me.SeisakuBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SeisakuBox.Controls.Add(Me.RadioSeisaku4)
        Me.SeisakuBox.Controls.Add(Me.RadioSeisaku3)
        Me.SeisakuBox.Controls.Add(Me.RadioSeisaku2)
        Me.SeisakuBox.Controls.Add(Me.RadioSeisaku1)
        Me.SeisakuBox.Controls.Add(Me.Button3)
        Me.SeisakuBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SeisakuBox.ForeColor = System.Drawing.Color.Black
        Me.SeisakuBox.Location = New System.Drawing.Point(320, 60)
        Me.SeisakuBox.Name = "SeisakuBox"
        Me.SeisakuBox.Size = New System.Drawing.Size(184, 164)
        Me.SeisakuBox.TabIndex = 3
        Me.SeisakuBox.TabStop = False
        Me.SeisakuBox.Text = "訴える政策"
        Me.SeisakuBox.Visible = False
        '
        'RadioSeisaku4
        '
        Me.RadioSeisaku4.AutoSize = True
        Me.RadioSeisaku4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSeisaku4.Location = New System.Drawing.Point(12, 100)
        Me.RadioSeisaku4.Name = "RadioSeisaku4"
        Me.RadioSeisaku4.Size = New System.Drawing.Size(127, 19)
        Me.RadioSeisaku4.TabIndex = 4
        Me.RadioSeisaku4.Text = "公共施設の整備"
        Me.RadioSeisaku4.UseVisualStyleBackColor = True
        '
        'RadioSeisaku3
        '
        Me.RadioSeisaku3.AutoSize = True
        Me.RadioSeisaku3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSeisaku3.Location = New System.Drawing.Point(12, 76)
        Me.RadioSeisaku3.Name = "RadioSeisaku3"
        Me.RadioSeisaku3.Size = New System.Drawing.Size(170, 19)
        Me.RadioSeisaku3.TabIndex = 4
        Me.RadioSeisaku3.Text = "次世代育成、治安改善"
        Me.RadioSeisaku3.UseVisualStyleBackColor = True
        '
        'RadioSeisaku2
        '
        Me.RadioSeisaku2.AutoSize = True
        Me.RadioSeisaku2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSeisaku2.Location = New System.Drawing.Point(12, 52)
        Me.RadioSeisaku2.Name = "RadioSeisaku2"
        Me.RadioSeisaku2.Size = New System.Drawing.Size(167, 19)
        Me.RadioSeisaku2.TabIndex = 4
        Me.RadioSeisaku2.Text = "福祉、年金制度の充実"
        Me.RadioSeisaku2.UseVisualStyleBackColor = True
        '
        'RadioSeisaku1
        '
        Me.RadioSeisaku1.AutoSize = True
        Me.RadioSeisaku1.Checked = True
        Me.RadioSeisaku1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSeisaku1.Location = New System.Drawing.Point(12, 28)
        Me.RadioSeisaku1.Name = "RadioSeisaku1"
        Me.RadioSeisaku1.Size = New System.Drawing.Size(160, 19)
        Me.RadioSeisaku1.TabIndex = 4
        Me.RadioSeisaku1.TabStop = True
        Me.RadioSeisaku1.Text = "減税、働く環境の改善"
        Me.RadioSeisaku1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button3.Location = New System.Drawing.Point(128, 128)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(48, 24)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "決定"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'lblCountDown
        '
        Me.lblCountDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblCountDown.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCountDown.Location = New System.Drawing.Point(8, 64)
        Me.lblCountDown.Name = "lblCountDown"
        Me.lblCountDown.Size = New System.Drawing.Size(240, 24)
        Me.lblCountDown.TabIndex = 4
        Me.lblCountDown.Text = "投票日まであと14日"
        Me.lblCountDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCountDown.Visible = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "banner_asa.gif")
        Me.ImageList1.Images.SetKeyName(1, "banner_hiru.gif")
        Me.ImageList1.Images.SetKeyName(2, "banner_yuu.gif")
        Me.ImageList1.Images.SetKeyName(3, "banner_yoru.gif")
        '
        'lblTime
        '
        Me.lblTime.BackColor = System.Drawing.Color.Transparent
        Me.lblTime.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTime.ImageIndex = 0
        Me.lblTime.ImageList = Me.ImageList1
        Me.lblTime.Location = New System.Drawing.Point(28, 12)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(200, 52)
        Me.lblTime.TabIndex = 6
        Me.lblTime.Text = "01日目"
        Me.lblTime.Visible = False
        '
        'boxSenkyoKatsudou
        '
        Me.boxSenkyoKatsudou.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.boxSenkyoKatsudou.Controls.Add(Me.lblInfo)
        Me.boxSenkyoKatsudou.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.boxSenkyoKatsudou.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.boxSenkyoKatsudou.Location = New System.Drawing.Point(12, 92)
        Me.boxSenkyoKatsudou.Name = "boxSenkyoKatsudou"
        Me.boxSenkyoKatsudou.Size = New System.Drawing.Size(232, 196)
        Me.boxSenkyoKatsudou.TabIndex = 7
        Me.boxSenkyoKatsudou.TabStop = False
        Me.boxSenkyoKatsudou.Text = "GroupBox1"
        Me.boxSenkyoKatsudou.Visible = False
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInfo.Location = New System.Drawing.Point(8, 20)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(220, 168)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "情報BOX"
        '
        'btnSkip
        '
        Me.btnSkip.BackColor = System.Drawing.Color.AliceBlue
        Me.btnSkip.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSkip.Location = New System.Drawing.Point(136, 286)
        Me.btnSkip.Name = "btnSkip"
        Me.btnSkip.Size = New System.Drawing.Size(112, 20)
        Me.btnSkip.TabIndex = 8
        Me.btnSkip.Text = "次のシーンまでスキップ"
        Me.btnSkip.UseVisualStyleBackColor = False
        Me.btnSkip.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(564, 363)
        Me.Controls.Add(Me.btnSkip)
        Me.Controls.Add(Me.lblCountDown)
        Me.Controls.Add(Me.TargetBox)
        Me.Controls.Add(Me.SeisakuBox)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.YoteiBox)
        Me.Controls.Add(Me.lblRole)
        Me.Controls.Add(Me.lblSerif)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.boxSenkyoKatsudou)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "選挙2.0 - PrireZa(C)1985/2007"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.YoteiBox.ResumeLayout(False)
        Me.YoteiBox.PerformLayout()
        Me.TargetBox.ResumeLayout(False)
        Me.TargetBox.PerformLayout()
        Me.SeisakuBox.ResumeLayout(False)
        Me.SeisakuBox.PerformLayout()
        Me.boxSenkyoKatsudou.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblSerif As System.Windows.Forms.Label
    Friend WithEvents lblRole As System.Windows.Forms.Label
    Friend WithEvents YoteiBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents boxYotei3 As System.Windows.Forms.ComboBox
    Friend WithEvents boxYotei2 As System.Windows.Forms.ComboBox
    Friend WithEvents boxYotei1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TargetBox As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents RadioBasyo4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioBasyo3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioBasyo2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioBasyo1 As System.Windows.Forms.RadioButton
    Friend WithEvents SeisakuBox As System.Windows.Forms.GroupBox
    Friend WithEvents RadioSeisaku4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSeisaku3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSeisaku2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSeisaku1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lblCountDown As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents boxSenkyoKatsudou As System.Windows.Forms.GroupBox
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents btnSkip As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
