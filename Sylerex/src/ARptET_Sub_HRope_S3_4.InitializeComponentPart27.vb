Partial Public Class ARptET_Sub_HRope_S3_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        Me.txtT1Dip57.Width = 0.472441F
        '
        'txtT1Dip58
        '
        Me.txtT1Dip58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip58.Height = 0.1496063F
        Me.txtT1Dip58.Left = 9.166668F
        Me.txtT1Dip58.Name = "txtT1Dip58"
        Me.txtT1Dip58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip58.Text = Nothing
        Me.txtT1Dip58.Top = 6.73398F
        Me.txtT1Dip58.Width = 0.472441F
        '
        'txtT1Dip59
        '
        Me.txtT1Dip59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip59.Height = 0.1496063F
        Me.txtT1Dip59.Left = 9.656251F
        Me.txtT1Dip59.Name = "txtT1Dip59"
        Me.txtT1Dip59.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip59.Text = Nothing
        Me.txtT1Dip59.Top = 6.73398F
        Me.txtT1Dip59.Width = 0.472441F
        '
        'txtT1Dip60
        '
        Me.txtT1Dip60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip60.Height = 0.1496063F
        Me.txtT1Dip60.Left = 10.14583F
        Me.txtT1Dip60.Name = "txtT1Dip60"
        Me.txtT1Dip60.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip60.Text = Nothing
        Me.txtT1Dip60.Top = 6.73398F
        Me.txtT1Dip60.Width = 0.472441F
        '
        'TextBox802
        '
        Me.TextBox802.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox802.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox802.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox802.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox802.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox802.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox802.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox802.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox802.Height = 0.1496063F
        Me.TextBox802.Left = 0.0F
        Me.TextBox802.Name = "TextBox802"
        Me.TextBox802.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox802.Text = "DIP"
        Me.TextBox802.Top = 6.73398F
        Me.TextBox802.Width = 0.472441F
        '
        'txtT2Tsd43
        '
        Me.txtT2Tsd43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd43.Height = 0.1496063F
        Me.txtT2Tsd43.Left = 0.6041667F
        Me.txtT2Tsd43.Name = "txtT2Tsd43"
        Me.txtT2Tsd43.Style = "text-align: center; "
        Me.txtT2Tsd43.Text = Nothing
        Me.txtT2Tsd43.Top = 6.896087F
        Me.txtT2Tsd43.Width = 0.472441F
        '
        'txtT2Tsd44
        '
        Me.txtT2Tsd44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd44.Height = 0.1496063F
        Me.txtT2Tsd44.Left = 1.09375F
        Me.txtT2Tsd44.Name = "txtT2Tsd44"
        Me.txtT2Tsd44.Style = "text-align: center; "
        Me.txtT2Tsd44.Text = Nothing
        Me.txtT2Tsd44.Top = 6.896087F
        Me.txtT2Tsd44.Width = 0.472441F
        '
        'txtT2Tsd45
        '
        Me.txtT2Tsd45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd45.Height = 0.1496063F
        Me.txtT2Tsd45.Left = 1.583333F
        Me.txtT2Tsd45.Name = "txtT2Tsd45"
        Me.txtT2Tsd45.Style = "text-align: center; "
        Me.txtT2Tsd45.Text = Nothing
        Me.txtT2Tsd45.Top = 6.896087F
        Me.txtT2Tsd45.Width = 0.472441F
        '
        'txtT2Tsd46
        '
        Me.txtT2Tsd46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd46.Height = 0.1496063F
        Me.txtT2Tsd46.Left = 2.072917F
        Me.txtT2Tsd46.Name = "txtT2Tsd46"
        Me.txtT2Tsd46.Style = "text-align: center; "
        Me.txtT2Tsd46.Text = Nothing
        Me.txtT2Tsd46.Top = 6.896087F
        Me.txtT2Tsd46.Width = 0.472441F
        '
        'txtT2Tsd47
        '
        Me.txtT2Tsd47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd47.Height = 0.1496063F
        Me.txtT2Tsd47.Left = 2.5625F
        Me.txtT2Tsd47.Name = "txtT2Tsd47"
        Me.txtT2Tsd47.Style = "text-align: center; "
        Me.txtT2Tsd47.Text = Nothing
        Me.txtT2Tsd47.Top = 6.896087F
        Me.txtT2Tsd47.Width = 0.472441F
        '
        'txtT2Tsd48
        '
        Me.txtT2Tsd48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd48.Height = 0.1496063F
        Me.txtT2Tsd48.Left = 3.052083F
        Me.txtT2Tsd48.Name = "txtT2Tsd48"
        Me.txtT2Tsd48.Style = "text-align: center; "
        Me.txtT2Tsd48.Text = Nothing
        Me.txtT2Tsd48.Top = 6.896087F
        Me.txtT2Tsd48.Width = 0.472441F
        '
        'txtT2Tsd49
        '
        Me.txtT2Tsd49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd49.Height = 0.1496063F
        Me.txtT2Tsd49.Left = 3.541667F
        Me.txtT2Tsd49.Name = "txtT2Tsd49"
        Me.txtT2Tsd49.Style = "text-align: center; "
        Me.txtT2Tsd49.Text = Nothing
        Me.txtT2Tsd49.Top = 6.896087F
        Me.txtT2Tsd49.Width = 0.472441F
        '
        'txtT2Tsd50
        '
        Me.txtT2Tsd50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd50.Height = 0.1496063F
        Me.txtT2Tsd50.Left = 4.03125F
        Me.txtT2Tsd50.Name = "txtT2Tsd50"
        Me.txtT2Tsd50.Style = "text-align: center; "
        Me.txtT2Tsd50.Text = Nothing
        Me.txtT2Tsd50.Top = 6.896087F
        Me.txtT2Tsd50.Width = 0.472441F
        '
        'txtT2Tsd51
        '
        Me.txtT2Tsd51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd51.Height = 0.1496063F
        Me.txtT2Tsd51.Left = 4.520833F
        Me.txtT2Tsd51.Name = "txtT2Tsd51"
        Me.txtT2Tsd51.Style = "text-align: center; "
        Me.txtT2Tsd51.Text = Nothing
        Me.txtT2Tsd51.Top = 6.896087F
        Me.txtT2Tsd51.Width = 0.472441F
        '
        'txtT2Tsd52
        '
        Me.txtT2Tsd52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd52.Height = 0.1496063F
        Me.txtT2Tsd52.Left = 5.010417F
        Me.txtT2Tsd52.Name = "txtT2Tsd52"
        Me.txtT2Tsd52.Style = "text-align: center; "
        Me.txtT2Tsd52.Text = Nothing
        Me.txtT2Tsd52.Top = 6.896087F
        Me.txtT2Tsd52.Width = 0.472441F
        '
        'txtT2Tsd53
        '
        Me.txtT2Tsd53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd53.Height = 0.1496063F
        Me.txtT2Tsd53.Left = 5.5F
        Me.txtT2Tsd53.Name = "txtT2Tsd53"
        Me.txtT2Tsd53.Style = "text-align: center; "
        Me.txtT2Tsd53.Text = Nothing
        Me.txtT2Tsd53.Top = 6.896087F
        Me.txtT2Tsd53.Width = 0.472441F
        '
        'txtT2Tsd54
        '
        Me.txtT2Tsd54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd54.Height = 0.1496063F
        Me.txtT2Tsd54.Left = 5.989583F
        Me.txtT2Tsd54.Name = "txtT2Tsd54"
        Me.txtT2Tsd54.Style = "text-align: center; "
        Me.txtT2Tsd54.Text = Nothing
        Me.txtT2Tsd54.Top = 6.896087F
        Me.txtT2Tsd54.Width = 0.472441F
        '
        'txtT2Tsd55
        '
        Me.txtT2Tsd55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd55.Height = 0.1496063F
        Me.txtT2Tsd55.Left = 6.479167F
        Me.txtT2Tsd55.Name = "txtT2Tsd55"
        Me.txtT2Tsd55.Style = "text-align: center; "
        Me.txtT2Tsd55.Text = Nothing
        Me.txtT2Tsd55.Top = 6.896087F
        Me.txtT2Tsd55.Width = 0.472441F
        '
        'txtT2Tsd56
        '
        Me.txtT2Tsd56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd56.Height = 0.1496063F
        Me.txtT2Tsd56.Left = 6.96875F
        Me.txtT2Tsd56.Name = "txtT2Tsd56"
        Me.txtT2Tsd56.Style = "text-align: center; "
        Me.txtT2Tsd56.Text = Nothing
        Me.txtT2Tsd56.Top = 6.896087F
        Me.txtT2Tsd56.Width = 0.472441F
        '
        'txtT2Tsd57
        '
        Me.txtT2Tsd57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd57.Height = 0.1496063F
        Me.txtT2Tsd57.Left = 7.458333F
        Me.txtT2Tsd57.Name = "txtT2Tsd57"
        Me.txtT2Tsd57.Style = "text-align: center; "
        Me.txtT2Tsd57.Text = Nothing
        Me.txtT2Tsd57.Top = 6.896087F
        Me.txtT2Tsd57.Width = 0.472441F
        '
        'txtT2Tsd58
        '
        Me.txtT2Tsd58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd58.Height = 0.1496063F
        Me.txtT2Tsd58.Left = 7.947917F
        Me.txtT2Tsd58.Name = "txtT2Tsd58"
        Me.txtT2Tsd58.Style = "text-align: center; "
        Me.txtT2Tsd58.Text = Nothing
        Me.txtT2Tsd58.Top = 6.896087F
        Me.txtT2Tsd58.Width = 0.472441F
        '
        'txtT2Tsd59
        '
        Me.txtT2Tsd59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd59.Height = 0.1496063F
        Me.txtT2Tsd59.Left = 8.4375F
        Me.txtT2Tsd59.Name = "txtT2Tsd59"
        Me.txtT2Tsd59.Style = "text-align: center; "
        Me.txtT2Tsd59.Text = Nothing
        Me.txtT2Tsd59.Top = 6.896087F
        Me.txtT2Tsd59.Width = 0.472441F
        '
        'txtT2Tsd60
        '
        Me.txtT2Tsd60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd60.Height = 0.1496063F
        Me.txtT2Tsd60.Left = 8.927083F
        Me.txtT2Tsd60.Name = "txtT2Tsd60"
        Me.txtT2Tsd60.Style = "text-align: center; "
        Me.txtT2Tsd60.Text = Nothing
        Me.txtT2Tsd60.Top = 6.896087F
        Me.txtT2Tsd60.Width = 0.472441F
        '
        'txtT2Tsd61
        '
        Me.txtT2Tsd61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd61.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd61.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd61.Height = 0.1496063F
        Me.txtT2Tsd61.Left = 9.416667F
        Me.txtT2Tsd61.Name = "txtT2Tsd61"
        Me.txtT2Tsd61.Style = "text-align: center; "
        Me.txtT2Tsd61.Text = Nothing
        Me.txtT2Tsd61.Top = 6.896087F
        Me.txtT2Tsd61.Width = 0.472441F
        '
        'txtT2Tsd62
        '
        Me.txtT2Tsd62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd62.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd62.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd62.Height = 0.1496063F
        Me.txtT2Tsd62.Left = 9.90625F
        Me.txtT2Tsd62.Name = "txtT2Tsd62"
        Me.txtT2Tsd62.Style = "text-align: center; "
        Me.txtT2Tsd62.Text = Nothing
        Me.txtT2Tsd62.Top = 6.896087F
        Me.txtT2Tsd62.Width = 0.472441F
        '
        'txtT2Tsd63
        '
        Me.txtT2Tsd63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd63.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd63.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd63.Height = 0.1496063F
        Me.txtT2Tsd63.Left = 10.39583F
        Me.txtT2Tsd63.Name = "txtT2Tsd63"
        Me.txtT2Tsd63.Style = "text-align: center; "
        Me.txtT2Tsd63.Text = Nothing
        Me.txtT2Tsd63.Top = 6.896087F
        Me.txtT2Tsd63.Width = 0.472441F
        '
        'TextBox824
        '
        Me.TextBox824.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox824.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox824.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox824.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox824.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox824.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox824.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox824.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox824.Height = 0.1496063F
        Me.TextBox824.Left = 0.0F
        Me.TextBox824.Name = "TextBox824"
        Me.TextBox824.Style = "text-align: right; "
        Me.TextBox824.Text = "② Tsd"
        Me.TextBox824.Top = 6.896087F
        Me.TextBox824.Width = 0.472441F
        '
        'txtT2Tse43
        '
        Me.txtT2Tse43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse43.Height = 0.1496063F
        Me.txtT2Tse43.Left = 0.6041667F
        Me.txtT2Tse43.Name = "txtT2Tse43"
        Me.txtT2Tse43.Style = "text-align: center; "
        Me.txtT2Tse43.Text = Nothing
        Me.txtT2Tse43.Top = 7.047777F
        Me.txtT2Tse43.Width = 0.472441F
        '
        'txtT2Tse44
        '
        Me.txtT2Tse44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse44.Height = 0.1496063F
        Me.txtT2Tse44.Left = 1.09375F
        Me.txtT2Tse44.Name = "txtT2Tse44"
        Me.txtT2Tse44.Style = "text-align: center; "
        Me.txtT2Tse44.Text = Nothing
        Me.txtT2Tse44.Top = 7.047777F
        Me.txtT2Tse44.Width = 0.472441F
        '
        'txtT2Tse45
        '
        Me.txtT2Tse45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse45.Height = 0.1496063F
        Me.txtT2Tse45.Left = 1.583333F
        Me.txtT2Tse45.Name = "txtT2Tse45"
        Me.txtT2Tse45.Style = "text-align: center; "
        Me.txtT2Tse45.Text = Nothing
        Me.txtT2Tse45.Top = 7.047777F
        Me.txtT2Tse45.Width = 0.472441F
        '
        'txtT2Tse46
        '
        Me.txtT2Tse46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse46.Height = 0.1496063F
        Me.txtT2Tse46.Left = 2.072917F
        Me.txtT2Tse46.Name = "txtT2Tse46"
        Me.txtT2Tse46.Style = "text-align: center; "
        Me.txtT2Tse46.Text = Nothing
        Me.txtT2Tse46.Top = 7.047777F
        Me.txtT2Tse46.Width = 0.472441F
        '
        'txtT2Tse47
        '
        Me.txtT2Tse47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse47.Height = 0.1496063F
        Me.txtT2Tse47.Left = 2.5625F
        Me.txtT2Tse47.Name = "txtT2Tse47"
        Me.txtT2Tse47.Style = "text-align: center; "
        Me.txtT2Tse47.Text = Nothing
        Me.txtT2Tse47.Top = 7.047777F
        Me.txtT2Tse47.Width = 0.472441F
        '
        'txtT2Tse48
        '
        Me.txtT2Tse48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse48.Height = 0.1496063F
        Me.txtT2Tse48.Left = 3.052083F
        Me.txtT2Tse48.Name = "txtT2Tse48"
        Me.txtT2Tse48.Style = "text-align: center; "
        Me.txtT2Tse48.Text = Nothing
        Me.txtT2Tse48.Top = 7.047777F
        Me.txtT2Tse48.Width = 0.472441F
        '
        'txtT2Tse49
        '
        Me.txtT2Tse49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse49.Height = 0.1496063F
        Me.txtT2Tse49.Left = 3.541667F
        Me.txtT2Tse49.Name = "txtT2Tse49"
        Me.txtT2Tse49.Style = "text-align: center; "
        Me.txtT2Tse49.Text = Nothing
        Me.txtT2Tse49.Top = 7.047777F
        Me.txtT2Tse49.Width = 0.472441F
        '
        'txtT2Tse50
        '
        Me.txtT2Tse50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse50.Height = 0.1496063F
        Me.txtT2Tse50.Left = 4.03125F
        Me.txtT2Tse50.Name = "txtT2Tse50"
        Me.txtT2Tse50.Style = "text-align: center; "
        Me.txtT2Tse50.Text = Nothing
        Me.txtT2Tse50.Top = 7.047777F
        Me.txtT2Tse50.Width = 0.472441F
        '
        'txtT2Tse51
        '
        Me.txtT2Tse51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse51.Height = 0.1496063F
        Me.txtT2Tse51.Left = 4.520833F
        Me.txtT2Tse51.Name = "txtT2Tse51"
        Me.txtT2Tse51.Style = "text-align: center; "
        Me.txtT2Tse51.Text = Nothing
        Me.txtT2Tse51.Top = 7.047777F
        Me.txtT2Tse51.Width = 0.472441F
        '
        'txtT2Tse52
        '
        Me.txtT2Tse52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse52.Height = 0.1496063F
        Me.txtT2Tse52.Left = 5.010417F
        Me.txtT2Tse52.Name = "txtT2Tse52"
        Me.txtT2Tse52.Style = "text-align: center; "
        Me.txtT2Tse52.Text = Nothing
        Me.txtT2Tse52.Top = 7.047777F
        Me.txtT2Tse52.Width = 0.472441F
        '
        'txtT2Tse53
        '
        Me.txtT2Tse53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse53.Height = 0.1496063F
        Me.txtT2Tse53.Left = 5.5F
        Me.txtT2Tse53.Name = "txtT2Tse53"
        Me.txtT2Tse53.Style = "text-align: center; "
        Me.txtT2Tse53.Text = Nothing
        Me.txtT2Tse53.Top = 7.047777F
        Me.txtT2Tse53.Width = 0.472441F
        '
        'txtT2Tse54
        '
        Me.txtT2Tse54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse54.Height = 0.1496063F
        Me.txtT2Tse54.Left = 5.989583F
        Me.txtT2Tse54.Name = "txtT2Tse54"
        Me.txtT2Tse54.Style = "text-align: center; "
        Me.txtT2Tse54.Text = Nothing
        Me.txtT2Tse54.Top = 7.047777F
        Me.txtT2Tse54.Width = 0.472441F
        '
        'txtT2Tse55
        '
        Me.txtT2Tse55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

End Class
