<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmK_KKKKSK
    Inherits System.Windows.Forms.Form

    'Form は dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.lblKariageHoukouValue = New System.Windows.Forms.Label
        Me.lblArmValue = New System.Windows.Forms.Label
        Me.lblAlphaDMax = New System.Windows.Forms.Label
        Me.lblKinsyaWeightValue = New System.Windows.Forms.Label
        Me.lblMinKatenaryTettouValue = New System.Windows.Forms.Label
        Me.btnPrint = New System.Windows.Forms.Button
        Me.tlpColumn = New System.Windows.Forms.TableLayoutPanel
        Me.gbxKKKKSK = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblAlphaEMax = New System.Windows.Forms.Label
        Me.lblAlphaMax = New System.Windows.Forms.Label
        Me.lblFaiMax = New System.Windows.Forms.Label
        Me.dgvKKYK = New DMSylerexSekou.DataGridView_Cust
        Me.btnPre = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblMaxKinsyaSessyokuTettouValue = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gbxPrint = New System.Windows.Forms.GroupBox
        Me.rdoCgs = New System.Windows.Forms.RadioButton
        Me.rdoSi = New System.Windows.Forms.RadioButton
        Dim lblColumnNo As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblColumnAlphaE As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblColumnAlphaD As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblColumnAlpha As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblArm As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblKinsyaWeight As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblMinKatenaryTettou As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblVt As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblVw As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblV As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblColumnFai As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblMaxKinsyaSessyokuTettou As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Me.tlpColumn.SuspendLayout()
        Me.gbxKKKKSK.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgvKKYK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gbxPrint.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblColumnNo
        '
        lblColumnNo.AutoSize = True
        lblColumnNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnNo.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnNo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnNo.Location = New System.Drawing.Point(39, 1)
        lblColumnNo.Margin = New System.Windows.Forms.Padding(0)
        lblColumnNo.Name = "lblColumnNo"
        lblColumnNo.Size = New System.Drawing.Size(69, 44)
        lblColumnNo.TabIndex = 12
        lblColumnNo.Text = "鉄塔番号"
        lblColumnNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnAlphaE
        '
        lblColumnAlphaE.AutoSize = True
        lblColumnAlphaE.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnAlphaE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnAlphaE.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnAlphaE.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnAlphaE.Location = New System.Drawing.Point(208, 1)
        lblColumnAlphaE.Margin = New System.Windows.Forms.Padding(0)
        lblColumnAlphaE.Name = "lblColumnAlphaE"
        lblColumnAlphaE.Size = New System.Drawing.Size(99, 44)
        lblColumnAlphaE.TabIndex = 12
        lblColumnAlphaE.Text = "エンジン場側" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "カテナリー角[°]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（αe）"
        lblColumnAlphaE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnAlphaD
        '
        lblColumnAlphaD.AutoSize = True
        lblColumnAlphaD.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnAlphaD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnAlphaD.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnAlphaD.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnAlphaD.Location = New System.Drawing.Point(109, 1)
        lblColumnAlphaD.Margin = New System.Windows.Forms.Padding(0)
        lblColumnAlphaD.Name = "lblColumnAlphaD"
        lblColumnAlphaD.Size = New System.Drawing.Size(98, 44)
        lblColumnAlphaD.TabIndex = 12
        lblColumnAlphaD.Text = "ドラム場側" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "カテナリー角[°]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（αd）"
        lblColumnAlphaD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnAlpha
        '
        lblColumnAlpha.AutoSize = True
        lblColumnAlpha.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnAlpha.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnAlpha.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnAlpha.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnAlpha.Location = New System.Drawing.Point(308, 1)
        lblColumnAlpha.Margin = New System.Windows.Forms.Padding(0)
        lblColumnAlpha.Name = "lblColumnAlpha"
        lblColumnAlpha.Size = New System.Drawing.Size(99, 44)
        lblColumnAlpha.TabIndex = 12
        lblColumnAlpha.Text = "カテナリー角" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[°]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（α）"
        lblColumnAlpha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel1.SetColumnSpan(Label1, 2)
        Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.Location = New System.Drawing.Point(1, 1)
        Label1.Margin = New System.Windows.Forms.Padding(0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(107, 23)
        Label1.TabIndex = 12
        Label1.Text = "最大値"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label4.Location = New System.Drawing.Point(32, 496)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(169, 13)
        Label4.TabIndex = 13
        Label4.Text = "α = αd + αe （°）"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label3.Location = New System.Drawing.Point(32, 424)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(247, 13)
        Label3.TabIndex = 13
        Label3.Text = "仮上げ方向・・・・・・・・・・・"
        '
        'lblArm
        '
        lblArm.AutoSize = True
        lblArm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblArm.Location = New System.Drawing.Point(32, 384)
        lblArm.Name = "lblArm"
        lblArm.Size = New System.Drawing.Size(247, 13)
        lblArm.TabIndex = 11
        lblArm.Text = "仮上げアーム・・・・・・・・・・"
        '
        'lblKinsyaWeight
        '
        lblKinsyaWeight.AutoSize = True
        lblKinsyaWeight.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKinsyaWeight.Location = New System.Drawing.Point(32, 336)
        lblKinsyaWeight.Name = "lblKinsyaWeight"
        lblKinsyaWeight.Size = New System.Drawing.Size(106, 13)
        lblKinsyaWeight.TabIndex = 8
        lblKinsyaWeight.Text = "金車重量 KG："
        '
        'lblMinKatenaryTettou
        '
        lblMinKatenaryTettou.AutoSize = True
        lblMinKatenaryTettou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMinKatenaryTettou.Location = New System.Drawing.Point(32, 224)
        lblMinKatenaryTettou.Name = "lblMinKatenaryTettou"
        lblMinKatenaryTettou.Size = New System.Drawing.Size(262, 13)
        lblMinKatenaryTettou.TabIndex = 6
        lblMinKatenaryTettou.Text = "最小カテナリー角発生鉄塔・・・・・"
        '
        'lblVt
        '
        lblVt.AutoSize = True
        lblVt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblVt.Location = New System.Drawing.Point(32, 136)
        lblVt.Name = "lblVt"
        lblVt.Size = New System.Drawing.Size(316, 13)
        lblVt.TabIndex = 5
        lblVt.Text = "（αe ： エンジン場側カテナリー角（°））"
        '
        'lblVw
        '
        lblVw.AutoSize = True
        lblVw.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblVw.Location = New System.Drawing.Point(32, 104)
        lblVw.Name = "lblVw"
        lblVw.Size = New System.Drawing.Size(301, 13)
        lblVw.TabIndex = 4
        lblVw.Text = "（αd ： ドラム場側カテナリー角（°））"
        '
        'lblV
        '
        lblV.AutoSize = True
        lblV.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblV.Location = New System.Drawing.Point(32, 72)
        lblV.Name = "lblV"
        lblV.Size = New System.Drawing.Size(188, 13)
        lblV.TabIndex = 3
        lblV.Text = "α ： カテナリー角（°）"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label5.Location = New System.Drawing.Point(32, 168)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(173, 13)
        Label5.TabIndex = 3
        Label5.Text = "φ ： 金車接触角（°）"
        '
        'lblColumnFai
        '
        lblColumnFai.AutoSize = True
        lblColumnFai.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnFai.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnFai.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnFai.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnFai.Location = New System.Drawing.Point(408, 1)
        lblColumnFai.Margin = New System.Windows.Forms.Padding(0)
        lblColumnFai.Name = "lblColumnFai"
        lblColumnFai.Size = New System.Drawing.Size(111, 44)
        lblColumnFai.TabIndex = 12
        lblColumnFai.Text = "金車接触角" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[°]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（φ）"
        lblColumnFai.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxKinsyaSessyokuTettou
        '
        lblMaxKinsyaSessyokuTettou.AutoSize = True
        lblMaxKinsyaSessyokuTettou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMaxKinsyaSessyokuTettou.Location = New System.Drawing.Point(32, 256)
        lblMaxKinsyaSessyokuTettou.Name = "lblMaxKinsyaSessyokuTettou"
        lblMaxKinsyaSessyokuTettou.Size = New System.Drawing.Size(262, 13)
        lblMaxKinsyaSessyokuTettou.TabIndex = 15
        lblMaxKinsyaSessyokuTettou.Text = "最大金車接触角発生鉄塔・・・・・・"
        '
        'lblKariageHoukouValue
        '
        Me.lblKariageHoukouValue.AutoSize = True
        Me.lblKariageHoukouValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariageHoukouValue.Location = New System.Drawing.Point(288, 424)
        Me.lblKariageHoukouValue.Name = "lblKariageHoukouValue"
        Me.lblKariageHoukouValue.Size = New System.Drawing.Size(108, 13)
        Me.lblKariageHoukouValue.TabIndex = 14
        Me.lblKariageHoukouValue.Text = "(@)―――>(@)"
        '
        'lblArmValue
        '
        Me.lblArmValue.AutoSize = True
        Me.lblArmValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblArmValue.Location = New System.Drawing.Point(288, 384)
        Me.lblArmValue.Name = "lblArmValue"
        Me.lblArmValue.Size = New System.Drawing.Size(68, 13)
        Me.lblArmValue.TabIndex = 12
        Me.lblArmValue.Text = "@@アーム"
        '
        'lblAlphaDMax
        '
        Me.lblAlphaDMax.AutoSize = True
        Me.lblAlphaDMax.BackColor = System.Drawing.Color.White
        Me.lblAlphaDMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlphaDMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlphaDMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAlphaDMax.Location = New System.Drawing.Point(109, 1)
        Me.lblAlphaDMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblAlphaDMax.Name = "lblAlphaDMax"
        Me.lblAlphaDMax.Size = New System.Drawing.Size(98, 23)
        Me.lblAlphaDMax.TabIndex = 12
        Me.lblAlphaDMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKinsyaWeightValue
        '
        Me.lblKinsyaWeightValue.AutoSize = True
        Me.lblKinsyaWeightValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinsyaWeightValue.Location = New System.Drawing.Point(136, 336)
        Me.lblKinsyaWeightValue.Name = "lblKinsyaWeightValue"
        Me.lblKinsyaWeightValue.Size = New System.Drawing.Size(63, 13)
        Me.lblKinsyaWeightValue.TabIndex = 8
        Me.lblKinsyaWeightValue.Text = "@@@(kg)"
        '
        'lblMinKatenaryTettouValue
        '
        Me.lblMinKatenaryTettouValue.AutoSize = True
        Me.lblMinKatenaryTettouValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinKatenaryTettouValue.Location = New System.Drawing.Point(304, 224)
        Me.lblMinKatenaryTettouValue.Name = "lblMinKatenaryTettouValue"
        Me.lblMinKatenaryTettouValue.Size = New System.Drawing.Size(79, 13)
        Me.lblMinKatenaryTettouValue.TabIndex = 7
        Me.lblMinKatenaryTettouValue.Text = "No.@@@@@@"
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(200, 48)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "印　刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'tlpColumn
        '
        Me.tlpColumn.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tlpColumn.ColumnCount = 6
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpColumn.Controls.Add(lblColumnNo, 1, 0)
        Me.tlpColumn.Controls.Add(lblColumnAlphaD, 2, 0)
        Me.tlpColumn.Controls.Add(lblColumnAlphaE, 3, 0)
        Me.tlpColumn.Controls.Add(lblColumnAlpha, 4, 0)
        Me.tlpColumn.Controls.Add(lblColumnFai, 5, 0)
        Me.tlpColumn.Location = New System.Drawing.Point(8, 26)
        Me.tlpColumn.Name = "tlpColumn"
        Me.tlpColumn.RowCount = 1
        Me.tlpColumn.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpColumn.Size = New System.Drawing.Size(520, 46)
        Me.tlpColumn.TabIndex = 10
        '
        'gbxKKKKSK
        '
        Me.gbxKKKKSK.Controls.Add(Me.TableLayoutPanel1)
        Me.gbxKKKKSK.Controls.Add(Me.tlpColumn)
        Me.gbxKKKKSK.Controls.Add(Me.dgvKKYK)
        Me.gbxKKKKSK.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxKKKKSK.Location = New System.Drawing.Point(8, 7)
        Me.gbxKKKKSK.Name = "gbxKKKKSK"
        Me.gbxKKKKSK.Size = New System.Drawing.Size(536, 632)
        Me.gbxKKKKSK.TabIndex = 0
        Me.gbxKKKKSK.TabStop = False
        Me.gbxKKKKSK.Text = "仮上げ時カテナリー角、金車接触角の検討"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAlphaDMax, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAlphaEMax, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAlphaMax, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFaiMax, 5, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 596)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(520, 25)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'lblAlphaEMax
        '
        Me.lblAlphaEMax.AutoSize = True
        Me.lblAlphaEMax.BackColor = System.Drawing.Color.White
        Me.lblAlphaEMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlphaEMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlphaEMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAlphaEMax.Location = New System.Drawing.Point(208, 1)
        Me.lblAlphaEMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblAlphaEMax.Name = "lblAlphaEMax"
        Me.lblAlphaEMax.Size = New System.Drawing.Size(99, 23)
        Me.lblAlphaEMax.TabIndex = 12
        Me.lblAlphaEMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAlphaMax
        '
        Me.lblAlphaMax.AutoSize = True
        Me.lblAlphaMax.BackColor = System.Drawing.Color.White
        Me.lblAlphaMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlphaMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlphaMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAlphaMax.Location = New System.Drawing.Point(308, 1)
        Me.lblAlphaMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblAlphaMax.Name = "lblAlphaMax"
        Me.lblAlphaMax.Size = New System.Drawing.Size(99, 23)
        Me.lblAlphaMax.TabIndex = 12
        Me.lblAlphaMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFaiMax
        '
        Me.lblFaiMax.AutoSize = True
        Me.lblFaiMax.BackColor = System.Drawing.Color.White
        Me.lblFaiMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFaiMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFaiMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFaiMax.Location = New System.Drawing.Point(408, 1)
        Me.lblFaiMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFaiMax.Name = "lblFaiMax"
        Me.lblFaiMax.Size = New System.Drawing.Size(111, 23)
        Me.lblFaiMax.TabIndex = 12
        Me.lblFaiMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgvKKYK
        '
        Me.dgvKKYK.AllowUserToAddRows = False
        Me.dgvKKYK.AllowUserToDeleteRows = False
        Me.dgvKKYK.AllowUserToResizeColumns = False
        Me.dgvKKYK.AllowUserToResizeRows = False
        Me.dgvKKYK.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKKYK.ColumnHeadersVisible = False
        Me.dgvKKYK.EnterFocus = DMSylerexSekou.DataGridView_Cust.EnterMode_Type.None
        Me.dgvKKYK.Location = New System.Drawing.Point(8, 72)
        Me.dgvKKYK.MultiSelect = False
        Me.dgvKKYK.Name = "dgvKKYK"
        Me.dgvKKYK.ReadOnly = True
        Me.dgvKKYK.RightLeftFocus = DMSylerexSekou.DataGridView_Cust.RightLeftMode_Type.None
        Me.dgvKKYK.RowHeadersWidth = 38
        Me.dgvKKYK.RowTemplate.Height = 21
        Me.dgvKKYK.ShowRowNumber = True
        Me.dgvKKYK.Size = New System.Drawing.Size(520, 524)
        Me.dgvKKYK.TabIndex = 0
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(48, 48)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(75, 23)
        Me.btnPre.TabIndex = 0
        Me.btnPre.Text = "各種検討へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblMaxKinsyaSessyokuTettouValue)
        Me.GroupBox1.Controls.Add(lblMaxKinsyaSessyokuTettou)
        Me.GroupBox1.Controls.Add(Me.lblKariageHoukouValue)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.lblArmValue)
        Me.GroupBox1.Controls.Add(lblArm)
        Me.GroupBox1.Controls.Add(Me.lblKinsyaWeightValue)
        Me.GroupBox1.Controls.Add(lblKinsyaWeight)
        Me.GroupBox1.Controls.Add(Me.lblMinKatenaryTettouValue)
        Me.GroupBox1.Controls.Add(lblMinKatenaryTettou)
        Me.GroupBox1.Controls.Add(lblVt)
        Me.GroupBox1.Controls.Add(lblVw)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(lblV)
        Me.GroupBox1.Location = New System.Drawing.Point(552, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(432, 545)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'lblMaxKinsyaSessyokuTettouValue
        '
        Me.lblMaxKinsyaSessyokuTettouValue.AutoSize = True
        Me.lblMaxKinsyaSessyokuTettouValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaxKinsyaSessyokuTettouValue.Location = New System.Drawing.Point(304, 256)
        Me.lblMaxKinsyaSessyokuTettouValue.Name = "lblMaxKinsyaSessyokuTettouValue"
        Me.lblMaxKinsyaSessyokuTettouValue.Size = New System.Drawing.Size(79, 13)
        Me.lblMaxKinsyaSessyokuTettouValue.TabIndex = 16
        Me.lblMaxKinsyaSessyokuTettouValue.Text = "No.@@@@@@"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnPre)
        Me.GroupBox2.Location = New System.Drawing.Point(848, 560)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(136, 79)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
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
        Me.gbxPrint.Location = New System.Drawing.Point(552, 559)
        Me.gbxPrint.Name = "gbxPrint"
        Me.gbxPrint.Size = New System.Drawing.Size(288, 80)
        Me.gbxPrint.TabIndex = 2
        Me.gbxPrint.TabStop = False
        '
        'rdoCgs
        '
        Me.rdoCgs.AutoSize = True
        Me.rdoCgs.ForeColor = System.Drawing.Color.Blue
        Me.rdoCgs.Location = New System.Drawing.Point(32, 51)
        Me.rdoCgs.Name = "rdoCgs"
        Me.rdoCgs.Size = New System.Drawing.Size(113, 16)
        Me.rdoCgs.TabIndex = 1
        Me.rdoCgs.TabStop = True
        Me.rdoCgs.Text = "CGS単位系 [kgf]"
        Me.rdoCgs.UseVisualStyleBackColor = True
        '
        'rdoSi
        '
        Me.rdoSi.AutoSize = True
        Me.rdoSi.ForeColor = System.Drawing.Color.Blue
        Me.rdoSi.Location = New System.Drawing.Point(32, 24)
        Me.rdoSi.Name = "rdoSi"
        Me.rdoSi.Size = New System.Drawing.Size(101, 16)
        Me.rdoSi.TabIndex = 0
        Me.rdoSi.TabStop = True
        Me.rdoSi.Text = "SI単位系 [kN]"
        Me.rdoSi.UseVisualStyleBackColor = True
        '
        'FrmK_KKKKSK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 647)
        Me.Controls.Add(Me.gbxPrint)
        Me.Controls.Add(Me.gbxKKKKSK)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmK_KKKKSK"
        Me.Text = "架線施工設計計算・仮上げ(仮上げ時カテナリー角、金車接触角の検討)"
        Me.tlpColumn.ResumeLayout(False)
        Me.tlpColumn.PerformLayout()
        Me.gbxKKKKSK.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.dgvKKYK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.gbxPrint.ResumeLayout(False)
        Me.gbxPrint.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblKariageHoukouValue As System.Windows.Forms.Label
    Friend WithEvents lblArmValue As System.Windows.Forms.Label
    Friend WithEvents lblAlphaDMax As System.Windows.Forms.Label
    Friend WithEvents lblKinsyaWeightValue As System.Windows.Forms.Label
    Friend WithEvents lblMinKatenaryTettouValue As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Private WithEvents tlpColumn As System.Windows.Forms.TableLayoutPanel
    Private WithEvents gbxKKKKSK As System.Windows.Forms.GroupBox
    Private WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblAlphaEMax As System.Windows.Forms.Label
    Friend WithEvents lblAlphaMax As System.Windows.Forms.Label
    Private WithEvents dgvKKYK As DMSylerexSekou.DataGridView_Cust
    Private WithEvents btnPre As System.Windows.Forms.Button
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblFaiMax As System.Windows.Forms.Label
    Friend WithEvents lblMaxKinsyaSessyokuTettouValue As System.Windows.Forms.Label
    Friend WithEvents gbxPrint As System.Windows.Forms.GroupBox
    Private WithEvents rdoCgs As System.Windows.Forms.RadioButton
    Private WithEvents rdoSi As System.Windows.Forms.RadioButton
End Class
