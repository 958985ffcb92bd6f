<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNHT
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
    'コードエディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Me.gbxSuiheiTyoryoku = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTohMax = New System.Windows.Forms.Label()
        Me.lblTdhMax = New System.Windows.Forms.Label()
        Me.lblTd1Max = New System.Windows.Forms.Label()
        Me.lblTd2Max = New System.Windows.Forms.Label()
        Me.lblTd3Max = New System.Windows.Forms.Label()
        Me.lblTd4Max = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgvNeedTyoryoku = New DMSylerexSekou.DataGridView_Cust()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.dgvDHikidashiT = New DMSylerexSekou.DataGridView_Cust()
        Me.dgvRope = New DMSylerexSekou.DataGridView_Cust()
        Me.clmRope = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmRopeSyubetsu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnPre = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Me.gbxSuiheiTyoryoku.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.dgvNeedTyoryoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvDHikidashiT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRope, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label13.Location = New System.Drawing.Point(39, 1)
        Label13.Margin = New System.Windows.Forms.Padding(0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(119, 36)
        Label13.TabIndex = 12
        Label13.Text = "No～No"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label14.Location = New System.Drawing.Point(159, 1)
        Label14.Margin = New System.Windows.Forms.Padding(0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(71, 36)
        Label14.TabIndex = 12
        Label14.Text = "検討条件"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label15.Location = New System.Drawing.Point(231, 1)
        Label15.Margin = New System.Windows.Forms.Padding(0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(85, 36)
        Label15.TabIndex = 12
        Label15.Text = "必要水平張力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Toh）"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label16.Location = New System.Drawing.Point(317, 1)
        Label16.Margin = New System.Windows.Forms.Padding(0)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(76, 36)
        Label16.TabIndex = 12
        Label16.Text = "引きロープ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Tdh）"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label18.Location = New System.Drawing.Point(394, 1)
        Label18.Margin = New System.Windows.Forms.Padding(0)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(76, 36)
        Label18.TabIndex = 12
        Label18.Text = "付けロープ1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Td1）"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.Location = New System.Drawing.Point(471, 1)
        Label1.Margin = New System.Windows.Forms.Padding(0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(76, 36)
        Label1.TabIndex = 12
        Label1.Text = "付けロープ2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Td2）"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.Location = New System.Drawing.Point(548, 1)
        Label2.Margin = New System.Windows.Forms.Padding(0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(76, 36)
        Label2.TabIndex = 12
        Label2.Text = "付けロープ3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Td3）"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label3.Location = New System.Drawing.Point(625, 1)
        Label3.Margin = New System.Windows.Forms.Padding(0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(94, 36)
        Label3.TabIndex = 12
        Label3.Text = "付けロープ4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Td4）"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel1.SetColumnSpan(Label4, 3)
        Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label4.Location = New System.Drawing.Point(1, 1)
        Label4.Margin = New System.Windows.Forms.Padding(0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(229, 23)
        Label4.TabIndex = 12
        Label4.Text = "D場必要最低張力(MAX)"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label5.Location = New System.Drawing.Point(21, 55)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(185, 13)
        Label5.TabIndex = 2
        Label5.Text = "<< 必 要 水 平 張 力 >>"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label7.Location = New System.Drawing.Point(88, 79)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(31, 13)
        Label7.TabIndex = 2
        Label7.Text = "Toh"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label6.Location = New System.Drawing.Point(4, 119)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(224, 13)
        Label6.TabIndex = 2
        Label6.Text = "<< D 場 必 要 最 低 張 力 >>"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label8.Location = New System.Drawing.Point(48, 143)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(137, 13)
        Label8.TabIndex = 2
        Label8.Text = "Tdh ： 引きロープ"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label9.Location = New System.Drawing.Point(48, 159)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(145, 13)
        Label9.TabIndex = 2
        Label9.Text = "Td1 ： 付けロープ1"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label10.Location = New System.Drawing.Point(48, 175)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(145, 13)
        Label10.TabIndex = 2
        Label10.Text = "Td2 ： 付けロープ2"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label11.Location = New System.Drawing.Point(48, 191)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(145, 13)
        Label11.TabIndex = 2
        Label11.Text = "Td3 ： 付けロープ3"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label12.Location = New System.Drawing.Point(48, 207)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(145, 13)
        Label12.TabIndex = 2
        Label12.Text = "Td4 ： 付けロープ4"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label17.ForeColor = System.Drawing.Color.Blue
        Label17.Location = New System.Drawing.Point(16, 399)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(203, 26)
        Label17.TabIndex = 2
        Label17.Text = "D場必要最低張力（MAX）より、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下表のD場引出口張力を入力"
        '
        'gbxSuiheiTyoryoku
        '
        Me.gbxSuiheiTyoryoku.Controls.Add(Me.TableLayoutPanel1)
        Me.gbxSuiheiTyoryoku.Controls.Add(Me.TableLayoutPanel2)
        Me.gbxSuiheiTyoryoku.Controls.Add(Me.dgvNeedTyoryoku)
        Me.gbxSuiheiTyoryoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxSuiheiTyoryoku.Location = New System.Drawing.Point(8, 7)
        Me.gbxSuiheiTyoryoku.Name = "gbxSuiheiTyoryoku"
        Me.gbxSuiheiTyoryoku.Size = New System.Drawing.Size(736, 632)
        Me.gbxSuiheiTyoryoku.TabIndex = 0
        Me.gbxSuiheiTyoryoku.TabStop = False
        Me.gbxSuiheiTyoryoku.Text = "必要水平張力の算出、D場(延線車)引き出し張力の決定"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 9
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 71.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Label4, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTohMax, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTdhMax, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTd1Max, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTd2Max, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTd3Max, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTd4Max, 8, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 591)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(720, 25)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'lblTohMax
        '
        Me.lblTohMax.AutoSize = True
        Me.lblTohMax.BackColor = System.Drawing.Color.White
        Me.lblTohMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTohMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTohMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTohMax.Location = New System.Drawing.Point(231, 1)
        Me.lblTohMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTohMax.Name = "lblTohMax"
        Me.lblTohMax.Size = New System.Drawing.Size(85, 23)
        Me.lblTohMax.TabIndex = 12
        Me.lblTohMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTdhMax
        '
        Me.lblTdhMax.AutoSize = True
        Me.lblTdhMax.BackColor = System.Drawing.Color.White
        Me.lblTdhMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTdhMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTdhMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTdhMax.Location = New System.Drawing.Point(317, 1)
        Me.lblTdhMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTdhMax.Name = "lblTdhMax"
        Me.lblTdhMax.Size = New System.Drawing.Size(76, 23)
        Me.lblTdhMax.TabIndex = 12
        Me.lblTdhMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTd1Max
        '
        Me.lblTd1Max.AutoSize = True
        Me.lblTd1Max.BackColor = System.Drawing.Color.White
        Me.lblTd1Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTd1Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTd1Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTd1Max.Location = New System.Drawing.Point(394, 1)
        Me.lblTd1Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTd1Max.Name = "lblTd1Max"
        Me.lblTd1Max.Size = New System.Drawing.Size(76, 23)
        Me.lblTd1Max.TabIndex = 12
        Me.lblTd1Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTd2Max
        '
        Me.lblTd2Max.AutoSize = True
        Me.lblTd2Max.BackColor = System.Drawing.Color.White
        Me.lblTd2Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTd2Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTd2Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTd2Max.Location = New System.Drawing.Point(471, 1)
        Me.lblTd2Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTd2Max.Name = "lblTd2Max"
        Me.lblTd2Max.Size = New System.Drawing.Size(76, 23)
        Me.lblTd2Max.TabIndex = 12
        Me.lblTd2Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTd3Max
        '
        Me.lblTd3Max.AutoSize = True
        Me.lblTd3Max.BackColor = System.Drawing.Color.White
        Me.lblTd3Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTd3Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTd3Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTd3Max.Location = New System.Drawing.Point(548, 1)
        Me.lblTd3Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTd3Max.Name = "lblTd3Max"
        Me.lblTd3Max.Size = New System.Drawing.Size(76, 23)
        Me.lblTd3Max.TabIndex = 12
        Me.lblTd3Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTd4Max
        '
        Me.lblTd4Max.AutoSize = True
        Me.lblTd4Max.BackColor = System.Drawing.Color.White
        Me.lblTd4Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTd4Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTd4Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTd4Max.Location = New System.Drawing.Point(625, 1)
        Me.lblTd4Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTd4Max.Name = "lblTd4Max"
        Me.lblTd4Max.Size = New System.Drawing.Size(94, 23)
        Me.lblTd4Max.TabIndex = 12
        Me.lblTd4Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 9
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 71.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Label13, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Label14, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Label15, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Label16, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Label18, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Label1, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Label2, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Label3, 8, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(8, 26)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(720, 38)
        Me.TableLayoutPanel2.TabIndex = 10
        '
        'dgvNeedTyoryoku
        '
        Me.dgvNeedTyoryoku.AllowUserToAddRows = False
        Me.dgvNeedTyoryoku.AllowUserToDeleteRows = False
        Me.dgvNeedTyoryoku.AllowUserToResizeColumns = False
        Me.dgvNeedTyoryoku.AllowUserToResizeRows = False
        Me.dgvNeedTyoryoku.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvNeedTyoryoku.ColumnHeadersVisible = False
        Me.dgvNeedTyoryoku.EnterFocus = DMSylerexSekou.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvNeedTyoryoku.Location = New System.Drawing.Point(8, 64)
        Me.dgvNeedTyoryoku.MultiSelect = False
        Me.dgvNeedTyoryoku.Name = "dgvNeedTyoryoku"
        Me.dgvNeedTyoryoku.ReadOnly = True
        Me.dgvNeedTyoryoku.RightLeftFocus = DMSylerexSekou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.dgvNeedTyoryoku.RowHeadersWidth = 38
        Me.dgvNeedTyoryoku.RowTemplate.Height = 21
        Me.dgvNeedTyoryoku.ShowRowNumber = True
        Me.dgvNeedTyoryoku.Size = New System.Drawing.Size(720, 528)
        Me.dgvNeedTyoryoku.TabIndex = 0
        Me.dgvNeedTyoryoku.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Label12)
        Me.GroupBox1.Controls.Add(Label11)
        Me.GroupBox1.Controls.Add(Label10)
        Me.GroupBox1.Controls.Add(Label9)
        Me.GroupBox1.Controls.Add(Label8)
        Me.GroupBox1.Controls.Add(Label17)
        Me.GroupBox1.Controls.Add(Label7)
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(Me.dgvDHikidashiT)
        Me.GroupBox1.Controls.Add(Me.dgvRope)
        Me.GroupBox1.Location = New System.Drawing.Point(752, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 584)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'dgvDHikidashiT
        '
        Me.dgvDHikidashiT.AllowUserToAddRows = False
        Me.dgvDHikidashiT.AllowUserToDeleteRows = False
        Me.dgvDHikidashiT.AllowUserToResizeColumns = False
        Me.dgvDHikidashiT.AllowUserToResizeRows = False
        Me.dgvDHikidashiT.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgvDHikidashiT.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvDHikidashiT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvDHikidashiT.ColumnHeadersHeight = 25
        Me.dgvDHikidashiT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvDHikidashiT.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvDHikidashiT.EnableHeadersVisualStyles = False
        Me.dgvDHikidashiT.Location = New System.Drawing.Point(8, 447)
        Me.dgvDHikidashiT.MultiSelect = False
        Me.dgvDHikidashiT.Name = "dgvDHikidashiT"
        Me.dgvDHikidashiT.RowHeadersVisible = False
        Me.dgvDHikidashiT.RowTemplate.Height = 21
        Me.dgvDHikidashiT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvDHikidashiT.Size = New System.Drawing.Size(216, 124)
        Me.dgvDHikidashiT.TabIndex = 1
        Me.dgvDHikidashiT.TabStopNotReadOnly = True
        '
        'dgvRope
        '
        Me.dgvRope.AllowUserToAddRows = False
        Me.dgvRope.AllowUserToDeleteRows = False
        Me.dgvRope.AllowUserToResizeColumns = False
        Me.dgvRope.AllowUserToResizeRows = False
        Me.dgvRope.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgvRope.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvRope.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvRope.ColumnHeadersHeight = 25
        Me.dgvRope.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvRope.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmRope, Me.clmRopeSyubetsu})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvRope.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgvRope.EnableHeadersVisualStyles = False
        Me.dgvRope.Location = New System.Drawing.Point(8, 239)
        Me.dgvRope.MultiSelect = False
        Me.dgvRope.Name = "dgvRope"
        Me.dgvRope.ReadOnly = True
        Me.dgvRope.RowHeadersVisible = False
        Me.dgvRope.RowTemplate.Height = 21
        Me.dgvRope.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRope.Size = New System.Drawing.Size(216, 132)
        Me.dgvRope.TabIndex = 0
        Me.dgvRope.TabStop = False
        '
        'clmRope
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clmRope.DefaultCellStyle = DataGridViewCellStyle5
        Me.clmRope.HeaderText = "ロープ"
        Me.clmRope.Name = "clmRope"
        Me.clmRope.ReadOnly = True
        Me.clmRope.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmRope.Width = 47
        '
        'clmRopeSyubetsu
        '
        Me.clmRopeSyubetsu.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        Me.clmRopeSyubetsu.DefaultCellStyle = DataGridViewCellStyle6
        Me.clmRopeSyubetsu.HeaderText = "ロープの種類"
        Me.clmRopeSyubetsu.Name = "clmRopeSyubetsu"
        Me.clmRopeSyubetsu.ReadOnly = True
        Me.clmRopeSyubetsu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnPre)
        Me.GroupBox2.Controls.Add(Me.btnNext)
        Me.GroupBox2.Location = New System.Drawing.Point(752, 591)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(232, 48)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(24, 16)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(75, 23)
        Me.btnPre.TabIndex = 1
        Me.btnPre.Text = "<< 前へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(136, 16)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 0
        Me.btnNext.Text = "次へ >>"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn1.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 40
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn2.HeaderText = "ロープの種類"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FrmNHT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 647)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbxSuiheiTyoryoku)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmNHT"
        Me.Text = "架線施工設計計算・延線(検討結果１・条件入力２)"
        Me.gbxSuiheiTyoryoku.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.dgvNeedTyoryoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvDHikidashiT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvRope, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents gbxSuiheiTyoryoku As System.Windows.Forms.GroupBox
    Private WithEvents dgvNeedTyoryoku As DMSylerexSekou.DataGridView_Cust
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents dgvRope As DMSylerexSekou.DataGridView_Cust
    Private WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents lblTohMax As System.Windows.Forms.Label
    Private WithEvents lblTdhMax As System.Windows.Forms.Label
    Private WithEvents lblTd1Max As System.Windows.Forms.Label
    Private WithEvents lblTd2Max As System.Windows.Forms.Label
    Private WithEvents lblTd3Max As System.Windows.Forms.Label
    Private WithEvents lblTd4Max As System.Windows.Forms.Label
    Private WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents dgvDHikidashiT As DMSylerexSekou.DataGridView_Cust
    Private WithEvents btnNext As System.Windows.Forms.Button
    Private WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents clmRope As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmRopeSyubetsu As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
