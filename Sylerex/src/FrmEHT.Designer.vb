<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEHT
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnPre = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.dgvRope = New DMSylerexSekou.DataGridView_Cust
        Me.clmRope = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmRopeSyubetsu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gbxSylerexSuiheiTyouryoku = New System.Windows.Forms.GroupBox
        Me.tlpMax = New System.Windows.Forms.TableLayoutPanel
        Me.lblTooMax = New System.Windows.Forms.Label
        Me.lblTohMax = New System.Windows.Forms.Label
        Me.lblTo1Max = New System.Windows.Forms.Label
        Me.lblTo2Max = New System.Windows.Forms.Label
        Me.lblTo4Max = New System.Windows.Forms.Label
        Me.lblTo3Max = New System.Windows.Forms.Label
        Me.tlpColumn = New System.Windows.Forms.TableLayoutPanel
        Me.dgvSylerexTyoryoku = New DMSylerexSekou.DataGridView_Cust
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Dim lblTo4 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblTo3 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblTo2 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblTo1 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblToo As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblToh As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblEht As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblNht As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblColumnNoNo As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblColumnRikaku As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblColumnToo As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblColumnTo1 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblColumnTo2 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblColumnTo3 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblColumnTo4 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblColumnToh As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblRikaku As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblOkNotOk As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblMax As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvRope, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxSylerexSuiheiTyouryoku.SuspendLayout()
        Me.tlpMax.SuspendLayout()
        Me.tlpColumn.SuspendLayout()
        CType(Me.dgvSylerexTyoryoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTo4
        '
        lblTo4.AutoSize = True
        lblTo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTo4.Location = New System.Drawing.Point(48, 232)
        lblTo4.Name = "lblTo4"
        lblTo4.Size = New System.Drawing.Size(145, 13)
        lblTo4.TabIndex = 2
        lblTo4.Text = "To4 ： 付けロープ4"
        '
        'lblTo3
        '
        lblTo3.AutoSize = True
        lblTo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTo3.Location = New System.Drawing.Point(48, 216)
        lblTo3.Name = "lblTo3"
        lblTo3.Size = New System.Drawing.Size(145, 13)
        lblTo3.TabIndex = 2
        lblTo3.Text = "To3 ： 付けロープ3"
        '
        'lblTo2
        '
        lblTo2.AutoSize = True
        lblTo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTo2.Location = New System.Drawing.Point(48, 200)
        lblTo2.Name = "lblTo2"
        lblTo2.Size = New System.Drawing.Size(145, 13)
        lblTo2.TabIndex = 2
        lblTo2.Text = "To2 ： 付けロープ2"
        '
        'lblTo1
        '
        lblTo1.AutoSize = True
        lblTo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTo1.Location = New System.Drawing.Point(48, 184)
        lblTo1.Name = "lblTo1"
        lblTo1.Size = New System.Drawing.Size(145, 13)
        lblTo1.TabIndex = 2
        lblTo1.Text = "To1 ： 付けロープ1"
        '
        'lblToo
        '
        lblToo.AutoSize = True
        lblToo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblToo.Location = New System.Drawing.Point(48, 168)
        lblToo.Name = "lblToo"
        lblToo.Size = New System.Drawing.Size(137, 13)
        lblToo.TabIndex = 2
        lblToo.Text = "Too ： 引きロープ"
        '
        'lblToh
        '
        lblToh.AutoSize = True
        lblToh.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblToh.Location = New System.Drawing.Point(48, 88)
        lblToh.Name = "lblToh"
        lblToh.Size = New System.Drawing.Size(31, 13)
        lblToh.TabIndex = 2
        lblToh.Text = "Toh"
        '
        'lblEht
        '
        lblEht.AutoSize = True
        lblEht.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblEht.Location = New System.Drawing.Point(12, 144)
        lblEht.Name = "lblEht"
        lblEht.Size = New System.Drawing.Size(208, 13)
        lblEht.TabIndex = 2
        lblEht.Text = "<< 延 線 時 水 平 張 力 >>"
        '
        'lblNht
        '
        lblNht.AutoSize = True
        lblNht.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblNht.Location = New System.Drawing.Point(22, 64)
        lblNht.Name = "lblNht"
        lblNht.Size = New System.Drawing.Size(185, 13)
        lblNht.TabIndex = 2
        lblNht.Text = "<< 必 要 水 平 張 力 >>"
        '
        'lblColumnNoNo
        '
        lblColumnNoNo.AutoSize = True
        lblColumnNoNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnNoNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnNoNo.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnNoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnNoNo.Location = New System.Drawing.Point(39, 1)
        lblColumnNoNo.Margin = New System.Windows.Forms.Padding(0)
        lblColumnNoNo.Name = "lblColumnNoNo"
        lblColumnNoNo.Size = New System.Drawing.Size(119, 36)
        lblColumnNoNo.TabIndex = 12
        lblColumnNoNo.Text = "No～No"
        lblColumnNoNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnRikaku
        '
        lblColumnRikaku.AutoSize = True
        lblColumnRikaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnRikaku.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnRikaku.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnRikaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnRikaku.Location = New System.Drawing.Point(584, 1)
        lblColumnRikaku.Margin = New System.Windows.Forms.Padding(0)
        lblColumnRikaku.Name = "lblColumnRikaku"
        lblColumnRikaku.Size = New System.Drawing.Size(34, 36)
        lblColumnRikaku.TabIndex = 12
        lblColumnRikaku.Text = "離隔" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "検討"
        lblColumnRikaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnToo
        '
        lblColumnToo.AutoSize = True
        lblColumnToo.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnToo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnToo.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnToo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnToo.Location = New System.Drawing.Point(499, 1)
        lblColumnToo.Margin = New System.Windows.Forms.Padding(0)
        lblColumnToo.Name = "lblColumnToo"
        lblColumnToo.Size = New System.Drawing.Size(84, 36)
        lblColumnToo.TabIndex = 12
        lblColumnToo.Text = "引きロープ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Too）"
        lblColumnToo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnTo1
        '
        lblColumnTo1.AutoSize = True
        lblColumnTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnTo1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnTo1.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnTo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnTo1.Location = New System.Drawing.Point(159, 1)
        lblColumnTo1.Margin = New System.Windows.Forms.Padding(0)
        lblColumnTo1.Name = "lblColumnTo1"
        lblColumnTo1.Size = New System.Drawing.Size(84, 36)
        lblColumnTo1.TabIndex = 12
        lblColumnTo1.Text = "付けロープ1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（To1）"
        lblColumnTo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnTo2
        '
        lblColumnTo2.AutoSize = True
        lblColumnTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnTo2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnTo2.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnTo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnTo2.Location = New System.Drawing.Point(244, 1)
        lblColumnTo2.Margin = New System.Windows.Forms.Padding(0)
        lblColumnTo2.Name = "lblColumnTo2"
        lblColumnTo2.Size = New System.Drawing.Size(84, 36)
        lblColumnTo2.TabIndex = 12
        lblColumnTo2.Text = "付けロープ2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（To2）"
        lblColumnTo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnTo3
        '
        lblColumnTo3.AutoSize = True
        lblColumnTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnTo3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnTo3.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnTo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnTo3.Location = New System.Drawing.Point(329, 1)
        lblColumnTo3.Margin = New System.Windows.Forms.Padding(0)
        lblColumnTo3.Name = "lblColumnTo3"
        lblColumnTo3.Size = New System.Drawing.Size(84, 36)
        lblColumnTo3.TabIndex = 12
        lblColumnTo3.Text = "付けロープ3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（To3）"
        lblColumnTo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnTo4
        '
        lblColumnTo4.AutoSize = True
        lblColumnTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnTo4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnTo4.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnTo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnTo4.Location = New System.Drawing.Point(414, 1)
        lblColumnTo4.Margin = New System.Windows.Forms.Padding(0)
        lblColumnTo4.Name = "lblColumnTo4"
        lblColumnTo4.Size = New System.Drawing.Size(84, 36)
        lblColumnTo4.TabIndex = 12
        lblColumnTo4.Text = "付けロープ4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（To4）"
        lblColumnTo4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnToh
        '
        lblColumnToh.AutoSize = True
        lblColumnToh.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblColumnToh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblColumnToh.Dock = System.Windows.Forms.DockStyle.Fill
        lblColumnToh.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblColumnToh.Location = New System.Drawing.Point(619, 1)
        lblColumnToh.Margin = New System.Windows.Forms.Padding(0)
        lblColumnToh.Name = "lblColumnToh"
        lblColumnToh.Size = New System.Drawing.Size(100, 36)
        lblColumnToh.TabIndex = 12
        lblColumnToh.Text = "必要水平張力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Toh）"
        lblColumnToh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRikaku
        '
        lblRikaku.AutoSize = True
        lblRikaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRikaku.Location = New System.Drawing.Point(54, 464)
        lblRikaku.Name = "lblRikaku"
        lblRikaku.Size = New System.Drawing.Size(139, 13)
        lblRikaku.TabIndex = 2
        lblRikaku.Text = "<< 離 隔 検 討 >>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblOkNotOk
        '
        lblOkNotOk.AutoSize = True
        lblOkNotOk.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblOkNotOk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(40, Byte), Integer))
        lblOkNotOk.Location = New System.Drawing.Point(72, 496)
        lblOkNotOk.Name = "lblOkNotOk"
        lblOkNotOk.Size = New System.Drawing.Size(108, 39)
        lblOkNotOk.TabIndex = 2
        lblOkNotOk.Text = ">　←　OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<　←　Not Ok" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblMax
        '
        lblMax.AutoSize = True
        lblMax.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        lblMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tlpMax.SetColumnSpan(lblMax, 2)
        lblMax.Dock = System.Windows.Forms.DockStyle.Fill
        lblMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMax.Location = New System.Drawing.Point(1, 1)
        lblMax.Margin = New System.Windows.Forms.Padding(0)
        lblMax.Name = "lblMax"
        lblMax.Size = New System.Drawing.Size(157, 23)
        lblMax.TabIndex = 12
        lblMax.Text = "延線時水平張力(MAX)"
        lblMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(lblTo4)
        Me.GroupBox1.Controls.Add(lblTo3)
        Me.GroupBox1.Controls.Add(lblTo2)
        Me.GroupBox1.Controls.Add(lblTo1)
        Me.GroupBox1.Controls.Add(lblToo)
        Me.GroupBox1.Controls.Add(lblToh)
        Me.GroupBox1.Controls.Add(lblEht)
        Me.GroupBox1.Controls.Add(lblOkNotOk)
        Me.GroupBox1.Controls.Add(lblRikaku)
        Me.GroupBox1.Controls.Add(lblNht)
        Me.GroupBox1.Controls.Add(Me.dgvRope)
        Me.GroupBox1.Location = New System.Drawing.Point(752, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 584)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'dgvRope
        '
        Me.dgvRope.AllowUserToAddRows = False
        Me.dgvRope.AllowUserToDeleteRows = False
        Me.dgvRope.AllowUserToResizeColumns = False
        Me.dgvRope.AllowUserToResizeRows = False
        Me.dgvRope.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgvRope.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvRope.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvRope.ColumnHeadersHeight = 25
        Me.dgvRope.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvRope.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmRope, Me.clmRopeSyubetsu})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvRope.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvRope.EnableHeadersVisualStyles = False
        Me.dgvRope.Location = New System.Drawing.Point(8, 288)
        Me.dgvRope.MultiSelect = False
        Me.dgvRope.Name = "dgvRope"
        Me.dgvRope.ReadOnly = True
        Me.dgvRope.RowHeadersVisible = False
        Me.dgvRope.RowTemplate.Height = 21
        Me.dgvRope.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRope.Size = New System.Drawing.Size(216, 132)
        Me.dgvRope.TabIndex = 1
        Me.dgvRope.TabStop = False
        '
        'clmRope
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clmRope.DefaultCellStyle = DataGridViewCellStyle3
        Me.clmRope.HeaderText = "ロープ"
        Me.clmRope.Name = "clmRope"
        Me.clmRope.ReadOnly = True
        Me.clmRope.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmRope.Width = 47
        '
        'clmRopeSyubetsu
        '
        Me.clmRopeSyubetsu.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        Me.clmRopeSyubetsu.DefaultCellStyle = DataGridViewCellStyle4
        Me.clmRopeSyubetsu.HeaderText = "ロープの種類"
        Me.clmRopeSyubetsu.Name = "clmRopeSyubetsu"
        Me.clmRopeSyubetsu.ReadOnly = True
        Me.clmRopeSyubetsu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'gbxSylerexSuiheiTyouryoku
        '
        Me.gbxSylerexSuiheiTyouryoku.Controls.Add(Me.tlpMax)
        Me.gbxSylerexSuiheiTyouryoku.Controls.Add(Me.tlpColumn)
        Me.gbxSylerexSuiheiTyouryoku.Controls.Add(Me.dgvSylerexTyoryoku)
        Me.gbxSylerexSuiheiTyouryoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxSylerexSuiheiTyouryoku.Location = New System.Drawing.Point(8, 7)
        Me.gbxSylerexSuiheiTyouryoku.Name = "gbxSylerexSuiheiTyouryoku"
        Me.gbxSylerexSuiheiTyouryoku.Size = New System.Drawing.Size(736, 632)
        Me.gbxSylerexSuiheiTyouryoku.TabIndex = 0
        Me.gbxSylerexSuiheiTyouryoku.TabStop = False
        Me.gbxSylerexSuiheiTyouryoku.Text = "延線時の水平張力の計算、離隔検討"
        '
        'tlpMax
        '
        Me.tlpMax.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tlpMax.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tlpMax.ColumnCount = 9
        Me.tlpMax.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.tlpMax.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
        Me.tlpMax.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tlpMax.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tlpMax.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tlpMax.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tlpMax.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tlpMax.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.tlpMax.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpMax.Controls.Add(lblMax, 0, 0)
        Me.tlpMax.Controls.Add(Me.lblTooMax, 6, 0)
        Me.tlpMax.Controls.Add(Me.lblTohMax, 8, 0)
        Me.tlpMax.Controls.Add(Me.lblTo1Max, 2, 0)
        Me.tlpMax.Controls.Add(Me.lblTo2Max, 3, 0)
        Me.tlpMax.Controls.Add(Me.lblTo4Max, 5, 0)
        Me.tlpMax.Controls.Add(Me.lblTo3Max, 4, 0)
        Me.tlpMax.Location = New System.Drawing.Point(8, 591)
        Me.tlpMax.Name = "tlpMax"
        Me.tlpMax.RowCount = 1
        Me.tlpMax.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMax.Size = New System.Drawing.Size(720, 25)
        Me.tlpMax.TabIndex = 10
        '
        'lblTooMax
        '
        Me.lblTooMax.AutoSize = True
        Me.lblTooMax.BackColor = System.Drawing.Color.White
        Me.lblTooMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTooMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTooMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTooMax.Location = New System.Drawing.Point(499, 1)
        Me.lblTooMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTooMax.Name = "lblTooMax"
        Me.lblTooMax.Size = New System.Drawing.Size(84, 23)
        Me.lblTooMax.TabIndex = 12
        Me.lblTooMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTohMax
        '
        Me.lblTohMax.AutoSize = True
        Me.lblTohMax.BackColor = System.Drawing.Color.White
        Me.lblTohMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTohMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTohMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTohMax.Location = New System.Drawing.Point(619, 1)
        Me.lblTohMax.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTohMax.Name = "lblTohMax"
        Me.lblTohMax.Size = New System.Drawing.Size(100, 23)
        Me.lblTohMax.TabIndex = 12
        Me.lblTohMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTo1Max
        '
        Me.lblTo1Max.AutoSize = True
        Me.lblTo1Max.BackColor = System.Drawing.Color.White
        Me.lblTo1Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTo1Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTo1Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTo1Max.Location = New System.Drawing.Point(159, 1)
        Me.lblTo1Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTo1Max.Name = "lblTo1Max"
        Me.lblTo1Max.Size = New System.Drawing.Size(84, 23)
        Me.lblTo1Max.TabIndex = 12
        Me.lblTo1Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTo2Max
        '
        Me.lblTo2Max.AutoSize = True
        Me.lblTo2Max.BackColor = System.Drawing.Color.White
        Me.lblTo2Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTo2Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTo2Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTo2Max.Location = New System.Drawing.Point(244, 1)
        Me.lblTo2Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTo2Max.Name = "lblTo2Max"
        Me.lblTo2Max.Size = New System.Drawing.Size(84, 23)
        Me.lblTo2Max.TabIndex = 12
        Me.lblTo2Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTo4Max
        '
        Me.lblTo4Max.AutoSize = True
        Me.lblTo4Max.BackColor = System.Drawing.Color.White
        Me.lblTo4Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTo4Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTo4Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTo4Max.Location = New System.Drawing.Point(414, 1)
        Me.lblTo4Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTo4Max.Name = "lblTo4Max"
        Me.lblTo4Max.Size = New System.Drawing.Size(84, 23)
        Me.lblTo4Max.TabIndex = 12
        Me.lblTo4Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTo3Max
        '
        Me.lblTo3Max.AutoSize = True
        Me.lblTo3Max.BackColor = System.Drawing.Color.White
        Me.lblTo3Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTo3Max.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTo3Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTo3Max.Location = New System.Drawing.Point(329, 1)
        Me.lblTo3Max.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTo3Max.Name = "lblTo3Max"
        Me.lblTo3Max.Size = New System.Drawing.Size(84, 23)
        Me.lblTo3Max.TabIndex = 12
        Me.lblTo3Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tlpColumn
        '
        Me.tlpColumn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tlpColumn.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tlpColumn.ColumnCount = 9
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpColumn.Controls.Add(lblColumnNoNo, 1, 0)
        Me.tlpColumn.Controls.Add(lblColumnRikaku, 7, 0)
        Me.tlpColumn.Controls.Add(lblColumnToo, 6, 0)
        Me.tlpColumn.Controls.Add(lblColumnToh, 8, 0)
        Me.tlpColumn.Controls.Add(lblColumnTo1, 2, 0)
        Me.tlpColumn.Controls.Add(lblColumnTo2, 3, 0)
        Me.tlpColumn.Controls.Add(lblColumnTo4, 5, 0)
        Me.tlpColumn.Controls.Add(lblColumnTo3, 4, 0)
        Me.tlpColumn.Location = New System.Drawing.Point(8, 26)
        Me.tlpColumn.Name = "tlpColumn"
        Me.tlpColumn.RowCount = 1
        Me.tlpColumn.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpColumn.Size = New System.Drawing.Size(720, 38)
        Me.tlpColumn.TabIndex = 10
        '
        'dgvSylerexTyoryoku
        '
        Me.dgvSylerexTyoryoku.AllowUserToAddRows = False
        Me.dgvSylerexTyoryoku.AllowUserToDeleteRows = False
        Me.dgvSylerexTyoryoku.AllowUserToResizeColumns = False
        Me.dgvSylerexTyoryoku.AllowUserToResizeRows = False
        Me.dgvSylerexTyoryoku.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSylerexTyoryoku.ColumnHeadersVisible = False
        Me.dgvSylerexTyoryoku.EnterFocus = DMSylerexSekou.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvSylerexTyoryoku.Location = New System.Drawing.Point(8, 64)
        Me.dgvSylerexTyoryoku.MultiSelect = False
        Me.dgvSylerexTyoryoku.Name = "dgvSylerexTyoryoku"
        Me.dgvSylerexTyoryoku.ReadOnly = True
        Me.dgvSylerexTyoryoku.RightLeftFocus = DMSylerexSekou.DataGridView_Cust.RightLeftMode_Type.LeftRight
        Me.dgvSylerexTyoryoku.RowHeadersWidth = 38
        Me.dgvSylerexTyoryoku.RowTemplate.Height = 21
        Me.dgvSylerexTyoryoku.ShowRowNumber = True
        Me.dgvSylerexTyoryoku.Size = New System.Drawing.Size(720, 528)
        Me.dgvSylerexTyoryoku.TabIndex = 0
        Me.dgvSylerexTyoryoku.TabStop = False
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
        'FrmEHT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 647)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbxSylerexSuiheiTyouryoku)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmEHT"
        Me.Text = "架線施工設計計算・延線(検討結果２)"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvRope, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxSylerexSuiheiTyouryoku.ResumeLayout(False)
        Me.tlpMax.ResumeLayout(False)
        Me.tlpMax.PerformLayout()
        Me.tlpColumn.ResumeLayout(False)
        Me.tlpColumn.PerformLayout()
        CType(Me.dgvSylerexTyoryoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents btnPre As System.Windows.Forms.Button
    Private WithEvents btnNext As System.Windows.Forms.Button
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents dgvRope As DMSylerexSekou.DataGridView_Cust
    Private WithEvents gbxSylerexSuiheiTyouryoku As System.Windows.Forms.GroupBox
    Private WithEvents tlpColumn As System.Windows.Forms.TableLayoutPanel
    Private WithEvents dgvSylerexTyoryoku As DMSylerexSekou.DataGridView_Cust
    Private WithEvents tlpMax As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblTooMax As System.Windows.Forms.Label
    Friend WithEvents lblTohMax As System.Windows.Forms.Label
    Friend WithEvents lblTo1Max As System.Windows.Forms.Label
    Friend WithEvents lblTo2Max As System.Windows.Forms.Label
    Friend WithEvents lblTo4Max As System.Windows.Forms.Label
    Friend WithEvents lblTo3Max As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmRope As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmRopeSyubetsu As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
