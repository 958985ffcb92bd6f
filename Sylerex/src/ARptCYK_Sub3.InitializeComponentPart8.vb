Partial Public Class ARptCYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.txtTNo44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Height = 0.1574803!
        Me.txtTNo44.Left = 1.09375!
        Me.txtTNo44.Name = "txtTNo44"
        Me.txtTNo44.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo44.Text = Nothing
        Me.txtTNo44.Top = 2.068161!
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
        Me.txtTNo45.Height = 0.1574803!
        Me.txtTNo45.Left = 1.583333!
        Me.txtTNo45.Name = "txtTNo45"
        Me.txtTNo45.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo45.Text = Nothing
        Me.txtTNo45.Top = 2.068161!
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
        Me.txtTNo46.Height = 0.1574803!
        Me.txtTNo46.Left = 2.072917!
        Me.txtTNo46.Name = "txtTNo46"
        Me.txtTNo46.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo46.Text = Nothing
        Me.txtTNo46.Top = 2.068161!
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
        Me.txtTNo47.Height = 0.1574803!
        Me.txtTNo47.Left = 2.5625!
        Me.txtTNo47.Name = "txtTNo47"
        Me.txtTNo47.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo47.Text = Nothing
        Me.txtTNo47.Top = 2.068161!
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
        Me.txtTNo48.Height = 0.1574803!
        Me.txtTNo48.Left = 3.052083!
        Me.txtTNo48.Name = "txtTNo48"
        Me.txtTNo48.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo48.Text = Nothing
        Me.txtTNo48.Top = 2.068161!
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
        Me.txtTNo49.Height = 0.1574803!
        Me.txtTNo49.Left = 3.541667!
        Me.txtTNo49.Name = "txtTNo49"
        Me.txtTNo49.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo49.Text = Nothing
        Me.txtTNo49.Top = 2.068161!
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
        Me.txtTNo50.Height = 0.1574803!
        Me.txtTNo50.Left = 4.03125!
        Me.txtTNo50.Name = "txtTNo50"
        Me.txtTNo50.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo50.Text = Nothing
        Me.txtTNo50.Top = 2.068161!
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
        Me.txtTNo51.Height = 0.1574803!
        Me.txtTNo51.Left = 4.520833!
        Me.txtTNo51.Name = "txtTNo51"
        Me.txtTNo51.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo51.Text = Nothing
        Me.txtTNo51.Top = 2.068161!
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
        Me.txtTNo52.Top = 2.068161!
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
        Me.txtTNo53.Top = 2.068161!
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
        Me.txtTNo54.Top = 2.068161!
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
        Me.txtTNo55.Top = 2.068161!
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
        Me.txtTNo56.Top = 2.068161!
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
        Me.txtTNo57.Top = 2.068161!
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
        Me.txtTNo58.Top = 2.068161!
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
        Me.txtTNo59.Top = 2.068161!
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
        Me.txtTNo60.Top = 2.068161!
        Me.txtTNo60.Width = 0.472441!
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
        Me.Line6.Top = 2.245031!
        Me.Line6.Width = 10.90158!
        Me.Line6.X1 = 0.0!
        Me.Line6.X2 = 10.90158!
        Me.Line6.Y1 = 2.245031!
        Me.Line6.Y2 = 2.245031!
        '
        'TextBox22
        '
        Me.TextBox22.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Height = 0.1574803!
        Me.TextBox22.Left = 0.0!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "text-align: center; "
        Me.TextBox22.Text = "No."
        Me.TextBox22.Top = 2.068161!
        Me.TextBox22.Width = 0.472441!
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
        Me.txtTNo61.Top = 2.068161!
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
        Me.txtTNo62.Top = 2.068161!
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
        Me.txtTNo63.Top = 2.068161!
        Me.txtTNo63.Width = 0.472441!
        '
        'txtT41
        '
        Me.txtT41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT41.Height = 0.1496063!
        Me.txtT41.Left = 0.8437502!
        Me.txtT41.Name = "txtT41"
        Me.txtT41.Style = "text-align: center; "
        Me.txtT41.Text = Nothing
        Me.txtT41.Top = 2.447967!
        Me.txtT41.Width = 0.472441!
        '
        'txtT42
        '
        Me.txtT42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT42.Height = 0.1496063!
        Me.txtT42.Left = 1.333333!
        Me.txtT42.Name = "txtT42"
        Me.txtT42.Style = "text-align: center; "
        Me.txtT42.Text = Nothing
        Me.txtT42.Top = 2.447967!
        Me.txtT42.Width = 0.472441!
        '
        'txtT43
        '
        Me.txtT43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT43.Height = 0.1496063!
        Me.txtT43.Left = 1.822916!
        Me.txtT43.Name = "txtT43"
        Me.txtT43.Style = "text-align: center; "
        Me.txtT43.Text = Nothing
        Me.txtT43.Top = 2.447967!
        Me.txtT43.Width = 0.472441!
        '
        'txtT44
        '
        Me.txtT44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT44.Height = 0.1496063!
        Me.txtT44.Left = 2.3125!
        Me.txtT44.Name = "txtT44"
        Me.txtT44.Style = "text-align: center; "
        Me.txtT44.Text = Nothing
        Me.txtT44.Top = 2.447967!
        Me.txtT44.Width = 0.472441!
        '
        'txtT45
        '
        Me.txtT45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT45.Height = 0.1496063!
        Me.txtT45.Left = 2.802083!
        Me.txtT45.Name = "txtT45"
        Me.txtT45.Style = "text-align: center; "
        Me.txtT45.Text = Nothing
        Me.txtT45.Top = 2.447967!
        Me.txtT45.Width = 0.472441!
        '
        'txtT46
        '
        Me.txtT46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT46.Height = 0.1496063!
        Me.txtT46.Left = 3.291666!
        Me.txtT46.Name = "txtT46"
        Me.txtT46.Style = "text-align: center; "
        Me.txtT46.Text = Nothing
        Me.txtT46.Top = 2.447967!
        Me.txtT46.Width = 0.472441!
        '
        'txtT47
        '
        Me.txtT47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT47.Height = 0.1496063!
        Me.txtT47.Left = 3.78125!
        Me.txtT47.Name = "txtT47"
        Me.txtT47.Style = "text-align: center; "
        Me.txtT47.Text = Nothing
        Me.txtT47.Top = 2.447967!
        Me.txtT47.Width = 0.472441!
        '
        'txtT48
        '
        Me.txtT48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT48.Height = 0.1496063!
        Me.txtT48.Left = 4.270833!
        Me.txtT48.Name = "txtT48"
        Me.txtT48.Style = "text-align: center; "
        Me.txtT48.Text = Nothing
        Me.txtT48.Top = 2.447967!
        Me.txtT48.Width = 0.472441!
        '
        'txtT49
        '
        Me.txtT49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT49.Height = 0.1496063!
        Me.txtT49.Left = 4.760416!
        Me.txtT49.Name = "txtT49"
        Me.txtT49.Style = "text-align: center; "
        Me.txtT49.Text = Nothing
        Me.txtT49.Top = 2.447967!
        Me.txtT49.Width = 0.472441!
        '
        'txtT50
        '
        Me.txtT50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT50.Height = 0.1496063!
        Me.txtT50.Left = 5.25!
        Me.txtT50.Name = "txtT50"
        Me.txtT50.Style = "text-align: center; "
        Me.txtT50.Text = Nothing
        Me.txtT50.Top = 2.447967!
        Me.txtT50.Width = 0.472441!
        '
        'txtT51
        '
        Me.txtT51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT51.Height = 0.1496063!
        Me.txtT51.Left = 5.739583!
        Me.txtT51.Name = "txtT51"
        Me.txtT51.Style = "text-align: center; "
        Me.txtT51.Text = Nothing
        Me.txtT51.Top = 2.447967!
        Me.txtT51.Width = 0.472441!
        '
        'txtT52
        '
        Me.txtT52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT52.Height = 0.1496063!
        Me.txtT52.Left = 6.229167!
        Me.txtT52.Name = "txtT52"
        Me.txtT52.Style = "text-align: center; "
        Me.txtT52.Text = Nothing
        Me.txtT52.Top = 2.447967!
        Me.txtT52.Width = 0.472441!
        '
        'txtT53
        '
        Me.txtT53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT53.Height = 0.1496063!
        Me.txtT53.Left = 6.71875!
        Me.txtT53.Name = "txtT53"
        Me.txtT53.Style = "text-align: center; "
        Me.txtT53.Text = Nothing
        Me.txtT53.Top = 2.447967!
        Me.txtT53.Width = 0.472441!
        '
        'txtT54
        '
        Me.txtT54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT54.Height = 0.1496063!
        Me.txtT54.Left = 7.208333!
        Me.txtT54.Name = "txtT54"
        Me.txtT54.Style = "text-align: center; "
        Me.txtT54.Text = Nothing
        Me.txtT54.Top = 2.447967!
        Me.txtT54.Width = 0.472441!
        '
        'txtT55
        '
        Me.txtT55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT55.Height = 0.1496063!
        Me.txtT55.Left = 7.697917!
        Me.txtT55.Name = "txtT55"
        Me.txtT55.Style = "text-align: center; "
        Me.txtT55.Text = Nothing
        Me.txtT55.Top = 2.447967!
        Me.txtT55.Width = 0.472441!
        '
        'txtT56
        '
        Me.txtT56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT56.Height = 0.1496063!
        Me.txtT56.Left = 8.1875!
        Me.txtT56.Name = "txtT56"
        Me.txtT56.Style = "text-align: center; "
        Me.txtT56.Text = Nothing
        Me.txtT56.Top = 2.447967!
        Me.txtT56.Width = 0.472441!
        '
        'txtT57
        '
        Me.txtT57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT57.Height = 0.1496063!
        Me.txtT57.Left = 8.677085!
        Me.txtT57.Name = "txtT57"
        Me.txtT57.Style = "text-align: center; "
        Me.txtT57.Text = Nothing
        Me.txtT57.Top = 2.447967!
        Me.txtT57.Width = 0.472441!
        '
        'txtT58
        '
        Me.txtT58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT58.Height = 0.1496063!
        Me.txtT58.Left = 9.166668!
        Me.txtT58.Name = "txtT58"
        Me.txtT58.Style = "text-align: center; "
        Me.txtT58.Text = Nothing
        Me.txtT58.Top = 2.447967!
        Me.txtT58.Width = 0.472441!
        '
        'txtT59
        '
        Me.txtT59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub
End Class
