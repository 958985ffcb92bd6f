<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmK_ETUSK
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
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Me.lblVw1 = New System.Windows.Forms.Label()
    Me.lblVw2 = New System.Windows.Forms.Label()
    Me.lblVt1 = New System.Windows.Forms.Label()
    Me.lblVt2 = New System.Windows.Forms.Label()
    Me.lblV2 = New System.Windows.Forms.Label()
    Me.lblV1 = New System.Windows.Forms.Label()
    Me.lblColumnV1 = New System.Windows.Forms.Label()
    Me.lblColumnV2 = New System.Windows.Forms.Label()
    Me.lblHTsuukaji = New System.Windows.Forms.Label()
    Me.lblKinsyaWeightValue = New System.Windows.Forms.Label()
    Me.lblSagyouinWeightValue = New System.Windows.Forms.Label()
    Me.GroupBox2 = New System.Windows.Forms.GroupBox()
    Me.btnPre = New System.Windows.Forms.Button()
    Me.btnPrint = New System.Windows.Forms.Button()
    Me.gbxSylerexUdeganeKajyuu = New System.Windows.Forms.GroupBox()
    Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
    Me.lblVt2Max = New System.Windows.Forms.Label()
    Me.lblVw1Max = New System.Windows.Forms.Label()
    Me.lblVt1Max = New System.Windows.Forms.Label()
    Me.lblVw2Max = New System.Windows.Forms.Label()
    Me.lblV1Max = New System.Windows.Forms.Label()
    Me.lblV2Max = New System.Windows.Forms.Label()
    Me.tlpColumn = New System.Windows.Forms.TableLayoutPanel()
    Me.dgvTettouUdegane = New DMSylerexSekou.DataGridView_Cust()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.lblMaxSK2Tettou = New System.Windows.Forms.Label()
    Me.lblMaxSK1Tettou = New System.Windows.Forms.Label()
    Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.gbxPrint = New System.Windows.Forms.GroupBox()
    Me.rdoCgs = New System.Windows.Forms.RadioButton()
    Me.rdoSi = New System.Windows.Forms.RadioButton()
    Dim Label15 As System.Windows.Forms.Label
    Dim Label14 As System.Windows.Forms.Label
    Dim Label16 As System.Windows.Forms.Label
    Dim Label13 As System.Windows.Forms.Label
    Dim Label19 As System.Windows.Forms.Label
    Dim Label18 As System.Windows.Forms.Label
    Dim Label17 As System.Windows.Forms.Label
    Dim Label27 As System.Windows.Forms.Label
    Dim Label11 As System.Windows.Forms.Label
    Dim Label10 As System.Windows.Forms.Label
    Dim Label1 As System.Windows.Forms.Label
    Dim Label21 As System.Windows.Forms.Label
    Dim Label24 As System.Windows.Forms.Label
    Dim Label3 As System.Windows.Forms.Label
    Label15 = New System.Windows.Forms.Label()
    Label14 = New System.Windows.Forms.Label()
    Label16 = New System.Windows.Forms.Label()
    Label13 = New System.Windows.Forms.Label()
    Label19 = New System.Windows.Forms.Label()
    Label18 = New System.Windows.Forms.Label()
    Label17 = New System.Windows.Forms.Label()
    Label27 = New System.Windows.Forms.Label()
    Label11 = New System.Windows.Forms.Label()
    Label10 = New System.Windows.Forms.Label()
    Label1 = New System.Windows.Forms.Label()
    Label21 = New System.Windows.Forms.Label()
    Label24 = New System.Windows.Forms.Label()
    Label3 = New System.Windows.Forms.Label()
    Me.GroupBox2.SuspendLayout()
    Me.gbxSylerexUdeganeKajyuu.SuspendLayout()
    Me.TableLayoutPanel1.SuspendLayout()
    Me.tlpColumn.SuspendLayout()
    CType(Me.dgvTettouUdegane, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox1.SuspendLayout()
    Me.gbxPrint.SuspendLayout()
    Me.SuspendLayout()
    '
    'Label15
    '
    Label15.AutoSize = True
    Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
    Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Label15.Dock = System.Windows.Forms.DockStyle.Fill
    Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Label15.Location = New System.Drawing.Point(39, 1)
    Label15.Margin = New System.Windows.Forms.Padding(0)
    Label15.Name = "lblColumnNo"
    Label15.Size = New System.Drawing.Size(69, 44)
    Label15.TabIndex = 12
    Label15.Text = "鉄塔番号"
    Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label14
    '
    Label14.AutoSize = True
    Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
    Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Label14.Dock = System.Windows.Forms.DockStyle.Fill
    Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Label14.Location = New System.Drawing.Point(501, 1)
    Label14.Margin = New System.Windows.Forms.Padding(0)
    Label14.Name = "lblColumnVt2"
    Label14.Size = New System.Drawing.Size(97, 44)
    Label14.TabIndex = 12
    Label14.Text = "延線張力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "垂直分力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Vt2）"
    Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label16
    '
    Label16.AutoSize = True
    Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
    Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Label16.Dock = System.Windows.Forms.DockStyle.Fill
    Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Label16.Location = New System.Drawing.Point(109, 1)
    Label16.Margin = New System.Windows.Forms.Padding(0)
    Label16.Name = "lblColumnVw1"
    Label16.Size = New System.Drawing.Size(97, 44)
    Label16.TabIndex = 12
    Label16.Text = "電線、ロープ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "重量" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（VW1）"
    Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label13
    '
    Label13.AutoSize = True
    Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
    Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Label13.Dock = System.Windows.Forms.DockStyle.Fill
    Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Label13.Location = New System.Drawing.Point(207, 1)
    Label13.Margin = New System.Windows.Forms.Padding(0)
    Label13.Name = "lblColumnVt1"
    Label13.Size = New System.Drawing.Size(97, 44)
    Label13.TabIndex = 12
    Label13.Text = "延線張力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "垂直分力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Vt1）"
    Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label19
    '
    Label19.AutoSize = True
    Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
    Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Label19.Dock = System.Windows.Forms.DockStyle.Fill
    Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Label19.Location = New System.Drawing.Point(403, 1)
    Label19.Margin = New System.Windows.Forms.Padding(0)
    Label19.Name = "lblColumnVw2"
    Label19.Size = New System.Drawing.Size(97, 44)
    Label19.TabIndex = 12
    Label19.Text = "電線、ロープ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "重量" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（VW2）"
    Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label18
    '
    Label18.AutoSize = True
    Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Label18.Location = New System.Drawing.Point(13, 32)
    Label18.Name = "lblASK"
    Label18.Size = New System.Drawing.Size(206, 13)
    Label18.TabIndex = 2
    Label18.Text = "<<　　全 垂 直 荷 重　　>>"
    '
    'Label17
    '
    Label17.AutoSize = True
    Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Label17.Location = New System.Drawing.Point(12, 104)
    Label17.Name = "lblDRWeight"
    Label17.Size = New System.Drawing.Size(208, 13)
    Label17.TabIndex = 2
    Label17.Text = "<< 電 線 ロ ー プ 重 量 >>"
    '
    'Label27
    '
    Label27.AutoSize = True
    Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Label27.Location = New System.Drawing.Point(9, 176)
    Label27.Name = "lblETSB"
    Label27.Size = New System.Drawing.Size(215, 13)
    Label27.TabIndex = 2
    Label27.Text = "<<延 線 張 力 垂 直 分 力>>"
    '
    'Label11
    '
    Label11.AutoSize = True
    Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Label11.ForeColor = System.Drawing.Color.Blue
    Label11.Location = New System.Drawing.Point(10, 256)
    Label11.Name = "lblSTsuukaji"
    Label11.Size = New System.Drawing.Size(206, 13)
    Label11.TabIndex = 2
    Label11.Text = "V1、VW1、Vt1：接続点通過時"
    '
    'Label10
    '
    Label10.AutoSize = True
    Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Label10.Location = New System.Drawing.Point(24, 280)
    Label10.Name = "lblMaxSK1"
    Label10.Size = New System.Drawing.Size(172, 13)
    Label10.TabIndex = 2
    Label10.Text = "・最大垂直荷重発生鉄塔"
    '
    'Label1
    '
    Label1.AutoSize = True
    Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Label1.Location = New System.Drawing.Point(24, 368)
    Label1.Name = "lblMaxSK2"
    Label1.Size = New System.Drawing.Size(172, 13)
    Label1.TabIndex = 2
    Label1.Text = "・最大垂直荷重発生鉄塔"
    '
    'Label21
    '
    Label21.AutoSize = True
    Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Label21.Location = New System.Drawing.Point(16, 440)
    Label21.Name = "lblKinsyaWeight"
    Label21.Size = New System.Drawing.Size(97, 13)
    Label21.TabIndex = 2
    Label21.Text = "金車重量　："
    '
    'Label24
    '
    Label24.AutoSize = True
    Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Label24.Location = New System.Drawing.Point(16, 472)
    Label24.Name = "lblSagyouinWeight"
    Label24.Size = New System.Drawing.Size(97, 13)
    Label24.TabIndex = 2
    Label24.Text = "作業員重量："
    '
    'Label3
    '
    Label3.AutoSize = True
    Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
    Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.TableLayoutPanel1.SetColumnSpan(Label3, 2)
    Label3.Dock = System.Windows.Forms.DockStyle.Fill
    Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Label3.Location = New System.Drawing.Point(1, 1)
    Label3.Margin = New System.Windows.Forms.Padding(0)
    Label3.Name = "Label1"
    Label3.Size = New System.Drawing.Size(107, 23)
    Label3.TabIndex = 12
    Label3.Text = "最大値"
    Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblVw1
    '
    Me.lblVw1.AutoSize = True
    Me.lblVw1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblVw1.Location = New System.Drawing.Point(72, 128)
    Me.lblVw1.Name = "lblVw1"
    Me.lblVw1.Size = New System.Drawing.Size(87, 13)
    Me.lblVw1.TabIndex = 2
    Me.lblVw1.Text = "VW1 [ kg ]"
    '
    'lblVw2
    '
    Me.lblVw2.AutoSize = True
    Me.lblVw2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblVw2.Location = New System.Drawing.Point(72, 144)
    Me.lblVw2.Name = "lblVw2"
    Me.lblVw2.Size = New System.Drawing.Size(87, 13)
    Me.lblVw2.TabIndex = 2
    Me.lblVw2.Text = "VW2 [ kg ]"
    '
    'lblVt1
    '
    Me.lblVt1.AutoSize = True
    Me.lblVt1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblVt1.Location = New System.Drawing.Point(72, 200)
    Me.lblVt1.Name = "lblVt1"
    Me.lblVt1.Size = New System.Drawing.Size(95, 13)
    Me.lblVt1.TabIndex = 2
    Me.lblVt1.Text = "Vt1 [ kgf ]"
    '
    'lblVt2
    '
    Me.lblVt2.AutoSize = True
    Me.lblVt2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblVt2.Location = New System.Drawing.Point(72, 216)
    Me.lblVt2.Name = "lblVt2"
    Me.lblVt2.Size = New System.Drawing.Size(95, 13)
    Me.lblVt2.TabIndex = 2
    Me.lblVt2.Text = "Vt2 [ kgf ]"
    '
    'lblV2
    '
    Me.lblV2.AutoSize = True
    Me.lblV2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblV2.Location = New System.Drawing.Point(72, 72)
    Me.lblV2.Name = "lblV2"
    Me.lblV2.Size = New System.Drawing.Size(87, 13)
    Me.lblV2.TabIndex = 2
    Me.lblV2.Text = "V2 [ kgf ]"
    '
    'lblV1
    '
    Me.lblV1.AutoSize = True
    Me.lblV1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblV1.Location = New System.Drawing.Point(72, 56)
    Me.lblV1.Name = "lblV1"
    Me.lblV1.Size = New System.Drawing.Size(87, 13)
    Me.lblV1.TabIndex = 2
    Me.lblV1.Text = "V1 [ kgf ]"
    '
    'lblColumnV1
    '
    Me.lblColumnV1.AutoSize = True
    Me.lblColumnV1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
    Me.lblColumnV1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblColumnV1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.lblColumnV1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblColumnV1.Location = New System.Drawing.Point(305, 1)
    Me.lblColumnV1.Margin = New System.Windows.Forms.Padding(0)
    Me.lblColumnV1.Name = "lblColumnV1"
    Me.lblColumnV1.Size = New System.Drawing.Size(97, 44)
    Me.lblColumnV1.TabIndex = 12
    Me.lblColumnV1.Text = "全垂直荷重" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ kgf ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（V1）"
    Me.lblColumnV1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblColumnV2
    '
    Me.lblColumnV2.AutoSize = True
    Me.lblColumnV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
    Me.lblColumnV2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblColumnV2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.lblColumnV2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblColumnV2.Location = New System.Drawing.Point(599, 1)
    Me.lblColumnV2.Margin = New System.Windows.Forms.Padding(0)
    Me.lblColumnV2.Name = "lblColumnV2"
    Me.lblColumnV2.Size = New System.Drawing.Size(120, 44)
    Me.lblColumnV2.TabIndex = 12
    Me.lblColumnV2.Text = "全垂直荷重" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ kgf ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(V2)"
    Me.lblColumnV2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblHTsuukaji
    '
    Me.lblHTsuukaji.AutoSize = True
    Me.lblHTsuukaji.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblHTsuukaji.ForeColor = System.Drawing.Color.Green
    Me.lblHTsuukaji.Location = New System.Drawing.Point(12, 344)
    Me.lblHTsuukaji.Name = "lblHTsuukaji"
    Me.lblHTsuukaji.Size = New System.Drawing.Size(185, 13)
    Me.lblHTsuukaji.TabIndex = 2
    Me.lblHTsuukaji.Text = "V2、VW2、Vt2：@@@通過時"
    '
    'lblKinsyaWeightValue
    '
    Me.lblKinsyaWeightValue.AutoSize = True
    Me.lblKinsyaWeightValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKinsyaWeightValue.Location = New System.Drawing.Point(112, 440)
    Me.lblKinsyaWeightValue.Name = "lblKinsyaWeightValue"
    Me.lblKinsyaWeightValue.Size = New System.Drawing.Size(95, 13)
    Me.lblKinsyaWeightValue.TabIndex = 2
    Me.lblKinsyaWeightValue.Text = "@@@@@@ [kg]"
    '
    'lblSagyouinWeightValue
    '
    Me.lblSagyouinWeightValue.AutoSize = True
    Me.lblSagyouinWeightValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblSagyouinWeightValue.Location = New System.Drawing.Point(112, 472)
    Me.lblSagyouinWeightValue.Name = "lblSagyouinWeightValue"
    Me.lblSagyouinWeightValue.Size = New System.Drawing.Size(95, 13)
    Me.lblSagyouinWeightValue.TabIndex = 2
    Me.lblSagyouinWeightValue.Text = "@@@@@@ [kg]"
    '
    'GroupBox2
    '
    Me.GroupBox2.Controls.Add(Me.btnPre)
    Me.GroupBox2.Location = New System.Drawing.Point(752, 591)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(232, 48)
    Me.GroupBox2.TabIndex = 3
    Me.GroupBox2.TabStop = False
    '
    'btnPre
    '
    Me.btnPre.Location = New System.Drawing.Point(144, 16)
    Me.btnPre.Name = "btnPre"
    Me.btnPre.Size = New System.Drawing.Size(75, 23)
    Me.btnPre.TabIndex = 0
    Me.btnPre.Text = "各種検討へ"
    Me.btnPre.UseVisualStyleBackColor = True
    '
    'btnPrint
    '
    Me.btnPrint.Location = New System.Drawing.Point(144, 39)
    Me.btnPrint.Name = "btnPrint"
    Me.btnPrint.Size = New System.Drawing.Size(75, 23)
    Me.btnPrint.TabIndex = 2
    Me.btnPrint.Text = "印　刷"
    Me.btnPrint.UseVisualStyleBackColor = True
    '
    'gbxSylerexUdeganeKajyuu
    '
    Me.gbxSylerexUdeganeKajyuu.Controls.Add(Me.TableLayoutPanel1)
    Me.gbxSylerexUdeganeKajyuu.Controls.Add(Me.tlpColumn)
    Me.gbxSylerexUdeganeKajyuu.Controls.Add(Me.dgvTettouUdegane)
    Me.gbxSylerexUdeganeKajyuu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.gbxSylerexUdeganeKajyuu.Location = New System.Drawing.Point(8, 7)
    Me.gbxSylerexUdeganeKajyuu.Name = "gbxSylerexUdeganeKajyuu"
    Me.gbxSylerexUdeganeKajyuu.Size = New System.Drawing.Size(736, 632)
    Me.gbxSylerexUdeganeKajyuu.TabIndex = 0
    Me.gbxSylerexUdeganeKajyuu.TabStop = False
    Me.gbxSylerexUdeganeKajyuu.Text = "延線時の腕金垂直荷重の検討"
    '
    'TableLayoutPanel1
    '
    Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.Top
    Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
    Me.TableLayoutPanel1.ColumnCount = 8
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
    Me.TableLayoutPanel1.Controls.Add(Label3, 0, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.lblVt2Max, 6, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.lblVw1Max, 2, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.lblVt1Max, 3, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.lblVw2Max, 5, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.lblV1Max, 4, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.lblV2Max, 7, 0)
    Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 596)
    Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
    Me.TableLayoutPanel1.RowCount = 1
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel1.Size = New System.Drawing.Size(720, 25)
    Me.TableLayoutPanel1.TabIndex = 11
    '
    'lblVt2Max
    '
    Me.lblVt2Max.AutoSize = True
    Me.lblVt2Max.BackColor = System.Drawing.Color.White
    Me.lblVt2Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblVt2Max.Dock = System.Windows.Forms.DockStyle.Fill
    Me.lblVt2Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblVt2Max.Location = New System.Drawing.Point(501, 1)
    Me.lblVt2Max.Margin = New System.Windows.Forms.Padding(0)
    Me.lblVt2Max.Name = "lblVt2Max"
    Me.lblVt2Max.Size = New System.Drawing.Size(97, 23)
    Me.lblVt2Max.TabIndex = 12
    Me.lblVt2Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblVw1Max
    '
    Me.lblVw1Max.AutoSize = True
    Me.lblVw1Max.BackColor = System.Drawing.Color.White
    Me.lblVw1Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblVw1Max.Dock = System.Windows.Forms.DockStyle.Fill
    Me.lblVw1Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblVw1Max.Location = New System.Drawing.Point(109, 1)
    Me.lblVw1Max.Margin = New System.Windows.Forms.Padding(0)
    Me.lblVw1Max.Name = "lblVw1Max"
    Me.lblVw1Max.Size = New System.Drawing.Size(97, 23)
    Me.lblVw1Max.TabIndex = 12
    Me.lblVw1Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblVt1Max
    '
    Me.lblVt1Max.AutoSize = True
    Me.lblVt1Max.BackColor = System.Drawing.Color.White
    Me.lblVt1Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblVt1Max.Dock = System.Windows.Forms.DockStyle.Fill
    Me.lblVt1Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblVt1Max.Location = New System.Drawing.Point(207, 1)
    Me.lblVt1Max.Margin = New System.Windows.Forms.Padding(0)
    Me.lblVt1Max.Name = "lblVt1Max"
    Me.lblVt1Max.Size = New System.Drawing.Size(97, 23)
    Me.lblVt1Max.TabIndex = 12
    Me.lblVt1Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblVw2Max
    '
    Me.lblVw2Max.AutoSize = True
    Me.lblVw2Max.BackColor = System.Drawing.Color.White
    Me.lblVw2Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblVw2Max.Dock = System.Windows.Forms.DockStyle.Fill
    Me.lblVw2Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblVw2Max.Location = New System.Drawing.Point(403, 1)
    Me.lblVw2Max.Margin = New System.Windows.Forms.Padding(0)
    Me.lblVw2Max.Name = "lblVw2Max"
    Me.lblVw2Max.Size = New System.Drawing.Size(97, 23)
    Me.lblVw2Max.TabIndex = 12
    Me.lblVw2Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblV1Max
    '
    Me.lblV1Max.AutoSize = True
    Me.lblV1Max.BackColor = System.Drawing.Color.White
    Me.lblV1Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblV1Max.Dock = System.Windows.Forms.DockStyle.Fill
    Me.lblV1Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblV1Max.Location = New System.Drawing.Point(305, 1)
    Me.lblV1Max.Margin = New System.Windows.Forms.Padding(0)
    Me.lblV1Max.Name = "lblV1Max"
    Me.lblV1Max.Size = New System.Drawing.Size(97, 23)
    Me.lblV1Max.TabIndex = 12
    Me.lblV1Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblV2Max
    '
    Me.lblV2Max.AutoSize = True
    Me.lblV2Max.BackColor = System.Drawing.Color.White
    Me.lblV2Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblV2Max.Dock = System.Windows.Forms.DockStyle.Fill
    Me.lblV2Max.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblV2Max.Location = New System.Drawing.Point(599, 1)
    Me.lblV2Max.Margin = New System.Windows.Forms.Padding(0)
    Me.lblV2Max.Name = "lblV2Max"
    Me.lblV2Max.Size = New System.Drawing.Size(120, 23)
    Me.lblV2Max.TabIndex = 12
    Me.lblV2Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'tlpColumn
    '
    Me.tlpColumn.Anchor = System.Windows.Forms.AnchorStyles.Top
    Me.tlpColumn.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
    Me.tlpColumn.ColumnCount = 8
    Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
    Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
    Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
    Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
    Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
    Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
    Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
    Me.tlpColumn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
    Me.tlpColumn.Controls.Add(Label15, 1, 0)
    Me.tlpColumn.Controls.Add(Label14, 6, 0)
    Me.tlpColumn.Controls.Add(Label16, 2, 0)
    Me.tlpColumn.Controls.Add(Label13, 3, 0)
    Me.tlpColumn.Controls.Add(Label19, 5, 0)
    Me.tlpColumn.Controls.Add(Me.lblColumnV1, 4, 0)
    Me.tlpColumn.Controls.Add(Me.lblColumnV2, 7, 0)
    Me.tlpColumn.Location = New System.Drawing.Point(8, 26)
    Me.tlpColumn.Name = "tlpColumn"
    Me.tlpColumn.RowCount = 1
    Me.tlpColumn.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.tlpColumn.Size = New System.Drawing.Size(720, 46)
    Me.tlpColumn.TabIndex = 10
    '
    'dgvTettouUdegane
    '
    Me.dgvTettouUdegane.AllowUserToAddRows = False
    Me.dgvTettouUdegane.AllowUserToDeleteRows = False
    Me.dgvTettouUdegane.AllowUserToResizeColumns = False
    Me.dgvTettouUdegane.AllowUserToResizeRows = False
    Me.dgvTettouUdegane.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.dgvTettouUdegane.ColumnHeadersVisible = False
    Me.dgvTettouUdegane.EnterFocus = DMSylerexSekou.DataGridView_Cust.EnterMode_Type.LeftRight
    Me.dgvTettouUdegane.Location = New System.Drawing.Point(8, 72)
    Me.dgvTettouUdegane.MultiSelect = False
    Me.dgvTettouUdegane.Name = "dgvTettouUdegane"
    Me.dgvTettouUdegane.ReadOnly = True
    Me.dgvTettouUdegane.RightLeftFocus = DMSylerexSekou.DataGridView_Cust.RightLeftMode_Type.LeftRight
    Me.dgvTettouUdegane.RowHeadersWidth = 38
    Me.dgvTettouUdegane.RowTemplate.Height = 21
    Me.dgvTettouUdegane.ShowRowNumber = True
    Me.dgvTettouUdegane.Size = New System.Drawing.Size(720, 524)
    Me.dgvTettouUdegane.TabIndex = 0
    Me.dgvTettouUdegane.TabStop = False
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.lblHTsuukaji)
    Me.GroupBox1.Controls.Add(Label1)
    Me.GroupBox1.Controls.Add(Me.lblSagyouinWeightValue)
    Me.GroupBox1.Controls.Add(Label24)
    Me.GroupBox1.Controls.Add(Me.lblKinsyaWeightValue)
    Me.GroupBox1.Controls.Add(Label21)
    Me.GroupBox1.Controls.Add(Me.lblMaxSK2Tettou)
    Me.GroupBox1.Controls.Add(Me.lblMaxSK1Tettou)
    Me.GroupBox1.Controls.Add(Label10)
    Me.GroupBox1.Controls.Add(Label11)
    Me.GroupBox1.Controls.Add(Me.lblVt2)
    Me.GroupBox1.Controls.Add(Me.lblVw2)
    Me.GroupBox1.Controls.Add(Me.lblV2)
    Me.GroupBox1.Controls.Add(Me.lblVt1)
    Me.GroupBox1.Controls.Add(Me.lblVw1)
    Me.GroupBox1.Controls.Add(Me.lblV1)
    Me.GroupBox1.Controls.Add(Label27)
    Me.GroupBox1.Controls.Add(Label17)
    Me.GroupBox1.Controls.Add(Label18)
    Me.GroupBox1.Location = New System.Drawing.Point(752, 7)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(232, 505)
    Me.GroupBox1.TabIndex = 1
    Me.GroupBox1.TabStop = False
    '
    'lblMaxSK2Tettou
    '
    Me.lblMaxSK2Tettou.AutoSize = True
    Me.lblMaxSK2Tettou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblMaxSK2Tettou.Location = New System.Drawing.Point(40, 392)
    Me.lblMaxSK2Tettou.Name = "lblMaxSK2Tettou"
    Me.lblMaxSK2Tettou.Size = New System.Drawing.Size(162, 13)
    Me.lblMaxSK2Tettou.TabIndex = 2
    Me.lblMaxSK2Tettou.Text = "・・・・・ No.@@@@@@"
    '
    'lblMaxSK1Tettou
    '
    Me.lblMaxSK1Tettou.AutoSize = True
    Me.lblMaxSK1Tettou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblMaxSK1Tettou.Location = New System.Drawing.Point(40, 304)
    Me.lblMaxSK1Tettou.Name = "lblMaxSK1Tettou"
    Me.lblMaxSK1Tettou.Size = New System.Drawing.Size(162, 13)
    Me.lblMaxSK1Tettou.TabIndex = 2
    Me.lblMaxSK1Tettou.Text = "・・・・・ No.@@@@@@"
    '
    'DataGridViewTextBoxColumn1
    '
    DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
    Me.DataGridViewTextBoxColumn1.HeaderText = "ロープ"
    Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
    Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
    Me.DataGridViewTextBoxColumn1.Width = 42
    '
    'DataGridViewTextBoxColumn2
    '
    Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
    Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle2
    Me.DataGridViewTextBoxColumn2.HeaderText = "ロープの種類"
    Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
    Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
    '
    'gbxPrint
    '
    Me.gbxPrint.Controls.Add(Me.btnPrint)
    Me.gbxPrint.Controls.Add(Me.rdoCgs)
    Me.gbxPrint.Controls.Add(Me.rdoSi)
    Me.gbxPrint.Location = New System.Drawing.Point(752, 520)
    Me.gbxPrint.Name = "gbxPrint"
    Me.gbxPrint.Size = New System.Drawing.Size(232, 72)
    Me.gbxPrint.TabIndex = 2
    Me.gbxPrint.TabStop = False
    '
    'rdoCgs
    '
    Me.rdoCgs.AutoSize = True
    Me.rdoCgs.ForeColor = System.Drawing.Color.Blue
    Me.rdoCgs.Location = New System.Drawing.Point(24, 44)
    Me.rdoCgs.Name = "rdoCgs"
    Me.rdoCgs.Size = New System.Drawing.Size(77, 16)
    Me.rdoCgs.TabIndex = 1
    Me.rdoCgs.TabStop = True
    Me.rdoCgs.Text = "CGS単位系"
    Me.rdoCgs.UseVisualStyleBackColor = True
    '
    'rdoSi
    '
    Me.rdoSi.AutoSize = True
    Me.rdoSi.ForeColor = System.Drawing.Color.Blue
    Me.rdoSi.Location = New System.Drawing.Point(24, 20)
    Me.rdoSi.Name = "rdoSi"
    Me.rdoSi.Size = New System.Drawing.Size(71, 16)
    Me.rdoSi.TabIndex = 0
    Me.rdoSi.TabStop = True
    Me.rdoSi.Text = "SI単位系"
    Me.rdoSi.UseVisualStyleBackColor = True
    '
    'FrmK_ETUSK
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(992, 647)
    Me.Controls.Add(Me.gbxPrint)
    Me.Controls.Add(Me.GroupBox2)
    Me.Controls.Add(Me.gbxSylerexUdeganeKajyuu)
    Me.Controls.Add(Me.GroupBox1)
    Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.MaximizeBox = False
    Me.Name = "FrmK_ETUSK"
    Me.Text = "架線施工設計計算・延線(腕金垂直荷重の検討)"
    Me.GroupBox2.ResumeLayout(False)
    Me.gbxSylerexUdeganeKajyuu.ResumeLayout(False)
    Me.TableLayoutPanel1.ResumeLayout(False)
    Me.TableLayoutPanel1.PerformLayout()
    Me.tlpColumn.ResumeLayout(False)
    Me.tlpColumn.PerformLayout()
    CType(Me.dgvTettouUdegane, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    Me.gbxPrint.ResumeLayout(False)
    Me.gbxPrint.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Private WithEvents GroupBox2 As System.Windows.Forms.GroupBox
  Private WithEvents btnPre As System.Windows.Forms.Button
  Private WithEvents gbxSylerexUdeganeKajyuu As System.Windows.Forms.GroupBox
  Private WithEvents tlpColumn As System.Windows.Forms.TableLayoutPanel
  Private WithEvents dgvTettouUdegane As DMSylerexSekou.DataGridView_Cust
  Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
  Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
  Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents lblMaxSK2Tettou As System.Windows.Forms.Label
  Friend WithEvents lblMaxSK1Tettou As System.Windows.Forms.Label
  Private WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents lblVt2Max As System.Windows.Forms.Label
  Friend WithEvents lblVw1Max As System.Windows.Forms.Label
  Friend WithEvents lblVt1Max As System.Windows.Forms.Label
  Friend WithEvents lblVw2Max As System.Windows.Forms.Label
  Friend WithEvents lblV1Max As System.Windows.Forms.Label
  Friend WithEvents lblV2Max As System.Windows.Forms.Label
  Friend WithEvents lblHTsuukaji As System.Windows.Forms.Label
  Friend WithEvents lblKinsyaWeightValue As System.Windows.Forms.Label
  Friend WithEvents lblSagyouinWeightValue As System.Windows.Forms.Label
  Friend WithEvents btnPrint As System.Windows.Forms.Button
  Friend WithEvents gbxPrint As System.Windows.Forms.GroupBox
  Private WithEvents rdoCgs As System.Windows.Forms.RadioButton
  Private WithEvents rdoSi As System.Windows.Forms.RadioButton
  Friend WithEvents lblColumnV1 As System.Windows.Forms.Label
  Friend WithEvents lblColumnV2 As System.Windows.Forms.Label
  Friend WithEvents lblV2 As System.Windows.Forms.Label
  Friend WithEvents lblV1 As System.Windows.Forms.Label
  Friend WithEvents lblVw1 As System.Windows.Forms.Label
  Friend WithEvents lblVw2 As System.Windows.Forms.Label
  Friend WithEvents lblVt1 As System.Windows.Forms.Label
  Friend WithEvents lblVt2 As System.Windows.Forms.Label
End Class
