Imports Gslsn08.Win.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTop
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picTitle = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnKariage = New System.Windows.Forms.Button()
        Me.btnSylerexMainte = New System.Windows.Forms.Button()
        Me.btnSylerex = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.msp = New System.Windows.Forms.MenuStrip()
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspSylerex = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspKariage = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tspExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmTool = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspSylerexMainte = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspPowerLineMainte = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspWireMainte = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmVerInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbxLineName = New ListBox_Cust()
        CType(Me.picTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.msp.SuspendLayout()
        Me.SuspendLayout()
        '
        'picTitle
        '
        Me.picTitle.BackColor = System.Drawing.SystemColors.ControlDark
        Me.picTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picTitle.Image = My.Resources.Ver_GIF
        Me.picTitle.Location = New System.Drawing.Point(8, 30)
        Me.picTitle.Name = "picTitle"
        Me.picTitle.Size = New System.Drawing.Size(416, 88)
        Me.picTitle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTitle.TabIndex = 4
        Me.picTitle.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 126)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(416, 202)
        Me.TableLayoutPanel1.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.btnKariage)
        Me.Panel1.Controls.Add(Me.btnSylerexMainte)
        Me.Panel1.Controls.Add(Me.btnSylerex)
        Me.Panel1.Controls.Add(Me.lbxLineName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(410, 196)
        Me.Panel1.TabIndex = 0
        '
        'btnKariage
        '
        Me.btnKariage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKariage.Location = New System.Drawing.Point(328, 169)
        Me.btnKariage.Name = "btnKariage"
        Me.btnKariage.Size = New System.Drawing.Size(75, 23)
        Me.btnKariage.TabIndex = 7
        Me.btnKariage.Text = "仮 上 げ"
        Me.btnKariage.UseVisualStyleBackColor = True
        '
        'btnSylerexMainte
        '
        Me.btnSylerexMainte.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSylerexMainte.Location = New System.Drawing.Point(8, 169)
        Me.btnSylerexMainte.Name = "btnSylerexMainte"
        Me.btnSylerexMainte.Size = New System.Drawing.Size(184, 23)
        Me.btnSylerexMainte.TabIndex = 7
        Me.btnSylerexMainte.Text = "延線施工データメンテナンス"
        Me.btnSylerexMainte.UseVisualStyleBackColor = True
        '
        'btnSylerex
        '
        Me.btnSylerex.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSylerex.Location = New System.Drawing.Point(248, 169)
        Me.btnSylerex.Name = "btnSylerex"
        Me.btnSylerex.Size = New System.Drawing.Size(75, 23)
        Me.btnSylerex.TabIndex = 7
        Me.btnSylerex.Text = "延　　線"
        Me.btnSylerex.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Location = New System.Drawing.Point(344, 331)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 7
        Me.btnExit.Text = "終　　了"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'msp
        '
        Me.msp.AutoSize = False
        Me.msp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.msp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.msp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFile, Me.tsmTool, Me.tsmHelp})
        Me.msp.Location = New System.Drawing.Point(0, 0)
        Me.msp.Name = "msp"
        Me.msp.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.msp.Size = New System.Drawing.Size(433, 20)
        Me.msp.TabIndex = 8
        Me.msp.Text = "MenuStrip1"
        '
        'tsmFile
        '
        Me.tsmFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspSylerex, Me.tspKariage, Me.toolStripSeparator2, Me.tspExit})
        Me.tsmFile.Name = "tsmFile"
        Me.tsmFile.Size = New System.Drawing.Size(66, 16)
        Me.tsmFile.Text = "ファイル(&F)"
        '
        'tspSylerex
        '
        Me.tspSylerex.Name = "tspSylerex"
        Me.tspSylerex.Size = New System.Drawing.Size(109, 22)
        Me.tspSylerex.Text = "延線"
        '
        'tspKariage
        '
        Me.tspKariage.Name = "tspKariage"
        Me.tspKariage.Size = New System.Drawing.Size(109, 22)
        Me.tspKariage.Text = "仮上げ"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(106, 6)
        '
        'tspExit
        '
        Me.tspExit.Name = "tspExit"
        Me.tspExit.Size = New System.Drawing.Size(109, 22)
        Me.tspExit.Text = "終了(&X)"
        '
        'tsmTool
        '
        Me.tsmTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspSylerexMainte, Me.tspPowerLineMainte, Me.tspWireMainte})
        Me.tsmTool.Name = "tsmTool"
        Me.tsmTool.Size = New System.Drawing.Size(61, 16)
        Me.tsmTool.Text = "ツール(&T)"
        '
        'tspSylerexMainte
        '
        Me.tspSylerexMainte.Name = "tspSylerexMainte"
        Me.tspSylerexMainte.Size = New System.Drawing.Size(214, 22)
        Me.tspSylerexMainte.Text = "延線施工データメンテナンス"
        '
        'tspPowerLineMainte
        '
        Me.tspPowerLineMainte.Name = "tspPowerLineMainte"
        Me.tspPowerLineMainte.Size = New System.Drawing.Size(214, 22)
        Me.tspPowerLineMainte.Text = "電力線データメンテナンス"
        '
        'tspWireMainte
        '
        Me.tspWireMainte.Name = "tspWireMainte"
        Me.tspWireMainte.Size = New System.Drawing.Size(214, 22)
        Me.tspWireMainte.Text = "ワイヤ・ロープデータメンテナンス"
        '
        'tsmHelp
        '
        Me.tsmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmVerInfo})
        Me.tsmHelp.Name = "tsmHelp"
        Me.tsmHelp.Size = New System.Drawing.Size(62, 16)
        Me.tsmHelp.Text = "ヘルプ(&H)"
        '
        'tsmVerInfo
        '
        Me.tsmVerInfo.Name = "tsmVerInfo"
        Me.tsmVerInfo.Size = New System.Drawing.Size(161, 22)
        Me.tsmVerInfo.Text = "バージョン情報(&A)..."
        '
        'lbxLineName
        '
        Me.lbxLineName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.lbxLineName.FormattingEnabled = True
        Me.lbxLineName.ItemHeight = 12
        Me.lbxLineName.Location = New System.Drawing.Point(8, 5)
        Me.lbxLineName.Name = "lbxLineName"
        Me.lbxLineName.Size = New System.Drawing.Size(395, 160)
        Me.lbxLineName.TabIndex = 5
        '
        'FrmTop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(433, 356)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.picTitle)
        Me.Controls.Add(Me.msp)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormMaximumSize = New System.Drawing.Size(-1, 1000)
        Me.FormMaxWidth = True
        Me.FormMinimumSize = New System.Drawing.Size(-1, 360)
        Me.FormMinWidth = True
        Me.MainMenuStrip = Me.msp
        Me.Name = "FrmTop"
        Me.Text = "架線施工設計計算"
        CType(Me.picTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picTitle As System.Windows.Forms.PictureBox
    Friend WithEvents lbxLineName As ListBox_Cust
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnKariage As System.Windows.Forms.Button
    Friend WithEvents btnSylerex As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents msp As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tspExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmVerInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tspSylerex As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tspKariage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tspPowerLineMainte As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tspWireMainte As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tspSylerexMainte As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnSylerexMainte As System.Windows.Forms.Button

End Class
