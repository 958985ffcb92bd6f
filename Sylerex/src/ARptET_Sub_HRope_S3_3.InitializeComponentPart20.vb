Partial Public Class ARptET_Sub_HRope_S3_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart20()
        Me.txtT1Tse45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse45.Height = 0.1496063!
        Me.txtT1Tse45.Left = 1.583333!
        Me.txtT1Tse45.Name = "txtT1Tse45"
        Me.txtT1Tse45.Style = "text-align: center; "
        Me.txtT1Tse45.Text = Nothing
        Me.txtT1Tse45.Top = 6.078592!
        Me.txtT1Tse45.Width = 0.472441!
        '
        'txtT1Tse46
        '
        Me.txtT1Tse46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse46.Height = 0.1496063!
        Me.txtT1Tse46.Left = 2.072917!
        Me.txtT1Tse46.Name = "txtT1Tse46"
        Me.txtT1Tse46.Style = "text-align: center; "
        Me.txtT1Tse46.Text = Nothing
        Me.txtT1Tse46.Top = 6.078592!
        Me.txtT1Tse46.Width = 0.472441!
        '
        'txtT1Tse47
        '
        Me.txtT1Tse47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse47.Height = 0.1496063!
        Me.txtT1Tse47.Left = 2.5625!
        Me.txtT1Tse47.Name = "txtT1Tse47"
        Me.txtT1Tse47.Style = "text-align: center; "
        Me.txtT1Tse47.Text = Nothing
        Me.txtT1Tse47.Top = 6.078592!
        Me.txtT1Tse47.Width = 0.472441!
        '
        'txtT1Tse48
        '
        Me.txtT1Tse48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse48.Height = 0.1496063!
        Me.txtT1Tse48.Left = 3.052083!
        Me.txtT1Tse48.Name = "txtT1Tse48"
        Me.txtT1Tse48.Style = "text-align: center; "
        Me.txtT1Tse48.Text = Nothing
        Me.txtT1Tse48.Top = 6.078592!
        Me.txtT1Tse48.Width = 0.472441!
        '
        'txtT1Tse49
        '
        Me.txtT1Tse49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse49.Height = 0.1496063!
        Me.txtT1Tse49.Left = 3.541667!
        Me.txtT1Tse49.Name = "txtT1Tse49"
        Me.txtT1Tse49.Style = "text-align: center; "
        Me.txtT1Tse49.Text = Nothing
        Me.txtT1Tse49.Top = 6.078592!
        Me.txtT1Tse49.Width = 0.472441!
        '
        'txtT1Tse50
        '
        Me.txtT1Tse50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse50.Height = 0.1496063!
        Me.txtT1Tse50.Left = 4.03125!
        Me.txtT1Tse50.Name = "txtT1Tse50"
        Me.txtT1Tse50.Style = "text-align: center; "
        Me.txtT1Tse50.Text = Nothing
        Me.txtT1Tse50.Top = 6.078592!
        Me.txtT1Tse50.Width = 0.472441!
        '
        'txtT1Tse51
        '
        Me.txtT1Tse51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse51.Height = 0.1496063!
        Me.txtT1Tse51.Left = 4.520833!
        Me.txtT1Tse51.Name = "txtT1Tse51"
        Me.txtT1Tse51.Style = "text-align: center; "
        Me.txtT1Tse51.Text = Nothing
        Me.txtT1Tse51.Top = 6.078592!
        Me.txtT1Tse51.Width = 0.472441!
        '
        'txtT1Tse52
        '
        Me.txtT1Tse52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse52.Height = 0.1496063!
        Me.txtT1Tse52.Left = 5.010417!
        Me.txtT1Tse52.Name = "txtT1Tse52"
        Me.txtT1Tse52.Style = "text-align: center; "
        Me.txtT1Tse52.Text = Nothing
        Me.txtT1Tse52.Top = 6.078592!
        Me.txtT1Tse52.Width = 0.472441!
        '
        'txtT1Tse53
        '
        Me.txtT1Tse53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse53.Height = 0.1496063!
        Me.txtT1Tse53.Left = 5.5!
        Me.txtT1Tse53.Name = "txtT1Tse53"
        Me.txtT1Tse53.Style = "text-align: center; "
        Me.txtT1Tse53.Text = Nothing
        Me.txtT1Tse53.Top = 6.078592!
        Me.txtT1Tse53.Width = 0.472441!
        '
        'txtT1Tse54
        '
        Me.txtT1Tse54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse54.Height = 0.1496063!
        Me.txtT1Tse54.Left = 5.989583!
        Me.txtT1Tse54.Name = "txtT1Tse54"
        Me.txtT1Tse54.Style = "text-align: center; "
        Me.txtT1Tse54.Text = Nothing
        Me.txtT1Tse54.Top = 6.078592!
        Me.txtT1Tse54.Width = 0.472441!
        '
        'txtT1Tse55
        '
        Me.txtT1Tse55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse55.Height = 0.1496063!
        Me.txtT1Tse55.Left = 6.479167!
        Me.txtT1Tse55.Name = "txtT1Tse55"
        Me.txtT1Tse55.Style = "text-align: center; "
        Me.txtT1Tse55.Text = Nothing
        Me.txtT1Tse55.Top = 6.078592!
        Me.txtT1Tse55.Width = 0.472441!
        '
        'txtT1Tse56
        '
        Me.txtT1Tse56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse56.Height = 0.1496063!
        Me.txtT1Tse56.Left = 6.96875!
        Me.txtT1Tse56.Name = "txtT1Tse56"
        Me.txtT1Tse56.Style = "text-align: center; "
        Me.txtT1Tse56.Text = Nothing
        Me.txtT1Tse56.Top = 6.078592!
        Me.txtT1Tse56.Width = 0.472441!
        '
        'txtT1Tse57
        '
        Me.txtT1Tse57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse57.Height = 0.1496063!
        Me.txtT1Tse57.Left = 7.458333!
        Me.txtT1Tse57.Name = "txtT1Tse57"
        Me.txtT1Tse57.Style = "text-align: center; "
        Me.txtT1Tse57.Text = Nothing
        Me.txtT1Tse57.Top = 6.078592!
        Me.txtT1Tse57.Width = 0.472441!
        '
        'txtT1Tse58
        '
        Me.txtT1Tse58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse58.Height = 0.1496063!
        Me.txtT1Tse58.Left = 7.947917!
        Me.txtT1Tse58.Name = "txtT1Tse58"
        Me.txtT1Tse58.Style = "text-align: center; "
        Me.txtT1Tse58.Text = Nothing
        Me.txtT1Tse58.Top = 6.078592!
        Me.txtT1Tse58.Width = 0.472441!
        '
        'txtT1Tse59
        '
        Me.txtT1Tse59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse59.Height = 0.1496063!
        Me.txtT1Tse59.Left = 8.4375!
        Me.txtT1Tse59.Name = "txtT1Tse59"
        Me.txtT1Tse59.Style = "text-align: center; "
        Me.txtT1Tse59.Text = Nothing
        Me.txtT1Tse59.Top = 6.078592!
        Me.txtT1Tse59.Width = 0.472441!
        '
        'txtT1Tse60
        '
        Me.txtT1Tse60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse60.Height = 0.1496063!
        Me.txtT1Tse60.Left = 8.927083!
        Me.txtT1Tse60.Name = "txtT1Tse60"
        Me.txtT1Tse60.Style = "text-align: center; "
        Me.txtT1Tse60.Text = Nothing
        Me.txtT1Tse60.Top = 6.078592!
        Me.txtT1Tse60.Width = 0.472441!
        '
        'txtT1Tse61
        '
        Me.txtT1Tse61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse61.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse61.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse61.Height = 0.1496063!
        Me.txtT1Tse61.Left = 9.416667!
        Me.txtT1Tse61.Name = "txtT1Tse61"
        Me.txtT1Tse61.Style = "text-align: center; "
        Me.txtT1Tse61.Text = Nothing
        Me.txtT1Tse61.Top = 6.078592!
        Me.txtT1Tse61.Width = 0.472441!
        '
        'txtT1Tse62
        '
        Me.txtT1Tse62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse62.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse62.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse62.Height = 0.1496063!
        Me.txtT1Tse62.Left = 9.90625!
        Me.txtT1Tse62.Name = "txtT1Tse62"
        Me.txtT1Tse62.Style = "text-align: center; "
        Me.txtT1Tse62.Text = Nothing
        Me.txtT1Tse62.Top = 6.078592!
        Me.txtT1Tse62.Width = 0.472441!
        '
        'txtT1Tse63
        '
        Me.txtT1Tse63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse63.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse63.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse63.Height = 0.1496063!
        Me.txtT1Tse63.Left = 10.39583!
        Me.txtT1Tse63.Name = "txtT1Tse63"
        Me.txtT1Tse63.Style = "text-align: center; "
        Me.txtT1Tse63.Text = Nothing
        Me.txtT1Tse63.Top = 6.078592!
        Me.txtT1Tse63.Width = 0.472441!
        '
        'TextBox760
        '
        Me.TextBox760.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox760.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox760.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox760.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox760.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox760.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox760.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox760.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox760.Height = 0.1496063!
        Me.TextBox760.Left = 0!
        Me.TextBox760.Name = "TextBox760"
        Me.TextBox760.Style = "text-align: right; "
        Me.TextBox760.Text = "Tse"
        Me.TextBox760.Top = 6.078592!
        Me.TextBox760.Width = 0.472441!
        '
        'txtT1To41
        '
        Me.txtT1To41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To41.Height = 0.1496063!
        Me.txtT1To41.Left = 0.8437502!
        Me.txtT1To41.Name = "txtT1To41"
        Me.txtT1To41.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To41.Text = Nothing
        Me.txtT1To41.Top = 6.226041!
        Me.txtT1To41.Width = 0.472441!
        '
        'txtT1To42
        '
        Me.txtT1To42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To42.Height = 0.1496063!
        Me.txtT1To42.Left = 1.333333!
        Me.txtT1To42.Name = "txtT1To42"
        Me.txtT1To42.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To42.Text = Nothing
        Me.txtT1To42.Top = 6.226041!
        Me.txtT1To42.Width = 0.472441!
        '
        'txtT1To43
        '
        Me.txtT1To43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To43.Height = 0.1496063!
        Me.txtT1To43.Left = 1.822916!
        Me.txtT1To43.Name = "txtT1To43"
        Me.txtT1To43.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To43.Text = Nothing
        Me.txtT1To43.Top = 6.226041!
        Me.txtT1To43.Width = 0.472441!
        '
        'txtT1To44
        '
        Me.txtT1To44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To44.Height = 0.1496063!
        Me.txtT1To44.Left = 2.3125!
        Me.txtT1To44.Name = "txtT1To44"
        Me.txtT1To44.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To44.Text = Nothing
        Me.txtT1To44.Top = 6.226041!
        Me.txtT1To44.Width = 0.472441!
        '
        'txtT1To45
        '
        Me.txtT1To45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To45.Height = 0.1496063!
        Me.txtT1To45.Left = 2.802083!
        Me.txtT1To45.Name = "txtT1To45"
        Me.txtT1To45.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To45.Text = Nothing
        Me.txtT1To45.Top = 6.226041!
        Me.txtT1To45.Width = 0.472441!
        '
        'txtT1To46
        '
        Me.txtT1To46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To46.Height = 0.1496063!
        Me.txtT1To46.Left = 3.291666!
        Me.txtT1To46.Name = "txtT1To46"
        Me.txtT1To46.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To46.Text = Nothing
        Me.txtT1To46.Top = 6.226041!
        Me.txtT1To46.Width = 0.472441!
        '
        'txtT1To47
        '
        Me.txtT1To47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To47.Height = 0.1496063!
        Me.txtT1To47.Left = 3.78125!
        Me.txtT1To47.Name = "txtT1To47"
        Me.txtT1To47.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To47.Text = Nothing
        Me.txtT1To47.Top = 6.226041!
        Me.txtT1To47.Width = 0.472441!
        '
        'txtT1To48
        '
        Me.txtT1To48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To48.Height = 0.1496063!
        Me.txtT1To48.Left = 4.270833!
        Me.txtT1To48.Name = "txtT1To48"
        Me.txtT1To48.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To48.Text = Nothing
        Me.txtT1To48.Top = 6.226041!
        Me.txtT1To48.Width = 0.472441!
        '
        'txtT1To49
        '
        Me.txtT1To49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To49.Height = 0.1496063!
        Me.txtT1To49.Left = 4.760416!
        Me.txtT1To49.Name = "txtT1To49"
        Me.txtT1To49.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To49.Text = Nothing
        Me.txtT1To49.Top = 6.226041!
        Me.txtT1To49.Width = 0.472441!
        '
        'txtT1To50
        '
        Me.txtT1To50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To50.Height = 0.1496063!
        Me.txtT1To50.Left = 5.25!
        Me.txtT1To50.Name = "txtT1To50"
        Me.txtT1To50.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To50.Text = Nothing
        Me.txtT1To50.Top = 6.226041!
        Me.txtT1To50.Width = 0.472441!
        '
        'txtT1To51
        '
        Me.txtT1To51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To51.Height = 0.1496063!
        Me.txtT1To51.Left = 5.739583!
        Me.txtT1To51.Name = "txtT1To51"
        Me.txtT1To51.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To51.Text = Nothing
        Me.txtT1To51.Top = 6.226041!
        Me.txtT1To51.Width = 0.472441!
        '
        'txtT1To52
        '
        Me.txtT1To52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To52.Height = 0.1496063!
        Me.txtT1To52.Left = 6.229167!
        Me.txtT1To52.Name = "txtT1To52"
        Me.txtT1To52.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To52.Text = Nothing
        Me.txtT1To52.Top = 6.226041!
        Me.txtT1To52.Width = 0.472441!
        '
        'txtT1To53
        '
        Me.txtT1To53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To53.Height = 0.1496063!
        Me.txtT1To53.Left = 6.71875!
        Me.txtT1To53.Name = "txtT1To53"
        Me.txtT1To53.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To53.Text = Nothing
        Me.txtT1To53.Top = 6.226041!
        Me.txtT1To53.Width = 0.472441!
        '
        'txtT1To54
        '
        Me.txtT1To54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To54.Height = 0.1496063!
        Me.txtT1To54.Left = 7.208333!
        Me.txtT1To54.Name = "txtT1To54"
        Me.txtT1To54.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To54.Text = Nothing
        Me.txtT1To54.Top = 6.226041!
        Me.txtT1To54.Width = 0.472441!
        '
        'txtT1To55
        '
        Me.txtT1To55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To55.Height = 0.1496063!
        Me.txtT1To55.Left = 7.697917!
        Me.txtT1To55.Name = "txtT1To55"
        Me.txtT1To55.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To55.Text = Nothing
        Me.txtT1To55.Top = 6.226041!
        Me.txtT1To55.Width = 0.472441!
        '
        'txtT1To56
        '
        Me.txtT1To56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To56.Height = 0.1496063!
        Me.txtT1To56.Left = 8.1875!
        Me.txtT1To56.Name = "txtT1To56"
        Me.txtT1To56.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To56.Text = Nothing
        Me.txtT1To56.Top = 6.226041!
        Me.txtT1To56.Width = 0.472441!
        '
        'txtT1To57
        '
        Me.txtT1To57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To57.Height = 0.1496063!
        Me.txtT1To57.Left = 8.677085!
        Me.txtT1To57.Name = "txtT1To57"
        Me.txtT1To57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To57.Text = Nothing
        Me.txtT1To57.Top = 6.226041!
        Me.txtT1To57.Width = 0.472441!
        '
        'txtT1To58
        '
        Me.txtT1To58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To58.Height = 0.1496063!
        Me.txtT1To58.Left = 9.166668!
        Me.txtT1To58.Name = "txtT1To58"
        Me.txtT1To58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To58.Text = Nothing
        Me.txtT1To58.Top = 6.226041!
        Me.txtT1To58.Width = 0.472441!
        '
        'txtT1To59
        '
        Me.txtT1To59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

#End Region

End Class
