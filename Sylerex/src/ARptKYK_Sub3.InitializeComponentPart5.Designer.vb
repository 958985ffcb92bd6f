Partial Public Class ARptKYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtV37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV37.Border.RightColor = System.Drawing.Color.Black
        Me.txtV37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV37.Border.TopColor = System.Drawing.Color.Black
        Me.txtV37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV37.Height = 0.1574803!
        Me.txtV37.Left = 7.947917!
        Me.txtV37.Name = "txtV37"
        Me.txtV37.Style = "text-align: center; "
        Me.txtV37.Text = Nothing
        Me.txtV37.Top = 1.339206!
        Me.txtV37.Width = 0.472441!
        '
        'txtV38
        '
        Me.txtV38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV38.Border.RightColor = System.Drawing.Color.Black
        Me.txtV38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV38.Border.TopColor = System.Drawing.Color.Black
        Me.txtV38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV38.Height = 0.1574803!
        Me.txtV38.Left = 8.437501!
        Me.txtV38.Name = "txtV38"
        Me.txtV38.Style = "text-align: center; "
        Me.txtV38.Text = Nothing
        Me.txtV38.Top = 1.339206!
        Me.txtV38.Width = 0.472441!
        '
        'txtV39
        '
        Me.txtV39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV39.Border.RightColor = System.Drawing.Color.Black
        Me.txtV39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV39.Border.TopColor = System.Drawing.Color.Black
        Me.txtV39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV39.Height = 0.1574803!
        Me.txtV39.Left = 8.927084!
        Me.txtV39.Name = "txtV39"
        Me.txtV39.Style = "text-align: center; "
        Me.txtV39.Text = Nothing
        Me.txtV39.Top = 1.339206!
        Me.txtV39.Width = 0.472441!
        '
        'txtV40
        '
        Me.txtV40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV40.Border.RightColor = System.Drawing.Color.Black
        Me.txtV40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV40.Border.TopColor = System.Drawing.Color.Black
        Me.txtV40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV40.Height = 0.1574803!
        Me.txtV40.Left = 9.416668!
        Me.txtV40.Name = "txtV40"
        Me.txtV40.Style = "text-align: center; "
        Me.txtV40.Text = Nothing
        Me.txtV40.Top = 1.339206!
        Me.txtV40.Width = 0.472441!
        '
        'txtV41
        '
        Me.txtV41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV41.Border.RightColor = System.Drawing.Color.Black
        Me.txtV41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV41.Border.TopColor = System.Drawing.Color.Black
        Me.txtV41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV41.Height = 0.1574803!
        Me.txtV41.Left = 9.906249!
        Me.txtV41.Name = "txtV41"
        Me.txtV41.Style = "text-align: center; "
        Me.txtV41.Text = Nothing
        Me.txtV41.Top = 1.339206!
        Me.txtV41.Width = 0.472441!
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
        Me.TextBox47.Top = 1.339206!
        Me.TextBox47.Width = 0.472441!
        '
        'txtV42
        '
        Me.txtV42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Border.RightColor = System.Drawing.Color.Black
        Me.txtV42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Border.TopColor = System.Drawing.Color.Black
        Me.txtV42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Height = 0.1574803!
        Me.txtV42.Left = 10.39583!
        Me.txtV42.Name = "txtV42"
        Me.txtV42.Style = "text-align: center; "
        Me.txtV42.Text = Nothing
        Me.txtV42.Top = 1.339206!
        Me.txtV42.Width = 0.472441!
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
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 2.818373!
        Me.Line6.Width = 10.90158!
        Me.Line6.X1 = 0.0!
        Me.Line6.X2 = 10.90158!
        Me.Line6.Y1 = 2.818373!
        Me.Line6.Y2 = 2.818373!
        '
        'txtPosition2
        '
        Me.txtPosition2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPosition2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPosition2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition2.Border.RightColor = System.Drawing.Color.Black
        Me.txtPosition2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition2.Border.TopColor = System.Drawing.Color.Black
        Me.txtPosition2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition2.CanGrow = False
        Me.txtPosition2.Height = 0.1574803!
        Me.txtPosition2.Left = 0.6041668!
        Me.txtPosition2.Name = "txtPosition2"
        Me.txtPosition2.Style = "text-align: left; white-space: nowrap; "
        Me.txtPosition2.Text = Nothing
        Me.txtPosition2.Top = 1.165436!
        Me.txtPosition2.Width = 10.26411!
        '
        'txtJyoutaiNo2
        '
        Me.txtJyoutaiNo2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo2.Border.RightColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo2.Border.TopColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo2.Height = 0.1574803!
        Me.txtJyoutaiNo2.Left = 0!
        Me.txtJyoutaiNo2.Name = "txtJyoutaiNo2"
        Me.txtJyoutaiNo2.Style = "text-align: center; "
        Me.txtJyoutaiNo2.Text = "(@)"
        Me.txtJyoutaiNo2.Top = 1.165436!
        Me.txtJyoutaiNo2.Width = 0.472441!
        '
        'txtH22
        '
        Me.txtH22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH22.Border.RightColor = System.Drawing.Color.Black
        Me.txtH22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH22.Border.TopColor = System.Drawing.Color.Black
        Me.txtH22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH22.Height = 0.1574803!
        Me.txtH22.Left = 0.6041668!
        Me.txtH22.Name = "txtH22"
        Me.txtH22.Style = "text-align: center; "
        Me.txtH22.Text = Nothing
        Me.txtH22.Top = 1.519603!
        Me.txtH22.Width = 0.472441!
        '
        'txtH23
        '
        Me.txtH23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH23.Border.RightColor = System.Drawing.Color.Black
        Me.txtH23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH23.Border.TopColor = System.Drawing.Color.Black
        Me.txtH23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH23.Height = 0.1574803!
        Me.txtH23.Left = 1.09375!
        Me.txtH23.Name = "txtH23"
        Me.txtH23.Style = "text-align: center; "
        Me.txtH23.Text = Nothing
        Me.txtH23.Top = 1.519603!
        Me.txtH23.Width = 0.472441!
        '
        'txtH24
        '
        Me.txtH24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH24.Border.RightColor = System.Drawing.Color.Black
        Me.txtH24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH24.Border.TopColor = System.Drawing.Color.Black
        Me.txtH24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH24.Height = 0.1574803!
        Me.txtH24.Left = 1.583333!
        Me.txtH24.Name = "txtH24"
        Me.txtH24.Style = "text-align: center; "
        Me.txtH24.Text = Nothing
        Me.txtH24.Top = 1.519603!
        Me.txtH24.Width = 0.472441!
        '
        'txtH25
        '
        Me.txtH25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH25.Border.RightColor = System.Drawing.Color.Black
        Me.txtH25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH25.Border.TopColor = System.Drawing.Color.Black
        Me.txtH25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH25.Height = 0.1574803!
        Me.txtH25.Left = 2.072917!
        Me.txtH25.Name = "txtH25"
        Me.txtH25.Style = "text-align: center; "
        Me.txtH25.Text = Nothing
        Me.txtH25.Top = 1.519603!
        Me.txtH25.Width = 0.472441!
        '
        'txtH26
        '
        Me.txtH26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH26.Border.RightColor = System.Drawing.Color.Black
        Me.txtH26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH26.Border.TopColor = System.Drawing.Color.Black
        Me.txtH26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH26.Height = 0.1574803!
        Me.txtH26.Left = 2.5625!
        Me.txtH26.Name = "txtH26"
        Me.txtH26.Style = "text-align: center; "
        Me.txtH26.Text = Nothing
        Me.txtH26.Top = 1.519603!
        Me.txtH26.Width = 0.472441!
        '
        'txtH27
        '
        Me.txtH27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH27.Border.RightColor = System.Drawing.Color.Black
        Me.txtH27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH27.Border.TopColor = System.Drawing.Color.Black
        Me.txtH27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH27.Height = 0.1574803!
        Me.txtH27.Left = 3.052083!
        Me.txtH27.Name = "txtH27"
        Me.txtH27.Style = "text-align: center; "
        Me.txtH27.Text = Nothing
        Me.txtH27.Top = 1.519603!
        Me.txtH27.Width = 0.472441!
        '
        'txtH28
        '
        Me.txtH28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH28.Border.RightColor = System.Drawing.Color.Black
        Me.txtH28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH28.Border.TopColor = System.Drawing.Color.Black
        Me.txtH28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH28.Height = 0.1574803!
        Me.txtH28.Left = 3.541667!
        Me.txtH28.Name = "txtH28"
        Me.txtH28.Style = "text-align: center; "
        Me.txtH28.Text = Nothing
        Me.txtH28.Top = 1.519603!
        Me.txtH28.Width = 0.472441!
        '
        'txtH29
        '
        Me.txtH29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH29.Border.RightColor = System.Drawing.Color.Black
        Me.txtH29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH29.Border.TopColor = System.Drawing.Color.Black
        Me.txtH29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH29.Height = 0.1574803!
        Me.txtH29.Left = 4.03125!
        Me.txtH29.Name = "txtH29"
        Me.txtH29.Style = "text-align: center; "
        Me.txtH29.Text = Nothing
        Me.txtH29.Top = 1.519603!
        Me.txtH29.Width = 0.472441!
        '
        'txtH30
        '
        Me.txtH30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH30.Border.RightColor = System.Drawing.Color.Black
        Me.txtH30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH30.Border.TopColor = System.Drawing.Color.Black
        Me.txtH30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH30.Height = 0.1574803!
        Me.txtH30.Left = 4.520833!
        Me.txtH30.Name = "txtH30"
        Me.txtH30.Style = "text-align: center; "
        Me.txtH30.Text = Nothing
        Me.txtH30.Top = 1.519603!
        Me.txtH30.Width = 0.472441!
        '
        'txtH31
        '
        Me.txtH31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH31.Border.RightColor = System.Drawing.Color.Black
        Me.txtH31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH31.Border.TopColor = System.Drawing.Color.Black
        Me.txtH31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH31.Height = 0.1574803!
        Me.txtH31.Left = 5.010417!
        Me.txtH31.Name = "txtH31"
        Me.txtH31.Style = "text-align: center; "
        Me.txtH31.Text = Nothing
        Me.txtH31.Top = 1.519603!
        Me.txtH31.Width = 0.472441!
        '
        'txtH32
        '
        Me.txtH32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH32.Border.RightColor = System.Drawing.Color.Black
        Me.txtH32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH32.Border.TopColor = System.Drawing.Color.Black
        Me.txtH32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH32.Height = 0.1574803!
        Me.txtH32.Left = 5.5!
        Me.txtH32.Name = "txtH32"
        Me.txtH32.Style = "text-align: center; "
        Me.txtH32.Text = Nothing
        Me.txtH32.Top = 1.519603!
        Me.txtH32.Width = 0.472441!
        '
        'txtH33
        '
        Me.txtH33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH33.Border.RightColor = System.Drawing.Color.Black
        Me.txtH33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH33.Border.TopColor = System.Drawing.Color.Black
        Me.txtH33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH33.Height = 0.1574803!
        Me.txtH33.Left = 5.989583!
        Me.txtH33.Name = "txtH33"
        Me.txtH33.Style = "text-align: center; "
        Me.txtH33.Text = Nothing
        Me.txtH33.Top = 1.519603!
        Me.txtH33.Width = 0.472441!
        '
        'txtH34
        '
        Me.txtH34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH34.Border.RightColor = System.Drawing.Color.Black
        Me.txtH34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH34.Border.TopColor = System.Drawing.Color.Black
        Me.txtH34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH34.Height = 0.1574803!
        Me.txtH34.Left = 6.479167!
        Me.txtH34.Name = "txtH34"
        Me.txtH34.Style = "text-align: center; "
        Me.txtH34.Text = Nothing
        Me.txtH34.Top = 1.519603!
        Me.txtH34.Width = 0.472441!
        '
        'txtH35
        '
        Me.txtH35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH35.Border.RightColor = System.Drawing.Color.Black
        Me.txtH35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH35.Border.TopColor = System.Drawing.Color.Black
        Me.txtH35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH35.Height = 0.1574803!
        Me.txtH35.Left = 6.96875!
        Me.txtH35.Name = "txtH35"
        Me.txtH35.Style = "text-align: center; "
        Me.txtH35.Text = Nothing
        Me.txtH35.Top = 1.519603!
        Me.txtH35.Width = 0.472441!
        '
        'txtH36
        '
        Me.txtH36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH36.Border.RightColor = System.Drawing.Color.Black
        Me.txtH36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH36.Border.TopColor = System.Drawing.Color.Black
        Me.txtH36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH36.Height = 0.1574803!
        Me.txtH36.Left = 7.458333!
        Me.txtH36.Name = "txtH36"
        Me.txtH36.Style = "text-align: center; "
        Me.txtH36.Text = Nothing
        Me.txtH36.Top = 1.519603!
        Me.txtH36.Width = 0.472441!
        '
        'txtH37
        '
        Me.txtH37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH37.Border.RightColor = System.Drawing.Color.Black
        Me.txtH37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH37.Border.TopColor = System.Drawing.Color.Black
        Me.txtH37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH37.Height = 0.1574803!
        Me.txtH37.Left = 7.947917!
        Me.txtH37.Name = "txtH37"
        Me.txtH37.Style = "text-align: center; "
        Me.txtH37.Text = Nothing
        Me.txtH37.Top = 1.519603!
        Me.txtH37.Width = 0.472441!
        '
        'txtH38
        '
        Me.txtH38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH38.Border.RightColor = System.Drawing.Color.Black
        Me.txtH38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH38.Border.TopColor = System.Drawing.Color.Black
        Me.txtH38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH38.Height = 0.1574803!
        Me.txtH38.Left = 8.437501!
        Me.txtH38.Name = "txtH38"
        Me.txtH38.Style = "text-align: center; "
        Me.txtH38.Text = Nothing
        Me.txtH38.Top = 1.519603!
        Me.txtH38.Width = 0.472441!
        '
        'txtH39
        '
        Me.txtH39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH39.Border.RightColor = System.Drawing.Color.Black
        Me.txtH39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH39.Border.TopColor = System.Drawing.Color.Black
        Me.txtH39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH39.Height = 0.1574803!
        Me.txtH39.Left = 8.927084!
        Me.txtH39.Name = "txtH39"
        Me.txtH39.Style = "text-align: center; "
        Me.txtH39.Text = Nothing
        Me.txtH39.Top = 1.519603!
        Me.txtH39.Width = 0.472441!
        '
        'txtH40
        '
        Me.txtH40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH40.Border.RightColor = System.Drawing.Color.Black
        Me.txtH40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH40.Border.TopColor = System.Drawing.Color.Black
        Me.txtH40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH40.Height = 0.1574803!
        Me.txtH40.Left = 9.416668!
        Me.txtH40.Name = "txtH40"
        Me.txtH40.Style = "text-align: center; "
        Me.txtH40.Text = Nothing
        Me.txtH40.Top = 1.519603!
        Me.txtH40.Width = 0.472441!
        '
        'txtH41
        '
        Me.txtH41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH41.Border.RightColor = System.Drawing.Color.Black
        Me.txtH41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH41.Border.TopColor = System.Drawing.Color.Black
        Me.txtH41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH41.Height = 0.1574803!
        Me.txtH41.Left = 9.906249!
        Me.txtH41.Name = "txtH41"
        Me.txtH41.Style = "text-align: center; "
        Me.txtH41.Text = Nothing
        Me.txtH41.Top = 1.519603!
        Me.txtH41.Width = 0.472441!
        '
        'TextBox71
        '
        Me.TextBox71.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox71.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox71.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox71.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox71.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox71.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox71.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox71.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox71.Height = 0.1574803!
        Me.TextBox71.Left = 0!
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Style = "text-align: center; "
        Me.TextBox71.Text = "H"
        Me.TextBox71.Top = 1.519603!
        Me.TextBox71.Width = 0.472441!
        '
        'txtH42
        '
        Me.txtH42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH42.Border.RightColor = System.Drawing.Color.Black
        Me.txtH42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH42.Border.TopColor = System.Drawing.Color.Black
        Me.txtH42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH42.Height = 0.1574803!
        Me.txtH42.Left = 10.39583!
        Me.txtH42.Name = "txtH42"
        Me.txtH42.Style = "text-align: center; "
        Me.txtH42.Text = Nothing
        Me.txtH42.Top = 1.519603!
        Me.txtH42.Width = 0.472441!
        '
        'txtE22
        '
        Me.txtE22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE22.Border.RightColor = System.Drawing.Color.Black
        Me.txtE22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE22.Border.TopColor = System.Drawing.Color.Black
        Me.txtE22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE22.Height = 0.1574803!
        Me.txtE22.Left = 0.6041668!
        Me.txtE22.Name = "txtE22"
        Me.txtE22.Style = "text-align: center; "
        Me.txtE22.Text = Nothing
        Me.txtE22.Top = 1.7!
        Me.txtE22.Width = 0.472441!
        '
        'txtE23
        '
        Me.txtE23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE23.Border.RightColor = System.Drawing.Color.Black
        Me.txtE23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE23.Border.TopColor = System.Drawing.Color.Black
        Me.txtE23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE23.Height = 0.1574803!
        Me.txtE23.Left = 1.09375!
        Me.txtE23.Name = "txtE23"
        Me.txtE23.Style = "text-align: center; "
        Me.txtE23.Text = Nothing
        Me.txtE23.Top = 1.7!
        Me.txtE23.Width = 0.472441!
        '
        'txtE24
        '
        Me.txtE24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE24.Border.RightColor = System.Drawing.Color.Black
        Me.txtE24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE24.Border.TopColor = System.Drawing.Color.Black
        Me.txtE24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE24.Height = 0.1574803!
        Me.txtE24.Left = 1.583333!
        Me.txtE24.Name = "txtE24"
        Me.txtE24.Style = "text-align: center; "
        Me.txtE24.Text = Nothing
        Me.txtE24.Top = 1.7!
        Me.txtE24.Width = 0.472441!
        '
        'txtE25
        '
        Me.txtE25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE25.Border.RightColor = System.Drawing.Color.Black
        Me.txtE25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE25.Border.TopColor = System.Drawing.Color.Black
        Me.txtE25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE25.Height = 0.1574803!
        Me.txtE25.Left = 2.072917!
        Me.txtE25.Name = "txtE25"
        Me.txtE25.Style = "text-align: center; "
        Me.txtE25.Text = Nothing
        Me.txtE25.Top = 1.7!
        Me.txtE25.Width = 0.472441!
        '
        'txtE26
        '
        Me.txtE26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE26.Border.RightColor = System.Drawing.Color.Black
        Me.txtE26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE26.Border.TopColor = System.Drawing.Color.Black
        Me.txtE26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE26.Height = 0.1574803!
        Me.txtE26.Left = 2.5625!
        Me.txtE26.Name = "txtE26"
        Me.txtE26.Style = "text-align: center; "
        Me.txtE26.Text = Nothing
        Me.txtE26.Top = 1.7!
        Me.txtE26.Width = 0.472441!
        '
        'txtE27
        '
        Me.txtE27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE27.Border.RightColor = System.Drawing.Color.Black
        Me.txtE27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE27.Border.TopColor = System.Drawing.Color.Black
        Me.txtE27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE27.Height = 0.1574803!
        Me.txtE27.Left = 3.052083!
        Me.txtE27.Name = "txtE27"
        Me.txtE27.Style = "text-align: center; "
        Me.txtE27.Text = Nothing
        Me.txtE27.Top = 1.7!
        Me.txtE27.Width = 0.472441!
        '
        'txtE28
        '
        Me.txtE28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE28.Border.RightColor = System.Drawing.Color.Black
        Me.txtE28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE28.Border.TopColor = System.Drawing.Color.Black
        Me.txtE28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE28.Height = 0.1574803!
        Me.txtE28.Left = 3.541667!
        Me.txtE28.Name = "txtE28"
        Me.txtE28.Style = "text-align: center; "
        Me.txtE28.Text = Nothing
        Me.txtE28.Top = 1.7!
        Me.txtE28.Width = 0.472441!
        '
        'txtE29
        '
        Me.txtE29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE29.Border.RightColor = System.Drawing.Color.Black
        Me.txtE29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE29.Border.TopColor = System.Drawing.Color.Black
        Me.txtE29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE29.Height = 0.1574803!
        Me.txtE29.Left = 4.03125!
        Me.txtE29.Name = "txtE29"
        Me.txtE29.Style = "text-align: center; "
        Me.txtE29.Text = Nothing
        Me.txtE29.Top = 1.7!
        Me.txtE29.Width = 0.472441!
        '
        'txtE30
        '
        Me.txtE30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE30.Border.RightColor = System.Drawing.Color.Black
        Me.txtE30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE30.Border.TopColor = System.Drawing.Color.Black
        Me.txtE30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE30.Height = 0.1574803!
        Me.txtE30.Left = 4.520833!
        Me.txtE30.Name = "txtE30"
        Me.txtE30.Style = "text-align: center; "
        Me.txtE30.Text = Nothing
        Me.txtE30.Top = 1.7!
        Me.txtE30.Width = 0.472441!
        '
        'txtE31
        '
        Me.txtE31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE31.Border.RightColor = System.Drawing.Color.Black
        Me.txtE31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE31.Border.TopColor = System.Drawing.Color.Black
        Me.txtE31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE31.Height = 0.1574803!
    End Sub
End Class
