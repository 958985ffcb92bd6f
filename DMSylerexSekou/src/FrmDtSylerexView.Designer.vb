<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDtSylerexView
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
        Me.dgvSylerexView = New DMSylerexSekou.DataGridView_Cust
        Me.dgvSylerexEditView = New DMSylerexSekou.DataGridView_Cust
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        CType(Me.dgvSylerexView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSylerexEditView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvSylerexView
        '
        Me.dgvSylerexView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvSylerexView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSylerexView.Location = New System.Drawing.Point(0, 0)
        Me.dgvSylerexView.Name = "dgvSylerexView"
        Me.dgvSylerexView.RowTemplate.Height = 21
        Me.dgvSylerexView.Size = New System.Drawing.Size(992, 144)
        Me.dgvSylerexView.TabIndex = 0
        '
        'dgvSylerexEditView
        '
        Me.dgvSylerexEditView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvSylerexEditView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSylerexEditView.Location = New System.Drawing.Point(0, 144)
        Me.dgvSylerexEditView.Name = "dgvSylerexEditView"
        Me.dgvSylerexEditView.RowTemplate.Height = 21
        Me.dgvSylerexEditView.Size = New System.Drawing.Size(992, 144)
        Me.dgvSylerexEditView.TabIndex = 1
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(816, 288)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Minimum = 50
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(176, 32)
        Me.TrackBar1.TabIndex = 2
        Me.TrackBar1.Value = 100
        '
        'FrmDtSylerexView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 320)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.dgvSylerexEditView)
        Me.Controls.Add(Me.dgvSylerexView)
        Me.Name = "FrmDtSylerexView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "◆_dtEnsenの確認用◆　　使用しないときはFrmSylerexMainの「_dtSylerex」を「Private」に直す" & _
            "のを忘れないこと"
        CType(Me.dgvSylerexView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSylerexEditView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvSylerexView As DMSylerexSekou.DataGridView_Cust
    Friend WithEvents dgvSylerexEditView As DMSylerexSekou.DataGridView_Cust
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
End Class
