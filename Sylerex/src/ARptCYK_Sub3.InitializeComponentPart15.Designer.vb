Partial Public Class ARptCYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'txtLmaxT45
        '
        Me.txtLmaxT45.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT45.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT45.Height = 0.1496063!
        Me.txtLmaxT45.Left = 2.802083!
        Me.txtLmaxT45.Name = "txtLmaxT45"
        Me.txtLmaxT45.Style = "text-align: center; "
        Me.txtLmaxT45.Text = Nothing
        Me.txtLmaxT45.Top = 1.77487!
        Me.txtLmaxT45.Width = 0.472441!
        '
        'txtLmaxT46
        '
        Me.txtLmaxT46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT46.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT46.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT46.Height = 0.1496063!
        Me.txtLmaxT46.Left = 3.291666!
        Me.txtLmaxT46.Name = "txtLmaxT46"
        Me.txtLmaxT46.Style = "text-align: center; "
        Me.txtLmaxT46.Text = Nothing
        Me.txtLmaxT46.Top = 1.77487!
        Me.txtLmaxT46.Width = 0.472441!
        '
        'txtLmaxT47
        '
        Me.txtLmaxT47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT47.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT47.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT47.Height = 0.1496063!
        Me.txtLmaxT47.Left = 3.78125!
        Me.txtLmaxT47.Name = "txtLmaxT47"
        Me.txtLmaxT47.Style = "text-align: center; "
        Me.txtLmaxT47.Text = Nothing
        Me.txtLmaxT47.Top = 1.77487!
        Me.txtLmaxT47.Width = 0.472441!
        '
        'txtLmaxT48
        '
        Me.txtLmaxT48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT48.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT48.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT48.Height = 0.1496063!
        Me.txtLmaxT48.Left = 4.270833!
        Me.txtLmaxT48.Name = "txtLmaxT48"
        Me.txtLmaxT48.Style = "text-align: center; "
        Me.txtLmaxT48.Text = Nothing
        Me.txtLmaxT48.Top = 1.77487!
        Me.txtLmaxT48.Width = 0.472441!
        '
        'txtLmaxT49
        '
        Me.txtLmaxT49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT49.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT49.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT49.Height = 0.1496063!
        Me.txtLmaxT49.Left = 4.760416!
        Me.txtLmaxT49.Name = "txtLmaxT49"
        Me.txtLmaxT49.Style = "text-align: center; "
        Me.txtLmaxT49.Text = Nothing
        Me.txtLmaxT49.Top = 1.77487!
        Me.txtLmaxT49.Width = 0.472441!
        '
        'txtLmaxT50
        '
        Me.txtLmaxT50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT50.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT50.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT50.Height = 0.1496063!
        Me.txtLmaxT50.Left = 5.25!
        Me.txtLmaxT50.Name = "txtLmaxT50"
        Me.txtLmaxT50.Style = "text-align: center; "
        Me.txtLmaxT50.Text = Nothing
        Me.txtLmaxT50.Top = 1.77487!
        Me.txtLmaxT50.Width = 0.472441!
        '
        'txtLmaxT51
        '
        Me.txtLmaxT51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT51.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT51.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT51.Height = 0.1496063!
        Me.txtLmaxT51.Left = 5.739583!
        Me.txtLmaxT51.Name = "txtLmaxT51"
        Me.txtLmaxT51.Style = "text-align: center; "
        Me.txtLmaxT51.Text = Nothing
        Me.txtLmaxT51.Top = 1.77487!
        Me.txtLmaxT51.Width = 0.472441!
        '
        'txtLmaxT52
        '
        Me.txtLmaxT52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT52.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT52.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT52.Height = 0.1496063!
        Me.txtLmaxT52.Left = 6.229167!
        Me.txtLmaxT52.Name = "txtLmaxT52"
        Me.txtLmaxT52.Style = "text-align: center; "
        Me.txtLmaxT52.Text = Nothing
        Me.txtLmaxT52.Top = 1.77487!
        Me.txtLmaxT52.Width = 0.472441!
        '
        'txtLmaxT53
        '
        Me.txtLmaxT53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT53.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT53.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT53.Height = 0.1496063!
        Me.txtLmaxT53.Left = 6.71875!
        Me.txtLmaxT53.Name = "txtLmaxT53"
        Me.txtLmaxT53.Style = "text-align: center; "
        Me.txtLmaxT53.Text = Nothing
        Me.txtLmaxT53.Top = 1.77487!
        Me.txtLmaxT53.Width = 0.472441!
        '
        'txtLmaxT54
        '
        Me.txtLmaxT54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT54.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT54.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT54.Height = 0.1496063!
        Me.txtLmaxT54.Left = 7.208333!
        Me.txtLmaxT54.Name = "txtLmaxT54"
        Me.txtLmaxT54.Style = "text-align: center; "
        Me.txtLmaxT54.Text = Nothing
        Me.txtLmaxT54.Top = 1.77487!
        Me.txtLmaxT54.Width = 0.472441!
        '
        'txtLmaxT55
        '
        Me.txtLmaxT55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT55.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT55.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT55.Height = 0.1496063!
        Me.txtLmaxT55.Left = 7.697917!
        Me.txtLmaxT55.Name = "txtLmaxT55"
        Me.txtLmaxT55.Style = "text-align: center; "
        Me.txtLmaxT55.Text = Nothing
        Me.txtLmaxT55.Top = 1.77487!
        Me.txtLmaxT55.Width = 0.472441!
        '
        'txtLmaxT56
        '
        Me.txtLmaxT56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT56.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT56.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT56.Height = 0.1496063!
        Me.txtLmaxT56.Left = 8.1875!
        Me.txtLmaxT56.Name = "txtLmaxT56"
        Me.txtLmaxT56.Style = "text-align: center; "
        Me.txtLmaxT56.Text = Nothing
        Me.txtLmaxT56.Top = 1.77487!
        Me.txtLmaxT56.Width = 0.472441!
        '
        'txtLmaxT57
        '
        Me.txtLmaxT57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT57.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT57.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT57.Height = 0.1496063!
        Me.txtLmaxT57.Left = 8.677085!
        Me.txtLmaxT57.Name = "txtLmaxT57"
        Me.txtLmaxT57.Style = "text-align: center; "
        Me.txtLmaxT57.Text = Nothing
        Me.txtLmaxT57.Top = 1.77487!
        Me.txtLmaxT57.Width = 0.472441!
        '
        'txtLmaxT58
        '
        Me.txtLmaxT58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT58.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT58.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT58.Height = 0.1496063!
        Me.txtLmaxT58.Left = 9.166668!
        Me.txtLmaxT58.Name = "txtLmaxT58"
        Me.txtLmaxT58.Style = "text-align: center; "
        Me.txtLmaxT58.Text = Nothing
        Me.txtLmaxT58.Top = 1.77487!
        Me.txtLmaxT58.Width = 0.472441!
        '
        'txtLmaxT59
        '
        Me.txtLmaxT59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT59.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT59.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT59.Height = 0.1496063!
        Me.txtLmaxT59.Left = 9.656251!
        Me.txtLmaxT59.Name = "txtLmaxT59"
        Me.txtLmaxT59.Style = "text-align: center; "
        Me.txtLmaxT59.Text = Nothing
        Me.txtLmaxT59.Top = 1.77487!
        Me.txtLmaxT59.Width = 0.472441!
        '
        'txtLmaxT60
        '
        Me.txtLmaxT60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT60.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT60.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT60.Height = 0.1496063!
        Me.txtLmaxT60.Left = 10.14583!
        Me.txtLmaxT60.Name = "txtLmaxT60"
        Me.txtLmaxT60.Style = "text-align: center; "
        Me.txtLmaxT60.Text = Nothing
        Me.txtLmaxT60.Top = 1.77487!
        Me.txtLmaxT60.Width = 0.472441!
        '
        'TextBox51
        '
        Me.TextBox51.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox51.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox51.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox51.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox51.Height = 0.1496063!
        Me.TextBox51.Left = 0!
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Style = "text-align: center; font-size: 9pt; "
        Me.TextBox51.Text = "Lmax 付け"
        Me.TextBox51.Top = 1.77487!
        Me.TextBox51.Width = 0.6391076!
        '
        'txtTNoGF43
        '
        Me.txtTNoGF43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF43.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF43.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF43.Height = 0.1574803!
        Me.txtTNoGF43.Left = 0.6041667!
        Me.txtTNoGF43.Name = "txtTNoGF43"
        Me.txtTNoGF43.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF43.Text = Nothing
        Me.txtTNoGF43.Top = 1.387108!
        Me.txtTNoGF43.Width = 0.472441!
        '
        'txtTNoGF44
        '
        Me.txtTNoGF44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF44.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF44.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF44.Height = 0.1574803!
        Me.txtTNoGF44.Left = 1.09375!
        Me.txtTNoGF44.Name = "txtTNoGF44"
        Me.txtTNoGF44.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF44.Text = Nothing
        Me.txtTNoGF44.Top = 1.387108!
        Me.txtTNoGF44.Width = 0.472441!
        '
        'txtTNoGF45
        '
        Me.txtTNoGF45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF45.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF45.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF45.Height = 0.1574803!
        Me.txtTNoGF45.Left = 1.583333!
        Me.txtTNoGF45.Name = "txtTNoGF45"
        Me.txtTNoGF45.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF45.Text = Nothing
        Me.txtTNoGF45.Top = 1.387108!
        Me.txtTNoGF45.Width = 0.472441!
        '
        'txtTNoGF46
        '
        Me.txtTNoGF46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF46.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF46.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF46.Height = 0.1574803!
        Me.txtTNoGF46.Left = 2.072917!
        Me.txtTNoGF46.Name = "txtTNoGF46"
        Me.txtTNoGF46.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF46.Text = Nothing
        Me.txtTNoGF46.Top = 1.387108!
        Me.txtTNoGF46.Width = 0.472441!
        '
        'txtTNoGF47
        '
        Me.txtTNoGF47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF47.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF47.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF47.Height = 0.1574803!
        Me.txtTNoGF47.Left = 2.5625!
        Me.txtTNoGF47.Name = "txtTNoGF47"
        Me.txtTNoGF47.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF47.Text = Nothing
        Me.txtTNoGF47.Top = 1.387108!
        Me.txtTNoGF47.Width = 0.472441!
        '
        'txtTNoGF48
        '
        Me.txtTNoGF48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF48.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF48.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF48.Height = 0.1574803!
        Me.txtTNoGF48.Left = 3.052083!
        Me.txtTNoGF48.Name = "txtTNoGF48"
        Me.txtTNoGF48.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF48.Text = Nothing
        Me.txtTNoGF48.Top = 1.387108!
        Me.txtTNoGF48.Width = 0.472441!
        '
        'txtTNoGF49
        '
        Me.txtTNoGF49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF49.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF49.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF49.Height = 0.1574803!
        Me.txtTNoGF49.Left = 3.541667!
        Me.txtTNoGF49.Name = "txtTNoGF49"
        Me.txtTNoGF49.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF49.Text = Nothing
        Me.txtTNoGF49.Top = 1.387108!
        Me.txtTNoGF49.Width = 0.472441!
        '
        'txtTNoGF50
        '
        Me.txtTNoGF50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF50.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF50.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF50.Height = 0.1574803!
        Me.txtTNoGF50.Left = 4.03125!
        Me.txtTNoGF50.Name = "txtTNoGF50"
        Me.txtTNoGF50.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF50.Text = Nothing
        Me.txtTNoGF50.Top = 1.387108!
        Me.txtTNoGF50.Width = 0.472441!
        '
        'txtTNoGF51
        '
        Me.txtTNoGF51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF51.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF51.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF51.Height = 0.1574803!
        Me.txtTNoGF51.Left = 4.520833!
        Me.txtTNoGF51.Name = "txtTNoGF51"
        Me.txtTNoGF51.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF51.Text = Nothing
        Me.txtTNoGF51.Top = 1.387108!
        Me.txtTNoGF51.Width = 0.472441!
        '
        'txtTNoGF52
        '
        Me.txtTNoGF52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF52.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF52.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF52.Height = 0.1574803!
        Me.txtTNoGF52.Left = 5.010417!
        Me.txtTNoGF52.Name = "txtTNoGF52"
        Me.txtTNoGF52.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF52.Text = Nothing
        Me.txtTNoGF52.Top = 1.387108!
        Me.txtTNoGF52.Width = 0.472441!
        '
        'txtTNoGF53
        '
        Me.txtTNoGF53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF53.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF53.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF53.Height = 0.1574803!
        Me.txtTNoGF53.Left = 5.5!
        Me.txtTNoGF53.Name = "txtTNoGF53"
        Me.txtTNoGF53.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF53.Text = Nothing
        Me.txtTNoGF53.Top = 1.387108!
        Me.txtTNoGF53.Width = 0.472441!
        '
        'txtTNoGF54
        '
        Me.txtTNoGF54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF54.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF54.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF54.Height = 0.1574803!
        Me.txtTNoGF54.Left = 5.989583!
        Me.txtTNoGF54.Name = "txtTNoGF54"
        Me.txtTNoGF54.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF54.Text = Nothing
        Me.txtTNoGF54.Top = 1.387108!
        Me.txtTNoGF54.Width = 0.472441!
        '
        'txtTNoGF55
        '
        Me.txtTNoGF55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF55.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF55.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF55.Height = 0.1574803!
        Me.txtTNoGF55.Left = 6.479167!
        Me.txtTNoGF55.Name = "txtTNoGF55"
        Me.txtTNoGF55.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF55.Text = Nothing
        Me.txtTNoGF55.Top = 1.387108!
        Me.txtTNoGF55.Width = 0.472441!
        '
        'txtTNoGF56
        '
        Me.txtTNoGF56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF56.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF56.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF56.Height = 0.1574803!
        Me.txtTNoGF56.Left = 6.96875!
        Me.txtTNoGF56.Name = "txtTNoGF56"
        Me.txtTNoGF56.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF56.Text = Nothing
        Me.txtTNoGF56.Top = 1.387108!
        Me.txtTNoGF56.Width = 0.472441!
        '
        'txtTNoGF57
        '
        Me.txtTNoGF57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF57.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF57.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF57.Height = 0.1574803!
        Me.txtTNoGF57.Left = 7.458333!
        Me.txtTNoGF57.Name = "txtTNoGF57"
        Me.txtTNoGF57.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF57.Text = Nothing
        Me.txtTNoGF57.Top = 1.387108!
        Me.txtTNoGF57.Width = 0.472441!
        '
        'txtTNoGF58
        '
        Me.txtTNoGF58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF58.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF58.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF58.Height = 0.1574803!
        Me.txtTNoGF58.Left = 7.947917!
        Me.txtTNoGF58.Name = "txtTNoGF58"
        Me.txtTNoGF58.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF58.Text = Nothing
        Me.txtTNoGF58.Top = 1.387108!
        Me.txtTNoGF58.Width = 0.472441!
        '
        'txtTNoGF59
        '
        Me.txtTNoGF59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF59.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF59.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF59.Height = 0.1574803!
        Me.txtTNoGF59.Left = 8.4375!
        Me.txtTNoGF59.Name = "txtTNoGF59"
        Me.txtTNoGF59.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF59.Text = Nothing
        Me.txtTNoGF59.Top = 1.387108!
        Me.txtTNoGF59.Width = 0.472441!
        '
        'TextBox69
        '
        Me.TextBox69.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox69.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox69.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox69.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox69.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox69.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox69.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox69.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox69.Height = 0.1574803!
        Me.TextBox69.Left = 0!
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Style = "text-align: center; "
        Me.TextBox69.Text = "No."
        Me.TextBox69.Top = 1.387108!
        Me.TextBox69.Width = 0.472441!
        '
        'txtTNoGF60
        '
        Me.txtTNoGF60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF60.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF60.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF60.Height = 0.1574803!
        Me.txtTNoGF60.Left = 8.927083!
        Me.txtTNoGF60.Name = "txtTNoGF60"
        Me.txtTNoGF60.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF60.Text = Nothing
        Me.txtTNoGF60.Top = 1.387108!
        Me.txtTNoGF60.Width = 0.472441!
        '
        'txtTNoGF61
        '
        Me.txtTNoGF61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF61.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF61.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF61.Height = 0.1574803!
        Me.txtTNoGF61.Left = 9.416667!
        Me.txtTNoGF61.Name = "txtTNoGF61"
        Me.txtTNoGF61.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF61.Text = Nothing
        Me.txtTNoGF61.Top = 1.387108!
        Me.txtTNoGF61.Width = 0.472441!
        '
        'txtTNoGF62
        '
        Me.txtTNoGF62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF62.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF62.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF62.Height = 0.1574803!
        Me.txtTNoGF62.Left = 9.90625!
        Me.txtTNoGF62.Name = "txtTNoGF62"
        Me.txtTNoGF62.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF62.Text = Nothing
        Me.txtTNoGF62.Top = 1.387108!
        Me.txtTNoGF62.Width = 0.472441!
        '
        'txtTNoGF63
        '
        Me.txtTNoGF63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF63.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF63.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF63.Height = 0.1574803!
        Me.txtTNoGF63.Left = 10.39583!
        Me.txtTNoGF63.Name = "txtTNoGF63"
        Me.txtTNoGF63.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF63.Text = Nothing
        Me.txtTNoGF63.Top = 1.387108!
        Me.txtTNoGF63.Width = 0.472441!
        '
        'ARptCYK_Sub3
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.90158!
        Me.ScriptLanguage = "VB.NET"

    End Sub

End Class
