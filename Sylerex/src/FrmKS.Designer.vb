<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmKS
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
        Me.lblSelect1 = New System.Windows.Forms.Label()
        Me.lblSelect2 = New System.Windows.Forms.Label()
        Me.lblSelect3 = New System.Windows.Forms.Label()
        Me.lblSelect4 = New System.Windows.Forms.Label()
        Me.lblSelect5 = New System.Windows.Forms.Label()
        Me.btnReSetting = New System.Windows.Forms.Button()
        Me.btnTdChange = New System.Windows.Forms.Button()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.rdo5 = New System.Windows.Forms.RadioButton()
        Me.rdo4 = New System.Windows.Forms.RadioButton()
        Me.rdo3 = New System.Windows.Forms.RadioButton()
        Me.rdo2 = New System.Windows.Forms.RadioButton()
        Me.rdo1 = New System.Windows.Forms.RadioButton()
        Me.gpbKentou = New System.Windows.Forms.GroupBox()
        Me.gbxPrint = New System.Windows.Forms.GroupBox()
        Me.rdoCgs = New System.Windows.Forms.RadioButton()
        Me.rdoSi = New System.Windows.Forms.RadioButton()
        Me.pnlWindPre = New System.Windows.Forms.Panel()
        Me.txtWindVelocity = New DMPowerLine.TextBox_Cust()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnKentouIchiranPrint = New System.Windows.Forms.Button()
        Me.btnKentou = New System.Windows.Forms.Button()
        Me.gpbReSetting = New System.Windows.Forms.GroupBox()
        Me.msp = New System.Windows.Forms.MenuStrip()
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspFileSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspFileOverWrite = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tspGoBackToMainMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.gpb1 = New System.Windows.Forms.GroupBox()
        Me.btntspGoBackToMainMenu = New System.Windows.Forms.Button()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.gpbKentou.SuspendLayout()
        Me.gbxPrint.SuspendLayout()
        Me.pnlWindPre.SuspendLayout()
        Me.gpbReSetting.SuspendLayout()
        Me.msp.SuspendLayout()
        Me.gpb1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSelect1
        '
        Me.lblSelect1.AutoSize = True
        Me.lblSelect1.BackColor = System.Drawing.SystemColors.Control
        Me.lblSelect1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSelect1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelect1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSelect1.ForeColor = System.Drawing.Color.Black
        Me.lblSelect1.Location = New System.Drawing.Point(37, 2)
        Me.lblSelect1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelect1.Name = "lblSelect1"
        Me.lblSelect1.Size = New System.Drawing.Size(377, 34)
        Me.lblSelect1.TabIndex = 1
        Me.lblSelect1.Text = "　延線時の鉄塔腕金に加わる垂直荷重の検討"
        Me.lblSelect1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSelect2
        '
        Me.lblSelect2.AutoSize = True
        Me.lblSelect2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSelect2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSelect2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelect2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSelect2.ForeColor = System.Drawing.Color.Black
        Me.lblSelect2.Location = New System.Drawing.Point(37, 38)
        Me.lblSelect2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelect2.Name = "lblSelect2"
        Me.lblSelect2.Size = New System.Drawing.Size(377, 34)
        Me.lblSelect2.TabIndex = 1
        Me.lblSelect2.Text = "　延線時の延線金車台付けロープ張力の検討"
        Me.lblSelect2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSelect3
        '
        Me.lblSelect3.AutoSize = True
        Me.lblSelect3.BackColor = System.Drawing.SystemColors.Control
        Me.lblSelect3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSelect3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelect3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSelect3.ForeColor = System.Drawing.Color.Black
        Me.lblSelect3.Location = New System.Drawing.Point(37, 74)
        Me.lblSelect3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelect3.Name = "lblSelect3"
        Me.lblSelect3.Size = New System.Drawing.Size(377, 34)
        Me.lblSelect3.TabIndex = 1
        Me.lblSelect3.Text = "　延線時の延線金車横振れ角の検討"
        Me.lblSelect3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSelect4
        '
        Me.lblSelect4.AutoSize = True
        Me.lblSelect4.BackColor = System.Drawing.SystemColors.Control
        Me.lblSelect4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSelect4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelect4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSelect4.ForeColor = System.Drawing.Color.Black
        Me.lblSelect4.Location = New System.Drawing.Point(37, 110)
        Me.lblSelect4.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelect4.Name = "lblSelect4"
        Me.lblSelect4.Size = New System.Drawing.Size(377, 34)
        Me.lblSelect4.TabIndex = 1
        Me.lblSelect4.Text = "　延線時のカテナリー角、金車接触角の検討"
        Me.lblSelect4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSelect5
        '
        Me.lblSelect5.AutoSize = True
        Me.lblSelect5.BackColor = System.Drawing.SystemColors.Control
        Me.lblSelect5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSelect5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelect5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSelect5.ForeColor = System.Drawing.Color.Black
        Me.lblSelect5.Location = New System.Drawing.Point(37, 146)
        Me.lblSelect5.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelect5.Name = "lblSelect5"
        Me.lblSelect5.Size = New System.Drawing.Size(377, 36)
        Me.lblSelect5.TabIndex = 1
        Me.lblSelect5.Text = "　延線時の弛度、横振れ角（巾）の検討"
        Me.lblSelect5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnReSetting
        '
        Me.btnReSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReSetting.Location = New System.Drawing.Point(240, 24)
        Me.btnReSetting.Name = "btnReSetting"
        Me.btnReSetting.Size = New System.Drawing.Size(208, 29)
        Me.btnReSetting.TabIndex = 1
        Me.btnReSetting.Text = "延線施工条件再設定"
        Me.btnReSetting.UseVisualStyleBackColor = True
        '
        'btnTdChange
        '
        Me.btnTdChange.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTdChange.Location = New System.Drawing.Point(24, 24)
        Me.btnTdChange.Name = "btnTdChange"
        Me.btnTdChange.Size = New System.Drawing.Size(208, 29)
        Me.btnTdChange.TabIndex = 0
        Me.btnTdChange.Text = "ドラム場引出口張力（Td）の変更"
        Me.btnTdChange.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.Controls.Add(Me.rdo5, 0, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.lblSelect1, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.rdo4, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.lblSelect2, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.lblSelect3, 1, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.rdo3, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.lblSelect4, 1, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.lblSelect5, 1, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.rdo2, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.rdo1, 0, 0)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(26, 37)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 5
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(416, 184)
        Me.TableLayoutPanel7.TabIndex = 0
        '
        'rdo5
        '
        Me.rdo5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rdo5.AutoSize = True
        Me.rdo5.Location = New System.Drawing.Point(12, 146)
        Me.rdo5.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rdo5.Name = "rdo5"
        Me.rdo5.Size = New System.Drawing.Size(23, 36)
        Me.rdo5.TabIndex = 5
        Me.rdo5.TabStop = True
        Me.rdo5.UseVisualStyleBackColor = True
        '
        'rdo4
        '
        Me.rdo4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rdo4.AutoSize = True
        Me.rdo4.Location = New System.Drawing.Point(12, 110)
        Me.rdo4.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rdo4.Name = "rdo4"
        Me.rdo4.Size = New System.Drawing.Size(23, 34)
        Me.rdo4.TabIndex = 5
        Me.rdo4.TabStop = True
        Me.rdo4.UseVisualStyleBackColor = True
        '
        'rdo3
        '
        Me.rdo3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rdo3.AutoSize = True
        Me.rdo3.Location = New System.Drawing.Point(12, 74)
        Me.rdo3.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rdo3.Name = "rdo3"
        Me.rdo3.Size = New System.Drawing.Size(23, 34)
        Me.rdo3.TabIndex = 5
        Me.rdo3.TabStop = True
        Me.rdo3.UseVisualStyleBackColor = True
        '
        'rdo2
        '
        Me.rdo2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rdo2.AutoSize = True
        Me.rdo2.Location = New System.Drawing.Point(12, 38)
        Me.rdo2.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rdo2.Name = "rdo2"
        Me.rdo2.Size = New System.Drawing.Size(23, 34)
        Me.rdo2.TabIndex = 5
        Me.rdo2.TabStop = True
        Me.rdo2.UseVisualStyleBackColor = True
        '
        'rdo1
        '
        Me.rdo1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rdo1.AutoSize = True
        Me.rdo1.Location = New System.Drawing.Point(12, 2)
        Me.rdo1.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rdo1.Name = "rdo1"
        Me.rdo1.Size = New System.Drawing.Size(23, 34)
        Me.rdo1.TabIndex = 2
        Me.rdo1.TabStop = True
        Me.rdo1.UseVisualStyleBackColor = True
        '
        'gpbKentou
        '
        Me.gpbKentou.Controls.Add(Me.gbxPrint)
        Me.gpbKentou.Controls.Add(Me.pnlWindPre)
        Me.gpbKentou.Controls.Add(Me.btnKentouIchiranPrint)
        Me.gpbKentou.Controls.Add(Me.btnKentou)
        Me.gpbKentou.Controls.Add(Me.TableLayoutPanel7)
        Me.gpbKentou.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbKentou.Location = New System.Drawing.Point(40, 40)
        Me.gpbKentou.Name = "gpbKentou"
        Me.gpbKentou.Size = New System.Drawing.Size(472, 304)
        Me.gpbKentou.TabIndex = 1
        Me.gpbKentou.TabStop = False
        Me.gpbKentou.Text = "<< 各 種 検 討 >>"
        '
        'gbxPrint
        '
        Me.gbxPrint.Controls.Add(Me.rdoCgs)
        Me.gbxPrint.Controls.Add(Me.rdoSi)
        Me.gbxPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxPrint.Location = New System.Drawing.Point(32, 229)
        Me.gbxPrint.Name = "gbxPrint"
        Me.gbxPrint.Size = New System.Drawing.Size(152, 64)
        Me.gbxPrint.TabIndex = 1
        Me.gbxPrint.TabStop = False
        Me.gbxPrint.Text = "印刷単位の切替"
        '
        'rdoCgs
        '
        Me.rdoCgs.AutoSize = True
        Me.rdoCgs.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoCgs.ForeColor = System.Drawing.Color.Blue
        Me.rdoCgs.Location = New System.Drawing.Point(40, 42)
        Me.rdoCgs.Name = "rdoCgs"
        Me.rdoCgs.Size = New System.Drawing.Size(77, 16)
        Me.rdoCgs.TabIndex = 17
        Me.rdoCgs.TabStop = True
        Me.rdoCgs.Text = "CGS単位系"
        Me.rdoCgs.UseVisualStyleBackColor = True
        '
        'rdoSi
        '
        Me.rdoSi.AutoSize = True
        Me.rdoSi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoSi.ForeColor = System.Drawing.Color.Blue
        Me.rdoSi.Location = New System.Drawing.Point(40, 20)
        Me.rdoSi.Name = "rdoSi"
        Me.rdoSi.Size = New System.Drawing.Size(71, 16)
        Me.rdoSi.TabIndex = 16
        Me.rdoSi.TabStop = True
        Me.rdoSi.Text = "SI単位系"
        Me.rdoSi.UseVisualStyleBackColor = True
        '
        'pnlWindPre
        '
        Me.pnlWindPre.Controls.Add(Me.txtWindVelocity)
        Me.pnlWindPre.Controls.Add(Me.Label2)
        Me.pnlWindPre.Controls.Add(Me.Label1)
        Me.pnlWindPre.Enabled = False
        Me.pnlWindPre.Location = New System.Drawing.Point(272, 224)
        Me.pnlWindPre.Name = "pnlWindPre"
        Me.pnlWindPre.Size = New System.Drawing.Size(168, 32)
        Me.pnlWindPre.TabIndex = 2
        '
        'txtWindVelocity
        '
        Me.txtWindVelocity.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtWindVelocity.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.IntNumberPlus
        Me.txtWindVelocity.Location = New System.Drawing.Point(64, 5)
        Me.txtWindVelocity.MaxLength = 2
        Me.txtWindVelocity.Name = "txtWindVelocity"
        Me.txtWindVelocity.Size = New System.Drawing.Size(32, 23)
        Me.txtWindVelocity.TabIndex = 0
        Me.txtWindVelocity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(96, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "[m/sec]"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "風速："
        '
        'btnKentouIchiranPrint
        '
        Me.btnKentouIchiranPrint.Enabled = False
        Me.btnKentouIchiranPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKentouIchiranPrint.Location = New System.Drawing.Point(208, 264)
        Me.btnKentouIchiranPrint.Name = "btnKentouIchiranPrint"
        Me.btnKentouIchiranPrint.Size = New System.Drawing.Size(115, 29)
        Me.btnKentouIchiranPrint.TabIndex = 4
        Me.btnKentouIchiranPrint.Text = "検討結果一覧印刷"
        Me.btnKentouIchiranPrint.UseVisualStyleBackColor = True
        '
        'btnKentou
        '
        Me.btnKentou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKentou.Location = New System.Drawing.Point(328, 264)
        Me.btnKentou.Name = "btnKentou"
        Me.btnKentou.Size = New System.Drawing.Size(115, 29)
        Me.btnKentou.TabIndex = 3
        Me.btnKentou.Text = "検　　討"
        Me.btnKentou.UseVisualStyleBackColor = True
        '
        'gpbReSetting
        '
        Me.gpbReSetting.Controls.Add(Me.btnTdChange)
        Me.gpbReSetting.Controls.Add(Me.btnReSetting)
        Me.gpbReSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbReSetting.Location = New System.Drawing.Point(40, 352)
        Me.gpbReSetting.Name = "gpbReSetting"
        Me.gpbReSetting.Size = New System.Drawing.Size(472, 64)
        Me.gpbReSetting.TabIndex = 2
        Me.gpbReSetting.TabStop = False
        Me.gpbReSetting.Text = "<< 条 件 再 設 定 >>"
        '
        'msp
        '
        Me.msp.AutoSize = False
        Me.msp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.msp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.msp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFile})
        Me.msp.Location = New System.Drawing.Point(0, 0)
        Me.msp.Name = "msp"
        Me.msp.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.msp.Size = New System.Drawing.Size(553, 20)
        Me.msp.TabIndex = 0
        Me.msp.Text = "MenuStrip1"
        '
        'tsmFile
        '
        Me.tsmFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspFileSave, Me.tspFileOverWrite, Me.ToolStripSeparator5, Me.tspGoBackToMainMenu})
        Me.tsmFile.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tsmFile.Name = "tsmFile"
        Me.tsmFile.Size = New System.Drawing.Size(66, 16)
        Me.tsmFile.Text = "ファイル(&F)"
        '
        'tspFileSave
        '
        Me.tspFileSave.Name = "tspFileSave"
        Me.tspFileSave.Size = New System.Drawing.Size(179, 22)
        Me.tspFileSave.Text = "名前を付けて保存(&A)"
        '
        'tspFileOverWrite
        '
        Me.tspFileOverWrite.Name = "tspFileOverWrite"
        Me.tspFileOverWrite.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.tspFileOverWrite.Size = New System.Drawing.Size(179, 22)
        Me.tspFileOverWrite.Text = "上書き保存(&S)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(176, 6)
        '
        'tspGoBackToMainMenu
        '
        Me.tspGoBackToMainMenu.Name = "tspGoBackToMainMenu"
        Me.tspGoBackToMainMenu.Size = New System.Drawing.Size(179, 22)
        Me.tspGoBackToMainMenu.Text = "メインメニュー"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(144, 11)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "保　存"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'gpb1
        '
        Me.gpb1.Controls.Add(Me.btntspGoBackToMainMenu)
        Me.gpb1.Controls.Add(Me.btnSave)
        Me.gpb1.Location = New System.Drawing.Point(269, 416)
        Me.gpb1.Name = "gpb1"
        Me.gpb1.Size = New System.Drawing.Size(243, 40)
        Me.gpb1.TabIndex = 3
        Me.gpb1.TabStop = False
        '
        'btntspGoBackToMainMenu
        '
        Me.btntspGoBackToMainMenu.Location = New System.Drawing.Point(19, 11)
        Me.btntspGoBackToMainMenu.Name = "btntspGoBackToMainMenu"
        Me.btntspGoBackToMainMenu.Size = New System.Drawing.Size(119, 23)
        Me.btntspGoBackToMainMenu.TabIndex = 1
        Me.btntspGoBackToMainMenu.Text = "メインメニューへ"
        Me.btntspGoBackToMainMenu.UseVisualStyleBackColor = True
        '
        'FrmKS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 478)
        Me.Controls.Add(Me.gpb1)
        Me.Controls.Add(Me.msp)
        Me.Controls.Add(Me.gpbReSetting)
        Me.Controls.Add(Me.gpbKentou)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmKS"
        Me.Text = "架線施工設計計算・延線(検討内容の選択)"
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.gpbKentou.ResumeLayout(False)
        Me.gbxPrint.ResumeLayout(False)
        Me.gbxPrint.PerformLayout()
        Me.pnlWindPre.ResumeLayout(False)
        Me.pnlWindPre.PerformLayout()
        Me.gpbReSetting.ResumeLayout(False)
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.gpb1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnReSetting As System.Windows.Forms.Button
    Friend WithEvents btnTdChange As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rdo5 As System.Windows.Forms.RadioButton
    Friend WithEvents rdo4 As System.Windows.Forms.RadioButton
    Friend WithEvents rdo3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdo2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdo1 As System.Windows.Forms.RadioButton
    Friend WithEvents gpbKentou As System.Windows.Forms.GroupBox
    Friend WithEvents btnKentou As System.Windows.Forms.Button
    Friend WithEvents gpbReSetting As System.Windows.Forms.GroupBox
    Friend WithEvents btnKentouIchiranPrint As System.Windows.Forms.Button
    Friend WithEvents lblSelect1 As System.Windows.Forms.Label
    Friend WithEvents lblSelect2 As System.Windows.Forms.Label
    Friend WithEvents lblSelect3 As System.Windows.Forms.Label
    Friend WithEvents lblSelect4 As System.Windows.Forms.Label
    Friend WithEvents lblSelect5 As System.Windows.Forms.Label
    Friend WithEvents pnlWindPre As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtWindVelocity As DMPowerLine.TextBox_Cust
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents msp As System.Windows.Forms.MenuStrip
    Private WithEvents tsmFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tspFileSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tspFileOverWrite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tspGoBackToMainMenu As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents gpb1 As System.Windows.Forms.GroupBox
    Private WithEvents btntspGoBackToMainMenu As System.Windows.Forms.Button
    Friend WithEvents gbxPrint As System.Windows.Forms.GroupBox
    Private WithEvents rdoCgs As System.Windows.Forms.RadioButton
    Private WithEvents rdoSi As System.Windows.Forms.RadioButton
End Class
