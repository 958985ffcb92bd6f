<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmK_EKDRT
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label5 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Panel1 As System.Windows.Forms.Panel
        Dim Panel2 As System.Windows.Forms.Panel
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Me.lblResult = New System.Windows.Forms.Label()
        Me.lblDRopeAnritsu = New System.Windows.Forms.Label()
        Me.cmbWire = New DMPowerLine.ComboBox_Cust()
        Me.lblAnritsuValue = New System.Windows.Forms.Label()
        Me.lblKDRopeMaxTValue = New System.Windows.Forms.Label()
        Me.lblRopeSKajyuuValue = New System.Windows.Forms.Label()
        Me.lblColumnH2 = New System.Windows.Forms.Label()
        Me.lblColumnV1 = New System.Windows.Forms.Label()
        Me.lblColumnH1 = New System.Windows.Forms.Label()
        Me.lblColumnV2 = New System.Windows.Forms.Label()
        Me.lblColumnG1 = New System.Windows.Forms.Label()
        Me.lblColumnG2 = New System.Windows.Forms.Label()
        Me.lblH2 = New System.Windows.Forms.Label()
        Me.lblV2 = New System.Windows.Forms.Label()
        Me.lblG2 = New System.Windows.Forms.Label()
        Me.lblH1 = New System.Windows.Forms.Label()
        Me.lblV1 = New System.Windows.Forms.Label()
        Me.lblG1 = New System.Windows.Forms.Label()
        Me.gbxSylerexKinsyaDaitsukeT = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblH2Max = New System.Windows.Forms.Label()
        Me.lblV1Max = New System.Windows.Forms.Label()
        Me.lblH1Max = New System.Windows.Forms.Label()
        Me.lblV2Max = New System.Windows.Forms.Label()
        Me.lblG1Max = New System.Windows.Forms.Label()
        Me.lblG2Max = New System.Windows.Forms.Label()
        Me.tlpColumn = New System.Windows.Forms.TableLayoutPanel()
        Me.dgvDRopeTension = New DMSylerexSekou.DataGridView_Cust()
        Me.btnPre = New System.Windows.Forms.Button()
        Me.gpbBtn = New System.Windows.Forms.GroupBox()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.lblHTsuukaji = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblMaxDT2Tettou = New System.Windows.Forms.Label()
        Me.lblMaxDT1Tettou = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gbxPrint = New System.Windows.Forms.GroupBox()
        Me.rdoCgs = New System.Windows.Forms.RadioButton()
        Me.rdoSi = New System.Windows.Forms.RadioButton()
        Label5 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Panel1 = New System.Windows.Forms.Panel()
        Panel2 = New System.Windows.Forms.Panel()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Panel1.SuspendLayout()
        Panel2.SuspendLayout()
        Me.gbxSylerexKinsyaDaitsukeT.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tlpColumn.SuspendLayout()
        CType(Me.dgvDRopeTension, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBtn.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbxPrint.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel1.SetColumnSpan(Label5, 2)
        Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label5.Location = New System.Drawing.Point(1, 1)
        Label5.Margin = New System.Windows.Forms.Padding(0)
        Label5.Name = "Label1"
        Label5.Size = New System.Drawing.Size(107, 23)
        Label5.TabIndex = 12
        Label5.Text = "最大値"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.Location = New System.Drawing.Point(39, 1)
        Label2.Margin = New System.Windows.Forms.Padding(0)
        Label2.Name = "lblColumnNo"
        Label2.Size = New System.Drawing.Size(69, 44)
        Label2.TabIndex = 12
        Label2.Text = "鉄塔番号"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label4.Location = New System.Drawing.Point(24, 304)
        Label4.Name = "lblMaxDT2"
        Label4.Size = New System.Drawing.Size(187, 13)
        Label4.TabIndex = 2
        Label4.Text = "・最大台付け張力発生鉄塔"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label8.Location = New System.Drawing.Point(24, 232)
        Label8.Name = "lblMaxDT1"
        Label8.Size = New System.Drawing.Size(187, 13)
        Label8.TabIndex = 2
        Label8.Text = "・最大台付け張力発生鉄塔"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label11.ForeColor = System.Drawing.Color.Blue
        Label11.Location = New System.Drawing.Point(10, 208)
        Label11.Name = "lblSTsuukaji"
        Label11.Size = New System.Drawing.Size(190, 13)
        Label11.TabIndex = 2
        Label11.Text = "V1、H1、G1：接続点通過時"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label10.Location = New System.Drawing.Point(9, 144)
        Label10.Name = "lblSYK"
        Label10.Size = New System.Drawing.Size(214, 13)
        Label10.TabIndex = 2
        Label10.Text = "<< 　　水 平 横 荷 重　　>>"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label9.Location = New System.Drawing.Point(10, 80)
        Label9.Name = "lblSK"
        Label9.Size = New System.Drawing.Size(213, 13)
        Label9.TabIndex = 2
        Label9.Text = "<<　　　垂 直 荷 重　　　>>"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label6.Location = New System.Drawing.Point(9, 16)
        Label6.Name = "lblDRT"
        Label6.Size = New System.Drawing.Size(215, 13)
        Label6.TabIndex = 2
        Label6.Text = "<<台 付 け ロ ー プ 荷 重>>"
        '
        'Panel1
        '
        Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(198, Byte), Integer))
        Panel1.Controls.Add(Panel2)
        Panel1.Location = New System.Drawing.Point(8, 352)
        Panel1.Name = "Panel1"
        Panel1.Padding = New System.Windows.Forms.Padding(3)
        Panel1.Size = New System.Drawing.Size(216, 168)
        Panel1.TabIndex = 6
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
        Panel2.Controls.Add(Label12)
        Panel2.Controls.Add(Label13)
        Panel2.Controls.Add(Label14)
        Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Panel2.Location = New System.Drawing.Point(3, 3)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(210, 162)
        Panel2.TabIndex = 0
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label12.Location = New System.Drawing.Point(8, 122)
        Label12.Name = "lblAnritsu"
        Label12.Size = New System.Drawing.Size(137, 12)
        Label12.TabIndex = 0
        Label12.Text = "安全率 sf = T / Gmax ="
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label13.Location = New System.Drawing.Point(8, 82)
        Label13.Name = "lblKDRopeMaxT"
        Label13.Size = New System.Drawing.Size(149, 12)
        Label13.TabIndex = 0
        Label13.Text = "最大金車台付けロープ張力"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label14.Location = New System.Drawing.Point(8, 58)
        Label14.Name = "lblRopeSKajyuu"
        Label14.Size = New System.Drawing.Size(113, 12)
        Label14.TabIndex = 0
        Label14.Text = "ロープ切断荷重 T ="
        '
        'lblResult
        '
        Me.lblResult.AutoSize = True
        Me.lblResult.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblResult.Location = New System.Drawing.Point(24, 144)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(149, 12)
        Me.lblResult.TabIndex = 0
        Me.lblResult.Text = "sf = @@@ ≧ @@@ ・・・OK"
        '
        'lblDRopeAnritsu
        '
        Me.lblDRopeAnritsu.AutoSize = True
        Me.lblDRopeAnritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDRopeAnritsu.Location = New System.Drawing.Point(24, 8)
        Me.lblDRopeAnritsu.Name = "lblDRopeAnritsu"
        Me.lblDRopeAnritsu.Size = New System.Drawing.Size(163, 12)
        Me.lblDRopeAnritsu.TabIndex = 4
        Me.lblDRopeAnritsu.Text = "* 台付けロープの安全率 *"
        '
        'cmbWire
        '
        Me.cmbWire.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWire.FormattingEnabled = True
        Me.cmbWire.Location = New System.Drawing.Point(5, 24)
        Me.cmbWire.Name = "cmbWire"
        Me.cmbWire.Size = New System.Drawing.Size(200, 20)
        Me.cmbWire.TabIndex = 3
        '
        'lblAnritsuValue
        '
        Me.lblAnritsuValue.AutoSize = True
        Me.lblAnritsuValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAnritsuValue.Location = New System.Drawing.Point(144, 122)
        Me.lblAnritsuValue.Name = "lblAnritsuValue"
        Me.lblAnritsuValue.Size = New System.Drawing.Size(23, 12)
        Me.lblAnritsuValue.TabIndex = 0
        Me.lblAnritsuValue.Text = "@@@"
        '
        'lblKDRopeMaxTValue
        '
        Me.lblKDRopeMaxTValue.AutoSize = True
        Me.lblKDRopeMaxTValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKDRopeMaxTValue.Location = New System.Drawing.Point(80, 98)
        Me.lblKDRopeMaxTValue.Name = "lblKDRopeMaxTValue"
        Me.lblKDRopeMaxTValue.Size = New System.Drawing.Size(101, 12)
        Me.lblKDRopeMaxTValue.TabIndex = 0
        Me.lblKDRopeMaxTValue.Text = "Gmax = @@@ [kgf]"
        '
        'lblRopeSKajyuuValue
        '
        Me.lblRopeSKajyuuValue.AutoSize = True
        Me.lblRopeSKajyuuValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRopeSKajyuuValue.Location = New System.Drawing.Point(120, 58)
        Me.lblRopeSKajyuuValue.Name = "lblRopeSKajyuuValue"
        Me.lblRopeSKajyuuValue.Size = New System.Drawing.Size(59, 12)
        Me.lblRopeSKajyuuValue.TabIndex = 0
        Me.lblRopeSKajyuuValue.Text = "@@@ [kgf]"
        '
        'lblColumnH2
        '
        Me.lblColumnH2.AutoSize = True
        Me.lblColumnH2.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblColumnH2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblColumnH2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnH2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnH2.Location = New System.Drawing.Point(501, 1)
        Me.lblColumnH2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblColumnH2.Name = "lblColumnH2"
        Me.lblColumnH2.Size = New System.Drawing.Size(97, 44)
        Me.lblColumnH2.TabIndex = 12
        Me.lblColumnH2.Text = "水平横荷重" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ kgf ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(H2)"
        Me.lblColumnH2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnV1
        '
        Me.lblColumnV1.AutoSize = True
        Me.lblColumnV1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblColumnV1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblColumnV1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnV1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnV1.Location = New System.Drawing.Point(109, 1)
        Me.lblColumnV1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblColumnV1.Name = "lblColumnV1"
        Me.lblColumnV1.Size = New System.Drawing.Size(97, 44)
        Me.lblColumnV1.TabIndex = 12
        Me.lblColumnV1.Text = "垂直荷重" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ kgf ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(V1)"
        Me.lblColumnV1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnH1
        '
        Me.lblColumnH1.AutoSize = True
        Me.lblColumnH1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblColumnH1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblColumnH1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnH1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnH1.Location = New System.Drawing.Point(207, 1)
        Me.lblColumnH1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblColumnH1.Name = "lblColumnH1"
        Me.lblColumnH1.Size = New System.Drawing.Size(97, 44)
        Me.lblColumnH1.TabIndex = 12
        Me.lblColumnH1.Text = "水平横荷重" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ kgf ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(H1)"
        Me.lblColumnH1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnV2
        '
        Me.lblColumnV2.AutoSize = True
        Me.lblColumnV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblColumnV2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblColumnV2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnV2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnV2.Location = New System.Drawing.Point(403, 1)
        Me.lblColumnV2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblColumnV2.Name = "lblColumnV2"
        Me.lblColumnV2.Size = New System.Drawing.Size(97, 44)
        Me.lblColumnV2.TabIndex = 12
        Me.lblColumnV2.Text = "垂直荷重" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ kgf ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(V2)"
        Me.lblColumnV2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnG1
        '
        Me.lblColumnG1.AutoSize = True
        Me.lblColumnG1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblColumnG1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblColumnG1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnG1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnG1.Location = New System.Drawing.Point(305, 1)
        Me.lblColumnG1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblColumnG1.Name = "lblColumnG1"
        Me.lblColumnG1.Size = New System.Drawing.Size(97, 44)
        Me.lblColumnG1.TabIndex = 12
        Me.lblColumnG1.Text = "台付けロープ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "張力 [ kgf ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(G1)"
        Me.lblColumnG1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnG2
        '
        Me.lblColumnG2.AutoSize = True
        Me.lblColumnG2.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblColumnG2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblColumnG2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnG2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnG2.Location = New System.Drawing.Point(599, 1)
        Me.lblColumnG2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblColumnG2.Name = "lblColumnG2"
        Me.lblColumnG2.Size = New System.Drawing.Size(120, 44)
        Me.lblColumnG2.TabIndex = 12
        Me.lblColumnG2.Text = "台付けロープ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "張力 [ kgf ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(G2)"
        Me.lblColumnG2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblH2
        '
        Me.lblH2.AutoSize = True
        Me.lblH2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblH2.Location = New System.Drawing.Point(72, 184)
        Me.lblH2.Name = "lblH2"
        Me.lblH2.Size = New System.Drawing.Size(87, 13)
        Me.lblH2.TabIndex = 2
        Me.lblH2.Text = "H2 [ kgf ]"
        '
        'lblV2
        '
        Me.lblV2.AutoSize = True
        Me.lblV2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblV2.Location = New System.Drawing.Point(72, 120)
        Me.lblV2.Name = "lblV2"
        Me.lblV2.Size = New System.Drawing.Size(87, 13)
        Me.lblV2.TabIndex = 2
        Me.lblV2.Text = "V2 [ kgf ]"
        '
        'lblG2
        '
        Me.lblG2.AutoSize = True
        Me.lblG2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblG2.Location = New System.Drawing.Point(72, 56)
        Me.lblG2.Name = "lblG2"
        Me.lblG2.Size = New System.Drawing.Size(87, 13)
        Me.lblG2.TabIndex = 2
        Me.lblG2.Text = "G2 [ kgf ]"
        '
        'lblH1
        '
        Me.lblH1.AutoSize = True
        Me.lblH1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblH1.Location = New System.Drawing.Point(72, 168)
        Me.lblH1.Name = "lblH1"
        Me.lblH1.Size = New System.Drawing.Size(87, 13)
        Me.lblH1.TabIndex = 2
        Me.lblH1.Text = "H1 [ kgf ]"
        '
        'lblV1
        '
        Me.lblV1.AutoSize = True
        Me.lblV1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblV1.Location = New System.Drawing.Point(72, 104)
        Me.lblV1.Name = "lblV1"
        Me.lblV1.Size = New System.Drawing.Size(87, 13)
        Me.lblV1.TabIndex = 2
        Me.lblV1.Text = "V1 [ kgf ]"
        '
        'lblG1
        '
        Me.lblG1.AutoSize = True
        Me.lblG1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblG1.Location = New System.Drawing.Point(72, 40)
        Me.lblG1.Name = "lblG1"
        Me.lblG1.Size = New System.Drawing.Size(87, 13)
        Me.lblG1.TabIndex = 2
        Me.lblG1.Text = "G1 [ kgf ]"
        '
        'gbxSylerexKinsyaDaitsukeT
        '
        Me.gbxSylerexKinsyaDaitsukeT.Controls.Add(Me.TableLayoutPanel1)
        Me.gbxSylerexKinsyaDaitsukeT.Controls.Add(Me.tlpColumn)
        Me.gbxSylerexKinsyaDaitsukeT.Controls.Add(Me.dgvDRopeTension)
        Me.gbxSylerexKinsyaDaitsukeT.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxSylerexKinsyaDaitsukeT.Location = New System.Drawing.Point(8, 7)
        Me.gbxSylerexKinsyaDaitsukeT.Name = "gbxSylerexKinsyaDaitsukeT"
        Me.gbxSylerexKinsyaDaitsukeT.Size = New System.Drawing.Size(736, 632)
        Me.gbxSylerexKinsyaDaitsukeT.TabIndex = 0
        Me.gbxSylerexKinsyaDaitsukeT.TabStop = False
        Me.gbxSylerexKinsyaDaitsukeT.Text = "延線金車台付けロープ張力の検討"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 8
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Label5, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblH2Max, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblV1Max, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblH1Max, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblV2Max, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblG1Max, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblG2Max, 7, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 596)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(720, 25)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'lblH2Max
        '
        Me.lblH2Max.AutoSize = True
        Me.lblH2Max.BackColor = System.Drawing.Color.White
        Me.lblH2Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH2Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblH2Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblH2Max.Location = New System.Drawing.Point(501, 1)
        Me.lblH2Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblH2Max.Name = "lblH2Max"
        Me.lblH2Max.Size = New System.Drawing.Size(97, 23)
        Me.lblH2Max.TabIndex = 12
        Me.lblH2Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblV1Max
        '
        Me.lblV1Max.AutoSize = True
        Me.lblV1Max.BackColor = System.Drawing.Color.White
        Me.lblV1Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblV1Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblV1Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblV1Max.Location = New System.Drawing.Point(109, 1)
        Me.lblV1Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblV1Max.Name = "lblV1Max"
        Me.lblV1Max.Size = New System.Drawing.Size(97, 23)
        Me.lblV1Max.TabIndex = 12
        Me.lblV1Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblH1Max
        '
        Me.lblH1Max.AutoSize = True
        Me.lblH1Max.BackColor = System.Drawing.Color.White
        Me.lblH1Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH1Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblH1Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblH1Max.Location = New System.Drawing.Point(207, 1)
        Me.lblH1Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblH1Max.Name = "lblH1Max"
        Me.lblH1Max.Size = New System.Drawing.Size(97, 23)
        Me.lblH1Max.TabIndex = 12
        Me.lblH1Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblV2Max
        '
        Me.lblV2Max.AutoSize = True
        Me.lblV2Max.BackColor = System.Drawing.Color.White
        Me.lblV2Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblV2Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblV2Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblV2Max.Location = New System.Drawing.Point(403, 1)
        Me.lblV2Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblV2Max.Name = "lblV2Max"
        Me.lblV2Max.Size = New System.Drawing.Size(97, 23)
        Me.lblV2Max.TabIndex = 12
        Me.lblV2Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblG1Max
        '
        Me.lblG1Max.AutoSize = True
        Me.lblG1Max.BackColor = System.Drawing.Color.White
        Me.lblG1Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblG1Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblG1Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblG1Max.Location = New System.Drawing.Point(305, 1)
        Me.lblG1Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblG1Max.Name = "lblG1Max"
        Me.lblG1Max.Size = New System.Drawing.Size(97, 23)
        Me.lblG1Max.TabIndex = 12
        Me.lblG1Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblG2Max
        '
        Me.lblG2Max.AutoSize = True
        Me.lblG2Max.BackColor = System.Drawing.Color.White
        Me.lblG2Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblG2Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblG2Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblG2Max.Location = New System.Drawing.Point(599, 1)
        Me.lblG2Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblG2Max.Name = "lblG2Max"
        Me.lblG2Max.Size = New System.Drawing.Size(120, 23)
        Me.lblG2Max.TabIndex = 12
        Me.lblG2Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tlpColumn
        '
        Me.tlpColumn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tlpColumn.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tlpColumn.ColumnCount = 8
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpColumn.Controls.Add(Label2, 1, 0)
        Me.tlpColumn.Controls.Add(Me.lblColumnH2, 6, 0)
        Me.tlpColumn.Controls.Add(Me.lblColumnV1, 2, 0)
        Me.tlpColumn.Controls.Add(Me.lblColumnH1, 3, 0)
        Me.tlpColumn.Controls.Add(Me.lblColumnV2, 5, 0)
        Me.tlpColumn.Controls.Add(Me.lblColumnG1, 4, 0)
        Me.tlpColumn.Controls.Add(Me.lblColumnG2, 7, 0)
        Me.tlpColumn.Location = New System.Drawing.Point(8, 26)
        Me.tlpColumn.Name = "tlpColumn"
        Me.tlpColumn.RowCount = 1
        Me.tlpColumn.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpColumn.Size = New System.Drawing.Size(720, 46)
        Me.tlpColumn.TabIndex = 10
        '
        'dgvDRopeTension
        '
        Me.dgvDRopeTension.AllowUserToAddRows = False
        Me.dgvDRopeTension.AllowUserToDeleteRows = False
        Me.dgvDRopeTension.AllowUserToResizeColumns = False
        Me.dgvDRopeTension.AllowUserToResizeRows = False
        Me.dgvDRopeTension.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDRopeTension.ColumnHeadersVisible = False
        Me.dgvDRopeTension.EnterFocus = DMSylerexSekou.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvDRopeTension.Location = New System.Drawing.Point(8, 72)
        Me.dgvDRopeTension.MultiSelect = False
        Me.dgvDRopeTension.Name = "dgvDRopeTension"
        Me.dgvDRopeTension.ReadOnly = True
        Me.dgvDRopeTension.RightLeftFocus = DMSylerexSekou.DataGridView_Cust.RightLeftMode_Type.None
        Me.dgvDRopeTension.RowHeadersWidth = 38
        Me.dgvDRopeTension.RowTemplate.Height = 21
        Me.dgvDRopeTension.ShowRowNumber = True
        Me.dgvDRopeTension.Size = New System.Drawing.Size(720, 524)
        Me.dgvDRopeTension.TabIndex = 0
        Me.dgvDRopeTension.TabStop = False
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(144, 11)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(75, 23)
        Me.btnPre.TabIndex = 0
        Me.btnPre.Text = "各種検討へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'gpbBtn
        '
        Me.gpbBtn.Controls.Add(Me.btnPre)
        Me.gpbBtn.Location = New System.Drawing.Point(752, 600)
        Me.gpbBtn.Name = "gpbBtn"
        Me.gpbBtn.Size = New System.Drawing.Size(232, 39)
        Me.gpbBtn.TabIndex = 3
        Me.gpbBtn.TabStop = False
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(144, 32)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "印　刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'lblHTsuukaji
        '
        Me.lblHTsuukaji.AutoSize = True
        Me.lblHTsuukaji.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHTsuukaji.ForeColor = System.Drawing.Color.Green
        Me.lblHTsuukaji.Location = New System.Drawing.Point(12, 280)
        Me.lblHTsuukaji.Name = "lblHTsuukaji"
        Me.lblHTsuukaji.Size = New System.Drawing.Size(169, 13)
        Me.lblHTsuukaji.TabIndex = 2
        Me.lblHTsuukaji.Text = "V2、H2、G2：@@@通過時"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Panel1)
        Me.GroupBox1.Controls.Add(Me.lblHTsuukaji)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Me.lblMaxDT2Tettou)
        Me.GroupBox1.Controls.Add(Me.lblMaxDT1Tettou)
        Me.GroupBox1.Controls.Add(Label8)
        Me.GroupBox1.Controls.Add(Label11)
        Me.GroupBox1.Controls.Add(Me.lblH2)
        Me.GroupBox1.Controls.Add(Me.lblV2)
        Me.GroupBox1.Controls.Add(Me.lblG2)
        Me.GroupBox1.Controls.Add(Me.lblH1)
        Me.GroupBox1.Controls.Add(Me.lblV1)
        Me.GroupBox1.Controls.Add(Me.lblG1)
        Me.GroupBox1.Controls.Add(Label10)
        Me.GroupBox1.Controls.Add(Label9)
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(752, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 529)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'lblMaxDT2Tettou
        '
        Me.lblMaxDT2Tettou.AutoSize = True
        Me.lblMaxDT2Tettou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaxDT2Tettou.Location = New System.Drawing.Point(40, 328)
        Me.lblMaxDT2Tettou.Name = "lblMaxDT2Tettou"
        Me.lblMaxDT2Tettou.Size = New System.Drawing.Size(162, 13)
        Me.lblMaxDT2Tettou.TabIndex = 2
        Me.lblMaxDT2Tettou.Text = "・・・・・ No.@@@@@@"
        '
        'lblMaxDT1Tettou
        '
        Me.lblMaxDT1Tettou.AutoSize = True
        Me.lblMaxDT1Tettou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaxDT1Tettou.Location = New System.Drawing.Point(40, 256)
        Me.lblMaxDT1Tettou.Name = "lblMaxDT1Tettou"
        Me.lblMaxDT1Tettou.Size = New System.Drawing.Size(162, 13)
        Me.lblMaxDT1Tettou.TabIndex = 2
        Me.lblMaxDT1Tettou.Text = "・・・・・ No.@@@@@@"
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
        Me.gbxPrint.Location = New System.Drawing.Point(752, 536)
        Me.gbxPrint.Name = "gbxPrint"
        Me.gbxPrint.Size = New System.Drawing.Size(232, 64)
        Me.gbxPrint.TabIndex = 2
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
        'FrmK_EKDRT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 647)
        Me.Controls.Add(Me.gbxPrint)
        Me.Controls.Add(Me.gbxSylerexKinsyaDaitsukeT)
        Me.Controls.Add(Me.gpbBtn)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmK_EKDRT"
        Me.Text = "架線施工設計計算・延線(延線金車台付けロープ張力の検討)"
        Panel1.ResumeLayout(False)
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Me.gbxSylerexKinsyaDaitsukeT.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.tlpColumn.ResumeLayout(False)
        Me.tlpColumn.PerformLayout()
        CType(Me.dgvDRopeTension, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBtn.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbxPrint.ResumeLayout(False)
        Me.gbxPrint.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents gbxSylerexKinsyaDaitsukeT As System.Windows.Forms.GroupBox
    Private WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblH2Max As System.Windows.Forms.Label
    Friend WithEvents lblV1Max As System.Windows.Forms.Label
    Friend WithEvents lblH1Max As System.Windows.Forms.Label
    Friend WithEvents lblV2Max As System.Windows.Forms.Label
    Friend WithEvents lblG1Max As System.Windows.Forms.Label
    Friend WithEvents lblG2Max As System.Windows.Forms.Label
    Private WithEvents tlpColumn As System.Windows.Forms.TableLayoutPanel
    Private WithEvents dgvDRopeTension As DMSylerexSekou.DataGridView_Cust
    Private WithEvents btnPre As System.Windows.Forms.Button
    Private WithEvents gpbBtn As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents lblHTsuukaji As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMaxDT2Tettou As System.Windows.Forms.Label
    Friend WithEvents lblMaxDT1Tettou As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblDRopeAnritsu As System.Windows.Forms.Label
    Friend WithEvents cmbWire As DMPowerLine.ComboBox_Cust
    Friend WithEvents lblRopeSKajyuuValue As System.Windows.Forms.Label
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents lblAnritsuValue As System.Windows.Forms.Label
    Friend WithEvents lblKDRopeMaxTValue As System.Windows.Forms.Label
    Friend WithEvents lblColumnH2 As System.Windows.Forms.Label
    Friend WithEvents lblColumnV1 As System.Windows.Forms.Label
    Friend WithEvents lblColumnH1 As System.Windows.Forms.Label
    Friend WithEvents lblColumnV2 As System.Windows.Forms.Label
    Friend WithEvents lblColumnG1 As System.Windows.Forms.Label
    Friend WithEvents lblColumnG2 As System.Windows.Forms.Label
    Friend WithEvents lblH2 As System.Windows.Forms.Label
    Friend WithEvents lblV2 As System.Windows.Forms.Label
    Friend WithEvents lblG2 As System.Windows.Forms.Label
    Friend WithEvents lblH1 As System.Windows.Forms.Label
    Friend WithEvents lblV1 As System.Windows.Forms.Label
    Friend WithEvents lblG1 As System.Windows.Forms.Label
    Friend WithEvents gbxPrint As System.Windows.Forms.GroupBox
    Private WithEvents rdoCgs As System.Windows.Forms.RadioButton
    Private WithEvents rdoSi As System.Windows.Forms.RadioButton
End Class
