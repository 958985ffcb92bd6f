<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmESPT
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
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle30 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle31 = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.tlpColumn = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblRopeSetsudanKajyuuValue = New System.Windows.Forms.Label()
        Me.lblRopeSetsudanKajyuu = New System.Windows.Forms.Label()
        Me.lblHikiHasseiAnritsu2 = New System.Windows.Forms.Label()
        Me.lblHikiHasseiAnritsu = New System.Windows.Forms.Label()
        Me.lblTeMaxValue = New System.Windows.Forms.Label()
        Me.lblTwMaxValue = New System.Windows.Forms.Label()
        Me.lblTeMaxView = New System.Windows.Forms.Label()
        Me.lblTwMaxView = New System.Windows.Forms.Label()
        Me.btnPre = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.gbxSylerexShijitenTyouryoku = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTeMax = New System.Windows.Forms.Label()
        Me.lblTs1Max = New System.Windows.Forms.Label()
        Me.lblTs2Max = New System.Windows.Forms.Label()
        Me.lblTs4Max = New System.Windows.Forms.Label()
        Me.lblTs3Max = New System.Windows.Forms.Label()
        Me.gpbPrint = New System.Windows.Forms.GroupBox()
        Me.rdoCgs = New System.Windows.Forms.RadioButton()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.rdoSi = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.dgvRope = New DMSylerexSekou.DataGridView_Cust()
        Me.clmRope = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmRopeSyubetsu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvSylerexShijiTyoryoku = New DMSylerexSekou.DataGridView_Cust()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Dim lblColumnNo As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblColumnTe As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblColumnTs1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblColumnTs2 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblColumnTs3 As System.Windows.Forms.Label
        Dim lblColumnTs4 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        lblColumnTs3 = New System.Windows.Forms.Label()
        Dim lblEspt As System.Windows.Forms.Label
        Dim lblMax As System.Windows.Forms.Label
        Dim lblTe As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        lblEspt = New System.Windows.Forms.Label()
        Dim lblTs1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblTs2 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblTs3 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblTs4 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        lblMax = New System.Windows.Forms.Label()
        Me.tlpColumn.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gbxSylerexShijitenTyouryoku.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gpbPrint.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgvRope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSylerexShijiTyoryoku, System.ComponentModel.ISupportInitialize).BeginInit()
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
        lblColumnNo.Size = New System.Drawing.Size(99, 36)
        lblColumnNo.TabIndex = 12
        lblColumnNo.Text = "鉄塔番号"
        lblColumnNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnTe
        '
        lblColumnTe.AutoSize = True
        lblColumnTe.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnTe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnTe.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnTe.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnTe.Location = New System.Drawing.Point(587, 1)
        lblColumnTe.Margin = New System.Windows.Forms.Padding(0)
        lblColumnTe.Name = "lblColumnTe"
        lblColumnTe.Size = New System.Drawing.Size(132, 36)
        lblColumnTe.TabIndex = 12
        lblColumnTe.Text = "エンジン巻取張力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Te）"
        lblColumnTe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnTs1
        '
        lblColumnTs1.AutoSize = True
        lblColumnTs1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnTs1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnTs1.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnTs1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnTs1.Location = New System.Drawing.Point(139, 1)
        lblColumnTs1.Margin = New System.Windows.Forms.Padding(0)
        lblColumnTs1.Name = "lblColumnTs1"
        lblColumnTs1.Size = New System.Drawing.Size(111, 36)
        lblColumnTs1.TabIndex = 12
        lblColumnTs1.Text = "付けロープ1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Ts1）"
        lblColumnTs1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnTs2
        '
        lblColumnTs2.AutoSize = True
        lblColumnTs2.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnTs2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnTs2.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnTs2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnTs2.Location = New System.Drawing.Point(251, 1)
        lblColumnTs2.Margin = New System.Windows.Forms.Padding(0)
        lblColumnTs2.Name = "lblColumnTs2"
        lblColumnTs2.Size = New System.Drawing.Size(111, 36)
        lblColumnTs2.TabIndex = 12
        lblColumnTs2.Text = "付けロープ2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Ts2）"
        lblColumnTs2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnTs4
        '
        lblColumnTs4.AutoSize = True
        lblColumnTs4.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnTs4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnTs4.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnTs4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnTs4.Location = New System.Drawing.Point(475, 1)
        lblColumnTs4.Margin = New System.Windows.Forms.Padding(0)
        lblColumnTs4.Name = "lblColumnTs4"
        lblColumnTs4.Size = New System.Drawing.Size(111, 36)
        lblColumnTs4.TabIndex = 12
        lblColumnTs4.Text = "付けロープ4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Ts4）"
        lblColumnTs4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnTs3
        '
        lblColumnTs3.AutoSize = True
        lblColumnTs3.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnTs3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnTs3.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnTs3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnTs3.Location = New System.Drawing.Point(363, 1)
        lblColumnTs3.Margin = New System.Windows.Forms.Padding(0)
        lblColumnTs3.Name = "lblColumnTs3"
        lblColumnTs3.Size = New System.Drawing.Size(111, 36)
        lblColumnTs3.TabIndex = 12
        lblColumnTs3.Text = "付けロープ3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Ts3）"
        lblColumnTs3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTe
        '
        lblTe.AutoSize = True
        lblTe.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTe.Location = New System.Drawing.Point(56, 48)
        lblTe.Name = "lblTe"
        lblTe.Size = New System.Drawing.Size(104, 14)
        lblTe.TabIndex = 2
        lblTe.Text = "Te ： 引きロープ"
        '
        'lblEspt
        '
        lblEspt.AutoSize = True
        lblEspt.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblEspt.Location = New System.Drawing.Point(14, 24)
        lblEspt.Name = "lblEspt"
        lblEspt.Size = New System.Drawing.Size(204, 14)
        lblEspt.TabIndex = 2
        lblEspt.Text = "<< 延 線 時 支 持 点 張 力 >>"
        '
        'lblTs1
        '
        lblTs1.AutoSize = True
        lblTs1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTs1.Location = New System.Drawing.Point(56, 64)
        lblTs1.Name = "lblTs1"
        lblTs1.Size = New System.Drawing.Size(107, 14)
        lblTs1.TabIndex = 2
        lblTs1.Text = "Ts1 ： 付ロープ1"
        '
        'lblTs2
        '
        lblTs2.AutoSize = True
        lblTs2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTs2.Location = New System.Drawing.Point(56, 80)
        lblTs2.Name = "lblTs2"
        lblTs2.Size = New System.Drawing.Size(107, 14)
        lblTs2.TabIndex = 2
        lblTs2.Text = "Ts2 ： 付ロープ2"
        '
        'lblTs3
        '
        lblTs3.AutoSize = True
        lblTs3.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTs3.Location = New System.Drawing.Point(56, 96)
        lblTs3.Name = "lblTs3"
        lblTs3.Size = New System.Drawing.Size(107, 14)
        lblTs3.TabIndex = 2
        lblTs3.Text = "Ts3 ： 付ロープ3"
        '
        'lblTs4
        '
        lblTs4.AutoSize = True
        lblTs4.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTs4.Location = New System.Drawing.Point(56, 112)
        lblTs4.Name = "lblTs4"
        lblTs4.Size = New System.Drawing.Size(107, 14)
        lblTs4.TabIndex = 2
        lblTs4.Text = "Ts4 ： 付ロープ4"
        '
        'lblMax
        '
        lblMax.AutoSize = True
        lblMax.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel1.SetColumnSpan(lblMax, 2)
        lblMax.Dock = System.Windows.Forms.DockStyle.Fill
        lblMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMax.Location = New System.Drawing.Point(1, 1)
        lblMax.Margin = New System.Windows.Forms.Padding(0)
        lblMax.Name = "lblMax"
        lblMax.Size = New System.Drawing.Size(137, 28)
        lblMax.TabIndex = 12
        lblMax.Text = "MAX"
        lblMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlpColumn
        '
        Me.tlpColumn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tlpColumn.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tlpColumn.ColumnCount = 7
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 111.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 111.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 111.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 111.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpColumn.Controls.Add(lblColumnNo, 1, 0)
        Me.tlpColumn.Controls.Add(lblColumnTe, 6, 0)
        Me.tlpColumn.Controls.Add(lblColumnTs1, 2, 0)
        Me.tlpColumn.Controls.Add(lblColumnTs2, 3, 0)
        Me.tlpColumn.Controls.Add(lblColumnTs4, 5, 0)
        Me.tlpColumn.Controls.Add(lblColumnTs3, 4, 0)
        Me.tlpColumn.Location = New System.Drawing.Point(8, 26)
        Me.tlpColumn.Name = "tlpColumn"
        Me.tlpColumn.RowCount = 1
        Me.tlpColumn.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpColumn.Size = New System.Drawing.Size(720, 38)
        Me.tlpColumn.TabIndex = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.lblTeMaxValue)
        Me.GroupBox1.Controls.Add(Me.lblTwMaxValue)
        Me.GroupBox1.Controls.Add(Me.lblTeMaxView)
        Me.GroupBox1.Controls.Add(Me.lblTwMaxView)
        Me.GroupBox1.Controls.Add(Me.dgvRope)
        Me.GroupBox1.Controls.Add(lblTs4)
        Me.GroupBox1.Controls.Add(lblTs3)
        Me.GroupBox1.Controls.Add(lblTs2)
        Me.GroupBox1.Controls.Add(lblTs1)
        Me.GroupBox1.Controls.Add(lblTe)
        Me.GroupBox1.Controls.Add(lblEspt)
        Me.GroupBox1.Location = New System.Drawing.Point(752, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 505)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(8, 384)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel1.Size = New System.Drawing.Size(216, 112)
        Me.Panel1.TabIndex = 5
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.lblRopeSetsudanKajyuuValue)
        Me.Panel2.Controls.Add(Me.lblRopeSetsudanKajyuu)
        Me.Panel2.Controls.Add(Me.lblHikiHasseiAnritsu2)
        Me.Panel2.Controls.Add(Me.lblHikiHasseiAnritsu)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(210, 106)
        Me.Panel2.TabIndex = 0
        '
        'lblRopeSetsudanKajyuuValue
        '
        Me.lblRopeSetsudanKajyuuValue.AutoSize = True
        Me.lblRopeSetsudanKajyuuValue.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRopeSetsudanKajyuuValue.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblRopeSetsudanKajyuuValue.Location = New System.Drawing.Point(24, 87)
        Me.lblRopeSetsudanKajyuuValue.Name = "lblRopeSetsudanKajyuuValue"
        Me.lblRopeSetsudanKajyuuValue.Size = New System.Drawing.Size(82, 12)
        Me.lblRopeSetsudanKajyuuValue.TabIndex = 0
        Me.lblRopeSetsudanKajyuuValue.Text = "T = @@ [kgf]"
        '
        'lblRopeSetsudanKajyuu
        '
        Me.lblRopeSetsudanKajyuu.AutoSize = True
        Me.lblRopeSetsudanKajyuu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRopeSetsudanKajyuu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblRopeSetsudanKajyuu.Location = New System.Drawing.Point(24, 63)
        Me.lblRopeSetsudanKajyuu.Name = "lblRopeSetsudanKajyuu"
        Me.lblRopeSetsudanKajyuu.Size = New System.Drawing.Size(159, 12)
        Me.lblRopeSetsudanKajyuu.TabIndex = 0
        Me.lblRopeSetsudanKajyuu.Text = "(@@mmロープ  切断荷重 T)"
        '
        'lblHikiHasseiAnritsu2
        '
        Me.lblHikiHasseiAnritsu2.AutoSize = True
        Me.lblHikiHasseiAnritsu2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikiHasseiAnritsu2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblHikiHasseiAnritsu2.Location = New System.Drawing.Point(24, 35)
        Me.lblHikiHasseiAnritsu2.Name = "lblHikiHasseiAnritsu2"
        Me.lblHikiHasseiAnritsu2.Size = New System.Drawing.Size(154, 12)
        Me.lblHikiHasseiAnritsu2.TabIndex = 0
        Me.lblHikiHasseiAnritsu2.Text = "SFw = @.@ ≧ @.@     OK"
        '
        'lblHikiHasseiAnritsu
        '
        Me.lblHikiHasseiAnritsu.AutoSize = True
        Me.lblHikiHasseiAnritsu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikiHasseiAnritsu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblHikiHasseiAnritsu.Location = New System.Drawing.Point(16, 7)
        Me.lblHikiHasseiAnritsu.Name = "lblHikiHasseiAnritsu"
        Me.lblHikiHasseiAnritsu.Size = New System.Drawing.Size(171, 12)
        Me.lblHikiHasseiAnritsu.TabIndex = 0
        Me.lblHikiHasseiAnritsu.Text = "・引きロープ発生安全率 (SFw)"
        '
        'lblTeMaxValue
        '
        Me.lblTeMaxValue.AutoSize = True
        Me.lblTeMaxValue.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeMaxValue.Location = New System.Drawing.Point(24, 360)
        Me.lblTeMaxValue.Name = "lblTeMaxValue"
        Me.lblTeMaxValue.Size = New System.Drawing.Size(143, 12)
        Me.lblTeMaxValue.TabIndex = 4
        Me.lblTeMaxValue.Text = "TeMax = @@@.@@ (kgf)"
        '
        'lblTwMaxValue
        '
        Me.lblTwMaxValue.AutoSize = True
        Me.lblTwMaxValue.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTwMaxValue.Location = New System.Drawing.Point(24, 304)
        Me.lblTwMaxValue.Name = "lblTwMaxValue"
        Me.lblTwMaxValue.Size = New System.Drawing.Size(145, 12)
        Me.lblTwMaxValue.TabIndex = 4
        Me.lblTwMaxValue.Text = "TwMax = @@@.@@ (kgf)"
        '
        'lblTeMaxView
        '
        Me.lblTeMaxView.AutoSize = True
        Me.lblTeMaxView.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeMaxView.Location = New System.Drawing.Point(8, 336)
        Me.lblTeMaxView.Name = "lblTeMaxView"
        Me.lblTeMaxView.Size = New System.Drawing.Size(185, 12)
        Me.lblTeMaxView.TabIndex = 4
        Me.lblTeMaxView.Text = "・エンジン最大巻取張力 (TeMax)"
        '
        'lblTwMaxView
        '
        Me.lblTwMaxView.AutoSize = True
        Me.lblTwMaxView.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTwMaxView.Location = New System.Drawing.Point(8, 280)
        Me.lblTwMaxView.Name = "lblTwMaxView"
        Me.lblTwMaxView.Size = New System.Drawing.Size(208, 12)
        Me.lblTwMaxView.TabIndex = 4
        Me.lblTwMaxView.Text = "・区間内最大引き＠＠張力 (TwMax)"
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(24, 11)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(75, 23)
        Me.btnPre.TabIndex = 1
        Me.btnPre.Text = "<< 前へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(136, 11)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 0
        Me.btnNext.Text = "各種検討へ"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnPre)
        Me.GroupBox2.Controls.Add(Me.btnNext)
        Me.GroupBox2.Location = New System.Drawing.Point(752, 600)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(232, 38)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'gbxSylerexShijitenTyouryoku
        '
        Me.gbxSylerexShijitenTyouryoku.Controls.Add(Me.TableLayoutPanel1)
        Me.gbxSylerexShijitenTyouryoku.Controls.Add(Me.tlpColumn)
        Me.gbxSylerexShijitenTyouryoku.Controls.Add(Me.dgvSylerexShijiTyoryoku)
        Me.gbxSylerexShijitenTyouryoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxSylerexShijitenTyouryoku.Location = New System.Drawing.Point(8, 7)
        Me.gbxSylerexShijitenTyouryoku.Name = "gbxSylerexShijitenTyouryoku"
        Me.gbxSylerexShijitenTyouryoku.Size = New System.Drawing.Size(736, 632)
        Me.gbxSylerexShijitenTyouryoku.TabIndex = 0
        Me.gbxSylerexShijitenTyouryoku.TabStop = False
        Me.gbxSylerexShijitenTyouryoku.Text = "延線時の支持点張力の計算、延線ロープの検討"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 111.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 111.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 111.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 111.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(lblMax, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTeMax, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTs1Max, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTs2Max, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTs4Max, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTs3Max, 4, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 591)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(720, 30)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'lblTeMax
        '
        Me.lblTeMax.AutoSize = True
        Me.lblTeMax.BackColor = System.Drawing.Color.White
        Me.lblTeMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTeMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTeMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeMax.Location = New System.Drawing.Point(587, 1)
        Me.lblTeMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTeMax.Name = "lblTeMax"
        Me.lblTeMax.Size = New System.Drawing.Size(132, 28)
        Me.lblTeMax.TabIndex = 12
        Me.lblTeMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTs1Max
        '
        Me.lblTs1Max.AutoSize = True
        Me.lblTs1Max.BackColor = System.Drawing.Color.White
        Me.lblTs1Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTs1Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTs1Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTs1Max.Location = New System.Drawing.Point(139, 1)
        Me.lblTs1Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTs1Max.Name = "lblTs1Max"
        Me.lblTs1Max.Size = New System.Drawing.Size(111, 28)
        Me.lblTs1Max.TabIndex = 12
        Me.lblTs1Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTs2Max
        '
        Me.lblTs2Max.AutoSize = True
        Me.lblTs2Max.BackColor = System.Drawing.Color.White
        Me.lblTs2Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTs2Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTs2Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTs2Max.Location = New System.Drawing.Point(251, 1)
        Me.lblTs2Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTs2Max.Name = "lblTs2Max"
        Me.lblTs2Max.Size = New System.Drawing.Size(111, 28)
        Me.lblTs2Max.TabIndex = 12
        Me.lblTs2Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTs4Max
        '
        Me.lblTs4Max.AutoSize = True
        Me.lblTs4Max.BackColor = System.Drawing.Color.White
        Me.lblTs4Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTs4Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTs4Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTs4Max.Location = New System.Drawing.Point(475, 1)
        Me.lblTs4Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTs4Max.Name = "lblTs4Max"
        Me.lblTs4Max.Size = New System.Drawing.Size(111, 28)
        Me.lblTs4Max.TabIndex = 12
        Me.lblTs4Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTs3Max
        '
        Me.lblTs3Max.AutoSize = True
        Me.lblTs3Max.BackColor = System.Drawing.Color.White
        Me.lblTs3Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTs3Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTs3Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTs3Max.Location = New System.Drawing.Point(363, 1)
        Me.lblTs3Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTs3Max.Name = "lblTs3Max"
        Me.lblTs3Max.Size = New System.Drawing.Size(111, 28)
        Me.lblTs3Max.TabIndex = 12
        Me.lblTs3Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gpbPrint
        '
        Me.gpbPrint.Controls.Add(Me.rdoCgs)
        Me.gpbPrint.Controls.Add(Me.btnPrint)
        Me.gpbPrint.Controls.Add(Me.rdoSi)
        Me.gpbPrint.Location = New System.Drawing.Point(752, 512)
        Me.gpbPrint.Name = "gpbPrint"
        Me.gpbPrint.Size = New System.Drawing.Size(232, 48)
        Me.gpbPrint.TabIndex = 2
        Me.gpbPrint.TabStop = False
        '
        'rdoCgs
        '
        Me.rdoCgs.AutoSize = True
        Me.rdoCgs.ForeColor = System.Drawing.Color.Blue
        Me.rdoCgs.Location = New System.Drawing.Point(16, 28)
        Me.rdoCgs.Name = "rdoCgs"
        Me.rdoCgs.Size = New System.Drawing.Size(77, 16)
        Me.rdoCgs.TabIndex = 1
        Me.rdoCgs.TabStop = True
        Me.rdoCgs.Text = "CGS単位系"
        Me.rdoCgs.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(136, 16)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "印　刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'rdoSi
        '
        Me.rdoSi.AutoSize = True
        Me.rdoSi.ForeColor = System.Drawing.Color.Blue
        Me.rdoSi.Location = New System.Drawing.Point(16, 10)
        Me.rdoSi.Name = "rdoSi"
        Me.rdoSi.Size = New System.Drawing.Size(71, 16)
        Me.rdoSi.TabIndex = 0
        Me.rdoSi.TabStop = True
        Me.rdoSi.Text = "SI単位系"
        Me.rdoSi.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnSave)
        Me.GroupBox3.Location = New System.Drawing.Point(752, 560)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(232, 38)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(136, 11)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "保　存"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'dgvRope
        '
        Me.dgvRope.AllowUserToAddRows = False
        Me.dgvRope.AllowUserToDeleteRows = False
        Me.dgvRope.AllowUserToResizeColumns = False
        Me.dgvRope.AllowUserToResizeRows = False
        Me.dgvRope.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgvRope.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvRope.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.dgvRope.ColumnHeadersHeight = 25
        Me.dgvRope.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvRope.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmRope, Me.clmRopeSyubetsu})
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvRope.DefaultCellStyle = DataGridViewCellStyle28
        Me.dgvRope.EnableHeadersVisualStyles = False
        Me.dgvRope.Location = New System.Drawing.Point(8, 136)
        Me.dgvRope.MultiSelect = False
        Me.dgvRope.Name = "dgvRope"
        Me.dgvRope.ReadOnly = True
        Me.dgvRope.RowHeadersVisible = False
        Me.dgvRope.RowTemplate.Height = 21
        Me.dgvRope.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRope.Size = New System.Drawing.Size(216, 132)
        Me.dgvRope.TabIndex = 3
        Me.dgvRope.TabStop = False
        '
        'clmRope
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clmRope.DefaultCellStyle = DataGridViewCellStyle30
        Me.clmRope.HeaderText = "ﾛｰﾌﾟ"
        Me.clmRope.Name = "clmRope"
        Me.clmRope.ReadOnly = True
        Me.clmRope.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmRope.Width = 42
        '
        'clmRopeSyubetsu
        '
        Me.clmRopeSyubetsu.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        Me.clmRopeSyubetsu.DefaultCellStyle = DataGridViewCellStyle31
        Me.clmRopeSyubetsu.HeaderText = "ロープの種類"
        Me.clmRopeSyubetsu.Name = "clmRopeSyubetsu"
        Me.clmRopeSyubetsu.ReadOnly = True
        Me.clmRopeSyubetsu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgvSylerexShijiTyoryoku
        '
        Me.dgvSylerexShijiTyoryoku.AllowUserToAddRows = False
        Me.dgvSylerexShijiTyoryoku.AllowUserToDeleteRows = False
        Me.dgvSylerexShijiTyoryoku.AllowUserToResizeColumns = False
        Me.dgvSylerexShijiTyoryoku.AllowUserToResizeRows = False
        Me.dgvSylerexShijiTyoryoku.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSylerexShijiTyoryoku.ColumnHeadersVisible = False
        Me.dgvSylerexShijiTyoryoku.EnterFocus = DMSylerexSekou.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvSylerexShijiTyoryoku.Location = New System.Drawing.Point(8, 64)
        Me.dgvSylerexShijiTyoryoku.MultiSelect = False
        Me.dgvSylerexShijiTyoryoku.Name = "dgvSylerexShijiTyoryoku"
        Me.dgvSylerexShijiTyoryoku.ReadOnly = True
        Me.dgvSylerexShijiTyoryoku.RightLeftFocus = DMSylerexSekou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.dgvSylerexShijiTyoryoku.RowHeadersWidth = 38
        Me.dgvSylerexShijiTyoryoku.RowTemplate.Height = 21
        Me.dgvSylerexShijiTyoryoku.ShowRowNumber = True
        Me.dgvSylerexShijiTyoryoku.Size = New System.Drawing.Size(720, 528)
        Me.dgvSylerexShijiTyoryoku.TabIndex = 0
        Me.dgvSylerexShijiTyoryoku.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn1.HeaderText = "ロープ"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 42
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn2.HeaderText = "ロープの種類"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FrmESPT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 647)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.gpbPrint)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.gbxSylerexShijitenTyouryoku)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmESPT"
        Me.Text = "架線施工設計計算・延線(延線張力計算)"
        Me.tlpColumn.ResumeLayout(False)
        Me.tlpColumn.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.gbxSylerexShijitenTyouryoku.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.gpbPrint.ResumeLayout(False)
        Me.gpbPrint.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.dgvRope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSylerexShijiTyoryoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents tlpColumn As System.Windows.Forms.TableLayoutPanel
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents btnPre As System.Windows.Forms.Button
    Private WithEvents btnNext As System.Windows.Forms.Button
    Private WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents gbxSylerexShijitenTyouryoku As System.Windows.Forms.GroupBox
    Private WithEvents dgvSylerexShijiTyoryoku As DMSylerexSekou.DataGridView_Cust
    Private WithEvents dgvRope As DMSylerexSekou.DataGridView_Cust
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblTeMax As System.Windows.Forms.Label
    Friend WithEvents lblTs1Max As System.Windows.Forms.Label
    Friend WithEvents lblTs2Max As System.Windows.Forms.Label
    Friend WithEvents lblTs4Max As System.Windows.Forms.Label
    Friend WithEvents lblTs3Max As System.Windows.Forms.Label
    Friend WithEvents lblTwMaxView As System.Windows.Forms.Label
    Friend WithEvents lblTeMaxValue As System.Windows.Forms.Label
    Friend WithEvents lblTwMaxValue As System.Windows.Forms.Label
    Friend WithEvents lblTeMaxView As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblRopeSetsudanKajyuuValue As System.Windows.Forms.Label
    Friend WithEvents lblRopeSetsudanKajyuu As System.Windows.Forms.Label
    Friend WithEvents lblHikiHasseiAnritsu2 As System.Windows.Forms.Label
    Friend WithEvents lblHikiHasseiAnritsu As System.Windows.Forms.Label
    Friend WithEvents gpbPrint As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Private WithEvents btnSave As System.Windows.Forms.Button
    Private WithEvents rdoCgs As System.Windows.Forms.RadioButton
    Private WithEvents rdoSi As System.Windows.Forms.RadioButton
    Friend WithEvents clmRope As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmRopeSyubetsu As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
