Partial Public Class ARptET_Sub_HRope_S3_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Me.txtT4Tsd25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd25.Height = 0.1496063!
        Me.txtT4Tsd25.Left = 2.072917!
        Me.txtT4Tsd25.Name = "txtT4Tsd25"
        Me.txtT4Tsd25.Style = "text-align: center; "
        Me.txtT4Tsd25.Text = Nothing
        Me.txtT4Tsd25.Top = 5.16154!
        Me.txtT4Tsd25.Width = 0.472441!
        '
        'txtT4Tsd26
        '
        Me.txtT4Tsd26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd26.Height = 0.1496063!
        Me.txtT4Tsd26.Left = 2.5625!
        Me.txtT4Tsd26.Name = "txtT4Tsd26"
        Me.txtT4Tsd26.Style = "text-align: center; "
        Me.txtT4Tsd26.Text = Nothing
        Me.txtT4Tsd26.Top = 5.16154!
        Me.txtT4Tsd26.Width = 0.472441!
        '
        'txtT4Tsd27
        '
        Me.txtT4Tsd27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd27.Height = 0.1496063!
        Me.txtT4Tsd27.Left = 3.052083!
        Me.txtT4Tsd27.Name = "txtT4Tsd27"
        Me.txtT4Tsd27.Style = "text-align: center; "
        Me.txtT4Tsd27.Text = Nothing
        Me.txtT4Tsd27.Top = 5.16154!
        Me.txtT4Tsd27.Width = 0.472441!
        '
        'txtT4Tsd28
        '
        Me.txtT4Tsd28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd28.Height = 0.1496063!
        Me.txtT4Tsd28.Left = 3.541667!
        Me.txtT4Tsd28.Name = "txtT4Tsd28"
        Me.txtT4Tsd28.Style = "text-align: center; "
        Me.txtT4Tsd28.Text = Nothing
        Me.txtT4Tsd28.Top = 5.16154!
        Me.txtT4Tsd28.Width = 0.472441!
        '
        'txtT4Tsd29
        '
        Me.txtT4Tsd29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd29.Height = 0.1496063!
        Me.txtT4Tsd29.Left = 4.03125!
        Me.txtT4Tsd29.Name = "txtT4Tsd29"
        Me.txtT4Tsd29.Style = "text-align: center; "
        Me.txtT4Tsd29.Text = Nothing
        Me.txtT4Tsd29.Top = 5.16154!
        Me.txtT4Tsd29.Width = 0.472441!
        '
        'txtT4Tsd30
        '
        Me.txtT4Tsd30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd30.Height = 0.1496063!
        Me.txtT4Tsd30.Left = 4.520833!
        Me.txtT4Tsd30.Name = "txtT4Tsd30"
        Me.txtT4Tsd30.Style = "text-align: center; "
        Me.txtT4Tsd30.Text = Nothing
        Me.txtT4Tsd30.Top = 5.16154!
        Me.txtT4Tsd30.Width = 0.472441!
        '
        'txtT4Tsd31
        '
        Me.txtT4Tsd31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd31.Height = 0.1496063!
        Me.txtT4Tsd31.Left = 5.010417!
        Me.txtT4Tsd31.Name = "txtT4Tsd31"
        Me.txtT4Tsd31.Style = "text-align: center; "
        Me.txtT4Tsd31.Text = Nothing
        Me.txtT4Tsd31.Top = 5.16154!
        Me.txtT4Tsd31.Width = 0.472441!
        '
        'txtT4Tsd32
        '
        Me.txtT4Tsd32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd32.Height = 0.1496063!
        Me.txtT4Tsd32.Left = 5.5!
        Me.txtT4Tsd32.Name = "txtT4Tsd32"
        Me.txtT4Tsd32.Style = "text-align: center; "
        Me.txtT4Tsd32.Text = Nothing
        Me.txtT4Tsd32.Top = 5.16154!
        Me.txtT4Tsd32.Width = 0.472441!
        '
        'txtT4Tsd33
        '
        Me.txtT4Tsd33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd33.Height = 0.1496063!
        Me.txtT4Tsd33.Left = 5.989583!
        Me.txtT4Tsd33.Name = "txtT4Tsd33"
        Me.txtT4Tsd33.Style = "text-align: center; "
        Me.txtT4Tsd33.Text = Nothing
        Me.txtT4Tsd33.Top = 5.16154!
        Me.txtT4Tsd33.Width = 0.472441!
        '
        'txtT4Tsd34
        '
        Me.txtT4Tsd34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd34.Height = 0.1496063!
        Me.txtT4Tsd34.Left = 6.479167!
        Me.txtT4Tsd34.Name = "txtT4Tsd34"
        Me.txtT4Tsd34.Style = "text-align: center; "
        Me.txtT4Tsd34.Text = Nothing
        Me.txtT4Tsd34.Top = 5.16154!
        Me.txtT4Tsd34.Width = 0.472441!
        '
        'txtT4Tsd35
        '
        Me.txtT4Tsd35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd35.Height = 0.1496063!
        Me.txtT4Tsd35.Left = 6.96875!
        Me.txtT4Tsd35.Name = "txtT4Tsd35"
        Me.txtT4Tsd35.Style = "text-align: center; "
        Me.txtT4Tsd35.Text = Nothing
        Me.txtT4Tsd35.Top = 5.16154!
        Me.txtT4Tsd35.Width = 0.472441!
        '
        'txtT4Tsd36
        '
        Me.txtT4Tsd36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd36.Height = 0.1496063!
        Me.txtT4Tsd36.Left = 7.458333!
        Me.txtT4Tsd36.Name = "txtT4Tsd36"
        Me.txtT4Tsd36.Style = "text-align: center; "
        Me.txtT4Tsd36.Text = Nothing
        Me.txtT4Tsd36.Top = 5.16154!
        Me.txtT4Tsd36.Width = 0.472441!
        '
        'txtT4Tsd37
        '
        Me.txtT4Tsd37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd37.Height = 0.1496063!
        Me.txtT4Tsd37.Left = 7.947917!
        Me.txtT4Tsd37.Name = "txtT4Tsd37"
        Me.txtT4Tsd37.Style = "text-align: center; "
        Me.txtT4Tsd37.Text = Nothing
        Me.txtT4Tsd37.Top = 5.16154!
        Me.txtT4Tsd37.Width = 0.472441!
        '
        'txtT4Tsd38
        '
        Me.txtT4Tsd38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd38.Height = 0.1496063!
        Me.txtT4Tsd38.Left = 8.4375!
        Me.txtT4Tsd38.Name = "txtT4Tsd38"
        Me.txtT4Tsd38.Style = "text-align: center; "
        Me.txtT4Tsd38.Text = Nothing
        Me.txtT4Tsd38.Top = 5.16154!
        Me.txtT4Tsd38.Width = 0.472441!
        '
        'txtT4Tsd39
        '
        Me.txtT4Tsd39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd39.Height = 0.1496063!
        Me.txtT4Tsd39.Left = 8.927083!
        Me.txtT4Tsd39.Name = "txtT4Tsd39"
        Me.txtT4Tsd39.Style = "text-align: center; "
        Me.txtT4Tsd39.Text = Nothing
        Me.txtT4Tsd39.Top = 5.16154!
        Me.txtT4Tsd39.Width = 0.472441!
        '
        'txtT4Tsd40
        '
        Me.txtT4Tsd40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd40.Height = 0.1496063!
        Me.txtT4Tsd40.Left = 9.416667!
        Me.txtT4Tsd40.Name = "txtT4Tsd40"
        Me.txtT4Tsd40.Style = "text-align: center; "
        Me.txtT4Tsd40.Text = Nothing
        Me.txtT4Tsd40.Top = 5.16154!
        Me.txtT4Tsd40.Width = 0.472441!
        '
        'txtT4Tsd41
        '
        Me.txtT4Tsd41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd41.Height = 0.1496063!
        Me.txtT4Tsd41.Left = 9.90625!
        Me.txtT4Tsd41.Name = "txtT4Tsd41"
        Me.txtT4Tsd41.Style = "text-align: center; "
        Me.txtT4Tsd41.Text = Nothing
        Me.txtT4Tsd41.Top = 5.16154!
        Me.txtT4Tsd41.Width = 0.472441!
        '
        'txtT4Tsd42
        '
        Me.txtT4Tsd42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd42.Height = 0.1496063!
        Me.txtT4Tsd42.Left = 10.39583!
        Me.txtT4Tsd42.Name = "txtT4Tsd42"
        Me.txtT4Tsd42.Style = "text-align: center; "
        Me.txtT4Tsd42.Text = Nothing
        Me.txtT4Tsd42.Top = 5.16154!
        Me.txtT4Tsd42.Width = 0.472441!
        '
        'TextBox628
        '
        Me.TextBox628.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox628.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox628.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox628.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox628.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox628.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox628.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox628.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox628.Height = 0.1496063!
        Me.TextBox628.Left = 0!
        Me.TextBox628.Name = "TextBox628"
        Me.TextBox628.Style = "text-align: right; "
        Me.TextBox628.Text = "④ Tsd"
        Me.TextBox628.Top = 5.16154!
        Me.TextBox628.Width = 0.472441!
        '
        'txtT4Tse22
        '
        Me.txtT4Tse22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse22.Height = 0.1496063!
        Me.txtT4Tse22.Left = 0.6041667!
        Me.txtT4Tse22.Name = "txtT4Tse22"
        Me.txtT4Tse22.Style = "text-align: center; "
        Me.txtT4Tse22.Text = Nothing
        Me.txtT4Tse22.Top = 5.31323!
        Me.txtT4Tse22.Width = 0.472441!
        '
        'txtT4Tse23
        '
        Me.txtT4Tse23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse23.Height = 0.1496063!
        Me.txtT4Tse23.Left = 1.09375!
        Me.txtT4Tse23.Name = "txtT4Tse23"
        Me.txtT4Tse23.Style = "text-align: center; "
        Me.txtT4Tse23.Text = Nothing
        Me.txtT4Tse23.Top = 5.31323!
        Me.txtT4Tse23.Width = 0.472441!
        '
        'txtT4Tse24
        '
        Me.txtT4Tse24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse24.Height = 0.1496063!
        Me.txtT4Tse24.Left = 1.583333!
        Me.txtT4Tse24.Name = "txtT4Tse24"
        Me.txtT4Tse24.Style = "text-align: center; "
        Me.txtT4Tse24.Text = Nothing
        Me.txtT4Tse24.Top = 5.31323!
        Me.txtT4Tse24.Width = 0.472441!
        '
        'txtT4Tse25
        '
        Me.txtT4Tse25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse25.Height = 0.1496063!
        Me.txtT4Tse25.Left = 2.072917!
        Me.txtT4Tse25.Name = "txtT4Tse25"
        Me.txtT4Tse25.Style = "text-align: center; "
        Me.txtT4Tse25.Text = Nothing
        Me.txtT4Tse25.Top = 5.31323!
        Me.txtT4Tse25.Width = 0.472441!
        '
        'txtT4Tse26
        '
        Me.txtT4Tse26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse26.Height = 0.1496063!
        Me.txtT4Tse26.Left = 2.5625!
        Me.txtT4Tse26.Name = "txtT4Tse26"
        Me.txtT4Tse26.Style = "text-align: center; "
        Me.txtT4Tse26.Text = Nothing
        Me.txtT4Tse26.Top = 5.31323!
        Me.txtT4Tse26.Width = 0.472441!
        '
        'txtT4Tse27
        '
        Me.txtT4Tse27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse27.Height = 0.1496063!
        Me.txtT4Tse27.Left = 3.052083!
        Me.txtT4Tse27.Name = "txtT4Tse27"
        Me.txtT4Tse27.Style = "text-align: center; "
        Me.txtT4Tse27.Text = Nothing
        Me.txtT4Tse27.Top = 5.31323!
        Me.txtT4Tse27.Width = 0.472441!
        '
        'txtT4Tse28
        '
        Me.txtT4Tse28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse28.Height = 0.1496063!
        Me.txtT4Tse28.Left = 3.541667!
        Me.txtT4Tse28.Name = "txtT4Tse28"
        Me.txtT4Tse28.Style = "text-align: center; "
        Me.txtT4Tse28.Text = Nothing
        Me.txtT4Tse28.Top = 5.31323!
        Me.txtT4Tse28.Width = 0.472441!
        '
        'txtT4Tse29
        '
        Me.txtT4Tse29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse29.Height = 0.1496063!
        Me.txtT4Tse29.Left = 4.03125!
        Me.txtT4Tse29.Name = "txtT4Tse29"
        Me.txtT4Tse29.Style = "text-align: center; "
        Me.txtT4Tse29.Text = Nothing
        Me.txtT4Tse29.Top = 5.31323!
        Me.txtT4Tse29.Width = 0.472441!
        '
        'txtT4Tse30
        '
        Me.txtT4Tse30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse30.Height = 0.1496063!
        Me.txtT4Tse30.Left = 4.520833!
        Me.txtT4Tse30.Name = "txtT4Tse30"
        Me.txtT4Tse30.Style = "text-align: center; "
        Me.txtT4Tse30.Text = Nothing
        Me.txtT4Tse30.Top = 5.31323!
        Me.txtT4Tse30.Width = 0.472441!
        '
        'txtT4Tse31
        '
        Me.txtT4Tse31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse31.Height = 0.1496063!
        Me.txtT4Tse31.Left = 5.010417!
        Me.txtT4Tse31.Name = "txtT4Tse31"
        Me.txtT4Tse31.Style = "text-align: center; "
        Me.txtT4Tse31.Text = Nothing
        Me.txtT4Tse31.Top = 5.31323!
        Me.txtT4Tse31.Width = 0.472441!
        '
        'txtT4Tse32
        '
        Me.txtT4Tse32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse32.Height = 0.1496063!
        Me.txtT4Tse32.Left = 5.5!
        Me.txtT4Tse32.Name = "txtT4Tse32"
        Me.txtT4Tse32.Style = "text-align: center; "
        Me.txtT4Tse32.Text = Nothing
        Me.txtT4Tse32.Top = 5.31323!
        Me.txtT4Tse32.Width = 0.472441!
        '
        'txtT4Tse33
        '
        Me.txtT4Tse33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse33.Height = 0.1496063!
        Me.txtT4Tse33.Left = 5.989583!
        Me.txtT4Tse33.Name = "txtT4Tse33"
        Me.txtT4Tse33.Style = "text-align: center; "
        Me.txtT4Tse33.Text = Nothing
        Me.txtT4Tse33.Top = 5.31323!
        Me.txtT4Tse33.Width = 0.472441!
        '
        'txtT4Tse34
        '
        Me.txtT4Tse34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse34.Height = 0.1496063!
        Me.txtT4Tse34.Left = 6.479167!
        Me.txtT4Tse34.Name = "txtT4Tse34"
        Me.txtT4Tse34.Style = "text-align: center; "
        Me.txtT4Tse34.Text = Nothing
        Me.txtT4Tse34.Top = 5.31323!
        Me.txtT4Tse34.Width = 0.472441!
        '
        'txtT4Tse35
        '
        Me.txtT4Tse35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse35.Height = 0.1496063!
        Me.txtT4Tse35.Left = 6.96875!
        Me.txtT4Tse35.Name = "txtT4Tse35"
        Me.txtT4Tse35.Style = "text-align: center; "
        Me.txtT4Tse35.Text = Nothing
        Me.txtT4Tse35.Top = 5.31323!
        Me.txtT4Tse35.Width = 0.472441!
        '
        'txtT4Tse36
        '
        Me.txtT4Tse36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse36.Height = 0.1496063!
        Me.txtT4Tse36.Left = 7.458333!
        Me.txtT4Tse36.Name = "txtT4Tse36"
        Me.txtT4Tse36.Style = "text-align: center; "
        Me.txtT4Tse36.Text = Nothing
        Me.txtT4Tse36.Top = 5.31323!
        Me.txtT4Tse36.Width = 0.472441!
        '
        'txtT4Tse37
        '
        Me.txtT4Tse37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse37.Height = 0.1496063!
        Me.txtT4Tse37.Left = 7.947917!
        Me.txtT4Tse37.Name = "txtT4Tse37"
        Me.txtT4Tse37.Style = "text-align: center; "
        Me.txtT4Tse37.Text = Nothing
        Me.txtT4Tse37.Top = 5.31323!
        Me.txtT4Tse37.Width = 0.472441!
        '
        'txtT4Tse38
        '
        Me.txtT4Tse38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse38.Height = 0.1496063!
        Me.txtT4Tse38.Left = 8.4375!
        Me.txtT4Tse38.Name = "txtT4Tse38"
        Me.txtT4Tse38.Style = "text-align: center; "
        Me.txtT4Tse38.Text = Nothing
        Me.txtT4Tse38.Top = 5.31323!
        Me.txtT4Tse38.Width = 0.472441!
        '
        'txtT4Tse39
        '
        Me.txtT4Tse39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse39.Height = 0.1496063!
        Me.txtT4Tse39.Left = 8.927083!
        Me.txtT4Tse39.Name = "txtT4Tse39"
        Me.txtT4Tse39.Style = "text-align: center; "
        Me.txtT4Tse39.Text = Nothing
        Me.txtT4Tse39.Top = 5.31323!
        Me.txtT4Tse39.Width = 0.472441!
        '
        'txtT4Tse40
        '
        Me.txtT4Tse40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse40.Height = 0.1496063!
        Me.txtT4Tse40.Left = 9.416667!
        Me.txtT4Tse40.Name = "txtT4Tse40"
        Me.txtT4Tse40.Style = "text-align: center; "
        Me.txtT4Tse40.Text = Nothing
        Me.txtT4Tse40.Top = 5.31323!
        Me.txtT4Tse40.Width = 0.472441!
        '
        'txtT4Tse41
        '
        Me.txtT4Tse41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse41.Height = 0.1496063!
        Me.txtT4Tse41.Left = 9.90625!
        Me.txtT4Tse41.Name = "txtT4Tse41"
        Me.txtT4Tse41.Style = "text-align: center; "
        Me.txtT4Tse41.Text = Nothing
        Me.txtT4Tse41.Top = 5.31323!
    End Sub

End Class
