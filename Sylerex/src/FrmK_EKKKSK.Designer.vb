<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmK_EKKKSK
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label10 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Panel5 As System.Windows.Forms.Panel
        Dim Panel6 As System.Windows.Forms.Panel
        Dim Panel1 As System.Windows.Forms.Panel
        Dim Panel2 As System.Windows.Forms.Panel
        Dim Label2 As System.Windows.Forms.Label
        Me.lblTsukeTsuukaji = New System.Windows.Forms.Label
        Me.lblKatenaryT = New System.Windows.Forms.Label
        Me.lblKinsyaSKakuTTettou = New System.Windows.Forms.Label
        Me.lblMinKatenaryTTettou = New System.Windows.Forms.Label
        Me.lblHikiTsuukaji = New System.Windows.Forms.Label
        Me.lblKinsyaSKakuHTettou = New System.Windows.Forms.Label
        Me.lblMinKatenaryHTettou = New System.Windows.Forms.Label
        Me.tlpColumn = New System.Windows.Forms.TableLayoutPanel
        Me.lblColumnTsukeTsuukaji = New System.Windows.Forms.Label
        Me.lblColumnHikiTsuukaji = New System.Windows.Forms.Label
        Me.gbxKatenary = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblAlphaH1Max = New System.Windows.Forms.Label
        Me.lblAlphaH2Max = New System.Windows.Forms.Label
        Me.lblAlphaHMax = New System.Windows.Forms.Label
        Me.lblFaiHMax = New System.Windows.Forms.Label
        Me.lblAlphaT1Max = New System.Windows.Forms.Label
        Me.lblAlphaT2Max = New System.Windows.Forms.Label
        Me.lblAlphaTMax = New System.Windows.Forms.Label
        Me.lblFaiTMax = New System.Windows.Forms.Label
        Me.dgvKatenary = New DMSylerexSekou.DataGridView_Cust
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnPre = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gbxPrint = New System.Windows.Forms.GroupBox
        Me.rdoCgs = New System.Windows.Forms.RadioButton
        Me.rdoSi = New System.Windows.Forms.RadioButton
        Label10 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label26 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label27 = New System.Windows.Forms.Label
        Label28 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label24 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Panel5 = New System.Windows.Forms.Panel
        Panel6 = New System.Windows.Forms.Panel
        Panel1 = New System.Windows.Forms.Panel
        Panel2 = New System.Windows.Forms.Panel
        Label2 = New System.Windows.Forms.Label
        Panel5.SuspendLayout()
        Panel6.SuspendLayout()
        Panel1.SuspendLayout()
        Panel2.SuspendLayout()
        Me.tlpColumn.SuspendLayout()
        Me.gbxKatenary.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgvKatenary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbxPrint.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label10.Location = New System.Drawing.Point(39, 1)
        Label10.Margin = New System.Windows.Forms.Padding(0)
        Label10.Name = "lblColumnNo"
        Me.tlpColumn.SetRowSpan(Label10, 2)
        Label10.Size = New System.Drawing.Size(69, 60)
        Label10.TabIndex = 12
        Label10.Text = "鉄塔番号"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label6.Location = New System.Drawing.Point(109, 22)
        Label6.Margin = New System.Windows.Forms.Padding(0)
        Label6.Name = "lblColumnAlphaH1"
        Label6.Size = New System.Drawing.Size(72, 39)
        Label6.TabIndex = 12
        Label6.Text = "ﾄﾞﾗﾑ場側" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ｶﾃﾅﾘｰ角" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(αh1)"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label13.Location = New System.Drawing.Point(22, 192)
        Label13.Name = "lblKinsyaSKakuH"
        Label13.Size = New System.Drawing.Size(172, 13)
        Label13.TabIndex = 2
        Label13.Text = "最大金車接触角発生鉄塔"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label9.Location = New System.Drawing.Point(22, 112)
        Label9.Name = "lblMinKatenaryH"
        Label9.Size = New System.Drawing.Size(187, 13)
        Label9.TabIndex = 2
        Label9.Text = "最小カテナリー角発生鉄塔"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Label8.Location = New System.Drawing.Point(8, 32)
        Label8.Name = "lblKatenaryH"
        Label8.Size = New System.Drawing.Size(180, 13)
        Label8.TabIndex = 2
        Label8.Text = "αh：カテナリー角（°）"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label12.Location = New System.Drawing.Point(182, 22)
        Label12.Margin = New System.Windows.Forms.Padding(0)
        Label12.Name = "lblColumnAlphaH2"
        Label12.Size = New System.Drawing.Size(72, 39)
        Label12.TabIndex = 12
        Label12.Text = "ｴﾝｼﾞﾝ場側" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "カテナリー角" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(αh2)"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label7.Location = New System.Drawing.Point(255, 22)
        Label7.Margin = New System.Windows.Forms.Padding(0)
        Label7.Name = "lblColumnAlphaH"
        Label7.Size = New System.Drawing.Size(72, 39)
        Label7.TabIndex = 12
        Label7.Text = "ｶﾃﾅﾘｰ角" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(αh)"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label11.Location = New System.Drawing.Point(328, 22)
        Label11.Margin = New System.Windows.Forms.Padding(0)
        Label11.Name = "lblColumnFaiH"
        Label11.Size = New System.Drawing.Size(72, 39)
        Label11.TabIndex = 12
        Label11.Text = "金車接触角" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(φh)"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(233, Byte), Integer))
        Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label18.Location = New System.Drawing.Point(401, 22)
        Label18.Margin = New System.Windows.Forms.Padding(0)
        Label18.Name = "lblColumnAlphaT1"
        Label18.Size = New System.Drawing.Size(72, 39)
        Label18.TabIndex = 12
        Label18.Text = "ﾄﾞﾗﾑ場側" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ｶﾃﾅﾘｰ角" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(αt1)"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(233, Byte), Integer))
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label19.Location = New System.Drawing.Point(474, 22)
        Label19.Margin = New System.Windows.Forms.Padding(0)
        Label19.Name = "lblColumnAlphaT2"
        Label19.Size = New System.Drawing.Size(72, 39)
        Label19.TabIndex = 12
        Label19.Text = "ｴﾝｼﾞﾝ場側" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "カテナリー角" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(αt2)"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(233, Byte), Integer))
        Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label20.Location = New System.Drawing.Point(547, 22)
        Label20.Margin = New System.Windows.Forms.Padding(0)
        Label20.Name = "lblColumnAlphaT"
        Label20.Size = New System.Drawing.Size(72, 39)
        Label20.TabIndex = 12
        Label20.Text = "ｶﾃﾅﾘｰ角" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(αt)"
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(233, Byte), Integer))
        Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label21.Location = New System.Drawing.Point(620, 22)
        Label21.Margin = New System.Windows.Forms.Padding(0)
        Label21.Name = "lblColumnFaiT"
        Label21.Size = New System.Drawing.Size(99, 39)
        Label21.TabIndex = 12
        Label21.Text = "金車接触角" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(φt)"
        Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Label26.Location = New System.Drawing.Point(15, 56)
        Label26.Name = "lblKatenaryHDoram"
        Label26.Size = New System.Drawing.Size(193, 13)
        Label26.TabIndex = 2
        Label26.Text = "(αh1：D場側ｶﾃﾅﾘｰ角(°))"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Label3.Location = New System.Drawing.Point(15, 80)
        Label3.Name = "lblKatenaryHEnjin"
        Label3.Size = New System.Drawing.Size(200, 13)
        Label3.TabIndex = 2
        Label3.Text = "(αh2：E場側ｶﾃﾅﾘｰ角（°))"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Label27.Location = New System.Drawing.Point(15, 56)
        Label27.Name = "lblKatenaryTDoram"
        Label27.Size = New System.Drawing.Size(193, 13)
        Label27.TabIndex = 2
        Label27.Text = "(αt1：D場側ｶﾃﾅﾘｰ角(°))"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Label28.Location = New System.Drawing.Point(15, 80)
        Label28.Name = "lblKatenaryTEnjin"
        Label28.Size = New System.Drawing.Size(200, 13)
        Label28.TabIndex = 2
        Label28.Text = "(αt2：E場側ｶﾃﾅﾘｰ角（°))"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.Location = New System.Drawing.Point(22, 112)
        Label1.Name = "lblMinKatenaryT"
        Label1.Size = New System.Drawing.Size(187, 13)
        Label1.TabIndex = 2
        Label1.Text = "最小カテナリー角発生鉄塔"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label24.Location = New System.Drawing.Point(22, 192)
        Label24.Name = "lblKinsyaSKakuT"
        Label24.Size = New System.Drawing.Size(172, 13)
        Label24.TabIndex = 2
        Label24.Text = "最大金車接触角発生鉄塔"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Label4.Location = New System.Drawing.Point(6, 168)
        Label4.Name = "lblKinsyaSessyokukakuH"
        Label4.Size = New System.Drawing.Size(165, 13)
        Label4.TabIndex = 2
        Label4.Text = "φh：金車接触角（°）"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Label5.Location = New System.Drawing.Point(6, 168)
        Label5.Name = "lblKinsyaSessyokukakuT"
        Label5.Size = New System.Drawing.Size(165, 13)
        Label5.TabIndex = 3
        Label5.Text = "φt：金車接触角（°）"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel1.SetColumnSpan(Label14, 2)
        Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label14.Location = New System.Drawing.Point(1, 1)
        Label14.Margin = New System.Windows.Forms.Padding(0)
        Label14.Name = "Label1"
        Label14.Size = New System.Drawing.Size(107, 20)
        Label14.TabIndex = 12
        Label14.Text = "最大角（MAX）"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(198, Byte), Integer))
        Panel5.Controls.Add(Panel6)
        Panel5.Location = New System.Drawing.Point(4, 272)
        Panel5.Name = "Panel5"
        Panel5.Padding = New System.Windows.Forms.Padding(2)
        Panel5.Size = New System.Drawing.Size(224, 240)
        Panel5.TabIndex = 14
        '
        'Panel6
        '
        Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(233, Byte), Integer))
        Panel6.Controls.Add(Label5)
        Panel6.Controls.Add(Me.lblTsukeTsuukaji)
        Panel6.Controls.Add(Me.lblKatenaryT)
        Panel6.Controls.Add(Label27)
        Panel6.Controls.Add(Label24)
        Panel6.Controls.Add(Label28)
        Panel6.Controls.Add(Me.lblKinsyaSKakuTTettou)
        Panel6.Controls.Add(Label1)
        Panel6.Controls.Add(Me.lblMinKatenaryTTettou)
        Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Panel6.Location = New System.Drawing.Point(2, 2)
        Panel6.Name = "Panel6"
        Panel6.Size = New System.Drawing.Size(220, 236)
        Panel6.TabIndex = 0
        '
        'lblTsukeTsuukaji
        '
        Me.lblTsukeTsuukaji.AutoSize = True
        Me.lblTsukeTsuukaji.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsukeTsuukaji.Location = New System.Drawing.Point(6, 8)
        Me.lblTsukeTsuukaji.Name = "lblTsukeTsuukaji"
        Me.lblTsukeTsuukaji.Size = New System.Drawing.Size(186, 13)
        Me.lblTsukeTsuukaji.TabIndex = 2
        Me.lblTsukeTsuukaji.Text = "<<[付] @@ｍｍ @@ 通過時>>"
        '
        'lblKatenaryT
        '
        Me.lblKatenaryT.AutoSize = True
        Me.lblKatenaryT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKatenaryT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKatenaryT.Location = New System.Drawing.Point(8, 32)
        Me.lblKatenaryT.Name = "lblKatenaryT"
        Me.lblKatenaryT.Size = New System.Drawing.Size(180, 13)
        Me.lblKatenaryT.TabIndex = 2
        Me.lblKatenaryT.Text = "αt：カテナリー角（°）"
        '
        'lblKinsyaSKakuTTettou
        '
        Me.lblKinsyaSKakuTTettou.AutoSize = True
        Me.lblKinsyaSKakuTTettou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinsyaSKakuTTettou.Location = New System.Drawing.Point(46, 216)
        Me.lblKinsyaSKakuTTettou.Name = "lblKinsyaSKakuTTettou"
        Me.lblKinsyaSKakuTTettou.Size = New System.Drawing.Size(162, 13)
        Me.lblKinsyaSKakuTTettou.TabIndex = 2
        Me.lblKinsyaSKakuTTettou.Text = "・・・・・ No.@@@@@@"
        '
        'lblMinKatenaryTTettou
        '
        Me.lblMinKatenaryTTettou.AutoSize = True
        Me.lblMinKatenaryTTettou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinKatenaryTTettou.Location = New System.Drawing.Point(46, 136)
        Me.lblMinKatenaryTTettou.Name = "lblMinKatenaryTTettou"
        Me.lblMinKatenaryTTettou.Size = New System.Drawing.Size(162, 13)
        Me.lblMinKatenaryTTettou.TabIndex = 2
        Me.lblMinKatenaryTTettou.Text = "・・・・・ No.@@@@@@"
        '
        'Panel1
        '
        Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(198, Byte), Integer))
        Panel1.Controls.Add(Panel2)
        Panel1.Location = New System.Drawing.Point(4, 19)
        Panel1.Name = "Panel1"
        Panel1.Padding = New System.Windows.Forms.Padding(2)
        Panel1.Size = New System.Drawing.Size(224, 245)
        Panel1.TabIndex = 13
        '
        'Panel2
        '
        Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Panel2.Controls.Add(Me.lblHikiTsuukaji)
        Panel2.Controls.Add(Label8)
        Panel2.Controls.Add(Label4)
        Panel2.Controls.Add(Label13)
        Panel2.Controls.Add(Label26)
        Panel2.Controls.Add(Label3)
        Panel2.Controls.Add(Me.lblKinsyaSKakuHTettou)
        Panel2.Controls.Add(Label9)
        Panel2.Controls.Add(Me.lblMinKatenaryHTettou)
        Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Panel2.Location = New System.Drawing.Point(2, 2)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(220, 241)
        Panel2.TabIndex = 0
        '
        'lblHikiTsuukaji
        '
        Me.lblHikiTsuukaji.AutoSize = True
        Me.lblHikiTsuukaji.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikiTsuukaji.Location = New System.Drawing.Point(6, 8)
        Me.lblHikiTsuukaji.Name = "lblHikiTsuukaji"
        Me.lblHikiTsuukaji.Size = New System.Drawing.Size(182, 13)
        Me.lblHikiTsuukaji.TabIndex = 2
        Me.lblHikiTsuukaji.Text = "<<[引] @@mm @@ 通過時>>"
        '
        'lblKinsyaSKakuHTettou
        '
        Me.lblKinsyaSKakuHTettou.AutoSize = True
        Me.lblKinsyaSKakuHTettou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinsyaSKakuHTettou.Location = New System.Drawing.Point(46, 216)
        Me.lblKinsyaSKakuHTettou.Name = "lblKinsyaSKakuHTettou"
        Me.lblKinsyaSKakuHTettou.Size = New System.Drawing.Size(162, 13)
        Me.lblKinsyaSKakuHTettou.TabIndex = 2
        Me.lblKinsyaSKakuHTettou.Text = "・・・・・ No.@@@@@@"
        '
        'lblMinKatenaryHTettou
        '
        Me.lblMinKatenaryHTettou.AutoSize = True
        Me.lblMinKatenaryHTettou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinKatenaryHTettou.Location = New System.Drawing.Point(46, 136)
        Me.lblMinKatenaryHTettou.Name = "lblMinKatenaryHTettou"
        Me.lblMinKatenaryHTettou.Size = New System.Drawing.Size(162, 13)
        Me.lblMinKatenaryHTettou.TabIndex = 2
        Me.lblMinKatenaryHTettou.Text = "・・・・・ No.@@@@@@"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Label2.Location = New System.Drawing.Point(1, 1)
        Label2.Margin = New System.Windows.Forms.Padding(0)
        Label2.Name = "Label2"
        Me.tlpColumn.SetRowSpan(Label2, 2)
        Label2.Size = New System.Drawing.Size(37, 60)
        Label2.TabIndex = 13
        '
        'tlpColumn
        '
        Me.tlpColumn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tlpColumn.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tlpColumn.ColumnCount = 10
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpColumn.Controls.Add(Me.lblColumnTsukeTsuukaji, 6, 0)
        Me.tlpColumn.Controls.Add(Me.lblColumnHikiTsuukaji, 2, 0)
        Me.tlpColumn.Controls.Add(Label10, 1, 0)
        Me.tlpColumn.Controls.Add(Label6, 2, 1)
        Me.tlpColumn.Controls.Add(Label12, 3, 1)
        Me.tlpColumn.Controls.Add(Label7, 4, 1)
        Me.tlpColumn.Controls.Add(Label11, 5, 1)
        Me.tlpColumn.Controls.Add(Label18, 6, 1)
        Me.tlpColumn.Controls.Add(Label19, 7, 1)
        Me.tlpColumn.Controls.Add(Label20, 8, 1)
        Me.tlpColumn.Controls.Add(Label21, 9, 1)
        Me.tlpColumn.Controls.Add(Label2, 0, 0)
        Me.tlpColumn.Location = New System.Drawing.Point(8, 26)
        Me.tlpColumn.Name = "tlpColumn"
        Me.tlpColumn.RowCount = 2
        Me.tlpColumn.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpColumn.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpColumn.Size = New System.Drawing.Size(720, 62)
        Me.tlpColumn.TabIndex = 10
        '
        'lblColumnTsukeTsuukaji
        '
        Me.lblColumnTsukeTsuukaji.AutoSize = True
        Me.lblColumnTsukeTsuukaji.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.lblColumnTsukeTsuukaji.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tlpColumn.SetColumnSpan(Me.lblColumnTsukeTsuukaji, 4)
        Me.lblColumnTsukeTsuukaji.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnTsukeTsuukaji.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnTsukeTsuukaji.Location = New System.Drawing.Point(401, 1)
        Me.lblColumnTsukeTsuukaji.Margin = New System.Windows.Forms.Padding(0)
        Me.lblColumnTsukeTsuukaji.Name = "lblColumnTsukeTsuukaji"
        Me.lblColumnTsukeTsuukaji.Size = New System.Drawing.Size(318, 20)
        Me.lblColumnTsukeTsuukaji.TabIndex = 15
        Me.lblColumnTsukeTsuukaji.Text = "付け @@ｍｍ @@ 通過時"
        Me.lblColumnTsukeTsuukaji.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnHikiTsuukaji
        '
        Me.lblColumnHikiTsuukaji.AutoSize = True
        Me.lblColumnHikiTsuukaji.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblColumnHikiTsuukaji.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tlpColumn.SetColumnSpan(Me.lblColumnHikiTsuukaji, 4)
        Me.lblColumnHikiTsuukaji.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnHikiTsuukaji.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnHikiTsuukaji.Location = New System.Drawing.Point(109, 1)
        Me.lblColumnHikiTsuukaji.Margin = New System.Windows.Forms.Padding(0)
        Me.lblColumnHikiTsuukaji.Name = "lblColumnHikiTsuukaji"
        Me.lblColumnHikiTsuukaji.Size = New System.Drawing.Size(291, 20)
        Me.lblColumnHikiTsuukaji.TabIndex = 14
        Me.lblColumnHikiTsuukaji.Text = "引き @@mm @@ 通過時"
        Me.lblColumnHikiTsuukaji.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbxKatenary
        '
        Me.gbxKatenary.Controls.Add(Me.TableLayoutPanel1)
        Me.gbxKatenary.Controls.Add(Me.tlpColumn)
        Me.gbxKatenary.Controls.Add(Me.dgvKatenary)
        Me.gbxKatenary.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxKatenary.Location = New System.Drawing.Point(8, 7)
        Me.gbxKatenary.Name = "gbxKatenary"
        Me.gbxKatenary.Size = New System.Drawing.Size(736, 632)
        Me.gbxKatenary.TabIndex = 0
        Me.gbxKatenary.TabStop = False
        Me.gbxKatenary.Text = "カテナリー角、金車接触角の検討"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 10
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Label14, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAlphaH1Max, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAlphaH2Max, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAlphaHMax, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFaiHMax, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAlphaT1Max, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAlphaT2Max, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAlphaTMax, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFaiTMax, 9, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 596)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(720, 22)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'lblAlphaH1Max
        '
        Me.lblAlphaH1Max.AutoSize = True
        Me.lblAlphaH1Max.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAlphaH1Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlphaH1Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlphaH1Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAlphaH1Max.Location = New System.Drawing.Point(109, 1)
        Me.lblAlphaH1Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblAlphaH1Max.Name = "lblAlphaH1Max"
        Me.lblAlphaH1Max.Size = New System.Drawing.Size(72, 20)
        Me.lblAlphaH1Max.TabIndex = 12
        Me.lblAlphaH1Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAlphaH2Max
        '
        Me.lblAlphaH2Max.AutoSize = True
        Me.lblAlphaH2Max.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAlphaH2Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlphaH2Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlphaH2Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAlphaH2Max.Location = New System.Drawing.Point(182, 1)
        Me.lblAlphaH2Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblAlphaH2Max.Name = "lblAlphaH2Max"
        Me.lblAlphaH2Max.Size = New System.Drawing.Size(72, 20)
        Me.lblAlphaH2Max.TabIndex = 12
        Me.lblAlphaH2Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAlphaHMax
        '
        Me.lblAlphaHMax.AutoSize = True
        Me.lblAlphaHMax.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAlphaHMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlphaHMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlphaHMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAlphaHMax.Location = New System.Drawing.Point(255, 1)
        Me.lblAlphaHMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblAlphaHMax.Name = "lblAlphaHMax"
        Me.lblAlphaHMax.Size = New System.Drawing.Size(72, 20)
        Me.lblAlphaHMax.TabIndex = 12
        Me.lblAlphaHMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFaiHMax
        '
        Me.lblFaiHMax.AutoSize = True
        Me.lblFaiHMax.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFaiHMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFaiHMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFaiHMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFaiHMax.Location = New System.Drawing.Point(328, 1)
        Me.lblFaiHMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFaiHMax.Name = "lblFaiHMax"
        Me.lblFaiHMax.Size = New System.Drawing.Size(72, 20)
        Me.lblFaiHMax.TabIndex = 12
        Me.lblFaiHMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAlphaT1Max
        '
        Me.lblAlphaT1Max.AutoSize = True
        Me.lblAlphaT1Max.BackColor = System.Drawing.Color.White
        Me.lblAlphaT1Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlphaT1Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlphaT1Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAlphaT1Max.Location = New System.Drawing.Point(401, 1)
        Me.lblAlphaT1Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblAlphaT1Max.Name = "lblAlphaT1Max"
        Me.lblAlphaT1Max.Size = New System.Drawing.Size(72, 20)
        Me.lblAlphaT1Max.TabIndex = 12
        Me.lblAlphaT1Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAlphaT2Max
        '
        Me.lblAlphaT2Max.AutoSize = True
        Me.lblAlphaT2Max.BackColor = System.Drawing.Color.White
        Me.lblAlphaT2Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlphaT2Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlphaT2Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAlphaT2Max.Location = New System.Drawing.Point(474, 1)
        Me.lblAlphaT2Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblAlphaT2Max.Name = "lblAlphaT2Max"
        Me.lblAlphaT2Max.Size = New System.Drawing.Size(72, 20)
        Me.lblAlphaT2Max.TabIndex = 12
        Me.lblAlphaT2Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAlphaTMax
        '
        Me.lblAlphaTMax.AutoSize = True
        Me.lblAlphaTMax.BackColor = System.Drawing.Color.White
        Me.lblAlphaTMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlphaTMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlphaTMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAlphaTMax.Location = New System.Drawing.Point(547, 1)
        Me.lblAlphaTMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblAlphaTMax.Name = "lblAlphaTMax"
        Me.lblAlphaTMax.Size = New System.Drawing.Size(72, 20)
        Me.lblAlphaTMax.TabIndex = 12
        Me.lblAlphaTMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFaiTMax
        '
        Me.lblFaiTMax.AutoSize = True
        Me.lblFaiTMax.BackColor = System.Drawing.Color.White
        Me.lblFaiTMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFaiTMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFaiTMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFaiTMax.Location = New System.Drawing.Point(620, 1)
        Me.lblFaiTMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFaiTMax.Name = "lblFaiTMax"
        Me.lblFaiTMax.Size = New System.Drawing.Size(99, 20)
        Me.lblFaiTMax.TabIndex = 12
        Me.lblFaiTMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgvKatenary
        '
        Me.dgvKatenary.AllowUserToAddRows = False
        Me.dgvKatenary.AllowUserToDeleteRows = False
        Me.dgvKatenary.AllowUserToResizeColumns = False
        Me.dgvKatenary.AllowUserToResizeRows = False
        Me.dgvKatenary.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKatenary.ColumnHeadersVisible = False
        Me.dgvKatenary.EnterFocus = DMSylerexSekou.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvKatenary.Location = New System.Drawing.Point(8, 88)
        Me.dgvKatenary.MultiSelect = False
        Me.dgvKatenary.Name = "dgvKatenary"
        Me.dgvKatenary.ReadOnly = True
        Me.dgvKatenary.RightLeftFocus = DMSylerexSekou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.dgvKatenary.RowHeadersWidth = 38
        Me.dgvKatenary.RowTemplate.Height = 21
        Me.dgvKatenary.ShowRowNumber = True
        Me.dgvKatenary.Size = New System.Drawing.Size(720, 508)
        Me.dgvKatenary.TabIndex = 0
        Me.dgvKatenary.TabStop = False
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(144, 31)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "印　刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnPre
        '
        Me.btnPre.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPre.Location = New System.Drawing.Point(144, 16)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(75, 23)
        Me.btnPre.TabIndex = 0
        Me.btnPre.Text = "各種検討へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnPre)
        Me.GroupBox2.Location = New System.Drawing.Point(752, 591)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(232, 48)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Panel5)
        Me.GroupBox1.Controls.Add(Panel1)
        Me.GroupBox1.Location = New System.Drawing.Point(752, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 521)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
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
        'gbxPrint
        '
        Me.gbxPrint.Controls.Add(Me.btnPrint)
        Me.gbxPrint.Controls.Add(Me.rdoCgs)
        Me.gbxPrint.Controls.Add(Me.rdoSi)
        Me.gbxPrint.Location = New System.Drawing.Point(752, 528)
        Me.gbxPrint.Name = "gbxPrint"
        Me.gbxPrint.Size = New System.Drawing.Size(232, 64)
        Me.gbxPrint.TabIndex = 3
        Me.gbxPrint.TabStop = False
        '
        'rdoCgs
        '
        Me.rdoCgs.AutoSize = True
        Me.rdoCgs.ForeColor = System.Drawing.Color.Blue
        Me.rdoCgs.Location = New System.Drawing.Point(24, 40)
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
        Me.rdoSi.Location = New System.Drawing.Point(24, 16)
        Me.rdoSi.Name = "rdoSi"
        Me.rdoSi.Size = New System.Drawing.Size(71, 16)
        Me.rdoSi.TabIndex = 0
        Me.rdoSi.TabStop = True
        Me.rdoSi.Text = "SI単位系"
        Me.rdoSi.UseVisualStyleBackColor = True
        '
        'FrmK_EKKKSK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 647)
        Me.Controls.Add(Me.gbxPrint)
        Me.Controls.Add(Me.gbxKatenary)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmK_EKKKSK"
        Me.Text = "架線施工設計計算・延線(カテナリー角、金車接触角(抱き角)の検討)"
        Panel5.ResumeLayout(False)
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        Panel1.ResumeLayout(False)
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Me.tlpColumn.ResumeLayout(False)
        Me.tlpColumn.PerformLayout()
        Me.gbxKatenary.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.dgvKatenary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.gbxPrint.ResumeLayout(False)
        Me.gbxPrint.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents tlpColumn As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblMinKatenaryHTettou As System.Windows.Forms.Label
    Friend WithEvents lblKinsyaSKakuHTettou As System.Windows.Forms.Label
    Friend WithEvents lblKatenaryT As System.Windows.Forms.Label
    Private WithEvents dgvKatenary As DMSylerexSekou.DataGridView_Cust
    Private WithEvents gbxKatenary As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents btnPre As System.Windows.Forms.Button
    Private WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblTsukeTsuukaji As System.Windows.Forms.Label
    Friend WithEvents lblHikiTsuukaji As System.Windows.Forms.Label
    Friend WithEvents lblKinsyaSKakuTTettou As System.Windows.Forms.Label
    Friend WithEvents lblMinKatenaryTTettou As System.Windows.Forms.Label
    Private WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblAlphaH1Max As System.Windows.Forms.Label
    Friend WithEvents lblAlphaH2Max As System.Windows.Forms.Label
    Friend WithEvents lblAlphaHMax As System.Windows.Forms.Label
    Friend WithEvents lblFaiHMax As System.Windows.Forms.Label
    Friend WithEvents lblAlphaT1Max As System.Windows.Forms.Label
    Friend WithEvents lblAlphaT2Max As System.Windows.Forms.Label
    Friend WithEvents lblAlphaTMax As System.Windows.Forms.Label
    Friend WithEvents lblFaiTMax As System.Windows.Forms.Label
    Friend WithEvents lblColumnTsukeTsuukaji As System.Windows.Forms.Label
    Friend WithEvents lblColumnHikiTsuukaji As System.Windows.Forms.Label
    Friend WithEvents gbxPrint As System.Windows.Forms.GroupBox
    Private WithEvents rdoCgs As System.Windows.Forms.RadioButton
    Private WithEvents rdoSi As System.Windows.Forms.RadioButton
End Class
