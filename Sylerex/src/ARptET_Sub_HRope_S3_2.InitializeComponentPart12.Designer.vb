Partial Public Class ARptET_Sub_HRope_S3_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.txtT2Tse36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse36.Height = 0.1496063!
        Me.txtT2Tse36.Left = 7.458333!
        Me.txtT2Tse36.Name = "txtT2Tse36"
        Me.txtT2Tse36.Style = "text-align: center; "
        Me.txtT2Tse36.Text = Nothing
        Me.txtT2Tse36.Top = 2.895694!
        Me.txtT2Tse36.Width = 0.472441!
        '
        'txtT2Tse37
        '
        Me.txtT2Tse37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse37.Height = 0.1496063!
        Me.txtT2Tse37.Left = 7.947917!
        Me.txtT2Tse37.Name = "txtT2Tse37"
        Me.txtT2Tse37.Style = "text-align: center; "
        Me.txtT2Tse37.Text = Nothing
        Me.txtT2Tse37.Top = 2.895694!
        Me.txtT2Tse37.Width = 0.472441!
        '
        'txtT2Tse38
        '
        Me.txtT2Tse38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse38.Height = 0.1496063!
        Me.txtT2Tse38.Left = 8.4375!
        Me.txtT2Tse38.Name = "txtT2Tse38"
        Me.txtT2Tse38.Style = "text-align: center; "
        Me.txtT2Tse38.Text = Nothing
        Me.txtT2Tse38.Top = 2.895694!
        Me.txtT2Tse38.Width = 0.472441!
        '
        'txtT2Tse39
        '
        Me.txtT2Tse39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse39.Height = 0.1496063!
        Me.txtT2Tse39.Left = 8.927083!
        Me.txtT2Tse39.Name = "txtT2Tse39"
        Me.txtT2Tse39.Style = "text-align: center; "
        Me.txtT2Tse39.Text = Nothing
        Me.txtT2Tse39.Top = 2.895694!
        Me.txtT2Tse39.Width = 0.472441!
        '
        'txtT2Tse40
        '
        Me.txtT2Tse40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse40.Height = 0.1496063!
        Me.txtT2Tse40.Left = 9.416667!
        Me.txtT2Tse40.Name = "txtT2Tse40"
        Me.txtT2Tse40.Style = "text-align: center; "
        Me.txtT2Tse40.Text = Nothing
        Me.txtT2Tse40.Top = 2.895694!
        Me.txtT2Tse40.Width = 0.472441!
        '
        'txtT2Tse41
        '
        Me.txtT2Tse41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse41.Height = 0.1496063!
        Me.txtT2Tse41.Left = 9.90625!
        Me.txtT2Tse41.Name = "txtT2Tse41"
        Me.txtT2Tse41.Style = "text-align: center; "
        Me.txtT2Tse41.Text = Nothing
        Me.txtT2Tse41.Top = 2.895694!
        Me.txtT2Tse41.Width = 0.472441!
        '
        'txtT2Tse42
        '
        Me.txtT2Tse42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse42.Height = 0.1496063!
        Me.txtT2Tse42.Left = 10.39583!
        Me.txtT2Tse42.Name = "txtT2Tse42"
        Me.txtT2Tse42.Style = "text-align: center; "
        Me.txtT2Tse42.Text = Nothing
        Me.txtT2Tse42.Top = 2.895694!
        Me.txtT2Tse42.Width = 0.472441!
        '
        'TextBox478
        '
        Me.TextBox478.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox478.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox478.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox478.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox478.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox478.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox478.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox478.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox478.Height = 0.1496063!
        Me.TextBox478.Left = 0.0!
        Me.TextBox478.Name = "TextBox478"
        Me.TextBox478.Style = "text-align: right; "
        Me.TextBox478.Text = "Tse"
        Me.TextBox478.Top = 2.895694!
        Me.TextBox478.Width = 0.472441!
        '
        'txtT2To21
        '
        Me.txtT2To21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To21.Height = 0.1496063!
        Me.txtT2To21.Left = 0.8437502!
        Me.txtT2To21.Name = "txtT2To21"
        Me.txtT2To21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To21.Text = Nothing
        Me.txtT2To21.Top = 3.043143!
        Me.txtT2To21.Width = 0.472441!
        '
        'txtT2To22
        '
        Me.txtT2To22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To22.Height = 0.1496063!
        Me.txtT2To22.Left = 1.333333!
        Me.txtT2To22.Name = "txtT2To22"
        Me.txtT2To22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To22.Text = Nothing
        Me.txtT2To22.Top = 3.043143!
        Me.txtT2To22.Width = 0.472441!
        '
        'txtT2To23
        '
        Me.txtT2To23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To23.Height = 0.1496063!
        Me.txtT2To23.Left = 1.822916!
        Me.txtT2To23.Name = "txtT2To23"
        Me.txtT2To23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To23.Text = Nothing
        Me.txtT2To23.Top = 3.043143!
        Me.txtT2To23.Width = 0.472441!
        '
        'txtT2To24
        '
        Me.txtT2To24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To24.Height = 0.1496063!
        Me.txtT2To24.Left = 2.3125!
        Me.txtT2To24.Name = "txtT2To24"
        Me.txtT2To24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To24.Text = Nothing
        Me.txtT2To24.Top = 3.043143!
        Me.txtT2To24.Width = 0.472441!
        '
        'txtT2To25
        '
        Me.txtT2To25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To25.Height = 0.1496063!
        Me.txtT2To25.Left = 2.802083!
        Me.txtT2To25.Name = "txtT2To25"
        Me.txtT2To25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To25.Text = Nothing
        Me.txtT2To25.Top = 3.043143!
        Me.txtT2To25.Width = 0.472441!
        '
        'txtT2To26
        '
        Me.txtT2To26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To26.Height = 0.1496063!
        Me.txtT2To26.Left = 3.291666!
        Me.txtT2To26.Name = "txtT2To26"
        Me.txtT2To26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To26.Text = Nothing
        Me.txtT2To26.Top = 3.043143!
        Me.txtT2To26.Width = 0.472441!
        '
        'txtT2To27
        '
        Me.txtT2To27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To27.Height = 0.1496063!
        Me.txtT2To27.Left = 3.78125!
        Me.txtT2To27.Name = "txtT2To27"
        Me.txtT2To27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To27.Text = Nothing
        Me.txtT2To27.Top = 3.043143!
        Me.txtT2To27.Width = 0.472441!
        '
        'txtT2To28
        '
        Me.txtT2To28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To28.Height = 0.1496063!
        Me.txtT2To28.Left = 4.270833!
        Me.txtT2To28.Name = "txtT2To28"
        Me.txtT2To28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To28.Text = Nothing
        Me.txtT2To28.Top = 3.043143!
        Me.txtT2To28.Width = 0.472441!
        '
        'txtT2To29
        '
        Me.txtT2To29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To29.Height = 0.1496063!
        Me.txtT2To29.Left = 4.760416!
        Me.txtT2To29.Name = "txtT2To29"
        Me.txtT2To29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To29.Text = Nothing
        Me.txtT2To29.Top = 3.043143!
        Me.txtT2To29.Width = 0.472441!
        '
        'txtT2To30
        '
        Me.txtT2To30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To30.Height = 0.1496063!
        Me.txtT2To30.Left = 5.25!
        Me.txtT2To30.Name = "txtT2To30"
        Me.txtT2To30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To30.Text = Nothing
        Me.txtT2To30.Top = 3.043143!
        Me.txtT2To30.Width = 0.472441!
        '
        'txtT2To31
        '
        Me.txtT2To31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To31.Height = 0.1496063!
        Me.txtT2To31.Left = 5.739583!
        Me.txtT2To31.Name = "txtT2To31"
        Me.txtT2To31.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To31.Text = Nothing
        Me.txtT2To31.Top = 3.043143!
        Me.txtT2To31.Width = 0.472441!
        '
        'txtT2To32
        '
        Me.txtT2To32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To32.Height = 0.1496063!
        Me.txtT2To32.Left = 6.229167!
        Me.txtT2To32.Name = "txtT2To32"
        Me.txtT2To32.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To32.Text = Nothing
        Me.txtT2To32.Top = 3.043143!
        Me.txtT2To32.Width = 0.472441!
        '
        'txtT2To33
        '
        Me.txtT2To33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To33.Height = 0.1496063!
        Me.txtT2To33.Left = 6.71875!
        Me.txtT2To33.Name = "txtT2To33"
        Me.txtT2To33.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To33.Text = Nothing
        Me.txtT2To33.Top = 3.043143!
        Me.txtT2To33.Width = 0.472441!
        '
        'txtT2To34
        '
        Me.txtT2To34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To34.Height = 0.1496063!
        Me.txtT2To34.Left = 7.208333!
        Me.txtT2To34.Name = "txtT2To34"
        Me.txtT2To34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To34.Text = Nothing
        Me.txtT2To34.Top = 3.043143!
        Me.txtT2To34.Width = 0.472441!
        '
        'txtT2To35
        '
        Me.txtT2To35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To35.Height = 0.1496063!
        Me.txtT2To35.Left = 7.697917!
        Me.txtT2To35.Name = "txtT2To35"
        Me.txtT2To35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To35.Text = Nothing
        Me.txtT2To35.Top = 3.043143!
        Me.txtT2To35.Width = 0.472441!
        '
        'txtT2To36
        '
        Me.txtT2To36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To36.Height = 0.1496063!
        Me.txtT2To36.Left = 8.1875!
        Me.txtT2To36.Name = "txtT2To36"
        Me.txtT2To36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To36.Text = Nothing
        Me.txtT2To36.Top = 3.043143!
        Me.txtT2To36.Width = 0.472441!
        '
        'txtT2To37
        '
        Me.txtT2To37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To37.Height = 0.1496063!
        Me.txtT2To37.Left = 8.677085!
        Me.txtT2To37.Name = "txtT2To37"
        Me.txtT2To37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To37.Text = Nothing
        Me.txtT2To37.Top = 3.043143!
        Me.txtT2To37.Width = 0.472441!
        '
        'txtT2To38
        '
        Me.txtT2To38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To38.Height = 0.1496063!
        Me.txtT2To38.Left = 9.166668!
        Me.txtT2To38.Name = "txtT2To38"
        Me.txtT2To38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To38.Text = Nothing
        Me.txtT2To38.Top = 3.043143!
        Me.txtT2To38.Width = 0.472441!
        '
        'txtT2To39
        '
        Me.txtT2To39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To39.Height = 0.1496063!
        Me.txtT2To39.Left = 9.656251!
        Me.txtT2To39.Name = "txtT2To39"
        Me.txtT2To39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To39.Text = Nothing
        Me.txtT2To39.Top = 3.043143!
        Me.txtT2To39.Width = 0.472441!
        '
        'txtT2To40
        '
        Me.txtT2To40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To40.Height = 0.1496063!
        Me.txtT2To40.Left = 10.14583!
        Me.txtT2To40.Name = "txtT2To40"
        Me.txtT2To40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To40.Text = Nothing
        Me.txtT2To40.Top = 3.043143!
        Me.txtT2To40.Width = 0.472441!
        '
        'TextBox499
        '
        Me.TextBox499.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox499.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox499.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox499.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox499.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox499.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox499.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox499.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox499.Height = 0.1496063!
        Me.TextBox499.Left = 0.0!
        Me.TextBox499.Name = "TextBox499"
        Me.TextBox499.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox499.Text = "To"
        Me.TextBox499.Top = 3.043143!
        Me.TextBox499.Width = 0.472441!
        '
        'txtT2Dip21
        '
        Me.txtT2Dip21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip21.Height = 0.1496063!
        Me.txtT2Dip21.Left = 0.8437502!
        Me.txtT2Dip21.Name = "txtT2Dip21"
        Me.txtT2Dip21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip21.Text = Nothing
        Me.txtT2Dip21.Top = 3.196917!
        Me.txtT2Dip21.Width = 0.472441!
        '
        'txtT2Dip22
        '
        Me.txtT2Dip22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip22.Height = 0.1496063!
        Me.txtT2Dip22.Left = 1.333333!
        Me.txtT2Dip22.Name = "txtT2Dip22"
        Me.txtT2Dip22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip22.Text = Nothing
        Me.txtT2Dip22.Top = 3.196917!
        Me.txtT2Dip22.Width = 0.472441!
        '
        'txtT2Dip23
        '
        Me.txtT2Dip23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip23.Height = 0.1496063!
        Me.txtT2Dip23.Left = 1.822916!
        Me.txtT2Dip23.Name = "txtT2Dip23"
        Me.txtT2Dip23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip23.Text = Nothing
        Me.txtT2Dip23.Top = 3.196917!
        Me.txtT2Dip23.Width = 0.472441!
        '
        'txtT2Dip24
        '
        Me.txtT2Dip24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip24.Height = 0.1496063!
        Me.txtT2Dip24.Left = 2.3125!
        Me.txtT2Dip24.Name = "txtT2Dip24"
        Me.txtT2Dip24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip24.Text = Nothing
        Me.txtT2Dip24.Top = 3.196917!
        Me.txtT2Dip24.Width = 0.472441!
        '
        'txtT2Dip25
        '
        Me.txtT2Dip25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip25.Height = 0.1496063!
        Me.txtT2Dip25.Left = 2.802083!
        Me.txtT2Dip25.Name = "txtT2Dip25"
        Me.txtT2Dip25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip25.Text = Nothing
        Me.txtT2Dip25.Top = 3.196917!
        Me.txtT2Dip25.Width = 0.472441!
        '
        'txtT2Dip26
        '
        Me.txtT2Dip26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip26.Height = 0.1496063!
        Me.txtT2Dip26.Left = 3.291666!
        Me.txtT2Dip26.Name = "txtT2Dip26"
        Me.txtT2Dip26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip26.Text = Nothing
        Me.txtT2Dip26.Top = 3.196917!
        Me.txtT2Dip26.Width = 0.472441!
        '
        'txtT2Dip27
        '
        Me.txtT2Dip27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip27.Height = 0.1496063!
        Me.txtT2Dip27.Left = 3.78125!
        Me.txtT2Dip27.Name = "txtT2Dip27"
        Me.txtT2Dip27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip27.Text = Nothing
        Me.txtT2Dip27.Top = 3.196917!
        Me.txtT2Dip27.Width = 0.472441!
        '
        'txtT2Dip28
        '
        Me.txtT2Dip28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip28.Height = 0.1496063!
        Me.txtT2Dip28.Left = 4.270833!
        Me.txtT2Dip28.Name = "txtT2Dip28"
        Me.txtT2Dip28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip28.Text = Nothing
        Me.txtT2Dip28.Top = 3.196917!
        Me.txtT2Dip28.Width = 0.472441!
        '
        'txtT2Dip29
        '
        Me.txtT2Dip29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip29.Height = 0.1496063!
        Me.txtT2Dip29.Left = 4.760416!
        Me.txtT2Dip29.Name = "txtT2Dip29"
        Me.txtT2Dip29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip29.Text = Nothing
        Me.txtT2Dip29.Top = 3.196917!
        Me.txtT2Dip29.Width = 0.472441!
        '
        'txtT2Dip30
        '
        Me.txtT2Dip30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

End Class
