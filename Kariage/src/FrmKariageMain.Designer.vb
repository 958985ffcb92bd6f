Partial Class FrmKariageMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Label1 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim lbldCN As System.Windows.Forms.Label
        Dim lblhCN As System.Windows.Forms.Label
        Dim lblKNoCN As System.Windows.Forms.Label
        Dim lblNoNoCN As System.Windows.Forms.Label
        Dim lblSCN As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmKariageMain))
        Me.lblTkoCN = New System.Windows.Forms.Label
        Me.lblTko = New System.Windows.Forms.Label
        Me.lblKinsyaCodeAnzenritsu = New System.Windows.Forms.Label
        Me.lblSagyouinWeight = New System.Windows.Forms.Label
        Me.lblKinsyaWeight = New System.Windows.Forms.Label
        Me.lblShijitenKouteisa = New System.Windows.Forms.Label
        Me.lblKariageKinsenT = New System.Windows.Forms.Label
        Me.lblKariageKansokuKeikanNo = New System.Windows.Forms.Label
        Me.lblKariageArm = New System.Windows.Forms.Label
        Me.lblKariageHoukou = New System.Windows.Forms.Label
        Me.lblKariageStartKeikanNo = New System.Windows.Forms.Label
        Me.lblKansokuTemp = New System.Windows.Forms.Label
        Me.lblKansokuKeikanKinsenT = New System.Windows.Forms.Label
        Me.gpbSekkei01 = New System.Windows.Forms.GroupBox
        Me.cmbPowerLine = New DMPowerLine.ComboBox_Cust
        Me.lblPowerLine = New System.Windows.Forms.Label
        Me.txtKinsyaCodeAnzenritsu = New DMPowerLine.TextBox_Cust
        Me.txtSagyouinWeight = New DMPowerLine.TextBox_Cust
        Me.txtKinsyaWeight = New DMPowerLine.TextBox_Cust
        Me.cmbDoujiKariageJyousuu = New DMPowerLine.ComboBox_Cust
        Me.cmbShijitenKouteisa = New DMPowerLine.ComboBox_Cust
        Me.lblDoujiKariageJyousuu = New System.Windows.Forms.Label
        Me.rtxtHelp = New System.Windows.Forms.RichTextBox
        Me.gpbMessage = New System.Windows.Forms.GroupBox
        Me.tsmVerInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.gpbResult = New System.Windows.Forms.GroupBox
        Me.tlpClmName = New System.Windows.Forms.TableLayoutPanel
        Me.dgvResult = New DMSylerexSekou.DataGridView_Cust
        Me.gpb01 = New System.Windows.Forms.GroupBox
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnTest = New System.Windows.Forms.Button
        Me.btnChangeInput = New System.Windows.Forms.Button
        Me.btnCalc = New System.Windows.Forms.Button
        Me.btnKentou = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.tsmHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.tspWireMainte = New System.Windows.Forms.ToolStripMenuItem
        Me.tspCut = New System.Windows.Forms.ToolStripMenuItem
        Me.tspCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tspPowerLineMainte = New System.Windows.Forms.ToolStripMenuItem
        Me.tspPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.tspAllClear = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmTool = New System.Windows.Forms.ToolStripMenuItem
        Me.tspTaniTrans = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.tspSaveSetting = New System.Windows.Forms.ToolStripMenuItem
        Me.tspAutoSaveSetting = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.msp = New System.Windows.Forms.MenuStrip
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem
        Me.tspCalc = New System.Windows.Forms.ToolStripMenuItem
        Me.tspKentou = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tspFileOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.tspFileSave = New System.Windows.Forms.ToolStripMenuItem
        Me.tspFileOverWrite = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tspChangeInput = New System.Windows.Forms.ToolStripMenuItem
        Me.tspPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tspClose = New System.Windows.Forms.ToolStripMenuItem
        Me.gpb02 = New System.Windows.Forms.GroupBox
        Me.gpbSekkei02 = New System.Windows.Forms.GroupBox
        Me.txtKansokuTemp = New DMPowerLine.TextBox_Cust
        Me.cmbKariageHoukou = New DMPowerLine.ComboBox_Cust
        Me.txtKariageStartKeikanNo = New DMPowerLine.TextBox_Cust
        Me.txtKansokuKeikanKinsenT = New DMPowerLine.TextBox_Cust
        Me.txtKariageKinsyaTeikou = New DMPowerLine.TextBox_Cust
        Me.txtKariageKinsenT = New DMPowerLine.TextBox_Cust
        Me.txtKariageKansokuKeikanNo = New DMPowerLine.TextBox_Cust
        Me.cmbKariageArm = New DMPowerLine.ComboBox_Cust
        Me.lblKariageKinsyaTeikou = New System.Windows.Forms.Label
        Me.gpbLineName = New System.Windows.Forms.GroupBox
        Me.txtLineName = New DMPowerLine.TextBox_Cust
        Me.gpbTani = New System.Windows.Forms.GroupBox
        Me.rdoCgs = New System.Windows.Forms.RadioButton
        Me.rdoSi = New System.Windows.Forms.RadioButton
        Me.gpbFile = New System.Windows.Forms.GroupBox
        Me.btnFileSave = New System.Windows.Forms.Button
        Me.btnFileOpen = New System.Windows.Forms.Button
        Me.gpbCalc = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdoPrintCgs = New System.Windows.Forms.RadioButton
        Me.rdoPrintSi = New System.Windows.Forms.RadioButton
        lblNoNoCN = New System.Windows.Forms.Label
        lblhCN = New System.Windows.Forms.Label
        lblSCN = New System.Windows.Forms.Label
        lbldCN = New System.Windows.Forms.Label
        lblKNoCN = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Me.gpbSekkei01.SuspendLayout()
        Me.gpbMessage.SuspendLayout()
        Me.gpbResult.SuspendLayout()
        Me.tlpClmName.SuspendLayout()
        CType(Me.dgvResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpb01.SuspendLayout()
        Me.msp.SuspendLayout()
        Me.gpb02.SuspendLayout()
        Me.gpbSekkei02.SuspendLayout()
        Me.gpbLineName.SuspendLayout()
        Me.gpbTani.SuspendLayout()
        Me.gpbFile.SuspendLayout()
        Me.gpbCalc.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblNoNoCN
        '
        lblNoNoCN.AutoSize = True
        lblNoNoCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblNoNoCN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblNoNoCN.Dock = System.Windows.Forms.DockStyle.Fill
        lblNoNoCN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblNoNoCN.Location = New System.Drawing.Point(65, 1)
        lblNoNoCN.Margin = New System.Windows.Forms.Padding(0)
        lblNoNoCN.Name = "lblNoNoCN"
        lblNoNoCN.Size = New System.Drawing.Size(119, 22)
        lblNoNoCN.TabIndex = 12
        lblNoNoCN.Text = "鉄塔～鉄塔"
        lblNoNoCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblhCN
        '
        lblhCN.AutoSize = True
        lblhCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblhCN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblhCN.Dock = System.Windows.Forms.DockStyle.Fill
        lblhCN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblhCN.Location = New System.Drawing.Point(185, 1)
        lblhCN.Margin = New System.Windows.Forms.Padding(0)
        lblhCN.Name = "lblhCN"
        lblhCN.Size = New System.Drawing.Size(64, 22)
        lblhCN.TabIndex = 12
        lblhCN.Text = "h [m]"
        lblhCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSCN
        '
        lblSCN.AutoSize = True
        lblSCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblSCN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblSCN.Dock = System.Windows.Forms.DockStyle.Fill
        lblSCN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSCN.Location = New System.Drawing.Point(250, 1)
        lblSCN.Margin = New System.Windows.Forms.Padding(0)
        lblSCN.Name = "lblSCN"
        lblSCN.Size = New System.Drawing.Size(64, 22)
        lblSCN.TabIndex = 12
        lblSCN.Text = "S [m]"
        lblSCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbldCN
        '
        lbldCN.AutoSize = True
        lbldCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lbldCN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbldCN.Dock = System.Windows.Forms.DockStyle.Fill
        lbldCN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lbldCN.Location = New System.Drawing.Point(395, 1)
        lbldCN.Margin = New System.Windows.Forms.Padding(0)
        lbldCN.Name = "lbldCN"
        lbldCN.Size = New System.Drawing.Size(92, 22)
        lbldCN.TabIndex = 12
        lbldCN.Text = "d [m]"
        lbldCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKNoCN
        '
        lblKNoCN.AutoSize = True
        lblKNoCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblKNoCN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKNoCN.Dock = System.Windows.Forms.DockStyle.Fill
        lblKNoCN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKNoCN.Location = New System.Drawing.Point(25, 1)
        lblKNoCN.Margin = New System.Windows.Forms.Padding(0)
        lblKNoCN.Name = "lblKNoCN"
        lblKNoCN.Size = New System.Drawing.Size(39, 22)
        lblKNoCN.TabIndex = 12
        lblKNoCN.Text = "KNo"
        lblKNoCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label13.Location = New System.Drawing.Point(440, 24)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(47, 12)
        Label13.TabIndex = 13
        Label13.Text = "d：弛度"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label11.Location = New System.Drawing.Point(224, 24)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(59, 12)
        Label11.TabIndex = 15
        Label11.Text = "S：径間長"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label10.Location = New System.Drawing.Point(112, 24)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(95, 12)
        Label10.TabIndex = 12
        Label10.Text = "h：支持点高低差"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label9.Location = New System.Drawing.Point(16, 24)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(83, 12)
        Label9.TabIndex = 11
        Label9.Text = "KNo：径間番号"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(16, 18)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(59, 12)
        Label1.TabIndex = 2
        Label1.Text = "線路名 ："
        '
        'lblTkoCN
        '
        Me.lblTkoCN.AutoSize = True
        Me.lblTkoCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblTkoCN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTkoCN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTkoCN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTkoCN.Location = New System.Drawing.Point(315, 1)
        Me.lblTkoCN.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTkoCN.Name = "lblTkoCN"
        Me.lblTkoCN.Size = New System.Drawing.Size(79, 22)
        Me.lblTkoCN.TabIndex = 12
        Me.lblTkoCN.Text = "Tko [kgf]"
        Me.lblTkoCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTko
        '
        Me.lblTko.AutoSize = True
        Me.lblTko.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTko.Location = New System.Drawing.Point(296, 24)
        Me.lblTko.Name = "lblTko"
        Me.lblTko.Size = New System.Drawing.Size(131, 12)
        Me.lblTko.TabIndex = 14
        Me.lblTko.Text = "Tko：仮上げ時水平張力"
        '
        'lblKinsyaCodeAnzenritsu
        '
        Me.lblKinsyaCodeAnzenritsu.AutoSize = True
        Me.lblKinsyaCodeAnzenritsu.Location = New System.Drawing.Point(40, 147)
        Me.lblKinsyaCodeAnzenritsu.Name = "lblKinsyaCodeAnzenritsu"
        Me.lblKinsyaCodeAnzenritsu.Size = New System.Drawing.Size(323, 12)
        Me.lblKinsyaCodeAnzenritsu.TabIndex = 0
        Me.lblKinsyaCodeAnzenritsu.Text = "金車コードの安全率 ・・・・・・・・・・・・・・・・・"
        '
        'lblSagyouinWeight
        '
        Me.lblSagyouinWeight.AutoSize = True
        Me.lblSagyouinWeight.Location = New System.Drawing.Point(40, 75)
        Me.lblSagyouinWeight.Name = "lblSagyouinWeight"
        Me.lblSagyouinWeight.Size = New System.Drawing.Size(323, 12)
        Me.lblSagyouinWeight.TabIndex = 0
        Me.lblSagyouinWeight.Text = "鉄塔アームが負担する作業員重量[kg] ・・・・・・・・・"
        '
        'lblKinsyaWeight
        '
        Me.lblKinsyaWeight.AutoSize = True
        Me.lblKinsyaWeight.Location = New System.Drawing.Point(40, 51)
        Me.lblKinsyaWeight.Name = "lblKinsyaWeight"
        Me.lblKinsyaWeight.Size = New System.Drawing.Size(323, 12)
        Me.lblKinsyaWeight.TabIndex = 0
        Me.lblKinsyaWeight.Text = "使用金車重量(区間内最大重量)[kg] ・・・・・・・・・・"
        '
        'lblShijitenKouteisa
        '
        Me.lblShijitenKouteisa.AutoSize = True
        Me.lblShijitenKouteisa.Location = New System.Drawing.Point(40, 27)
        Me.lblShijitenKouteisa.Name = "lblShijitenKouteisa"
        Me.lblShijitenKouteisa.Size = New System.Drawing.Size(101, 12)
        Me.lblShijitenKouteisa.TabIndex = 0
        Me.lblShijitenKouteisa.Text = "支持点高低差・・"
        '
        'lblKariageKinsenT
        '
        Me.lblKariageKinsenT.AutoSize = True
        Me.lblKariageKinsenT.Location = New System.Drawing.Point(40, 171)
        Me.lblKariageKinsenT.Name = "lblKariageKinsenT"
        Me.lblKariageKinsenT.Size = New System.Drawing.Size(323, 12)
        Me.lblKariageKinsenT.TabIndex = 0
        Me.lblKariageKinsenT.Text = "仮上げ張力/緊線張力　・・・・・・・・・・・・・・・・"
        '
        'lblKariageKansokuKeikanNo
        '
        Me.lblKariageKansokuKeikanNo.AutoSize = True
        Me.lblKariageKansokuKeikanNo.Location = New System.Drawing.Point(40, 99)
        Me.lblKariageKansokuKeikanNo.Name = "lblKariageKansokuKeikanNo"
        Me.lblKariageKansokuKeikanNo.Size = New System.Drawing.Size(323, 12)
        Me.lblKariageKansokuKeikanNo.TabIndex = 0
        Me.lblKariageKansokuKeikanNo.Text = "仮上げ時観測径間番号(KNo)・・・・・・・・・・・・・・"
        '
        'lblKariageArm
        '
        Me.lblKariageArm.AutoSize = True
        Me.lblKariageArm.Location = New System.Drawing.Point(40, 28)
        Me.lblKariageArm.Name = "lblKariageArm"
        Me.lblKariageArm.Size = New System.Drawing.Size(263, 12)
        Me.lblKariageArm.TabIndex = 0
        Me.lblKariageArm.Text = "仮上げアーム ・・・・・・・・・・・・・・・"
        '
        'lblKariageHoukou
        '
        Me.lblKariageHoukou.AutoSize = True
        Me.lblKariageHoukou.Location = New System.Drawing.Point(40, 52)
        Me.lblKariageHoukou.Name = "lblKariageHoukou"
        Me.lblKariageHoukou.Size = New System.Drawing.Size(263, 12)
        Me.lblKariageHoukou.TabIndex = 9
        Me.lblKariageHoukou.Text = "仮上げ方向 ・・・・・・・・・・・・・・・・"
        '
        'lblKariageStartKeikanNo
        '
        Me.lblKariageStartKeikanNo.AutoSize = True
        Me.lblKariageStartKeikanNo.Location = New System.Drawing.Point(40, 76)
        Me.lblKariageStartKeikanNo.Name = "lblKariageStartKeikanNo"
        Me.lblKariageStartKeikanNo.Size = New System.Drawing.Size(323, 12)
        Me.lblKariageStartKeikanNo.TabIndex = 11
        Me.lblKariageStartKeikanNo.Text = "仮上げ開始径間番号(KNo)・・・・・・・・・・・・・・・"
        '
        'lblKansokuTemp
        '
        Me.lblKansokuTemp.AutoSize = True
        Me.lblKansokuTemp.Location = New System.Drawing.Point(40, 148)
        Me.lblKansokuTemp.Name = "lblKansokuTemp"
        Me.lblKansokuTemp.Size = New System.Drawing.Size(323, 12)
        Me.lblKansokuTemp.TabIndex = 15
        Me.lblKansokuTemp.Text = "観測温度[℃] ・・・・・・・・・・・・・・・・・・・・"
        '
        'lblKansokuKeikanKinsenT
        '
        Me.lblKansokuKeikanKinsenT.AutoSize = True
        Me.lblKansokuKeikanKinsenT.Location = New System.Drawing.Point(40, 124)
        Me.lblKansokuKeikanKinsenT.Name = "lblKansokuKeikanKinsenT"
        Me.lblKansokuKeikanKinsenT.Size = New System.Drawing.Size(323, 12)
        Me.lblKansokuKeikanKinsenT.TabIndex = 13
        Me.lblKansokuKeikanKinsenT.Text = "観測径間緊線張力[kgf]  ・・・・・・・・・・・・・・・"
        '
        'gpbSekkei01
        '
        Me.gpbSekkei01.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.gpbSekkei01.Controls.Add(Me.cmbPowerLine)
        Me.gpbSekkei01.Controls.Add(Me.lblPowerLine)
        Me.gpbSekkei01.Controls.Add(Me.txtKinsyaCodeAnzenritsu)
        Me.gpbSekkei01.Controls.Add(Me.txtSagyouinWeight)
        Me.gpbSekkei01.Controls.Add(Me.txtKinsyaWeight)
        Me.gpbSekkei01.Controls.Add(Me.cmbDoujiKariageJyousuu)
        Me.gpbSekkei01.Controls.Add(Me.cmbShijitenKouteisa)
        Me.gpbSekkei01.Controls.Add(Me.lblKinsyaCodeAnzenritsu)
        Me.gpbSekkei01.Controls.Add(Me.lblSagyouinWeight)
        Me.gpbSekkei01.Controls.Add(Me.lblKinsyaWeight)
        Me.gpbSekkei01.Controls.Add(Me.lblDoujiKariageJyousuu)
        Me.gpbSekkei01.Controls.Add(Me.lblShijitenKouteisa)
        Me.gpbSekkei01.Location = New System.Drawing.Point(520, 152)
        Me.gpbSekkei01.Name = "gpbSekkei01"
        Me.gpbSekkei01.Size = New System.Drawing.Size(464, 176)
        Me.gpbSekkei01.TabIndex = 4
        Me.gpbSekkei01.TabStop = False
        Me.gpbSekkei01.Text = "設計条件1"
        '
        'cmbPowerLine
        '
        Me.cmbPowerLine.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPowerLine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPowerLine.FormattingEnabled = True
        Me.cmbPowerLine.Items.AddRange(New Object() {"1条", "2条"})
        Me.cmbPowerLine.Location = New System.Drawing.Point(192, 96)
        Me.cmbPowerLine.Name = "cmbPowerLine"
        Me.cmbPowerLine.Size = New System.Drawing.Size(232, 20)
        Me.cmbPowerLine.TabIndex = 3
        '
        'lblPowerLine
        '
        Me.lblPowerLine.AutoSize = True
        Me.lblPowerLine.Location = New System.Drawing.Point(40, 100)
        Me.lblPowerLine.Name = "lblPowerLine"
        Me.lblPowerLine.Size = New System.Drawing.Size(143, 12)
        Me.lblPowerLine.TabIndex = 5
        Me.lblPowerLine.Text = "電力線 ・・・・・・・・"
        '
        'txtKinsyaCodeAnzenritsu
        '
        Me.txtKinsyaCodeAnzenritsu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKinsyaCodeAnzenritsu.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtKinsyaCodeAnzenritsu.Location = New System.Drawing.Point(368, 144)
        Me.txtKinsyaCodeAnzenritsu.MaxLength = 5
        Me.txtKinsyaCodeAnzenritsu.Name = "txtKinsyaCodeAnzenritsu"
        Me.txtKinsyaCodeAnzenritsu.Size = New System.Drawing.Size(56, 19)
        Me.txtKinsyaCodeAnzenritsu.TabIndex = 5
        Me.txtKinsyaCodeAnzenritsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSagyouinWeight
        '
        Me.txtSagyouinWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSagyouinWeight.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.IntNumberPlus
        Me.txtSagyouinWeight.Location = New System.Drawing.Point(368, 72)
        Me.txtSagyouinWeight.MaxLength = 5
        Me.txtSagyouinWeight.Name = "txtSagyouinWeight"
        Me.txtSagyouinWeight.Size = New System.Drawing.Size(56, 19)
        Me.txtSagyouinWeight.TabIndex = 2
        Me.txtSagyouinWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKinsyaWeight
        '
        Me.txtKinsyaWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKinsyaWeight.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.IntNumberPlus
        Me.txtKinsyaWeight.Location = New System.Drawing.Point(368, 48)
        Me.txtKinsyaWeight.MaxLength = 5
        Me.txtKinsyaWeight.Name = "txtKinsyaWeight"
        Me.txtKinsyaWeight.Size = New System.Drawing.Size(56, 19)
        Me.txtKinsyaWeight.TabIndex = 1
        Me.txtKinsyaWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbDoujiKariageJyousuu
        '
        Me.cmbDoujiKariageJyousuu.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDoujiKariageJyousuu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDoujiKariageJyousuu.FormattingEnabled = True
        Me.cmbDoujiKariageJyousuu.Items.AddRange(New Object() {"1条", "2条"})
        Me.cmbDoujiKariageJyousuu.Location = New System.Drawing.Point(368, 120)
        Me.cmbDoujiKariageJyousuu.Name = "cmbDoujiKariageJyousuu"
        Me.cmbDoujiKariageJyousuu.Size = New System.Drawing.Size(56, 20)
        Me.cmbDoujiKariageJyousuu.TabIndex = 4
        '
        'cmbShijitenKouteisa
        '
        Me.cmbShijitenKouteisa.BackColor = System.Drawing.SystemColors.Window
        Me.cmbShijitenKouteisa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShijitenKouteisa.FormattingEnabled = True
        Me.cmbShijitenKouteisa.Items.AddRange(New Object() {"GW,C1,C2(各支持点高低差)=C3(支持点高低差)", "各相単位でアーム間隔より補正"})
        Me.cmbShijitenKouteisa.Location = New System.Drawing.Point(152, 23)
        Me.cmbShijitenKouteisa.Name = "cmbShijitenKouteisa"
        Me.cmbShijitenKouteisa.Size = New System.Drawing.Size(272, 20)
        Me.cmbShijitenKouteisa.TabIndex = 0
        '
        'lblDoujiKariageJyousuu
        '
        Me.lblDoujiKariageJyousuu.AutoSize = True
        Me.lblDoujiKariageJyousuu.Location = New System.Drawing.Point(40, 124)
        Me.lblDoujiKariageJyousuu.Name = "lblDoujiKariageJyousuu"
        Me.lblDoujiKariageJyousuu.Size = New System.Drawing.Size(323, 12)
        Me.lblDoujiKariageJyousuu.TabIndex = 0
        Me.lblDoujiKariageJyousuu.Text = "同時仮上げ条数 ・・・・・・・・・・・・・・・・・・・"
        '
        'rtxtHelp
        '
        Me.rtxtHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.rtxtHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtHelp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtxtHelp.ForeColor = System.Drawing.Color.Black
        Me.rtxtHelp.Location = New System.Drawing.Point(8, 16)
        Me.rtxtHelp.Name = "rtxtHelp"
        Me.rtxtHelp.ReadOnly = True
        Me.rtxtHelp.Size = New System.Drawing.Size(448, 88)
        Me.rtxtHelp.TabIndex = 59
        Me.rtxtHelp.TabStop = False
        Me.rtxtHelp.Text = ""
        '
        'gpbMessage
        '
        Me.gpbMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.gpbMessage.Controls.Add(Me.rtxtHelp)
        Me.gpbMessage.Location = New System.Drawing.Point(520, 32)
        Me.gpbMessage.Name = "gpbMessage"
        Me.gpbMessage.Size = New System.Drawing.Size(464, 112)
        Me.gpbMessage.TabIndex = 11
        Me.gpbMessage.TabStop = False
        Me.gpbMessage.Text = "メッセージ"
        '
        'tsmVerInfo
        '
        Me.tsmVerInfo.Name = "tsmVerInfo"
        Me.tsmVerInfo.Size = New System.Drawing.Size(161, 22)
        Me.tsmVerInfo.Text = "バージョン情報(&A)..."
        '
        'gpbResult
        '
        Me.gpbResult.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.gpbResult.Controls.Add(Label13)
        Me.gpbResult.Controls.Add(Me.lblTko)
        Me.gpbResult.Controls.Add(Label11)
        Me.gpbResult.Controls.Add(Label10)
        Me.gpbResult.Controls.Add(Label9)
        Me.gpbResult.Controls.Add(Me.tlpClmName)
        Me.gpbResult.Controls.Add(Me.dgvResult)
        Me.gpbResult.Location = New System.Drawing.Point(8, 128)
        Me.gpbResult.Name = "gpbResult"
        Me.gpbResult.Size = New System.Drawing.Size(504, 533)
        Me.gpbResult.TabIndex = 3
        Me.gpbResult.TabStop = False
        Me.gpbResult.Text = "検討結果"
        '
        'tlpClmName
        '
        Me.tlpClmName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tlpClmName.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tlpClmName.ColumnCount = 7
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpClmName.Controls.Add(Me.lblTkoCN, 5, 0)
        Me.tlpClmName.Controls.Add(lblSCN, 4, 0)
        Me.tlpClmName.Controls.Add(lblhCN, 3, 0)
        Me.tlpClmName.Controls.Add(lbldCN, 6, 0)
        Me.tlpClmName.Controls.Add(lblNoNoCN, 2, 0)
        Me.tlpClmName.Controls.Add(lblKNoCN, 1, 0)
        Me.tlpClmName.Location = New System.Drawing.Point(8, 48)
        Me.tlpClmName.Name = "tlpClmName"
        Me.tlpClmName.RowCount = 1
        Me.tlpClmName.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpClmName.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.tlpClmName.Size = New System.Drawing.Size(488, 24)
        Me.tlpClmName.TabIndex = 10
        '
        'dgvResult
        '
        Me.dgvResult.AllowUserToAddRows = False
        Me.dgvResult.AllowUserToDeleteRows = False
        Me.dgvResult.AllowUserToResizeColumns = False
        Me.dgvResult.AllowUserToResizeRows = False
        Me.dgvResult.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.dgvResult.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvResult.ColumnHeadersVisible = False
        Me.dgvResult.EnterFocus = DMSylerexSekou.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvResult.Location = New System.Drawing.Point(8, 72)
        Me.dgvResult.Name = "dgvResult"
        Me.dgvResult.RightLeftFocus = DMSylerexSekou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.dgvResult.RowHeadersWidth = 24
        Me.dgvResult.RowTemplate.Height = 21
        Me.dgvResult.Size = New System.Drawing.Size(488, 453)
        Me.dgvResult.TabIndex = 1
        Me.dgvResult.TabStopNotReadOnly = True
        '
        'gpb01
        '
        Me.gpb01.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.gpb01.Controls.Add(Me.btnPrint)
        Me.gpb01.Location = New System.Drawing.Point(888, 568)
        Me.gpb01.Name = "gpb01"
        Me.gpb01.Size = New System.Drawing.Size(96, 50)
        Me.gpb01.TabIndex = 8
        Me.gpb01.TabStop = False
        Me.gpb01.Text = "印　刷"
        '
        'btnPrint
        '
        Me.btnPrint.Enabled = False
        Me.btnPrint.Location = New System.Drawing.Point(8, 20)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(80, 23)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "印　刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(0, 192)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(40, 23)
        Me.btnTest.TabIndex = 2
        Me.btnTest.Text = "Test"
        Me.btnTest.UseVisualStyleBackColor = True
        Me.btnTest.Visible = False
        '
        'btnChangeInput
        '
        Me.btnChangeInput.Enabled = False
        Me.btnChangeInput.Location = New System.Drawing.Point(88, 20)
        Me.btnChangeInput.Name = "btnChangeInput"
        Me.btnChangeInput.Size = New System.Drawing.Size(72, 23)
        Me.btnChangeInput.TabIndex = 1
        Me.btnChangeInput.Text = "条件変更"
        Me.btnChangeInput.UseVisualStyleBackColor = True
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(8, 20)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(72, 23)
        Me.btnCalc.TabIndex = 0
        Me.btnCalc.Text = "計算開始"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'btnKentou
        '
        Me.btnKentou.Enabled = False
        Me.btnKentou.Location = New System.Drawing.Point(155, 12)
        Me.btnKentou.Name = "btnKentou"
        Me.btnKentou.Size = New System.Drawing.Size(80, 23)
        Me.btnKentou.TabIndex = 1
        Me.btnKentou.Text = "各種検討"
        Me.btnKentou.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(18, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(124, 23)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "メインメニューへ"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'tsmHelp
        '
        Me.tsmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmVerInfo})
        Me.tsmHelp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tsmHelp.Name = "tsmHelp"
        Me.tsmHelp.Size = New System.Drawing.Size(62, 16)
        Me.tsmHelp.Text = "ヘルプ(&H)"
        '
        'tspWireMainte
        '
        Me.tspWireMainte.Name = "tspWireMainte"
        Me.tspWireMainte.Size = New System.Drawing.Size(214, 22)
        Me.tspWireMainte.Text = "ワイヤ・ロープデータメンテナンス"
        '
        'tspCut
        '
        Me.tspCut.Image = CType(resources.GetObject("tspCut.Image"), System.Drawing.Image)
        Me.tspCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tspCut.Name = "tspCut"
        Me.tspCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.tspCut.Size = New System.Drawing.Size(171, 22)
        Me.tspCut.Text = "切り取り(&X)"
        '
        'tspCopy
        '
        Me.tspCopy.Image = CType(resources.GetObject("tspCopy.Image"), System.Drawing.Image)
        Me.tspCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tspCopy.Name = "tspCopy"
        Me.tspCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.tspCopy.Size = New System.Drawing.Size(171, 22)
        Me.tspCopy.Text = "コピー(&C)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(168, 6)
        '
        'tspPowerLineMainte
        '
        Me.tspPowerLineMainte.Name = "tspPowerLineMainte"
        Me.tspPowerLineMainte.Size = New System.Drawing.Size(214, 22)
        Me.tspPowerLineMainte.Text = "電力線データメンテナンス"
        '
        'tspPaste
        '
        Me.tspPaste.Image = CType(resources.GetObject("tspPaste.Image"), System.Drawing.Image)
        Me.tspPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tspPaste.Name = "tspPaste"
        Me.tspPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.tspPaste.Size = New System.Drawing.Size(171, 22)
        Me.tspPaste.Text = "貼り付け(&V)"
        '
        'tspAllClear
        '
        Me.tspAllClear.Name = "tspAllClear"
        Me.tspAllClear.Size = New System.Drawing.Size(171, 22)
        Me.tspAllClear.Text = "全ての入力値のクリア"
        '
        'tsmTool
        '
        Me.tsmTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspTaniTrans, Me.ToolStripSeparator5, Me.tspPowerLineMainte, Me.tspWireMainte, Me.ToolStripSeparator6, Me.tspSaveSetting, Me.tspAutoSaveSetting})
        Me.tsmTool.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tsmTool.Name = "tsmTool"
        Me.tsmTool.Size = New System.Drawing.Size(61, 16)
        Me.tsmTool.Text = "ツール(&T)"
        '
        'tspTaniTrans
        '
        Me.tspTaniTrans.Name = "tspTaniTrans"
        Me.tspTaniTrans.Size = New System.Drawing.Size(214, 22)
        Me.tspTaniTrans.Text = "CGS単位系 [ kgf ]に切替"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(211, 6)
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(211, 6)
        '
        'tspSaveSetting
        '
        Me.tspSaveSetting.Name = "tspSaveSetting"
        Me.tspSaveSetting.Size = New System.Drawing.Size(214, 22)
        Me.tspSaveSetting.Text = "設定の保存"
        '
        'tspAutoSaveSetting
        '
        Me.tspAutoSaveSetting.Checked = True
        Me.tspAutoSaveSetting.CheckOnClick = True
        Me.tspAutoSaveSetting.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tspAutoSaveSetting.Name = "tspAutoSaveSetting"
        Me.tspAutoSaveSetting.Size = New System.Drawing.Size(214, 22)
        Me.tspAutoSaveSetting.Text = "設定の自動保存"
        '
        'tsmEdit
        '
        Me.tsmEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspAllClear, Me.ToolStripSeparator1, Me.tspCut, Me.tspCopy, Me.tspPaste})
        Me.tsmEdit.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tsmEdit.Name = "tsmEdit"
        Me.tsmEdit.Size = New System.Drawing.Size(56, 16)
        Me.tsmEdit.Text = "編集(&E)"
        '
        'msp
        '
        Me.msp.AutoSize = False
        Me.msp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.msp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.msp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFile, Me.tsmEdit, Me.tsmTool, Me.tsmHelp})
        Me.msp.Location = New System.Drawing.Point(0, 0)
        Me.msp.Name = "msp"
        Me.msp.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.msp.Size = New System.Drawing.Size(992, 20)
        Me.msp.TabIndex = 0
        Me.msp.Text = "MenuStrip1"
        '
        'tsmFile
        '
        Me.tsmFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspCalc, Me.tspKentou, Me.ToolStripSeparator4, Me.tspFileOpen, Me.tspFileSave, Me.tspFileOverWrite, Me.ToolStripSeparator3, Me.tspChangeInput, Me.tspPrint, Me.toolStripSeparator2, Me.tspClose})
        Me.tsmFile.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tsmFile.Name = "tsmFile"
        Me.tsmFile.Size = New System.Drawing.Size(66, 16)
        Me.tsmFile.Text = "ファイル(&F)"
        '
        'tspCalc
        '
        Me.tspCalc.Name = "tspCalc"
        Me.tspCalc.Size = New System.Drawing.Size(179, 22)
        Me.tspCalc.Text = "計算開始"
        '
        'tspKentou
        '
        Me.tspKentou.Enabled = False
        Me.tspKentou.Name = "tspKentou"
        Me.tspKentou.Size = New System.Drawing.Size(179, 22)
        Me.tspKentou.Text = "各種検討"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(176, 6)
        '
        'tspFileOpen
        '
        Me.tspFileOpen.Name = "tspFileOpen"
        Me.tspFileOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.tspFileOpen.Size = New System.Drawing.Size(179, 22)
        Me.tspFileOpen.Text = "開く(&O)"
        '
        'tspFileSave
        '
        Me.tspFileSave.Enabled = False
        Me.tspFileSave.Name = "tspFileSave"
        Me.tspFileSave.Size = New System.Drawing.Size(179, 22)
        Me.tspFileSave.Text = "名前を付けて保存(&A)"
        '
        'tspFileOverWrite
        '
        Me.tspFileOverWrite.Enabled = False
        Me.tspFileOverWrite.Name = "tspFileOverWrite"
        Me.tspFileOverWrite.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.tspFileOverWrite.Size = New System.Drawing.Size(179, 22)
        Me.tspFileOverWrite.Text = "上書き保存(&S)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(176, 6)
        '
        'tspChangeInput
        '
        Me.tspChangeInput.Enabled = False
        Me.tspChangeInput.Name = "tspChangeInput"
        Me.tspChangeInput.Size = New System.Drawing.Size(179, 22)
        Me.tspChangeInput.Text = "設計条件変更"
        '
        'tspPrint
        '
        Me.tspPrint.Enabled = False
        Me.tspPrint.Name = "tspPrint"
        Me.tspPrint.Size = New System.Drawing.Size(179, 22)
        Me.tspPrint.Text = "印刷"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(176, 6)
        '
        'tspClose
        '
        Me.tspClose.Name = "tspClose"
        Me.tspClose.Size = New System.Drawing.Size(179, 22)
        Me.tspClose.Text = "メインメニュー"
        '
        'gpb02
        '
        Me.gpb02.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.gpb02.Controls.Add(Me.btnKentou)
        Me.gpb02.Controls.Add(Me.btnClose)
        Me.gpb02.Location = New System.Drawing.Point(738, 621)
        Me.gpb02.Name = "gpb02"
        Me.gpb02.Size = New System.Drawing.Size(246, 40)
        Me.gpb02.TabIndex = 10
        Me.gpb02.TabStop = False
        '
        'gpbSekkei02
        '
        Me.gpbSekkei02.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.gpbSekkei02.Controls.Add(Me.btnTest)
        Me.gpbSekkei02.Controls.Add(Me.lblKansokuTemp)
        Me.gpbSekkei02.Controls.Add(Me.lblKansokuKeikanKinsenT)
        Me.gpbSekkei02.Controls.Add(Me.txtKansokuTemp)
        Me.gpbSekkei02.Controls.Add(Me.lblKariageStartKeikanNo)
        Me.gpbSekkei02.Controls.Add(Me.cmbKariageHoukou)
        Me.gpbSekkei02.Controls.Add(Me.lblKariageHoukou)
        Me.gpbSekkei02.Controls.Add(Me.txtKariageStartKeikanNo)
        Me.gpbSekkei02.Controls.Add(Me.txtKansokuKeikanKinsenT)
        Me.gpbSekkei02.Controls.Add(Me.txtKariageKinsyaTeikou)
        Me.gpbSekkei02.Controls.Add(Me.txtKariageKinsenT)
        Me.gpbSekkei02.Controls.Add(Me.txtKariageKansokuKeikanNo)
        Me.gpbSekkei02.Controls.Add(Me.cmbKariageArm)
        Me.gpbSekkei02.Controls.Add(Me.lblKariageKinsyaTeikou)
        Me.gpbSekkei02.Controls.Add(Me.lblKariageKinsenT)
        Me.gpbSekkei02.Controls.Add(Me.lblKariageKansokuKeikanNo)
        Me.gpbSekkei02.Controls.Add(Me.lblKariageArm)
        Me.gpbSekkei02.Location = New System.Drawing.Point(520, 336)
        Me.gpbSekkei02.Name = "gpbSekkei02"
        Me.gpbSekkei02.Size = New System.Drawing.Size(464, 224)
        Me.gpbSekkei02.TabIndex = 5
        Me.gpbSekkei02.TabStop = False
        Me.gpbSekkei02.Text = "設計条件2"
        '
        'txtKansokuTemp
        '
        Me.txtKansokuTemp.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKansokuTemp.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.IntNumber
        Me.txtKansokuTemp.Location = New System.Drawing.Point(368, 144)
        Me.txtKansokuTemp.MaxLength = 3
        Me.txtKansokuTemp.Name = "txtKansokuTemp"
        Me.txtKansokuTemp.Size = New System.Drawing.Size(56, 19)
        Me.txtKansokuTemp.TabIndex = 5
        Me.txtKansokuTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbKariageHoukou
        '
        Me.cmbKariageHoukou.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKariageHoukou.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKariageHoukou.FormattingEnabled = True
        Me.cmbKariageHoukou.Items.AddRange(New Object() {"(D) ―――> (E)", "(D) <――― (E)"})
        Me.cmbKariageHoukou.Location = New System.Drawing.Point(304, 48)
        Me.cmbKariageHoukou.Name = "cmbKariageHoukou"
        Me.cmbKariageHoukou.Size = New System.Drawing.Size(120, 20)
        Me.cmbKariageHoukou.TabIndex = 1
        '
        'txtKariageStartKeikanNo
        '
        Me.txtKariageStartKeikanNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKariageStartKeikanNo.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.IntNumberPlus
        Me.txtKariageStartKeikanNo.Location = New System.Drawing.Point(368, 72)
        Me.txtKariageStartKeikanNo.MaxLength = 4
        Me.txtKariageStartKeikanNo.Name = "txtKariageStartKeikanNo"
        Me.txtKariageStartKeikanNo.Size = New System.Drawing.Size(56, 19)
        Me.txtKariageStartKeikanNo.TabIndex = 2
        Me.txtKariageStartKeikanNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKansokuKeikanKinsenT
        '
        Me.txtKansokuKeikanKinsenT.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKansokuKeikanKinsenT.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtKansokuKeikanKinsenT.Location = New System.Drawing.Point(368, 120)
        Me.txtKansokuKeikanKinsenT.MaxLength = 7
        Me.txtKansokuKeikanKinsenT.Name = "txtKansokuKeikanKinsenT"
        Me.txtKansokuKeikanKinsenT.Size = New System.Drawing.Size(56, 19)
        Me.txtKansokuKeikanKinsenT.TabIndex = 4
        Me.txtKansokuKeikanKinsenT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKariageKinsyaTeikou
        '
        Me.txtKariageKinsyaTeikou.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKariageKinsyaTeikou.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtKariageKinsyaTeikou.Location = New System.Drawing.Point(368, 192)
        Me.txtKariageKinsyaTeikou.MaxLength = 5
        Me.txtKariageKinsyaTeikou.Name = "txtKariageKinsyaTeikou"
        Me.txtKariageKinsyaTeikou.Size = New System.Drawing.Size(56, 19)
        Me.txtKariageKinsyaTeikou.TabIndex = 7
        Me.txtKariageKinsyaTeikou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKariageKinsenT
        '
        Me.txtKariageKinsenT.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKariageKinsenT.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtKariageKinsenT.Location = New System.Drawing.Point(368, 168)
        Me.txtKariageKinsenT.MaxLength = 5
        Me.txtKariageKinsenT.Name = "txtKariageKinsenT"
        Me.txtKariageKinsenT.Size = New System.Drawing.Size(56, 19)
        Me.txtKariageKinsenT.TabIndex = 6
        Me.txtKariageKinsenT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKariageKansokuKeikanNo
        '
        Me.txtKariageKansokuKeikanNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKariageKansokuKeikanNo.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.IntNumberPlus
        Me.txtKariageKansokuKeikanNo.Location = New System.Drawing.Point(368, 96)
        Me.txtKariageKansokuKeikanNo.MaxLength = 5
        Me.txtKariageKansokuKeikanNo.Name = "txtKariageKansokuKeikanNo"
        Me.txtKariageKansokuKeikanNo.Size = New System.Drawing.Size(56, 19)
        Me.txtKariageKansokuKeikanNo.TabIndex = 3
        Me.txtKariageKansokuKeikanNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbKariageArm
        '
        Me.cmbKariageArm.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKariageArm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKariageArm.FormattingEnabled = True
        Me.cmbKariageArm.Items.AddRange(New Object() {"GWアーム", "C1アーム", "C2アーム", "C3アーム"})
        Me.cmbKariageArm.Location = New System.Drawing.Point(304, 24)
        Me.cmbKariageArm.Name = "cmbKariageArm"
        Me.cmbKariageArm.Size = New System.Drawing.Size(120, 20)
        Me.cmbKariageArm.TabIndex = 0
        '
        'lblKariageKinsyaTeikou
        '
        Me.lblKariageKinsyaTeikou.AutoSize = True
        Me.lblKariageKinsyaTeikou.Location = New System.Drawing.Point(40, 195)
        Me.lblKariageKinsyaTeikou.Name = "lblKariageKinsyaTeikou"
        Me.lblKariageKinsyaTeikou.Size = New System.Drawing.Size(323, 12)
        Me.lblKariageKinsyaTeikou.TabIndex = 0
        Me.lblKariageKinsyaTeikou.Text = "仮上げ時金車抵抗係数(1の入力で仮上げ後の検討)・・・・"
        '
        'gpbLineName
        '
        Me.gpbLineName.Controls.Add(Me.txtLineName)
        Me.gpbLineName.Controls.Add(Label1)
        Me.gpbLineName.Location = New System.Drawing.Point(8, 32)
        Me.gpbLineName.Name = "gpbLineName"
        Me.gpbLineName.Size = New System.Drawing.Size(504, 40)
        Me.gpbLineName.TabIndex = 1
        Me.gpbLineName.TabStop = False
        Me.gpbLineName.Text = "線路名"
        '
        'txtLineName
        '
        Me.txtLineName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.txtLineName.Location = New System.Drawing.Point(72, 15)
        Me.txtLineName.MaxLength = 20
        Me.txtLineName.Name = "txtLineName"
        Me.txtLineName.ReadOnly = True
        Me.txtLineName.Size = New System.Drawing.Size(424, 19)
        Me.txtLineName.TabIndex = 0
        '
        'gpbTani
        '
        Me.gpbTani.Controls.Add(Me.rdoCgs)
        Me.gpbTani.Controls.Add(Me.rdoSi)
        Me.gpbTani.Location = New System.Drawing.Point(8, 80)
        Me.gpbTani.Name = "gpbTani"
        Me.gpbTani.Size = New System.Drawing.Size(504, 40)
        Me.gpbTani.TabIndex = 2
        Me.gpbTani.TabStop = False
        Me.gpbTani.Text = "入力(表示)単位の切替"
        '
        'rdoCgs
        '
        Me.rdoCgs.AutoSize = True
        Me.rdoCgs.ForeColor = System.Drawing.Color.Blue
        Me.rdoCgs.Location = New System.Drawing.Point(280, 16)
        Me.rdoCgs.Name = "rdoCgs"
        Me.rdoCgs.Size = New System.Drawing.Size(125, 16)
        Me.rdoCgs.TabIndex = 2
        Me.rdoCgs.TabStop = True
        Me.rdoCgs.Text = "CGS単位系 [ kgf ]"
        Me.rdoCgs.UseVisualStyleBackColor = True
        '
        'rdoSi
        '
        Me.rdoSi.AutoSize = True
        Me.rdoSi.ForeColor = System.Drawing.Color.Blue
        Me.rdoSi.Location = New System.Drawing.Point(88, 16)
        Me.rdoSi.Name = "rdoSi"
        Me.rdoSi.Size = New System.Drawing.Size(113, 16)
        Me.rdoSi.TabIndex = 1
        Me.rdoSi.TabStop = True
        Me.rdoSi.Text = "SI単位系 [ kN ]"
        Me.rdoSi.UseVisualStyleBackColor = True
        '
        'gpbFile
        '
        Me.gpbFile.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.gpbFile.Controls.Add(Me.btnFileSave)
        Me.gpbFile.Controls.Add(Me.btnFileOpen)
        Me.gpbFile.Location = New System.Drawing.Point(520, 621)
        Me.gpbFile.Name = "gpbFile"
        Me.gpbFile.Size = New System.Drawing.Size(212, 40)
        Me.gpbFile.TabIndex = 9
        Me.gpbFile.TabStop = False
        Me.gpbFile.Text = "ファイル"
        '
        'btnFileSave
        '
        Me.btnFileSave.Enabled = False
        Me.btnFileSave.Location = New System.Drawing.Point(21, 12)
        Me.btnFileSave.Name = "btnFileSave"
        Me.btnFileSave.Size = New System.Drawing.Size(80, 23)
        Me.btnFileSave.TabIndex = 0
        Me.btnFileSave.Text = "保　存"
        Me.btnFileSave.UseVisualStyleBackColor = True
        '
        'btnFileOpen
        '
        Me.btnFileOpen.Location = New System.Drawing.Point(110, 12)
        Me.btnFileOpen.Name = "btnFileOpen"
        Me.btnFileOpen.Size = New System.Drawing.Size(80, 23)
        Me.btnFileOpen.TabIndex = 1
        Me.btnFileOpen.Text = "開　く"
        Me.btnFileOpen.UseVisualStyleBackColor = True
        '
        'gpbCalc
        '
        Me.gpbCalc.Controls.Add(Me.btnCalc)
        Me.gpbCalc.Controls.Add(Me.btnChangeInput)
        Me.gpbCalc.Location = New System.Drawing.Point(520, 568)
        Me.gpbCalc.Name = "gpbCalc"
        Me.gpbCalc.Size = New System.Drawing.Size(168, 50)
        Me.gpbCalc.TabIndex = 6
        Me.gpbCalc.TabStop = False
        Me.gpbCalc.Text = "計算、条件変更"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdoPrintCgs)
        Me.GroupBox1.Controls.Add(Me.rdoPrintSi)
        Me.GroupBox1.Location = New System.Drawing.Point(696, 568)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(184, 50)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "印刷単位の切替"
        '
        'rdoPrintCgs
        '
        Me.rdoPrintCgs.AutoSize = True
        Me.rdoPrintCgs.ForeColor = System.Drawing.Color.Blue
        Me.rdoPrintCgs.Location = New System.Drawing.Point(104, 23)
        Me.rdoPrintCgs.Name = "rdoPrintCgs"
        Me.rdoPrintCgs.Size = New System.Drawing.Size(77, 16)
        Me.rdoPrintCgs.TabIndex = 1
        Me.rdoPrintCgs.TabStop = True
        Me.rdoPrintCgs.Text = "CGS単位系"
        Me.rdoPrintCgs.UseVisualStyleBackColor = True
        '
        'rdoPrintSi
        '
        Me.rdoPrintSi.AutoSize = True
        Me.rdoPrintSi.ForeColor = System.Drawing.Color.Blue
        Me.rdoPrintSi.Location = New System.Drawing.Point(16, 23)
        Me.rdoPrintSi.Name = "rdoPrintSi"
        Me.rdoPrintSi.Size = New System.Drawing.Size(71, 16)
        Me.rdoPrintSi.TabIndex = 0
        Me.rdoPrintSi.TabStop = True
        Me.rdoPrintSi.Text = "SI単位系"
        Me.rdoPrintSi.UseVisualStyleBackColor = True
        '
        'FrmKariageMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 668)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gpbCalc)
        Me.Controls.Add(Me.gpbFile)
        Me.Controls.Add(Me.gpbLineName)
        Me.Controls.Add(Me.gpbTani)
        Me.Controls.Add(Me.gpb02)
        Me.Controls.Add(Me.gpbSekkei02)
        Me.Controls.Add(Me.gpbSekkei01)
        Me.Controls.Add(Me.gpbMessage)
        Me.Controls.Add(Me.gpbResult)
        Me.Controls.Add(Me.gpb01)
        Me.Controls.Add(Me.msp)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmKariageMain"
        Me.Text = "架線施工設計計算・仮上げ"
        Me.gpbSekkei01.ResumeLayout(False)
        Me.gpbSekkei01.PerformLayout()
        Me.gpbMessage.ResumeLayout(False)
        Me.gpbResult.ResumeLayout(False)
        Me.gpbResult.PerformLayout()
        Me.tlpClmName.ResumeLayout(False)
        Me.tlpClmName.PerformLayout()
        CType(Me.dgvResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpb01.ResumeLayout(False)
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.gpb02.ResumeLayout(False)
        Me.gpbSekkei02.ResumeLayout(False)
        Me.gpbSekkei02.PerformLayout()
        Me.gpbLineName.ResumeLayout(False)
        Me.gpbLineName.PerformLayout()
        Me.gpbTani.ResumeLayout(False)
        Me.gpbTani.PerformLayout()
        Me.gpbFile.ResumeLayout(False)
        Me.gpbCalc.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
