Partial Public Class ARptET_Sub_HRope_S2_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.txtTNo41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Height = 0.1496063!
        Me.txtTNo41.Left = 9.90625!
        Me.txtTNo41.Name = "txtTNo41"
        Me.txtTNo41.Style = "text-align: center; "
        Me.txtTNo41.Text = Nothing
        Me.txtTNo41.Top = 1.529381!
        Me.txtTNo41.Width = 0.472441!
        '
        'txtTNo42
        '
        Me.txtTNo42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Height = 0.1496063!
        Me.txtTNo42.Left = 10.39583!
        Me.txtTNo42.Name = "txtTNo42"
        Me.txtTNo42.Style = "text-align: center; "
        Me.txtTNo42.Text = Nothing
        Me.txtTNo42.Top = 1.529381!
        Me.txtTNo42.Width = 0.472441!
        '
        'TextBox346
        '
        Me.TextBox346.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox346.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox346.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox346.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox346.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox346.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox346.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox346.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox346.Height = 0.1496063!
        Me.TextBox346.Left = 0!
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Style = "text-align: center; "
        Me.TextBox346.Text = "No"
        Me.TextBox346.Top = 1.529381!
        Me.TextBox346.Width = 0.472441!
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
        Me.txtJyoutaiNo2.Height = 0.1496063!
        Me.txtJyoutaiNo2.Left = 0!
        Me.txtJyoutaiNo2.Name = "txtJyoutaiNo2"
        Me.txtJyoutaiNo2.Style = "text-align: center; "
        Me.txtJyoutaiNo2.Text = "(@)"
        Me.txtJyoutaiNo2.Top = 1.69375!
        Me.txtJyoutaiNo2.Width = 0.472441!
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
        Me.txtPosition2.Height = 0.1496063!
        Me.txtPosition2.Left = 0.6041668!
        Me.txtPosition2.Name = "txtPosition2"
        Me.txtPosition2.Style = "color: Black; text-align: left; font-size: 10pt; white-space: nowrap; "
        Me.txtPosition2.Text = Nothing
        Me.txtPosition2.Top = 1.69375!
        Me.txtPosition2.Width = 10.26378!
        '
        'txtT1Tsd22
        '
        Me.txtT1Tsd22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd22.Height = 0.1496063!
        Me.txtT1Tsd22.Left = 0.6041667!
        Me.txtT1Tsd22.Name = "txtT1Tsd22"
        Me.txtT1Tsd22.Style = "text-align: center; "
        Me.txtT1Tsd22.Text = Nothing
        Me.txtT1Tsd22.Top = 1.83732!
        Me.txtT1Tsd22.Width = 0.472441!
        '
        'txtT1Tsd23
        '
        Me.txtT1Tsd23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd23.Height = 0.1496063!
        Me.txtT1Tsd23.Left = 1.09375!
        Me.txtT1Tsd23.Name = "txtT1Tsd23"
        Me.txtT1Tsd23.Style = "text-align: center; "
        Me.txtT1Tsd23.Text = Nothing
        Me.txtT1Tsd23.Top = 1.83732!
        Me.txtT1Tsd23.Width = 0.472441!
        '
        'txtT1Tsd24
        '
        Me.txtT1Tsd24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd24.Height = 0.1496063!
        Me.txtT1Tsd24.Left = 1.583333!
        Me.txtT1Tsd24.Name = "txtT1Tsd24"
        Me.txtT1Tsd24.Style = "text-align: center; "
        Me.txtT1Tsd24.Text = Nothing
        Me.txtT1Tsd24.Top = 1.83732!
        Me.txtT1Tsd24.Width = 0.472441!
        '
        'txtT1Tsd25
        '
        Me.txtT1Tsd25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd25.Height = 0.1496063!
        Me.txtT1Tsd25.Left = 2.072917!
        Me.txtT1Tsd25.Name = "txtT1Tsd25"
        Me.txtT1Tsd25.Style = "text-align: center; "
        Me.txtT1Tsd25.Text = Nothing
        Me.txtT1Tsd25.Top = 1.83732!
        Me.txtT1Tsd25.Width = 0.472441!
        '
        'txtT1Tsd26
        '
        Me.txtT1Tsd26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd26.Height = 0.1496063!
        Me.txtT1Tsd26.Left = 2.5625!
        Me.txtT1Tsd26.Name = "txtT1Tsd26"
        Me.txtT1Tsd26.Style = "text-align: center; "
        Me.txtT1Tsd26.Text = Nothing
        Me.txtT1Tsd26.Top = 1.83732!
        Me.txtT1Tsd26.Width = 0.472441!
        '
        'txtT1Tsd27
        '
        Me.txtT1Tsd27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd27.Height = 0.1496063!
        Me.txtT1Tsd27.Left = 3.052083!
        Me.txtT1Tsd27.Name = "txtT1Tsd27"
        Me.txtT1Tsd27.Style = "text-align: center; "
        Me.txtT1Tsd27.Text = Nothing
        Me.txtT1Tsd27.Top = 1.83732!
        Me.txtT1Tsd27.Width = 0.472441!
        '
        'txtT1Tsd28
        '
        Me.txtT1Tsd28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd28.Height = 0.1496063!
        Me.txtT1Tsd28.Left = 3.541667!
        Me.txtT1Tsd28.Name = "txtT1Tsd28"
        Me.txtT1Tsd28.Style = "text-align: center; "
        Me.txtT1Tsd28.Text = Nothing
        Me.txtT1Tsd28.Top = 1.83732!
        Me.txtT1Tsd28.Width = 0.472441!
        '
        'txtT1Tsd29
        '
        Me.txtT1Tsd29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd29.Height = 0.1496063!
        Me.txtT1Tsd29.Left = 4.03125!
        Me.txtT1Tsd29.Name = "txtT1Tsd29"
        Me.txtT1Tsd29.Style = "text-align: center; "
        Me.txtT1Tsd29.Text = Nothing
        Me.txtT1Tsd29.Top = 1.83732!
        Me.txtT1Tsd29.Width = 0.472441!
        '
        'txtT1Tsd30
        '
        Me.txtT1Tsd30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd30.Height = 0.1496063!
        Me.txtT1Tsd30.Left = 4.520833!
        Me.txtT1Tsd30.Name = "txtT1Tsd30"
        Me.txtT1Tsd30.Style = "text-align: center; "
        Me.txtT1Tsd30.Text = Nothing
        Me.txtT1Tsd30.Top = 1.83732!
        Me.txtT1Tsd30.Width = 0.472441!
        '
        'txtT1Tsd31
        '
        Me.txtT1Tsd31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd31.Height = 0.1496063!
        Me.txtT1Tsd31.Left = 5.010417!
        Me.txtT1Tsd31.Name = "txtT1Tsd31"
        Me.txtT1Tsd31.Style = "text-align: center; "
        Me.txtT1Tsd31.Text = Nothing
        Me.txtT1Tsd31.Top = 1.83732!
        Me.txtT1Tsd31.Width = 0.472441!
        '
        'txtT1Tsd32
        '
        Me.txtT1Tsd32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd32.Height = 0.1496063!
        Me.txtT1Tsd32.Left = 5.5!
        Me.txtT1Tsd32.Name = "txtT1Tsd32"
        Me.txtT1Tsd32.Style = "text-align: center; "
        Me.txtT1Tsd32.Text = Nothing
        Me.txtT1Tsd32.Top = 1.83732!
        Me.txtT1Tsd32.Width = 0.472441!
        '
        'txtT1Tsd33
        '
        Me.txtT1Tsd33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd33.Height = 0.1496063!
        Me.txtT1Tsd33.Left = 5.989583!
        Me.txtT1Tsd33.Name = "txtT1Tsd33"
        Me.txtT1Tsd33.Style = "text-align: center; "
        Me.txtT1Tsd33.Text = Nothing
        Me.txtT1Tsd33.Top = 1.83732!
        Me.txtT1Tsd33.Width = 0.472441!
        '
        'txtT1Tsd34
        '
        Me.txtT1Tsd34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd34.Height = 0.1496063!
        Me.txtT1Tsd34.Left = 6.479167!
        Me.txtT1Tsd34.Name = "txtT1Tsd34"
        Me.txtT1Tsd34.Style = "text-align: center; "
        Me.txtT1Tsd34.Text = Nothing
        Me.txtT1Tsd34.Top = 1.83732!
        Me.txtT1Tsd34.Width = 0.472441!
        '
        'txtT1Tsd35
        '
        Me.txtT1Tsd35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd35.Height = 0.1496063!
        Me.txtT1Tsd35.Left = 6.96875!
        Me.txtT1Tsd35.Name = "txtT1Tsd35"
        Me.txtT1Tsd35.Style = "text-align: center; "
        Me.txtT1Tsd35.Text = Nothing
        Me.txtT1Tsd35.Top = 1.83732!
        Me.txtT1Tsd35.Width = 0.472441!
        '
        'txtT1Tsd36
        '
        Me.txtT1Tsd36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd36.Height = 0.1496063!
        Me.txtT1Tsd36.Left = 7.458333!
        Me.txtT1Tsd36.Name = "txtT1Tsd36"
        Me.txtT1Tsd36.Style = "text-align: center; "
        Me.txtT1Tsd36.Text = Nothing
        Me.txtT1Tsd36.Top = 1.83732!
        Me.txtT1Tsd36.Width = 0.472441!
        '
        'txtT1Tsd37
        '
        Me.txtT1Tsd37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd37.Height = 0.1496063!
        Me.txtT1Tsd37.Left = 7.947917!
        Me.txtT1Tsd37.Name = "txtT1Tsd37"
        Me.txtT1Tsd37.Style = "text-align: center; "
        Me.txtT1Tsd37.Text = Nothing
        Me.txtT1Tsd37.Top = 1.83732!
        Me.txtT1Tsd37.Width = 0.472441!
        '
        'txtT1Tsd38
        '
        Me.txtT1Tsd38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd38.Height = 0.1496063!
        Me.txtT1Tsd38.Left = 8.4375!
        Me.txtT1Tsd38.Name = "txtT1Tsd38"
        Me.txtT1Tsd38.Style = "text-align: center; "
        Me.txtT1Tsd38.Text = Nothing
        Me.txtT1Tsd38.Top = 1.83732!
        Me.txtT1Tsd38.Width = 0.472441!
        '
        'txtT1Tsd39
        '
        Me.txtT1Tsd39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd39.Height = 0.1496063!
        Me.txtT1Tsd39.Left = 8.927083!
        Me.txtT1Tsd39.Name = "txtT1Tsd39"
        Me.txtT1Tsd39.Style = "text-align: center; "
        Me.txtT1Tsd39.Text = Nothing
        Me.txtT1Tsd39.Top = 1.83732!
        Me.txtT1Tsd39.Width = 0.472441!
        '
        'txtT1Tsd40
        '
        Me.txtT1Tsd40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd40.Height = 0.1496063!
        Me.txtT1Tsd40.Left = 9.416667!
        Me.txtT1Tsd40.Name = "txtT1Tsd40"
        Me.txtT1Tsd40.Style = "text-align: center; "
        Me.txtT1Tsd40.Text = Nothing
        Me.txtT1Tsd40.Top = 1.83732!
        Me.txtT1Tsd40.Width = 0.472441!
        '
        'txtT1Tsd41
        '
        Me.txtT1Tsd41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd41.Height = 0.1496063!
        Me.txtT1Tsd41.Left = 9.90625!
        Me.txtT1Tsd41.Name = "txtT1Tsd41"
        Me.txtT1Tsd41.Style = "text-align: center; "
        Me.txtT1Tsd41.Text = Nothing
        Me.txtT1Tsd41.Top = 1.83732!
        Me.txtT1Tsd41.Width = 0.472441!
        '
        'txtT1Tsd42
        '
        Me.txtT1Tsd42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd42.Height = 0.1496063!
        Me.txtT1Tsd42.Left = 10.39583!
        Me.txtT1Tsd42.Name = "txtT1Tsd42"
        Me.txtT1Tsd42.Style = "text-align: center; "
        Me.txtT1Tsd42.Text = Nothing
        Me.txtT1Tsd42.Top = 1.83732!
        Me.txtT1Tsd42.Width = 0.472441!
        '
        'TextBox370
        '
        Me.TextBox370.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox370.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox370.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox370.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox370.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox370.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox370.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox370.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox370.Height = 0.1496063!
        Me.TextBox370.Left = 0!
        Me.TextBox370.Name = "TextBox370"
        Me.TextBox370.Style = "text-align: right; "
        Me.TextBox370.Text = "① Tsd"
        Me.TextBox370.Top = 1.83732!
        Me.TextBox370.Width = 0.472441!
        '
        'txtT1Tse22
        '
        Me.txtT1Tse22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse22.Height = 0.1496063!
        Me.txtT1Tse22.Left = 0.6041667!
        Me.txtT1Tse22.Name = "txtT1Tse22"
        Me.txtT1Tse22.Style = "text-align: center; "
        Me.txtT1Tse22.Text = Nothing
        Me.txtT1Tse22.Top = 1.989009!
        Me.txtT1Tse22.Width = 0.472441!
        '
        'txtT1Tse23
        '
        Me.txtT1Tse23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse23.Height = 0.1496063!
        Me.txtT1Tse23.Left = 1.09375!
        Me.txtT1Tse23.Name = "txtT1Tse23"
        Me.txtT1Tse23.Style = "text-align: center; "
        Me.txtT1Tse23.Text = Nothing
        Me.txtT1Tse23.Top = 1.989009!
        Me.txtT1Tse23.Width = 0.472441!
        '
        'txtT1Tse24
        '
        Me.txtT1Tse24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse24.Height = 0.1496063!
        Me.txtT1Tse24.Left = 1.583333!
        Me.txtT1Tse24.Name = "txtT1Tse24"
        Me.txtT1Tse24.Style = "text-align: center; "
        Me.txtT1Tse24.Text = Nothing
        Me.txtT1Tse24.Top = 1.989009!
        Me.txtT1Tse24.Width = 0.472441!
        '
        'txtT1Tse25
        '
        Me.txtT1Tse25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse25.Height = 0.1496063!
        Me.txtT1Tse25.Left = 2.072917!
        Me.txtT1Tse25.Name = "txtT1Tse25"
        Me.txtT1Tse25.Style = "text-align: center; "
        Me.txtT1Tse25.Text = Nothing
        Me.txtT1Tse25.Top = 1.989009!
        Me.txtT1Tse25.Width = 0.472441!
        '
        'txtT1Tse26
        '
        Me.txtT1Tse26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse26.Height = 0.1496063!
        Me.txtT1Tse26.Left = 2.5625!
        Me.txtT1Tse26.Name = "txtT1Tse26"
        Me.txtT1Tse26.Style = "text-align: center; "
        Me.txtT1Tse26.Text = Nothing
        Me.txtT1Tse26.Top = 1.989009!
        Me.txtT1Tse26.Width = 0.472441!
        '
        'txtT1Tse27
        '
        Me.txtT1Tse27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse27.Height = 0.1496063!
        Me.txtT1Tse27.Left = 3.052083!
        Me.txtT1Tse27.Name = "txtT1Tse27"
        Me.txtT1Tse27.Style = "text-align: center; "
        Me.txtT1Tse27.Text = Nothing
        Me.txtT1Tse27.Top = 1.989009!
        Me.txtT1Tse27.Width = 0.472441!
        '
        'txtT1Tse28
        '
        Me.txtT1Tse28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse28.Height = 0.1496063!
        Me.txtT1Tse28.Left = 3.541667!
        Me.txtT1Tse28.Name = "txtT1Tse28"
        Me.txtT1Tse28.Style = "text-align: center; "
        Me.txtT1Tse28.Text = Nothing
        Me.txtT1Tse28.Top = 1.989009!
        Me.txtT1Tse28.Width = 0.472441!
        '
        'txtT1Tse29
        '
        Me.txtT1Tse29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse29.Height = 0.1496063!
        Me.txtT1Tse29.Left = 4.03125!
        Me.txtT1Tse29.Name = "txtT1Tse29"
        Me.txtT1Tse29.Style = "text-align: center; "
        Me.txtT1Tse29.Text = Nothing
        Me.txtT1Tse29.Top = 1.989009!
        Me.txtT1Tse29.Width = 0.472441!
        '
        'txtT1Tse30
        '
        Me.txtT1Tse30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse30.Height = 0.1496063!
        Me.txtT1Tse30.Left = 4.520833!
        Me.txtT1Tse30.Name = "txtT1Tse30"
        Me.txtT1Tse30.Style = "text-align: center; "
        Me.txtT1Tse30.Text = Nothing
        Me.txtT1Tse30.Top = 1.989009!
        Me.txtT1Tse30.Width = 0.472441!
        '
        'txtT1Tse31
        '
        Me.txtT1Tse31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse31.Height = 0.1496063!
        Me.txtT1Tse31.Left = 5.010417!
        Me.txtT1Tse31.Name = "txtT1Tse31"
        Me.txtT1Tse31.Style = "text-align: center; "
        Me.txtT1Tse31.Text = Nothing
        Me.txtT1Tse31.Top = 1.989009!
        Me.txtT1Tse31.Width = 0.472441!
        '
        'txtT1Tse32
        '
        Me.txtT1Tse32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse32.Height = 0.1496063!
        Me.txtT1Tse32.Left = 5.5!
        Me.txtT1Tse32.Name = "txtT1Tse32"
        Me.txtT1Tse32.Style = "text-align: center; "
        Me.txtT1Tse32.Text = Nothing
        Me.txtT1Tse32.Top = 1.989009!
        Me.txtT1Tse32.Width = 0.472441!
        '
        'txtT1Tse33
        '
        Me.txtT1Tse33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse33.Border.RightColor = System.Drawing.Color.Black
    End Sub
End Class
