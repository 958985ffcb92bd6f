<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmK_KKYK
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
        Dim lblColumnNo As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim lblArm As System.Windows.Forms.Label
        Dim lblKinsyaWeight As System.Windows.Forms.Label
        Dim lblMaxSKajyuuTettou As System.Windows.Forms.Label
        Dim lblV As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim lblColumnE As System.Windows.Forms.Label
        Me.lblVt = New System.Windows.Forms.Label
        Me.lblVw = New System.Windows.Forms.Label
        Me.lblColumnV = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblVMax = New System.Windows.Forms.Label
        Me.lblHMax = New System.Windows.Forms.Label
        Me.lblEMax = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblKariageHoukouValue = New System.Windows.Forms.Label
        Me.lblArmValue = New System.Windows.Forms.Label
        Me.lblKinsyaWeightValue = New System.Windows.Forms.Label
        Me.lblMaxSKajyuuTettouValue = New System.Windows.Forms.Label
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblColumnH = New System.Windows.Forms.Label
        Me.tlpColumn = New System.Windows.Forms.TableLayoutPanel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnPre = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.dgvKKYK = New DMSylerexSekou.DataGridView_Cust
        Me.gbxKTUSK = New System.Windows.Forms.GroupBox
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gbxPrint = New System.Windows.Forms.GroupBox
        Me.rdoCgs = New System.Windows.Forms.RadioButton
        Me.rdoSi = New System.Windows.Forms.RadioButton
        lblColumnNo = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        lblArm = New System.Windows.Forms.Label
        lblKinsyaWeight = New System.Windows.Forms.Label
        lblMaxSKajyuuTettou = New System.Windows.Forms.Label
        lblV = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        lblColumnE = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tlpColumn.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvKKYK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxKTUSK.SuspendLayout()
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
        Label4.Location = New System.Drawing.Point(32, 473)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(210, 13)
        Label4.TabIndex = 13
        Label4.Text = "η = atn　( H / V ) （°）"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label3.Location = New System.Drawing.Point(32, 400)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(247, 13)
        Label3.TabIndex = 13
        Label3.Text = "仮上げ方向・・・・・・・・・・・"
        '
        'lblArm
        '
        lblArm.AutoSize = True
        lblArm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblArm.Location = New System.Drawing.Point(32, 360)
        lblArm.Name = "lblArm"
        lblArm.Size = New System.Drawing.Size(247, 13)
        lblArm.TabIndex = 11
        lblArm.Text = "仮上げアーム・・・・・・・・・・"
        '
        'lblKinsyaWeight
        '
        lblKinsyaWeight.AutoSize = True
        lblKinsyaWeight.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKinsyaWeight.Location = New System.Drawing.Point(32, 280)
        lblKinsyaWeight.Name = "lblKinsyaWeight"
        lblKinsyaWeight.Size = New System.Drawing.Size(121, 13)
        lblKinsyaWeight.TabIndex = 8
        lblKinsyaWeight.Text = "金車　重量 KG："
        '
        'lblMaxSKajyuuTettou
        '
        lblMaxSKajyuuTettou.AutoSize = True
        lblMaxSKajyuuTettou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMaxSKajyuuTettou.Location = New System.Drawing.Point(32, 224)
        lblMaxSKajyuuTettou.Name = "lblMaxSKajyuuTettou"
        lblMaxSKajyuuTettou.Size = New System.Drawing.Size(262, 13)
        lblMaxSKajyuuTettou.TabIndex = 6
        lblMaxSKajyuuTettou.Text = "最大金車横振れ角発生鉄塔・・・・・"
        '
        'lblV
        '
        lblV.AutoSize = True
        lblV.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblV.Location = New System.Drawing.Point(32, 104)
        lblV.Name = "lblV"
        lblV.Size = New System.Drawing.Size(188, 13)
        lblV.TabIndex = 3
        lblV.Text = "η ： 金車横振れ角（°）"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.SystemColors.Control
        Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.Location = New System.Drawing.Point(96, 472)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(15, 8)
        Label2.TabIndex = 13
        Label2.Text = "-1"
        '
        'lblColumnE
        '
        lblColumnE.AutoSize = True
        lblColumnE.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnE.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnE.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnE.Location = New System.Drawing.Point(361, 1)
        lblColumnE.Margin = New System.Windows.Forms.Padding(0)
        lblColumnE.Name = "lblColumnE"
        lblColumnE.Size = New System.Drawing.Size(158, 44)
        lblColumnE.TabIndex = 12
        lblColumnE.Text = "金車横振れ角" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[°]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(η)"
        lblColumnE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVt
        '
        Me.lblVt.AutoSize = True
        Me.lblVt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVt.Location = New System.Drawing.Point(32, 168)
        Me.lblVt.Name = "lblVt"
        Me.lblVt.Size = New System.Drawing.Size(265, 13)
        Me.lblVt.TabIndex = 5
        Me.lblVt.Text = "（H ： 仮上げ時水平横荷重（kgf））"
        '
        'lblVw
        '
        Me.lblVw.AutoSize = True
        Me.lblVw.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVw.Location = New System.Drawing.Point(32, 136)
        Me.lblVw.Name = "lblVw"
        Me.lblVw.Size = New System.Drawing.Size(250, 13)
        Me.lblVw.TabIndex = 4
        Me.lblVw.Text = "（V ： 仮上げ時垂直荷重（kgf））"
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
        Me.lblColumnV.Text = "仮上げ時垂直荷重" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[kgf]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（V）"
        Me.lblColumnV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVMax, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblHMax, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblEMax, 4, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 596)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(520, 25)
        Me.TableLayoutPanel1.TabIndex = 11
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
        'lblEMax
        '
        Me.lblEMax.AutoSize = True
        Me.lblEMax.BackColor = System.Drawing.Color.White
        Me.lblEMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEMax.Location = New System.Drawing.Point(361, 1)
        Me.lblEMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblEMax.Name = "lblEMax"
        Me.lblEMax.Size = New System.Drawing.Size(158, 23)
        Me.lblEMax.TabIndex = 12
        Me.lblEMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblKariageHoukouValue)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.lblArmValue)
        Me.GroupBox1.Controls.Add(lblArm)
        Me.GroupBox1.Controls.Add(Me.lblKinsyaWeightValue)
        Me.GroupBox1.Controls.Add(lblKinsyaWeight)
        Me.GroupBox1.Controls.Add(Me.lblMaxSKajyuuTettouValue)
        Me.GroupBox1.Controls.Add(lblMaxSKajyuuTettou)
        Me.GroupBox1.Controls.Add(Me.lblVt)
        Me.GroupBox1.Controls.Add(Me.lblVw)
        Me.GroupBox1.Controls.Add(lblV)
        Me.GroupBox1.Location = New System.Drawing.Point(552, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(432, 545)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'lblKariageHoukouValue
        '
        Me.lblKariageHoukouValue.AutoSize = True
        Me.lblKariageHoukouValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariageHoukouValue.Location = New System.Drawing.Point(288, 400)
        Me.lblKariageHoukouValue.Name = "lblKariageHoukouValue"
        Me.lblKariageHoukouValue.Size = New System.Drawing.Size(108, 13)
        Me.lblKariageHoukouValue.TabIndex = 14
        Me.lblKariageHoukouValue.Text = "(@)―――>(@)"
        '
        'lblArmValue
        '
        Me.lblArmValue.AutoSize = True
        Me.lblArmValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblArmValue.Location = New System.Drawing.Point(288, 360)
        Me.lblArmValue.Name = "lblArmValue"
        Me.lblArmValue.Size = New System.Drawing.Size(68, 13)
        Me.lblArmValue.TabIndex = 12
        Me.lblArmValue.Text = "@@アーム"
        '
        'lblKinsyaWeightValue
        '
        Me.lblKinsyaWeightValue.AutoSize = True
        Me.lblKinsyaWeightValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinsyaWeightValue.Location = New System.Drawing.Point(152, 280)
        Me.lblKinsyaWeightValue.Name = "lblKinsyaWeightValue"
        Me.lblKinsyaWeightValue.Size = New System.Drawing.Size(63, 13)
        Me.lblKinsyaWeightValue.TabIndex = 8
        Me.lblKinsyaWeightValue.Text = "@@@(kg)"
        '
        'lblMaxSKajyuuTettouValue
        '
        Me.lblMaxSKajyuuTettouValue.AutoSize = True
        Me.lblMaxSKajyuuTettouValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaxSKajyuuTettouValue.Location = New System.Drawing.Point(304, 224)
        Me.lblMaxSKajyuuTettouValue.Name = "lblMaxSKajyuuTettouValue"
        Me.lblMaxSKajyuuTettouValue.Size = New System.Drawing.Size(79, 13)
        Me.lblMaxSKajyuuTettouValue.TabIndex = 7
        Me.lblMaxSKajyuuTettouValue.Text = "No.@@@@@@"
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
        Me.lblColumnH.Text = "仮上げ時水平横荷重" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[kgf]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（H）"
        Me.lblColumnH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlpColumn
        '
        Me.tlpColumn.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tlpColumn.ColumnCount = 5
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpColumn.Controls.Add(lblColumnNo, 1, 0)
        Me.tlpColumn.Controls.Add(Me.lblColumnV, 2, 0)
        Me.tlpColumn.Controls.Add(Me.lblColumnH, 3, 0)
        Me.tlpColumn.Controls.Add(lblColumnE, 4, 0)
        Me.tlpColumn.Location = New System.Drawing.Point(8, 26)
        Me.tlpColumn.Name = "tlpColumn"
        Me.tlpColumn.RowCount = 1
        Me.tlpColumn.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpColumn.Size = New System.Drawing.Size(520, 46)
        Me.tlpColumn.TabIndex = 10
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
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(48, 48)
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
        'dgvKKYK
        '
        Me.dgvKKYK.AllowUserToAddRows = False
        Me.dgvKKYK.AllowUserToDeleteRows = False
        Me.dgvKKYK.AllowUserToResizeColumns = False
        Me.dgvKKYK.AllowUserToResizeRows = False
        Me.dgvKKYK.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKKYK.ColumnHeadersVisible = False
        Me.dgvKKYK.EnterFocus = DMSylerexSekou.DataGridView_Cust.EnterMode_Type.UpDown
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
        'gbxKTUSK
        '
        Me.gbxKTUSK.Controls.Add(Me.TableLayoutPanel1)
        Me.gbxKTUSK.Controls.Add(Me.tlpColumn)
        Me.gbxKTUSK.Controls.Add(Me.dgvKKYK)
        Me.gbxKTUSK.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxKTUSK.Location = New System.Drawing.Point(8, 7)
        Me.gbxKTUSK.Name = "gbxKTUSK"
        Me.gbxKTUSK.Size = New System.Drawing.Size(536, 632)
        Me.gbxKTUSK.TabIndex = 0
        Me.gbxKTUSK.TabStop = False
        Me.gbxKTUSK.Text = "仮上げ時金車横振れ角の検討"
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
        'FrmK_KKYK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 647)
        Me.Controls.Add(Me.gbxPrint)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.gbxKTUSK)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmK_KKYK"
        Me.Text = "架線施工設計計算・仮上げ(仮上げ時金車横振れ角の検討)"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tlpColumn.ResumeLayout(False)
        Me.tlpColumn.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgvKKYK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxKTUSK.ResumeLayout(False)
        Me.gbxPrint.ResumeLayout(False)
        Me.gbxPrint.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblVMax As System.Windows.Forms.Label
    Friend WithEvents lblHMax As System.Windows.Forms.Label
    Friend WithEvents lblEMax As System.Windows.Forms.Label
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblKariageHoukouValue As System.Windows.Forms.Label
    Friend WithEvents lblArmValue As System.Windows.Forms.Label
    Friend WithEvents lblKinsyaWeightValue As System.Windows.Forms.Label
    Friend WithEvents lblMaxSKajyuuTettouValue As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblColumnH As System.Windows.Forms.Label
    Private WithEvents tlpColumn As System.Windows.Forms.TableLayoutPanel
    Private WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Private WithEvents btnPre As System.Windows.Forms.Button
    Private WithEvents dgvKKYK As DMSylerexSekou.DataGridView_Cust
    Private WithEvents gbxKTUSK As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblVt As System.Windows.Forms.Label
    Friend WithEvents lblVw As System.Windows.Forms.Label
    Friend WithEvents lblColumnV As System.Windows.Forms.Label
    Friend WithEvents gbxPrint As System.Windows.Forms.GroupBox
    Private WithEvents rdoCgs As System.Windows.Forms.RadioButton
    Private WithEvents rdoSi As System.Windows.Forms.RadioButton
End Class
