<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgS01Zu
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblZu = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblZu
        '
        Me.lblZu.BackColor = System.Drawing.Color.White
        Me.lblZu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblZu.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblZu.Location = New System.Drawing.Point(0, 0)
        Me.lblZu.Name = "lblZu"
        Me.lblZu.Padding = New System.Windows.Forms.Padding(8)
        Me.lblZu.Size = New System.Drawing.Size(540, 120)
        Me.lblZu.TabIndex = 0
        Me.lblZu.Text = "[←E]　　　　　　　　　　　　　　　　　　　　　　　　　[D→]" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "c：両側の鉄塔支持点を結んだ線と障害物との高低差 (m)" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "δ：障害物と電線との変動幅（制限離隔距離）(m)" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "a：障害物とドラム場側鉄塔間の距離　b：障害物とエンジン場側鉄塔間の距離" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "（a、b がともに 0 の径間は障害物なし）"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(459, 127)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'DlgS01Zu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(540, 155)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblZu)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgS01Zu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "設計条件1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblZu As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
