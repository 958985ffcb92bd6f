Partial Class FrmSylerexMain
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sylerex.FrmSylerexMain))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim lblKouteiName As System.Windows.Forms.Label
        Dim lblShijitenKouteisa As System.Windows.Forms.Label
        Dim lblCounterWeightPlus As System.Windows.Forms.Label
        Dim lblKinsyaWeight As System.Windows.Forms.Label
        Dim lblSagyouinWeight As System.Windows.Forms.Label
        Dim lblKinsyaTeikouPL As System.Windows.Forms.Label
        Dim lblKinsyaTeikouWR As System.Windows.Forms.Label
        Dim lblKinsyaSyubetsu As System.Windows.Forms.Label
        Dim lblSylerexWireAnzenRitsu As System.Windows.Forms.Label
        Dim lblKinsyaCodeAnzenritsu As System.Windows.Forms.Label
        Dim lblSylerexHouhou As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Me.lblDoujiSylerexJyousuu = New System.Windows.Forms.Label()
        Me.msp = New System.Windows.Forms.MenuStrip()
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspCalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tspFileOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspFileSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspFileOverWrite = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tspClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspAllClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tspCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmTool = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspTaniTrans = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tspPowerLineMainte = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspWireMainte = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tspSaveSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspAutoSaveSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmVerInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.gpbKentouName = New System.Windows.Forms.GroupBox()
        Me.txtKentouKouteiName = New DMPowerLine.TextBox_Cust()
        Me.gpbSekkei01 = New System.Windows.Forms.GroupBox()
        Me.btnZu01Open = New System.Windows.Forms.Button()
        Me.dgvSekkei01 = New DMSylerexSekou.DataGridView_Cust()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.gpbMessage = New System.Windows.Forms.GroupBox()
        Me.rtxtHelp = New System.Windows.Forms.RichTextBox()
        Me.gpbSekkei03 = New System.Windows.Forms.GroupBox()
        Me.txtKinsyaCodeAnzenritsu = New DMPowerLine.TextBox_Cust()
        Me.btnTest = New System.Windows.Forms.Button()
        Me.txtSylerexWireAnzenRitsu = New DMPowerLine.TextBox_Cust()
        Me.txtKinsyaTeikouWR = New DMPowerLine.TextBox_Cust()
        Me.txtKinsyaTeikouPL = New DMPowerLine.TextBox_Cust()
        Me.txtSagyouinWeight = New DMPowerLine.TextBox_Cust()
        Me.txtKinsyaWeight = New DMPowerLine.TextBox_Cust()
        Me.txtCounterWeightPlus = New DMPowerLine.TextBox_Cust()
        Me.cmbDoujiSylerexJyousuu = New DMPowerLine.ComboBox_Cust()
        Me.cmbKinsyaSyubetsu = New DMPowerLine.ComboBox_Cust()
        Me.cmbShijitenKouteisa = New DMPowerLine.ComboBox_Cust()
        Me.gpbSekkei02 = New System.Windows.Forms.GroupBox()
        Me.tlpSylerexType = New System.Windows.Forms.TableLayoutPanel()
        Me.cmbHikiWD = New DMPowerLine.ComboBox_Cust()
        Me.cmbHikiSelect = New DMPowerLine.ComboBox_Cust()
        Me.cmbHikiArm = New DMPowerLine.ComboBox_Cust()
        Me.cmbTsuke1WD = New DMPowerLine.ComboBox_Cust()
        Me.cmbTsuke1Select = New DMPowerLine.ComboBox_Cust()
        Me.cmbTsuke1Arm = New DMPowerLine.ComboBox_Cust()
        Me.cmbTsuke2WD = New DMPowerLine.ComboBox_Cust()
        Me.cmbTsuke2Select = New DMPowerLine.ComboBox_Cust()
        Me.cmbTsuke2Arm = New DMPowerLine.ComboBox_Cust()
        Me.cmbTsuke3WD = New DMPowerLine.ComboBox_Cust()
        Me.cmbTsuke3Select = New DMPowerLine.ComboBox_Cust()
        Me.cmbTsuke3Arm = New DMPowerLine.ComboBox_Cust()
        Me.lblHiki = New System.Windows.Forms.Label()
        Me.lblTsuke1 = New System.Windows.Forms.Label()
        Me.lblTsuke2 = New System.Windows.Forms.Label()
        Me.lblTsuke3 = New System.Windows.Forms.Label()
        Me.lblTsuke4 = New System.Windows.Forms.Label()
        Me.cmbTsuke4WD = New DMPowerLine.ComboBox_Cust()
        Me.cmbTsuke4Select = New DMPowerLine.ComboBox_Cust()
        Me.cmbTsuke4Arm = New DMPowerLine.ComboBox_Cust()
        Me.btnZu02Open = New System.Windows.Forms.Button()
        Me.cmbSylerexHouhou = New DMPowerLine.ComboBox_Cust()
        Me.gpb01 = New System.Windows.Forms.GroupBox()
        Me.btnCalc = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.gpbTani = New System.Windows.Forms.GroupBox()
        Me.rdoCgs = New System.Windows.Forms.RadioButton()
        Me.rdoSi = New System.Windows.Forms.RadioButton()
        Me.gpbLineName = New System.Windows.Forms.GroupBox()
        Me.txtLineName = New DMPowerLine.TextBox_Cust()
        Me.gpbFile = New System.Windows.Forms.GroupBox()
        Me.btnFileOpen = New System.Windows.Forms.Button()
        lblKouteiName = New System.Windows.Forms.Label()
        lblShijitenKouteisa = New System.Windows.Forms.Label()
        lblCounterWeightPlus = New System.Windows.Forms.Label()
        lblKinsyaWeight = New System.Windows.Forms.Label()
        lblSagyouinWeight = New System.Windows.Forms.Label()
        lblKinsyaTeikouPL = New System.Windows.Forms.Label()
        lblKinsyaTeikouWR = New System.Windows.Forms.Label()
        lblKinsyaSyubetsu = New System.Windows.Forms.Label()
        lblSylerexWireAnzenRitsu = New System.Windows.Forms.Label()
        lblKinsyaCodeAnzenritsu = New System.Windows.Forms.Label()
        lblSylerexHouhou = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Me.msp.SuspendLayout()
        Me.gpbKentouName.SuspendLayout()
        Me.gpbSekkei01.SuspendLayout()
        CType(Me.dgvSekkei01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMessage.SuspendLayout()
        Me.gpbSekkei03.SuspendLayout()
        Me.gpbSekkei02.SuspendLayout()
        Me.tlpSylerexType.SuspendLayout()
        Me.gpb01.SuspendLayout()
        Me.gpbTani.SuspendLayout()
        Me.gpbLineName.SuspendLayout()
        Me.gpbFile.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblKouteiName
        '
        lblKouteiName.AutoSize = True
        lblKouteiName.Location = New System.Drawing.Point(16, 16)
        lblKouteiName.Name = "lblKouteiName"
        lblKouteiName.Size = New System.Drawing.Size(83, 12)
        lblKouteiName.TabIndex = 2
        lblKouteiName.Text = "検討工程名 ："
        '
        'lblShijitenKouteisa
        '
        lblShijitenKouteisa.AutoSize = True
        lblShijitenKouteisa.Location = New System.Drawing.Point(56, 19)
        lblShijitenKouteisa.Name = "lblShijitenKouteisa"
        lblShijitenKouteisa.Size = New System.Drawing.Size(95, 12)
        lblShijitenKouteisa.TabIndex = 0
        lblShijitenKouteisa.Text = "支持点高低差 ："
        '
        'lblCounterWeightPlus
        '
        lblCounterWeightPlus.AutoSize = True
        lblCounterWeightPlus.Location = New System.Drawing.Point(56, 43)
        lblCounterWeightPlus.Name = "lblCounterWeightPlus"
        lblCounterWeightPlus.Size = New System.Drawing.Size(305, 12)
        lblCounterWeightPlus.TabIndex = 0
        lblCounterWeightPlus.Text = "カウンタウェイト+延線ヨーク等重量(kg) ・・・・・・"
        '
        'lblKinsyaWeight
        '
        lblKinsyaWeight.AutoSize = True
        lblKinsyaWeight.Location = New System.Drawing.Point(56, 67)
        lblKinsyaWeight.Name = "lblKinsyaWeight"
        lblKinsyaWeight.Size = New System.Drawing.Size(299, 12)
        lblKinsyaWeight.TabIndex = 0
        lblKinsyaWeight.Text = "使用金車重量(区間内最大重量)(kg) ・・・・・・・・"
        '
        'lblSagyouinWeight
        '
        lblSagyouinWeight.AutoSize = True
        lblSagyouinWeight.Location = New System.Drawing.Point(56, 91)
        lblSagyouinWeight.Name = "lblSagyouinWeight"
        lblSagyouinWeight.Size = New System.Drawing.Size(299, 12)
        lblSagyouinWeight.TabIndex = 0
        lblSagyouinWeight.Text = "鉄塔アームが負担する作業員重量(kg) ・・・・・・・"
        '
        'lblKinsyaTeikouPL
        '
        lblKinsyaTeikouPL.AutoSize = True
        lblKinsyaTeikouPL.Location = New System.Drawing.Point(56, 115)
        lblKinsyaTeikouPL.Name = "lblKinsyaTeikouPL"
        lblKinsyaTeikouPL.Size = New System.Drawing.Size(299, 12)
        lblKinsyaTeikouPL.TabIndex = 0
        lblKinsyaTeikouPL.Text = "金車抵抗係数(電力線) ・・・・・・・・・・・・・・"
        '
        'lblKinsyaTeikouWR
        '
        lblKinsyaTeikouWR.AutoSize = True
        lblKinsyaTeikouWR.Location = New System.Drawing.Point(56, 139)
        lblKinsyaTeikouWR.Name = "lblKinsyaTeikouWR"
        lblKinsyaTeikouWR.Size = New System.Drawing.Size(299, 12)
        lblKinsyaTeikouWR.TabIndex = 0
        lblKinsyaTeikouWR.Text = "金車抵抗係数(ロープ) ・・・・・・・・・・・・・・"
        '
        'lblKinsyaSyubetsu
        '
        lblKinsyaSyubetsu.AutoSize = True
        lblKinsyaSyubetsu.Location = New System.Drawing.Point(56, 163)
        lblKinsyaSyubetsu.Name = "lblKinsyaSyubetsu"
        lblKinsyaSyubetsu.Size = New System.Drawing.Size(275, 12)
        lblKinsyaSyubetsu.TabIndex = 0
        lblKinsyaSyubetsu.Text = "金車種別 ・・・・・・・・・・・・・・・・・・"
        '
        'lblSylerexWireAnzenRitsu
        '
        lblSylerexWireAnzenRitsu.AutoSize = True
        lblSylerexWireAnzenRitsu.Location = New System.Drawing.Point(56, 211)
        lblSylerexWireAnzenRitsu.Name = "lblSylerexWireAnzenRitsu"
        lblSylerexWireAnzenRitsu.Size = New System.Drawing.Size(299, 12)
        lblSylerexWireAnzenRitsu.TabIndex = 0
        lblSylerexWireAnzenRitsu.Text = "引きロープ(既設電力線)の安全率 ・・・・・・・・・"
        '
        'lblKinsyaCodeAnzenritsu
        '
        lblKinsyaCodeAnzenritsu.AutoSize = True
        lblKinsyaCodeAnzenritsu.Location = New System.Drawing.Point(56, 235)
        lblKinsyaCodeAnzenritsu.Name = "lblKinsyaCodeAnzenritsu"
        lblKinsyaCodeAnzenritsu.Size = New System.Drawing.Size(299, 12)
        lblKinsyaCodeAnzenritsu.TabIndex = 0
        lblKinsyaCodeAnzenritsu.Text = "金車コードの安全率 ・・・・・・・・・・・・・・・"
        '
        'lblSylerexHouhou
        '
        lblSylerexHouhou.Anchor = System.Windows.Forms.AnchorStyles.Top
        lblSylerexHouhou.AutoSize = True
        lblSylerexHouhou.Location = New System.Drawing.Point(8, 17)
        lblSylerexHouhou.Name = "lblSylerexHouhou"
        lblSylerexHouhou.Size = New System.Drawing.Size(143, 12)
        lblSylerexHouhou.TabIndex = 2
        lblSylerexHouhou.Text = "延線(撤去)方法の選択 ："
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
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Silver
        Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Label2.Location = New System.Drawing.Point(2, 2)
        Label2.Margin = New System.Windows.Forms.Padding(0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(28, 20)
        Label2.TabIndex = 1
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Silver
        Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Label3.Location = New System.Drawing.Point(32, 2)
        Label3.Margin = New System.Windows.Forms.Padding(0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(65, 20)
        Label3.TabIndex = 1
        Label3.Text = "W/D"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Silver
        Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Label4.Location = New System.Drawing.Point(99, 2)
        Label4.Margin = New System.Windows.Forms.Padding(0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(292, 20)
        Label4.TabIndex = 1
        Label4.Text = "電力線・ロープ種別名"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Label5.BackColor = System.Drawing.Color.Silver
        Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Label5.Location = New System.Drawing.Point(393, 2)
        Label5.Margin = New System.Windows.Forms.Padding(0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(53, 20)
        Label5.TabIndex = 1
        Label5.Text = "アーム"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDoujiSylerexJyousuu
        '
        Me.lblDoujiSylerexJyousuu.AutoSize = True
        Me.lblDoujiSylerexJyousuu.Enabled = False
        Me.lblDoujiSylerexJyousuu.Location = New System.Drawing.Point(56, 188)
        Me.lblDoujiSylerexJyousuu.Name = "lblDoujiSylerexJyousuu"
        Me.lblDoujiSylerexJyousuu.Size = New System.Drawing.Size(275, 12)
        Me.lblDoujiSylerexJyousuu.TabIndex = 0
        Me.lblDoujiSylerexJyousuu.Text = "同時延線条数 ・・・・・・・・・・・・・・・・"
        '
        'msp
        '
        Me.msp.AutoSize = False
        Me.msp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.msp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.tsmFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspCalc, Me.toolStripSeparator2, Me.tspFileOpen, Me.tspFileSave, Me.tspFileOverWrite, Me.ToolStripSeparator5, Me.tspClose})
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
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(176, 6)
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
        Me.tspFileSave.Name = "tspFileSave"
        Me.tspFileSave.Size = New System.Drawing.Size(179, 22)
        Me.tspFileSave.Text = "名前を付けて保存(&A)"
        Me.tspFileSave.Visible = False
        '
        'tspFileOverWrite
        '
        Me.tspFileOverWrite.Name = "tspFileOverWrite"
        Me.tspFileOverWrite.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.tspFileOverWrite.Size = New System.Drawing.Size(179, 22)
        Me.tspFileOverWrite.Text = "上書き保存(&S)"
        Me.tspFileOverWrite.Visible = False
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(176, 6)
        '
        'tspClose
        '
        Me.tspClose.Name = "tspClose"
        Me.tspClose.Size = New System.Drawing.Size(179, 22)
        Me.tspClose.Text = "メインメニュー"
        '
        'tsmEdit
        '
        Me.tsmEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspAllClear, Me.ToolStripSeparator1, Me.tspCut, Me.tspCopy, Me.tspPaste})
        Me.tsmEdit.Name = "tsmEdit"
        Me.tsmEdit.Size = New System.Drawing.Size(56, 16)
        Me.tsmEdit.Text = "編集(&E)"
        '
        'tspAllClear
        '
        Me.tspAllClear.Name = "tspAllClear"
        Me.tspAllClear.Size = New System.Drawing.Size(171, 22)
        Me.tspAllClear.Text = "全ての入力値のクリア"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(168, 6)
        '
        'tspCut
        '
        Me.tspCut.Image = CType(resources.GetObject("tspCut.Image"), System.Drawing.Image)
        Me.tspCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tspCut.Name = "tspCut"
        Me.tspCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.tspCut.Size = New System.Drawing.Size(171, 22)
        Me.tspCut.Text = "切り取り(&T)"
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
        'tspPaste
        '
        Me.tspPaste.Image = CType(resources.GetObject("tspPaste.Image"), System.Drawing.Image)
        Me.tspPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tspPaste.Name = "tspPaste"
        Me.tspPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.tspPaste.Size = New System.Drawing.Size(171, 22)
        Me.tspPaste.Text = "貼り付け(&P)"
        '
        'tsmTool
        '
        Me.tsmTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspTaniTrans, Me.ToolStripSeparator3, Me.tspPowerLineMainte, Me.tspWireMainte, Me.ToolStripSeparator4, Me.tspSaveSetting, Me.tspAutoSaveSetting})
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
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(211, 6)
        '
        'tspPowerLineMainte
        '
        Me.tspPowerLineMainte.Name = "tspPowerLineMainte"
        Me.tspPowerLineMainte.Size = New System.Drawing.Size(214, 22)
        Me.tspPowerLineMainte.Text = "電力線データメンテナンス"
        '
        'tspWireMainte
        '
        Me.tspWireMainte.Name = "tspWireMainte"
        Me.tspWireMainte.Size = New System.Drawing.Size(214, 22)
        Me.tspWireMainte.Text = "ワイヤ・ロープデータメンテナンス"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(211, 6)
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
        'tsmHelp
        '
        Me.tsmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmVerInfo})
        Me.tsmHelp.Name = "tsmHelp"
        Me.tsmHelp.Size = New System.Drawing.Size(62, 16)
        Me.tsmHelp.Text = "ヘルプ(&H)"
        '
        'tsmVerInfo
        '
        Me.tsmVerInfo.Name = "tsmVerInfo"
        Me.tsmVerInfo.Size = New System.Drawing.Size(161, 22)
        Me.tsmVerInfo.Text = "バージョン情報(&A)..."
        '
        'gpbKentouName
        '
        Me.gpbKentouName.Controls.Add(lblKouteiName)
        Me.gpbKentouName.Controls.Add(Me.txtKentouKouteiName)
        Me.gpbKentouName.Location = New System.Drawing.Point(8, 128)
        Me.gpbKentouName.Name = "gpbKentouName"
        Me.gpbKentouName.Size = New System.Drawing.Size(504, 40)
        Me.gpbKentouName.TabIndex = 3
        Me.gpbKentouName.TabStop = False
        Me.gpbKentouName.Text = "検討工程名"
        '
        'txtKentouKouteiName
        '
        Me.txtKentouKouteiName.Location = New System.Drawing.Point(104, 13)
        Me.txtKentouKouteiName.MaxLength = 20
        Me.txtKentouKouteiName.Name = "txtKentouKouteiName"
        Me.txtKentouKouteiName.Size = New System.Drawing.Size(248, 19)
        Me.txtKentouKouteiName.TabIndex = 0
        '
        'gpbSekkei01
        '
        Me.gpbSekkei01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.gpbSekkei01.Controls.Add(Me.btnZu01Open)
        Me.gpbSekkei01.Controls.Add(Me.dgvSekkei01)
        Me.gpbSekkei01.Location = New System.Drawing.Point(8, 176)
        Me.gpbSekkei01.Name = "gpbSekkei01"
        Me.gpbSekkei01.Size = New System.Drawing.Size(504, 462)
        Me.gpbSekkei01.TabIndex = 4
        Me.gpbSekkei01.TabStop = False
        Me.gpbSekkei01.Text = "設計条件1"
        '
        'btnZu01Open
        '
        Me.btnZu01Open.Location = New System.Drawing.Point(416, 17)
        Me.btnZu01Open.Name = "btnZu01Open"
        Me.btnZu01Open.Size = New System.Drawing.Size(75, 23)
        Me.btnZu01Open.TabIndex = 0
        Me.btnZu01Open.Text = "条件図"
        Me.btnZu01Open.UseVisualStyleBackColor = True
        '
        'dgvSekkei01
        '
        Me.dgvSekkei01.AllowUserToAddRows = False
        Me.dgvSekkei01.AllowUserToDeleteRows = False
        Me.dgvSekkei01.AllowUserToResizeColumns = False
        Me.dgvSekkei01.AllowUserToResizeRows = False
        Me.dgvSekkei01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSekkei01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvSekkei01.ColumnHeadersHeight = 25
        Me.dgvSekkei01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSekkei01.EnterFocus = DMSylerexSekou.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvSekkei01.Location = New System.Drawing.Point(8, 48)
        Me.dgvSekkei01.Name = "dgvSekkei01"
        Me.dgvSekkei01.RightLeftFocus = DMSylerexSekou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.dgvSekkei01.RowHeadersWidth = 24
        Me.dgvSekkei01.RowTemplate.Height = 21
        Me.dgvSekkei01.Size = New System.Drawing.Size(488, 405)
        Me.dgvSekkei01.TabIndex = 1
        Me.dgvSekkei01.TabStopNotReadOnly = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(0, 214)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(56, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "60基test"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'gpbMessage
        '
        Me.gpbMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.gpbMessage.Controls.Add(Me.rtxtHelp)
        Me.gpbMessage.Location = New System.Drawing.Point(520, 32)
        Me.gpbMessage.Name = "gpbMessage"
        Me.gpbMessage.Size = New System.Drawing.Size(464, 112)
        Me.gpbMessage.TabIndex = 5
        Me.gpbMessage.TabStop = False
        Me.gpbMessage.Text = "メッセージ"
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
        'gpbSekkei03
        '
        Me.gpbSekkei03.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.gpbSekkei03.Controls.Add(Me.Button1)
        Me.gpbSekkei03.Controls.Add(Me.txtKinsyaCodeAnzenritsu)
        Me.gpbSekkei03.Controls.Add(Me.btnTest)
        Me.gpbSekkei03.Controls.Add(Me.txtSylerexWireAnzenRitsu)
        Me.gpbSekkei03.Controls.Add(Me.txtKinsyaTeikouWR)
        Me.gpbSekkei03.Controls.Add(Me.txtKinsyaTeikouPL)
        Me.gpbSekkei03.Controls.Add(Me.txtSagyouinWeight)
        Me.gpbSekkei03.Controls.Add(Me.txtKinsyaWeight)
        Me.gpbSekkei03.Controls.Add(Me.txtCounterWeightPlus)
        Me.gpbSekkei03.Controls.Add(Me.cmbDoujiSylerexJyousuu)
        Me.gpbSekkei03.Controls.Add(Me.cmbKinsyaSyubetsu)
        Me.gpbSekkei03.Controls.Add(Me.cmbShijitenKouteisa)
        Me.gpbSekkei03.Controls.Add(lblKinsyaCodeAnzenritsu)
        Me.gpbSekkei03.Controls.Add(lblSylerexWireAnzenRitsu)
        Me.gpbSekkei03.Controls.Add(lblKinsyaTeikouWR)
        Me.gpbSekkei03.Controls.Add(lblKinsyaTeikouPL)
        Me.gpbSekkei03.Controls.Add(lblSagyouinWeight)
        Me.gpbSekkei03.Controls.Add(lblKinsyaWeight)
        Me.gpbSekkei03.Controls.Add(Me.lblDoujiSylerexJyousuu)
        Me.gpbSekkei03.Controls.Add(lblCounterWeightPlus)
        Me.gpbSekkei03.Controls.Add(lblKinsyaSyubetsu)
        Me.gpbSekkei03.Controls.Add(lblShijitenKouteisa)
        Me.gpbSekkei03.Location = New System.Drawing.Point(520, 336)
        Me.gpbSekkei03.Name = "gpbSekkei03"
        Me.gpbSekkei03.Size = New System.Drawing.Size(464, 256)
        Me.gpbSekkei03.TabIndex = 7
        Me.gpbSekkei03.TabStop = False
        Me.gpbSekkei03.Text = "設計条件3"
        '
        'txtKinsyaCodeAnzenritsu
        '
        Me.txtKinsyaCodeAnzenritsu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKinsyaCodeAnzenritsu.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtKinsyaCodeAnzenritsu.Location = New System.Drawing.Point(367, 232)
        Me.txtKinsyaCodeAnzenritsu.MaxLength = 4
        Me.txtKinsyaCodeAnzenritsu.Name = "txtKinsyaCodeAnzenritsu"
        Me.txtKinsyaCodeAnzenritsu.Size = New System.Drawing.Size(56, 19)
        Me.txtKinsyaCodeAnzenritsu.TabIndex = 9
        Me.txtKinsyaCodeAnzenritsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(0, 184)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(56, 23)
        Me.btnTest.TabIndex = 2
        Me.btnTest.Text = "Test"
        Me.btnTest.UseVisualStyleBackColor = True
        Me.btnTest.Visible = False
        '
        'txtSylerexWireAnzenRitsu
        '
        Me.txtSylerexWireAnzenRitsu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSylerexWireAnzenRitsu.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtSylerexWireAnzenRitsu.Location = New System.Drawing.Point(367, 208)
        Me.txtSylerexWireAnzenRitsu.MaxLength = 4
        Me.txtSylerexWireAnzenRitsu.Name = "txtSylerexWireAnzenRitsu"
        Me.txtSylerexWireAnzenRitsu.Size = New System.Drawing.Size(56, 19)
        Me.txtSylerexWireAnzenRitsu.TabIndex = 8
        Me.txtSylerexWireAnzenRitsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKinsyaTeikouWR
        '
        Me.txtKinsyaTeikouWR.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKinsyaTeikouWR.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtKinsyaTeikouWR.Location = New System.Drawing.Point(367, 136)
        Me.txtKinsyaTeikouWR.MaxLength = 5
        Me.txtKinsyaTeikouWR.Name = "txtKinsyaTeikouWR"
        Me.txtKinsyaTeikouWR.Size = New System.Drawing.Size(56, 19)
        Me.txtKinsyaTeikouWR.TabIndex = 5
        Me.txtKinsyaTeikouWR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKinsyaTeikouPL
        '
        Me.txtKinsyaTeikouPL.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKinsyaTeikouPL.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtKinsyaTeikouPL.Location = New System.Drawing.Point(367, 112)
        Me.txtKinsyaTeikouPL.MaxLength = 5
        Me.txtKinsyaTeikouPL.Name = "txtKinsyaTeikouPL"
        Me.txtKinsyaTeikouPL.Size = New System.Drawing.Size(56, 19)
        Me.txtKinsyaTeikouPL.TabIndex = 4
        Me.txtKinsyaTeikouPL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSagyouinWeight
        '
        Me.txtSagyouinWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSagyouinWeight.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtSagyouinWeight.Location = New System.Drawing.Point(367, 88)
        Me.txtSagyouinWeight.MaxLength = 5
        Me.txtSagyouinWeight.Name = "txtSagyouinWeight"
        Me.txtSagyouinWeight.Size = New System.Drawing.Size(56, 19)
        Me.txtSagyouinWeight.TabIndex = 3
        Me.txtSagyouinWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKinsyaWeight
        '
        Me.txtKinsyaWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKinsyaWeight.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtKinsyaWeight.Location = New System.Drawing.Point(367, 64)
        Me.txtKinsyaWeight.MaxLength = 5
        Me.txtKinsyaWeight.Name = "txtKinsyaWeight"
        Me.txtKinsyaWeight.Size = New System.Drawing.Size(56, 19)
        Me.txtKinsyaWeight.TabIndex = 2
        Me.txtKinsyaWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCounterWeightPlus
        '
        Me.txtCounterWeightPlus.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCounterWeightPlus.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtCounterWeightPlus.Location = New System.Drawing.Point(367, 40)
        Me.txtCounterWeightPlus.MaxLength = 5
        Me.txtCounterWeightPlus.Name = "txtCounterWeightPlus"
        Me.txtCounterWeightPlus.Size = New System.Drawing.Size(56, 19)
        Me.txtCounterWeightPlus.TabIndex = 1
        Me.txtCounterWeightPlus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbDoujiSylerexJyousuu
        '
        Me.cmbDoujiSylerexJyousuu.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDoujiSylerexJyousuu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDoujiSylerexJyousuu.Enabled = False
        Me.cmbDoujiSylerexJyousuu.FormattingEnabled = True
        Me.cmbDoujiSylerexJyousuu.Items.AddRange(New Object() {"1条", "2条"})
        Me.cmbDoujiSylerexJyousuu.Location = New System.Drawing.Point(343, 184)
        Me.cmbDoujiSylerexJyousuu.Name = "cmbDoujiSylerexJyousuu"
        Me.cmbDoujiSylerexJyousuu.Size = New System.Drawing.Size(80, 20)
        Me.cmbDoujiSylerexJyousuu.TabIndex = 7
        '
        'cmbKinsyaSyubetsu
        '
        Me.cmbKinsyaSyubetsu.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKinsyaSyubetsu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKinsyaSyubetsu.FormattingEnabled = True
        Me.cmbKinsyaSyubetsu.Items.AddRange(New Object() {"1輪金車", "3輪金車"})
        Me.cmbKinsyaSyubetsu.Location = New System.Drawing.Point(343, 159)
        Me.cmbKinsyaSyubetsu.Name = "cmbKinsyaSyubetsu"
        Me.cmbKinsyaSyubetsu.Size = New System.Drawing.Size(80, 20)
        Me.cmbKinsyaSyubetsu.TabIndex = 6
        '
        'cmbShijitenKouteisa
        '
        Me.cmbShijitenKouteisa.BackColor = System.Drawing.SystemColors.Window
        Me.cmbShijitenKouteisa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShijitenKouteisa.FormattingEnabled = True
        Me.cmbShijitenKouteisa.Items.AddRange(New Object() {"GW,C1,C2(各支持点高低差)=C3(支持点高低差)", "各相単位でアーム間隔より補正"})
        Me.cmbShijitenKouteisa.Location = New System.Drawing.Point(151, 15)
        Me.cmbShijitenKouteisa.Name = "cmbShijitenKouteisa"
        Me.cmbShijitenKouteisa.Size = New System.Drawing.Size(272, 20)
        Me.cmbShijitenKouteisa.TabIndex = 0
        '
        'gpbSekkei02
        '
        Me.gpbSekkei02.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.gpbSekkei02.Controls.Add(Me.tlpSylerexType)
        Me.gpbSekkei02.Controls.Add(Me.btnZu02Open)
        Me.gpbSekkei02.Controls.Add(Me.cmbSylerexHouhou)
        Me.gpbSekkei02.Controls.Add(lblSylerexHouhou)
        Me.gpbSekkei02.Location = New System.Drawing.Point(520, 152)
        Me.gpbSekkei02.Name = "gpbSekkei02"
        Me.gpbSekkei02.Size = New System.Drawing.Size(464, 176)
        Me.gpbSekkei02.TabIndex = 6
        Me.gpbSekkei02.TabStop = False
        Me.gpbSekkei02.Text = "設計条件2"
        '
        'tlpSylerexType
        '
        Me.tlpSylerexType.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.tlpSylerexType.ColumnCount = 4
        Me.tlpSylerexType.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.tlpSylerexType.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.tlpSylerexType.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 292.0!))
        Me.tlpSylerexType.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpSylerexType.Controls.Add(Me.cmbHikiWD, 1, 1)
        Me.tlpSylerexType.Controls.Add(Me.cmbHikiSelect, 2, 1)
        Me.tlpSylerexType.Controls.Add(Me.cmbHikiArm, 3, 1)
        Me.tlpSylerexType.Controls.Add(Me.cmbTsuke1WD, 1, 2)
        Me.tlpSylerexType.Controls.Add(Label5, 3, 0)
        Me.tlpSylerexType.Controls.Add(Me.cmbTsuke1Select, 2, 2)
        Me.tlpSylerexType.Controls.Add(Me.cmbTsuke1Arm, 3, 2)
        Me.tlpSylerexType.Controls.Add(Me.cmbTsuke2WD, 1, 3)
        Me.tlpSylerexType.Controls.Add(Me.cmbTsuke2Select, 2, 3)
        Me.tlpSylerexType.Controls.Add(Me.cmbTsuke2Arm, 3, 3)
        Me.tlpSylerexType.Controls.Add(Me.cmbTsuke3WD, 1, 4)
        Me.tlpSylerexType.Controls.Add(Me.cmbTsuke3Select, 2, 4)
        Me.tlpSylerexType.Controls.Add(Me.cmbTsuke3Arm, 3, 4)
        Me.tlpSylerexType.Controls.Add(Label2, 0, 0)
        Me.tlpSylerexType.Controls.Add(Label3, 1, 0)
        Me.tlpSylerexType.Controls.Add(Label4, 2, 0)
        Me.tlpSylerexType.Controls.Add(Me.lblHiki, 0, 1)
        Me.tlpSylerexType.Controls.Add(Me.lblTsuke1, 0, 2)
        Me.tlpSylerexType.Controls.Add(Me.lblTsuke2, 0, 3)
        Me.tlpSylerexType.Controls.Add(Me.lblTsuke3, 0, 4)
        Me.tlpSylerexType.Controls.Add(Me.lblTsuke4, 0, 5)
        Me.tlpSylerexType.Controls.Add(Me.cmbTsuke4WD, 1, 5)
        Me.tlpSylerexType.Controls.Add(Me.cmbTsuke4Select, 2, 5)
        Me.tlpSylerexType.Controls.Add(Me.cmbTsuke4Arm, 3, 5)
        Me.tlpSylerexType.Location = New System.Drawing.Point(8, 38)
        Me.tlpSylerexType.Name = "tlpSylerexType"
        Me.tlpSylerexType.RowCount = 6
        Me.tlpSylerexType.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpSylerexType.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpSylerexType.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpSylerexType.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpSylerexType.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpSylerexType.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpSylerexType.Size = New System.Drawing.Size(448, 134)
        Me.tlpSylerexType.TabIndex = 3
        '
        'cmbHikiWD
        '
        Me.cmbHikiWD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbHikiWD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHikiWD.FormattingEnabled = True
        Me.cmbHikiWD.Items.AddRange(New Object() {"ロープ", "電力線"})
        Me.cmbHikiWD.Location = New System.Drawing.Point(32, 24)
        Me.cmbHikiWD.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbHikiWD.Name = "cmbHikiWD"
        Me.cmbHikiWD.Size = New System.Drawing.Size(65, 20)
        Me.cmbHikiWD.TabIndex = 0
        '
        'cmbHikiSelect
        '
        Me.cmbHikiSelect.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbHikiSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHikiSelect.FormattingEnabled = True
        Me.cmbHikiSelect.Location = New System.Drawing.Point(99, 24)
        Me.cmbHikiSelect.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbHikiSelect.Name = "cmbHikiSelect"
        Me.cmbHikiSelect.Size = New System.Drawing.Size(292, 20)
        Me.cmbHikiSelect.TabIndex = 0
        '
        'cmbHikiArm
        '
        Me.cmbHikiArm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbHikiArm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHikiArm.FormattingEnabled = True
        Me.cmbHikiArm.Items.AddRange(New Object() {"GW", "C1", "C2", "C3"})
        Me.cmbHikiArm.Location = New System.Drawing.Point(393, 24)
        Me.cmbHikiArm.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbHikiArm.Name = "cmbHikiArm"
        Me.cmbHikiArm.Size = New System.Drawing.Size(53, 20)
        Me.cmbHikiArm.TabIndex = 0
        '
        'cmbTsuke1WD
        '
        Me.cmbTsuke1WD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTsuke1WD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTsuke1WD.FormattingEnabled = True
        Me.cmbTsuke1WD.Items.AddRange(New Object() {"ロープ", "電力線"})
        Me.cmbTsuke1WD.Location = New System.Drawing.Point(32, 46)
        Me.cmbTsuke1WD.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbTsuke1WD.Name = "cmbTsuke1WD"
        Me.cmbTsuke1WD.Size = New System.Drawing.Size(65, 20)
        Me.cmbTsuke1WD.TabIndex = 0
        '
        'cmbTsuke1Select
        '
        Me.cmbTsuke1Select.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTsuke1Select.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTsuke1Select.FormattingEnabled = True
        Me.cmbTsuke1Select.Location = New System.Drawing.Point(99, 46)
        Me.cmbTsuke1Select.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbTsuke1Select.Name = "cmbTsuke1Select"
        Me.cmbTsuke1Select.Size = New System.Drawing.Size(292, 20)
        Me.cmbTsuke1Select.TabIndex = 0
        '
        'cmbTsuke1Arm
        '
        Me.cmbTsuke1Arm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTsuke1Arm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTsuke1Arm.FormattingEnabled = True
        Me.cmbTsuke1Arm.Items.AddRange(New Object() {"GW", "C1", "C2", "C3"})
        Me.cmbTsuke1Arm.Location = New System.Drawing.Point(393, 46)
        Me.cmbTsuke1Arm.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbTsuke1Arm.Name = "cmbTsuke1Arm"
        Me.cmbTsuke1Arm.Size = New System.Drawing.Size(53, 20)
        Me.cmbTsuke1Arm.TabIndex = 0
        '
        'cmbTsuke2WD
        '
        Me.cmbTsuke2WD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTsuke2WD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTsuke2WD.FormattingEnabled = True
        Me.cmbTsuke2WD.Items.AddRange(New Object() {"ロープ", "電力線"})
        Me.cmbTsuke2WD.Location = New System.Drawing.Point(32, 68)
        Me.cmbTsuke2WD.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbTsuke2WD.Name = "cmbTsuke2WD"
        Me.cmbTsuke2WD.Size = New System.Drawing.Size(65, 20)
        Me.cmbTsuke2WD.TabIndex = 0
        '
        'cmbTsuke2Select
        '
        Me.cmbTsuke2Select.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTsuke2Select.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTsuke2Select.FormattingEnabled = True
        Me.cmbTsuke2Select.Location = New System.Drawing.Point(99, 68)
        Me.cmbTsuke2Select.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbTsuke2Select.Name = "cmbTsuke2Select"
        Me.cmbTsuke2Select.Size = New System.Drawing.Size(292, 20)
        Me.cmbTsuke2Select.TabIndex = 0
        '
        'cmbTsuke2Arm
        '
        Me.cmbTsuke2Arm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTsuke2Arm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTsuke2Arm.FormattingEnabled = True
        Me.cmbTsuke2Arm.Items.AddRange(New Object() {"GW", "C1", "C2", "C3"})
        Me.cmbTsuke2Arm.Location = New System.Drawing.Point(393, 68)
        Me.cmbTsuke2Arm.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbTsuke2Arm.Name = "cmbTsuke2Arm"
        Me.cmbTsuke2Arm.Size = New System.Drawing.Size(53, 20)
        Me.cmbTsuke2Arm.TabIndex = 0
        '
        'cmbTsuke3WD
        '
        Me.cmbTsuke3WD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTsuke3WD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTsuke3WD.FormattingEnabled = True
        Me.cmbTsuke3WD.Items.AddRange(New Object() {"ロープ", "電力線"})
        Me.cmbTsuke3WD.Location = New System.Drawing.Point(32, 90)
        Me.cmbTsuke3WD.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbTsuke3WD.Name = "cmbTsuke3WD"
        Me.cmbTsuke3WD.Size = New System.Drawing.Size(65, 20)
        Me.cmbTsuke3WD.TabIndex = 0
        '
        'cmbTsuke3Select
        '
        Me.cmbTsuke3Select.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTsuke3Select.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTsuke3Select.FormattingEnabled = True
        Me.cmbTsuke3Select.Location = New System.Drawing.Point(99, 90)
        Me.cmbTsuke3Select.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbTsuke3Select.Name = "cmbTsuke3Select"
        Me.cmbTsuke3Select.Size = New System.Drawing.Size(292, 20)
        Me.cmbTsuke3Select.TabIndex = 0
        '
        'cmbTsuke3Arm
        '
        Me.cmbTsuke3Arm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTsuke3Arm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTsuke3Arm.FormattingEnabled = True
        Me.cmbTsuke3Arm.Items.AddRange(New Object() {"GW", "C1", "C2", "C3"})
        Me.cmbTsuke3Arm.Location = New System.Drawing.Point(393, 90)
        Me.cmbTsuke3Arm.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbTsuke3Arm.Name = "cmbTsuke3Arm"
        Me.cmbTsuke3Arm.Size = New System.Drawing.Size(53, 20)
        Me.cmbTsuke3Arm.TabIndex = 0
        '
        'lblHiki
        '
        Me.lblHiki.AutoSize = True
        Me.lblHiki.BackColor = System.Drawing.Color.Silver
        Me.lblHiki.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHiki.Location = New System.Drawing.Point(2, 24)
        Me.lblHiki.Margin = New System.Windows.Forms.Padding(0)
        Me.lblHiki.Name = "lblHiki"
        Me.lblHiki.Size = New System.Drawing.Size(28, 20)
        Me.lblHiki.TabIndex = 2
        Me.lblHiki.Text = "(a)"
        Me.lblHiki.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTsuke1
        '
        Me.lblTsuke1.AutoSize = True
        Me.lblTsuke1.BackColor = System.Drawing.Color.Silver
        Me.lblTsuke1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTsuke1.Location = New System.Drawing.Point(2, 46)
        Me.lblTsuke1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTsuke1.Name = "lblTsuke1"
        Me.lblTsuke1.Size = New System.Drawing.Size(28, 20)
        Me.lblTsuke1.TabIndex = 2
        Me.lblTsuke1.Text = "(b)"
        Me.lblTsuke1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTsuke2
        '
        Me.lblTsuke2.AutoSize = True
        Me.lblTsuke2.BackColor = System.Drawing.Color.Silver
        Me.lblTsuke2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTsuke2.Location = New System.Drawing.Point(2, 68)
        Me.lblTsuke2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTsuke2.Name = "lblTsuke2"
        Me.lblTsuke2.Size = New System.Drawing.Size(28, 20)
        Me.lblTsuke2.TabIndex = 2
        Me.lblTsuke2.Text = "(c)"
        Me.lblTsuke2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTsuke3
        '
        Me.lblTsuke3.AutoSize = True
        Me.lblTsuke3.BackColor = System.Drawing.Color.Silver
        Me.lblTsuke3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTsuke3.Location = New System.Drawing.Point(2, 90)
        Me.lblTsuke3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTsuke3.Name = "lblTsuke3"
        Me.lblTsuke3.Size = New System.Drawing.Size(28, 20)
        Me.lblTsuke3.TabIndex = 2
        Me.lblTsuke3.Text = "(d)"
        Me.lblTsuke3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTsuke4
        '
        Me.lblTsuke4.AutoSize = True
        Me.lblTsuke4.BackColor = System.Drawing.Color.Silver
        Me.lblTsuke4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTsuke4.Location = New System.Drawing.Point(2, 112)
        Me.lblTsuke4.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTsuke4.Name = "lblTsuke4"
        Me.lblTsuke4.Size = New System.Drawing.Size(28, 20)
        Me.lblTsuke4.TabIndex = 2
        Me.lblTsuke4.Text = "(e)"
        Me.lblTsuke4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbTsuke4WD
        '
        Me.cmbTsuke4WD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTsuke4WD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTsuke4WD.FormattingEnabled = True
        Me.cmbTsuke4WD.Items.AddRange(New Object() {"ロープ", "電力線"})
        Me.cmbTsuke4WD.Location = New System.Drawing.Point(32, 112)
        Me.cmbTsuke4WD.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbTsuke4WD.Name = "cmbTsuke4WD"
        Me.cmbTsuke4WD.Size = New System.Drawing.Size(65, 20)
        Me.cmbTsuke4WD.TabIndex = 0
        '
        'cmbTsuke4Select
        '
        Me.cmbTsuke4Select.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTsuke4Select.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTsuke4Select.FormattingEnabled = True
        Me.cmbTsuke4Select.Location = New System.Drawing.Point(99, 112)
        Me.cmbTsuke4Select.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbTsuke4Select.Name = "cmbTsuke4Select"
        Me.cmbTsuke4Select.Size = New System.Drawing.Size(292, 20)
        Me.cmbTsuke4Select.TabIndex = 0
        '
        'cmbTsuke4Arm
        '
        Me.cmbTsuke4Arm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTsuke4Arm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTsuke4Arm.FormattingEnabled = True
        Me.cmbTsuke4Arm.Items.AddRange(New Object() {"GW", "C1", "C2", "C3"})
        Me.cmbTsuke4Arm.Location = New System.Drawing.Point(393, 112)
        Me.cmbTsuke4Arm.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbTsuke4Arm.Name = "cmbTsuke4Arm"
        Me.cmbTsuke4Arm.Size = New System.Drawing.Size(53, 20)
        Me.cmbTsuke4Arm.TabIndex = 0
        '
        'btnZu02Open
        '
        Me.btnZu02Open.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnZu02Open.Location = New System.Drawing.Point(376, 12)
        Me.btnZu02Open.Name = "btnZu02Open"
        Me.btnZu02Open.Size = New System.Drawing.Size(75, 23)
        Me.btnZu02Open.TabIndex = 1
        Me.btnZu02Open.Text = "条件図"
        Me.btnZu02Open.UseVisualStyleBackColor = True
        '
        'cmbSylerexHouhou
        '
        Me.cmbSylerexHouhou.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cmbSylerexHouhou.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSylerexHouhou.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSylerexHouhou.FormattingEnabled = True
        Me.cmbSylerexHouhou.Items.AddRange(New Object() {"（1）：1条-1条引き", "（2）：1条-2条引き", "（3）：1条-3条引き", "（4）：1条-4条引き"})
        Me.cmbSylerexHouhou.Location = New System.Drawing.Point(160, 13)
        Me.cmbSylerexHouhou.Name = "cmbSylerexHouhou"
        Me.cmbSylerexHouhou.Size = New System.Drawing.Size(152, 20)
        Me.cmbSylerexHouhou.TabIndex = 0
        '
        'gpb01
        '
        Me.gpb01.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.gpb01.Controls.Add(Me.btnCalc)
        Me.gpb01.Controls.Add(Me.btnClose)
        Me.gpb01.Location = New System.Drawing.Point(756, 598)
        Me.gpb01.Name = "gpb01"
        Me.gpb01.Size = New System.Drawing.Size(228, 40)
        Me.gpb01.TabIndex = 9
        Me.gpb01.TabStop = False
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(144, 12)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnCalc.TabIndex = 0
        Me.btnCalc.Text = "計" & Global.Microsoft.VisualBasic.ChrW(12288) & "算"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(20, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(111, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "メインメニューへ"
        Me.btnClose.UseVisualStyleBackColor = True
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
        'gpbFile
        '
        Me.gpbFile.Controls.Add(Me.btnFileOpen)
        Me.gpbFile.Location = New System.Drawing.Point(520, 598)
        Me.gpbFile.Name = "gpbFile"
        Me.gpbFile.Size = New System.Drawing.Size(228, 40)
        Me.gpbFile.TabIndex = 8
        Me.gpbFile.TabStop = False
        Me.gpbFile.Text = "ファイル"
        '
        'btnFileOpen
        '
        Me.btnFileOpen.Location = New System.Drawing.Point(144, 12)
        Me.btnFileOpen.Name = "btnFileOpen"
        Me.btnFileOpen.Size = New System.Drawing.Size(75, 23)
        Me.btnFileOpen.TabIndex = 0
        Me.btnFileOpen.Text = "開" & Global.Microsoft.VisualBasic.ChrW(12288) & "く"
        Me.btnFileOpen.UseVisualStyleBackColor = True
        '
        'FrmSylerexMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 647)
        Me.Controls.Add(Me.gpbFile)
        Me.Controls.Add(Me.gpbLineName)
        Me.Controls.Add(Me.gpbTani)
        Me.Controls.Add(Me.gpb01)
        Me.Controls.Add(Me.gpbSekkei02)
        Me.Controls.Add(Me.gpbSekkei03)
        Me.Controls.Add(Me.gpbMessage)
        Me.Controls.Add(Me.gpbSekkei01)
        Me.Controls.Add(Me.gpbKentouName)
        Me.Controls.Add(Me.msp)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.msp
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(998, 800)
        Me.MinimumSize = New System.Drawing.Size(998, 600)
        Me.Name = "FrmSylerexMain"
        Me.Text = "架線施工設計計算・延線(条件入力1)"
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.gpbKentouName.ResumeLayout(False)
        Me.gpbKentouName.PerformLayout()
        Me.gpbSekkei01.ResumeLayout(False)
        CType(Me.dgvSekkei01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMessage.ResumeLayout(False)
        Me.gpbSekkei03.ResumeLayout(False)
        Me.gpbSekkei03.PerformLayout()
        Me.gpbSekkei02.ResumeLayout(False)
        Me.gpbSekkei02.PerformLayout()
        Me.tlpSylerexType.ResumeLayout(False)
        Me.tlpSylerexType.PerformLayout()
        Me.gpb01.ResumeLayout(False)
        Me.gpbTani.ResumeLayout(False)
        Me.gpbTani.PerformLayout()
        Me.gpbLineName.ResumeLayout(False)
        Me.gpbLineName.PerformLayout()
        Me.gpbFile.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
