Imports Gslsn08.Win.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSylerexMain
    Inherits Gslsn08.Win.Forms.Form_Cust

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
        Dim lblNoCN As System.Windows.Forms.Label
        Dim lblTettouNoCN As System.Windows.Forms.Label
        Dim lblL1CN As System.Windows.Forms.Label
        Dim lblL2CN As System.Windows.Forms.Label
        Dim lblL3CN As System.Windows.Forms.Label
        Dim lblShitaCN As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Me.lblLineName = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.tlpClmName = New System.Windows.Forms.TableLayoutPanel
        Me.btnRowInsert = New System.Windows.Forms.Button
        Me.btnDgvReset = New System.Windows.Forms.Button
        Me.btnRowDelete = New System.Windows.Forms.Button
        Me.btnRowAdd = New System.Windows.Forms.Button
        Me.btnDecide = New System.Windows.Forms.Button
        Me.btnJyoukenZu01 = New System.Windows.Forms.Button
        Me.spcSylerex = New System.Windows.Forms.SplitContainer
        Me.gpbRowEdit = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.dgvTettou = New DMSylerexSekou.DataGridView_Cust
        Me.btnTettouTwSet = New System.Windows.Forms.Button
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.dgvJyuudan = New DMSylerexSekou.DataGridView_Cust
        Me.btnJyoukenZu02 = New System.Windows.Forms.Button
        Me.btnEntry = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnTest = New System.Windows.Forms.Button
        Me.btnTest2 = New System.Windows.Forms.Button
        Me.btnCheckDtSylerex = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtLineName = New DMPowerLine.TextBox_Cust
        lblNoCN = New System.Windows.Forms.Label
        lblTettouNoCN = New System.Windows.Forms.Label
        lblL1CN = New System.Windows.Forms.Label
        lblL2CN = New System.Windows.Forms.Label
        lblL3CN = New System.Windows.Forms.Label
        lblShitaCN = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tlpClmName.SuspendLayout()
        Me.spcSylerex.Panel1.SuspendLayout()
        Me.spcSylerex.Panel2.SuspendLayout()
        Me.spcSylerex.SuspendLayout()
        Me.gpbRowEdit.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.dgvTettou, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.dgvJyuudan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblNoCN
        '
        lblNoCN.AutoSize = True
        lblNoCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblNoCN.Dock = System.Windows.Forms.DockStyle.Fill
        lblNoCN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblNoCN.Location = New System.Drawing.Point(25, 1)
        lblNoCN.Margin = New System.Windows.Forms.Padding(0)
        lblNoCN.Name = "lblNoCN"
        lblNoCN.Size = New System.Drawing.Size(49, 22)
        lblNoCN.TabIndex = 12
        lblNoCN.Text = "No"
        lblNoCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTettouNoCN
        '
        lblTettouNoCN.AutoSize = True
        lblTettouNoCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblTettouNoCN.Dock = System.Windows.Forms.DockStyle.Fill
        lblTettouNoCN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTettouNoCN.Location = New System.Drawing.Point(75, 1)
        lblTettouNoCN.Margin = New System.Windows.Forms.Padding(0)
        lblTettouNoCN.Name = "lblTettouNoCN"
        lblTettouNoCN.Size = New System.Drawing.Size(69, 22)
        lblTettouNoCN.TabIndex = 12
        lblTettouNoCN.Text = "鉄塔番号"
        lblTettouNoCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL1CN
        '
        lblL1CN.AutoSize = True
        lblL1CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL1CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL1CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL1CN.Location = New System.Drawing.Point(145, 1)
        lblL1CN.Margin = New System.Windows.Forms.Padding(0)
        lblL1CN.Name = "lblL1CN"
        lblL1CN.Size = New System.Drawing.Size(59, 22)
        lblL1CN.TabIndex = 12
        lblL1CN.Text = "L1(m)"
        lblL1CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL2CN
        '
        lblL2CN.AutoSize = True
        lblL2CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL2CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL2CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL2CN.Location = New System.Drawing.Point(205, 1)
        lblL2CN.Margin = New System.Windows.Forms.Padding(0)
        lblL2CN.Name = "lblL2CN"
        lblL2CN.Size = New System.Drawing.Size(59, 22)
        lblL2CN.TabIndex = 12
        lblL2CN.Text = "L2(m)"
        lblL2CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblL3CN
        '
        lblL3CN.AutoSize = True
        lblL3CN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblL3CN.Dock = System.Windows.Forms.DockStyle.Fill
        lblL3CN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL3CN.Location = New System.Drawing.Point(265, 1)
        lblL3CN.Margin = New System.Windows.Forms.Padding(0)
        lblL3CN.Name = "lblL3CN"
        lblL3CN.Size = New System.Drawing.Size(59, 22)
        lblL3CN.TabIndex = 12
        lblL3CN.Text = "L3(m)"
        lblL3CN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShitaCN
        '
        lblShitaCN.AutoSize = True
        lblShitaCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        lblShitaCN.Dock = System.Windows.Forms.DockStyle.Fill
        lblShitaCN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblShitaCN.Location = New System.Drawing.Point(325, 1)
        lblShitaCN.Margin = New System.Windows.Forms.Padding(0)
        lblShitaCN.Name = "lblShitaCN"
        lblShitaCN.Size = New System.Drawing.Size(98, 22)
        lblShitaCN.TabIndex = 12
        lblShitaCN.Text = "θ(°')"
        lblShitaCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.White
        Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Label1.Location = New System.Drawing.Point(25, 1)
        Label1.Margin = New System.Windows.Forms.Padding(0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(49, 22)
        Label1.TabIndex = 0
        Label1.Text = "―――"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.White
        Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Label2.Location = New System.Drawing.Point(75, 1)
        Label2.Margin = New System.Windows.Forms.Padding(0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(69, 22)
        Label2.TabIndex = 0
        Label2.Text = "―D場―"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.White
        Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Label3.Location = New System.Drawing.Point(145, 1)
        Label3.Margin = New System.Windows.Forms.Padding(0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(59, 22)
        Label3.TabIndex = 0
        Label3.Text = "―――"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.White
        Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Label4.Location = New System.Drawing.Point(205, 1)
        Label4.Margin = New System.Windows.Forms.Padding(0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(59, 22)
        Label4.TabIndex = 0
        Label4.Text = "―――"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.White
        Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Label5.Location = New System.Drawing.Point(265, 1)
        Label5.Margin = New System.Windows.Forms.Padding(0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(59, 22)
        Label5.TabIndex = 0
        Label5.Text = "―――"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.White
        Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Label6.Location = New System.Drawing.Point(325, 1)
        Label6.Margin = New System.Windows.Forms.Padding(0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(98, 22)
        Label6.TabIndex = 0
        Label6.Text = "――――――"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.White
        Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Label7.Location = New System.Drawing.Point(25, 1)
        Label7.Margin = New System.Windows.Forms.Padding(0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(49, 22)
        Label7.TabIndex = 1
        Label7.Text = "―――"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.White
        Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Label8.Location = New System.Drawing.Point(75, 1)
        Label8.Margin = New System.Windows.Forms.Padding(0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(69, 22)
        Label8.TabIndex = 1
        Label8.Text = "―E場―"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.Color.White
        Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Label9.Location = New System.Drawing.Point(145, 1)
        Label9.Margin = New System.Windows.Forms.Padding(0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(59, 22)
        Label9.TabIndex = 1
        Label9.Text = "―――"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.White
        Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Label10.Location = New System.Drawing.Point(205, 1)
        Label10.Margin = New System.Windows.Forms.Padding(0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(59, 22)
        Label10.TabIndex = 1
        Label10.Text = "―――"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.White
        Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Label11.Location = New System.Drawing.Point(265, 1)
        Label11.Margin = New System.Windows.Forms.Padding(0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(59, 22)
        Label11.TabIndex = 1
        Label11.Text = "―――"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.White
        Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Label12.Location = New System.Drawing.Point(325, 1)
        Label12.Margin = New System.Windows.Forms.Padding(0)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(98, 22)
        Label12.TabIndex = 1
        Label12.Text = "――――――"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label13.Location = New System.Drawing.Point(25, 1)
        Label13.Margin = New System.Windows.Forms.Padding(0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(119, 36)
        Label13.TabIndex = 12
        Label13.Text = "鉄塔～鉄塔"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label14.Location = New System.Drawing.Point(145, 1)
        Label14.Margin = New System.Windows.Forms.Padding(0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(64, 36)
        Label14.TabIndex = 12
        Label14.Text = "H(m)"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label15.Location = New System.Drawing.Point(210, 1)
        Label15.Margin = New System.Windows.Forms.Padding(0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(64, 36)
        Label15.TabIndex = 12
        Label15.Text = "S(m)"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label16.Location = New System.Drawing.Point(275, 1)
        Label16.Margin = New System.Windows.Forms.Padding(0)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(64, 36)
        Label16.TabIndex = 12
        Label16.Text = "a(m)"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label18.Location = New System.Drawing.Point(340, 1)
        Label18.Margin = New System.Windows.Forms.Padding(0)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(83, 36)
        Label18.TabIndex = 12
        Label18.Text = "b(m)"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(152, Byte), Integer))
        Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label17.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label17.ForeColor = System.Drawing.Color.White
        Label17.Location = New System.Drawing.Point(8, 51)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(442, 22)
        Label17.TabIndex = 27
        Label17.Text = "鉄　塔　条　件"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(152, Byte), Integer))
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label19.ForeColor = System.Drawing.Color.White
        Label19.Location = New System.Drawing.Point(453, 51)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(444, 22)
        Label19.TabIndex = 28
        Label19.Text = "縦　断　条　件"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLineName
        '
        Me.lblLineName.AutoSize = True
        Me.lblLineName.Location = New System.Drawing.Point(10, 17)
        Me.lblLineName.Name = "lblLineName"
        Me.lblLineName.Size = New System.Drawing.Size(55, 12)
        Me.lblLineName.TabIndex = 1
        Me.lblLineName.Text = "線路名　："
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Label1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Label2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Label3, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Label4, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Label5, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Label6, 6, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 32)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(424, 24)
        Me.TableLayoutPanel1.TabIndex = 8
        '
        'tlpClmName
        '
        Me.tlpClmName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tlpClmName.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tlpClmName.ColumnCount = 7
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.tlpClmName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpClmName.Controls.Add(lblNoCN, 1, 0)
        Me.tlpClmName.Controls.Add(lblTettouNoCN, 2, 0)
        Me.tlpClmName.Controls.Add(lblL1CN, 3, 0)
        Me.tlpClmName.Controls.Add(lblL2CN, 4, 0)
        Me.tlpClmName.Controls.Add(lblL3CN, 5, 0)
        Me.tlpClmName.Controls.Add(lblShitaCN, 6, 0)
        Me.tlpClmName.Location = New System.Drawing.Point(8, 8)
        Me.tlpClmName.Name = "tlpClmName"
        Me.tlpClmName.RowCount = 1
        Me.tlpClmName.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpClmName.Size = New System.Drawing.Size(424, 24)
        Me.tlpClmName.TabIndex = 9
        '
        'btnRowInsert
        '
        Me.btnRowInsert.Location = New System.Drawing.Point(6, 12)
        Me.btnRowInsert.Name = "btnRowInsert"
        Me.btnRowInsert.Size = New System.Drawing.Size(75, 23)
        Me.btnRowInsert.TabIndex = 0
        Me.btnRowInsert.TabStop = False
        Me.btnRowInsert.Text = "行挿入"
        Me.btnRowInsert.UseVisualStyleBackColor = True
        '
        'btnDgvReset
        '
        Me.btnDgvReset.Location = New System.Drawing.Point(246, 12)
        Me.btnDgvReset.Name = "btnDgvReset"
        Me.btnDgvReset.Size = New System.Drawing.Size(75, 23)
        Me.btnDgvReset.TabIndex = 3
        Me.btnDgvReset.TabStop = False
        Me.btnDgvReset.Text = "編集取消"
        Me.btnDgvReset.UseVisualStyleBackColor = True
        '
        'btnRowDelete
        '
        Me.btnRowDelete.Location = New System.Drawing.Point(166, 12)
        Me.btnRowDelete.Name = "btnRowDelete"
        Me.btnRowDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnRowDelete.TabIndex = 2
        Me.btnRowDelete.TabStop = False
        Me.btnRowDelete.Text = "行削除"
        Me.btnRowDelete.UseVisualStyleBackColor = True
        '
        'btnRowAdd
        '
        Me.btnRowAdd.Location = New System.Drawing.Point(86, 12)
        Me.btnRowAdd.Name = "btnRowAdd"
        Me.btnRowAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnRowAdd.TabIndex = 1
        Me.btnRowAdd.TabStop = False
        Me.btnRowAdd.Text = "行追加"
        Me.btnRowAdd.UseVisualStyleBackColor = True
        '
        'btnDecide
        '
        Me.btnDecide.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnDecide.Location = New System.Drawing.Point(352, 395)
        Me.btnDecide.Name = "btnDecide"
        Me.btnDecide.Size = New System.Drawing.Size(75, 23)
        Me.btnDecide.TabIndex = 2
        Me.btnDecide.TabStop = False
        Me.btnDecide.Text = "縦断編集"
        Me.btnDecide.UseVisualStyleBackColor = True
        '
        'btnJyoukenZu01
        '
        Me.btnJyoukenZu01.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnJyoukenZu01.Location = New System.Drawing.Point(352, 363)
        Me.btnJyoukenZu01.Name = "btnJyoukenZu01"
        Me.btnJyoukenZu01.Size = New System.Drawing.Size(75, 23)
        Me.btnJyoukenZu01.TabIndex = 1
        Me.btnJyoukenZu01.TabStop = False
        Me.btnJyoukenZu01.Text = "条 件 図"
        Me.btnJyoukenZu01.UseVisualStyleBackColor = True
        '
        'spcSylerex
        '
        Me.spcSylerex.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.spcSylerex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spcSylerex.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.spcSylerex.Location = New System.Drawing.Point(8, 73)
        Me.spcSylerex.Name = "spcSylerex"
        '
        'spcSylerex.Panel1
        '
        Me.spcSylerex.Panel1.Controls.Add(Me.gpbRowEdit)
        Me.spcSylerex.Panel1.Controls.Add(Me.tlpClmName)
        Me.spcSylerex.Panel1.Controls.Add(Me.TableLayoutPanel3)
        Me.spcSylerex.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.spcSylerex.Panel1.Controls.Add(Me.btnJyoukenZu01)
        Me.spcSylerex.Panel1.Controls.Add(Me.btnDecide)
        Me.spcSylerex.Panel1.Controls.Add(Me.dgvTettou)
        '
        'spcSylerex.Panel2
        '
        Me.spcSylerex.Panel2.Controls.Add(Me.btnTettouTwSet)
        Me.spcSylerex.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.spcSylerex.Panel2.Controls.Add(Me.dgvJyuudan)
        Me.spcSylerex.Panel2.Controls.Add(Me.btnJyoukenZu02)
        Me.spcSylerex.Panel2.Enabled = False
        Me.spcSylerex.Size = New System.Drawing.Size(888, 427)
        Me.spcSylerex.SplitterDistance = 441
        Me.spcSylerex.TabIndex = 16
        Me.spcSylerex.TabStop = False
        '
        'gpbRowEdit
        '
        Me.gpbRowEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpbRowEdit.Controls.Add(Me.btnRowInsert)
        Me.gpbRowEdit.Controls.Add(Me.btnDgvReset)
        Me.gpbRowEdit.Controls.Add(Me.btnRowAdd)
        Me.gpbRowEdit.Controls.Add(Me.btnRowDelete)
        Me.gpbRowEdit.Location = New System.Drawing.Point(8, 378)
        Me.gpbRowEdit.Name = "gpbRowEdit"
        Me.gpbRowEdit.Size = New System.Drawing.Size(328, 40)
        Me.gpbRowEdit.TabIndex = 14
        Me.gpbRowEdit.TabStop = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 7
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.Controls.Add(Label7, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Label8, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Label9, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Label10, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Label11, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Label12, 6, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(8, 330)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(424, 24)
        Me.TableLayoutPanel3.TabIndex = 8
        '
        'dgvTettou
        '
        Me.dgvTettou.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.dgvTettou.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTettou.ColumnHeadersVisible = False
        Me.dgvTettou.EnterFocus = DMSylerexSekou.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvTettou.Location = New System.Drawing.Point(8, 54)
        Me.dgvTettou.Name = "dgvTettou"
        Me.dgvTettou.RightLeftFocus = DMSylerexSekou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.dgvTettou.RowHeadersWidth = 24
        Me.dgvTettou.RowTemplate.Height = 21
        Me.dgvTettou.Size = New System.Drawing.Size(424, 276)
        Me.dgvTettou.TabIndex = 0
        Me.dgvTettou.TabStopNotReadOnly = True
        '
        'btnTettouTwSet
        '
        Me.btnTettouTwSet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTettouTwSet.Location = New System.Drawing.Point(352, 394)
        Me.btnTettouTwSet.Name = "btnTettouTwSet"
        Me.btnTettouTwSet.Size = New System.Drawing.Size(75, 23)
        Me.btnTettouTwSet.TabIndex = 13
        Me.btnTettouTwSet.TabStop = False
        Me.btnTettouTwSet.Text = "鉄塔編集"
        Me.btnTettouTwSet.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 6
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.Controls.Add(Label13, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Label14, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Label15, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Label16, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Label18, 5, 0)
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(8, 8)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(424, 38)
        Me.TableLayoutPanel2.TabIndex = 9
        '
        'dgvJyuudan
        '
        Me.dgvJyuudan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.dgvJyuudan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvJyuudan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJyuudan.ColumnHeadersVisible = False
        Me.dgvJyuudan.EnterFocus = DMSylerexSekou.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvJyuudan.Location = New System.Drawing.Point(8, 46)
        Me.dgvJyuudan.Name = "dgvJyuudan"
        Me.dgvJyuudan.RightLeftFocus = DMSylerexSekou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.dgvJyuudan.RowHeadersWidth = 24
        Me.dgvJyuudan.RowTemplate.Height = 21
        Me.dgvJyuudan.Size = New System.Drawing.Size(424, 295)
        Me.dgvJyuudan.TabIndex = 0
        Me.dgvJyuudan.TabStopNotReadOnly = True
        '
        'btnJyoukenZu02
        '
        Me.btnJyoukenZu02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnJyoukenZu02.Location = New System.Drawing.Point(352, 362)
        Me.btnJyoukenZu02.Name = "btnJyoukenZu02"
        Me.btnJyoukenZu02.Size = New System.Drawing.Size(75, 23)
        Me.btnJyoukenZu02.TabIndex = 1
        Me.btnJyoukenZu02.TabStop = False
        Me.btnJyoukenZu02.Text = "条 件 図"
        Me.btnJyoukenZu02.UseVisualStyleBackColor = True
        '
        'btnEntry
        '
        Me.btnEntry.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEntry.Location = New System.Drawing.Point(11, 12)
        Me.btnEntry.Name = "btnEntry"
        Me.btnEntry.Size = New System.Drawing.Size(75, 23)
        Me.btnEntry.TabIndex = 12
        Me.btnEntry.TabStop = False
        Me.btnEntry.Text = "保　　存"
        Me.btnEntry.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(91, 12)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 13
        Me.btnPrint.TabStop = False
        Me.btnPrint.Text = "印　　刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(171, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 14
        Me.btnClose.TabStop = False
        Me.btnClose.Text = "閉 じ る"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnTest
        '
        Me.btnTest.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnTest.Location = New System.Drawing.Point(544, 0)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(75, 23)
        Me.btnTest.TabIndex = 13
        Me.btnTest.TabStop = False
        Me.btnTest.Text = "test"
        Me.btnTest.UseVisualStyleBackColor = True
        Me.btnTest.Visible = False
        '
        'btnTest2
        '
        Me.btnTest2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnTest2.Location = New System.Drawing.Point(544, 24)
        Me.btnTest2.Name = "btnTest2"
        Me.btnTest2.Size = New System.Drawing.Size(75, 23)
        Me.btnTest2.TabIndex = 13
        Me.btnTest2.TabStop = False
        Me.btnTest2.Text = "test2"
        Me.btnTest2.UseVisualStyleBackColor = True
        Me.btnTest2.Visible = False
        '
        'btnCheckDtSylerex
        '
        Me.btnCheckDtSylerex.Location = New System.Drawing.Point(464, 0)
        Me.btnCheckDtSylerex.Name = "btnCheckDtSylerex"
        Me.btnCheckDtSylerex.Size = New System.Drawing.Size(75, 23)
        Me.btnCheckDtSylerex.TabIndex = 17
        Me.btnCheckDtSylerex.TabStop = False
        Me.btnCheckDtSylerex.Text = "dtSylerex"
        Me.btnCheckDtSylerex.UseVisualStyleBackColor = True
        Me.btnCheckDtSylerex.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnEntry)
        Me.GroupBox1.Controls.Add(Me.btnPrint)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Location = New System.Drawing.Point(640, 502)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(256, 40)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblLineName)
        Me.GroupBox2.Controls.Add(Me.txtLineName)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(448, 40)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        '
        'txtLineName
        '
        Me.txtLineName.Location = New System.Drawing.Point(66, 14)
        Me.txtLineName.MaxLength = 60
        Me.txtLineName.Name = "txtLineName"
        Me.txtLineName.Size = New System.Drawing.Size(371, 19)
        Me.txtLineName.TabIndex = 0
        '
        'FrmSylerexMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(905, 549)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Label17)
        Me.Controls.Add(Me.btnCheckDtSylerex)
        Me.Controls.Add(Me.spcSylerex)
        Me.Controls.Add(Me.btnTest2)
        Me.Controls.Add(Me.btnTest)
        Me.FormMaximumSize = New System.Drawing.Size(-1, 1000)
        Me.FormMaxWidth = True
        Me.FormMinHeight = True
        Me.FormMinimumSize = New System.Drawing.Size(-1, -1)
        Me.FormMinWidth = True
        Me.Name = "FrmSylerexMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FrmSylerexMain"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.tlpClmName.ResumeLayout(False)
        Me.tlpClmName.PerformLayout()
        Me.spcSylerex.Panel1.ResumeLayout(False)
        Me.spcSylerex.Panel2.ResumeLayout(False)
        Me.spcSylerex.ResumeLayout(False)
        Me.gpbRowEdit.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.dgvTettou, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.dgvJyuudan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtLineName As DMPowerLine.TextBox_Cust
    Friend WithEvents lblLineName As System.Windows.Forms.Label
    Friend WithEvents dgvTettou As DMSylerexSekou.DataGridView_Cust
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpClmName As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnRowInsert As System.Windows.Forms.Button
    Friend WithEvents btnRowDelete As System.Windows.Forms.Button
    Friend WithEvents btnRowAdd As System.Windows.Forms.Button
    Friend WithEvents btnDecide As System.Windows.Forms.Button
    Friend WithEvents btnJyoukenZu01 As System.Windows.Forms.Button
    Friend WithEvents dgvJyuudan As DMSylerexSekou.DataGridView_Cust
    Friend WithEvents spcSylerex As System.Windows.Forms.SplitContainer
    Friend WithEvents btnJyoukenZu02 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnDgvReset As System.Windows.Forms.Button
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents btnTest2 As System.Windows.Forms.Button
    Friend WithEvents btnEntry As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnTettouTwSet As System.Windows.Forms.Button
    Friend WithEvents btnCheckDtSylerex As System.Windows.Forms.Button
    Friend WithEvents gpbRowEdit As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox

End Class
