<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgS02Zu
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
        Me.picSylerexTekkyoZu = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnClose = New System.Windows.Forms.Button
        Dim Label1 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        CType(Me.picSylerexTekkyoZu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label21
        '
        Label21.BackColor = System.Drawing.Color.White
        Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label21.Location = New System.Drawing.Point(296, 24)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(217, 18)
        Label21.TabIndex = 35
        Label21.Text = "[←E]                  [D→]"
        '
        'Label20
        '
        Label20.BackColor = System.Drawing.Color.White
        Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label20.Location = New System.Drawing.Point(48, 24)
        Label20.Margin = New System.Windows.Forms.Padding(0)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(217, 18)
        Label20.TabIndex = 36
        Label20.Text = "[←E]                  [D→]"
        '
        'Label19
        '
        Label19.Anchor = System.Windows.Forms.AnchorStyles.Top
        Label19.AutoSize = True
        Label19.BackColor = System.Drawing.Color.White
        Label19.ForeColor = System.Drawing.Color.Red
        Label19.Location = New System.Drawing.Point(45, 184)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(467, 12)
        Label19.TabIndex = 34
        Label19.Text = "(a) ： 引きロープ（既設電力線）　　　(b)(c)(d)(e) ： 付けロープ（新設電力線）"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.White
        Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label8.ForeColor = System.Drawing.Color.Black
        Label8.Location = New System.Drawing.Point(296, 96)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(22, 12)
        Label8.TabIndex = 33
        Label8.Text = "(4)"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.White
        Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label7.ForeColor = System.Drawing.Color.Black
        Label7.Location = New System.Drawing.Point(48, 96)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(22, 12)
        Label7.TabIndex = 32
        Label7.Text = "(3)"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.White
        Label5.Location = New System.Drawing.Point(273, 110)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(23, 12)
        Label5.TabIndex = 31
        Label5.Text = "(a)"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.White
        Label4.Location = New System.Drawing.Point(273, 69)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(23, 12)
        Label4.TabIndex = 30
        Label4.Text = "(a)"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.White
        Label3.Location = New System.Drawing.Point(22, 110)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(23, 12)
        Label3.TabIndex = 29
        Label3.Text = "(a)"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.Color.White
        Label15.Location = New System.Drawing.Point(496, 87)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(23, 12)
        Label15.TabIndex = 26
        Label15.Text = "(c)"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.White
        Label12.Location = New System.Drawing.Point(496, 69)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(23, 12)
        Label12.TabIndex = 27
        Label12.Text = "(b)"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.Color.White
        Label18.Location = New System.Drawing.Point(496, 160)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(23, 12)
        Label18.TabIndex = 28
        Label18.Text = "(e)"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.BackColor = System.Drawing.Color.White
        Label17.Location = New System.Drawing.Point(496, 144)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(23, 12)
        Label17.TabIndex = 25
        Label17.Text = "(d)"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.White
        Label16.Location = New System.Drawing.Point(496, 127)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(23, 12)
        Label16.TabIndex = 18
        Label16.Text = "(c)"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.White
        Label11.Location = New System.Drawing.Point(496, 110)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(23, 12)
        Label11.TabIndex = 19
        Label11.Text = "(b)"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.White
        Label14.Location = New System.Drawing.Point(248, 144)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(23, 12)
        Label14.TabIndex = 16
        Label14.Text = "(d)"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.White
        Label13.Location = New System.Drawing.Point(248, 127)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(23, 12)
        Label13.TabIndex = 17
        Label13.Text = "(c)"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.White
        Label10.Location = New System.Drawing.Point(248, 110)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(23, 12)
        Label10.TabIndex = 20
        Label10.Text = "(b)"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.Color.White
        Label9.Location = New System.Drawing.Point(248, 69)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(23, 12)
        Label9.TabIndex = 23
        Label9.Text = "(b)"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.White
        Label2.Location = New System.Drawing.Point(22, 69)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(23, 12)
        Label2.TabIndex = 24
        Label2.Text = "(a)"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.White
        Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label6.ForeColor = System.Drawing.Color.Black
        Label6.Location = New System.Drawing.Point(296, 56)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(22, 12)
        Label6.TabIndex = 21
        Label6.Text = "(2)"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.White
        Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(48, 56)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(22, 12)
        Label1.TabIndex = 22
        Label1.Text = "(1)"
        '
        'picSylerexTekkyoZu
        '
        Me.picSylerexTekkyoZu.BackColor = System.Drawing.SystemColors.Control
        Me.picSylerexTekkyoZu.Image = Global.Sylerex.My.Resources.Resources.Sylerex_TekkyoZu01
        Me.picSylerexTekkyoZu.Location = New System.Drawing.Point(47, 72)
        Me.picSylerexTekkyoZu.Name = "picSylerexTekkyoZu"
        Me.picSylerexTekkyoZu.Size = New System.Drawing.Size(448, 96)
        Me.picSylerexTekkyoZu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSylerexTekkyoZu.TabIndex = 14
        Me.picSylerexTekkyoZu.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Label21)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Label20)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Label19)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Label8)
        Me.Panel1.Controls.Add(Label9)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Label10)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Label13)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Label14)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Controls.Add(Label11)
        Me.Panel1.Controls.Add(Label15)
        Me.Panel1.Controls.Add(Label16)
        Me.Panel1.Controls.Add(Label12)
        Me.Panel1.Controls.Add(Label17)
        Me.Panel1.Controls.Add(Label18)
        Me.Panel1.Controls.Add(Me.picSylerexTekkyoZu)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(540, 224)
        Me.Panel1.TabIndex = 37
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(459, 231)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 38
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'DlgS02Zu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(540, 259)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgS02Zu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "延線方法"
        CType(Me.picSylerexTekkyoZu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picSylerexTekkyoZu As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
