Partial Public Class ARptET_Sub_HRope_S3_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "ActiveReport デザイナーで生成されたコード"
	<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.txtT1Dip39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip39.Height = 0.1496063!
        Me.txtT1Dip39.Left = 9.656251!
        Me.txtT1Dip39.Name = "txtT1Dip39"
        Me.txtT1Dip39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip39.Text = Nothing
        Me.txtT1Dip39.Top = 1.769398!
        Me.txtT1Dip39.Width = 0.472441!
        '
        'txtT1Dip40
        '
        Me.txtT1Dip40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip40.Height = 0.1496063!
        Me.txtT1Dip40.Left = 10.14583!
        Me.txtT1Dip40.Name = "txtT1Dip40"
        Me.txtT1Dip40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip40.Text = Nothing
        Me.txtT1Dip40.Top = 1.769398!
        Me.txtT1Dip40.Width = 0.472441!
        '
        'TextBox434
        '
        Me.TextBox434.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox434.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox434.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox434.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox434.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox434.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox434.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox434.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox434.Height = 0.1496063!
        Me.TextBox434.Left = 0.0!
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox434.Text = "DIP"
        Me.TextBox434.Top = 1.769398!
        Me.TextBox434.Width = 0.472441!
        '
        'Line6
        '
        Me.Line6.Border.BottomColor = System.Drawing.Color.Black
        Me.Line6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Border.LeftColor = System.Drawing.Color.Black
        Me.Line6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Border.RightColor = System.Drawing.Color.Black
        Me.Line6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Border.TopColor = System.Drawing.Color.Black
        Me.Line6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.0!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 1.916667!
        Me.Line6.Width = 10.90158!
        Me.Line6.X1 = 0.0!
        Me.Line6.X2 = 10.90158!
        Me.Line6.Y1 = 1.916667!
        Me.Line6.Y2 = 1.916667!
        '
        'Line7
        '
        Me.Line7.Border.BottomColor = System.Drawing.Color.Black
        Me.Line7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.LeftColor = System.Drawing.Color.Black
        Me.Line7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.RightColor = System.Drawing.Color.Black
        Me.Line7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.TopColor = System.Drawing.Color.Black
        Me.Line7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.0!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 2.033333!
        Me.Line7.Width = 10.90158!
        Me.Line7.X1 = 0.0!
        Me.Line7.X2 = 10.90158!
        Me.Line7.Y1 = 2.033333!
        Me.Line7.Y2 = 2.033333!
        '
        'Line8
        '
        Me.Line8.Border.BottomColor = System.Drawing.Color.Black
        Me.Line8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.LeftColor = System.Drawing.Color.Black
        Me.Line8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.RightColor = System.Drawing.Color.Black
        Me.Line8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.TopColor = System.Drawing.Color.Black
        Me.Line8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 0.0!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 2.202084!
        Me.Line8.Width = 10.90158!
        Me.Line8.X1 = 0.0!
        Me.Line8.X2 = 10.90158!
        Me.Line8.Y1 = 2.202084!
        Me.Line8.Y2 = 2.202084!
        '
        'txtTNo43
        '
        Me.txtTNo43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Height = 0.1496063!
        Me.txtTNo43.Left = 0.6041667!
        Me.txtTNo43.Name = "txtTNo43"
        Me.txtTNo43.Style = "text-align: center; "
        Me.txtTNo43.Text = Nothing
        Me.txtTNo43.Top = 2.046046!
        Me.txtTNo43.Width = 0.472441!
        '
        'txtTNo44
        '
        Me.txtTNo44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Height = 0.1496063!
        Me.txtTNo44.Left = 1.09375!
        Me.txtTNo44.Name = "txtTNo44"
        Me.txtTNo44.Style = "text-align: center; "
        Me.txtTNo44.Text = Nothing
        Me.txtTNo44.Top = 2.046046!
        Me.txtTNo44.Width = 0.472441!
        '
        'txtTNo45
        '
        Me.txtTNo45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo45.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo45.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo45.Height = 0.1496063!
        Me.txtTNo45.Left = 1.583333!
        Me.txtTNo45.Name = "txtTNo45"
        Me.txtTNo45.Style = "text-align: center; "
        Me.txtTNo45.Text = Nothing
        Me.txtTNo45.Top = 2.046046!
        Me.txtTNo45.Width = 0.472441!
        '
        'txtTNo46
        '
        Me.txtTNo46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo46.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo46.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo46.Height = 0.1496063!
        Me.txtTNo46.Left = 2.072917!
        Me.txtTNo46.Name = "txtTNo46"
        Me.txtTNo46.Style = "text-align: center; "
        Me.txtTNo46.Text = Nothing
        Me.txtTNo46.Top = 2.046046!
        Me.txtTNo46.Width = 0.472441!
        '
        'txtTNo47
        '
        Me.txtTNo47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo47.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo47.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo47.Height = 0.1496063!
        Me.txtTNo47.Left = 2.5625!
        Me.txtTNo47.Name = "txtTNo47"
        Me.txtTNo47.Style = "text-align: center; "
        Me.txtTNo47.Text = Nothing
        Me.txtTNo47.Top = 2.046046!
        Me.txtTNo47.Width = 0.472441!
        '
        'txtTNo48
        '
        Me.txtTNo48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo48.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo48.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo48.Height = 0.1496063!
        Me.txtTNo48.Left = 3.052083!
        Me.txtTNo48.Name = "txtTNo48"
        Me.txtTNo48.Style = "text-align: center; "
        Me.txtTNo48.Text = Nothing
        Me.txtTNo48.Top = 2.046046!
        Me.txtTNo48.Width = 0.472441!
        '
        'txtTNo49
        '
        Me.txtTNo49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo49.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo49.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo49.Height = 0.1496063!
        Me.txtTNo49.Left = 3.541667!
        Me.txtTNo49.Name = "txtTNo49"
        Me.txtTNo49.Style = "text-align: center; "
        Me.txtTNo49.Text = Nothing
        Me.txtTNo49.Top = 2.046046!
        Me.txtTNo49.Width = 0.472441!
        '
        'txtTNo50
        '
        Me.txtTNo50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo50.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo50.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo50.Height = 0.1496063!
        Me.txtTNo50.Left = 4.03125!
        Me.txtTNo50.Name = "txtTNo50"
        Me.txtTNo50.Style = "text-align: center; "
        Me.txtTNo50.Text = Nothing
        Me.txtTNo50.Top = 2.046046!
        Me.txtTNo50.Width = 0.472441!
        '
        'txtTNo51
        '
        Me.txtTNo51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Height = 0.1496063!
        Me.txtTNo51.Left = 4.520833!
        Me.txtTNo51.Name = "txtTNo51"
        Me.txtTNo51.Style = "text-align: center; "
        Me.txtTNo51.Text = Nothing
        Me.txtTNo51.Top = 2.046046!
        Me.txtTNo51.Width = 0.472441!
        '
        'txtTNo52
        '
        Me.txtTNo52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo52.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo52.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo52.Height = 0.1496063!
        Me.txtTNo52.Left = 5.010417!
        Me.txtTNo52.Name = "txtTNo52"
        Me.txtTNo52.Style = "text-align: center; "
        Me.txtTNo52.Text = Nothing
        Me.txtTNo52.Top = 2.046046!
        Me.txtTNo52.Width = 0.472441!
        '
        'txtTNo53
        '
        Me.txtTNo53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo53.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo53.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo53.Height = 0.1496063!
        Me.txtTNo53.Left = 5.5!
        Me.txtTNo53.Name = "txtTNo53"
        Me.txtTNo53.Style = "text-align: center; "
        Me.txtTNo53.Text = Nothing
        Me.txtTNo53.Top = 2.046046!
        Me.txtTNo53.Width = 0.472441!
        '
        'txtTNo54
        '
        Me.txtTNo54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo54.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo54.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo54.Height = 0.1496063!
        Me.txtTNo54.Left = 5.989583!
        Me.txtTNo54.Name = "txtTNo54"
        Me.txtTNo54.Style = "text-align: center; "
        Me.txtTNo54.Text = Nothing
        Me.txtTNo54.Top = 2.046046!
        Me.txtTNo54.Width = 0.472441!
        '
        'txtTNo55
        '
        Me.txtTNo55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo55.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo55.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo55.Height = 0.1496063!
        Me.txtTNo55.Left = 6.479167!
        Me.txtTNo55.Name = "txtTNo55"
        Me.txtTNo55.Style = "text-align: center; "
        Me.txtTNo55.Text = Nothing
        Me.txtTNo55.Top = 2.046046!
        Me.txtTNo55.Width = 0.472441!
        '
        'txtTNo56
        '
        Me.txtTNo56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo56.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo56.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo56.Height = 0.1496063!
        Me.txtTNo56.Left = 6.96875!
        Me.txtTNo56.Name = "txtTNo56"
        Me.txtTNo56.Style = "text-align: center; "
        Me.txtTNo56.Text = Nothing
        Me.txtTNo56.Top = 2.046046!
        Me.txtTNo56.Width = 0.472441!
        '
        'txtTNo57
        '
        Me.txtTNo57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo57.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo57.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo57.Height = 0.1496063!
        Me.txtTNo57.Left = 7.458333!
        Me.txtTNo57.Name = "txtTNo57"
        Me.txtTNo57.Style = "text-align: center; "
        Me.txtTNo57.Text = Nothing
        Me.txtTNo57.Top = 2.046046!
        Me.txtTNo57.Width = 0.472441!
        '
        'txtTNo58
        '
        Me.txtTNo58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo58.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo58.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo58.Height = 0.1496063!
        Me.txtTNo58.Left = 7.947917!
        Me.txtTNo58.Name = "txtTNo58"
        Me.txtTNo58.Style = "text-align: center; "
        Me.txtTNo58.Text = Nothing
        Me.txtTNo58.Top = 2.046046!
        Me.txtTNo58.Width = 0.472441!
        '
        'txtTNo59
        '
        Me.txtTNo59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo59.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo59.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo59.Height = 0.1496063!
        Me.txtTNo59.Left = 8.4375!
        Me.txtTNo59.Name = "txtTNo59"
        Me.txtTNo59.Style = "text-align: center; "
        Me.txtTNo59.Text = Nothing
        Me.txtTNo59.Top = 2.046046!
        Me.txtTNo59.Width = 0.472441!
        '
        'txtTNo60
        '
        Me.txtTNo60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo60.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo60.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo60.Height = 0.1496063!
        Me.txtTNo60.Left = 8.927083!
        Me.txtTNo60.Name = "txtTNo60"
        Me.txtTNo60.Style = "text-align: center; "
        Me.txtTNo60.Text = Nothing
        Me.txtTNo60.Top = 2.046046!
        Me.txtTNo60.Width = 0.472441!
        '
        'txtTNo61
        '
        Me.txtTNo61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo61.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo61.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo61.Height = 0.1496063!
        Me.txtTNo61.Left = 9.416667!
        Me.txtTNo61.Name = "txtTNo61"
        Me.txtTNo61.Style = "text-align: center; "
        Me.txtTNo61.Text = Nothing
        Me.txtTNo61.Top = 2.046046!
        Me.txtTNo61.Width = 0.472441!
        '
        'txtTNo62
        '
        Me.txtTNo62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo62.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo62.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo62.Height = 0.1496063!
        Me.txtTNo62.Left = 9.90625!
        Me.txtTNo62.Name = "txtTNo62"
        Me.txtTNo62.Style = "text-align: center; "
        Me.txtTNo62.Text = Nothing
        Me.txtTNo62.Top = 2.046046!
        Me.txtTNo62.Width = 0.472441!
        '
        'txtTNo63
        '
        Me.txtTNo63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo63.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo63.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo63.Height = 0.1496063!
        Me.txtTNo63.Left = 10.39583!
        Me.txtTNo63.Name = "txtTNo63"
        Me.txtTNo63.Style = "text-align: center; "
        Me.txtTNo63.Text = Nothing
        Me.txtTNo63.Top = 2.046046!
        Me.txtTNo63.Width = 0.472441!
        '
        'TextBox714
        '
        Me.TextBox714.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox714.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox714.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox714.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox714.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox714.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox714.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox714.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox714.Height = 0.1496063!
        Me.TextBox714.Left = 0.0!
        Me.TextBox714.Name = "TextBox714"
        Me.TextBox714.Style = "text-align: center; "
        Me.TextBox714.Text = "No"
        Me.TextBox714.Top = 2.046046!
        Me.TextBox714.Width = 0.472441!
        '
        'txtJyoutaiNo3
        '
        Me.txtJyoutaiNo3.Border.BottomColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Border.LeftColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Border.RightColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Border.TopColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Height = 0.1496063!
        Me.txtJyoutaiNo3.Left = 0.0!
        Me.txtJyoutaiNo3.Name = "txtJyoutaiNo3"
        Me.txtJyoutaiNo3.Style = "text-align: center; "
        Me.txtJyoutaiNo3.Text = "(@)"
        Me.txtJyoutaiNo3.Top = 2.210417!
        Me.txtJyoutaiNo3.Width = 0.472441!
        '
        'txtPosition3
        '
        Me.txtPosition3.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.Border.RightColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.Border.TopColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.CanGrow = False
        Me.txtPosition3.Height = 0.1496063!
        Me.txtPosition3.Left = 0.6041668!
        Me.txtPosition3.Name = "txtPosition3"
        Me.txtPosition3.Style = "color: Black; text-align: left; font-size: 10pt; white-space: nowrap; "
        Me.txtPosition3.Text = Nothing
        Me.txtPosition3.Top = 2.210417!
        Me.txtPosition3.Width = 10.26378!
        '
        'txtT1Tsd43
        '
        Me.txtT1Tsd43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd43.Height = 0.1496063!
        Me.txtT1Tsd43.Left = 0.6041667!
        Me.txtT1Tsd43.Name = "txtT1Tsd43"
        Me.txtT1Tsd43.Style = "text-align: center; "
        Me.txtT1Tsd43.Text = Nothing
        Me.txtT1Tsd43.Top = 2.353987!
        Me.txtT1Tsd43.Width = 0.472441!
        '
        'txtT1Tsd44
        '
        Me.txtT1Tsd44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd44.Height = 0.1496063!
        Me.txtT1Tsd44.Left = 1.09375!
        Me.txtT1Tsd44.Name = "txtT1Tsd44"
        Me.txtT1Tsd44.Style = "text-align: center; "
        Me.txtT1Tsd44.Text = Nothing
        Me.txtT1Tsd44.Top = 2.353987!
        Me.txtT1Tsd44.Width = 0.472441!
        '
        'txtT1Tsd45
        '
        Me.txtT1Tsd45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd45.Height = 0.1496063!
        Me.txtT1Tsd45.Left = 1.583333!
        Me.txtT1Tsd45.Name = "txtT1Tsd45"
        Me.txtT1Tsd45.Style = "text-align: center; "
        Me.txtT1Tsd45.Text = Nothing
        Me.txtT1Tsd45.Top = 2.353987!
        Me.txtT1Tsd45.Width = 0.472441!
        '
        'txtT1Tsd46
        '
        Me.txtT1Tsd46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd46.Height = 0.1496063!
        Me.txtT1Tsd46.Left = 2.072917!
        Me.txtT1Tsd46.Name = "txtT1Tsd46"
        Me.txtT1Tsd46.Style = "text-align: center; "
        Me.txtT1Tsd46.Text = Nothing
        Me.txtT1Tsd46.Top = 2.353987!
        Me.txtT1Tsd46.Width = 0.472441!
        '
        'txtT1Tsd47
        '
        Me.txtT1Tsd47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd47.Height = 0.1496063!
        Me.txtT1Tsd47.Left = 2.5625!
        Me.txtT1Tsd47.Name = "txtT1Tsd47"
        Me.txtT1Tsd47.Style = "text-align: center; "
        Me.txtT1Tsd47.Text = Nothing
        Me.txtT1Tsd47.Top = 2.353987!
        Me.txtT1Tsd47.Width = 0.472441!
        '
        'txtT1Tsd48
        '
        Me.txtT1Tsd48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd48.Height = 0.1496063!
        Me.txtT1Tsd48.Left = 3.052083!
        Me.txtT1Tsd48.Name = "txtT1Tsd48"
        Me.txtT1Tsd48.Style = "text-align: center; "
        Me.txtT1Tsd48.Text = Nothing
        Me.txtT1Tsd48.Top = 2.353987!
        Me.txtT1Tsd48.Width = 0.472441!
        '
        'txtT1Tsd49
        '
        Me.txtT1Tsd49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd49.Height = 0.1496063!
        Me.txtT1Tsd49.Left = 3.541667!
        Me.txtT1Tsd49.Name = "txtT1Tsd49"
        Me.txtT1Tsd49.Style = "text-align: center; "
        Me.txtT1Tsd49.Text = Nothing
        Me.txtT1Tsd49.Top = 2.353987!
        Me.txtT1Tsd49.Width = 0.472441!
        '
        'txtT1Tsd50
        '
        Me.txtT1Tsd50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd50.Height = 0.1496063!
        Me.txtT1Tsd50.Left = 4.03125!
        Me.txtT1Tsd50.Name = "txtT1Tsd50"
        Me.txtT1Tsd50.Style = "text-align: center; "
        Me.txtT1Tsd50.Text = Nothing
        Me.txtT1Tsd50.Top = 2.353987!
        Me.txtT1Tsd50.Width = 0.472441!
        '
        'txtT1Tsd51
        '
        Me.txtT1Tsd51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd51.Height = 0.1496063!
        Me.txtT1Tsd51.Left = 4.520833!
        Me.txtT1Tsd51.Name = "txtT1Tsd51"
        Me.txtT1Tsd51.Style = "text-align: center; "
        Me.txtT1Tsd51.Text = Nothing
        Me.txtT1Tsd51.Top = 2.353987!
        Me.txtT1Tsd51.Width = 0.472441!
        '
        'txtT1Tsd52
        '
        Me.txtT1Tsd52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

#End Region
End Class
