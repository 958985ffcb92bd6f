<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmKSNow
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
        Me.gpbKentou = New System.Windows.Forms.GroupBox()
        Me.gbxPrint = New System.Windows.Forms.GroupBox()
        Me.rdoCgs = New System.Windows.Forms.RadioButton()
        Me.rdoSi = New System.Windows.Forms.RadioButton()
        Me.btnKentouIchiranPrint = New System.Windows.Forms.Button()
        Me.btnKentou = New System.Windows.Forms.Button()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblSelect1 = New System.Windows.Forms.Label()
        Me.rdo4 = New System.Windows.Forms.RadioButton()
        Me.lblSelect2 = New System.Windows.Forms.Label()
        Me.lblSelect3 = New System.Windows.Forms.Label()
        Me.rdo3 = New System.Windows.Forms.RadioButton()
        Me.lblSelect4 = New System.Windows.Forms.Label()
        Me.rdo2 = New System.Windows.Forms.RadioButton()
        Me.rdo1 = New System.Windows.Forms.RadioButton()
        Me.btnPref = New System.Windows.Forms.Button()
        Me.msp = New System.Windows.Forms.MenuStrip()
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspFileSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspFileOverWrite = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsptspGoBackToMainMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.gpb1 = New System.Windows.Forms.GroupBox()
        Me.btntspGoBackToMainMenu = New System.Windows.Forms.Button()
        Me.btnFileSave = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.gpbKentou.SuspendLayout()
        Me.gbxPrint.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.msp.SuspendLayout()
        Me.gpb1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbKentou
        '
        Me.gpbKentou.Controls.Add(Me.gbxPrint)
        Me.gpbKentou.Controls.Add(Me.btnKentouIchiranPrint)
        Me.gpbKentou.Controls.Add(Me.btnKentou)
        Me.gpbKentou.Controls.Add(Me.TableLayoutPanel7)
        Me.gpbKentou.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbKentou.Location = New System.Drawing.Point(32, 40)
        Me.gpbKentou.Name = "gpbKentou"
        Me.gpbKentou.Size = New System.Drawing.Size(488, 264)
        Me.gpbKentou.TabIndex = 1
        Me.gpbKentou.TabStop = False
        Me.gpbKentou.Text = "<< 各 種 検 討 >>"
        '
        'gbxPrint
        '
        Me.gbxPrint.Controls.Add(Me.rdoCgs)
        Me.gbxPrint.Controls.Add(Me.rdoSi)
        Me.gbxPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxPrint.Location = New System.Drawing.Point(21, 189)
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
        'btnKentouIchiranPrint
        '
        Me.btnKentouIchiranPrint.Enabled = False
        Me.btnKentouIchiranPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKentouIchiranPrint.Location = New System.Drawing.Point(232, 224)
        Me.btnKentouIchiranPrint.Name = "btnKentouIchiranPrint"
        Me.btnKentouIchiranPrint.Size = New System.Drawing.Size(115, 29)
        Me.btnKentouIchiranPrint.TabIndex = 3
        Me.btnKentouIchiranPrint.Text = "検討結果一覧印刷"
        Me.btnKentouIchiranPrint.UseVisualStyleBackColor = True
        '
        'btnKentou
        '
        Me.btnKentou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKentou.Location = New System.Drawing.Point(352, 224)
        Me.btnKentou.Name = "btnKentou"
        Me.btnKentou.Size = New System.Drawing.Size(115, 29)
        Me.btnKentou.TabIndex = 2
        Me.btnKentou.Text = "検　　討"
        Me.btnKentou.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.Controls.Add(Me.lblSelect1, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.rdo4, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.lblSelect2, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.lblSelect3, 1, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.rdo3, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.lblSelect4, 1, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.rdo2, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.rdo1, 0, 0)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(21, 37)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 4
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(446, 147)
        Me.TableLayoutPanel7.TabIndex = 0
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
        Me.lblSelect1.Text = "　仮上げ時の鉄塔腕金に加わる垂直荷重（無風時）"
        Me.lblSelect1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdo4
        '
        Me.rdo4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdo4.AutoSize = True
        Me.rdo4.Location = New System.Drawing.Point(12, 110)
        Me.rdo4.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rdo4.Name = "rdo4"
        Me.rdo4.Size = New System.Drawing.Size(23, 35)
        Me.rdo4.TabIndex = 5
        Me.rdo4.TabStop = True
        Me.rdo4.UseVisualStyleBackColor = True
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
        Me.lblSelect2.Size = New System.Drawing.Size(407, 34)
        Me.lblSelect2.TabIndex = 1
        Me.lblSelect2.Text = "　仮上げ時の延線金車台付けロープ張力（無風時）"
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
        Me.lblSelect3.Size = New System.Drawing.Size(407, 34)
        Me.lblSelect3.TabIndex = 1
        Me.lblSelect3.Text = "　仮上げ時の延線金車横振れ角"
        Me.lblSelect3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdo3
        '
        Me.rdo3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdo3.AutoSize = True
        Me.rdo3.Location = New System.Drawing.Point(12, 74)
        Me.rdo3.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.rdo3.Name = "rdo3"
        Me.rdo3.Size = New System.Drawing.Size(23, 34)
        Me.rdo3.TabIndex = 5
        Me.rdo3.TabStop = True
        Me.rdo3.UseVisualStyleBackColor = True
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
        Me.lblSelect4.Size = New System.Drawing.Size(407, 35)
        Me.lblSelect4.TabIndex = 1
        Me.lblSelect4.Text = "　仮上げ時のカテナリー角、金車接触角"
        Me.lblSelect4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdo2
        '
        Me.rdo2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.rdo1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.btnPref.TabIndex = 7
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
        Me.gpb1.Location = New System.Drawing.Point(280, 312)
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
        Me.GroupBox1.Location = New System.Drawing.Point(32, 312)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 48)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "条件再設定"
        '
        'FrmKSNow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 373)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gpb1)
        Me.Controls.Add(Me.msp)
        Me.Controls.Add(Me.gpbKentou)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmKSNow"
        Me.Text = "架線施工設計計算・仮上げ(検討内容の選択)"
        Me.gpbKentou.ResumeLayout(False)
        Me.gbxPrint.ResumeLayout(False)
        Me.gbxPrint.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.gpb1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbKentou As System.Windows.Forms.GroupBox
    Friend WithEvents btnKentouIchiranPrint As System.Windows.Forms.Button
    Friend WithEvents btnKentou As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblSelect1 As System.Windows.Forms.Label
    Friend WithEvents rdo4 As System.Windows.Forms.RadioButton
    Friend WithEvents lblSelect2 As System.Windows.Forms.Label
    Friend WithEvents lblSelect3 As System.Windows.Forms.Label
    Friend WithEvents rdo3 As System.Windows.Forms.RadioButton
    Friend WithEvents lblSelect4 As System.Windows.Forms.Label
    Friend WithEvents rdo2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdo1 As System.Windows.Forms.RadioButton
    Friend WithEvents btnPref As System.Windows.Forms.Button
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
