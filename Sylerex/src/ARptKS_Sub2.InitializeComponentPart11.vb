Partial Public Class ARptKS_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.txtV42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Border.RightColor = System.Drawing.Color.Black
        Me.txtV42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Border.TopColor = System.Drawing.Color.Black
        Me.txtV42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Height = 0.1496063!
        Me.txtV42.Left = 10.39583!
        Me.txtV42.Name = "txtV42"
        Me.txtV42.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV42.Text = Nothing
        Me.txtV42.Top = 4.312173!
        Me.txtV42.Width = 0.472441!
        '
        'TextBox95
        '
        Me.TextBox95.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox95.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox95.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox95.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox95.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox95.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox95.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox95.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox95.Height = 0.1496063!
        Me.TextBox95.Left = 0.0!
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox95.Text = "V"
        Me.TextBox95.Top = 4.312173!
        Me.TextBox95.Width = 0.472441!
        '
        'txtG22
        '
        Me.txtG22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG22.Border.RightColor = System.Drawing.Color.Black
        Me.txtG22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG22.Border.TopColor = System.Drawing.Color.Black
        Me.txtG22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG22.Height = 0.1496063!
        Me.txtG22.Left = 0.6041667!
        Me.txtG22.Name = "txtG22"
        Me.txtG22.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG22.Text = Nothing
        Me.txtG22.Top = 4.565947!
        Me.txtG22.Width = 0.472441!
        '
        'txtG23
        '
        Me.txtG23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG23.Border.RightColor = System.Drawing.Color.Black
        Me.txtG23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG23.Border.TopColor = System.Drawing.Color.Black
        Me.txtG23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG23.Height = 0.1496063!
        Me.txtG23.Left = 1.09375!
        Me.txtG23.Name = "txtG23"
        Me.txtG23.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG23.Text = Nothing
        Me.txtG23.Top = 4.565947!
        Me.txtG23.Width = 0.472441!
        '
        'txtG24
        '
        Me.txtG24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG24.Border.RightColor = System.Drawing.Color.Black
        Me.txtG24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG24.Border.TopColor = System.Drawing.Color.Black
        Me.txtG24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG24.Height = 0.1496063!
        Me.txtG24.Left = 1.583333!
        Me.txtG24.Name = "txtG24"
        Me.txtG24.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG24.Text = Nothing
        Me.txtG24.Top = 4.565947!
        Me.txtG24.Width = 0.472441!
        '
        'txtG25
        '
        Me.txtG25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG25.Border.RightColor = System.Drawing.Color.Black
        Me.txtG25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG25.Border.TopColor = System.Drawing.Color.Black
        Me.txtG25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG25.Height = 0.1496063!
        Me.txtG25.Left = 2.072917!
        Me.txtG25.Name = "txtG25"
        Me.txtG25.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG25.Text = Nothing
        Me.txtG25.Top = 4.565947!
        Me.txtG25.Width = 0.472441!
        '
        'txtG26
        '
        Me.txtG26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG26.Border.RightColor = System.Drawing.Color.Black
        Me.txtG26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG26.Border.TopColor = System.Drawing.Color.Black
        Me.txtG26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG26.Height = 0.1496063!
        Me.txtG26.Left = 2.5625!
        Me.txtG26.Name = "txtG26"
        Me.txtG26.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG26.Text = Nothing
        Me.txtG26.Top = 4.565947!
        Me.txtG26.Width = 0.472441!
        '
        'txtG27
        '
        Me.txtG27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG27.Border.RightColor = System.Drawing.Color.Black
        Me.txtG27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG27.Border.TopColor = System.Drawing.Color.Black
        Me.txtG27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG27.Height = 0.1496063!
        Me.txtG27.Left = 3.052083!
        Me.txtG27.Name = "txtG27"
        Me.txtG27.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG27.Text = Nothing
        Me.txtG27.Top = 4.565947!
        Me.txtG27.Width = 0.472441!
        '
        'txtG28
        '
        Me.txtG28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG28.Border.RightColor = System.Drawing.Color.Black
        Me.txtG28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG28.Border.TopColor = System.Drawing.Color.Black
        Me.txtG28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG28.Height = 0.1496063!
        Me.txtG28.Left = 3.541667!
        Me.txtG28.Name = "txtG28"
        Me.txtG28.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG28.Text = Nothing
        Me.txtG28.Top = 4.565947!
        Me.txtG28.Width = 0.472441!
        '
        'txtG29
        '
        Me.txtG29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG29.Border.RightColor = System.Drawing.Color.Black
        Me.txtG29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG29.Border.TopColor = System.Drawing.Color.Black
        Me.txtG29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG29.Height = 0.1496063!
        Me.txtG29.Left = 4.03125!
        Me.txtG29.Name = "txtG29"
        Me.txtG29.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG29.Text = Nothing
        Me.txtG29.Top = 4.565947!
        Me.txtG29.Width = 0.472441!
        '
        'txtG30
        '
        Me.txtG30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG30.Border.RightColor = System.Drawing.Color.Black
        Me.txtG30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG30.Border.TopColor = System.Drawing.Color.Black
        Me.txtG30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG30.Height = 0.1496063!
        Me.txtG30.Left = 4.520833!
        Me.txtG30.Name = "txtG30"
        Me.txtG30.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG30.Text = Nothing
        Me.txtG30.Top = 4.565947!
        Me.txtG30.Width = 0.472441!
        '
        'txtG31
        '
        Me.txtG31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG31.Border.RightColor = System.Drawing.Color.Black
        Me.txtG31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG31.Border.TopColor = System.Drawing.Color.Black
        Me.txtG31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG31.Height = 0.1496063!
        Me.txtG31.Left = 5.010417!
        Me.txtG31.Name = "txtG31"
        Me.txtG31.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG31.Text = Nothing
        Me.txtG31.Top = 4.565947!
        Me.txtG31.Width = 0.472441!
        '
        'txtG32
        '
        Me.txtG32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG32.Border.RightColor = System.Drawing.Color.Black
        Me.txtG32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG32.Border.TopColor = System.Drawing.Color.Black
        Me.txtG32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG32.Height = 0.1496063!
        Me.txtG32.Left = 5.5!
        Me.txtG32.Name = "txtG32"
        Me.txtG32.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG32.Text = Nothing
        Me.txtG32.Top = 4.565947!
        Me.txtG32.Width = 0.472441!
        '
        'txtG33
        '
        Me.txtG33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG33.Border.RightColor = System.Drawing.Color.Black
        Me.txtG33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG33.Border.TopColor = System.Drawing.Color.Black
        Me.txtG33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG33.Height = 0.1496063!
        Me.txtG33.Left = 5.989583!
        Me.txtG33.Name = "txtG33"
        Me.txtG33.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG33.Text = Nothing
        Me.txtG33.Top = 4.565947!
        Me.txtG33.Width = 0.472441!
        '
        'txtG34
        '
        Me.txtG34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG34.Border.RightColor = System.Drawing.Color.Black
        Me.txtG34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG34.Border.TopColor = System.Drawing.Color.Black
        Me.txtG34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG34.Height = 0.1496063!
        Me.txtG34.Left = 6.479167!
        Me.txtG34.Name = "txtG34"
        Me.txtG34.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG34.Text = Nothing
        Me.txtG34.Top = 4.565947!
        Me.txtG34.Width = 0.472441!
        '
        'txtG35
        '
        Me.txtG35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG35.Border.RightColor = System.Drawing.Color.Black
        Me.txtG35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG35.Border.TopColor = System.Drawing.Color.Black
        Me.txtG35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG35.Height = 0.1496063!
        Me.txtG35.Left = 6.96875!
        Me.txtG35.Name = "txtG35"
        Me.txtG35.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG35.Text = Nothing
        Me.txtG35.Top = 4.565947!
        Me.txtG35.Width = 0.472441!
        '
        'txtG36
        '
        Me.txtG36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG36.Border.RightColor = System.Drawing.Color.Black
        Me.txtG36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG36.Border.TopColor = System.Drawing.Color.Black
        Me.txtG36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG36.Height = 0.1496063!
        Me.txtG36.Left = 7.458333!
        Me.txtG36.Name = "txtG36"
        Me.txtG36.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG36.Text = Nothing
        Me.txtG36.Top = 4.565947!
        Me.txtG36.Width = 0.472441!
        '
        'txtG37
        '
        Me.txtG37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG37.Border.RightColor = System.Drawing.Color.Black
        Me.txtG37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG37.Border.TopColor = System.Drawing.Color.Black
        Me.txtG37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG37.Height = 0.1496063!
        Me.txtG37.Left = 7.947917!
        Me.txtG37.Name = "txtG37"
        Me.txtG37.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG37.Text = Nothing
        Me.txtG37.Top = 4.565947!
        Me.txtG37.Width = 0.472441!
        '
        'txtG38
        '
        Me.txtG38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG38.Border.RightColor = System.Drawing.Color.Black
        Me.txtG38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG38.Border.TopColor = System.Drawing.Color.Black
        Me.txtG38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG38.Height = 0.1496063!
        Me.txtG38.Left = 8.4375!
        Me.txtG38.Name = "txtG38"
        Me.txtG38.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG38.Text = Nothing
        Me.txtG38.Top = 4.565947!
        Me.txtG38.Width = 0.472441!
        '
        'txtG39
        '
        Me.txtG39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG39.Border.RightColor = System.Drawing.Color.Black
        Me.txtG39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG39.Border.TopColor = System.Drawing.Color.Black
        Me.txtG39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG39.Height = 0.1496063!
        Me.txtG39.Left = 8.927083!
        Me.txtG39.Name = "txtG39"
        Me.txtG39.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG39.Text = Nothing
        Me.txtG39.Top = 4.565947!
        Me.txtG39.Width = 0.472441!
        '
        'txtG40
        '
        Me.txtG40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG40.Border.RightColor = System.Drawing.Color.Black
        Me.txtG40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG40.Border.TopColor = System.Drawing.Color.Black
        Me.txtG40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG40.Height = 0.1496063!
        Me.txtG40.Left = 9.416667!
        Me.txtG40.Name = "txtG40"
        Me.txtG40.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG40.Text = Nothing
        Me.txtG40.Top = 4.565947!
        Me.txtG40.Width = 0.472441!
        '
        'txtG41
        '
        Me.txtG41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG41.Border.RightColor = System.Drawing.Color.Black
        Me.txtG41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG41.Border.TopColor = System.Drawing.Color.Black
        Me.txtG41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG41.Height = 0.1496063!
        Me.txtG41.Left = 9.906249!
        Me.txtG41.Name = "txtG41"
        Me.txtG41.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG41.Text = Nothing
        Me.txtG41.Top = 4.565947!
        Me.txtG41.Width = 0.472441!
        '
        'txtG42
        '
        Me.txtG42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG42.Border.RightColor = System.Drawing.Color.Black
        Me.txtG42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG42.Border.TopColor = System.Drawing.Color.Black
        Me.txtG42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG42.Height = 0.1496063!
        Me.txtG42.Left = 10.39583!
        Me.txtG42.Name = "txtG42"
        Me.txtG42.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG42.Text = Nothing
        Me.txtG42.Top = 4.565947!
        Me.txtG42.Width = 0.472441!
        '
        'TextBox118
        '
        Me.TextBox118.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox118.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox118.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox118.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox118.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox118.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox118.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox118.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox118.Height = 0.1496063!
        Me.TextBox118.Left = 0!
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox118.Text = "G"
        Me.TextBox118.Top = 4.565947!
        Me.TextBox118.Width = 0.472441!
        '
        'txtE22
        '
        Me.txtE22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE22.Border.RightColor = System.Drawing.Color.Black
        Me.txtE22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE22.Border.TopColor = System.Drawing.Color.Black
        Me.txtE22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE22.Height = 0.1496063!
        Me.txtE22.Left = 0.6041667!
        Me.txtE22.Name = "txtE22"
        Me.txtE22.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE22.Text = Nothing
        Me.txtE22.Top = 4.819719!
        Me.txtE22.Width = 0.472441!
        '
        'txtE23
        '
        Me.txtE23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE23.Border.RightColor = System.Drawing.Color.Black
        Me.txtE23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE23.Border.TopColor = System.Drawing.Color.Black
        Me.txtE23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE23.Height = 0.1496063!
        Me.txtE23.Left = 1.09375!
        Me.txtE23.Name = "txtE23"
        Me.txtE23.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE23.Text = Nothing
        Me.txtE23.Top = 4.819719!
        Me.txtE23.Width = 0.472441!
        '
        'txtE24
        '
        Me.txtE24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE24.Border.RightColor = System.Drawing.Color.Black
        Me.txtE24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE24.Border.TopColor = System.Drawing.Color.Black
        Me.txtE24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE24.Height = 0.1496063!
        Me.txtE24.Left = 1.583333!
        Me.txtE24.Name = "txtE24"
        Me.txtE24.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE24.Text = Nothing
        Me.txtE24.Top = 4.819719!
        Me.txtE24.Width = 0.472441!
        '
        'txtE25
        '
        Me.txtE25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE25.Border.RightColor = System.Drawing.Color.Black
        Me.txtE25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE25.Border.TopColor = System.Drawing.Color.Black
        Me.txtE25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE25.Height = 0.1496063!
        Me.txtE25.Left = 2.072917!
        Me.txtE25.Name = "txtE25"
        Me.txtE25.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE25.Text = Nothing
        Me.txtE25.Top = 4.819719!
        Me.txtE25.Width = 0.472441!
        '
        'txtE26
        '
        Me.txtE26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE26.Border.RightColor = System.Drawing.Color.Black
        Me.txtE26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE26.Border.TopColor = System.Drawing.Color.Black
        Me.txtE26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE26.Height = 0.1496063!
        Me.txtE26.Left = 2.5625!
        Me.txtE26.Name = "txtE26"
        Me.txtE26.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE26.Text = Nothing
        Me.txtE26.Top = 4.819719!
        Me.txtE26.Width = 0.472441!
        '
        'txtE27
        '
        Me.txtE27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE27.Border.RightColor = System.Drawing.Color.Black
        Me.txtE27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE27.Border.TopColor = System.Drawing.Color.Black
        Me.txtE27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE27.Height = 0.1496063!
        Me.txtE27.Left = 3.052083!
        Me.txtE27.Name = "txtE27"
        Me.txtE27.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE27.Text = Nothing
        Me.txtE27.Top = 4.819719!
        Me.txtE27.Width = 0.472441!
        '
        'txtE28
        '
        Me.txtE28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE28.Border.RightColor = System.Drawing.Color.Black
        Me.txtE28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE28.Border.TopColor = System.Drawing.Color.Black
        Me.txtE28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE28.Height = 0.1496063!
        Me.txtE28.Left = 3.541667!
        Me.txtE28.Name = "txtE28"
        Me.txtE28.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE28.Text = Nothing
        Me.txtE28.Top = 4.819719!
        Me.txtE28.Width = 0.472441!
        '
        'txtE29
        '
        Me.txtE29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE29.Border.RightColor = System.Drawing.Color.Black
        Me.txtE29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE29.Border.TopColor = System.Drawing.Color.Black
        Me.txtE29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE29.Height = 0.1496063!
        Me.txtE29.Left = 4.03125!
        Me.txtE29.Name = "txtE29"
        Me.txtE29.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE29.Text = Nothing
        Me.txtE29.Top = 4.819719!
        Me.txtE29.Width = 0.472441!
        '
        'txtE30
        '
        Me.txtE30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE30.Border.RightColor = System.Drawing.Color.Black
        Me.txtE30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE30.Border.TopColor = System.Drawing.Color.Black
        Me.txtE30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE30.Height = 0.1496063!
        Me.txtE30.Left = 4.520833!
        Me.txtE30.Name = "txtE30"
        Me.txtE30.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE30.Text = Nothing
        Me.txtE30.Top = 4.819719!
        Me.txtE30.Width = 0.472441!
        '
        'txtE31
        '
        Me.txtE31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE31.Border.RightColor = System.Drawing.Color.Black
        Me.txtE31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE31.Border.TopColor = System.Drawing.Color.Black
        Me.txtE31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE31.Height = 0.1496063!
        Me.txtE31.Left = 5.010417!
        Me.txtE31.Name = "txtE31"
        Me.txtE31.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE31.Text = Nothing
        Me.txtE31.Top = 4.819719!
        Me.txtE31.Width = 0.472441!
        '
        'txtE32
        '
        Me.txtE32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE32.Border.RightColor = System.Drawing.Color.Black
        Me.txtE32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE32.Border.TopColor = System.Drawing.Color.Black
        Me.txtE32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE32.Height = 0.1496063!
        Me.txtE32.Left = 5.5!
        Me.txtE32.Name = "txtE32"
        Me.txtE32.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE32.Text = Nothing
        Me.txtE32.Top = 4.819719!
        Me.txtE32.Width = 0.472441!
        '
        'txtE33
        '
        Me.txtE33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE33.Border.RightColor = System.Drawing.Color.Black
        Me.txtE33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE33.Border.TopColor = System.Drawing.Color.Black
        Me.txtE33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE33.Height = 0.1496063!
        Me.txtE33.Left = 5.989583!
        Me.txtE33.Name = "txtE33"
        Me.txtE33.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE33.Text = Nothing
        Me.txtE33.Top = 4.819719!
        Me.txtE33.Width = 0.472441!
        '
        'txtE34
        '
        Me.txtE34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE34.Border.RightColor = System.Drawing.Color.Black
        Me.txtE34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE34.Border.TopColor = System.Drawing.Color.Black
        Me.txtE34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE34.Height = 0.1496063!
        Me.txtE34.Left = 6.479167!
        Me.txtE34.Name = "txtE34"
        Me.txtE34.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE34.Text = Nothing
        Me.txtE34.Top = 4.819719!
        Me.txtE34.Width = 0.472441!
        '
        'txtE35
        '
        Me.txtE35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE35.Border.RightColor = System.Drawing.Color.Black
        Me.txtE35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE35.Border.TopColor = System.Drawing.Color.Black
        Me.txtE35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE35.Height = 0.1496063!
        Me.txtE35.Left = 6.96875!
        Me.txtE35.Name = "txtE35"
        Me.txtE35.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE35.Text = Nothing
        Me.txtE35.Top = 4.819719!
        Me.txtE35.Width = 0.472441!
        '
        'txtE36
        '
        Me.txtE36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE36.Border.RightColor = System.Drawing.Color.Black
        Me.txtE36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE36.Border.TopColor = System.Drawing.Color.Black
        Me.txtE36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE36.Height = 0.1496063!
        Me.txtE36.Left = 7.458333!
        Me.txtE36.Name = "txtE36"
        Me.txtE36.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE36.Text = Nothing
        Me.txtE36.Top = 4.819719!
        Me.txtE36.Width = 0.472441!
        '
        'txtE37
        '
        Me.txtE37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE37.Border.RightColor = System.Drawing.Color.Black
        Me.txtE37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE37.Border.TopColor = System.Drawing.Color.Black
        Me.txtE37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE37.Height = 0.1496063!
        Me.txtE37.Left = 7.947917!
        Me.txtE37.Name = "txtE37"
        Me.txtE37.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE37.Text = Nothing
    End Sub
End Class
