<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgJyuudanJyoukenZu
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
        Dim lblE As System.Windows.Forms.Label
        Dim lblD As System.Windows.Forms.Label
        Dim lblH As System.Windows.Forms.Label
        Dim lblA As System.Windows.Forms.Label
        Dim lblB As System.Windows.Forms.Label
        Dim lblS As System.Windows.Forms.Label
        Dim lblC3 As System.Windows.Forms.Label
        Dim lblSyougaibutsu As System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        lblE = New System.Windows.Forms.Label()
        lblD = New System.Windows.Forms.Label()
        lblH = New System.Windows.Forms.Label()
        lblA = New System.Windows.Forms.Label()
        lblB = New System.Windows.Forms.Label()
        lblS = New System.Windows.Forms.Label()
        lblC3 = New System.Windows.Forms.Label()
        lblSyougaibutsu = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblE
        '
        lblE.AutoSize = True
        lblE.BackColor = System.Drawing.Color.White
        lblE.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblE.Location = New System.Drawing.Point(372, 40)
        lblE.Name = "lblE"
        lblE.Size = New System.Drawing.Size(48, 16)
        lblE.TabIndex = 12
        lblE.Text = "E場→"
        '
        'lblD
        '
        lblD.AutoSize = True
        lblD.BackColor = System.Drawing.Color.White
        lblD.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblD.Location = New System.Drawing.Point(48, 62)
        lblD.Name = "lblD"
        lblD.Size = New System.Drawing.Size(48, 16)
        lblD.TabIndex = 13
        lblD.Text = "←D場"
        '
        'lblH
        '
        lblH.AutoSize = True
        lblH.BackColor = System.Drawing.Color.White
        lblH.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblH.Location = New System.Drawing.Point(225, 90)
        lblH.Name = "lblH"
        lblH.Size = New System.Drawing.Size(16, 16)
        lblH.TabIndex = 14
        lblH.Text = "H"
        '
        'lblA
        '
        lblA.AutoSize = True
        lblA.BackColor = System.Drawing.Color.White
        lblA.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblA.Location = New System.Drawing.Point(136, 279)
        lblA.Name = "lblA"
        lblA.Size = New System.Drawing.Size(16, 16)
        lblA.TabIndex = 15
        lblA.Text = "a"
        '
        'lblB
        '
        lblB.AutoSize = True
        lblB.BackColor = System.Drawing.Color.White
        lblB.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblB.Location = New System.Drawing.Point(295, 279)
        lblB.Name = "lblB"
        lblB.Size = New System.Drawing.Size(16, 16)
        lblB.TabIndex = 16
        lblB.Text = "b"
        '
        'lblS
        '
        lblS.AutoSize = True
        lblS.BackColor = System.Drawing.Color.White
        lblS.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblS.Location = New System.Drawing.Point(215, 312)
        lblS.Name = "lblS"
        lblS.Size = New System.Drawing.Size(16, 16)
        lblS.TabIndex = 17
        lblS.Text = "S"
        '
        'lblC3
        '
        lblC3.AutoSize = True
        lblC3.BackColor = System.Drawing.Color.White
        lblC3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblC3.Location = New System.Drawing.Point(412, 96)
        lblC3.Name = "lblC3"
        lblC3.Size = New System.Drawing.Size(24, 16)
        lblC3.TabIndex = 18
        lblC3.Text = "C3"
        '
        'lblSyougaibutsu
        '
        lblSyougaibutsu.AutoSize = True
        lblSyougaibutsu.BackColor = System.Drawing.Color.White
        lblSyougaibutsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSyougaibutsu.Location = New System.Drawing.Point(168, 40)
        lblSyougaibutsu.Name = "lblSyougaibutsu"
        lblSyougaibutsu.Size = New System.Drawing.Size(104, 16)
        lblSyougaibutsu.TabIndex = 19
        lblSyougaibutsu.Text = "▲ ： 障害物"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(380, 390)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = My.Resources.Resources.jyuudan
        Me.PictureBox1.Location = New System.Drawing.Point(24, 62)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(416, 264)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(463, 384)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Location = New System.Drawing.Point(24, 341)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox1.Size = New System.Drawing.Size(425, 40)
        Me.RichTextBox1.TabIndex = 29
        Me.RichTextBox1.Text = "H：支持点高低差（下相アーム）　　　S：径間長" & Global.Microsoft.VisualBasic.ChrW(10) & "a：障害物とドラム場側鉄塔間の距離　b：障害物とエンジン場側鉄塔間の距離"
        '
        'DlgJyuudanJyoukenZu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 417)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(lblSyougaibutsu)
        Me.Controls.Add(lblC3)
        Me.Controls.Add(lblS)
        Me.Controls.Add(lblB)
        Me.Controls.Add(lblA)
        Me.Controls.Add(lblH)
        Me.Controls.Add(lblD)
        Me.Controls.Add(lblE)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgJyuudanJyoukenZu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "縦断条件図"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
