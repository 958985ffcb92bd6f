<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmK_KKDRT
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.lblDRopeAnritsu = New System.Windows.Forms.Label()
        Me.cmbWire = New DMPowerLine.ComboBox_Cust()
        Me.lblAnritsuValue = New System.Windows.Forms.Label()
        Me.lblKDRopeMaxTValue = New System.Windows.Forms.Label()
        Me.lblRopeSKajyuuValue = New System.Windows.Forms.Label()
        Me.lblColumnG = New System.Windows.Forms.Label()
        Me.lblG = New System.Windows.Forms.Label()
        Me.lblSouteiMaxWind = New System.Windows.Forms.Label()
        Me.gpbbtn = New System.Windows.Forms.GroupBox()
        Me.btnPre = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.lblKariageHoukouValue = New System.Windows.Forms.Label()
        Me.gpbKKDRT = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblVMax = New System.Windows.Forms.Label()
        Me.lblHMax = New System.Windows.Forms.Label()
        Me.lblGMax = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblColumnV = New System.Windows.Forms.Label()
        Me.lblColumnH = New System.Windows.Forms.Label()
        Me.dgvKKDRT = New DMSylerexSekou.DataGridView_Cust()
        Me.pnlKariageGo = New System.Windows.Forms.Panel()
        Me.lblSouteiMaxWindValue = New System.Windows.Forms.Label()
        Me.lblPLDanseiKeisuuValue = New System.Windows.Forms.Label()
        Me.lblPLDanseiKeisuu = New System.Windows.Forms.Label()
        Me.lblArmValue = New System.Windows.Forms.Label()
        Me.lblKinsyaWeightValue = New System.Windows.Forms.Label()
        Me.lblMaxDRopeTTettouValue = New System.Windows.Forms.Label()
        Me.lblH = New System.Windows.Forms.Label()
        Me.lblV = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gbxPrint = New System.Windows.Forms.GroupBox()
        Me.rdoCgs = New System.Windows.Forms.RadioButton()
        Me.rdoSi = New System.Windows.Forms.RadioButton()
        Dim Label2 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim lblAnritsu As System.Windows.Forms.Label
        Dim lblArm As System.Windows.Forms.Label
        Dim lblKDRopeMaxT As System.Windows.Forms.Label
        Dim lblKinsyaWeight As System.Windows.Forms.Label
        Dim lblMaxSKajyuuTettou As System.Windows.Forms.Label
        Dim lblRopeSKajyuu As System.Windows.Forms.Label
        Dim Panel1 As System.Windows.Forms.Panel
        Dim Panel2 As System.Windows.Forms.Panel
        Panel1 = New System.Windows.Forms.Panel()
        Panel2 = New System.Windows.Forms.Panel()
        lblAnritsu = New System.Windows.Forms.Label()
        lblKDRopeMaxT = New System.Windows.Forms.Label()
        lblRopeSKajyuu = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        lblArm = New System.Windows.Forms.Label()
        lblKinsyaWeight = New System.Windows.Forms.Label()
        lblMaxSKajyuuTettou = New System.Windows.Forms.Label()
        Panel1.SuspendLayout()
        Panel2.SuspendLayout()
        Me.gpbbtn.SuspendLayout()
        Me.gpbKKDRT.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.dgvKKDRT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKariageGo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbxPrint.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(198, Byte), Integer))
        Panel1.Controls.Add(Panel2)
        Panel1.Location = New System.Drawing.Point(48, 360)
        Panel1.Name = "Panel1"
        Panel1.Padding = New System.Windows.Forms.Padding(3)
        Panel1.Size = New System.Drawing.Size(336, 168)
        Panel1.TabIndex = 16
        '
        'Panel2
        '
        Panel2.BackColor = System.Drawing.Color.White
        Panel2.Controls.Add(Me.lblResult)
        Panel2.Controls.Add(Me.lblDRopeAnritsu)
        Panel2.Controls.Add(Me.cmbWire)
        Panel2.Controls.Add(Me.lblAnritsuValue)
        Panel2.Controls.Add(Me.lblKDRopeMaxTValue)
        Panel2.Controls.Add(Me.lblRopeSKajyuuValue)
        Panel2.Controls.Add(lblAnritsu)
        Panel2.Controls.Add(lblKDRopeMaxT)
        Panel2.Controls.Add(lblRopeSKajyuu)
        Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Panel2.Location = New System.Drawing.Point(3, 3)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(330, 162)
        Panel2.TabIndex = 0
        '
        'lblResult
        '
        Me.lblResult.AutoSize = True
        Me.lblResult.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblResult.Location = New System.Drawing.Point(48, 136)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(149, 12)
        Me.lblResult.TabIndex = 0
        Me.lblResult.Text = "sf = @@@ ≧ @@@ ・・・OK"
        Me.lblResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDRopeAnritsu
        '
        Me.lblDRopeAnritsu.AutoSize = True
        Me.lblDRopeAnritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDRopeAnritsu.Location = New System.Drawing.Point(84, 8)
        Me.lblDRopeAnritsu.Name = "lblDRopeAnritsu"
        Me.lblDRopeAnritsu.Size = New System.Drawing.Size(163, 12)
        Me.lblDRopeAnritsu.TabIndex = 4
        Me.lblDRopeAnritsu.Text = "* 台付けロープの安全率 *"
        '
        'cmbWire
        '
        Me.cmbWire.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWire.FormattingEnabled = True
        Me.cmbWire.Location = New System.Drawing.Point(29, 24)
        Me.cmbWire.Name = "cmbWire"
        Me.cmbWire.Size = New System.Drawing.Size(275, 20)
        Me.cmbWire.TabIndex = 3
        '
        'lblAnritsuValue
        '
        Me.lblAnritsuValue.AutoSize = True
        Me.lblAnritsuValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAnritsuValue.Location = New System.Drawing.Point(168, 114)
        Me.lblAnritsuValue.Name = "lblAnritsuValue"
        Me.lblAnritsuValue.Size = New System.Drawing.Size(23, 12)
        Me.lblAnritsuValue.TabIndex = 0
        Me.lblAnritsuValue.Text = "@@@"
        Me.lblAnritsuValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKDRopeMaxTValue
        '
        Me.lblKDRopeMaxTValue.AutoSize = True
        Me.lblKDRopeMaxTValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKDRopeMaxTValue.Location = New System.Drawing.Point(200, 80)
        Me.lblKDRopeMaxTValue.Name = "lblKDRopeMaxTValue"
        Me.lblKDRopeMaxTValue.Size = New System.Drawing.Size(101, 12)
        Me.lblKDRopeMaxTValue.TabIndex = 0
        Me.lblKDRopeMaxTValue.Text = "Gmax = @@@ [kgf]"
        Me.lblKDRopeMaxTValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRopeSKajyuuValue
        '
        Me.lblRopeSKajyuuValue.AutoSize = True
        Me.lblRopeSKajyuuValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRopeSKajyuuValue.Location = New System.Drawing.Point(144, 58)
        Me.lblRopeSKajyuuValue.Name = "lblRopeSKajyuuValue"
        Me.lblRopeSKajyuuValue.Size = New System.Drawing.Size(59, 12)
        Me.lblRopeSKajyuuValue.TabIndex = 0
        Me.lblRopeSKajyuuValue.Text = "@@@ [kgf]"
        Me.lblRopeSKajyuuValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnritsu
        '
        lblAnritsu.AutoSize = True
        lblAnritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblAnritsu.Location = New System.Drawing.Point(32, 114)
        lblAnritsu.Name = "lblAnritsu"
        lblAnritsu.Size = New System.Drawing.Size(137, 12)
        lblAnritsu.TabIndex = 0
        lblAnritsu.Text = "安全率 sf = T / Gmax ="
        lblAnritsu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKDRopeMaxT
        '
        lblKDRopeMaxT.AutoSize = True
        lblKDRopeMaxT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKDRopeMaxT.Location = New System.Drawing.Point(32, 82)
        lblKDRopeMaxT.Name = "lblKDRopeMaxT"
        lblKDRopeMaxT.Size = New System.Drawing.Size(149, 12)
        lblKDRopeMaxT.TabIndex = 0
        lblKDRopeMaxT.Text = "最大金車台付けロープ張力"
        lblKDRopeMaxT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRopeSKajyuu
        '
        lblRopeSKajyuu.AutoSize = True
        lblRopeSKajyuu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRopeSKajyuu.Location = New System.Drawing.Point(32, 58)
        lblRopeSKajyuu.Name = "lblRopeSKajyuu"
        lblRopeSKajyuu.Size = New System.Drawing.Size(113, 12)
        lblRopeSKajyuu.TabIndex = 0
        lblRopeSKajyuu.Text = "ロープ切断荷重 T ="
        lblRopeSKajyuu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Label4, 2)
        Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label4.Location = New System.Drawing.Point(1, 1)
        Label4.Margin = New System.Windows.Forms.Padding(0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(107, 23)
        Label4.TabIndex = 12
        Label4.Text = "最大値"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.Location = New System.Drawing.Point(39, 1)
        Label2.Margin = New System.Windows.Forms.Padding(0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(69, 44)
        Label2.TabIndex = 12
        Label2.Text = "鉄塔番号"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label9.Location = New System.Drawing.Point(32, 336)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(247, 13)
        Label9.TabIndex = 13
        Label9.Text = "仮上げ方向・・・・・・・・・・・"
        '
        'lblArm
        '
        lblArm.AutoSize = True
        lblArm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblArm.Location = New System.Drawing.Point(32, 296)
        lblArm.Name = "lblArm"
        lblArm.Size = New System.Drawing.Size(247, 13)
        lblArm.TabIndex = 11
        lblArm.Text = "仮上げアーム・・・・・・・・・・"
        '
        'lblKinsyaWeight
        '
        lblKinsyaWeight.AutoSize = True
        lblKinsyaWeight.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKinsyaWeight.Location = New System.Drawing.Point(32, 256)
        lblKinsyaWeight.Name = "lblKinsyaWeight"
        lblKinsyaWeight.Size = New System.Drawing.Size(121, 13)
        lblKinsyaWeight.TabIndex = 8
        lblKinsyaWeight.Text = "金車　重量 KG："
        '
        'lblMaxSKajyuuTettou
        '
        lblMaxSKajyuuTettou.AutoSize = True
        lblMaxSKajyuuTettou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMaxSKajyuuTettou.Location = New System.Drawing.Point(32, 208)
        lblMaxSKajyuuTettou.Name = "lblMaxSKajyuuTettou"
        lblMaxSKajyuuTettou.Size = New System.Drawing.Size(262, 13)
        lblMaxSKajyuuTettou.TabIndex = 6
        lblMaxSKajyuuTettou.Text = "最大台付けロープ張力発生鉄塔・・・"
        '
        'lblColumnG
        '
        Me.lblColumnG.AutoSize = True
        Me.lblColumnG.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblColumnG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblColumnG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnG.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnG.Location = New System.Drawing.Point(361, 1)
        Me.lblColumnG.Margin = New System.Windows.Forms.Padding(0)
        Me.lblColumnG.Name = "lblColumnG"
        Me.lblColumnG.Size = New System.Drawing.Size(158, 44)
        Me.lblColumnG.TabIndex = 12
        Me.lblColumnG.Text = "台付けロープ張力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[kgf]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(G)"
        Me.lblColumnG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG
        '
        Me.lblG.AutoSize = True
        Me.lblG.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblG.Location = New System.Drawing.Point(32, 104)
        Me.lblG.Name = "lblG"
        Me.lblG.Size = New System.Drawing.Size(204, 13)
        Me.lblG.TabIndex = 3
        Me.lblG.Text = "G：台付けロープ張力（kgf）"
        '
        'lblSouteiMaxWind
        '
        Me.lblSouteiMaxWind.AutoSize = True
        Me.lblSouteiMaxWind.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSouteiMaxWind.Location = New System.Drawing.Point(8, 8)
        Me.lblSouteiMaxWind.Name = "lblSouteiMaxWind"
        Me.lblSouteiMaxWind.Size = New System.Drawing.Size(232, 13)
        Me.lblSouteiMaxWind.TabIndex = 2
        Me.lblSouteiMaxWind.Text = "想定最大風速・・・・・・・・・"
        '
        'gpbbtn
        '
        Me.gpbbtn.Controls.Add(Me.btnPre)
        Me.gpbbtn.Location = New System.Drawing.Point(856, 560)
        Me.gpbbtn.Name = "gpbbtn"
        Me.gpbbtn.Size = New System.Drawing.Size(128, 79)
        Me.gpbbtn.TabIndex = 3
        Me.gpbbtn.TabStop = False
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(40, 48)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(75, 23)
        Me.btnPre.TabIndex = 0
        Me.btnPre.Text = "各種検討へ"
        Me.btnPre.UseVisualStyleBackColor = True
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
        'lblKariageHoukouValue
        '
        Me.lblKariageHoukouValue.AutoSize = True
        Me.lblKariageHoukouValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariageHoukouValue.Location = New System.Drawing.Point(288, 336)
        Me.lblKariageHoukouValue.Name = "lblKariageHoukouValue"
        Me.lblKariageHoukouValue.Size = New System.Drawing.Size(108, 13)
        Me.lblKariageHoukouValue.TabIndex = 14
        Me.lblKariageHoukouValue.Text = "(@)―――>(@)"
        '
        'gpbKKDRT
        '
        Me.gpbKKDRT.Controls.Add(Me.TableLayoutPanel2)
        Me.gpbKKDRT.Controls.Add(Me.TableLayoutPanel3)
        Me.gpbKKDRT.Controls.Add(Me.dgvKKDRT)
        Me.gpbKKDRT.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbKKDRT.Location = New System.Drawing.Point(8, 7)
        Me.gpbKKDRT.Name = "gpbKKDRT"
        Me.gpbKKDRT.Size = New System.Drawing.Size(536, 632)
        Me.gpbKKDRT.TabIndex = 0
        Me.gpbKKDRT.TabStop = False
        Me.gpbKKDRT.Text = "仮上げ@1金車台付けロープ張力の検討（@2風時）"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Label4, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblVMax, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblHMax, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblGMax, 4, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(8, 596)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(520, 25)
        Me.TableLayoutPanel2.TabIndex = 11
        '
        'lblVMax
        '
        Me.lblVMax.AutoSize = True
        Me.lblVMax.BackColor = System.Drawing.Color.White
        Me.lblVMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVMax.Location = New System.Drawing.Point(109, 1)
        Me.lblVMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVMax.Name = "lblVMax"
        Me.lblVMax.Size = New System.Drawing.Size(125, 23)
        Me.lblVMax.TabIndex = 12
        Me.lblVMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHMax
        '
        Me.lblHMax.AutoSize = True
        Me.lblHMax.BackColor = System.Drawing.Color.White
        Me.lblHMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHMax.Location = New System.Drawing.Point(235, 1)
        Me.lblHMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblHMax.Name = "lblHMax"
        Me.lblHMax.Size = New System.Drawing.Size(125, 23)
        Me.lblHMax.TabIndex = 12
        Me.lblHMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblGMax
        '
        Me.lblGMax.AutoSize = True
        Me.lblGMax.BackColor = System.Drawing.Color.White
        Me.lblGMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGMax.Location = New System.Drawing.Point(361, 1)
        Me.lblGMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblGMax.Name = "lblGMax"
        Me.lblGMax.Size = New System.Drawing.Size(158, 23)
        Me.lblGMax.TabIndex = 12
        Me.lblGMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Label2, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblColumnV, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblColumnH, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblColumnG, 4, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(8, 26)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(520, 46)
        Me.TableLayoutPanel3.TabIndex = 10
        '
        'lblColumnV
        '
        Me.lblColumnV.AutoSize = True
        Me.lblColumnV.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblColumnV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblColumnV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnV.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnV.Location = New System.Drawing.Point(109, 1)
        Me.lblColumnV.Margin = New System.Windows.Forms.Padding(0)
        Me.lblColumnV.Name = "lblColumnV"
        Me.lblColumnV.Size = New System.Drawing.Size(125, 44)
        Me.lblColumnV.TabIndex = 12
        Me.lblColumnV.Text = "仮上げ@垂直荷重" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[kgf]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(V)"
        Me.lblColumnV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnH
        '
        Me.lblColumnH.AutoSize = True
        Me.lblColumnH.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblColumnH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblColumnH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnH.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnH.Location = New System.Drawing.Point(235, 1)
        Me.lblColumnH.Margin = New System.Windows.Forms.Padding(0)
        Me.lblColumnH.Name = "lblColumnH"
        Me.lblColumnH.Size = New System.Drawing.Size(125, 44)
        Me.lblColumnH.TabIndex = 12
        Me.lblColumnH.Text = "仮上げ@水平横荷重" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[kgf]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(H)"
        Me.lblColumnH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgvKKDRT
        '
        Me.dgvKKDRT.AllowUserToAddRows = False
        Me.dgvKKDRT.AllowUserToDeleteRows = False
        Me.dgvKKDRT.AllowUserToResizeColumns = False
        Me.dgvKKDRT.AllowUserToResizeRows = False
        Me.dgvKKDRT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKKDRT.ColumnHeadersVisible = False
        Me.dgvKKDRT.EnterFocus = DMSylerexSekou.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvKKDRT.Location = New System.Drawing.Point(8, 72)
        Me.dgvKKDRT.MultiSelect = False
        Me.dgvKKDRT.Name = "dgvKKDRT"
        Me.dgvKKDRT.ReadOnly = True
        Me.dgvKKDRT.RightLeftFocus = DMSylerexSekou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.dgvKKDRT.RowHeadersWidth = 38
        Me.dgvKKDRT.RowTemplate.Height = 21
        Me.dgvKKDRT.ShowRowNumber = True
        Me.dgvKKDRT.Size = New System.Drawing.Size(520, 524)
        Me.dgvKKDRT.TabIndex = 0
        '
        'pnlKariageGo
        '
        Me.pnlKariageGo.Controls.Add(Me.lblSouteiMaxWind)
        Me.pnlKariageGo.Controls.Add(Me.lblSouteiMaxWindValue)
        Me.pnlKariageGo.Controls.Add(Me.lblPLDanseiKeisuuValue)
        Me.pnlKariageGo.Controls.Add(Me.lblPLDanseiKeisuu)
        Me.pnlKariageGo.Location = New System.Drawing.Point(8, 24)
        Me.pnlKariageGo.Name = "pnlKariageGo"
        Me.pnlKariageGo.Size = New System.Drawing.Size(416, 64)
        Me.pnlKariageGo.TabIndex = 15
        '
        'lblSouteiMaxWindValue
        '
        Me.lblSouteiMaxWindValue.AutoSize = True
        Me.lblSouteiMaxWindValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSouteiMaxWindValue.Location = New System.Drawing.Point(240, 8)
        Me.lblSouteiMaxWindValue.Name = "lblSouteiMaxWindValue"
        Me.lblSouteiMaxWindValue.Size = New System.Drawing.Size(63, 13)
        Me.lblSouteiMaxWindValue.TabIndex = 2
        Me.lblSouteiMaxWindValue.Text = "@@m/sec"
        '
        'lblPLDanseiKeisuuValue
        '
        Me.lblPLDanseiKeisuuValue.AutoSize = True
        Me.lblPLDanseiKeisuuValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPLDanseiKeisuuValue.Location = New System.Drawing.Point(240, 40)
        Me.lblPLDanseiKeisuuValue.Name = "lblPLDanseiKeisuuValue"
        Me.lblPLDanseiKeisuuValue.Size = New System.Drawing.Size(158, 13)
        Me.lblPLDanseiKeisuuValue.TabIndex = 2
        Me.lblPLDanseiKeisuuValue.Text = "@.@@ × 10³ kgf/mm²"
        '
        'lblPLDanseiKeisuu
        '
        Me.lblPLDanseiKeisuu.AutoSize = True
        Me.lblPLDanseiKeisuu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPLDanseiKeisuu.Location = New System.Drawing.Point(8, 40)
        Me.lblPLDanseiKeisuu.Name = "lblPLDanseiKeisuu"
        Me.lblPLDanseiKeisuu.Size = New System.Drawing.Size(232, 13)
        Me.lblPLDanseiKeisuu.TabIndex = 2
        Me.lblPLDanseiKeisuu.Text = "電力線弾性係数・・・・・・・・"
        '
        'lblArmValue
        '
        Me.lblArmValue.AutoSize = True
        Me.lblArmValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblArmValue.Location = New System.Drawing.Point(288, 296)
        Me.lblArmValue.Name = "lblArmValue"
        Me.lblArmValue.Size = New System.Drawing.Size(68, 13)
        Me.lblArmValue.TabIndex = 12
        Me.lblArmValue.Text = "@@アーム"
        '
        'lblKinsyaWeightValue
        '
        Me.lblKinsyaWeightValue.AutoSize = True
        Me.lblKinsyaWeightValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinsyaWeightValue.Location = New System.Drawing.Point(152, 256)
        Me.lblKinsyaWeightValue.Name = "lblKinsyaWeightValue"
        Me.lblKinsyaWeightValue.Size = New System.Drawing.Size(63, 13)
        Me.lblKinsyaWeightValue.TabIndex = 8
        Me.lblKinsyaWeightValue.Text = "@@@(kg)"
        '
        'lblMaxDRopeTTettouValue
        '
        Me.lblMaxDRopeTTettouValue.AutoSize = True
        Me.lblMaxDRopeTTettouValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaxDRopeTTettouValue.Location = New System.Drawing.Point(304, 208)
        Me.lblMaxDRopeTTettouValue.Name = "lblMaxDRopeTTettouValue"
        Me.lblMaxDRopeTTettouValue.Size = New System.Drawing.Size(79, 13)
        Me.lblMaxDRopeTTettouValue.TabIndex = 7
        Me.lblMaxDRopeTTettouValue.Text = "No.@@@@@@"
        '
        'lblH
        '
        Me.lblH.AutoSize = True
        Me.lblH.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblH.Location = New System.Drawing.Point(32, 168)
        Me.lblH.Name = "lblH"
        Me.lblH.Size = New System.Drawing.Size(242, 13)
        Me.lblH.TabIndex = 5
        Me.lblH.Text = "（H：仮上げ@水平横荷重（kgf））"
        '
        'lblV
        '
        Me.lblV.AutoSize = True
        Me.lblV.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblV.Location = New System.Drawing.Point(32, 136)
        Me.lblV.Name = "lblV"
        Me.lblV.Size = New System.Drawing.Size(227, 13)
        Me.lblV.TabIndex = 4
        Me.lblV.Text = "（V：仮上げ@垂直荷重（kgf））"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Panel1)
        Me.GroupBox1.Controls.Add(Me.pnlKariageGo)
        Me.GroupBox1.Controls.Add(Me.lblKariageHoukouValue)
        Me.GroupBox1.Controls.Add(Label9)
        Me.GroupBox1.Controls.Add(Me.lblArmValue)
        Me.GroupBox1.Controls.Add(lblArm)
        Me.GroupBox1.Controls.Add(Me.lblKinsyaWeightValue)
        Me.GroupBox1.Controls.Add(lblKinsyaWeight)
        Me.GroupBox1.Controls.Add(Me.lblMaxDRopeTTettouValue)
        Me.GroupBox1.Controls.Add(lblMaxSKajyuuTettou)
        Me.GroupBox1.Controls.Add(Me.lblH)
        Me.GroupBox1.Controls.Add(Me.lblV)
        Me.GroupBox1.Controls.Add(Me.lblG)
        Me.GroupBox1.Location = New System.Drawing.Point(552, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(432, 545)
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn2.HeaderText = "ロープの種類"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn3.HeaderText = "ロープ"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 42
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn4.HeaderText = "ロープの種類"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'gbxPrint
        '
        Me.gbxPrint.Controls.Add(Me.btnPrint)
        Me.gbxPrint.Controls.Add(Me.rdoCgs)
        Me.gbxPrint.Controls.Add(Me.rdoSi)
        Me.gbxPrint.Location = New System.Drawing.Point(552, 560)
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
        'FrmK_KKDRT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 647)
        Me.Controls.Add(Me.gbxPrint)
        Me.Controls.Add(Me.gpbbtn)
        Me.Controls.Add(Me.gpbKKDRT)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmK_KKDRT"
        Me.Text = "架線施工設計計算・仮上げ(仮上げ@1金車台付けロープ張力の検討（@2風時）)"
        Panel1.ResumeLayout(False)
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Me.gpbbtn.ResumeLayout(False)
        Me.gpbKKDRT.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.dgvKKDRT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKariageGo.ResumeLayout(False)
        Me.pnlKariageGo.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbxPrint.ResumeLayout(False)
        Me.gbxPrint.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents lblDRopeAnritsu As System.Windows.Forms.Label
    Friend WithEvents cmbWire As DMPowerLine.ComboBox_Cust
    Friend WithEvents lblAnritsuValue As System.Windows.Forms.Label
    Friend WithEvents lblKDRopeMaxTValue As System.Windows.Forms.Label
    Friend WithEvents lblRopeSKajyuuValue As System.Windows.Forms.Label
    Friend WithEvents lblSouteiMaxWind As System.Windows.Forms.Label
    Private WithEvents gpbbtn As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Private WithEvents btnPre As System.Windows.Forms.Button
    Private WithEvents dgvKKDRT As DMSylerexSekou.DataGridView_Cust
    Friend WithEvents lblKariageHoukouValue As System.Windows.Forms.Label
    Private WithEvents gpbKKDRT As System.Windows.Forms.GroupBox
    Private WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblVMax As System.Windows.Forms.Label
    Friend WithEvents lblHMax As System.Windows.Forms.Label
    Friend WithEvents lblGMax As System.Windows.Forms.Label
    Private WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblColumnH As System.Windows.Forms.Label
    Friend WithEvents pnlKariageGo As System.Windows.Forms.Panel
    Friend WithEvents lblSouteiMaxWindValue As System.Windows.Forms.Label
    Friend WithEvents lblPLDanseiKeisuuValue As System.Windows.Forms.Label
    Friend WithEvents lblPLDanseiKeisuu As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblArmValue As System.Windows.Forms.Label
    Friend WithEvents lblKinsyaWeightValue As System.Windows.Forms.Label
    Friend WithEvents lblMaxDRopeTTettouValue As System.Windows.Forms.Label
    Friend WithEvents lblH As System.Windows.Forms.Label
    Friend WithEvents lblV As System.Windows.Forms.Label
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblColumnV As System.Windows.Forms.Label
    Friend WithEvents gbxPrint As System.Windows.Forms.GroupBox
    Private WithEvents rdoCgs As System.Windows.Forms.RadioButton
    Private WithEvents rdoSi As System.Windows.Forms.RadioButton
    Friend WithEvents lblG As System.Windows.Forms.Label
    Friend WithEvents lblColumnG As System.Windows.Forms.Label

End Class
