Partial Public Class ARptCYK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.txtTNoGF06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF06.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF06.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF06.Height = 0.1574803!
        Me.txtTNoGF06.Left = 3.052083!
        Me.txtTNoGF06.Name = "txtTNoGF06"
        Me.txtTNoGF06.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF06.Text = Nothing
        Me.txtTNoGF06.Top = 0.2418799!
        Me.txtTNoGF06.Width = 0.472441!
        '
        'txtTNoGF07
        '
        Me.txtTNoGF07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF07.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF07.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF07.Height = 0.1574803!
        Me.txtTNoGF07.Left = 3.541667!
        Me.txtTNoGF07.Name = "txtTNoGF07"
        Me.txtTNoGF07.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF07.Text = Nothing
        Me.txtTNoGF07.Top = 0.2418799!
        Me.txtTNoGF07.Width = 0.472441!
        '
        'txtTNoGF08
        '
        Me.txtTNoGF08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF08.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF08.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF08.Height = 0.1574803!
        Me.txtTNoGF08.Left = 4.03125!
        Me.txtTNoGF08.Name = "txtTNoGF08"
        Me.txtTNoGF08.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF08.Text = Nothing
        Me.txtTNoGF08.Top = 0.2418799!
        Me.txtTNoGF08.Width = 0.472441!
        '
        'txtTNoGF09
        '
        Me.txtTNoGF09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF09.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF09.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF09.Height = 0.1574803!
        Me.txtTNoGF09.Left = 4.520833!
        Me.txtTNoGF09.Name = "txtTNoGF09"
        Me.txtTNoGF09.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF09.Text = Nothing
        Me.txtTNoGF09.Top = 0.2418799!
        Me.txtTNoGF09.Width = 0.472441!
        '
        'txtTNoGF10
        '
        Me.txtTNoGF10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF10.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF10.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF10.Height = 0.1574803!
        Me.txtTNoGF10.Left = 5.010417!
        Me.txtTNoGF10.Name = "txtTNoGF10"
        Me.txtTNoGF10.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF10.Text = Nothing
        Me.txtTNoGF10.Top = 0.2418799!
        Me.txtTNoGF10.Width = 0.472441!
        '
        'txtTNoGF11
        '
        Me.txtTNoGF11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF11.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF11.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF11.Height = 0.1574803!
        Me.txtTNoGF11.Left = 5.5!
        Me.txtTNoGF11.Name = "txtTNoGF11"
        Me.txtTNoGF11.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF11.Text = Nothing
        Me.txtTNoGF11.Top = 0.2418799!
        Me.txtTNoGF11.Width = 0.472441!
        '
        'txtTNoGF12
        '
        Me.txtTNoGF12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF12.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF12.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF12.Height = 0.1574803!
        Me.txtTNoGF12.Left = 5.989583!
        Me.txtTNoGF12.Name = "txtTNoGF12"
        Me.txtTNoGF12.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF12.Text = Nothing
        Me.txtTNoGF12.Top = 0.2418799!
        Me.txtTNoGF12.Width = 0.472441!
        '
        'txtTNoGF13
        '
        Me.txtTNoGF13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF13.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF13.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF13.Height = 0.1574803!
        Me.txtTNoGF13.Left = 6.479167!
        Me.txtTNoGF13.Name = "txtTNoGF13"
        Me.txtTNoGF13.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF13.Text = Nothing
        Me.txtTNoGF13.Top = 0.2418799!
        Me.txtTNoGF13.Width = 0.472441!
        '
        'txtTNoGF14
        '
        Me.txtTNoGF14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF14.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF14.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF14.Height = 0.1574803!
        Me.txtTNoGF14.Left = 6.96875!
        Me.txtTNoGF14.Name = "txtTNoGF14"
        Me.txtTNoGF14.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF14.Text = Nothing
        Me.txtTNoGF14.Top = 0.2418799!
        Me.txtTNoGF14.Width = 0.472441!
        '
        'txtTNoGF15
        '
        Me.txtTNoGF15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF15.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF15.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF15.Height = 0.1574803!
        Me.txtTNoGF15.Left = 7.458333!
        Me.txtTNoGF15.Name = "txtTNoGF15"
        Me.txtTNoGF15.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF15.Text = Nothing
        Me.txtTNoGF15.Top = 0.2418799!
        Me.txtTNoGF15.Width = 0.472441!
        '
        'txtTNoGF16
        '
        Me.txtTNoGF16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF16.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF16.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF16.Height = 0.1574803!
        Me.txtTNoGF16.Left = 7.947917!
        Me.txtTNoGF16.Name = "txtTNoGF16"
        Me.txtTNoGF16.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF16.Text = Nothing
        Me.txtTNoGF16.Top = 0.2418799!
        Me.txtTNoGF16.Width = 0.472441!
        '
        'txtTNoGF17
        '
        Me.txtTNoGF17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF17.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF17.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF17.Height = 0.1574803!
        Me.txtTNoGF17.Left = 8.4375!
        Me.txtTNoGF17.Name = "txtTNoGF17"
        Me.txtTNoGF17.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF17.Text = Nothing
        Me.txtTNoGF17.Top = 0.2418799!
        Me.txtTNoGF17.Width = 0.472441!
        '
        'TextBox116
        '
        Me.TextBox116.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox116.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox116.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox116.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox116.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox116.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox116.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox116.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox116.Height = 0.1574803!
        Me.TextBox116.Left = 0!
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Style = "text-align: center; "
        Me.TextBox116.Text = "No."
        Me.TextBox116.Top = 0.2418799!
        Me.TextBox116.Width = 0.472441!
        '
        'txtTNoGF18
        '
        Me.txtTNoGF18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF18.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF18.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF18.Height = 0.1574803!
        Me.txtTNoGF18.Left = 8.927083!
        Me.txtTNoGF18.Name = "txtTNoGF18"
        Me.txtTNoGF18.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF18.Text = Nothing
        Me.txtTNoGF18.Top = 0.2418799!
        Me.txtTNoGF18.Width = 0.472441!
        '
        'txtTNoGF19
        '
        Me.txtTNoGF19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF19.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF19.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF19.Height = 0.1574803!
        Me.txtTNoGF19.Left = 9.416667!
        Me.txtTNoGF19.Name = "txtTNoGF19"
        Me.txtTNoGF19.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF19.Text = Nothing
        Me.txtTNoGF19.Top = 0.2418799!
        Me.txtTNoGF19.Width = 0.472441!
        '
        'txtTNoGF20
        '
        Me.txtTNoGF20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF20.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF20.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF20.Height = 0.1574803!
        Me.txtTNoGF20.Left = 9.90625!
        Me.txtTNoGF20.Name = "txtTNoGF20"
        Me.txtTNoGF20.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF20.Text = Nothing
        Me.txtTNoGF20.Top = 0.2418799!
        Me.txtTNoGF20.Width = 0.472441!
        '
        'txtTNoGF21
        '
        Me.txtTNoGF21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF21.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF21.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF21.Height = 0.1574803!
        Me.txtTNoGF21.Left = 10.39583!
        Me.txtTNoGF21.Name = "txtTNoGF21"
        Me.txtTNoGF21.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF21.Text = Nothing
        Me.txtTNoGF21.Top = 0.2418799!
        Me.txtTNoGF21.Width = 0.472441!
        '
        'Line10
        '
        Me.Line10.Border.BottomColor = System.Drawing.Color.Black
        Me.Line10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.LeftColor = System.Drawing.Color.Black
        Me.Line10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.RightColor = System.Drawing.Color.Black
        Me.Line10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.TopColor = System.Drawing.Color.Black
        Me.Line10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 0.0!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.9840722!
        Me.Line10.Width = 10.90158!
        Me.Line10.X1 = 0.0!
        Me.Line10.X2 = 10.90158!
        Me.Line10.Y1 = 0.9840722!
        Me.Line10.Y2 = 0.9840722!
        '
        'Line11
        '
        Me.Line11.Border.BottomColor = System.Drawing.Color.Black
        Me.Line11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Border.LeftColor = System.Drawing.Color.Black
        Me.Line11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Border.RightColor = System.Drawing.Color.Black
        Me.Line11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Border.TopColor = System.Drawing.Color.Black
        Me.Line11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 0.0!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 1.174132!
        Me.Line11.Width = 10.90158!
        Me.Line11.X1 = 0.0!
        Me.Line11.X2 = 10.90158!
        Me.Line11.Y1 = 1.174132!
        Me.Line11.Y2 = 1.174132!
        '
        'txtLmaxH21
        '
        Me.txtLmaxH21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH21.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH21.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH21.Height = 0.1496063!
        Me.txtLmaxH21.Left = 0.8437502!
        Me.txtLmaxH21.Name = "txtLmaxH21"
        Me.txtLmaxH21.Style = "text-align: center; "
        Me.txtLmaxH21.Text = Nothing
        Me.txtLmaxH21.Top = 1.006989!
        Me.txtLmaxH21.Width = 0.472441!
        '
        'txtLmaxH22
        '
        Me.txtLmaxH22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH22.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH22.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH22.Height = 0.1496063!
        Me.txtLmaxH22.Left = 1.333333!
        Me.txtLmaxH22.Name = "txtLmaxH22"
        Me.txtLmaxH22.Style = "text-align: center; "
        Me.txtLmaxH22.Text = Nothing
        Me.txtLmaxH22.Top = 1.006989!
        Me.txtLmaxH22.Width = 0.472441!
        '
        'txtLmaxH23
        '
        Me.txtLmaxH23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH23.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH23.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH23.Height = 0.1496063!
        Me.txtLmaxH23.Left = 1.822916!
        Me.txtLmaxH23.Name = "txtLmaxH23"
        Me.txtLmaxH23.Style = "text-align: center; "
        Me.txtLmaxH23.Text = Nothing
        Me.txtLmaxH23.Top = 1.006989!
        Me.txtLmaxH23.Width = 0.472441!
        '
        'txtLmaxH24
        '
        Me.txtLmaxH24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH24.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH24.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH24.Height = 0.1496063!
        Me.txtLmaxH24.Left = 2.3125!
        Me.txtLmaxH24.Name = "txtLmaxH24"
        Me.txtLmaxH24.Style = "text-align: center; "
        Me.txtLmaxH24.Text = Nothing
        Me.txtLmaxH24.Top = 1.006989!
        Me.txtLmaxH24.Width = 0.472441!
        '
        'txtLmaxH25
        '
        Me.txtLmaxH25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH25.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH25.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH25.Height = 0.1496063!
        Me.txtLmaxH25.Left = 2.802083!
        Me.txtLmaxH25.Name = "txtLmaxH25"
        Me.txtLmaxH25.Style = "text-align: center; "
        Me.txtLmaxH25.Text = Nothing
        Me.txtLmaxH25.Top = 1.006989!
        Me.txtLmaxH25.Width = 0.472441!
        '
        'txtLmaxH26
        '
        Me.txtLmaxH26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH26.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH26.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH26.Height = 0.1496063!
        Me.txtLmaxH26.Left = 3.291666!
        Me.txtLmaxH26.Name = "txtLmaxH26"
        Me.txtLmaxH26.Style = "text-align: center; "
        Me.txtLmaxH26.Text = Nothing
        Me.txtLmaxH26.Top = 1.006989!
        Me.txtLmaxH26.Width = 0.472441!
        '
        'txtLmaxH27
        '
        Me.txtLmaxH27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH27.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH27.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH27.Height = 0.1496063!
        Me.txtLmaxH27.Left = 3.78125!
        Me.txtLmaxH27.Name = "txtLmaxH27"
        Me.txtLmaxH27.Style = "text-align: center; "
        Me.txtLmaxH27.Text = Nothing
        Me.txtLmaxH27.Top = 1.006989!
        Me.txtLmaxH27.Width = 0.472441!
        '
        'txtLmaxH28
        '
        Me.txtLmaxH28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH28.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH28.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH28.Height = 0.1496063!
        Me.txtLmaxH28.Left = 4.270833!
        Me.txtLmaxH28.Name = "txtLmaxH28"
        Me.txtLmaxH28.Style = "text-align: center; "
        Me.txtLmaxH28.Text = Nothing
        Me.txtLmaxH28.Top = 1.006989!
        Me.txtLmaxH28.Width = 0.472441!
        '
        'txtLmaxH29
        '
        Me.txtLmaxH29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH29.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH29.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH29.Height = 0.1496063!
        Me.txtLmaxH29.Left = 4.760416!
        Me.txtLmaxH29.Name = "txtLmaxH29"
        Me.txtLmaxH29.Style = "text-align: center; "
        Me.txtLmaxH29.Text = Nothing
        Me.txtLmaxH29.Top = 1.006989!
        Me.txtLmaxH29.Width = 0.472441!
        '
        'txtLmaxH30
        '
        Me.txtLmaxH30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH30.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH30.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH30.Height = 0.1496063!
        Me.txtLmaxH30.Left = 5.25!
        Me.txtLmaxH30.Name = "txtLmaxH30"
        Me.txtLmaxH30.Style = "text-align: center; "
        Me.txtLmaxH30.Text = Nothing
        Me.txtLmaxH30.Top = 1.006989!
        Me.txtLmaxH30.Width = 0.472441!
        '
        'txtLmaxH31
        '
        Me.txtLmaxH31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH31.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH31.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH31.Height = 0.1496063!
        Me.txtLmaxH31.Left = 5.739583!
        Me.txtLmaxH31.Name = "txtLmaxH31"
        Me.txtLmaxH31.Style = "text-align: center; "
        Me.txtLmaxH31.Text = Nothing
        Me.txtLmaxH31.Top = 1.006989!
        Me.txtLmaxH31.Width = 0.472441!
        '
        'txtLmaxH32
        '
        Me.txtLmaxH32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH32.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH32.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH32.Height = 0.1496063!
        Me.txtLmaxH32.Left = 6.229167!
        Me.txtLmaxH32.Name = "txtLmaxH32"
        Me.txtLmaxH32.Style = "text-align: center; "
        Me.txtLmaxH32.Text = Nothing
        Me.txtLmaxH32.Top = 1.006989!
        Me.txtLmaxH32.Width = 0.472441!
        '
        'txtLmaxH33
        '
        Me.txtLmaxH33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH33.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH33.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH33.Height = 0.1496063!
        Me.txtLmaxH33.Left = 6.71875!
        Me.txtLmaxH33.Name = "txtLmaxH33"
        Me.txtLmaxH33.Style = "text-align: center; "
        Me.txtLmaxH33.Text = Nothing
        Me.txtLmaxH33.Top = 1.006989!
        Me.txtLmaxH33.Width = 0.472441!
        '
        'txtLmaxH34
        '
        Me.txtLmaxH34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH34.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH34.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH34.Height = 0.1496063!
        Me.txtLmaxH34.Left = 7.208333!
        Me.txtLmaxH34.Name = "txtLmaxH34"
        Me.txtLmaxH34.Style = "text-align: center; "
        Me.txtLmaxH34.Text = Nothing
        Me.txtLmaxH34.Top = 1.006989!
        Me.txtLmaxH34.Width = 0.472441!
        '
        'txtLmaxH35
        '
        Me.txtLmaxH35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH35.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH35.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH35.Height = 0.1496063!
        Me.txtLmaxH35.Left = 7.697917!
        Me.txtLmaxH35.Name = "txtLmaxH35"
        Me.txtLmaxH35.Style = "text-align: center; "
        Me.txtLmaxH35.Text = Nothing
        Me.txtLmaxH35.Top = 1.006989!
        Me.txtLmaxH35.Width = 0.472441!
        '
        'txtLmaxH36
        '
        Me.txtLmaxH36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH36.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH36.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH36.Height = 0.1496063!
        Me.txtLmaxH36.Left = 8.1875!
        Me.txtLmaxH36.Name = "txtLmaxH36"
        Me.txtLmaxH36.Style = "text-align: center; "
        Me.txtLmaxH36.Text = Nothing
        Me.txtLmaxH36.Top = 1.006989!
        Me.txtLmaxH36.Width = 0.472441!
        '
        'txtLmaxH37
        '
        Me.txtLmaxH37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH37.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH37.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH37.Height = 0.1496063!
        Me.txtLmaxH37.Left = 8.677085!
        Me.txtLmaxH37.Name = "txtLmaxH37"
        Me.txtLmaxH37.Style = "text-align: center; "
        Me.txtLmaxH37.Text = Nothing
        Me.txtLmaxH37.Top = 1.006989!
        Me.txtLmaxH37.Width = 0.472441!
        '
        'txtLmaxH38
        '
        Me.txtLmaxH38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH38.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH38.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH38.Height = 0.1496063!
        Me.txtLmaxH38.Left = 9.166668!
        Me.txtLmaxH38.Name = "txtLmaxH38"
        Me.txtLmaxH38.Style = "text-align: center; "
        Me.txtLmaxH38.Text = Nothing
        Me.txtLmaxH38.Top = 1.006989!
        Me.txtLmaxH38.Width = 0.472441!
        '
        'txtLmaxH39
        '
        Me.txtLmaxH39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH39.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH39.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH39.Height = 0.1496063!
        Me.txtLmaxH39.Left = 9.656251!
        Me.txtLmaxH39.Name = "txtLmaxH39"
        Me.txtLmaxH39.Style = "text-align: center; "
        Me.txtLmaxH39.Text = Nothing
        Me.txtLmaxH39.Top = 1.006989!
        Me.txtLmaxH39.Width = 0.472441!
        '
        'txtLmaxH40
        '
        Me.txtLmaxH40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH40.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH40.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH40.Height = 0.1496063!
        Me.txtLmaxH40.Left = 10.14583!
        Me.txtLmaxH40.Name = "txtLmaxH40"
        Me.txtLmaxH40.Style = "text-align: center; "
        Me.txtLmaxH40.Text = Nothing
        Me.txtLmaxH40.Top = 1.006989!
        Me.txtLmaxH40.Width = 0.472441!
        '
        'TextBox137
        '
        Me.TextBox137.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox137.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox137.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox137.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub
End Class
