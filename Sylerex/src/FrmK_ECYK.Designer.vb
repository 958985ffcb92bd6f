<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmK_ECYK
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblHikiTsuukaji = New System.Windows.Forms.Label()
        Me.lblSTyoryokuH = New System.Windows.Forms.Label()
        Me.lblMaxTyoryokuHKeikan = New System.Windows.Forms.Label()
        Me.lblMaxChidoHKeikan = New System.Windows.Forms.Label()
        Me.lblMaxYHureHKeikan = New System.Windows.Forms.Label()
        Me.lblTsukeTsuukaji = New System.Windows.Forms.Label()
        Me.lblSTyoryokuT = New System.Windows.Forms.Label()
        Me.lblMaxYHureTKeikan = New System.Windows.Forms.Label()
        Me.lblMaxChidoTKeikan = New System.Windows.Forms.Label()
        Me.lblMaxTyoryokuTKeikan = New System.Windows.Forms.Label()
        Me.lblColumnHikiTsuukaji = New System.Windows.Forms.Label()
        Me.lblColumnTsukeTsuukaji = New System.Windows.Forms.Label()
        Me.lblThMax = New System.Windows.Forms.Label()
        Me.lbldhMax = New System.Windows.Forms.Label()
        Me.lblLhMax = New System.Windows.Forms.Label()
        Me.lblShitahMax = New System.Windows.Forms.Label()
        Me.lblTtMax = New System.Windows.Forms.Label()
        Me.gbxChido = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbldtMax = New System.Windows.Forms.Label()
        Me.lblShitatMax = New System.Windows.Forms.Label()
        Me.lblLtMax = New System.Windows.Forms.Label()
        Me.tlpColumn = New System.Windows.Forms.TableLayoutPanel()
        Me.dgvChido = New DMSylerexSekou.DataGridView_Cust()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnPre = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblWind = New System.Windows.Forms.Label()
        Me.gbxPrint = New System.Windows.Forms.GroupBox()
        Me.rdoCgs = New System.Windows.Forms.RadioButton()
        Me.rdoSi = New System.Windows.Forms.RadioButton()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Dim lblColumnNoNo As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblColumnTh As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblColumndh As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblColumnShitah As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblColumnLh As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblColumnTt As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblColumndt As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblColumnShitat As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblColumnLt As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblMaxChidoH As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblMaxTyoryokuH As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblChidoH As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblYHureKakuH As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblYHureKinH As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblYHureKinT As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblYHureKakuT As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblChidoT As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblMaxYHureH As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblMaxYHureT As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblMaxChidoT As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblMaxTyoryokuT As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label4 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Panel1 As System.Windows.Forms.Panel = New System.Windows.Forms.Panel()
        Dim Panel2 As System.Windows.Forms.Panel = New System.Windows.Forms.Panel()
        Dim Panel5 As System.Windows.Forms.Panel = New System.Windows.Forms.Panel()
        Dim Panel6 As System.Windows.Forms.Panel = New System.Windows.Forms.Panel()
        Panel1.SuspendLayout()
        Panel2.SuspendLayout()
        Panel5.SuspendLayout()
        Panel6.SuspendLayout()
        Me.gbxChido.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tlpColumn.SuspendLayout()
        CType(Me.dgvChido, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbxPrint.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblColumnNoNo
        '
        lblColumnNoNo.AutoSize = True
        lblColumnNoNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnNoNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnNoNo.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnNoNo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnNoNo.Location = New System.Drawing.Point(39, 1)
        lblColumnNoNo.Margin = New System.Windows.Forms.Padding(0)
        lblColumnNoNo.Name = "lblColumnNoNo"
        Me.tlpColumn.SetRowSpan(lblColumnNoNo, 2)
        lblColumnNoNo.Size = New System.Drawing.Size(120, 60)
        lblColumnNoNo.TabIndex = 12
        lblColumnNoNo.Text = "No～No"
        lblColumnNoNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel1.SetColumnSpan(Label1, 2)
        Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.Location = New System.Drawing.Point(1, 1)
        Label1.Margin = New System.Windows.Forms.Padding(0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(158, 20)
        Label1.TabIndex = 12
        Label1.Text = "最大値"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnTh
        '
        lblColumnTh.AutoSize = True
        lblColumnTh.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        lblColumnTh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnTh.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnTh.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnTh.Location = New System.Drawing.Point(160, 22)
        lblColumnTh.Margin = New System.Windows.Forms.Padding(0)
        lblColumnTh.Name = "lblColumnTh"
        lblColumnTh.Size = New System.Drawing.Size(70, 39)
        lblColumnTh.TabIndex = 12
        lblColumnTh.Text = "延線時" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "水平張力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Th)"
        lblColumnTh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumndh
        '
        lblColumndh.AutoSize = True
        lblColumndh.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        lblColumndh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumndh.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumndh.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumndh.Location = New System.Drawing.Point(231, 22)
        lblColumndh.Margin = New System.Windows.Forms.Padding(0)
        lblColumndh.Name = "lblColumndh"
        lblColumndh.Size = New System.Drawing.Size(66, 39)
        lblColumndh.TabIndex = 12
        lblColumndh.Text = "延線時の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "弛度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(dh)"
        lblColumndh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnShitah
        '
        lblColumnShitah.AutoSize = True
        lblColumnShitah.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        lblColumnShitah.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnShitah.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnShitah.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnShitah.Location = New System.Drawing.Point(298, 22)
        lblColumnShitah.Margin = New System.Windows.Forms.Padding(0)
        lblColumnShitah.Name = "lblColumnShitah"
        lblColumnShitah.Size = New System.Drawing.Size(66, 39)
        lblColumnShitah.TabIndex = 12
        lblColumnShitah.Text = "横振れ角" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(θh)"
        lblColumnShitah.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnLh
        '
        lblColumnLh.AutoSize = True
        lblColumnLh.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        lblColumnLh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnLh.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnLh.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnLh.Location = New System.Drawing.Point(365, 22)
        lblColumnLh.Margin = New System.Windows.Forms.Padding(0)
        lblColumnLh.Name = "lblColumnLh"
        lblColumnLh.Size = New System.Drawing.Size(66, 39)
        lblColumnLh.TabIndex = 12
        lblColumnLh.Text = "横振れ巾" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Lh)"
        lblColumnLh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnTt
        '
        lblColumnTt.AutoSize = True
        lblColumnTt.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(233, Byte), Integer))
        lblColumnTt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnTt.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnTt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnTt.Location = New System.Drawing.Point(432, 22)
        lblColumnTt.Margin = New System.Windows.Forms.Padding(0)
        lblColumnTt.Name = "lblColumnTt"
        lblColumnTt.Size = New System.Drawing.Size(70, 39)
        lblColumnTt.TabIndex = 12
        lblColumnTt.Text = "延線時" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "水平張力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Tt)"
        lblColumnTt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumndt
        '
        lblColumndt.AutoSize = True
        lblColumndt.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(233, Byte), Integer))
        lblColumndt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumndt.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumndt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumndt.Location = New System.Drawing.Point(503, 22)
        lblColumndt.Margin = New System.Windows.Forms.Padding(0)
        lblColumndt.Name = "lblColumndt"
        lblColumndt.Size = New System.Drawing.Size(66, 39)
        lblColumndt.TabIndex = 12
        lblColumndt.Text = "延線時の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "弛度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(dt)"
        lblColumndt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnShitat
        '
        lblColumnShitat.AutoSize = True
        lblColumnShitat.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(233, Byte), Integer))
        lblColumnShitat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnShitat.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnShitat.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnShitat.Location = New System.Drawing.Point(570, 22)
        lblColumnShitat.Margin = New System.Windows.Forms.Padding(0)
        lblColumnShitat.Name = "lblColumnShitat"
        lblColumnShitat.Size = New System.Drawing.Size(66, 39)
        lblColumnShitat.TabIndex = 12
        lblColumnShitat.Text = "横振れ角" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(θt)"
        lblColumnShitat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnLt
        '
        lblColumnLt.AutoSize = True
        lblColumnLt.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(233, Byte), Integer))
        lblColumnLt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnLt.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnLt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnLt.Location = New System.Drawing.Point(637, 22)
        lblColumnLt.Margin = New System.Windows.Forms.Padding(0)
        lblColumnLt.Name = "lblColumnLt"
        lblColumnLt.Size = New System.Drawing.Size(82, 39)
        lblColumnLt.TabIndex = 12
        lblColumnLt.Text = "横振れ巾" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Lt)"
        lblColumnLt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxChidoH
        '
        lblMaxChidoH.AutoSize = True
        lblMaxChidoH.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMaxChidoH.ForeColor = System.Drawing.SystemColors.ControlText
        lblMaxChidoH.Location = New System.Drawing.Point(16, 176)
        lblMaxChidoH.Name = "lblMaxChidoH"
        lblMaxChidoH.Size = New System.Drawing.Size(157, 13)
        lblMaxChidoH.TabIndex = 2
        lblMaxChidoH.Text = "最大延線弛度発生径間"
        '
        'lblMaxTyoryokuH
        '
        lblMaxTyoryokuH.AutoSize = True
        lblMaxTyoryokuH.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMaxTyoryokuH.ForeColor = System.Drawing.SystemColors.ControlText
        lblMaxTyoryokuH.Location = New System.Drawing.Point(16, 128)
        lblMaxTyoryokuH.Name = "lblMaxTyoryokuH"
        lblMaxTyoryokuH.Size = New System.Drawing.Size(157, 13)
        lblMaxTyoryokuH.TabIndex = 2
        lblMaxTyoryokuH.Text = "最大水平張力発生径間"
        '
        'lblChidoH
        '
        lblChidoH.AutoSize = True
        lblChidoH.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblChidoH.ForeColor = System.Drawing.SystemColors.ControlText
        lblChidoH.Location = New System.Drawing.Point(23, 54)
        lblChidoH.Name = "lblChidoH"
        lblChidoH.Size = New System.Drawing.Size(160, 13)
        lblChidoH.TabIndex = 2
        lblChidoH.Text = "dh：延線時の弛度 [m]"
        '
        'lblYHureKakuH
        '
        lblYHureKakuH.AutoSize = True
        lblYHureKakuH.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblYHureKakuH.ForeColor = System.Drawing.SystemColors.ControlText
        lblYHureKakuH.Location = New System.Drawing.Point(16, 78)
        lblYHureKakuH.Name = "lblYHureKakuH"
        lblYHureKakuH.Size = New System.Drawing.Size(144, 13)
        lblYHureKakuH.TabIndex = 2
        lblYHureKakuH.Text = "θh：横振れ角 [°]"
        '
        'lblYHureKinH
        '
        lblYHureKinH.AutoSize = True
        lblYHureKinH.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblYHureKinH.ForeColor = System.Drawing.SystemColors.ControlText
        lblYHureKinH.Location = New System.Drawing.Point(23, 102)
        lblYHureKinH.Name = "lblYHureKinH"
        lblYHureKinH.Size = New System.Drawing.Size(130, 13)
        lblYHureKinH.TabIndex = 2
        lblYHureKinH.Text = "Lh：横振れ巾 [m]"
        '
        'lblYHureKinT
        '
        lblYHureKinT.AutoSize = True
        lblYHureKinT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblYHureKinT.ForeColor = System.Drawing.SystemColors.ControlText
        lblYHureKinT.Location = New System.Drawing.Point(26, 104)
        lblYHureKinT.Name = "lblYHureKinT"
        lblYHureKinT.Size = New System.Drawing.Size(130, 13)
        lblYHureKinT.TabIndex = 5
        lblYHureKinT.Text = "Lt：横振れ巾 [m]"
        '
        'lblYHureKakuT
        '
        lblYHureKakuT.AutoSize = True
        lblYHureKakuT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblYHureKakuT.ForeColor = System.Drawing.SystemColors.ControlText
        lblYHureKakuT.Location = New System.Drawing.Point(19, 80)
        lblYHureKakuT.Name = "lblYHureKakuT"
        lblYHureKakuT.Size = New System.Drawing.Size(144, 13)
        lblYHureKakuT.TabIndex = 6
        lblYHureKakuT.Text = "θt：横振れ角 [°]"
        '
        'lblChidoT
        '
        lblChidoT.AutoSize = True
        lblChidoT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblChidoT.ForeColor = System.Drawing.SystemColors.ControlText
        lblChidoT.Location = New System.Drawing.Point(26, 56)
        lblChidoT.Name = "lblChidoT"
        lblChidoT.Size = New System.Drawing.Size(160, 13)
        lblChidoT.TabIndex = 3
        lblChidoT.Text = "dt：延線時の弛度 [m]"
        '
        'lblMaxYHureH
        '
        lblMaxYHureH.AutoSize = True
        lblMaxYHureH.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMaxYHureH.ForeColor = System.Drawing.SystemColors.ControlText
        lblMaxYHureH.Location = New System.Drawing.Point(16, 224)
        lblMaxYHureH.Name = "lblMaxYHureH"
        lblMaxYHureH.Size = New System.Drawing.Size(157, 13)
        lblMaxYHureH.TabIndex = 2
        lblMaxYHureH.Text = "最大横振れ巾発生径間"
        '
        'lblMaxYHureT
        '
        lblMaxYHureT.AutoSize = True
        lblMaxYHureT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMaxYHureT.ForeColor = System.Drawing.SystemColors.ControlText
        lblMaxYHureT.Location = New System.Drawing.Point(16, 224)
        lblMaxYHureT.Name = "lblMaxYHureT"
        lblMaxYHureT.Size = New System.Drawing.Size(157, 13)
        lblMaxYHureT.TabIndex = 49
        lblMaxYHureT.Text = "最大横振れ巾発生径間"
        '
        'lblMaxChidoT
        '
        lblMaxChidoT.AutoSize = True
        lblMaxChidoT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMaxChidoT.ForeColor = System.Drawing.SystemColors.ControlText
        lblMaxChidoT.Location = New System.Drawing.Point(16, 176)
        lblMaxChidoT.Name = "lblMaxChidoT"
        lblMaxChidoT.Size = New System.Drawing.Size(157, 13)
        lblMaxChidoT.TabIndex = 50
        lblMaxChidoT.Text = "最大延線弛度発生径間"
        '
        'lblMaxTyoryokuT
        '
        lblMaxTyoryokuT.AutoSize = True
        lblMaxTyoryokuT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMaxTyoryokuT.ForeColor = System.Drawing.SystemColors.ControlText
        lblMaxTyoryokuT.Location = New System.Drawing.Point(16, 128)
        lblMaxTyoryokuT.Name = "lblMaxTyoryokuT"
        lblMaxTyoryokuT.Size = New System.Drawing.Size(157, 13)
        lblMaxTyoryokuT.TabIndex = 48
        lblMaxTyoryokuT.Text = "最大水平張力発生径間"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Label4.Location = New System.Drawing.Point(1, 1)
        Label4.Margin = New System.Windows.Forms.Padding(0)
        Label4.Name = "Label4"
        Me.tlpColumn.SetRowSpan(Label4, 2)
        Label4.Size = New System.Drawing.Size(37, 60)
        Label4.TabIndex = 12
        '
        'Panel1
        '
        Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(198, Byte), Integer))
        Panel1.Controls.Add(Panel2)
        Panel1.Location = New System.Drawing.Point(4, 30)
        Panel1.Name = "Panel1"
        Panel1.Padding = New System.Windows.Forms.Padding(2)
        Panel1.Size = New System.Drawing.Size(224, 272)
        Panel1.TabIndex = 12
        '
        'Panel2
        '
        Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Panel2.Controls.Add(Me.lblHikiTsuukaji)
        Panel2.Controls.Add(Me.lblSTyoryokuH)
        Panel2.Controls.Add(lblChidoH)
        Panel2.Controls.Add(lblYHureKakuH)
        Panel2.Controls.Add(lblYHureKinH)
        Panel2.Controls.Add(lblMaxTyoryokuH)
        Panel2.Controls.Add(Me.lblMaxTyoryokuHKeikan)
        Panel2.Controls.Add(Me.lblMaxChidoHKeikan)
        Panel2.Controls.Add(Me.lblMaxYHureHKeikan)
        Panel2.Controls.Add(lblMaxChidoH)
        Panel2.Controls.Add(lblMaxYHureH)
        Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Panel2.Location = New System.Drawing.Point(2, 2)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(220, 268)
        Panel2.TabIndex = 0
        '
        'lblHikiTsuukaji
        '
        Me.lblHikiTsuukaji.AutoSize = True
        Me.lblHikiTsuukaji.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikiTsuukaji.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHikiTsuukaji.Location = New System.Drawing.Point(6, 6)
        Me.lblHikiTsuukaji.Name = "lblHikiTsuukaji"
        Me.lblHikiTsuukaji.Size = New System.Drawing.Size(182, 13)
        Me.lblHikiTsuukaji.TabIndex = 2
        Me.lblHikiTsuukaji.Text = "<<[引] @@mm @@ 通過時>>"
        '
        'lblSTyoryokuH
        '
        Me.lblSTyoryokuH.AutoSize = True
        Me.lblSTyoryokuH.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSTyoryokuH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSTyoryokuH.Location = New System.Drawing.Point(23, 30)
        Me.lblSTyoryokuH.Name = "lblSTyoryokuH"
        Me.lblSTyoryokuH.Size = New System.Drawing.Size(191, 13)
        Me.lblSTyoryokuH.TabIndex = 2
        Me.lblSTyoryokuH.Text = "Th：延線時水平張力 [kgf]"
        '
        'lblMaxTyoryokuHKeikan
        '
        Me.lblMaxTyoryokuHKeikan.AutoSize = True
        Me.lblMaxTyoryokuHKeikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaxTyoryokuHKeikan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxTyoryokuHKeikan.Location = New System.Drawing.Point(32, 152)
        Me.lblMaxTyoryokuHKeikan.Name = "lblMaxTyoryokuHKeikan"
        Me.lblMaxTyoryokuHKeikan.Size = New System.Drawing.Size(180, 13)
        Me.lblMaxTyoryokuHKeikan.TabIndex = 2
        Me.lblMaxTyoryokuHKeikan.Text = "・・ No,@@@@@@～@@@@@@"
        '
        'lblMaxChidoHKeikan
        '
        Me.lblMaxChidoHKeikan.AutoSize = True
        Me.lblMaxChidoHKeikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaxChidoHKeikan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxChidoHKeikan.Location = New System.Drawing.Point(32, 200)
        Me.lblMaxChidoHKeikan.Name = "lblMaxChidoHKeikan"
        Me.lblMaxChidoHKeikan.Size = New System.Drawing.Size(180, 13)
        Me.lblMaxChidoHKeikan.TabIndex = 2
        Me.lblMaxChidoHKeikan.Text = "・・ No,@@@@@@～@@@@@@"
        '
        'lblMaxYHureHKeikan
        '
        Me.lblMaxYHureHKeikan.AutoSize = True
        Me.lblMaxYHureHKeikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaxYHureHKeikan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxYHureHKeikan.Location = New System.Drawing.Point(32, 248)
        Me.lblMaxYHureHKeikan.Name = "lblMaxYHureHKeikan"
        Me.lblMaxYHureHKeikan.Size = New System.Drawing.Size(180, 13)
        Me.lblMaxYHureHKeikan.TabIndex = 2
        Me.lblMaxYHureHKeikan.Text = "・・ No,@@@@@@～@@@@@@"
        '
        'Panel5
        '
        Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(198, Byte), Integer))
        Panel5.Controls.Add(Panel6)
        Panel5.Location = New System.Drawing.Point(4, 306)
        Panel5.Name = "Panel5"
        Panel5.Padding = New System.Windows.Forms.Padding(2)
        Panel5.Size = New System.Drawing.Size(224, 272)
        Panel5.TabIndex = 12
        '
        'Panel6
        '
        Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(233, Byte), Integer))
        Panel6.Controls.Add(lblMaxYHureT)
        Panel6.Controls.Add(Me.lblTsukeTsuukaji)
        Panel6.Controls.Add(Me.lblSTyoryokuT)
        Panel6.Controls.Add(lblMaxChidoT)
        Panel6.Controls.Add(lblChidoT)
        Panel6.Controls.Add(Me.lblMaxYHureTKeikan)
        Panel6.Controls.Add(lblYHureKakuT)
        Panel6.Controls.Add(Me.lblMaxChidoTKeikan)
        Panel6.Controls.Add(lblYHureKinT)
        Panel6.Controls.Add(Me.lblMaxTyoryokuTKeikan)
        Panel6.Controls.Add(lblMaxTyoryokuT)
        Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Panel6.Location = New System.Drawing.Point(2, 2)
        Panel6.Name = "Panel6"
        Panel6.Size = New System.Drawing.Size(220, 268)
        Panel6.TabIndex = 0
        '
        'lblTsukeTsuukaji
        '
        Me.lblTsukeTsuukaji.AutoSize = True
        Me.lblTsukeTsuukaji.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsukeTsuukaji.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTsukeTsuukaji.Location = New System.Drawing.Point(8, 8)
        Me.lblTsukeTsuukaji.Name = "lblTsukeTsuukaji"
        Me.lblTsukeTsuukaji.Size = New System.Drawing.Size(186, 13)
        Me.lblTsukeTsuukaji.TabIndex = 2
        Me.lblTsukeTsuukaji.Text = "<<[付] @@ｍｍ @@ 通過時>>"
        '
        'lblSTyoryokuT
        '
        Me.lblSTyoryokuT.AutoSize = True
        Me.lblSTyoryokuT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSTyoryokuT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSTyoryokuT.Location = New System.Drawing.Point(26, 32)
        Me.lblSTyoryokuT.Name = "lblSTyoryokuT"
        Me.lblSTyoryokuT.Size = New System.Drawing.Size(191, 13)
        Me.lblSTyoryokuT.TabIndex = 4
        Me.lblSTyoryokuT.Text = "Tt：延線時水平張力 [kgf]"
        '
        'lblMaxYHureTKeikan
        '
        Me.lblMaxYHureTKeikan.AutoSize = True
        Me.lblMaxYHureTKeikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaxYHureTKeikan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxYHureTKeikan.Location = New System.Drawing.Point(32, 248)
        Me.lblMaxYHureTKeikan.Name = "lblMaxYHureTKeikan"
        Me.lblMaxYHureTKeikan.Size = New System.Drawing.Size(180, 13)
        Me.lblMaxYHureTKeikan.TabIndex = 51
        Me.lblMaxYHureTKeikan.Text = "・・ No,@@@@@@～@@@@@@"
        '
        'lblMaxChidoTKeikan
        '
        Me.lblMaxChidoTKeikan.AutoSize = True
        Me.lblMaxChidoTKeikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaxChidoTKeikan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxChidoTKeikan.Location = New System.Drawing.Point(32, 200)
        Me.lblMaxChidoTKeikan.Name = "lblMaxChidoTKeikan"
        Me.lblMaxChidoTKeikan.Size = New System.Drawing.Size(180, 13)
        Me.lblMaxChidoTKeikan.TabIndex = 46
        Me.lblMaxChidoTKeikan.Text = "・・ No,@@@@@@～@@@@@@"
        '
        'lblMaxTyoryokuTKeikan
        '
        Me.lblMaxTyoryokuTKeikan.AutoSize = True
        Me.lblMaxTyoryokuTKeikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaxTyoryokuTKeikan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxTyoryokuTKeikan.Location = New System.Drawing.Point(32, 152)
        Me.lblMaxTyoryokuTKeikan.Name = "lblMaxTyoryokuTKeikan"
        Me.lblMaxTyoryokuTKeikan.Size = New System.Drawing.Size(180, 13)
        Me.lblMaxTyoryokuTKeikan.TabIndex = 47
        Me.lblMaxTyoryokuTKeikan.Text = "・・ No,@@@@@@～@@@@@@"
        '
        'lblColumnHikiTsuukaji
        '
        Me.lblColumnHikiTsuukaji.AutoSize = True
        Me.lblColumnHikiTsuukaji.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblColumnHikiTsuukaji.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tlpColumn.SetColumnSpan(Me.lblColumnHikiTsuukaji, 4)
        Me.lblColumnHikiTsuukaji.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnHikiTsuukaji.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnHikiTsuukaji.Location = New System.Drawing.Point(160, 1)
        Me.lblColumnHikiTsuukaji.Margin = New System.Windows.Forms.Padding(0)
        Me.lblColumnHikiTsuukaji.Name = "lblColumnHikiTsuukaji"
        Me.lblColumnHikiTsuukaji.Size = New System.Drawing.Size(271, 20)
        Me.lblColumnHikiTsuukaji.TabIndex = 13
        Me.lblColumnHikiTsuukaji.Text = "引き @@mm @@ 通過時"
        Me.lblColumnHikiTsuukaji.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnTsukeTsuukaji
        '
        Me.lblColumnTsukeTsuukaji.AutoSize = True
        Me.lblColumnTsukeTsuukaji.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.lblColumnTsukeTsuukaji.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tlpColumn.SetColumnSpan(Me.lblColumnTsukeTsuukaji, 4)
        Me.lblColumnTsukeTsuukaji.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnTsukeTsuukaji.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnTsukeTsuukaji.Location = New System.Drawing.Point(432, 1)
        Me.lblColumnTsukeTsuukaji.Margin = New System.Windows.Forms.Padding(0)
        Me.lblColumnTsukeTsuukaji.Name = "lblColumnTsukeTsuukaji"
        Me.lblColumnTsukeTsuukaji.Size = New System.Drawing.Size(287, 20)
        Me.lblColumnTsukeTsuukaji.TabIndex = 14
        Me.lblColumnTsukeTsuukaji.Text = "付け @@ｍｍ @@ 通過時"
        Me.lblColumnTsukeTsuukaji.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblThMax
        '
        Me.lblThMax.AutoSize = True
        Me.lblThMax.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblThMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblThMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblThMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblThMax.Location = New System.Drawing.Point(160, 1)
        Me.lblThMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThMax.Name = "lblThMax"
        Me.lblThMax.Size = New System.Drawing.Size(70, 20)
        Me.lblThMax.TabIndex = 12
        Me.lblThMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbldhMax
        '
        Me.lbldhMax.AutoSize = True
        Me.lbldhMax.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbldhMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbldhMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldhMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbldhMax.Location = New System.Drawing.Point(231, 1)
        Me.lbldhMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lbldhMax.Name = "lbldhMax"
        Me.lbldhMax.Size = New System.Drawing.Size(66, 20)
        Me.lbldhMax.TabIndex = 12
        Me.lbldhMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLhMax
        '
        Me.lblLhMax.AutoSize = True
        Me.lblLhMax.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblLhMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLhMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLhMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLhMax.Location = New System.Drawing.Point(365, 1)
        Me.lblLhMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblLhMax.Name = "lblLhMax"
        Me.lblLhMax.Size = New System.Drawing.Size(66, 20)
        Me.lblLhMax.TabIndex = 12
        Me.lblLhMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShitahMax
        '
        Me.lblShitahMax.AutoSize = True
        Me.lblShitahMax.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblShitahMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShitahMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShitahMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShitahMax.Location = New System.Drawing.Point(298, 1)
        Me.lblShitahMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShitahMax.Name = "lblShitahMax"
        Me.lblShitahMax.Size = New System.Drawing.Size(66, 20)
        Me.lblShitahMax.TabIndex = 12
        Me.lblShitahMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTtMax
        '
        Me.lblTtMax.AutoSize = True
        Me.lblTtMax.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.lblTtMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTtMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTtMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTtMax.Location = New System.Drawing.Point(432, 1)
        Me.lblTtMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTtMax.Name = "lblTtMax"
        Me.lblTtMax.Size = New System.Drawing.Size(70, 20)
        Me.lblTtMax.TabIndex = 12
        Me.lblTtMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbxChido
        '
        Me.gbxChido.Controls.Add(Me.TableLayoutPanel1)
        Me.gbxChido.Controls.Add(Me.tlpColumn)
        Me.gbxChido.Controls.Add(Me.dgvChido)
        Me.gbxChido.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxChido.Location = New System.Drawing.Point(8, 7)
        Me.gbxChido.Name = "gbxChido"
        Me.gbxChido.Size = New System.Drawing.Size(736, 667)
        Me.gbxChido.TabIndex = 0
        Me.gbxChido.TabStop = False
        Me.gbxChido.Text = "延線時の弛度、横振れ角(巾)の検討"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 10
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblThMax, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lbldhMax, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblShitahMax, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLhMax, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTtMax, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lbldtMax, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblShitatMax, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLtMax, 9, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 640)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(720, 22)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'lbldtMax
        '
        Me.lbldtMax.AutoSize = True
        Me.lbldtMax.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.lbldtMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbldtMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldtMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbldtMax.Location = New System.Drawing.Point(503, 1)
        Me.lbldtMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lbldtMax.Name = "lbldtMax"
        Me.lbldtMax.Size = New System.Drawing.Size(66, 20)
        Me.lbldtMax.TabIndex = 12
        Me.lbldtMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShitatMax
        '
        Me.lblShitatMax.AutoSize = True
        Me.lblShitatMax.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.lblShitatMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShitatMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShitatMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShitatMax.Location = New System.Drawing.Point(570, 1)
        Me.lblShitatMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShitatMax.Name = "lblShitatMax"
        Me.lblShitatMax.Size = New System.Drawing.Size(66, 20)
        Me.lblShitatMax.TabIndex = 12
        Me.lblShitatMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLtMax
        '
        Me.lblLtMax.AutoSize = True
        Me.lblLtMax.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.lblLtMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLtMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLtMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLtMax.Location = New System.Drawing.Point(637, 1)
        Me.lblLtMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblLtMax.Name = "lblLtMax"
        Me.lblLtMax.Size = New System.Drawing.Size(82, 20)
        Me.lblLtMax.TabIndex = 12
        Me.lblLtMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tlpColumn
        '
        Me.tlpColumn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tlpColumn.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tlpColumn.ColumnCount = 10
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpColumn.Controls.Add(Label4, 0, 0)
        Me.tlpColumn.Controls.Add(Me.lblColumnTsukeTsuukaji, 6, 0)
        Me.tlpColumn.Controls.Add(Me.lblColumnHikiTsuukaji, 2, 0)
        Me.tlpColumn.Controls.Add(lblColumnNoNo, 1, 0)
        Me.tlpColumn.Controls.Add(lblColumnTh, 2, 1)
        Me.tlpColumn.Controls.Add(lblColumndh, 3, 1)
        Me.tlpColumn.Controls.Add(lblColumnShitah, 4, 1)
        Me.tlpColumn.Controls.Add(lblColumnLh, 5, 1)
        Me.tlpColumn.Controls.Add(lblColumnTt, 6, 1)
        Me.tlpColumn.Controls.Add(lblColumndt, 7, 1)
        Me.tlpColumn.Controls.Add(lblColumnShitat, 8, 1)
        Me.tlpColumn.Controls.Add(lblColumnLt, 9, 1)
        Me.tlpColumn.Location = New System.Drawing.Point(8, 26)
        Me.tlpColumn.Name = "tlpColumn"
        Me.tlpColumn.RowCount = 2
        Me.tlpColumn.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpColumn.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpColumn.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpColumn.Size = New System.Drawing.Size(720, 62)
        Me.tlpColumn.TabIndex = 10
        '
        'dgvChido
        '
        Me.dgvChido.AllowUserToAddRows = False
        Me.dgvChido.AllowUserToDeleteRows = False
        Me.dgvChido.AllowUserToResizeColumns = False
        Me.dgvChido.AllowUserToResizeRows = False
        Me.dgvChido.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvChido.ColumnHeadersVisible = False
        Me.dgvChido.EnterFocus = DMSylerexSekou.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvChido.Location = New System.Drawing.Point(8, 88)
        Me.dgvChido.MultiSelect = False
        Me.dgvChido.Name = "dgvChido"
        Me.dgvChido.ReadOnly = True
        Me.dgvChido.RightLeftFocus = DMSylerexSekou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.dgvChido.RowHeadersWidth = 38
        Me.dgvChido.RowTemplate.Height = 21
        Me.dgvChido.ShowRowNumber = True
        Me.dgvChido.Size = New System.Drawing.Size(720, 552)
        Me.dgvChido.TabIndex = 0
        Me.dgvChido.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnPre)
        Me.GroupBox2.Location = New System.Drawing.Point(752, 640)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(232, 34)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'btnPre
        '
        Me.btnPre.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPre.Location = New System.Drawing.Point(146, 9)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(75, 23)
        Me.btnPre.TabIndex = 0
        Me.btnPre.Text = "各種検討へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(146, 20)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "印　刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblWind)
        Me.GroupBox1.Controls.Add(Panel5)
        Me.GroupBox1.Controls.Add(Panel1)
        Me.GroupBox1.Location = New System.Drawing.Point(752, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 584)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'lblWind
        '
        Me.lblWind.AutoSize = True
        Me.lblWind.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWind.Location = New System.Drawing.Point(43, 14)
        Me.lblWind.Name = "lblWind"
        Me.lblWind.Size = New System.Drawing.Size(146, 12)
        Me.lblWind.TabIndex = 13
        Me.lblWind.Text = "検討風速：@@ [ｍ/sec]"
        '
        'gbxPrint
        '
        Me.gbxPrint.Controls.Add(Me.btnPrint)
        Me.gbxPrint.Controls.Add(Me.rdoCgs)
        Me.gbxPrint.Controls.Add(Me.rdoSi)
        Me.gbxPrint.Location = New System.Drawing.Point(752, 591)
        Me.gbxPrint.Name = "gbxPrint"
        Me.gbxPrint.Size = New System.Drawing.Size(232, 48)
        Me.gbxPrint.TabIndex = 2
        Me.gbxPrint.TabStop = False
        '
        'rdoCgs
        '
        Me.rdoCgs.AutoSize = True
        Me.rdoCgs.ForeColor = System.Drawing.Color.Blue
        Me.rdoCgs.Location = New System.Drawing.Point(24, 30)
        Me.rdoCgs.Name = "rdoCgs"
        Me.rdoCgs.Size = New System.Drawing.Size(77, 16)
        Me.rdoCgs.TabIndex = 1
        Me.rdoCgs.TabStop = True
        Me.rdoCgs.Text = "CGS単位系"
        Me.rdoCgs.UseVisualStyleBackColor = True
        '
        'rdoSi
        '
        Me.rdoSi.AutoSize = True
        Me.rdoSi.ForeColor = System.Drawing.Color.Blue
        Me.rdoSi.Location = New System.Drawing.Point(24, 10)
        Me.rdoSi.Name = "rdoSi"
        Me.rdoSi.Size = New System.Drawing.Size(71, 16)
        Me.rdoSi.TabIndex = 0
        Me.rdoSi.TabStop = True
        Me.rdoSi.Text = "SI単位系"
        Me.rdoSi.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.HeaderText = "ロープ"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 42
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn2.HeaderText = "ロープの種類"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FrmK_ECYK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 678)
        Me.Controls.Add(Me.gbxPrint)
        Me.Controls.Add(Me.gbxChido)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmK_ECYK"
        Me.Text = "架線施工設計計算・延線(弛度、横振れ角、横振れ巾の検討)"
        Panel1.ResumeLayout(False)
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Panel5.ResumeLayout(False)
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        Me.gbxChido.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.tlpColumn.ResumeLayout(False)
        Me.tlpColumn.PerformLayout()
        CType(Me.dgvChido, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbxPrint.ResumeLayout(False)
        Me.gbxPrint.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblThMax As System.Windows.Forms.Label
    Friend WithEvents lbldhMax As System.Windows.Forms.Label
    Friend WithEvents lblLhMax As System.Windows.Forms.Label
    Friend WithEvents lblShitahMax As System.Windows.Forms.Label
    Friend WithEvents lblTtMax As System.Windows.Forms.Label
    Private WithEvents gbxChido As System.Windows.Forms.GroupBox
    Private WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbldtMax As System.Windows.Forms.Label
    Friend WithEvents lblShitatMax As System.Windows.Forms.Label
    Friend WithEvents lblLtMax As System.Windows.Forms.Label
    Private WithEvents tlpColumn As System.Windows.Forms.TableLayoutPanel
    Private WithEvents dgvChido As DMSylerexSekou.DataGridView_Cust
    Private WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Private WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMaxChidoHKeikan As System.Windows.Forms.Label
    Friend WithEvents lblMaxTyoryokuHKeikan As System.Windows.Forms.Label
    Friend WithEvents lblTsukeTsuukaji As System.Windows.Forms.Label
    Friend WithEvents lblHikiTsuukaji As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblMaxYHureHKeikan As System.Windows.Forms.Label
    Friend WithEvents lblMaxYHureTKeikan As System.Windows.Forms.Label
    Friend WithEvents lblMaxChidoTKeikan As System.Windows.Forms.Label
    Friend WithEvents lblMaxTyoryokuTKeikan As System.Windows.Forms.Label
    Friend WithEvents lblColumnTsukeTsuukaji As System.Windows.Forms.Label
    Friend WithEvents lblColumnHikiTsuukaji As System.Windows.Forms.Label
    Friend WithEvents lblWind As System.Windows.Forms.Label
    Friend WithEvents gbxPrint As System.Windows.Forms.GroupBox
    Private WithEvents rdoCgs As System.Windows.Forms.RadioButton
    Private WithEvents rdoSi As System.Windows.Forms.RadioButton
    Friend WithEvents lblSTyoryokuH As System.Windows.Forms.Label
    Friend WithEvents lblSTyoryokuT As System.Windows.Forms.Label
End Class
