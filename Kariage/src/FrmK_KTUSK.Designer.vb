<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmK_KTUSK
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.lblVShiki = New System.Windows.Forms.Label
        Me.lblVw = New System.Windows.Forms.Label
        Dim lblColumnNo As System.Windows.Forms.Label
        Me.lblColumnVw = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnPre = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.gbxKTUSK = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Dim Label1 As System.Windows.Forms.Label
        Me.lblVwMax = New System.Windows.Forms.Label
        Me.lblVtMax = New System.Windows.Forms.Label
        Me.lblV1Max = New System.Windows.Forms.Label
        Me.tlpColumn = New System.Windows.Forms.TableLayoutPanel
        Me.lblColumnVt = New System.Windows.Forms.Label
        Me.lblColumnV = New System.Windows.Forms.Label
        Me.dgvKTUSK = New DMSylerexSekou.DataGridView_Cust
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.pnlKariageGo = New System.Windows.Forms.Panel
        Me.lblSouteiMaxWind = New System.Windows.Forms.Label
        Me.lblSouteiMaxWindValue = New System.Windows.Forms.Label
        Me.lblPLDanseiKeisuuValue = New System.Windows.Forms.Label
        Me.lblPLDanseiKeisuu = New System.Windows.Forms.Label
        Me.lblKariageHoukouValue = New System.Windows.Forms.Label
        Me.lblArmValue = New System.Windows.Forms.Label
        Me.lblSagyouinWeightValue = New System.Windows.Forms.Label
        Me.lblKinsyaWeightValue = New System.Windows.Forms.Label
        Me.lblMaxSKajyuuTettouValue = New System.Windows.Forms.Label
        Me.lblVt = New System.Windows.Forms.Label
        Me.lblV = New System.Windows.Forms.Label
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gbxPrint = New System.Windows.Forms.GroupBox
        Me.rdoCgs = New System.Windows.Forms.RadioButton
        Me.rdoSi = New System.Windows.Forms.RadioButton
        Dim lblMaxSKajyuuTettou As System.Windows.Forms.Label
        Dim lblKinsyaWeight As System.Windows.Forms.Label
        Dim lblSagyouinWeight As System.Windows.Forms.Label
        Dim lblArm As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        lblColumnNo = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        lblMaxSKajyuuTettou = New System.Windows.Forms.Label
        lblKinsyaWeight = New System.Windows.Forms.Label
        lblSagyouinWeight = New System.Windows.Forms.Label
        lblArm = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.gbxKTUSK.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tlpColumn.SuspendLayout()
        CType(Me.dgvKTUSK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.pnlKariageGo.SuspendLayout()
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
        'lblMaxSKajyuuTettou
        '
        lblMaxSKajyuuTettou.AutoSize = True
        lblMaxSKajyuuTettou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMaxSKajyuuTettou.Location = New System.Drawing.Point(32, 232)
        lblMaxSKajyuuTettou.Name = "lblMaxSKajyuuTettou"
        lblMaxSKajyuuTettou.Size = New System.Drawing.Size(262, 13)
        lblMaxSKajyuuTettou.TabIndex = 6
        lblMaxSKajyuuTettou.Text = "最大垂直荷重発生鉄塔・・・・・・・"
        '
        'lblKinsyaWeight
        '
        lblKinsyaWeight.AutoSize = True
        lblKinsyaWeight.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKinsyaWeight.Location = New System.Drawing.Point(32, 296)
        lblKinsyaWeight.Name = "lblKinsyaWeight"
        lblKinsyaWeight.Size = New System.Drawing.Size(121, 13)
        lblKinsyaWeight.TabIndex = 8
        lblKinsyaWeight.Text = "金車　重量 KG："
        '
        'lblSagyouinWeight
        '
        lblSagyouinWeight.AutoSize = True
        lblSagyouinWeight.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSagyouinWeight.Location = New System.Drawing.Point(32, 336)
        lblSagyouinWeight.Name = "lblSagyouinWeight"
        lblSagyouinWeight.Size = New System.Drawing.Size(121, 13)
        lblSagyouinWeight.TabIndex = 9
        lblSagyouinWeight.Text = "作業員重量 SG："
        '
        'lblArm
        '
        lblArm.AutoSize = True
        lblArm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblArm.Location = New System.Drawing.Point(32, 376)
        lblArm.Name = "lblArm"
        lblArm.Size = New System.Drawing.Size(247, 13)
        lblArm.TabIndex = 11
        lblArm.Text = "仮上げアーム・・・・・・・・・・"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label3.Location = New System.Drawing.Point(32, 416)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(247, 13)
        Label3.TabIndex = 13
        Label3.Text = "仮上げ方向・・・・・・・・・・・"
        '
        'lblVShiki
        '
        Me.lblVShiki.AutoSize = True
        Me.lblVShiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVShiki.Location = New System.Drawing.Point(32, 472)
        Me.lblVShiki.Name = "lblVShiki"
        Me.lblVShiki.Size = New System.Drawing.Size(223, 13)
        Me.lblVShiki.TabIndex = 13
        Me.lblVShiki.Text = "V = Vw + Vt + KG + SG [kgf]"
        '
        'lblVw
        '
        Me.lblVw.AutoSize = True
        Me.lblVw.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVw.Location = New System.Drawing.Point(32, 144)
        Me.lblVw.Name = "lblVw"
        Me.lblVw.Size = New System.Drawing.Size(302, 13)
        Me.lblVw.TabIndex = 4
        Me.lblVw.Text = "（Vw：電力線重量による垂直荷重（kgf））"
        '
        'lblColumnVw
        '
        Me.lblColumnVw.AutoSize = True
        Me.lblColumnVw.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblColumnVw.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblColumnVw.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnVw.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnVw.Location = New System.Drawing.Point(109, 1)
        Me.lblColumnVw.Margin = New System.Windows.Forms.Padding(0)
        Me.lblColumnVw.Name = "lblColumnVw"
        Me.lblColumnVw.Size = New System.Drawing.Size(125, 44)
        Me.lblColumnVw.TabIndex = 12
        Me.lblColumnVw.Text = "電力線重量による" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "垂直荷重 [kgf]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Vw)"
        Me.lblColumnVw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnPre)
        Me.GroupBox2.Location = New System.Drawing.Point(848, 568)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(136, 71)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(48, 40)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(75, 23)
        Me.btnPre.TabIndex = 0
        Me.btnPre.Text = "各種検討へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(200, 40)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "印　刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'gbxKTUSK
        '
        Me.gbxKTUSK.Controls.Add(Me.TableLayoutPanel1)
        Me.gbxKTUSK.Controls.Add(Me.tlpColumn)
        Me.gbxKTUSK.Controls.Add(Me.dgvKTUSK)
        Me.gbxKTUSK.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxKTUSK.Location = New System.Drawing.Point(8, 7)
        Me.gbxKTUSK.Name = "gbxKTUSK"
        Me.gbxKTUSK.Size = New System.Drawing.Size(536, 632)
        Me.gbxKTUSK.TabIndex = 0
        Me.gbxKTUSK.TabStop = False
        Me.gbxKTUSK.Text = "仮上げ時(後)の鉄塔腕金に加わる垂直荷重（＠風時）"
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
        Me.TableLayoutPanel1.Controls.Add(Me.lblVwMax, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVtMax, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblV1Max, 4, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 596)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(520, 25)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'lblVwMax
        '
        Me.lblVwMax.AutoSize = True
        Me.lblVwMax.BackColor = System.Drawing.Color.White
        Me.lblVwMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVwMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVwMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVwMax.Location = New System.Drawing.Point(109, 1)
        Me.lblVwMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVwMax.Name = "lblVwMax"
        Me.lblVwMax.Size = New System.Drawing.Size(125, 23)
        Me.lblVwMax.TabIndex = 12
        Me.lblVwMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtMax
        '
        Me.lblVtMax.AutoSize = True
        Me.lblVtMax.BackColor = System.Drawing.Color.White
        Me.lblVtMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVtMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVtMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVtMax.Location = New System.Drawing.Point(235, 1)
        Me.lblVtMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVtMax.Name = "lblVtMax"
        Me.lblVtMax.Size = New System.Drawing.Size(125, 23)
        Me.lblVtMax.TabIndex = 12
        Me.lblVtMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblV1Max
        '
        Me.lblV1Max.AutoSize = True
        Me.lblV1Max.BackColor = System.Drawing.Color.White
        Me.lblV1Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblV1Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblV1Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblV1Max.Location = New System.Drawing.Point(361, 1)
        Me.lblV1Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblV1Max.Name = "lblV1Max"
        Me.lblV1Max.Size = New System.Drawing.Size(158, 23)
        Me.lblV1Max.TabIndex = 12
        Me.lblV1Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.tlpColumn.Controls.Add(Me.lblColumnVw, 2, 0)
        Me.tlpColumn.Controls.Add(Me.lblColumnVt, 3, 0)
        Me.tlpColumn.Controls.Add(Me.lblColumnV, 4, 0)
        Me.tlpColumn.Location = New System.Drawing.Point(8, 26)
        Me.tlpColumn.Name = "tlpColumn"
        Me.tlpColumn.RowCount = 1
        Me.tlpColumn.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpColumn.Size = New System.Drawing.Size(520, 46)
        Me.tlpColumn.TabIndex = 10
        '
        'lblColumnVt
        '
        Me.lblColumnVt.AutoSize = True
        Me.lblColumnVt.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblColumnVt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblColumnVt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnVt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnVt.Location = New System.Drawing.Point(235, 1)
        Me.lblColumnVt.Margin = New System.Windows.Forms.Padding(0)
        Me.lblColumnVt.Name = "lblColumnVt"
        Me.lblColumnVt.Size = New System.Drawing.Size(125, 44)
        Me.lblColumnVt.TabIndex = 12
        Me.lblColumnVt.Text = "仮上げ後の張力に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "よる垂直荷重[kgf]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Vt)"
        Me.lblColumnVt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnV
        '
        Me.lblColumnV.AutoSize = True
        Me.lblColumnV.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblColumnV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblColumnV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnV.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnV.Location = New System.Drawing.Point(361, 1)
        Me.lblColumnV.Margin = New System.Windows.Forms.Padding(0)
        Me.lblColumnV.Name = "lblColumnV"
        Me.lblColumnV.Size = New System.Drawing.Size(158, 44)
        Me.lblColumnV.TabIndex = 12
        Me.lblColumnV.Text = "腕金に加わる垂直荷重" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[kgf]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(V)"
        Me.lblColumnV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgvKTUSK
        '
        Me.dgvKTUSK.AllowUserToAddRows = False
        Me.dgvKTUSK.AllowUserToDeleteRows = False
        Me.dgvKTUSK.AllowUserToResizeColumns = False
        Me.dgvKTUSK.AllowUserToResizeRows = False
        Me.dgvKTUSK.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKTUSK.ColumnHeadersVisible = False
        Me.dgvKTUSK.EnterFocus = DMSylerexSekou.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvKTUSK.Location = New System.Drawing.Point(8, 72)
        Me.dgvKTUSK.MultiSelect = False
        Me.dgvKTUSK.Name = "dgvKTUSK"
        Me.dgvKTUSK.ReadOnly = True
        Me.dgvKTUSK.RightLeftFocus = DMSylerexSekou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.dgvKTUSK.RowHeadersWidth = 38
        Me.dgvKTUSK.RowTemplate.Height = 21
        Me.dgvKTUSK.ShowRowNumber = True
        Me.dgvKTUSK.Size = New System.Drawing.Size(520, 524)
        Me.dgvKTUSK.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pnlKariageGo)
        Me.GroupBox1.Controls.Add(Me.lblKariageHoukouValue)
        Me.GroupBox1.Controls.Add(Me.lblVShiki)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.lblArmValue)
        Me.GroupBox1.Controls.Add(lblArm)
        Me.GroupBox1.Controls.Add(Me.lblSagyouinWeightValue)
        Me.GroupBox1.Controls.Add(lblSagyouinWeight)
        Me.GroupBox1.Controls.Add(Me.lblKinsyaWeightValue)
        Me.GroupBox1.Controls.Add(lblKinsyaWeight)
        Me.GroupBox1.Controls.Add(Me.lblMaxSKajyuuTettouValue)
        Me.GroupBox1.Controls.Add(lblMaxSKajyuuTettou)
        Me.GroupBox1.Controls.Add(Me.lblVt)
        Me.GroupBox1.Controls.Add(Me.lblVw)
        Me.GroupBox1.Controls.Add(Me.lblV)
        Me.GroupBox1.Location = New System.Drawing.Point(552, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(432, 553)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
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
        'lblKariageHoukouValue
        '
        Me.lblKariageHoukouValue.AutoSize = True
        Me.lblKariageHoukouValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariageHoukouValue.Location = New System.Drawing.Point(288, 416)
        Me.lblKariageHoukouValue.Name = "lblKariageHoukouValue"
        Me.lblKariageHoukouValue.Size = New System.Drawing.Size(108, 13)
        Me.lblKariageHoukouValue.TabIndex = 14
        Me.lblKariageHoukouValue.Text = "(@)―――>(@)"
        '
        'lblArmValue
        '
        Me.lblArmValue.AutoSize = True
        Me.lblArmValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblArmValue.Location = New System.Drawing.Point(288, 376)
        Me.lblArmValue.Name = "lblArmValue"
        Me.lblArmValue.Size = New System.Drawing.Size(68, 13)
        Me.lblArmValue.TabIndex = 12
        Me.lblArmValue.Text = "@@アーム"
        '
        'lblSagyouinWeightValue
        '
        Me.lblSagyouinWeightValue.AutoSize = True
        Me.lblSagyouinWeightValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSagyouinWeightValue.Location = New System.Drawing.Point(152, 336)
        Me.lblSagyouinWeightValue.Name = "lblSagyouinWeightValue"
        Me.lblSagyouinWeightValue.Size = New System.Drawing.Size(63, 13)
        Me.lblSagyouinWeightValue.TabIndex = 10
        Me.lblSagyouinWeightValue.Text = "@@@(kg)"
        '
        'lblKinsyaWeightValue
        '
        Me.lblKinsyaWeightValue.AutoSize = True
        Me.lblKinsyaWeightValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinsyaWeightValue.Location = New System.Drawing.Point(152, 296)
        Me.lblKinsyaWeightValue.Name = "lblKinsyaWeightValue"
        Me.lblKinsyaWeightValue.Size = New System.Drawing.Size(63, 13)
        Me.lblKinsyaWeightValue.TabIndex = 8
        Me.lblKinsyaWeightValue.Text = "@@@(kg)"
        '
        'lblMaxSKajyuuTettouValue
        '
        Me.lblMaxSKajyuuTettouValue.AutoSize = True
        Me.lblMaxSKajyuuTettouValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaxSKajyuuTettouValue.Location = New System.Drawing.Point(304, 232)
        Me.lblMaxSKajyuuTettouValue.Name = "lblMaxSKajyuuTettouValue"
        Me.lblMaxSKajyuuTettouValue.Size = New System.Drawing.Size(79, 13)
        Me.lblMaxSKajyuuTettouValue.TabIndex = 7
        Me.lblMaxSKajyuuTettouValue.Text = "No.@@@@@@"
        '
        'lblVt
        '
        Me.lblVt.AutoSize = True
        Me.lblVt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVt.Location = New System.Drawing.Point(32, 176)
        Me.lblVt.Name = "lblVt"
        Me.lblVt.Size = New System.Drawing.Size(332, 13)
        Me.lblVt.TabIndex = 5
        Me.lblVt.Text = "（Vt：仮上げ後の張力による垂直荷重（kgf））"
        '
        'lblV
        '
        Me.lblV.AutoSize = True
        Me.lblV.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblV.Location = New System.Drawing.Point(32, 112)
        Me.lblV.Name = "lblV"
        Me.lblV.Size = New System.Drawing.Size(234, 13)
        Me.lblV.TabIndex = 3
        Me.lblV.Text = "V：腕金に加わる垂直荷重（kgf）"
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn1.HeaderText = "ロープ"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 42
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn2.HeaderText = "ロープの種類"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'gbxPrint
        '
        Me.gbxPrint.Controls.Add(Me.btnPrint)
        Me.gbxPrint.Controls.Add(Me.rdoCgs)
        Me.gbxPrint.Controls.Add(Me.rdoSi)
        Me.gbxPrint.Location = New System.Drawing.Point(552, 567)
        Me.gbxPrint.Name = "gbxPrint"
        Me.gbxPrint.Size = New System.Drawing.Size(288, 72)
        Me.gbxPrint.TabIndex = 2
        Me.gbxPrint.TabStop = False
        '
        'rdoCgs
        '
        Me.rdoCgs.AutoSize = True
        Me.rdoCgs.ForeColor = System.Drawing.Color.Blue
        Me.rdoCgs.Location = New System.Drawing.Point(32, 47)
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
        Me.rdoSi.Location = New System.Drawing.Point(32, 20)
        Me.rdoSi.Name = "rdoSi"
        Me.rdoSi.Size = New System.Drawing.Size(101, 16)
        Me.rdoSi.TabIndex = 0
        Me.rdoSi.TabStop = True
        Me.rdoSi.Text = "SI単位系 [kN]"
        Me.rdoSi.UseVisualStyleBackColor = True
        '
        'FrmK_KTUSK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 647)
        Me.Controls.Add(Me.gbxPrint)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.gbxKTUSK)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmK_KTUSK"
        Me.Text = "架線施工設計計算・仮上げ(仮上げ時(後)の鉄塔腕金に加わる垂直荷重（＠風時）)"
        Me.GroupBox2.ResumeLayout(False)
        Me.gbxKTUSK.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.tlpColumn.ResumeLayout(False)
        Me.tlpColumn.PerformLayout()
        CType(Me.dgvKTUSK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlKariageGo.ResumeLayout(False)
        Me.pnlKariageGo.PerformLayout()
        Me.gbxPrint.ResumeLayout(False)
        Me.gbxPrint.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Private WithEvents btnPre As System.Windows.Forms.Button
    Private WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblVwMax As System.Windows.Forms.Label
    Friend WithEvents lblVtMax As System.Windows.Forms.Label
    Friend WithEvents lblV1Max As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents gbxKTUSK As System.Windows.Forms.GroupBox
    Private WithEvents tlpColumn As System.Windows.Forms.TableLayoutPanel
    Private WithEvents dgvKTUSK As DMSylerexSekou.DataGridView_Cust
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblVt As System.Windows.Forms.Label
    Friend WithEvents lblV As System.Windows.Forms.Label
    Friend WithEvents lblPLDanseiKeisuu As System.Windows.Forms.Label
    Friend WithEvents lblSouteiMaxWind As System.Windows.Forms.Label
    Friend WithEvents lblMaxSKajyuuTettouValue As System.Windows.Forms.Label
    Friend WithEvents lblPLDanseiKeisuuValue As System.Windows.Forms.Label
    Friend WithEvents lblSouteiMaxWindValue As System.Windows.Forms.Label
    Friend WithEvents lblKariageHoukouValue As System.Windows.Forms.Label
    Friend WithEvents lblArmValue As System.Windows.Forms.Label
    Friend WithEvents lblSagyouinWeightValue As System.Windows.Forms.Label
    Friend WithEvents lblKinsyaWeightValue As System.Windows.Forms.Label
    Friend WithEvents pnlKariageGo As System.Windows.Forms.Panel
    Friend WithEvents lblColumnVt As System.Windows.Forms.Label
    Friend WithEvents lblColumnV As System.Windows.Forms.Label
    Friend WithEvents gbxPrint As System.Windows.Forms.GroupBox
    Private WithEvents rdoCgs As System.Windows.Forms.RadioButton
    Private WithEvents rdoSi As System.Windows.Forms.RadioButton
    Friend WithEvents lblColumnVw As System.Windows.Forms.Label
    Friend WithEvents lblVw As System.Windows.Forms.Label
    Friend WithEvents lblVShiki As System.Windows.Forms.Label
End Class
