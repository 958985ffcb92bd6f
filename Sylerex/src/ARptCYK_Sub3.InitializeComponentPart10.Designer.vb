Partial Public Class ARptCYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.txtSit54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit54.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit54.Height = 0.1496063!
        Me.txtSit54.Left = 7.208333!
        Me.txtSit54.Name = "txtSit54"
        Me.txtSit54.Style = "text-align: center; "
        Me.txtSit54.Text = Nothing
        Me.txtSit54.Top = 2.756678!
        Me.txtSit54.Width = 0.472441!
        '
        'txtSit55
        '
        Me.txtSit55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit55.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit55.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit55.Height = 0.1496063!
        Me.txtSit55.Left = 7.697917!
        Me.txtSit55.Name = "txtSit55"
        Me.txtSit55.Style = "text-align: center; "
        Me.txtSit55.Text = Nothing
        Me.txtSit55.Top = 2.756678!
        Me.txtSit55.Width = 0.472441!
        '
        'txtSit56
        '
        Me.txtSit56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit56.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit56.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit56.Height = 0.1496063!
        Me.txtSit56.Left = 8.1875!
        Me.txtSit56.Name = "txtSit56"
        Me.txtSit56.Style = "text-align: center; "
        Me.txtSit56.Text = Nothing
        Me.txtSit56.Top = 2.756678!
        Me.txtSit56.Width = 0.472441!
        '
        'txtSit57
        '
        Me.txtSit57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit57.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit57.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit57.Height = 0.1496063!
        Me.txtSit57.Left = 8.677085!
        Me.txtSit57.Name = "txtSit57"
        Me.txtSit57.Style = "text-align: center; "
        Me.txtSit57.Text = Nothing
        Me.txtSit57.Top = 2.756678!
        Me.txtSit57.Width = 0.472441!
        '
        'txtSit58
        '
        Me.txtSit58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit58.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit58.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit58.Height = 0.1496063!
        Me.txtSit58.Left = 9.166668!
        Me.txtSit58.Name = "txtSit58"
        Me.txtSit58.Style = "text-align: center; "
        Me.txtSit58.Text = Nothing
        Me.txtSit58.Top = 2.756678!
        Me.txtSit58.Width = 0.472441!
        '
        'txtSit59
        '
        Me.txtSit59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit59.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit59.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit59.Height = 0.1496063!
        Me.txtSit59.Left = 9.656251!
        Me.txtSit59.Name = "txtSit59"
        Me.txtSit59.Style = "text-align: center; "
        Me.txtSit59.Text = Nothing
        Me.txtSit59.Top = 2.756678!
        Me.txtSit59.Width = 0.472441!
        '
        'txtSit60
        '
        Me.txtSit60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit60.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit60.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit60.Height = 0.1496063!
        Me.txtSit60.Left = 10.14583!
        Me.txtSit60.Name = "txtSit60"
        Me.txtSit60.Style = "text-align: center; "
        Me.txtSit60.Text = Nothing
        Me.txtSit60.Top = 2.756678!
        Me.txtSit60.Width = 0.472441!
        '
        'TextBox96
        '
        Me.TextBox96.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox96.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox96.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox96.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox96.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox96.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox96.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox96.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox96.Height = 0.1496063!
        Me.TextBox96.Left = 0!
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Style = "text-align: center; "
        Me.TextBox96.Text = "θ"
        Me.TextBox96.Top = 2.756678!
        Me.TextBox96.Width = 0.472441!
        '
        'txtL41
        '
        Me.txtL41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL41.Border.RightColor = System.Drawing.Color.Black
        Me.txtL41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL41.Border.TopColor = System.Drawing.Color.Black
        Me.txtL41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL41.Height = 0.1496063!
        Me.txtL41.Left = 0.8437502!
        Me.txtL41.Name = "txtL41"
        Me.txtL41.Style = "text-align: center; "
        Me.txtL41.Text = Nothing
        Me.txtL41.Top = 2.905825!
        Me.txtL41.Width = 0.472441!
        '
        'txtL42
        '
        Me.txtL42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL42.Border.RightColor = System.Drawing.Color.Black
        Me.txtL42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL42.Border.TopColor = System.Drawing.Color.Black
        Me.txtL42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL42.Height = 0.1496063!
        Me.txtL42.Left = 1.333333!
        Me.txtL42.Name = "txtL42"
        Me.txtL42.Style = "text-align: center; "
        Me.txtL42.Text = Nothing
        Me.txtL42.Top = 2.905825!
        Me.txtL42.Width = 0.472441!
        '
        'txtL43
        '
        Me.txtL43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL43.Border.RightColor = System.Drawing.Color.Black
        Me.txtL43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL43.Border.TopColor = System.Drawing.Color.Black
        Me.txtL43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL43.Height = 0.1496063!
        Me.txtL43.Left = 1.822916!
        Me.txtL43.Name = "txtL43"
        Me.txtL43.Style = "text-align: center; "
        Me.txtL43.Text = Nothing
        Me.txtL43.Top = 2.905825!
        Me.txtL43.Width = 0.472441!
        '
        'txtL44
        '
        Me.txtL44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL44.Border.RightColor = System.Drawing.Color.Black
        Me.txtL44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL44.Border.TopColor = System.Drawing.Color.Black
        Me.txtL44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL44.Height = 0.1496063!
        Me.txtL44.Left = 2.3125!
        Me.txtL44.Name = "txtL44"
        Me.txtL44.Style = "text-align: center; "
        Me.txtL44.Text = Nothing
        Me.txtL44.Top = 2.905825!
        Me.txtL44.Width = 0.472441!
        '
        'txtL45
        '
        Me.txtL45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL45.Border.RightColor = System.Drawing.Color.Black
        Me.txtL45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL45.Border.TopColor = System.Drawing.Color.Black
        Me.txtL45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL45.Height = 0.1496063!
        Me.txtL45.Left = 2.802083!
        Me.txtL45.Name = "txtL45"
        Me.txtL45.Style = "text-align: center; "
        Me.txtL45.Text = Nothing
        Me.txtL45.Top = 2.905825!
        Me.txtL45.Width = 0.472441!
        '
        'txtL46
        '
        Me.txtL46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL46.Border.RightColor = System.Drawing.Color.Black
        Me.txtL46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL46.Border.TopColor = System.Drawing.Color.Black
        Me.txtL46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL46.Height = 0.1496063!
        Me.txtL46.Left = 3.291666!
        Me.txtL46.Name = "txtL46"
        Me.txtL46.Style = "text-align: center; "
        Me.txtL46.Text = Nothing
        Me.txtL46.Top = 2.905825!
        Me.txtL46.Width = 0.472441!
        '
        'txtL47
        '
        Me.txtL47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL47.Border.RightColor = System.Drawing.Color.Black
        Me.txtL47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL47.Border.TopColor = System.Drawing.Color.Black
        Me.txtL47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL47.Height = 0.1496063!
        Me.txtL47.Left = 3.78125!
        Me.txtL47.Name = "txtL47"
        Me.txtL47.Style = "text-align: center; "
        Me.txtL47.Text = Nothing
        Me.txtL47.Top = 2.905825!
        Me.txtL47.Width = 0.472441!
        '
        'txtL48
        '
        Me.txtL48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL48.Border.RightColor = System.Drawing.Color.Black
        Me.txtL48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL48.Border.TopColor = System.Drawing.Color.Black
        Me.txtL48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL48.Height = 0.1496063!
        Me.txtL48.Left = 4.270833!
        Me.txtL48.Name = "txtL48"
        Me.txtL48.Style = "text-align: center; "
        Me.txtL48.Text = Nothing
        Me.txtL48.Top = 2.905825!
        Me.txtL48.Width = 0.472441!
        '
        'txtL49
        '
        Me.txtL49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL49.Border.RightColor = System.Drawing.Color.Black
        Me.txtL49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL49.Border.TopColor = System.Drawing.Color.Black
        Me.txtL49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL49.Height = 0.1496063!
        Me.txtL49.Left = 4.760416!
        Me.txtL49.Name = "txtL49"
        Me.txtL49.Style = "text-align: center; "
        Me.txtL49.Text = Nothing
        Me.txtL49.Top = 2.905825!
        Me.txtL49.Width = 0.472441!
        '
        'txtL50
        '
        Me.txtL50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL50.Border.RightColor = System.Drawing.Color.Black
        Me.txtL50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL50.Border.TopColor = System.Drawing.Color.Black
        Me.txtL50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL50.Height = 0.1496063!
        Me.txtL50.Left = 5.25!
        Me.txtL50.Name = "txtL50"
        Me.txtL50.Style = "text-align: center; "
        Me.txtL50.Text = Nothing
        Me.txtL50.Top = 2.905825!
        Me.txtL50.Width = 0.472441!
        '
        'txtL51
        '
        Me.txtL51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL51.Border.RightColor = System.Drawing.Color.Black
        Me.txtL51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL51.Border.TopColor = System.Drawing.Color.Black
        Me.txtL51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL51.Height = 0.1496063!
        Me.txtL51.Left = 5.739583!
        Me.txtL51.Name = "txtL51"
        Me.txtL51.Style = "text-align: center; "
        Me.txtL51.Text = Nothing
        Me.txtL51.Top = 2.905825!
        Me.txtL51.Width = 0.472441!
        '
        'txtL52
        '
        Me.txtL52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL52.Border.RightColor = System.Drawing.Color.Black
        Me.txtL52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL52.Border.TopColor = System.Drawing.Color.Black
        Me.txtL52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL52.Height = 0.1496063!
        Me.txtL52.Left = 6.229167!
        Me.txtL52.Name = "txtL52"
        Me.txtL52.Style = "text-align: center; "
        Me.txtL52.Text = Nothing
        Me.txtL52.Top = 2.905825!
        Me.txtL52.Width = 0.472441!
        '
        'txtL53
        '
        Me.txtL53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL53.Border.RightColor = System.Drawing.Color.Black
        Me.txtL53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL53.Border.TopColor = System.Drawing.Color.Black
        Me.txtL53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL53.Height = 0.1496063!
        Me.txtL53.Left = 6.71875!
        Me.txtL53.Name = "txtL53"
        Me.txtL53.Style = "text-align: center; "
        Me.txtL53.Text = Nothing
        Me.txtL53.Top = 2.905825!
        Me.txtL53.Width = 0.472441!
        '
        'txtL54
        '
        Me.txtL54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL54.Border.RightColor = System.Drawing.Color.Black
        Me.txtL54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL54.Border.TopColor = System.Drawing.Color.Black
        Me.txtL54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL54.Height = 0.1496063!
        Me.txtL54.Left = 7.208333!
        Me.txtL54.Name = "txtL54"
        Me.txtL54.Style = "text-align: center; "
        Me.txtL54.Text = Nothing
        Me.txtL54.Top = 2.905825!
        Me.txtL54.Width = 0.472441!
        '
        'txtL55
        '
        Me.txtL55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL55.Border.RightColor = System.Drawing.Color.Black
        Me.txtL55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL55.Border.TopColor = System.Drawing.Color.Black
        Me.txtL55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL55.Height = 0.1496063!
        Me.txtL55.Left = 7.697917!
        Me.txtL55.Name = "txtL55"
        Me.txtL55.Style = "text-align: center; "
        Me.txtL55.Text = Nothing
        Me.txtL55.Top = 2.905825!
        Me.txtL55.Width = 0.472441!
        '
        'txtL56
        '
        Me.txtL56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL56.Border.RightColor = System.Drawing.Color.Black
        Me.txtL56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL56.Border.TopColor = System.Drawing.Color.Black
        Me.txtL56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL56.Height = 0.1496063!
        Me.txtL56.Left = 8.1875!
        Me.txtL56.Name = "txtL56"
        Me.txtL56.Style = "text-align: center; "
        Me.txtL56.Text = Nothing
        Me.txtL56.Top = 2.905825!
        Me.txtL56.Width = 0.472441!
        '
        'txtL57
        '
        Me.txtL57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL57.Border.RightColor = System.Drawing.Color.Black
        Me.txtL57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL57.Border.TopColor = System.Drawing.Color.Black
        Me.txtL57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL57.Height = 0.1496063!
        Me.txtL57.Left = 8.677085!
        Me.txtL57.Name = "txtL57"
        Me.txtL57.Style = "text-align: center; "
        Me.txtL57.Text = Nothing
        Me.txtL57.Top = 2.905825!
        Me.txtL57.Width = 0.472441!
        '
        'txtL58
        '
        Me.txtL58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL58.Border.RightColor = System.Drawing.Color.Black
        Me.txtL58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL58.Border.TopColor = System.Drawing.Color.Black
        Me.txtL58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL58.Height = 0.1496063!
        Me.txtL58.Left = 9.166668!
        Me.txtL58.Name = "txtL58"
        Me.txtL58.Style = "text-align: center; "
        Me.txtL58.Text = Nothing
        Me.txtL58.Top = 2.905825!
        Me.txtL58.Width = 0.472441!
        '
        'txtL59
        '
        Me.txtL59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL59.Border.RightColor = System.Drawing.Color.Black
        Me.txtL59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL59.Border.TopColor = System.Drawing.Color.Black
        Me.txtL59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL59.Height = 0.1496063!
        Me.txtL59.Left = 9.656251!
        Me.txtL59.Name = "txtL59"
        Me.txtL59.Style = "text-align: center; "
        Me.txtL59.Text = Nothing
        Me.txtL59.Top = 2.905825!
        Me.txtL59.Width = 0.472441!
        '
        'txtL60
        '
        Me.txtL60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL60.Border.RightColor = System.Drawing.Color.Black
        Me.txtL60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL60.Border.TopColor = System.Drawing.Color.Black
        Me.txtL60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL60.Height = 0.1496063!
        Me.txtL60.Left = 10.14583!
        Me.txtL60.Name = "txtL60"
        Me.txtL60.Style = "text-align: center; "
        Me.txtL60.Text = Nothing
        Me.txtL60.Top = 2.905825!
        Me.txtL60.Width = 0.472441!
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
        Me.TextBox118.Style = "text-align: center; "
        Me.TextBox118.Text = "L"
        Me.TextBox118.Top = 2.905825!
        Me.TextBox118.Width = 0.472441!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = false
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Visible = false
        '
        'GroupFooter1
        '
        Me.GroupFooter1.CanShrink = true
        Me.GroupFooter1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line8, Me.Line9, Me.txtLmaxH01, Me.txtLmaxH02, Me.txtLmaxH03, Me.txtLmaxH04, Me.txtLmaxH05, Me.txtLmaxH06, Me.txtLmaxH07, Me.txtLmaxH08, Me.txtLmaxH09, Me.txtLmaxH10, Me.txtLmaxH11, Me.txtLmaxH12, Me.txtLmaxH13, Me.txtLmaxH14, Me.txtLmaxH15, Me.txtLmaxH16, Me.txtLmaxH17, Me.txtLmaxH18, Me.txtLmaxH19, Me.txtLmaxH20, Me.TextBox114, Me.Line10, Me.txtLmaxT01, Me.txtLmaxT02, Me.txtLmaxT03, Me.txtLmaxT04, Me.txtLmaxT05, Me.txtLmaxT06, Me.txtLmaxT07, Me.txtLmaxT08, Me.txtLmaxT09, Me.txtLmaxT10, Me.txtLmaxT11, Me.txtLmaxT12, Me.txtLmaxT13, Me.txtLmaxT14, Me.txtLmaxT15, Me.txtLmaxT16, Me.txtLmaxT17, Me.txtLmaxT18, Me.txtLmaxT19, Me.txtLmaxT20, Me.TextBox115, Me.Line11, Me.txtTNoGF01, Me.txtTNoGF02, Me.txtTNoGF03, Me.txtTNoGF04, Me.txtTNoGF05, Me.txtTNoGF06, Me.txtTNoGF07, Me.txtTNoGF08, Me.txtTNoGF09, Me.txtTNoGF10, Me.txtTNoGF11, Me.txtTNoGF12, Me.txtTNoGF13, Me.txtTNoGF14, Me.txtTNoGF15, Me.txtTNoGF16, Me.txtTNoGF17, Me.TextBox116, Me.txtTNoGF18, Me.txtTNoGF19, Me.txtTNoGF20, Me.txtTNoGF21, Me.Line12, Me.Line13, Me.txtLmaxH21, Me.txtLmaxH22, Me.txtLmaxH23, Me.txtLmaxH24, Me.txtLmaxH25, Me.txtLmaxH26, Me.txtLmaxH27, Me.txtLmaxH28, Me.txtLmaxH29, Me.txtLmaxH30, Me.txtLmaxH31, Me.txtLmaxH32, Me.txtLmaxH33, Me.txtLmaxH34, Me.txtLmaxH35, Me.txtLmaxH36, Me.txtLmaxH37, Me.txtLmaxH38, Me.txtLmaxH39, Me.txtLmaxH40, Me.TextBox137, Me.Line14, Me.txtLmaxT21, Me.txtLmaxT22, Me.txtLmaxT23, Me.txtLmaxT24, Me.txtLmaxT25, Me.txtLmaxT26, Me.txtLmaxT27, Me.txtLmaxT28, Me.txtLmaxT29, Me.txtLmaxT30, Me.txtLmaxT31, Me.txtLmaxT32, Me.txtLmaxT33, Me.txtLmaxT34, Me.txtLmaxT35, Me.txtLmaxT36, Me.txtLmaxT37, Me.txtLmaxT38, Me.txtLmaxT39, Me.txtLmaxT40, Me.TextBox158, Me.txtTNoGF22, Me.txtTNoGF23, Me.txtTNoGF24, Me.txtTNoGF25, Me.txtTNoGF26, Me.txtTNoGF27, Me.txtTNoGF28, Me.txtTNoGF29, Me.txtTNoGF30, Me.txtTNoGF31, Me.txtTNoGF32, Me.txtTNoGF33, Me.txtTNoGF34, Me.txtTNoGF35, Me.txtTNoGF36, Me.txtTNoGF37, Me.txtTNoGF38, Me.TextBox176, Me.txtTNoGF39, Me.txtTNoGF40, Me.txtTNoGF41, Me.txtTNoGF42, Me.Line15, Me.Line16, Me.txtLmaxH41, Me.txtLmaxH42, Me.txtLmaxH43, Me.txtLmaxH44, Me.txtLmaxH45, Me.txtLmaxH46, Me.txtLmaxH47, Me.txtLmaxH48, Me.txtLmaxH49, Me.txtLmaxH50, Me.txtLmaxH51, Me.txtLmaxH52, Me.txtLmaxH53, Me.txtLmaxH54, Me.txtLmaxH55, Me.txtLmaxH56, Me.txtLmaxH57, Me.txtLmaxH58, Me.txtLmaxH59, Me.txtLmaxH60, Me.TextBox27, Me.Line17, Me.txtLmaxT41, Me.txtLmaxT42, Me.txtLmaxT43, Me.txtLmaxT44, Me.txtLmaxT45, Me.txtLmaxT46, Me.txtLmaxT47, Me.txtLmaxT48, Me.txtLmaxT49, Me.txtLmaxT50, Me.txtLmaxT51, Me.txtLmaxT52, Me.txtLmaxT53, Me.txtLmaxT54, Me.txtLmaxT55, Me.txtLmaxT56, Me.txtLmaxT57, Me.txtLmaxT58, Me.txtLmaxT59, Me.txtLmaxT60, Me.TextBox51, Me.txtTNoGF43, Me.txtTNoGF44, Me.txtTNoGF45, Me.txtTNoGF46, Me.txtTNoGF47, Me.txtTNoGF48, Me.txtTNoGF49, Me.txtTNoGF50, Me.txtTNoGF51, Me.txtTNoGF52, Me.txtTNoGF53, Me.txtTNoGF54, Me.txtTNoGF55, Me.txtTNoGF56, Me.txtTNoGF57, Me.txtTNoGF58, Me.txtTNoGF59, Me.TextBox69, Me.txtTNoGF60, Me.txtTNoGF61, Me.txtTNoGF62, Me.txtTNoGF63})
        Me.GroupFooter1.Height = 2.114583!
        Me.GroupFooter1.KeepTogether = true
        Me.GroupFooter1.Name = "GroupFooter1"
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
        Me.Line8.Height = 0!
        Me.Line8.Left = 0!
        Me.Line8.LineWeight = 1!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.4166667!
        Me.Line8.Width = 10.90158!
        Me.Line8.X1 = 0!
        Me.Line8.X2 = 10.90158!
        Me.Line8.Y1 = 0.4166667!
        Me.Line8.Y2 = 0.4166667!
        '
        'Line9
        '
        Me.Line9.Border.BottomColor = System.Drawing.Color.Black
        Me.Line9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.LeftColor = System.Drawing.Color.Black
        Me.Line9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.RightColor = System.Drawing.Color.Black
        Me.Line9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.TopColor = System.Drawing.Color.Black
        Me.Line9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Height = 0!
        Me.Line9.Left = 0!
        Me.Line9.LineWeight = 1!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.606726!
        Me.Line9.Width = 10.90158!
        Me.Line9.X1 = 0!
        Me.Line9.X2 = 10.90158!
        Me.Line9.Y1 = 0.606726!
        Me.Line9.Y2 = 0.606726!
        '
        'txtLmaxH01
        '
        Me.txtLmaxH01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH01.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH01.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH01.Height = 0.1496063!
        Me.txtLmaxH01.Left = 0.8437502!
        Me.txtLmaxH01.Name = "txtLmaxH01"
        Me.txtLmaxH01.Style = "text-align: center; "
        Me.txtLmaxH01.Text = Nothing
        Me.txtLmaxH01.Top = 0.4395833!
        Me.txtLmaxH01.Width = 0.472441!
        '
        'txtLmaxH02
        '
        Me.txtLmaxH02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH02.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH02.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH02.Height = 0.1496063!
        Me.txtLmaxH02.Left = 1.333333!
        Me.txtLmaxH02.Name = "txtLmaxH02"
        Me.txtLmaxH02.Style = "text-align: center; "
        Me.txtLmaxH02.Text = Nothing
        Me.txtLmaxH02.Top = 0.4395833!
        Me.txtLmaxH02.Width = 0.472441!
        '
        'txtLmaxH03
        '
        Me.txtLmaxH03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH03.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH03.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH03.Height = 0.1496063!
        Me.txtLmaxH03.Left = 1.822916!
        Me.txtLmaxH03.Name = "txtLmaxH03"
        Me.txtLmaxH03.Style = "text-align: center; "
        Me.txtLmaxH03.Text = Nothing
        Me.txtLmaxH03.Top = 0.4395833!
        Me.txtLmaxH03.Width = 0.472441!
        '
        'txtLmaxH04
        '
        Me.txtLmaxH04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH04.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH04.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH04.Height = 0.1496063!
        Me.txtLmaxH04.Left = 2.3125!
        Me.txtLmaxH04.Name = "txtLmaxH04"
        Me.txtLmaxH04.Style = "text-align: center; "
        Me.txtLmaxH04.Text = Nothing
        Me.txtLmaxH04.Top = 0.4395833!
        Me.txtLmaxH04.Width = 0.472441!
        '
        'txtLmaxH05
        '
        Me.txtLmaxH05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH05.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH05.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub
End Class
