Partial Public Class ARptCYK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'デザイナを使用して変更できます。コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.TextBox137.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox137.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox137.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox137.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox137.Height = 0.1496063!
        Me.TextBox137.Left = 0!
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Style = "text-align: center; font-size: 9pt; "
        Me.TextBox137.Text = "Lmax 引き"
        Me.TextBox137.Top = 1.006989!
        Me.TextBox137.Width = 0.6391076!
        '
        'Line12
        '
        Me.Line12.Border.BottomColor = System.Drawing.Color.Black
        Me.Line12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Border.LeftColor = System.Drawing.Color.Black
        Me.Line12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Border.RightColor = System.Drawing.Color.Black
        Me.Line12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Border.TopColor = System.Drawing.Color.Black
        Me.Line12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 0.0!
        Me.Line12.LineWeight = 3.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 1.364191!
        Me.Line12.Width = 10.90158!
        Me.Line12.X1 = 0.0!
        Me.Line12.X2 = 10.90158!
        Me.Line12.Y1 = 1.364191!
        Me.Line12.Y2 = 1.364191!
        '
        'txtLmaxT21
        '
        Me.txtLmaxT21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT21.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT21.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT21.Height = 0.1496063!
        Me.txtLmaxT21.Left = 0.8437502!
        Me.txtLmaxT21.Name = "txtLmaxT21"
        Me.txtLmaxT21.Style = "text-align: center; "
        Me.txtLmaxT21.Text = Nothing
        Me.txtLmaxT21.Top = 1.197048!
        Me.txtLmaxT21.Width = 0.472441!
        '
        'txtLmaxT22
        '
        Me.txtLmaxT22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT22.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT22.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT22.Height = 0.1496063!
        Me.txtLmaxT22.Left = 1.333333!
        Me.txtLmaxT22.Name = "txtLmaxT22"
        Me.txtLmaxT22.Style = "text-align: center; "
        Me.txtLmaxT22.Text = Nothing
        Me.txtLmaxT22.Top = 1.197048!
        Me.txtLmaxT22.Width = 0.472441!
        '
        'txtLmaxT23
        '
        Me.txtLmaxT23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT23.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT23.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT23.Height = 0.1496063!
        Me.txtLmaxT23.Left = 1.822916!
        Me.txtLmaxT23.Name = "txtLmaxT23"
        Me.txtLmaxT23.Style = "text-align: center; "
        Me.txtLmaxT23.Text = Nothing
        Me.txtLmaxT23.Top = 1.197048!
        Me.txtLmaxT23.Width = 0.472441!
        '
        'txtLmaxT24
        '
        Me.txtLmaxT24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT24.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT24.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT24.Height = 0.1496063!
        Me.txtLmaxT24.Left = 2.3125!
        Me.txtLmaxT24.Name = "txtLmaxT24"
        Me.txtLmaxT24.Style = "text-align: center; "
        Me.txtLmaxT24.Text = Nothing
        Me.txtLmaxT24.Top = 1.197048!
        Me.txtLmaxT24.Width = 0.472441!
        '
        'txtLmaxT25
        '
        Me.txtLmaxT25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT25.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT25.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT25.Height = 0.1496063!
        Me.txtLmaxT25.Left = 2.802083!
        Me.txtLmaxT25.Name = "txtLmaxT25"
        Me.txtLmaxT25.Style = "text-align: center; "
        Me.txtLmaxT25.Text = Nothing
        Me.txtLmaxT25.Top = 1.197048!
        Me.txtLmaxT25.Width = 0.472441!
        '
        'txtLmaxT26
        '
        Me.txtLmaxT26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT26.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT26.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT26.Height = 0.1496063!
        Me.txtLmaxT26.Left = 3.291666!
        Me.txtLmaxT26.Name = "txtLmaxT26"
        Me.txtLmaxT26.Style = "text-align: center; "
        Me.txtLmaxT26.Text = Nothing
        Me.txtLmaxT26.Top = 1.197048!
        Me.txtLmaxT26.Width = 0.472441!
        '
        'txtLmaxT27
        '
        Me.txtLmaxT27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT27.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT27.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT27.Height = 0.1496063!
        Me.txtLmaxT27.Left = 3.78125!
        Me.txtLmaxT27.Name = "txtLmaxT27"
        Me.txtLmaxT27.Style = "text-align: center; "
        Me.txtLmaxT27.Text = Nothing
        Me.txtLmaxT27.Top = 1.197048!
        Me.txtLmaxT27.Width = 0.472441!
        '
        'txtLmaxT28
        '
        Me.txtLmaxT28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT28.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT28.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT28.Height = 0.1496063!
        Me.txtLmaxT28.Left = 4.270833!
        Me.txtLmaxT28.Name = "txtLmaxT28"
        Me.txtLmaxT28.Style = "text-align: center; "
        Me.txtLmaxT28.Text = Nothing
        Me.txtLmaxT28.Top = 1.197048!
        Me.txtLmaxT28.Width = 0.472441!
        '
        'txtLmaxT29
        '
        Me.txtLmaxT29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT29.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT29.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT29.Height = 0.1496063!
        Me.txtLmaxT29.Left = 4.760416!
        Me.txtLmaxT29.Name = "txtLmaxT29"
        Me.txtLmaxT29.Style = "text-align: center; "
        Me.txtLmaxT29.Text = Nothing
        Me.txtLmaxT29.Top = 1.197048!
        Me.txtLmaxT29.Width = 0.472441!
        '
        'txtLmaxT30
        '
        Me.txtLmaxT30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT30.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT30.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT30.Height = 0.1496063!
        Me.txtLmaxT30.Left = 5.25!
        Me.txtLmaxT30.Name = "txtLmaxT30"
        Me.txtLmaxT30.Style = "text-align: center; "
        Me.txtLmaxT30.Text = Nothing
        Me.txtLmaxT30.Top = 1.197048!
        Me.txtLmaxT30.Width = 0.472441!
        '
        'txtLmaxT31
        '
        Me.txtLmaxT31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT31.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT31.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT31.Height = 0.1496063!
        Me.txtLmaxT31.Left = 5.739583!
        Me.txtLmaxT31.Name = "txtLmaxT31"
        Me.txtLmaxT31.Style = "text-align: center; "
        Me.txtLmaxT31.Text = Nothing
        Me.txtLmaxT31.Top = 1.197048!
        Me.txtLmaxT31.Width = 0.472441!
        '
        'txtLmaxT32
        '
        Me.txtLmaxT32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT32.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT32.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT32.Height = 0.1496063!
        Me.txtLmaxT32.Left = 6.229167!
        Me.txtLmaxT32.Name = "txtLmaxT32"
        Me.txtLmaxT32.Style = "text-align: center; "
        Me.txtLmaxT32.Text = Nothing
        Me.txtLmaxT32.Top = 1.197048!
        Me.txtLmaxT32.Width = 0.472441!
        '
        'txtLmaxT33
        '
        Me.txtLmaxT33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT33.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT33.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT33.Height = 0.1496063!
        Me.txtLmaxT33.Left = 6.71875!
        Me.txtLmaxT33.Name = "txtLmaxT33"
        Me.txtLmaxT33.Style = "text-align: center; "
        Me.txtLmaxT33.Text = Nothing
        Me.txtLmaxT33.Top = 1.197048!
        Me.txtLmaxT33.Width = 0.472441!
        '
        'txtLmaxT34
        '
        Me.txtLmaxT34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT34.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT34.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT34.Height = 0.1496063!
        Me.txtLmaxT34.Left = 7.208333!
        Me.txtLmaxT34.Name = "txtLmaxT34"
        Me.txtLmaxT34.Style = "text-align: center; "
        Me.txtLmaxT34.Text = Nothing
        Me.txtLmaxT34.Top = 1.197048!
        Me.txtLmaxT34.Width = 0.472441!
        '
        'txtLmaxT35
        '
        Me.txtLmaxT35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT35.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT35.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT35.Height = 0.1496063!
        Me.txtLmaxT35.Left = 7.697917!
        Me.txtLmaxT35.Name = "txtLmaxT35"
        Me.txtLmaxT35.Style = "text-align: center; "
        Me.txtLmaxT35.Text = Nothing
        Me.txtLmaxT35.Top = 1.197048!
        Me.txtLmaxT35.Width = 0.472441!
        '
        'txtLmaxT36
        '
        Me.txtLmaxT36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT36.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT36.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT36.Height = 0.1496063!
        Me.txtLmaxT36.Left = 8.1875!
        Me.txtLmaxT36.Name = "txtLmaxT36"
        Me.txtLmaxT36.Style = "text-align: center; "
        Me.txtLmaxT36.Text = Nothing
        Me.txtLmaxT36.Top = 1.197048!
        Me.txtLmaxT36.Width = 0.472441!
        '
        'txtLmaxT37
        '
        Me.txtLmaxT37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT37.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT37.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT37.Height = 0.1496063!
        Me.txtLmaxT37.Left = 8.677085!
        Me.txtLmaxT37.Name = "txtLmaxT37"
        Me.txtLmaxT37.Style = "text-align: center; "
        Me.txtLmaxT37.Text = Nothing
        Me.txtLmaxT37.Top = 1.197048!
        Me.txtLmaxT37.Width = 0.472441!
        '
        'txtLmaxT38
        '
        Me.txtLmaxT38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT38.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT38.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT38.Height = 0.1496063!
        Me.txtLmaxT38.Left = 9.166668!
        Me.txtLmaxT38.Name = "txtLmaxT38"
        Me.txtLmaxT38.Style = "text-align: center; "
        Me.txtLmaxT38.Text = Nothing
        Me.txtLmaxT38.Top = 1.197048!
        Me.txtLmaxT38.Width = 0.472441!
        '
        'txtLmaxT39
        '
        Me.txtLmaxT39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT39.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT39.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT39.Height = 0.1496063!
        Me.txtLmaxT39.Left = 9.656251!
        Me.txtLmaxT39.Name = "txtLmaxT39"
        Me.txtLmaxT39.Style = "text-align: center; "
        Me.txtLmaxT39.Text = Nothing
        Me.txtLmaxT39.Top = 1.197048!
        Me.txtLmaxT39.Width = 0.472441!
        '
        'txtLmaxT40
        '
        Me.txtLmaxT40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT40.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT40.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT40.Height = 0.1496063!
        Me.txtLmaxT40.Left = 10.14583!
        Me.txtLmaxT40.Name = "txtLmaxT40"
        Me.txtLmaxT40.Style = "text-align: center; "
        Me.txtLmaxT40.Text = Nothing
        Me.txtLmaxT40.Top = 1.197048!
        Me.txtLmaxT40.Width = 0.472441!
        '
        'TextBox158
        '
        Me.TextBox158.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox158.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox158.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox158.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox158.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox158.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox158.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox158.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox158.Height = 0.1496063!
        Me.TextBox158.Left = 0.0!
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Style = "text-align: center; font-size: 9pt; "
        Me.TextBox158.Text = "Lmax 付け"
        Me.TextBox158.Top = 1.197048!
        Me.TextBox158.Width = 0.6391076!
        '
        'txtTNoGF22
        '
        Me.txtTNoGF22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF22.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF22.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF22.Height = 0.1574803!
        Me.txtTNoGF22.Left = 0.6041667!
        Me.txtTNoGF22.Name = "txtTNoGF22"
        Me.txtTNoGF22.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF22.Text = Nothing
        Me.txtTNoGF22.Top = 0.8092854!
        Me.txtTNoGF22.Width = 0.472441!
        '
        'txtTNoGF23
        '
        Me.txtTNoGF23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF23.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF23.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF23.Height = 0.1574803!
        Me.txtTNoGF23.Left = 1.09375!
        Me.txtTNoGF23.Name = "txtTNoGF23"
        Me.txtTNoGF23.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF23.Text = Nothing
        Me.txtTNoGF23.Top = 0.8092854!
        Me.txtTNoGF23.Width = 0.472441!
        '
        'txtTNoGF24
        '
        Me.txtTNoGF24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF24.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF24.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF24.Height = 0.1574803!
        Me.txtTNoGF24.Left = 1.583333!
        Me.txtTNoGF24.Name = "txtTNoGF24"
        Me.txtTNoGF24.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF24.Text = Nothing
        Me.txtTNoGF24.Top = 0.8092854!
        Me.txtTNoGF24.Width = 0.472441!
        '
        'txtTNoGF25
        '
        Me.txtTNoGF25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF25.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF25.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF25.Height = 0.1574803!
        Me.txtTNoGF25.Left = 2.072917!
        Me.txtTNoGF25.Name = "txtTNoGF25"
        Me.txtTNoGF25.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF25.Text = Nothing
        Me.txtTNoGF25.Top = 0.8092854!
        Me.txtTNoGF25.Width = 0.472441!
        '
        'txtTNoGF26
        '
        Me.txtTNoGF26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF26.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF26.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF26.Height = 0.1574803!
        Me.txtTNoGF26.Left = 2.5625!
        Me.txtTNoGF26.Name = "txtTNoGF26"
        Me.txtTNoGF26.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF26.Text = Nothing
        Me.txtTNoGF26.Top = 0.8092854!
        Me.txtTNoGF26.Width = 0.472441!
        '
        'txtTNoGF27
        '
        Me.txtTNoGF27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF27.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF27.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF27.Height = 0.1574803!
        Me.txtTNoGF27.Left = 3.052083!
        Me.txtTNoGF27.Name = "txtTNoGF27"
        Me.txtTNoGF27.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF27.Text = Nothing
        Me.txtTNoGF27.Top = 0.8092854!
        Me.txtTNoGF27.Width = 0.472441!
        '
        'txtTNoGF28
        '
        Me.txtTNoGF28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF28.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF28.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF28.Height = 0.1574803!
        Me.txtTNoGF28.Left = 3.541667!
        Me.txtTNoGF28.Name = "txtTNoGF28"
        Me.txtTNoGF28.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF28.Text = Nothing
        Me.txtTNoGF28.Top = 0.8092854!
        Me.txtTNoGF28.Width = 0.472441!
        '
        'txtTNoGF29
        '
        Me.txtTNoGF29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF29.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF29.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF29.Height = 0.1574803!
        Me.txtTNoGF29.Left = 4.03125!
        Me.txtTNoGF29.Name = "txtTNoGF29"
        Me.txtTNoGF29.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF29.Text = Nothing
        Me.txtTNoGF29.Top = 0.8092854!
        Me.txtTNoGF29.Width = 0.472441!
        '
        'txtTNoGF30
        '
        Me.txtTNoGF30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF30.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF30.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF30.Height = 0.1574803!
        Me.txtTNoGF30.Left = 4.520833!
        Me.txtTNoGF30.Name = "txtTNoGF30"
        Me.txtTNoGF30.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF30.Text = Nothing
        Me.txtTNoGF30.Top = 0.8092854!
        Me.txtTNoGF30.Width = 0.472441!
        '
        'txtTNoGF31
        '
        Me.txtTNoGF31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF31.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF31.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF31.Height = 0.1574803!
        Me.txtTNoGF31.Left = 5.010417!
        Me.txtTNoGF31.Name = "txtTNoGF31"
        Me.txtTNoGF31.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF31.Text = Nothing
        Me.txtTNoGF31.Top = 0.8092854!
        Me.txtTNoGF31.Width = 0.472441!
        '
        'txtTNoGF32
        '
        Me.txtTNoGF32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF32.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF32.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF32.Height = 0.1574803!
        Me.txtTNoGF32.Left = 5.5!
        Me.txtTNoGF32.Name = "txtTNoGF32"
        Me.txtTNoGF32.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF32.Text = Nothing
        Me.txtTNoGF32.Top = 0.8092854!
        Me.txtTNoGF32.Width = 0.472441!
        '
        'txtTNoGF33
        '
        Me.txtTNoGF33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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

    End Sub

End Class
