Partial Public Class ARptTUSK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtTNo49.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo49.Height = 0.1574803!
        Me.txtTNo49.Left = 3.541667!
        Me.txtTNo49.Name = "txtTNo49"
        Me.txtTNo49.Style = "text-align: center; "
        Me.txtTNo49.Text = Nothing
        Me.txtTNo49.Top = 1.169816!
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
        Me.txtTNo50.Style = "text-align: center; "
        Me.txtTNo50.Text = Nothing
        Me.txtTNo50.Top = 1.169816!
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
        Me.txtTNo51.Style = "text-align: center; "
        Me.txtTNo51.Text = Nothing
        Me.txtTNo51.Top = 1.169816!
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
        Me.txtTNo52.Style = "text-align: center; "
        Me.txtTNo52.Text = Nothing
        Me.txtTNo52.Top = 1.169816!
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
        Me.txtTNo53.Style = "text-align: center; "
        Me.txtTNo53.Text = Nothing
        Me.txtTNo53.Top = 1.169816!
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
        Me.txtTNo54.Style = "text-align: center; "
        Me.txtTNo54.Text = Nothing
        Me.txtTNo54.Top = 1.169816!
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
        Me.txtTNo55.Style = "text-align: center; "
        Me.txtTNo55.Text = Nothing
        Me.txtTNo55.Top = 1.169816!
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
        Me.txtTNo56.Style = "text-align: center; "
        Me.txtTNo56.Text = Nothing
        Me.txtTNo56.Top = 1.169816!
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
        Me.txtTNo57.Style = "text-align: center; "
        Me.txtTNo57.Text = Nothing
        Me.txtTNo57.Top = 1.169816!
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
        Me.txtTNo58.Style = "text-align: center; "
        Me.txtTNo58.Text = Nothing
        Me.txtTNo58.Top = 1.169816!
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
        Me.txtTNo59.Style = "text-align: center; "
        Me.txtTNo59.Text = Nothing
        Me.txtTNo59.Top = 1.169816!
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
        Me.txtTNo60.Style = "text-align: center; "
        Me.txtTNo60.Text = Nothing
        Me.txtTNo60.Top = 1.169816!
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
        Me.txtTNo61.Style = "text-align: center; "
        Me.txtTNo61.Text = Nothing
        Me.txtTNo61.Top = 1.169816!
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
        Me.txtTNo62.Left = 9.906249!
        Me.txtTNo62.Name = "txtTNo62"
        Me.txtTNo62.Style = "text-align: center; "
        Me.txtTNo62.Text = Nothing
        Me.txtTNo62.Top = 1.169816!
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
        Me.txtTNo63.Style = "text-align: center; "
        Me.txtTNo63.Text = Nothing
        Me.txtTNo63.Top = 1.169816!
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
        Me.Line7.Top = 1.346687!
        Me.Line7.Width = 10.90158!
        Me.Line7.X1 = 0!
        Me.Line7.X2 = 10.90158!
        Me.Line7.Y1 = 1.346687!
        Me.Line7.Y2 = 1.346687!
        '
        'TextBox25
        '
        Me.TextBox25.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Height = 0.1574803!
        Me.TextBox25.Left = 0!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "text-align: center; "
        Me.TextBox25.Text = "No."
        Me.TextBox25.Top = 1.169816!
        Me.TextBox25.Width = 0.472441!
        '
        'txtV43
        '
        Me.txtV43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV43.Border.RightColor = System.Drawing.Color.Black
        Me.txtV43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV43.Border.TopColor = System.Drawing.Color.Black
        Me.txtV43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV43.Height = 0.1574803!
        Me.txtV43.Left = 0.6041668!
        Me.txtV43.Name = "txtV43"
        Me.txtV43.Style = "text-align: center; "
        Me.txtV43.Text = Nothing
        Me.txtV43.Top = 1.539206!
        Me.txtV43.Width = 0.472441!
        '
        'txtV44
        '
        Me.txtV44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV44.Border.RightColor = System.Drawing.Color.Black
        Me.txtV44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV44.Border.TopColor = System.Drawing.Color.Black
        Me.txtV44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV44.Height = 0.1574803!
        Me.txtV44.Left = 1.09375!
        Me.txtV44.Name = "txtV44"
        Me.txtV44.Style = "text-align: center; "
        Me.txtV44.Text = Nothing
        Me.txtV44.Top = 1.539206!
        Me.txtV44.Width = 0.472441!
        '
        'txtV45
        '
        Me.txtV45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV45.Border.RightColor = System.Drawing.Color.Black
        Me.txtV45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV45.Border.TopColor = System.Drawing.Color.Black
        Me.txtV45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV45.Height = 0.1574803!
        Me.txtV45.Left = 1.583333!
        Me.txtV45.Name = "txtV45"
        Me.txtV45.Style = "text-align: center; "
        Me.txtV45.Text = Nothing
        Me.txtV45.Top = 1.539206!
        Me.txtV45.Width = 0.472441!
        '
        'txtV46
        '
        Me.txtV46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV46.Border.RightColor = System.Drawing.Color.Black
        Me.txtV46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV46.Border.TopColor = System.Drawing.Color.Black
        Me.txtV46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV46.Height = 0.1574803!
        Me.txtV46.Left = 2.072917!
        Me.txtV46.Name = "txtV46"
        Me.txtV46.Style = "text-align: center; "
        Me.txtV46.Text = Nothing
        Me.txtV46.Top = 1.539206!
        Me.txtV46.Width = 0.472441!
        '
        'txtV47
        '
        Me.txtV47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV47.Border.RightColor = System.Drawing.Color.Black
        Me.txtV47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV47.Border.TopColor = System.Drawing.Color.Black
        Me.txtV47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV47.Height = 0.1574803!
        Me.txtV47.Left = 2.5625!
        Me.txtV47.Name = "txtV47"
        Me.txtV47.Style = "text-align: center; "
        Me.txtV47.Text = Nothing
        Me.txtV47.Top = 1.539206!
        Me.txtV47.Width = 0.472441!
        '
        'txtV48
        '
        Me.txtV48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV48.Border.RightColor = System.Drawing.Color.Black
        Me.txtV48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV48.Border.TopColor = System.Drawing.Color.Black
        Me.txtV48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV48.Height = 0.1574803!
        Me.txtV48.Left = 3.052083!
        Me.txtV48.Name = "txtV48"
        Me.txtV48.Style = "text-align: center; "
        Me.txtV48.Text = Nothing
        Me.txtV48.Top = 1.539206!
        Me.txtV48.Width = 0.472441!
        '
        'txtV49
        '
        Me.txtV49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV49.Border.RightColor = System.Drawing.Color.Black
        Me.txtV49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV49.Border.TopColor = System.Drawing.Color.Black
        Me.txtV49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV49.Height = 0.1574803!
        Me.txtV49.Left = 3.541667!
        Me.txtV49.Name = "txtV49"
        Me.txtV49.Style = "text-align: center; "
        Me.txtV49.Text = Nothing
        Me.txtV49.Top = 1.539206!
        Me.txtV49.Width = 0.472441!
        '
        'txtV50
        '
        Me.txtV50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV50.Border.RightColor = System.Drawing.Color.Black
        Me.txtV50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV50.Border.TopColor = System.Drawing.Color.Black
        Me.txtV50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV50.Height = 0.1574803!
        Me.txtV50.Left = 4.03125!
        Me.txtV50.Name = "txtV50"
        Me.txtV50.Style = "text-align: center; "
        Me.txtV50.Text = Nothing
        Me.txtV50.Top = 1.539206!
        Me.txtV50.Width = 0.472441!
        '
        'txtV51
        '
        Me.txtV51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV51.Border.RightColor = System.Drawing.Color.Black
        Me.txtV51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV51.Border.TopColor = System.Drawing.Color.Black
        Me.txtV51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV51.Height = 0.1574803!
        Me.txtV51.Left = 4.520833!
        Me.txtV51.Name = "txtV51"
        Me.txtV51.Style = "text-align: center; "
        Me.txtV51.Text = Nothing
        Me.txtV51.Top = 1.539206!
        Me.txtV51.Width = 0.472441!
        '
        'txtV52
        '
        Me.txtV52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV52.Border.RightColor = System.Drawing.Color.Black
        Me.txtV52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV52.Border.TopColor = System.Drawing.Color.Black
        Me.txtV52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV52.Height = 0.1574803!
        Me.txtV52.Left = 5.010417!
        Me.txtV52.Name = "txtV52"
        Me.txtV52.Style = "text-align: center; "
        Me.txtV52.Text = Nothing
        Me.txtV52.Top = 1.539206!
        Me.txtV52.Width = 0.472441!
        '
        'txtV53
        '
        Me.txtV53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV53.Border.RightColor = System.Drawing.Color.Black
        Me.txtV53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV53.Border.TopColor = System.Drawing.Color.Black
        Me.txtV53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV53.Height = 0.1574803!
        Me.txtV53.Left = 5.5!
        Me.txtV53.Name = "txtV53"
        Me.txtV53.Style = "text-align: center; "
        Me.txtV53.Text = Nothing
        Me.txtV53.Top = 1.539206!
        Me.txtV53.Width = 0.472441!
        '
        'txtV54
        '
        Me.txtV54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV54.Border.RightColor = System.Drawing.Color.Black
        Me.txtV54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV54.Border.TopColor = System.Drawing.Color.Black
        Me.txtV54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV54.Height = 0.1574803!
        Me.txtV54.Left = 5.989583!
        Me.txtV54.Name = "txtV54"
        Me.txtV54.Style = "text-align: center; "
        Me.txtV54.Text = Nothing
        Me.txtV54.Top = 1.539206!
        Me.txtV54.Width = 0.472441!
        '
        'txtV55
        '
        Me.txtV55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV55.Border.RightColor = System.Drawing.Color.Black
        Me.txtV55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV55.Border.TopColor = System.Drawing.Color.Black
        Me.txtV55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV55.Height = 0.1574803!
        Me.txtV55.Left = 6.479167!
        Me.txtV55.Name = "txtV55"
        Me.txtV55.Style = "text-align: center; "
        Me.txtV55.Text = Nothing
        Me.txtV55.Top = 1.539206!
        Me.txtV55.Width = 0.472441!
        '
        'txtV56
        '
        Me.txtV56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV56.Border.RightColor = System.Drawing.Color.Black
        Me.txtV56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV56.Border.TopColor = System.Drawing.Color.Black
        Me.txtV56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV56.Height = 0.1574803!
        Me.txtV56.Left = 6.96875!
        Me.txtV56.Name = "txtV56"
        Me.txtV56.Style = "text-align: center; "
        Me.txtV56.Text = Nothing
        Me.txtV56.Top = 1.539206!
        Me.txtV56.Width = 0.472441!
        '
        'txtV57
        '
        Me.txtV57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV57.Border.RightColor = System.Drawing.Color.Black
        Me.txtV57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV57.Border.TopColor = System.Drawing.Color.Black
        Me.txtV57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV57.Height = 0.1574803!
        Me.txtV57.Left = 7.458333!
        Me.txtV57.Name = "txtV57"
        Me.txtV57.Style = "text-align: center; "
        Me.txtV57.Text = Nothing
        Me.txtV57.Top = 1.539206!
        Me.txtV57.Width = 0.472441!
        '
        'txtV58
        '
        Me.txtV58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV58.Border.RightColor = System.Drawing.Color.Black
        Me.txtV58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV58.Border.TopColor = System.Drawing.Color.Black
        Me.txtV58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV58.Height = 0.1574803!
        Me.txtV58.Left = 7.947917!
        Me.txtV58.Name = "txtV58"
        Me.txtV58.Style = "text-align: center; "
        Me.txtV58.Text = Nothing
        Me.txtV58.Top = 1.539206!
        Me.txtV58.Width = 0.472441!
        '
        'txtV59
        '
        Me.txtV59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV59.Border.RightColor = System.Drawing.Color.Black
        Me.txtV59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV59.Border.TopColor = System.Drawing.Color.Black
        Me.txtV59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV59.Height = 0.1574803!
        Me.txtV59.Left = 8.437501!
        Me.txtV59.Name = "txtV59"
        Me.txtV59.Style = "text-align: center; "
        Me.txtV59.Text = Nothing
        Me.txtV59.Top = 1.539206!
        Me.txtV59.Width = 0.472441!
        '
        'txtV60
        '
        Me.txtV60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV60.Border.RightColor = System.Drawing.Color.Black
        Me.txtV60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV60.Border.TopColor = System.Drawing.Color.Black
        Me.txtV60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV60.Height = 0.1574803!
        Me.txtV60.Left = 8.927084!
        Me.txtV60.Name = "txtV60"
        Me.txtV60.Style = "text-align: center; "
        Me.txtV60.Text = Nothing
        Me.txtV60.Top = 1.539206!
        Me.txtV60.Width = 0.472441!
        '
        'txtV61
        '
        Me.txtV61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV61.Border.RightColor = System.Drawing.Color.Black
        Me.txtV61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV61.Border.TopColor = System.Drawing.Color.Black
        Me.txtV61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV61.Height = 0.1574803!
        Me.txtV61.Left = 9.416668!
        Me.txtV61.Name = "txtV61"
        Me.txtV61.Style = "text-align: center; "
        Me.txtV61.Text = Nothing
        Me.txtV61.Top = 1.539206!
        Me.txtV61.Width = 0.472441!
        '
        'txtV62
        '
        Me.txtV62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV62.Border.RightColor = System.Drawing.Color.Black
        Me.txtV62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV62.Border.TopColor = System.Drawing.Color.Black
        Me.txtV62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV62.Height = 0.1574803!
        Me.txtV62.Left = 9.906249!
        Me.txtV62.Name = "txtV62"
        Me.txtV62.Style = "text-align: center; "
        Me.txtV62.Text = Nothing
        Me.txtV62.Top = 1.539206!
        Me.txtV62.Width = 0.472441!
        '
        'TextBox47
        '
        Me.TextBox47.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Height = 0.1574803!
        Me.TextBox47.Left = 0!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Style = "text-align: center; "
        Me.TextBox47.Text = "V"
        Me.TextBox47.Top = 1.539206!
        Me.TextBox47.Width = 0.472441!
        '
        'txtV63
        '
        Me.txtV63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV63.Border.RightColor = System.Drawing.Color.Black
        Me.txtV63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV63.Border.TopColor = System.Drawing.Color.Black
        Me.txtV63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV63.Height = 0.1574803!
        Me.txtV63.Left = 10.39583!
        Me.txtV63.Name = "txtV63"
        Me.txtV63.Style = "text-align: center; "
        Me.txtV63.Text = Nothing
        Me.txtV63.Top = 1.539206!
        Me.txtV63.Width = 0.472441!
        '
        'txtPosition3
        '
        Me.txtPosition3.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.Border.RightColor = System.Drawing.Color.Black
    End Sub

End Class
