Partial Public Class ARptET_Sub_HRope_S3_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "ActiveReport Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart30()
        Me.txtT3Tse45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse45.Height = 0.1496063!
        Me.txtT3Tse45.Left = 1.583333!
        Me.txtT3Tse45.Name = "txtT3Tse45"
        Me.txtT3Tse45.Style = "text-align: center; "
        Me.txtT3Tse45.Text = Nothing
        Me.txtT3Tse45.Top = 7.673211!
        Me.txtT3Tse45.Width = 0.472441!
        '
        'txtT3Tse46
        '
        Me.txtT3Tse46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse46.Height = 0.1496063!
        Me.txtT3Tse46.Left = 2.072917!
        Me.txtT3Tse46.Name = "txtT3Tse46"
        Me.txtT3Tse46.Style = "text-align: center; "
        Me.txtT3Tse46.Text = Nothing
        Me.txtT3Tse46.Top = 7.673211!
        Me.txtT3Tse46.Width = 0.472441!
        '
        'txtT3Tse47
        '
        Me.txtT3Tse47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse47.Height = 0.1496063!
        Me.txtT3Tse47.Left = 2.5625!
        Me.txtT3Tse47.Name = "txtT3Tse47"
        Me.txtT3Tse47.Style = "text-align: center; "
        Me.txtT3Tse47.Text = Nothing
        Me.txtT3Tse47.Top = 7.673211!
        Me.txtT3Tse47.Width = 0.472441!
        '
        'txtT3Tse48
        '
        Me.txtT3Tse48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse48.Height = 0.1496063!
        Me.txtT3Tse48.Left = 3.052083!
        Me.txtT3Tse48.Name = "txtT3Tse48"
        Me.txtT3Tse48.Style = "text-align: center; "
        Me.txtT3Tse48.Text = Nothing
        Me.txtT3Tse48.Top = 7.673211!
        Me.txtT3Tse48.Width = 0.472441!
        '
        'txtT3Tse49
        '
        Me.txtT3Tse49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse49.Height = 0.1496063!
        Me.txtT3Tse49.Left = 3.541667!
        Me.txtT3Tse49.Name = "txtT3Tse49"
        Me.txtT3Tse49.Style = "text-align: center; "
        Me.txtT3Tse49.Text = Nothing
        Me.txtT3Tse49.Top = 7.673211!
        Me.txtT3Tse49.Width = 0.472441!
        '
        'txtT3Tse50
        '
        Me.txtT3Tse50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse50.Height = 0.1496063!
        Me.txtT3Tse50.Left = 4.03125!
        Me.txtT3Tse50.Name = "txtT3Tse50"
        Me.txtT3Tse50.Style = "text-align: center; "
        Me.txtT3Tse50.Text = Nothing
        Me.txtT3Tse50.Top = 7.673211!
        Me.txtT3Tse50.Width = 0.472441!
        '
        'txtT3Tse51
        '
        Me.txtT3Tse51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse51.Height = 0.1496063!
        Me.txtT3Tse51.Left = 4.520833!
        Me.txtT3Tse51.Name = "txtT3Tse51"
        Me.txtT3Tse51.Style = "text-align: center; "
        Me.txtT3Tse51.Text = Nothing
        Me.txtT3Tse51.Top = 7.673211!
        Me.txtT3Tse51.Width = 0.472441!
        '
        'txtT3Tse52
        '
        Me.txtT3Tse52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse52.Height = 0.1496063!
        Me.txtT3Tse52.Left = 5.010417!
        Me.txtT3Tse52.Name = "txtT3Tse52"
        Me.txtT3Tse52.Style = "text-align: center; "
        Me.txtT3Tse52.Text = Nothing
        Me.txtT3Tse52.Top = 7.673211!
        Me.txtT3Tse52.Width = 0.472441!
        '
        'txtT3Tse53
        '
        Me.txtT3Tse53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse53.Height = 0.1496063!
        Me.txtT3Tse53.Left = 5.5!
        Me.txtT3Tse53.Name = "txtT3Tse53"
        Me.txtT3Tse53.Style = "text-align: center; "
        Me.txtT3Tse53.Text = Nothing
        Me.txtT3Tse53.Top = 7.673211!
        Me.txtT3Tse53.Width = 0.472441!
        '
        'txtT3Tse54
        '
        Me.txtT3Tse54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse54.Height = 0.1496063!
        Me.txtT3Tse54.Left = 5.989583!
        Me.txtT3Tse54.Name = "txtT3Tse54"
        Me.txtT3Tse54.Style = "text-align: center; "
        Me.txtT3Tse54.Text = Nothing
        Me.txtT3Tse54.Top = 7.673211!
        Me.txtT3Tse54.Width = 0.472441!
        '
        'txtT3Tse55
        '
        Me.txtT3Tse55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse55.Height = 0.1496063!
        Me.txtT3Tse55.Left = 6.479167!
        Me.txtT3Tse55.Name = "txtT3Tse55"
        Me.txtT3Tse55.Style = "text-align: center; "
        Me.txtT3Tse55.Text = Nothing
        Me.txtT3Tse55.Top = 7.673211!
        Me.txtT3Tse55.Width = 0.472441!
        '
        'txtT3Tse56
        '
        Me.txtT3Tse56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse56.Height = 0.1496063!
        Me.txtT3Tse56.Left = 6.96875!
        Me.txtT3Tse56.Name = "txtT3Tse56"
        Me.txtT3Tse56.Style = "text-align: center; "
        Me.txtT3Tse56.Text = Nothing
        Me.txtT3Tse56.Top = 7.673211!
        Me.txtT3Tse56.Width = 0.472441!
        '
        'txtT3Tse57
        '
        Me.txtT3Tse57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse57.Height = 0.1496063!
        Me.txtT3Tse57.Left = 7.458333!
        Me.txtT3Tse57.Name = "txtT3Tse57"
        Me.txtT3Tse57.Style = "text-align: center; "
        Me.txtT3Tse57.Text = Nothing
        Me.txtT3Tse57.Top = 7.673211!
        Me.txtT3Tse57.Width = 0.472441!
        '
        'txtT3Tse58
        '
        Me.txtT3Tse58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse58.Height = 0.1496063!
        Me.txtT3Tse58.Left = 7.947917!
        Me.txtT3Tse58.Name = "txtT3Tse58"
        Me.txtT3Tse58.Style = "text-align: center; "
        Me.txtT3Tse58.Text = Nothing
        Me.txtT3Tse58.Top = 7.673211!
        Me.txtT3Tse58.Width = 0.472441!
        '
        'txtT3Tse59
        '
        Me.txtT3Tse59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse59.Height = 0.1496063!
        Me.txtT3Tse59.Left = 8.4375!
        Me.txtT3Tse59.Name = "txtT3Tse59"
        Me.txtT3Tse59.Style = "text-align: center; "
        Me.txtT3Tse59.Text = Nothing
        Me.txtT3Tse59.Top = 7.673211!
        Me.txtT3Tse59.Width = 0.472441!
        '
        'txtT3Tse60
        '
        Me.txtT3Tse60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse60.Height = 0.1496063!
        Me.txtT3Tse60.Left = 8.927083!
        Me.txtT3Tse60.Name = "txtT3Tse60"
        Me.txtT3Tse60.Style = "text-align: center; "
        Me.txtT3Tse60.Text = Nothing
        Me.txtT3Tse60.Top = 7.673211!
        Me.txtT3Tse60.Width = 0.472441!
        '
        'txtT3Tse61
        '
        Me.txtT3Tse61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse61.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse61.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse61.Height = 0.1496063!
        Me.txtT3Tse61.Left = 9.416667!
        Me.txtT3Tse61.Name = "txtT3Tse61"
        Me.txtT3Tse61.Style = "text-align: center; "
        Me.txtT3Tse61.Text = Nothing
        Me.txtT3Tse61.Top = 7.673211!
        Me.txtT3Tse61.Width = 0.472441!
        '
        'txtT3Tse62
        '
        Me.txtT3Tse62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse62.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse62.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse62.Height = 0.1496063!
        Me.txtT3Tse62.Left = 9.90625!
        Me.txtT3Tse62.Name = "txtT3Tse62"
        Me.txtT3Tse62.Style = "text-align: center; "
        Me.txtT3Tse62.Text = Nothing
        Me.txtT3Tse62.Top = 7.673211!
        Me.txtT3Tse62.Width = 0.472441!
        '
        'txtT3Tse63
        '
        Me.txtT3Tse63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse63.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse63.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse63.Height = 0.1496063!
        Me.txtT3Tse63.Left = 10.39583!
        Me.txtT3Tse63.Name = "txtT3Tse63"
        Me.txtT3Tse63.Style = "text-align: center; "
        Me.txtT3Tse63.Text = Nothing
        Me.txtT3Tse63.Top = 7.673211!
        Me.txtT3Tse63.Width = 0.472441!
        '
        'TextBox932
        '
        Me.TextBox932.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox932.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox932.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox932.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox932.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox932.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox932.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox932.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox932.Height = 0.1496063!
        Me.TextBox932.Left = 0!
        Me.TextBox932.Name = "TextBox932"
        Me.TextBox932.Style = "text-align: right; "
        Me.TextBox932.Text = "Tse"
        Me.TextBox932.Top = 7.673211!
        Me.TextBox932.Width = 0.472441!
        '
        'txtT3To41
        '
        Me.txtT3To41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To41.Height = 0.1496063!
        Me.txtT3To41.Left = 0.8437502!
        Me.txtT3To41.Name = "txtT3To41"
        Me.txtT3To41.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To41.Text = Nothing
        Me.txtT3To41.Top = 7.820661!
        Me.txtT3To41.Width = 0.472441!
        '
        'txtT3To42
        '
        Me.txtT3To42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To42.Height = 0.1496063!
        Me.txtT3To42.Left = 1.333333!
        Me.txtT3To42.Name = "txtT3To42"
        Me.txtT3To42.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To42.Text = Nothing
        Me.txtT3To42.Top = 7.820661!
        Me.txtT3To42.Width = 0.472441!
        '
        'txtT3To43
        '
        Me.txtT3To43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To43.Height = 0.1496063!
        Me.txtT3To43.Left = 1.822916!
        Me.txtT3To43.Name = "txtT3To43"
        Me.txtT3To43.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To43.Text = Nothing
        Me.txtT3To43.Top = 7.820661!
        Me.txtT3To43.Width = 0.472441!
        '
        'txtT3To44
        '
        Me.txtT3To44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To44.Height = 0.1496063!
        Me.txtT3To44.Left = 2.3125!
        Me.txtT3To44.Name = "txtT3To44"
        Me.txtT3To44.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To44.Text = Nothing
        Me.txtT3To44.Top = 7.820661!
        Me.txtT3To44.Width = 0.472441!
        '
        'txtT3To45
        '
        Me.txtT3To45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To45.Height = 0.1496063!
        Me.txtT3To45.Left = 2.802083!
        Me.txtT3To45.Name = "txtT3To45"
        Me.txtT3To45.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To45.Text = Nothing
        Me.txtT3To45.Top = 7.820661!
        Me.txtT3To45.Width = 0.472441!
        '
        'txtT3To46
        '
        Me.txtT3To46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To46.Height = 0.1496063!
        Me.txtT3To46.Left = 3.291666!
        Me.txtT3To46.Name = "txtT3To46"
        Me.txtT3To46.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To46.Text = Nothing
        Me.txtT3To46.Top = 7.820661!
        Me.txtT3To46.Width = 0.472441!
        '
        'txtT3To47
        '
        Me.txtT3To47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To47.Height = 0.1496063!
        Me.txtT3To47.Left = 3.78125!
        Me.txtT3To47.Name = "txtT3To47"
        Me.txtT3To47.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To47.Text = Nothing
        Me.txtT3To47.Top = 7.820661!
        Me.txtT3To47.Width = 0.472441!
        '
        'txtT3To48
        '
        Me.txtT3To48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To48.Height = 0.1496063!
        Me.txtT3To48.Left = 4.270833!
        Me.txtT3To48.Name = "txtT3To48"
        Me.txtT3To48.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To48.Text = Nothing
        Me.txtT3To48.Top = 7.820661!
        Me.txtT3To48.Width = 0.472441!
        '
        'txtT3To49
        '
        Me.txtT3To49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To49.Height = 0.1496063!
        Me.txtT3To49.Left = 4.760416!
        Me.txtT3To49.Name = "txtT3To49"
        Me.txtT3To49.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To49.Text = Nothing
        Me.txtT3To49.Top = 7.820661!
        Me.txtT3To49.Width = 0.472441!
        '
        'txtT3To50
        '
        Me.txtT3To50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To50.Height = 0.1496063!
        Me.txtT3To50.Left = 5.25!
        Me.txtT3To50.Name = "txtT3To50"
        Me.txtT3To50.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To50.Text = Nothing
        Me.txtT3To50.Top = 7.820661!
        Me.txtT3To50.Width = 0.472441!
        '
        'txtT3To51
        '
        Me.txtT3To51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To51.Height = 0.1496063!
        Me.txtT3To51.Left = 5.739583!
        Me.txtT3To51.Name = "txtT3To51"
        Me.txtT3To51.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To51.Text = Nothing
        Me.txtT3To51.Top = 7.820661!
        Me.txtT3To51.Width = 0.472441!
        '
        'txtT3To52
        '
        Me.txtT3To52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To52.Height = 0.1496063!
        Me.txtT3To52.Left = 6.229167!
        Me.txtT3To52.Name = "txtT3To52"
        Me.txtT3To52.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To52.Text = Nothing
        Me.txtT3To52.Top = 7.820661!
        Me.txtT3To52.Width = 0.472441!
        '
        'txtT3To53
        '
        Me.txtT3To53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To53.Height = 0.1496063!
        Me.txtT3To53.Left = 6.71875!
        Me.txtT3To53.Name = "txtT3To53"
        Me.txtT3To53.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To53.Text = Nothing
        Me.txtT3To53.Top = 7.820661!
        Me.txtT3To53.Width = 0.472441!
        '
        'txtT3To54
        '
        Me.txtT3To54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To54.Height = 0.1496063!
        Me.txtT3To54.Left = 7.208333!
        Me.txtT3To54.Name = "txtT3To54"
        Me.txtT3To54.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To54.Text = Nothing
        Me.txtT3To54.Top = 7.820661!
        Me.txtT3To54.Width = 0.472441!
        '
        'txtT3To55
        '
        Me.txtT3To55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To55.Height = 0.1496063!
        Me.txtT3To55.Left = 7.697917!
        Me.txtT3To55.Name = "txtT3To55"
        Me.txtT3To55.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To55.Text = Nothing
        Me.txtT3To55.Top = 7.820661!
        Me.txtT3To55.Width = 0.472441!
        '
        'txtT3To56
        '
        Me.txtT3To56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To56.Height = 0.1496063!
        Me.txtT3To56.Left = 8.1875!
        Me.txtT3To56.Name = "txtT3To56"
        Me.txtT3To56.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To56.Text = Nothing
        Me.txtT3To56.Top = 7.820661!
        Me.txtT3To56.Width = 0.472441!
        '
        'txtT3To57
        '
        Me.txtT3To57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To57.Height = 0.1496063!
        Me.txtT3To57.Left = 8.677085!
        Me.txtT3To57.Name = "txtT3To57"
        Me.txtT3To57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To57.Text = Nothing
        Me.txtT3To57.Top = 7.820661!
        Me.txtT3To57.Width = 0.472441!
        '
        'txtT3To58
        '
        Me.txtT3To58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To58.Height = 0.1496063!
        Me.txtT3To58.Left = 9.166668!
        Me.txtT3To58.Name = "txtT3To58"
        Me.txtT3To58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To58.Text = Nothing
        Me.txtT3To58.Top = 7.820661!
        Me.txtT3To58.Width = 0.472441!
        '
        'txtT3To59
        '
        Me.txtT3To59.Border.BottomColor = System.Drawing.Color.Black
    End Sub
#End Region

End Class
