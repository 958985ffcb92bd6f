Partial Public Class ARptKS_Sub2
	Inherits DataDynamics.ActiveReports.ActiveReport3

	'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
	'ActiveReports デザイナを使用して変更できます。
	'コード エディタを使用して変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart14()
        Me.txtF29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF29.Border.RightColor = System.Drawing.Color.Black
        Me.txtF29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF29.Border.TopColor = System.Drawing.Color.Black
        Me.txtF29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF29.Height = 0.1496063!
        Me.txtF29.Left = 4.03125!
        Me.txtF29.Name = "txtF29"
        Me.txtF29.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF29.Text = Nothing
        Me.txtF29.Top = 5.626479!
        Me.txtF29.Width = 0.472441!
        '
        'txtF30
        '
        Me.txtF30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF30.Border.RightColor = System.Drawing.Color.Black
        Me.txtF30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF30.Border.TopColor = System.Drawing.Color.Black
        Me.txtF30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF30.Height = 0.1496063!
        Me.txtF30.Left = 4.520833!
        Me.txtF30.Name = "txtF30"
        Me.txtF30.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF30.Text = Nothing
        Me.txtF30.Top = 5.626479!
        Me.txtF30.Width = 0.472441!
        '
        'txtF31
        '
        Me.txtF31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF31.Border.RightColor = System.Drawing.Color.Black
        Me.txtF31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF31.Border.TopColor = System.Drawing.Color.Black
        Me.txtF31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF31.Height = 0.1496063!
        Me.txtF31.Left = 5.010417!
        Me.txtF31.Name = "txtF31"
        Me.txtF31.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF31.Text = Nothing
        Me.txtF31.Top = 5.626479!
        Me.txtF31.Width = 0.472441!
        '
        'txtF32
        '
        Me.txtF32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF32.Border.RightColor = System.Drawing.Color.Black
        Me.txtF32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF32.Border.TopColor = System.Drawing.Color.Black
        Me.txtF32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF32.Height = 0.1496063!
        Me.txtF32.Left = 5.5!
        Me.txtF32.Name = "txtF32"
        Me.txtF32.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF32.Text = Nothing
        Me.txtF32.Top = 5.626479!
        Me.txtF32.Width = 0.472441!
        '
        'txtF33
        '
        Me.txtF33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF33.Border.RightColor = System.Drawing.Color.Black
        Me.txtF33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF33.Border.TopColor = System.Drawing.Color.Black
        Me.txtF33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF33.Height = 0.1496063!
        Me.txtF33.Left = 5.989583!
        Me.txtF33.Name = "txtF33"
        Me.txtF33.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF33.Text = Nothing
        Me.txtF33.Top = 5.626479!
        Me.txtF33.Width = 0.472441!
        '
        'txtF34
        '
        Me.txtF34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF34.Border.RightColor = System.Drawing.Color.Black
        Me.txtF34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF34.Border.TopColor = System.Drawing.Color.Black
        Me.txtF34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF34.Height = 0.1496063!
        Me.txtF34.Left = 6.479167!
        Me.txtF34.Name = "txtF34"
        Me.txtF34.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF34.Text = Nothing
        Me.txtF34.Top = 5.626479!
        Me.txtF34.Width = 0.472441!
        '
        'txtF35
        '
        Me.txtF35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF35.Border.RightColor = System.Drawing.Color.Black
        Me.txtF35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF35.Border.TopColor = System.Drawing.Color.Black
        Me.txtF35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF35.Height = 0.1496063!
        Me.txtF35.Left = 6.96875!
        Me.txtF35.Name = "txtF35"
        Me.txtF35.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF35.Text = Nothing
        Me.txtF35.Top = 5.626479!
        Me.txtF35.Width = 0.472441!
        '
        'txtF36
        '
        Me.txtF36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF36.Border.RightColor = System.Drawing.Color.Black
        Me.txtF36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF36.Border.TopColor = System.Drawing.Color.Black
        Me.txtF36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF36.Height = 0.1496063!
        Me.txtF36.Left = 7.458333!
        Me.txtF36.Name = "txtF36"
        Me.txtF36.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF36.Text = Nothing
        Me.txtF36.Top = 5.626479!
        Me.txtF36.Width = 0.472441!
        '
        'txtF37
        '
        Me.txtF37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF37.Border.RightColor = System.Drawing.Color.Black
        Me.txtF37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF37.Border.TopColor = System.Drawing.Color.Black
        Me.txtF37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF37.Height = 0.1496063!
        Me.txtF37.Left = 7.947917!
        Me.txtF37.Name = "txtF37"
        Me.txtF37.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF37.Text = Nothing
        Me.txtF37.Top = 5.626479!
        Me.txtF37.Width = 0.472441!
        '
        'txtF38
        '
        Me.txtF38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF38.Border.RightColor = System.Drawing.Color.Black
        Me.txtF38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF38.Border.TopColor = System.Drawing.Color.Black
        Me.txtF38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF38.Height = 0.1496063!
        Me.txtF38.Left = 8.4375!
        Me.txtF38.Name = "txtF38"
        Me.txtF38.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF38.Text = Nothing
        Me.txtF38.Top = 5.626479!
        Me.txtF38.Width = 0.472441!
        '
        'txtF39
        '
        Me.txtF39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF39.Border.RightColor = System.Drawing.Color.Black
        Me.txtF39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF39.Border.TopColor = System.Drawing.Color.Black
        Me.txtF39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF39.Height = 0.1496063!
        Me.txtF39.Left = 8.927083!
        Me.txtF39.Name = "txtF39"
        Me.txtF39.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF39.Text = Nothing
        Me.txtF39.Top = 5.626479!
        Me.txtF39.Width = 0.472441!
        '
        'txtF40
        '
        Me.txtF40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF40.Border.RightColor = System.Drawing.Color.Black
        Me.txtF40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF40.Border.TopColor = System.Drawing.Color.Black
        Me.txtF40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF40.Height = 0.1496063!
        Me.txtF40.Left = 9.416667!
        Me.txtF40.Name = "txtF40"
        Me.txtF40.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF40.Text = Nothing
        Me.txtF40.Top = 5.626479!
        Me.txtF40.Width = 0.472441!
        '
        'txtF41
        '
        Me.txtF41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF41.Border.RightColor = System.Drawing.Color.Black
        Me.txtF41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF41.Border.TopColor = System.Drawing.Color.Black
        Me.txtF41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF41.Height = 0.1496063!
        Me.txtF41.Left = 9.906249!
        Me.txtF41.Name = "txtF41"
        Me.txtF41.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF41.Text = Nothing
        Me.txtF41.Top = 5.626479!
        Me.txtF41.Width = 0.472441!
        '
        'txtF42
        '
        Me.txtF42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF42.Border.RightColor = System.Drawing.Color.Black
        Me.txtF42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF42.Border.TopColor = System.Drawing.Color.Black
        Me.txtF42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF42.Height = 0.1496063!
        Me.txtF42.Left = 10.39583!
        Me.txtF42.Name = "txtF42"
        Me.txtF42.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF42.Text = Nothing
        Me.txtF42.Top = 5.626479!
        Me.txtF42.Width = 0.472441!
        '
        'TextBox231
        '
        Me.TextBox231.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox231.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox231.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox231.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox231.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox231.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox231.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox231.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox231.Height = 0.1496063!
        Me.TextBox231.Left = 0!
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox231.Text = "φ"
        Me.TextBox231.Top = 5.626479!
        Me.TextBox231.Width = 0.472441!
        '
        'txtL21
        '
        Me.txtL21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL21.Border.RightColor = System.Drawing.Color.Black
        Me.txtL21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL21.Border.TopColor = System.Drawing.Color.Black
        Me.txtL21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL21.Height = 0.1496063!
        Me.txtL21.Left = 0.8437502!
        Me.txtL21.Name = "txtL21"
        Me.txtL21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL21.Text = Nothing
        Me.txtL21.Top = 5.869834!
        Me.txtL21.Width = 0.472441!
        '
        'txtL22
        '
        Me.txtL22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL22.Border.RightColor = System.Drawing.Color.Black
        Me.txtL22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL22.Border.TopColor = System.Drawing.Color.Black
        Me.txtL22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL22.Height = 0.1496063!
        Me.txtL22.Left = 1.333333!
        Me.txtL22.Name = "txtL22"
        Me.txtL22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL22.Text = Nothing
        Me.txtL22.Top = 5.869834!
        Me.txtL22.Width = 0.472441!
        '
        'txtL23
        '
        Me.txtL23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL23.Border.RightColor = System.Drawing.Color.Black
        Me.txtL23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL23.Border.TopColor = System.Drawing.Color.Black
        Me.txtL23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL23.Height = 0.1496063!
        Me.txtL23.Left = 1.822916!
        Me.txtL23.Name = "txtL23"
        Me.txtL23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL23.Text = Nothing
        Me.txtL23.Top = 5.869834!
        Me.txtL23.Width = 0.472441!
        '
        'txtL24
        '
        Me.txtL24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL24.Border.RightColor = System.Drawing.Color.Black
        Me.txtL24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL24.Border.TopColor = System.Drawing.Color.Black
        Me.txtL24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL24.Height = 0.1496063!
        Me.txtL24.Left = 2.3125!
        Me.txtL24.Name = "txtL24"
        Me.txtL24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL24.Text = Nothing
        Me.txtL24.Top = 5.869834!
        Me.txtL24.Width = 0.472441!
        '
        'txtL25
        '
        Me.txtL25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL25.Border.RightColor = System.Drawing.Color.Black
        Me.txtL25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL25.Border.TopColor = System.Drawing.Color.Black
        Me.txtL25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL25.Height = 0.1496063!
        Me.txtL25.Left = 2.802083!
        Me.txtL25.Name = "txtL25"
        Me.txtL25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL25.Text = Nothing
        Me.txtL25.Top = 5.869834!
        Me.txtL25.Width = 0.472441!
        '
        'txtL26
        '
        Me.txtL26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL26.Border.RightColor = System.Drawing.Color.Black
        Me.txtL26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL26.Border.TopColor = System.Drawing.Color.Black
        Me.txtL26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL26.Height = 0.1496063!
        Me.txtL26.Left = 3.291666!
        Me.txtL26.Name = "txtL26"
        Me.txtL26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL26.Text = Nothing
        Me.txtL26.Top = 5.869834!
        Me.txtL26.Width = 0.472441!
        '
        'txtL27
        '
        Me.txtL27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL27.Border.RightColor = System.Drawing.Color.Black
        Me.txtL27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL27.Border.TopColor = System.Drawing.Color.Black
        Me.txtL27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL27.Height = 0.1496063!
        Me.txtL27.Left = 3.78125!
        Me.txtL27.Name = "txtL27"
        Me.txtL27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL27.Text = Nothing
        Me.txtL27.Top = 5.869834!
        Me.txtL27.Width = 0.472441!
        '
        'txtL28
        '
        Me.txtL28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL28.Border.RightColor = System.Drawing.Color.Black
        Me.txtL28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL28.Border.TopColor = System.Drawing.Color.Black
        Me.txtL28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL28.Height = 0.1496063!
        Me.txtL28.Left = 4.270833!
        Me.txtL28.Name = "txtL28"
        Me.txtL28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL28.Text = Nothing
        Me.txtL28.Top = 5.869834!
        Me.txtL28.Width = 0.472441!
        '
        'txtL29
        '
        Me.txtL29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL29.Border.RightColor = System.Drawing.Color.Black
        Me.txtL29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL29.Border.TopColor = System.Drawing.Color.Black
        Me.txtL29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL29.Height = 0.1496063!
        Me.txtL29.Left = 4.760416!
        Me.txtL29.Name = "txtL29"
        Me.txtL29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL29.Text = Nothing
        Me.txtL29.Top = 5.869834!
        Me.txtL29.Width = 0.472441!
        '
        'txtL30
        '
        Me.txtL30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL30.Border.RightColor = System.Drawing.Color.Black
        Me.txtL30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL30.Border.TopColor = System.Drawing.Color.Black
        Me.txtL30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL30.Height = 0.1496063!
        Me.txtL30.Left = 5.25!
        Me.txtL30.Name = "txtL30"
        Me.txtL30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL30.Text = Nothing
        Me.txtL30.Top = 5.869834!
        Me.txtL30.Width = 0.472441!
        '
        'txtL31
        '
        Me.txtL31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL31.Border.RightColor = System.Drawing.Color.Black
        Me.txtL31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL31.Border.TopColor = System.Drawing.Color.Black
        Me.txtL31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL31.Height = 0.1496063!
        Me.txtL31.Left = 5.739583!
        Me.txtL31.Name = "txtL31"
        Me.txtL31.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL31.Text = Nothing
        Me.txtL31.Top = 5.869834!
        Me.txtL31.Width = 0.472441!
        '
        'txtL32
        '
        Me.txtL32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL32.Border.RightColor = System.Drawing.Color.Black
        Me.txtL32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL32.Border.TopColor = System.Drawing.Color.Black
        Me.txtL32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL32.Height = 0.1496063!
        Me.txtL32.Left = 6.229167!
        Me.txtL32.Name = "txtL32"
        Me.txtL32.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL32.Text = Nothing
        Me.txtL32.Top = 5.869834!
        Me.txtL32.Width = 0.472441!
        '
        'txtL33
        '
        Me.txtL33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL33.Border.RightColor = System.Drawing.Color.Black
        Me.txtL33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL33.Border.TopColor = System.Drawing.Color.Black
        Me.txtL33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL33.Height = 0.1496063!
        Me.txtL33.Left = 6.71875!
        Me.txtL33.Name = "txtL33"
        Me.txtL33.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL33.Text = Nothing
        Me.txtL33.Top = 5.869834!
        Me.txtL33.Width = 0.472441!
        '
        'txtL34
        '
        Me.txtL34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL34.Border.RightColor = System.Drawing.Color.Black
        Me.txtL34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL34.Border.TopColor = System.Drawing.Color.Black
        Me.txtL34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL34.Height = 0.1496063!
        Me.txtL34.Left = 7.208333!
        Me.txtL34.Name = "txtL34"
        Me.txtL34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL34.Text = Nothing
        Me.txtL34.Top = 5.869834!
        Me.txtL34.Width = 0.472441!
        '
        'txtL35
        '
        Me.txtL35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL35.Border.RightColor = System.Drawing.Color.Black
        Me.txtL35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL35.Border.TopColor = System.Drawing.Color.Black
        Me.txtL35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL35.Height = 0.1496063!
        Me.txtL35.Left = 7.697917!
        Me.txtL35.Name = "txtL35"
        Me.txtL35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL35.Text = Nothing
        Me.txtL35.Top = 5.869834!
        Me.txtL35.Width = 0.472441!
        '
        'txtL36
        '
        Me.txtL36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL36.Border.RightColor = System.Drawing.Color.Black
        Me.txtL36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL36.Border.TopColor = System.Drawing.Color.Black
        Me.txtL36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL36.Height = 0.1496063!
        Me.txtL36.Left = 8.1875!
        Me.txtL36.Name = "txtL36"
        Me.txtL36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL36.Text = Nothing
        Me.txtL36.Top = 5.869834!
        Me.txtL36.Width = 0.472441!
        '
        'txtL37
        '
        Me.txtL37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL37.Border.RightColor = System.Drawing.Color.Black
        Me.txtL37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL37.Border.TopColor = System.Drawing.Color.Black
        Me.txtL37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL37.Height = 0.1496063!
        Me.txtL37.Left = 8.677085!
        Me.txtL37.Name = "txtL37"
        Me.txtL37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL37.Text = Nothing
        Me.txtL37.Top = 5.869834!
        Me.txtL37.Width = 0.472441!
        '
        'txtL38
        '
        Me.txtL38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL38.Border.RightColor = System.Drawing.Color.Black
        Me.txtL38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL38.Border.TopColor = System.Drawing.Color.Black
        Me.txtL38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL38.Height = 0.1496063!
        Me.txtL38.Left = 9.166668!
        Me.txtL38.Name = "txtL38"
        Me.txtL38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL38.Text = Nothing
        Me.txtL38.Top = 5.869834!
        Me.txtL38.Width = 0.472441!
        '
        'txtL39
        '
        Me.txtL39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL39.Border.RightColor = System.Drawing.Color.Black
        Me.txtL39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL39.Border.TopColor = System.Drawing.Color.Black
        Me.txtL39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL39.Height = 0.1496063!
        Me.txtL39.Left = 9.656251!
        Me.txtL39.Name = "txtL39"
        Me.txtL39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL39.Text = Nothing
        Me.txtL39.Top = 5.869834!
        Me.txtL39.Width = 0.472441!
        '
        'txtL40
        '
        Me.txtL40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL40.Border.RightColor = System.Drawing.Color.Black
        Me.txtL40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL40.Border.TopColor = System.Drawing.Color.Black
        Me.txtL40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL40.Height = 0.1496063!
        Me.txtL40.Left = 10.14583!
        Me.txtL40.Name = "txtL40"
        Me.txtL40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL40.Text = Nothing
        Me.txtL40.Top = 5.869834!
        Me.txtL40.Width = 0.472441!
        '
        'TextBox252
        '
        Me.TextBox252.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox252.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox252.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox252.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox252.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox252.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox252.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox252.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox252.Height = 0.1496063!
        Me.TextBox252.Left = 0!
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox252.Text = "L"
        Me.TextBox252.Top = 5.869834!
        Me.TextBox252.Width = 0.472441!
        '
        'Line14
        '
        Me.Line14.Border.BottomColor = System.Drawing.Color.Black
        Me.Line14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.LeftColor = System.Drawing.Color.Black
        Me.Line14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.RightColor = System.Drawing.Color.Black
        Me.Line14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.TopColor = System.Drawing.Color.Black
        Me.Line14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Height = 0!
        Me.Line14.Left = 0!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 3.757958!
        Me.Line14.Width = 10.90158!
        Me.Line14.X1 = 0!
        Me.Line14.X2 = 10.90158!
        Me.Line14.Y1 = 3.757958!
        Me.Line14.Y2 = 3.757958!
        '
        'Line15
        '
        Me.Line15.Border.BottomColor = System.Drawing.Color.Black
        Me.Line15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.LeftColor = System.Drawing.Color.Black
        Me.Line15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.RightColor = System.Drawing.Color.Black
        Me.Line15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.TopColor = System.Drawing.Color.Black
        Me.Line15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Height = 0!
        Me.Line15.Left = 0!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 4.007958!
        Me.Line15.Width = 10.90158!
        Me.Line15.X1 = 0!
        Me.Line15.X2 = 10.90158!
        Me.Line15.Y1 = 4.007958!
        Me.Line15.Y2 = 4.007958!
        '
        'Line16
        '
        Me.Line16.Border.BottomColor = System.Drawing.Color.Black
        Me.Line16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.LeftColor = System.Drawing.Color.Black
        Me.Line16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.RightColor = System.Drawing.Color.Black
        Me.Line16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.TopColor = System.Drawing.Color.Black
        Me.Line16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Height = 0!
        Me.Line16.Left = 0!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 4.257958!
        Me.Line16.Width = 10.90158!
        Me.Line16.X1 = 0!
        Me.Line16.X2 = 10.90158!
        Me.Line16.Y1 = 4.257958!
        Me.Line16.Y2 = 4.257958!
        '
        'Line17
        '
        Me.Line17.Border.BottomColor = System.Drawing.Color.Black
        Me.Line17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Border.LeftColor = System.Drawing.Color.Black
        Me.Line17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Border.RightColor = System.Drawing.Color.Black
        Me.Line17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Border.TopColor = System.Drawing.Color.Black
        Me.Line17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Height = 0!
        Me.Line17.Left = 0!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 4.507958!
        Me.Line17.Width = 10.90158!
        Me.Line17.X1 = 0!
        Me.Line17.X2 = 10.90158!
        Me.Line17.Y1 = 4.507958!
        Me.Line17.Y2 = 4.507958!
        '
        'Line18
        '
        Me.Line18.Border.BottomColor = System.Drawing.Color.Black
    End Sub

End Class
