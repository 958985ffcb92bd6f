<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmK_EKYK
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
        Dim Label1 As System.Windows.Forms.Label
        Dim lblColumnNo As System.Windows.Forms.Label
        Dim lblColumnI1 As System.Windows.Forms.Label
        Dim lblColumnI2 As System.Windows.Forms.Label
        Dim lblMaxKYK2 As System.Windows.Forms.Label
        Dim lblMaxKYK1 As System.Windows.Forms.Label
        Dim lblSTsuukaji As System.Windows.Forms.Label
        Dim lblI2 As System.Windows.Forms.Label
        Dim lblI1 As System.Windows.Forms.Label
        Dim lblSYK As System.Windows.Forms.Label
        Dim lblSK As System.Windows.Forms.Label
        Dim lblDRT As System.Windows.Forms.Label
        Me.lblColumnH2 = New System.Windows.Forms.Label
        Me.lblColumnV1 = New System.Windows.Forms.Label
        Me.lblColumnH1 = New System.Windows.Forms.Label
        Me.lblColumnV2 = New System.Windows.Forms.Label
        Me.lblH2 = New System.Windows.Forms.Label
        Me.lblV2 = New System.Windows.Forms.Label
        Me.lblH1 = New System.Windows.Forms.Label
        Me.lblV1 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblH2Max = New System.Windows.Forms.Label
        Me.lblV1Max = New System.Windows.Forms.Label
        Me.lblH1Max = New System.Windows.Forms.Label
        Me.lblV2Max = New System.Windows.Forms.Label
        Me.lblI1Max = New System.Windows.Forms.Label
        Me.lblI2Max = New System.Windows.Forms.Label
        Me.gbxKinsyaHureKaku = New System.Windows.Forms.GroupBox
        Me.tlpColumn = New System.Windows.Forms.TableLayoutPanel
        Me.dgvKinsyaYHureKaku = New DMSylerexSekou.DataGridView_Cust
        Me.lblMaxKYK2Tettou = New System.Windows.Forms.Label
        Me.lblMaxKYK1Tettou = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnPre = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblHTsuukaji = New System.Windows.Forms.Label
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gbxPrint = New System.Windows.Forms.GroupBox
        Me.rdoCgs = New System.Windows.Forms.RadioButton
        Me.rdoSi = New System.Windows.Forms.RadioButton
        Label1 = New System.Windows.Forms.Label
        lblColumnNo = New System.Windows.Forms.Label
        lblColumnI1 = New System.Windows.Forms.Label
        lblColumnI2 = New System.Windows.Forms.Label
        lblMaxKYK2 = New System.Windows.Forms.Label
        lblMaxKYK1 = New System.Windows.Forms.Label
        lblSTsuukaji = New System.Windows.Forms.Label
        lblI2 = New System.Windows.Forms.Label
        lblI1 = New System.Windows.Forms.Label
        lblSYK = New System.Windows.Forms.Label
        lblSK = New System.Windows.Forms.Label
        lblDRT = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gbxKinsyaHureKaku.SuspendLayout()
        Me.tlpColumn.SuspendLayout()
        CType(Me.dgvKinsyaYHureKaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbxPrint.SuspendLayout()
        Me.SuspendLayout()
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
        Label1.Size = New System.Drawing.Size(107, 23)
        Label1.TabIndex = 12
        Label1.Text = "最大値"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnNo
        '
        lblColumnNo.AutoSize = True
        lblColumnNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnNo.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnNo.Location = New System.Drawing.Point(39, 1)
        lblColumnNo.Margin = New System.Windows.Forms.Padding(0)
        lblColumnNo.Name = "lblColumnNo"
        lblColumnNo.Size = New System.Drawing.Size(69, 44)
        lblColumnNo.TabIndex = 12
        lblColumnNo.Text = "鉄塔番号"
        lblColumnNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnI1
        '
        lblColumnI1.AutoSize = True
        lblColumnI1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnI1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnI1.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnI1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnI1.Location = New System.Drawing.Point(305, 1)
        lblColumnI1.Margin = New System.Windows.Forms.Padding(0)
        lblColumnI1.Name = "lblColumnI1"
        lblColumnI1.Size = New System.Drawing.Size(97, 44)
        lblColumnI1.TabIndex = 12
        lblColumnI1.Text = "金車横振れ角" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ ° ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(η1)"
        lblColumnI1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnI2
        '
        lblColumnI2.AutoSize = True
        lblColumnI2.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnI2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnI2.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnI2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnI2.Location = New System.Drawing.Point(599, 1)
        lblColumnI2.Margin = New System.Windows.Forms.Padding(0)
        lblColumnI2.Name = "lblColumnI2"
        lblColumnI2.Size = New System.Drawing.Size(120, 44)
        lblColumnI2.TabIndex = 12
        lblColumnI2.Text = "金車横振れ角" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ ° ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(η2)"
        lblColumnI2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxKYK2
        '
        lblMaxKYK2.AutoSize = True
        lblMaxKYK2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMaxKYK2.Location = New System.Drawing.Point(16, 432)
        lblMaxKYK2.Name = "lblMaxKYK2"
        lblMaxKYK2.Size = New System.Drawing.Size(202, 13)
        lblMaxKYK2.TabIndex = 2
        lblMaxKYK2.Text = "・最大金車横振れ角発生鉄塔"
        '
        'lblMaxKYK1
        '
        lblMaxKYK1.AutoSize = True
        lblMaxKYK1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMaxKYK1.Location = New System.Drawing.Point(16, 328)
        lblMaxKYK1.Name = "lblMaxKYK1"
        lblMaxKYK1.Size = New System.Drawing.Size(202, 13)
        lblMaxKYK1.TabIndex = 2
        lblMaxKYK1.Text = "・最大金車横振れ角発生鉄塔"
        '
        'lblSTsuukaji
        '
        lblSTsuukaji.AutoSize = True
        lblSTsuukaji.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSTsuukaji.ForeColor = System.Drawing.Color.Blue
        lblSTsuukaji.Location = New System.Drawing.Point(10, 304)
        lblSTsuukaji.Name = "lblSTsuukaji"
        lblSTsuukaji.Size = New System.Drawing.Size(197, 13)
        lblSTsuukaji.TabIndex = 2
        lblSTsuukaji.Text = "V1、H1、η1：接続点通過時"
        '
        'lblI2
        '
        lblI2.AutoSize = True
        lblI2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblI2.Location = New System.Drawing.Point(72, 80)
        lblI2.Name = "lblI2"
        lblI2.Size = New System.Drawing.Size(85, 13)
        lblI2.TabIndex = 2
        lblI2.Text = "η2 [ ° ]"
        '
        'lblI1
        '
        lblI1.AutoSize = True
        lblI1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblI1.Location = New System.Drawing.Point(72, 64)
        lblI1.Name = "lblI1"
        lblI1.Size = New System.Drawing.Size(85, 13)
        lblI1.TabIndex = 2
        lblI1.Text = "η1 [ ° ]"
        '
        'lblSYK
        '
        lblSYK.AutoSize = True
        lblSYK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSYK.Location = New System.Drawing.Point(24, 200)
        lblSYK.Name = "lblSYK"
        lblSYK.Size = New System.Drawing.Size(184, 13)
        lblSYK.TabIndex = 2
        lblSYK.Text = "<< 　水 平 横 荷 重　>>"
        '
        'lblSK
        '
        lblSK.AutoSize = True
        lblSK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSK.Location = New System.Drawing.Point(25, 120)
        lblSK.Name = "lblSK"
        lblSK.Size = New System.Drawing.Size(183, 13)
        lblSK.TabIndex = 2
        lblSK.Text = "<<　　垂 直 荷 重　　>>"
        '
        'lblDRT
        '
        lblDRT.AutoSize = True
        lblDRT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblDRT.Location = New System.Drawing.Point(24, 40)
        lblDRT.Name = "lblDRT"
        lblDRT.Size = New System.Drawing.Size(185, 13)
        lblDRT.TabIndex = 2
        lblDRT.Text = "<< 金 車 横 振 れ 角 >>"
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
        'lblH2
        '
        Me.lblH2.AutoSize = True
        Me.lblH2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblH2.Location = New System.Drawing.Point(72, 240)
        Me.lblH2.Name = "lblH2"
        Me.lblH2.Size = New System.Drawing.Size(87, 13)
        Me.lblH2.TabIndex = 2
        Me.lblH2.Text = "H2 [ kgf ]"
        '
        'lblV2
        '
        Me.lblV2.AutoSize = True
        Me.lblV2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblV2.Location = New System.Drawing.Point(72, 160)
        Me.lblV2.Name = "lblV2"
        Me.lblV2.Size = New System.Drawing.Size(87, 13)
        Me.lblV2.TabIndex = 2
        Me.lblV2.Text = "V2 [ kgf ]"
        '
        'lblH1
        '
        Me.lblH1.AutoSize = True
        Me.lblH1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblH1.Location = New System.Drawing.Point(72, 224)
        Me.lblH1.Name = "lblH1"
        Me.lblH1.Size = New System.Drawing.Size(87, 13)
        Me.lblH1.TabIndex = 2
        Me.lblH1.Text = "H1 [ kgf ]"
        '
        'lblV1
        '
        Me.lblV1.AutoSize = True
        Me.lblV1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblV1.Location = New System.Drawing.Point(72, 144)
        Me.lblV1.Name = "lblV1"
        Me.lblV1.Size = New System.Drawing.Size(87, 13)
        Me.lblV1.TabIndex = 2
        Me.lblV1.Text = "V1 [ kgf ]"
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
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblH2Max, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblV1Max, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblH1Max, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblV2Max, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblI1Max, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblI2Max, 7, 0)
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
        'lblI1Max
        '
        Me.lblI1Max.AutoSize = True
        Me.lblI1Max.BackColor = System.Drawing.Color.White
        Me.lblI1Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblI1Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblI1Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblI1Max.Location = New System.Drawing.Point(305, 1)
        Me.lblI1Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblI1Max.Name = "lblI1Max"
        Me.lblI1Max.Size = New System.Drawing.Size(97, 23)
        Me.lblI1Max.TabIndex = 12
        Me.lblI1Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblI2Max
        '
        Me.lblI2Max.AutoSize = True
        Me.lblI2Max.BackColor = System.Drawing.Color.White
        Me.lblI2Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblI2Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblI2Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblI2Max.Location = New System.Drawing.Point(599, 1)
        Me.lblI2Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblI2Max.Name = "lblI2Max"
        Me.lblI2Max.Size = New System.Drawing.Size(120, 23)
        Me.lblI2Max.TabIndex = 12
        Me.lblI2Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbxKinsyaHureKaku
        '
        Me.gbxKinsyaHureKaku.Controls.Add(Me.TableLayoutPanel1)
        Me.gbxKinsyaHureKaku.Controls.Add(Me.tlpColumn)
        Me.gbxKinsyaHureKaku.Controls.Add(Me.dgvKinsyaYHureKaku)
        Me.gbxKinsyaHureKaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxKinsyaHureKaku.Location = New System.Drawing.Point(8, 7)
        Me.gbxKinsyaHureKaku.Name = "gbxKinsyaHureKaku"
        Me.gbxKinsyaHureKaku.Size = New System.Drawing.Size(736, 632)
        Me.gbxKinsyaHureKaku.TabIndex = 0
        Me.gbxKinsyaHureKaku.TabStop = False
        Me.gbxKinsyaHureKaku.Text = "延線金車横振れ角の検討"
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
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpColumn.Controls.Add(lblColumnNo, 1, 0)
        Me.tlpColumn.Controls.Add(Me.lblColumnH2, 6, 0)
        Me.tlpColumn.Controls.Add(Me.lblColumnV1, 2, 0)
        Me.tlpColumn.Controls.Add(Me.lblColumnH1, 3, 0)
        Me.tlpColumn.Controls.Add(Me.lblColumnV2, 5, 0)
        Me.tlpColumn.Controls.Add(lblColumnI1, 4, 0)
        Me.tlpColumn.Controls.Add(lblColumnI2, 7, 0)
        Me.tlpColumn.Location = New System.Drawing.Point(8, 26)
        Me.tlpColumn.Name = "tlpColumn"
        Me.tlpColumn.RowCount = 1
        Me.tlpColumn.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpColumn.Size = New System.Drawing.Size(720, 46)
        Me.tlpColumn.TabIndex = 10
        '
        'dgvKinsyaYHureKaku
        '
        Me.dgvKinsyaYHureKaku.AllowUserToAddRows = False
        Me.dgvKinsyaYHureKaku.AllowUserToDeleteRows = False
        Me.dgvKinsyaYHureKaku.AllowUserToResizeColumns = False
        Me.dgvKinsyaYHureKaku.AllowUserToResizeRows = False
        Me.dgvKinsyaYHureKaku.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKinsyaYHureKaku.ColumnHeadersVisible = False
        Me.dgvKinsyaYHureKaku.EnterFocus = DMSylerexSekou.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvKinsyaYHureKaku.Location = New System.Drawing.Point(8, 72)
        Me.dgvKinsyaYHureKaku.MultiSelect = False
        Me.dgvKinsyaYHureKaku.Name = "dgvKinsyaYHureKaku"
        Me.dgvKinsyaYHureKaku.ReadOnly = True
        Me.dgvKinsyaYHureKaku.RightLeftFocus = DMSylerexSekou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.dgvKinsyaYHureKaku.RowHeadersWidth = 38
        Me.dgvKinsyaYHureKaku.RowTemplate.Height = 21
        Me.dgvKinsyaYHureKaku.ShowRowNumber = True
        Me.dgvKinsyaYHureKaku.Size = New System.Drawing.Size(720, 524)
        Me.dgvKinsyaYHureKaku.TabIndex = 0
        Me.dgvKinsyaYHureKaku.TabStop = False
        '
        'lblMaxKYK2Tettou
        '
        Me.lblMaxKYK2Tettou.AutoSize = True
        Me.lblMaxKYK2Tettou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaxKYK2Tettou.Location = New System.Drawing.Point(40, 456)
        Me.lblMaxKYK2Tettou.Name = "lblMaxKYK2Tettou"
        Me.lblMaxKYK2Tettou.Size = New System.Drawing.Size(162, 13)
        Me.lblMaxKYK2Tettou.TabIndex = 2
        Me.lblMaxKYK2Tettou.Text = "・・・・・ No.@@@@@@"
        '
        'lblMaxKYK1Tettou
        '
        Me.lblMaxKYK1Tettou.AutoSize = True
        Me.lblMaxKYK1Tettou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaxKYK1Tettou.Location = New System.Drawing.Point(40, 352)
        Me.lblMaxKYK1Tettou.Name = "lblMaxKYK1Tettou"
        Me.lblMaxKYK1Tettou.Size = New System.Drawing.Size(162, 13)
        Me.lblMaxKYK1Tettou.TabIndex = 2
        Me.lblMaxKYK1Tettou.Text = "・・・・・ No.@@@@@@"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnPre)
        Me.GroupBox2.Location = New System.Drawing.Point(752, 591)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(232, 48)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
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
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(144, 32)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "印　刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblHTsuukaji)
        Me.GroupBox1.Controls.Add(lblMaxKYK2)
        Me.GroupBox1.Controls.Add(Me.lblMaxKYK2Tettou)
        Me.GroupBox1.Controls.Add(Me.lblMaxKYK1Tettou)
        Me.GroupBox1.Controls.Add(lblMaxKYK1)
        Me.GroupBox1.Controls.Add(lblSTsuukaji)
        Me.GroupBox1.Controls.Add(Me.lblH2)
        Me.GroupBox1.Controls.Add(Me.lblV2)
        Me.GroupBox1.Controls.Add(lblI2)
        Me.GroupBox1.Controls.Add(Me.lblH1)
        Me.GroupBox1.Controls.Add(Me.lblV1)
        Me.GroupBox1.Controls.Add(lblI1)
        Me.GroupBox1.Controls.Add(lblSYK)
        Me.GroupBox1.Controls.Add(lblSK)
        Me.GroupBox1.Controls.Add(lblDRT)
        Me.GroupBox1.Location = New System.Drawing.Point(752, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 505)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'lblHTsuukaji
        '
        Me.lblHTsuukaji.AutoSize = True
        Me.lblHTsuukaji.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHTsuukaji.ForeColor = System.Drawing.Color.Green
        Me.lblHTsuukaji.Location = New System.Drawing.Point(12, 408)
        Me.lblHTsuukaji.Name = "lblHTsuukaji"
        Me.lblHTsuukaji.Size = New System.Drawing.Size(176, 13)
        Me.lblHTsuukaji.TabIndex = 2
        Me.lblHTsuukaji.Text = "V2、H2、η2：@@@通過時"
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
        Me.gbxPrint.Location = New System.Drawing.Point(752, 519)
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
        'FrmK_EKYK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 647)
        Me.Controls.Add(Me.gbxPrint)
        Me.Controls.Add(Me.gbxKinsyaHureKaku)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmK_EKYK"
        Me.Text = "架線施工設計計算・延線(延線金車横振れ角の検討)"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.gbxKinsyaHureKaku.ResumeLayout(False)
        Me.tlpColumn.ResumeLayout(False)
        Me.tlpColumn.PerformLayout()
        CType(Me.dgvKinsyaYHureKaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbxPrint.ResumeLayout(False)
        Me.gbxPrint.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblH2Max As System.Windows.Forms.Label
    Friend WithEvents lblV1Max As System.Windows.Forms.Label
    Friend WithEvents lblH1Max As System.Windows.Forms.Label
    Friend WithEvents lblV2Max As System.Windows.Forms.Label
    Friend WithEvents lblI1Max As System.Windows.Forms.Label
    Friend WithEvents lblI2Max As System.Windows.Forms.Label
    Private WithEvents gbxKinsyaHureKaku As System.Windows.Forms.GroupBox
    Private WithEvents tlpColumn As System.Windows.Forms.TableLayoutPanel
    Private WithEvents dgvKinsyaYHureKaku As DMSylerexSekou.DataGridView_Cust
    Friend WithEvents lblMaxKYK2Tettou As System.Windows.Forms.Label
    Friend WithEvents lblMaxKYK1Tettou As System.Windows.Forms.Label
    Private WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Private WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblHTsuukaji As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblColumnH2 As System.Windows.Forms.Label
    Friend WithEvents lblColumnV1 As System.Windows.Forms.Label
    Friend WithEvents lblColumnH1 As System.Windows.Forms.Label
    Friend WithEvents lblColumnV2 As System.Windows.Forms.Label
    Friend WithEvents lblH2 As System.Windows.Forms.Label
    Friend WithEvents lblV2 As System.Windows.Forms.Label
    Friend WithEvents lblH1 As System.Windows.Forms.Label
    Friend WithEvents lblV1 As System.Windows.Forms.Label
    Friend WithEvents gbxPrint As System.Windows.Forms.GroupBox
    Private WithEvents rdoCgs As System.Windows.Forms.RadioButton
    Private WithEvents rdoSi As System.Windows.Forms.RadioButton
End Class
