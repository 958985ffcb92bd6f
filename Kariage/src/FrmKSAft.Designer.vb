<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmKSAft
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
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Label1 As System.Windows.Forms.Label
        Me.lblSelect1 = New System.Windows.Forms.Label
        Me.gpbKentou = New System.Windows.Forms.GroupBox
        Me.gbxPrint = New System.Windows.Forms.GroupBox
        Me.rdoCgs = New System.Windows.Forms.RadioButton
        Me.rdoSi = New System.Windows.Forms.RadioButton
        Me.gpbWindSetting = New System.Windows.Forms.GroupBox
        Me.pnlWindPre = New System.Windows.Forms.Panel
        Me.txtWindPre = New DMPowerLine.TextBox_Cust
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnWindReset = New System.Windows.Forms.Button
        Me.btnWindKakutei = New System.Windows.Forms.Button
        Me.btnKentouIchiranPrint = New System.Windows.Forms.Button
        Me.btnKentou = New System.Windows.Forms.Button
        Me.tlpKentou = New System.Windows.Forms.TableLayoutPanel
        Me.lblSelect2 = New System.Windows.Forms.Label
        Me.rdo2 = New System.Windows.Forms.RadioButton
        Me.rdo1 = New System.Windows.Forms.RadioButton
        Me.btnPref = New System.Windows.Forms.Button
        Me.msp = New System.Windows.Forms.MenuStrip
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem
        Me.tspFileSave = New System.Windows.Forms.ToolStripMenuItem
        Me.tspFileOverWrite = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsptspGoBackToMainMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.gpb1 = New System.Windows.Forms.GroupBox
        Me.btntspGoBackToMainMenu = New System.Windows.Forms.Button
        Me.btnFileSave = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Label1 = New System.Windows.Forms.Label
        Me.gpbKentou.SuspendLayout()
        Me.gbxPrint.SuspendLayout()
        Me.gpbWindSetting.SuspendLayout()
        Me.pnlWindPre.SuspendLayout()
        Me.tlpKentou.SuspendLayout()
        Me.msp.SuspendLayout()
        Me.gpb1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.ForeColor = System.Drawing.Color.Blue
        Label1.Location = New System.Drawing.Point(16, 8)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(200, 16)
        Label1.TabIndex = 0
        Label1.Text = "仮上げ後の想定最大風速："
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
        Me.lblSelect1.Size = New System.Drawing.Size(407, 34)
        Me.lblSelect1.TabIndex = 1
        Me.lblSelect1.Text = "　仮上げ後の鉄塔腕金に加わる垂直荷重（強風時）"
        Me.lblSelect1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gpbKentou
        '
        Me.gpbKentou.Controls.Add(Me.gbxPrint)
        Me.gpbKentou.Controls.Add(Me.gpbWindSetting)
        Me.gpbKentou.Controls.Add(Me.btnKentouIchiranPrint)
        Me.gpbKentou.Controls.Add(Me.btnKentou)
        Me.gpbKentou.Controls.Add(Me.tlpKentou)
        Me.gpbKentou.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbKentou.Location = New System.Drawing.Point(32, 34)
        Me.gpbKentou.Name = "gpbKentou"
        Me.gpbKentou.Size = New System.Drawing.Size(488, 294)
        Me.gpbKentou.TabIndex = 1
        Me.gpbKentou.TabStop = False
        Me.gpbKentou.Text = "<< 各 種 検 討 >>"
        '
        'gbxPrint
        '
        Me.gbxPrint.Controls.Add(Me.rdoCgs)
        Me.gbxPrint.Controls.Add(Me.rdoSi)
        Me.gbxPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxPrint.Location = New System.Drawing.Point(24, 216)
        Me.gbxPrint.Name = "gbxPrint"
        Me.gbxPrint.Size = New System.Drawing.Size(152, 64)
        Me.gbxPrint.TabIndex = 2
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
        'gpbWindSetting
        '
        Me.gpbWindSetting.Controls.Add(Me.pnlWindPre)
        Me.gpbWindSetting.Controls.Add(Me.btnWindReset)
        Me.gpbWindSetting.Controls.Add(Me.btnWindKakutei)
        Me.gpbWindSetting.Location = New System.Drawing.Point(128, 24)
        Me.gpbWindSetting.Name = "gpbWindSetting"
        Me.gpbWindSetting.Size = New System.Drawing.Size(336, 100)
        Me.gpbWindSetting.TabIndex = 0
        Me.gpbWindSetting.TabStop = False
        Me.gpbWindSetting.Text = "想定最大風速の設定"
        '
        'pnlWindPre
        '
        Me.pnlWindPre.Controls.Add(Me.txtWindPre)
        Me.pnlWindPre.Controls.Add(Me.Label2)
        Me.pnlWindPre.Controls.Add(Label1)
        Me.pnlWindPre.Location = New System.Drawing.Point(8, 24)
        Me.pnlWindPre.Name = "pnlWindPre"
        Me.pnlWindPre.Size = New System.Drawing.Size(317, 32)
        Me.pnlWindPre.TabIndex = 0
        '
        'txtWindPre
        '
        Me.txtWindPre.InputValueRegulation = DMPowerLine.TextBox_Cust.Inputregulation_Type.IntNumberPlus
        Me.txtWindPre.Location = New System.Drawing.Point(216, 5)
        Me.txtWindPre.MaxLength = 2
        Me.txtWindPre.Name = "txtWindPre"
        Me.txtWindPre.Size = New System.Drawing.Size(32, 23)
        Me.txtWindPre.TabIndex = 0
        Me.txtWindPre.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(248, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "[m/sec]"
        '
        'btnWindReset
        '
        Me.btnWindReset.Enabled = False
        Me.btnWindReset.Location = New System.Drawing.Point(88, 64)
        Me.btnWindReset.Name = "btnWindReset"
        Me.btnWindReset.Size = New System.Drawing.Size(115, 29)
        Me.btnWindReset.TabIndex = 1
        Me.btnWindReset.Text = "風速の再設定"
        Me.btnWindReset.UseVisualStyleBackColor = True
        '
        'btnWindKakutei
        '
        Me.btnWindKakutei.Location = New System.Drawing.Point(208, 64)
        Me.btnWindKakutei.Name = "btnWindKakutei"
        Me.btnWindKakutei.Size = New System.Drawing.Size(115, 29)
        Me.btnWindKakutei.TabIndex = 2
        Me.btnWindKakutei.Text = "風速の確定"
        Me.btnWindKakutei.UseVisualStyleBackColor = True
        '
        'btnKentouIchiranPrint
        '
        Me.btnKentouIchiranPrint.Enabled = False
        Me.btnKentouIchiranPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKentouIchiranPrint.Location = New System.Drawing.Point(232, 248)
        Me.btnKentouIchiranPrint.Name = "btnKentouIchiranPrint"
        Me.btnKentouIchiranPrint.Size = New System.Drawing.Size(115, 29)
        Me.btnKentouIchiranPrint.TabIndex = 4
        Me.btnKentouIchiranPrint.Text = "検討結果一覧印刷"
        Me.btnKentouIchiranPrint.UseVisualStyleBackColor = True
        '
        'btnKentou
        '
        Me.btnKentou.Enabled = False
        Me.btnKentou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKentou.Location = New System.Drawing.Point(352, 248)
        Me.btnKentou.Name = "btnKentou"
        Me.btnKentou.Size = New System.Drawing.Size(115, 29)
        Me.btnKentou.TabIndex = 3
        Me.btnKentou.Text = "検　　討"
        Me.btnKentou.UseVisualStyleBackColor = True
        '
        'tlpKentou
        '
        Me.tlpKentou.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.tlpKentou.ColumnCount = 2
        Me.tlpKentou.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.tlpKentou.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpKentou.Controls.Add(Me.lblSelect1, 1, 0)
        Me.tlpKentou.Controls.Add(Me.lblSelect2, 1, 1)
        Me.tlpKentou.Controls.Add(Me.rdo2, 0, 1)
        Me.tlpKentou.Controls.Add(Me.rdo1, 0, 0)
        Me.tlpKentou.Location = New System.Drawing.Point(21, 136)
        Me.tlpKentou.Name = "tlpKentou"
        Me.tlpKentou.RowCount = 2
        Me.tlpKentou.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpKentou.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpKentou.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpKentou.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpKentou.Size = New System.Drawing.Size(446, 75)
        Me.tlpKentou.TabIndex = 1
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
        Me.lblSelect2.Size = New System.Drawing.Size(407, 35)
        Me.lblSelect2.TabIndex = 1
        Me.lblSelect2.Text = "　仮上げ後の延線金車台付けロープ張力（強風時）"
        Me.lblSelect2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.rdo2.Size = New System.Drawing.Size(23, 35)
        Me.rdo2.TabIndex = 2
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
        Me.rdo1.TabIndex = 5
        Me.rdo1.TabStop = True
        Me.rdo1.UseVisualStyleBackColor = True
        '
        'btnPref
        '
        Me.btnPref.Location = New System.Drawing.Point(96, 16)
        Me.btnPref.Name = "btnPref"
        Me.btnPref.Size = New System.Drawing.Size(131, 23)
        Me.btnPref.TabIndex = 1
        Me.btnPref.Text = "仮上げ施工条件再設定"
        Me.btnPref.UseVisualStyleBackColor = True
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
        Me.tsmFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspFileSave, Me.tspFileOverWrite, Me.ToolStripSeparator5, Me.tsptspGoBackToMainMenu})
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
        'tsptspGoBackToMainMenu
        '
        Me.tsptspGoBackToMainMenu.Name = "tsptspGoBackToMainMenu"
        Me.tsptspGoBackToMainMenu.Size = New System.Drawing.Size(179, 22)
        Me.tsptspGoBackToMainMenu.Text = "メインメニュー"
        '
        'gpb1
        '
        Me.gpb1.Controls.Add(Me.btntspGoBackToMainMenu)
        Me.gpb1.Controls.Add(Me.btnFileSave)
        Me.gpb1.Location = New System.Drawing.Point(280, 344)
        Me.gpb1.Name = "gpb1"
        Me.gpb1.Size = New System.Drawing.Size(240, 48)
        Me.gpb1.TabIndex = 3
        Me.gpb1.TabStop = False
        '
        'btntspGoBackToMainMenu
        '
        Me.btntspGoBackToMainMenu.Location = New System.Drawing.Point(19, 16)
        Me.btntspGoBackToMainMenu.Name = "btntspGoBackToMainMenu"
        Me.btntspGoBackToMainMenu.Size = New System.Drawing.Size(93, 23)
        Me.btntspGoBackToMainMenu.TabIndex = 5
        Me.btntspGoBackToMainMenu.Text = "メインメニューへ"
        Me.btntspGoBackToMainMenu.UseVisualStyleBackColor = True
        '
        'btnFileSave
        '
        Me.btnFileSave.Location = New System.Drawing.Point(128, 16)
        Me.btnFileSave.Name = "btnFileSave"
        Me.btnFileSave.Size = New System.Drawing.Size(93, 23)
        Me.btnFileSave.TabIndex = 4
        Me.btnFileSave.Text = "保　存"
        Me.btnFileSave.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnPref)
        Me.GroupBox1.Location = New System.Drawing.Point(32, 344)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 48)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "条件再設定"
        '
        'FrmKSAft
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 407)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gpb1)
        Me.Controls.Add(Me.msp)
        Me.Controls.Add(Me.gpbKentou)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmKSAft"
        Me.Text = "架線施工設計計算・仮上げ(検討内容の選択)"
        Me.gpbKentou.ResumeLayout(False)
        Me.gbxPrint.ResumeLayout(False)
        Me.gbxPrint.PerformLayout()
        Me.gpbWindSetting.ResumeLayout(False)
        Me.pnlWindPre.ResumeLayout(False)
        Me.pnlWindPre.PerformLayout()
        Me.tlpKentou.ResumeLayout(False)
        Me.tlpKentou.PerformLayout()
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.gpb1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblSelect1 As System.Windows.Forms.Label
    Friend WithEvents gpbKentou As System.Windows.Forms.GroupBox
    Friend WithEvents btnKentouIchiranPrint As System.Windows.Forms.Button
    Friend WithEvents btnKentou As System.Windows.Forms.Button
    Friend WithEvents tlpKentou As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblSelect2 As System.Windows.Forms.Label
    Friend WithEvents rdo2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdo1 As System.Windows.Forms.RadioButton
    Friend WithEvents btnPref As System.Windows.Forms.Button
    Friend WithEvents pnlWindPre As System.Windows.Forms.Panel
    Friend WithEvents txtWindPre As DMPowerLine.TextBox_Cust
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnWindReset As System.Windows.Forms.Button
    Friend WithEvents btnWindKakutei As System.Windows.Forms.Button
    Friend WithEvents gpbWindSetting As System.Windows.Forms.GroupBox
    Private WithEvents msp As System.Windows.Forms.MenuStrip
    Private WithEvents tsmFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tspFileSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tspFileOverWrite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsptspGoBackToMainMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gpb1 As System.Windows.Forms.GroupBox
    Private WithEvents btntspGoBackToMainMenu As System.Windows.Forms.Button
    Private WithEvents btnFileSave As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents gbxPrint As System.Windows.Forms.GroupBox
    Private WithEvents rdoCgs As System.Windows.Forms.RadioButton
    Private WithEvents rdoSi As System.Windows.Forms.RadioButton
End Class
