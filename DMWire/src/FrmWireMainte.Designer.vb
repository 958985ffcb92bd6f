<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWireMainte
    Inherits Gslsn08.Win.Forms.Form_Cust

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dgvWireData = New DMPowerLine.DataGridView_Cust
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnRowAdd = New System.Windows.Forms.Button
        Me.btnRowDelete = New System.Windows.Forms.Button
        Me.btnDgvReset = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.dgvWireData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvWireData
        '
        Me.dgvWireData.AllowUserToAddRows = False
        Me.dgvWireData.AllowUserToResizeRows = False
        Me.dgvWireData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvWireData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvWireData.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(255, 224, 187)
        Me.dgvWireData.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvWireData.EnterFocus = DMPowerLine.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvWireData.Location = New System.Drawing.Point(8, 10)
        Me.dgvWireData.MultiSelect = False
        Me.dgvWireData.Name = "dgvWireData"
        Me.dgvWireData.RowHeadersWidth = 50
        Me.dgvWireData.RowTemplate.Height = 21
        Me.dgvWireData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvWireData.ShowRowNumber = True
        Me.dgvWireData.Size = New System.Drawing.Size(864, 428)
        Me.dgvWireData.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnRowAdd)
        Me.GroupBox1.Controls.Add(Me.btnRowDelete)
        Me.GroupBox1.Controls.Add(Me.btnDgvReset)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 440)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(264, 48)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'btnRowAdd
        '
        Me.btnRowAdd.Location = New System.Drawing.Point(14, 17)
        Me.btnRowAdd.Name = "btnRowAdd"
        Me.btnRowAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnRowAdd.TabIndex = 0
        Me.btnRowAdd.Text = "行追加"
        '
        'btnRowDelete
        '
        Me.btnRowDelete.Location = New System.Drawing.Point(94, 17)
        Me.btnRowDelete.Name = "btnRowDelete"
        Me.btnRowDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnRowDelete.TabIndex = 1
        Me.btnRowDelete.Text = "行削除"
        '
        'btnDgvReset
        '
        Me.btnDgvReset.Location = New System.Drawing.Point(174, 17)
        Me.btnDgvReset.Name = "btnDgvReset"
        Me.btnDgvReset.Size = New System.Drawing.Size(75, 23)
        Me.btnDgvReset.TabIndex = 2
        Me.btnDgvReset.Text = "編集取消"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnSave)
        Me.GroupBox2.Controls.Add(Me.btnClose)
        Me.GroupBox2.Location = New System.Drawing.Point(696, 440)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(176, 48)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(11, 17)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "保　　存"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(91, 17)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        '
        'FrmWireMainte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(880, 494)
        Me.Controls.Add(Me.dgvWireData)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormMaximumSize = New System.Drawing.Size(-1, 1000)
        Me.FormMaxWidth = True
        Me.FormMinimumSize = New System.Drawing.Size(-1, 175)
        Me.FormMinWidth = True
        Me.Name = "FrmWireMainte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ワイヤ・ロープデータメンテナンス"
        CType(Me.dgvWireData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvWireData As DMPowerLine.DataGridView_Cust
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnRowAdd As System.Windows.Forms.Button
    Friend WithEvents btnRowDelete As System.Windows.Forms.Button
    Friend WithEvents btnDgvReset As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
