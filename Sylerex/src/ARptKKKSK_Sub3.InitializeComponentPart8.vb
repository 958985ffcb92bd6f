Partial Public Class ARptKKKSK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.txtTNo51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Height = 0.1574803!
        Me.txtTNo51.Left = 4.520833!
        Me.txtTNo51.Name = "txtTNo51"
        Me.txtTNo51.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo51.Text = Nothing
        Me.txtTNo51.Top = 2.078133!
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
        Me.txtTNo52.Height = 0.1574803!
        Me.txtTNo52.Left = 5.010417!
        Me.txtTNo52.Name = "txtTNo52"
        Me.txtTNo52.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo52.Text = Nothing
        Me.txtTNo52.Top = 2.078133!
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
        Me.txtTNo53.Height = 0.1574803!
        Me.txtTNo53.Left = 5.5!
        Me.txtTNo53.Name = "txtTNo53"
        Me.txtTNo53.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo53.Text = Nothing
        Me.txtTNo53.Top = 2.078133!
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
        Me.txtTNo54.Height = 0.1574803!
        Me.txtTNo54.Left = 5.989583!
        Me.txtTNo54.Name = "txtTNo54"
        Me.txtTNo54.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo54.Text = Nothing
        Me.txtTNo54.Top = 2.078133!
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
        Me.txtTNo55.Height = 0.1574803!
        Me.txtTNo55.Left = 6.479167!
        Me.txtTNo55.Name = "txtTNo55"
        Me.txtTNo55.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo55.Text = Nothing
        Me.txtTNo55.Top = 2.078133!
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
        Me.txtTNo56.Height = 0.1574803!
        Me.txtTNo56.Left = 6.96875!
        Me.txtTNo56.Name = "txtTNo56"
        Me.txtTNo56.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo56.Text = Nothing
        Me.txtTNo56.Top = 2.078133!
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
        Me.txtTNo57.Height = 0.1574803!
        Me.txtTNo57.Left = 7.458333!
        Me.txtTNo57.Name = "txtTNo57"
        Me.txtTNo57.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo57.Text = Nothing
        Me.txtTNo57.Top = 2.078133!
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
        Me.txtTNo58.Height = 0.1574803!
        Me.txtTNo58.Left = 7.947917!
        Me.txtTNo58.Name = "txtTNo58"
        Me.txtTNo58.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo58.Text = Nothing
        Me.txtTNo58.Top = 2.078133!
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
        Me.txtTNo59.Height = 0.1574803!
        Me.txtTNo59.Left = 8.4375!
        Me.txtTNo59.Name = "txtTNo59"
        Me.txtTNo59.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo59.Text = Nothing
        Me.txtTNo59.Top = 2.078133!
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
        Me.txtTNo60.Height = 0.1574803!
        Me.txtTNo60.Left = 8.927083!
        Me.txtTNo60.Name = "txtTNo60"
        Me.txtTNo60.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo60.Text = Nothing
        Me.txtTNo60.Top = 2.078133!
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
        Me.txtTNo61.Height = 0.1574803!
        Me.txtTNo61.Left = 9.416667!
        Me.txtTNo61.Name = "txtTNo61"
        Me.txtTNo61.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo61.Text = Nothing
        Me.txtTNo61.Top = 2.078133!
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
        Me.txtTNo62.Height = 0.1574803!
        Me.txtTNo62.Left = 9.90625!
        Me.txtTNo62.Name = "txtTNo62"
        Me.txtTNo62.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo62.Text = Nothing
        Me.txtTNo62.Top = 2.078133!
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
        Me.txtTNo63.Height = 0.1574803!
        Me.txtTNo63.Left = 10.39583!
        Me.txtTNo63.Name = "txtTNo63"
        Me.txtTNo63.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo63.Text = Nothing
        Me.txtTNo63.Top = 2.078133!
        Me.txtTNo63.Width = 0.472441!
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
        Me.Line7.Height = 0!
        Me.Line7.Left = 0!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 2.255003!
        Me.Line7.Width = 10.90158!
        Me.Line7.X1 = 0!
        Me.Line7.X2 = 10.90158!
        Me.Line7.Y1 = 2.255003!
        Me.Line7.Y2 = 2.255003!
        '
        'TextBox27
        '
        Me.TextBox27.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox27.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox27.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox27.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox27.Height = 0.1574803!
        Me.TextBox27.Left = 0!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Style = "text-align: center; "
        Me.TextBox27.Text = "No."
        Me.TextBox27.Top = 2.078133!
        Me.TextBox27.Width = 0.472441!
        '
        'txtAd43
        '
        Me.txtAd43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd43.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd43.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd43.Height = 0.1496063!
        Me.txtAd43.Left = 0.6041668!
        Me.txtAd43.Name = "txtAd43"
        Me.txtAd43.Style = "text-align: center; "
        Me.txtAd43.Text = Nothing
        Me.txtAd43.Top = 2.447523!
        Me.txtAd43.Width = 0.472441!
        '
        'txtAd44
        '
        Me.txtAd44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd44.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd44.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd44.Height = 0.1496063!
        Me.txtAd44.Left = 1.09375!
        Me.txtAd44.Name = "txtAd44"
        Me.txtAd44.Style = "text-align: center; "
        Me.txtAd44.Text = Nothing
        Me.txtAd44.Top = 2.447523!
        Me.txtAd44.Width = 0.472441!
        '
        'txtAd45
        '
        Me.txtAd45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd45.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd45.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd45.Height = 0.1496063!
        Me.txtAd45.Left = 1.583333!
        Me.txtAd45.Name = "txtAd45"
        Me.txtAd45.Style = "text-align: center; "
        Me.txtAd45.Text = Nothing
        Me.txtAd45.Top = 2.447523!
        Me.txtAd45.Width = 0.472441!
        '
        'txtAd46
        '
        Me.txtAd46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd46.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd46.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd46.Height = 0.1496063!
        Me.txtAd46.Left = 2.072917!
        Me.txtAd46.Name = "txtAd46"
        Me.txtAd46.Style = "text-align: center; "
        Me.txtAd46.Text = Nothing
        Me.txtAd46.Top = 2.447523!
        Me.txtAd46.Width = 0.472441!
        '
        'txtAd47
        '
        Me.txtAd47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd47.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd47.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd47.Height = 0.1496063!
        Me.txtAd47.Left = 2.5625!
        Me.txtAd47.Name = "txtAd47"
        Me.txtAd47.Style = "text-align: center; "
        Me.txtAd47.Text = Nothing
        Me.txtAd47.Top = 2.447523!
        Me.txtAd47.Width = 0.472441!
        '
        'txtAd48
        '
        Me.txtAd48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd48.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd48.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd48.Height = 0.1496063!
        Me.txtAd48.Left = 3.052083!
        Me.txtAd48.Name = "txtAd48"
        Me.txtAd48.Style = "text-align: center; "
        Me.txtAd48.Text = Nothing
        Me.txtAd48.Top = 2.447523!
        Me.txtAd48.Width = 0.472441!
        '
        'txtAd49
        '
        Me.txtAd49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd49.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd49.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd49.Height = 0.1496063!
        Me.txtAd49.Left = 3.541667!
        Me.txtAd49.Name = "txtAd49"
        Me.txtAd49.Style = "text-align: center; "
        Me.txtAd49.Text = Nothing
        Me.txtAd49.Top = 2.447523!
        Me.txtAd49.Width = 0.472441!
        '
        'txtAd50
        '
        Me.txtAd50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd50.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd50.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd50.Height = 0.1496063!
        Me.txtAd50.Left = 4.03125!
        Me.txtAd50.Name = "txtAd50"
        Me.txtAd50.Style = "text-align: center; "
        Me.txtAd50.Text = Nothing
        Me.txtAd50.Top = 2.447523!
        Me.txtAd50.Width = 0.472441!
        '
        'txtAd51
        '
        Me.txtAd51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd51.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd51.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd51.Height = 0.1496063!
        Me.txtAd51.Left = 4.520833!
        Me.txtAd51.Name = "txtAd51"
        Me.txtAd51.Style = "text-align: center; "
        Me.txtAd51.Text = Nothing
        Me.txtAd51.Top = 2.447523!
        Me.txtAd51.Width = 0.472441!
        '
        'txtAd52
        '
        Me.txtAd52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd52.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd52.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd52.Height = 0.1496063!
        Me.txtAd52.Left = 5.010417!
        Me.txtAd52.Name = "txtAd52"
        Me.txtAd52.Style = "text-align: center; "
        Me.txtAd52.Text = Nothing
        Me.txtAd52.Top = 2.447523!
        Me.txtAd52.Width = 0.472441!
        '
        'txtAd53
        '
        Me.txtAd53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd53.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd53.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd53.Height = 0.1496063!
        Me.txtAd53.Left = 5.5!
        Me.txtAd53.Name = "txtAd53"
        Me.txtAd53.Style = "text-align: center; "
        Me.txtAd53.Text = Nothing
        Me.txtAd53.Top = 2.447523!
        Me.txtAd53.Width = 0.472441!
        '
        'txtAd54
        '
        Me.txtAd54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd54.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd54.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd54.Height = 0.1496063!
        Me.txtAd54.Left = 5.989583!
        Me.txtAd54.Name = "txtAd54"
        Me.txtAd54.Style = "text-align: center; "
        Me.txtAd54.Text = Nothing
        Me.txtAd54.Top = 2.447523!
        Me.txtAd54.Width = 0.472441!
        '
        'txtAd55
        '
        Me.txtAd55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd55.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd55.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd55.Height = 0.1496063!
        Me.txtAd55.Left = 6.479167!
        Me.txtAd55.Name = "txtAd55"
        Me.txtAd55.Style = "text-align: center; "
        Me.txtAd55.Text = Nothing
        Me.txtAd55.Top = 2.447523!
        Me.txtAd55.Width = 0.472441!
        '
        'txtAd56
        '
        Me.txtAd56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd56.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd56.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd56.Height = 0.1496063!
        Me.txtAd56.Left = 6.96875!
        Me.txtAd56.Name = "txtAd56"
        Me.txtAd56.Style = "text-align: center; "
        Me.txtAd56.Text = Nothing
        Me.txtAd56.Top = 2.447523!
        Me.txtAd56.Width = 0.472441!
        '
        'txtAd57
        '
        Me.txtAd57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd57.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd57.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd57.Height = 0.1496063!
        Me.txtAd57.Left = 7.458333!
        Me.txtAd57.Name = "txtAd57"
        Me.txtAd57.Style = "text-align: center; "
        Me.txtAd57.Text = Nothing
        Me.txtAd57.Top = 2.447523!
        Me.txtAd57.Width = 0.472441!
        '
        'txtAd58
        '
        Me.txtAd58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd58.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd58.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd58.Height = 0.1496063!
        Me.txtAd58.Left = 7.947917!
        Me.txtAd58.Name = "txtAd58"
        Me.txtAd58.Style = "text-align: center; "
        Me.txtAd58.Text = Nothing
        Me.txtAd58.Top = 2.447523!
        Me.txtAd58.Width = 0.472441!
        '
        'txtAd59
        '
        Me.txtAd59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd59.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd59.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd59.Height = 0.1496063!
        Me.txtAd59.Left = 8.437501!
        Me.txtAd59.Name = "txtAd59"
        Me.txtAd59.Style = "text-align: center; "
        Me.txtAd59.Text = Nothing
        Me.txtAd59.Top = 2.447523!
        Me.txtAd59.Width = 0.472441!
        '
        'txtAd60
        '
        Me.txtAd60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd60.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd60.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd60.Height = 0.1496063!
        Me.txtAd60.Left = 8.927084!
        Me.txtAd60.Name = "txtAd60"
        Me.txtAd60.Style = "text-align: center; "
        Me.txtAd60.Text = Nothing
        Me.txtAd60.Top = 2.447523!
        Me.txtAd60.Width = 0.472441!
        '
        'txtAd61
        '
        Me.txtAd61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd61.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd61.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd61.Height = 0.1496063!
        Me.txtAd61.Left = 9.416668!
        Me.txtAd61.Name = "txtAd61"
        Me.txtAd61.Style = "text-align: center; "
        Me.txtAd61.Text = Nothing
        Me.txtAd61.Top = 2.447523!
        Me.txtAd61.Width = 0.472441!
        '
        'txtAd62
        '
        Me.txtAd62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd62.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd62.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd62.Height = 0.1496063!
        Me.txtAd62.Left = 9.906249!
        Me.txtAd62.Name = "txtAd62"
        Me.txtAd62.Style = "text-align: center; "
        Me.txtAd62.Text = Nothing
        Me.txtAd62.Top = 2.447523!
        Me.txtAd62.Width = 0.472441!
        '
        'TextBox50
        '
        Me.TextBox50.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Height = 0.1496063!
        Me.TextBox50.Left = 0!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Style = "text-align: center; "
        Me.TextBox50.Text = "α(d)"
        Me.TextBox50.Top = 2.447523!
        Me.TextBox50.Width = 0.472441!
        '
        'txtAd63
        '
        Me.txtAd63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd63.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd63.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd63.Height = 0.1496063!
        Me.txtAd63.Left = 10.39583!
        Me.txtAd63.Name = "txtAd63"
        Me.txtAd63.Style = "text-align: center; "
        Me.txtAd63.Text = Nothing
        Me.txtAd63.Top = 2.447523!
        Me.txtAd63.Width = 0.472441!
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
        Me.txtPosition3.Height = 0.1574803!
        Me.txtPosition3.Left = 0.6041668!
        Me.txtPosition3.Name = "txtPosition3"
        Me.txtPosition3.Style = "text-align: left; font-size: 10pt; white-space: nowrap; "
        Me.txtPosition3.Text = Nothing
        Me.txtPosition3.Top = 2.273753!
        Me.txtPosition3.Width = 10.26411!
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
        Me.txtJyoutaiNo3.Height = 0.1574803!
        Me.txtJyoutaiNo3.Left = 0!
        Me.txtJyoutaiNo3.Name = "txtJyoutaiNo3"
        Me.txtJyoutaiNo3.Style = "text-align: center; "
        Me.txtJyoutaiNo3.Text = "(@)"
        Me.txtJyoutaiNo3.Top = 2.273753!
        Me.txtJyoutaiNo3.Width = 0.472441!
        '
        'txtAe43
        '
        Me.txtAe43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe43.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe43.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe43.Height = 0.1496063!
        Me.txtAe43.Left = 0.6041668!
        Me.txtAe43.Name = "txtAe43"
        Me.txtAe43.Style = "text-align: center; "
        Me.txtAe43.Text = Nothing
        Me.txtAe43.Top = 2.607086!
        Me.txtAe43.Width = 0.472441!
        '
        'txtAe44
        '
        Me.txtAe44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe44.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe44.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe44.Height = 0.1496063!
        Me.txtAe44.Left = 1.09375!
        Me.txtAe44.Name = "txtAe44"

    End Sub
End Class
