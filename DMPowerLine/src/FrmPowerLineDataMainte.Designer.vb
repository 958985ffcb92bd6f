<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPowerLineDataMainte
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
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim lblSyubetsu As System.Windows.Forms.Label
        Dim lblSize As System.Windows.Forms.Label
        Dim lblDanmenKeisuu As System.Windows.Forms.Label
        Dim lblSenBoutyouKeisuu As System.Windows.Forms.Label
        Dim lblGoukeiDanmenseki As System.Windows.Forms.Label
        Dim lblChokkei As System.Windows.Forms.Label
        Dim lblJyuuryou As System.Windows.Forms.Label
        Dim lblChoryoku As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Me.tlpFieldName = New System.Windows.Forms.TableLayoutPanel
        Me.btnCsvExprot = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnDgvReset = New System.Windows.Forms.Button
        Me.btnRowDelete = New System.Windows.Forms.Button
        Me.btnRowAdd = New System.Windows.Forms.Button
        Me.btnRowInsert = New System.Windows.Forms.Button
        Me.dgvPowerLineData = New DMPowerLine.DataGridView_Cust
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Label3 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        lblSyubetsu = New System.Windows.Forms.Label
        lblSize = New System.Windows.Forms.Label
        lblDanmenKeisuu = New System.Windows.Forms.Label
        lblSenBoutyouKeisuu = New System.Windows.Forms.Label
        lblGoukeiDanmenseki = New System.Windows.Forms.Label
        lblChokkei = New System.Windows.Forms.Label
        lblJyuuryou = New System.Windows.Forms.Label
        lblChoryoku = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Me.tlpFieldName.SuspendLayout()
        CType(Me.dgvPowerLineData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label3.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label3.Location = New System.Drawing.Point(544, 38)
        Label3.Margin = New System.Windows.Forms.Padding(0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(15, 10)
        Label3.TabIndex = 11
        Label3.Text = "-1"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.Location = New System.Drawing.Point(323, 39)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(6, 10)
        Label2.TabIndex = 12
        Label2.Text = "2"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.Location = New System.Drawing.Point(234, 40)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(6, 10)
        Label1.TabIndex = 13
        Label1.Text = "2"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSyubetsu
        '
        lblSyubetsu.AutoSize = True
        lblSyubetsu.Dock = System.Windows.Forms.DockStyle.Fill
        lblSyubetsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSyubetsu.Location = New System.Drawing.Point(52, 1)
        lblSyubetsu.Margin = New System.Windows.Forms.Padding(0)
        lblSyubetsu.Name = "lblSyubetsu"
        Me.tlpFieldName.SetRowSpan(lblSyubetsu, 2)
        lblSyubetsu.Size = New System.Drawing.Size(119, 45)
        lblSyubetsu.TabIndex = 0
        lblSyubetsu.Text = "電 線 種 別"
        lblSyubetsu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSize
        '
        lblSize.AutoSize = True
        lblSize.Dock = System.Windows.Forms.DockStyle.Fill
        lblSize.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSize.Location = New System.Drawing.Point(172, 1)
        lblSize.Margin = New System.Windows.Forms.Padding(0)
        lblSize.Name = "lblSize"
        Me.tlpFieldName.SetRowSpan(lblSize, 2)
        lblSize.Size = New System.Drawing.Size(95, 45)
        lblSize.TabIndex = 0
        lblSize.Text = "電線サイズ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(公称断面積)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ mm ]"
        lblSize.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDanmenKeisuu
        '
        lblDanmenKeisuu.AutoSize = True
        lblDanmenKeisuu.Dock = System.Windows.Forms.DockStyle.Fill
        lblDanmenKeisuu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblDanmenKeisuu.Location = New System.Drawing.Point(399, 25)
        lblDanmenKeisuu.Margin = New System.Windows.Forms.Padding(0)
        lblDanmenKeisuu.Name = "lblDanmenKeisuu"
        lblDanmenKeisuu.Size = New System.Drawing.Size(101, 21)
        lblDanmenKeisuu.TabIndex = 0
        lblDanmenKeisuu.Text = "[kgf/mm ]×10"
        lblDanmenKeisuu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSenBoutyouKeisuu
        '
        lblSenBoutyouKeisuu.AutoSize = True
        lblSenBoutyouKeisuu.Dock = System.Windows.Forms.DockStyle.Fill
        lblSenBoutyouKeisuu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSenBoutyouKeisuu.Location = New System.Drawing.Point(501, 1)
        lblSenBoutyouKeisuu.Margin = New System.Windows.Forms.Padding(0)
        lblSenBoutyouKeisuu.Name = "lblSenBoutyouKeisuu"
        Me.tlpFieldName.SetRowSpan(lblSenBoutyouKeisuu, 2)
        lblSenBoutyouKeisuu.Size = New System.Drawing.Size(101, 45)
        lblSenBoutyouKeisuu.TabIndex = 1
        lblSenBoutyouKeisuu.Text = "線膨張係数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(α)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[℃  ]×10"
        lblSenBoutyouKeisuu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGoukeiDanmenseki
        '
        lblGoukeiDanmenseki.AutoSize = True
        lblGoukeiDanmenseki.Dock = System.Windows.Forms.DockStyle.Fill
        lblGoukeiDanmenseki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGoukeiDanmenseki.Location = New System.Drawing.Point(603, 1)
        lblGoukeiDanmenseki.Margin = New System.Windows.Forms.Padding(0)
        lblGoukeiDanmenseki.Name = "lblGoukeiDanmenseki"
        Me.tlpFieldName.SetRowSpan(lblGoukeiDanmenseki, 2)
        lblGoukeiDanmenseki.Size = New System.Drawing.Size(76, 45)
        lblGoukeiDanmenseki.TabIndex = 1
        lblGoukeiDanmenseki.Text = "合成計算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "断面積" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[mm ]"
        lblGoukeiDanmenseki.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblChokkei
        '
        lblChokkei.AutoSize = True
        lblChokkei.Dock = System.Windows.Forms.DockStyle.Fill
        lblChokkei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblChokkei.Location = New System.Drawing.Point(680, 1)
        lblChokkei.Margin = New System.Windows.Forms.Padding(0)
        lblChokkei.Name = "lblChokkei"
        Me.tlpFieldName.SetRowSpan(lblChokkei, 2)
        lblChokkei.Size = New System.Drawing.Size(58, 45)
        lblChokkei.TabIndex = 1
        lblChokkei.Text = "外 径" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[mm]"
        lblChokkei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJyuuryou
        '
        lblJyuuryou.AutoSize = True
        lblJyuuryou.Dock = System.Windows.Forms.DockStyle.Fill
        lblJyuuryou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblJyuuryou.Location = New System.Drawing.Point(739, 1)
        lblJyuuryou.Margin = New System.Windows.Forms.Padding(0)
        lblJyuuryou.Name = "lblJyuuryou"
        Me.tlpFieldName.SetRowSpan(lblJyuuryou, 2)
        lblJyuuryou.Size = New System.Drawing.Size(70, 45)
        lblJyuuryou.TabIndex = 1
        lblJyuuryou.Text = "単位重量" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[kg/m]"
        lblJyuuryou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblChoryoku
        '
        lblChoryoku.AutoSize = True
        Me.tlpFieldName.SetColumnSpan(lblChoryoku, 2)
        lblChoryoku.Dock = System.Windows.Forms.DockStyle.Fill
        lblChoryoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblChoryoku.Location = New System.Drawing.Point(810, 1)
        lblChoryoku.Margin = New System.Windows.Forms.Padding(0)
        lblChoryoku.Name = "lblChoryoku"
        lblChoryoku.Size = New System.Drawing.Size(164, 23)
        lblChoryoku.TabIndex = 1
        lblChoryoku.Text = "坑 張 荷 重"
        lblChoryoku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label4.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label4.Location = New System.Drawing.Point(592, 38)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(15, 10)
        Label4.TabIndex = 15
        Label4.Text = "-6"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label5.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label5.Location = New System.Drawing.Point(500, 37)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(6, 10)
        Label5.TabIndex = 16
        Label5.Text = "3"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label6.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label6.Location = New System.Drawing.Point(652, 40)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(6, 10)
        Label6.TabIndex = 17
        Label6.Text = "2"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label11.Location = New System.Drawing.Point(810, 25)
        Label11.Margin = New System.Windows.Forms.Padding(0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(69, 21)
        Label11.TabIndex = 1
        Label11.Text = "[ kN ]"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label12.Location = New System.Drawing.Point(880, 25)
        Label12.Margin = New System.Windows.Forms.Padding(0)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(94, 21)
        Label12.TabIndex = 1
        Label12.Text = "[ kgf ]"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label7.Location = New System.Drawing.Point(1, 1)
        Label7.Margin = New System.Windows.Forms.Padding(0)
        Label7.Name = "Label7"
        Me.tlpFieldName.SetRowSpan(Label7, 2)
        Label7.Size = New System.Drawing.Size(50, 45)
        Label7.TabIndex = 0
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Label8.AutoSize = True
        Me.tlpFieldName.SetColumnSpan(Label8, 2)
        Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label8.Location = New System.Drawing.Point(268, 1)
        Label8.Margin = New System.Windows.Forms.Padding(0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(232, 23)
        Label8.TabIndex = 0
        Label8.Text = "弾 性 係 数 (E)"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label9.Location = New System.Drawing.Point(268, 25)
        Label9.Margin = New System.Windows.Forms.Padding(0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(130, 21)
        Label9.TabIndex = 0
        Label9.Text = "[kN/mm ]又は[GPa]"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Label10.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label10.Location = New System.Drawing.Point(460, 39)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(6, 10)
        Label10.TabIndex = 19
        Label10.Text = "2"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tlpFieldName
        '
        Me.tlpFieldName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpFieldName.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.tlpFieldName.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tlpFieldName.ColumnCount = 11
        Me.tlpFieldName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpFieldName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
        Me.tlpFieldName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.tlpFieldName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.tlpFieldName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.tlpFieldName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.tlpFieldName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.tlpFieldName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.tlpFieldName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tlpFieldName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.tlpFieldName.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpFieldName.Controls.Add(lblSyubetsu, 1, 0)
        Me.tlpFieldName.Controls.Add(lblSize, 2, 0)
        Me.tlpFieldName.Controls.Add(lblSenBoutyouKeisuu, 5, 0)
        Me.tlpFieldName.Controls.Add(lblGoukeiDanmenseki, 6, 0)
        Me.tlpFieldName.Controls.Add(lblChokkei, 7, 0)
        Me.tlpFieldName.Controls.Add(Label11, 9, 1)
        Me.tlpFieldName.Controls.Add(lblJyuuryou, 8, 0)
        Me.tlpFieldName.Controls.Add(lblChoryoku, 9, 0)
        Me.tlpFieldName.Controls.Add(Label12, 10, 1)
        Me.tlpFieldName.Controls.Add(Label7, 0, 0)
        Me.tlpFieldName.Controls.Add(lblDanmenKeisuu, 4, 1)
        Me.tlpFieldName.Controls.Add(Label8, 3, 0)
        Me.tlpFieldName.Controls.Add(Label9, 3, 1)
        Me.tlpFieldName.Location = New System.Drawing.Point(8, 10)
        Me.tlpFieldName.Name = "tlpFieldName"
        Me.tlpFieldName.RowCount = 2
        Me.tlpFieldName.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpFieldName.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpFieldName.Size = New System.Drawing.Size(975, 47)
        Me.tlpFieldName.TabIndex = 10
        '
        'btnCsvExprot
        '
        Me.btnCsvExprot.Location = New System.Drawing.Point(11, 17)
        Me.btnCsvExprot.Name = "btnCsvExprot"
        Me.btnCsvExprot.Size = New System.Drawing.Size(75, 23)
        Me.btnCsvExprot.TabIndex = 1
        Me.btnCsvExprot.Text = "保　　存"
        Me.btnCsvExprot.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(91, 17)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnDgvReset
        '
        Me.btnDgvReset.Location = New System.Drawing.Point(174, 17)
        Me.btnDgvReset.Name = "btnDgvReset"
        Me.btnDgvReset.Size = New System.Drawing.Size(75, 23)
        Me.btnDgvReset.TabIndex = 2
        Me.btnDgvReset.Text = "編集取消"
        Me.btnDgvReset.UseVisualStyleBackColor = True
        '
        'btnRowDelete
        '
        Me.btnRowDelete.Location = New System.Drawing.Point(94, 17)
        Me.btnRowDelete.Name = "btnRowDelete"
        Me.btnRowDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnRowDelete.TabIndex = 3
        Me.btnRowDelete.Text = "行削除"
        Me.btnRowDelete.UseVisualStyleBackColor = True
        '
        'btnRowAdd
        '
        Me.btnRowAdd.Location = New System.Drawing.Point(14, 17)
        Me.btnRowAdd.Name = "btnRowAdd"
        Me.btnRowAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnRowAdd.TabIndex = 3
        Me.btnRowAdd.Text = "行追加"
        Me.btnRowAdd.UseVisualStyleBackColor = True
        '
        'btnRowInsert
        '
        Me.btnRowInsert.Location = New System.Drawing.Point(280, 456)
        Me.btnRowInsert.Name = "btnRowInsert"
        Me.btnRowInsert.Size = New System.Drawing.Size(75, 23)
        Me.btnRowInsert.TabIndex = 3
        Me.btnRowInsert.Text = "行挿入"
        Me.btnRowInsert.UseVisualStyleBackColor = True
        Me.btnRowInsert.Visible = False
        '
        'dgvPowerLineData
        '
        Me.dgvPowerLineData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvPowerLineData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPowerLineData.ColumnHeadersVisible = False
        Me.dgvPowerLineData.EnterFocus = DMPowerLine.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvPowerLineData.Location = New System.Drawing.Point(8, 57)
        Me.dgvPowerLineData.Name = "dgvPowerLineData"
        Me.dgvPowerLineData.RowHeadersWidth = 50
        Me.dgvPowerLineData.RowTemplate.Height = 21
        Me.dgvPowerLineData.ShowRowNumber = True
        Me.dgvPowerLineData.Size = New System.Drawing.Size(975, 381)
        Me.dgvPowerLineData.TabIndex = 14
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnDgvReset)
        Me.GroupBox1.Controls.Add(Me.btnRowAdd)
        Me.GroupBox1.Controls.Add(Me.btnRowDelete)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 440)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(264, 48)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnCsvExprot)
        Me.GroupBox2.Controls.Add(Me.btnClose)
        Me.GroupBox2.Location = New System.Drawing.Point(808, 440)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(176, 48)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        '
        'FrmPowerLineDataMainte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 494)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnRowInsert)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.dgvPowerLineData)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.tlpFieldName)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormMaximumSize = New System.Drawing.Size(-1, 1000)
        Me.FormMaxWidth = True
        Me.FormMinimumSize = New System.Drawing.Size(-1, 175)
        Me.FormMinWidth = True
        Me.Name = "FrmPowerLineDataMainte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "電力線データメンテナンス"
        Me.tlpFieldName.ResumeLayout(False)
        Me.tlpFieldName.PerformLayout()
        CType(Me.dgvPowerLineData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpFieldName As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnCsvExprot As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnRowInsert As System.Windows.Forms.Button
    Friend WithEvents btnDgvReset As System.Windows.Forms.Button
    Friend WithEvents btnRowDelete As System.Windows.Forms.Button
    Friend WithEvents btnRowAdd As System.Windows.Forms.Button
    Friend WithEvents dgvPowerLineData As DMPowerLine.DataGridView_Cust
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
