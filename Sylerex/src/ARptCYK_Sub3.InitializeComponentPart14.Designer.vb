Partial Public Class ARptCYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.txtTNoGF33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF33.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF33.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF33.Height = 0.1574803!
        Me.txtTNoGF33.Left = 5.989583!
        Me.txtTNoGF33.Name = "txtTNoGF33"
        Me.txtTNoGF33.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF33.Text = Nothing
        Me.txtTNoGF33.Top = 0.8092854!
        Me.txtTNoGF33.Width = 0.472441!
        '
        'txtTNoGF34
        '
        Me.txtTNoGF34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF34.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF34.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF34.Height = 0.1574803!
        Me.txtTNoGF34.Left = 6.479167!
        Me.txtTNoGF34.Name = "txtTNoGF34"
        Me.txtTNoGF34.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF34.Text = Nothing
        Me.txtTNoGF34.Top = 0.8092854!
        Me.txtTNoGF34.Width = 0.472441!
        '
        'txtTNoGF35
        '
        Me.txtTNoGF35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF35.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF35.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF35.Height = 0.1574803!
        Me.txtTNoGF35.Left = 6.96875!
        Me.txtTNoGF35.Name = "txtTNoGF35"
        Me.txtTNoGF35.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF35.Text = Nothing
        Me.txtTNoGF35.Top = 0.8092854!
        Me.txtTNoGF35.Width = 0.472441!
        '
        'txtTNoGF36
        '
        Me.txtTNoGF36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF36.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF36.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF36.Height = 0.1574803!
        Me.txtTNoGF36.Left = 7.458333!
        Me.txtTNoGF36.Name = "txtTNoGF36"
        Me.txtTNoGF36.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF36.Text = Nothing
        Me.txtTNoGF36.Top = 0.8092854!
        Me.txtTNoGF36.Width = 0.472441!
        '
        'txtTNoGF37
        '
        Me.txtTNoGF37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF37.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF37.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF37.Height = 0.1574803!
        Me.txtTNoGF37.Left = 7.947917!
        Me.txtTNoGF37.Name = "txtTNoGF37"
        Me.txtTNoGF37.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF37.Text = Nothing
        Me.txtTNoGF37.Top = 0.8092854!
        Me.txtTNoGF37.Width = 0.472441!
        '
        'txtTNoGF38
        '
        Me.txtTNoGF38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF38.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF38.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF38.Height = 0.1574803!
        Me.txtTNoGF38.Left = 8.4375!
        Me.txtTNoGF38.Name = "txtTNoGF38"
        Me.txtTNoGF38.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF38.Text = Nothing
        Me.txtTNoGF38.Top = 0.8092854!
        Me.txtTNoGF38.Width = 0.472441!
        '
        'TextBox176
        '
        Me.TextBox176.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox176.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox176.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox176.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox176.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox176.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox176.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox176.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox176.Height = 0.1574803!
        Me.TextBox176.Left = 0!
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Style = "text-align: center; "
        Me.TextBox176.Text = "No."
        Me.TextBox176.Top = 0.8092854!
        Me.TextBox176.Width = 0.472441!
        '
        'txtTNoGF39
        '
        Me.txtTNoGF39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF39.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF39.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF39.Height = 0.1574803!
        Me.txtTNoGF39.Left = 8.927083!
        Me.txtTNoGF39.Name = "txtTNoGF39"
        Me.txtTNoGF39.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF39.Text = Nothing
        Me.txtTNoGF39.Top = 0.8092854!
        Me.txtTNoGF39.Width = 0.472441!
        '
        'txtTNoGF40
        '
        Me.txtTNoGF40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF40.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF40.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF40.Height = 0.1574803!
        Me.txtTNoGF40.Left = 9.416667!
        Me.txtTNoGF40.Name = "txtTNoGF40"
        Me.txtTNoGF40.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF40.Text = Nothing
        Me.txtTNoGF40.Top = 0.8092854!
        Me.txtTNoGF40.Width = 0.472441!
        '
        'txtTNoGF41
        '
        Me.txtTNoGF41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF41.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF41.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF41.Height = 0.1574803!
        Me.txtTNoGF41.Left = 9.90625!
        Me.txtTNoGF41.Name = "txtTNoGF41"
        Me.txtTNoGF41.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF41.Text = Nothing
        Me.txtTNoGF41.Top = 0.8092854!
        Me.txtTNoGF41.Width = 0.472441!
        '
        'txtTNoGF42
        '
        Me.txtTNoGF42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF42.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF42.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF42.Height = 0.1574803!
        Me.txtTNoGF42.Left = 10.39583!
        Me.txtTNoGF42.Name = "txtTNoGF42"
        Me.txtTNoGF42.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF42.Text = Nothing
        Me.txtTNoGF42.Top = 0.8092854!
        Me.txtTNoGF42.Width = 0.472441!
        '
        'Line15
        '
        Me.Line15.Border.BottomColor = System.Drawing.Color.Black
        Me.Line15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.LeftColor = System.Drawing.Color.Black
        Me.Line15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.RightColor = System.Drawing.Color.Black
        Me.Line15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.TopColor = System.Drawing.Color.Black
        Me.Line15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Height = 0!
        Me.Line15.Left = 0!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 1.561895!
        Me.Line15.Width = 10.90158!
        Me.Line15.X1 = 0!
        Me.Line15.X2 = 10.90158!
        Me.Line15.Y1 = 1.561895!
        Me.Line15.Y2 = 1.561895!
        '
        'Line16
        '
        Me.Line16.Border.BottomColor = System.Drawing.Color.Black
        Me.Line16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.LeftColor = System.Drawing.Color.Black
        Me.Line16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.RightColor = System.Drawing.Color.Black
        Me.Line16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.TopColor = System.Drawing.Color.Black
        Me.Line16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Height = 0!
        Me.Line16.Left = 0!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 1.751954!
        Me.Line16.Width = 10.90158!
        Me.Line16.X1 = 0!
        Me.Line16.X2 = 10.90158!
        Me.Line16.Y1 = 1.751954!
        Me.Line16.Y2 = 1.751954!
        '
        'txtLmaxH41
        '
        Me.txtLmaxH41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH41.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH41.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH41.Height = 0.1496063!
        Me.txtLmaxH41.Left = 0.8437502!
        Me.txtLmaxH41.Name = "txtLmaxH41"
        Me.txtLmaxH41.Style = "text-align: center; "
        Me.txtLmaxH41.Text = Nothing
        Me.txtLmaxH41.Top = 1.584811!
        Me.txtLmaxH41.Width = 0.472441!
        '
        'txtLmaxH42
        '
        Me.txtLmaxH42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH42.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH42.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH42.Height = 0.1496063!
        Me.txtLmaxH42.Left = 1.333333!
        Me.txtLmaxH42.Name = "txtLmaxH42"
        Me.txtLmaxH42.Style = "text-align: center; "
        Me.txtLmaxH42.Text = Nothing
        Me.txtLmaxH42.Top = 1.584811!
        Me.txtLmaxH42.Width = 0.472441!
        '
        'txtLmaxH43
        '
        Me.txtLmaxH43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH43.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH43.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH43.Height = 0.1496063!
        Me.txtLmaxH43.Left = 1.822916!
        Me.txtLmaxH43.Name = "txtLmaxH43"
        Me.txtLmaxH43.Style = "text-align: center; "
        Me.txtLmaxH43.Text = Nothing
        Me.txtLmaxH43.Top = 1.584811!
        Me.txtLmaxH43.Width = 0.472441!
        '
        'txtLmaxH44
        '
        Me.txtLmaxH44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH44.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH44.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH44.Height = 0.1496063!
        Me.txtLmaxH44.Left = 2.3125!
        Me.txtLmaxH44.Name = "txtLmaxH44"
        Me.txtLmaxH44.Style = "text-align: center; "
        Me.txtLmaxH44.Text = Nothing
        Me.txtLmaxH44.Top = 1.584811!
        Me.txtLmaxH44.Width = 0.472441!
        '
        'txtLmaxH45
        '
        Me.txtLmaxH45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH45.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH45.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH45.Height = 0.1496063!
        Me.txtLmaxH45.Left = 2.802083!
        Me.txtLmaxH45.Name = "txtLmaxH45"
        Me.txtLmaxH45.Style = "text-align: center; "
        Me.txtLmaxH45.Text = Nothing
        Me.txtLmaxH45.Top = 1.584811!
        Me.txtLmaxH45.Width = 0.472441!
        '
        'txtLmaxH46
        '
        Me.txtLmaxH46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH46.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH46.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH46.Height = 0.1496063!
        Me.txtLmaxH46.Left = 3.291666!
        Me.txtLmaxH46.Name = "txtLmaxH46"
        Me.txtLmaxH46.Style = "text-align: center; "
        Me.txtLmaxH46.Text = Nothing
        Me.txtLmaxH46.Top = 1.584811!
        Me.txtLmaxH46.Width = 0.472441!
        '
        'txtLmaxH47
        '
        Me.txtLmaxH47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH47.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH47.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH47.Height = 0.1496063!
        Me.txtLmaxH47.Left = 3.78125!
        Me.txtLmaxH47.Name = "txtLmaxH47"
        Me.txtLmaxH47.Style = "text-align: center; "
        Me.txtLmaxH47.Text = Nothing
        Me.txtLmaxH47.Top = 1.584811!
        Me.txtLmaxH47.Width = 0.472441!
        '
        'txtLmaxH48
        '
        Me.txtLmaxH48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH48.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH48.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH48.Height = 0.1496063!
        Me.txtLmaxH48.Left = 4.270833!
        Me.txtLmaxH48.Name = "txtLmaxH48"
        Me.txtLmaxH48.Style = "text-align: center; "
        Me.txtLmaxH48.Text = Nothing
        Me.txtLmaxH48.Top = 1.584811!
        Me.txtLmaxH48.Width = 0.472441!
        '
        'txtLmaxH49
        '
        Me.txtLmaxH49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH49.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH49.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH49.Height = 0.1496063!
        Me.txtLmaxH49.Left = 4.760416!
        Me.txtLmaxH49.Name = "txtLmaxH49"
        Me.txtLmaxH49.Style = "text-align: center; "
        Me.txtLmaxH49.Text = Nothing
        Me.txtLmaxH49.Top = 1.584811!
        Me.txtLmaxH49.Width = 0.472441!
        '
        'txtLmaxH50
        '
        Me.txtLmaxH50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH50.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH50.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH50.Height = 0.1496063!
        Me.txtLmaxH50.Left = 5.25!
        Me.txtLmaxH50.Name = "txtLmaxH50"
        Me.txtLmaxH50.Style = "text-align: center; "
        Me.txtLmaxH50.Text = Nothing
        Me.txtLmaxH50.Top = 1.584811!
        Me.txtLmaxH50.Width = 0.472441!
        '
        'txtLmaxH51
        '
        Me.txtLmaxH51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH51.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH51.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH51.Height = 0.1496063!
        Me.txtLmaxH51.Left = 5.739583!
        Me.txtLmaxH51.Name = "txtLmaxH51"
        Me.txtLmaxH51.Style = "text-align: center; "
        Me.txtLmaxH51.Text = Nothing
        Me.txtLmaxH51.Top = 1.584811!
        Me.txtLmaxH51.Width = 0.472441!
        '
        'txtLmaxH52
        '
        Me.txtLmaxH52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH52.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH52.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH52.Height = 0.1496063!
        Me.txtLmaxH52.Left = 6.229167!
        Me.txtLmaxH52.Name = "txtLmaxH52"
        Me.txtLmaxH52.Style = "text-align: center; "
        Me.txtLmaxH52.Text = Nothing
        Me.txtLmaxH52.Top = 1.584811!
        Me.txtLmaxH52.Width = 0.472441!
        '
        'txtLmaxH53
        '
        Me.txtLmaxH53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH53.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH53.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH53.Height = 0.1496063!
        Me.txtLmaxH53.Left = 6.71875!
        Me.txtLmaxH53.Name = "txtLmaxH53"
        Me.txtLmaxH53.Style = "text-align: center; "
        Me.txtLmaxH53.Text = Nothing
        Me.txtLmaxH53.Top = 1.584811!
        Me.txtLmaxH53.Width = 0.472441!
        '
        'txtLmaxH54
        '
        Me.txtLmaxH54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH54.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH54.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH54.Height = 0.1496063!
        Me.txtLmaxH54.Left = 7.208333!
        Me.txtLmaxH54.Name = "txtLmaxH54"
        Me.txtLmaxH54.Style = "text-align: center; "
        Me.txtLmaxH54.Text = Nothing
        Me.txtLmaxH54.Top = 1.584811!
        Me.txtLmaxH54.Width = 0.472441!
        '
        'txtLmaxH55
        '
        Me.txtLmaxH55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH55.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH55.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH55.Height = 0.1496063!
        Me.txtLmaxH55.Left = 7.697917!
        Me.txtLmaxH55.Name = "txtLmaxH55"
        Me.txtLmaxH55.Style = "text-align: center; "
        Me.txtLmaxH55.Text = Nothing
        Me.txtLmaxH55.Top = 1.584811!
        Me.txtLmaxH55.Width = 0.472441!
        '
        'txtLmaxH56
        '
        Me.txtLmaxH56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH56.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH56.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH56.Height = 0.1496063!
        Me.txtLmaxH56.Left = 8.1875!
        Me.txtLmaxH56.Name = "txtLmaxH56"
        Me.txtLmaxH56.Style = "text-align: center; "
        Me.txtLmaxH56.Text = Nothing
        Me.txtLmaxH56.Top = 1.584811!
        Me.txtLmaxH56.Width = 0.472441!
        '
        'txtLmaxH57
        '
        Me.txtLmaxH57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH57.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH57.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH57.Height = 0.1496063!
        Me.txtLmaxH57.Left = 8.677085!
        Me.txtLmaxH57.Name = "txtLmaxH57"
        Me.txtLmaxH57.Style = "text-align: center; "
        Me.txtLmaxH57.Text = Nothing
        Me.txtLmaxH57.Top = 1.584811!
        Me.txtLmaxH57.Width = 0.472441!
        '
        'txtLmaxH58
        '
        Me.txtLmaxH58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH58.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH58.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH58.Height = 0.1496063!
        Me.txtLmaxH58.Left = 9.166668!
        Me.txtLmaxH58.Name = "txtLmaxH58"
        Me.txtLmaxH58.Style = "text-align: center; "
        Me.txtLmaxH58.Text = Nothing
        Me.txtLmaxH58.Top = 1.584811!
        Me.txtLmaxH58.Width = 0.472441!
        '
        'txtLmaxH59
        '
        Me.txtLmaxH59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH59.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH59.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH59.Height = 0.1496063!
        Me.txtLmaxH59.Left = 9.656251!
        Me.txtLmaxH59.Name = "txtLmaxH59"
        Me.txtLmaxH59.Style = "text-align: center; "
        Me.txtLmaxH59.Text = Nothing
        Me.txtLmaxH59.Top = 1.584811!
        Me.txtLmaxH59.Width = 0.472441!
        '
        'txtLmaxH60
        '
        Me.txtLmaxH60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH60.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH60.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH60.Height = 0.1496063!
        Me.txtLmaxH60.Left = 10.14583!
        Me.txtLmaxH60.Name = "txtLmaxH60"
        Me.txtLmaxH60.Style = "text-align: center; "
        Me.txtLmaxH60.Text = Nothing
        Me.txtLmaxH60.Top = 1.584811!
        Me.txtLmaxH60.Width = 0.472441!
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
        Me.TextBox27.Height = 0.1496063!
        Me.TextBox27.Left = 0!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Style = "text-align: center; font-size: 9pt; "
        Me.TextBox27.Text = "Lmax 引き"
        Me.TextBox27.Top = 1.584811!
        Me.TextBox27.Width = 0.6391076!
        '
        'Line17
        '
        Me.Line17.Border.BottomColor = System.Drawing.Color.Black
        Me.Line17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Border.LeftColor = System.Drawing.Color.Black
        Me.Line17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Border.RightColor = System.Drawing.Color.Black
        Me.Line17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Border.TopColor = System.Drawing.Color.Black
        Me.Line17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Height = 0!
        Me.Line17.Left = 0!
        Me.Line17.LineWeight = 3.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 1.942013!
        Me.Line17.Width = 10.90158!
        Me.Line17.X1 = 0!
        Me.Line17.X2 = 10.90158!
        Me.Line17.Y1 = 1.942013!
        Me.Line17.Y2 = 1.942013!
        '
        'txtLmaxT41
        '
        Me.txtLmaxT41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT41.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT41.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT41.Height = 0.1496063!
        Me.txtLmaxT41.Left = 0.8437502!
        Me.txtLmaxT41.Name = "txtLmaxT41"
        Me.txtLmaxT41.Style = "text-align: center; "
        Me.txtLmaxT41.Text = Nothing
        Me.txtLmaxT41.Top = 1.77487!
        Me.txtLmaxT41.Width = 0.472441!
        '
        'txtLmaxT42
        '
        Me.txtLmaxT42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT42.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT42.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT42.Height = 0.1496063!
        Me.txtLmaxT42.Left = 1.333333!
        Me.txtLmaxT42.Name = "txtLmaxT42"
        Me.txtLmaxT42.Style = "text-align: center; "
        Me.txtLmaxT42.Text = Nothing
        Me.txtLmaxT42.Top = 1.77487!
        Me.txtLmaxT42.Width = 0.472441!
        '
        'txtLmaxT43
        '
        Me.txtLmaxT43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT43.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT43.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT43.Height = 0.1496063!
        Me.txtLmaxT43.Left = 1.822916!
        Me.txtLmaxT43.Name = "txtLmaxT43"
        Me.txtLmaxT43.Style = "text-align: center; "
        Me.txtLmaxT43.Text = Nothing
        Me.txtLmaxT43.Top = 1.77487!
        Me.txtLmaxT43.Width = 0.472441!
        '
        'txtLmaxT44
        '
        Me.txtLmaxT44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT44.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT44.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT44.Height = 0.1496063!
        Me.txtLmaxT44.Left = 2.3125!
        Me.txtLmaxT44.Name = "txtLmaxT44"
        Me.txtLmaxT44.Style = "text-align: center; "
        Me.txtLmaxT44.Text = Nothing
        Me.txtLmaxT44.Top = 1.77487!
        Me.txtLmaxT44.Width = 0.472441!
        '
        'txtLmaxT45
        '
        Me.txtLmaxT45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

End Class
