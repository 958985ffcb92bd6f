Partial Public Class ARptKKKSK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txtAe35
        '
        Me.txtAe35.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe35.Height = 0.1496063!
        Me.txtAe35.Left = 6.96875!
        Me.txtAe35.Name = "txtAe35"
        Me.txtAe35.Style = "text-align: center; "
        Me.txtAe35.Text = Nothing
        Me.txtAe35.Top = 1.582103!
        Me.txtAe35.Width = 0.472441!
        '
        'txtAe36
        '
        Me.txtAe36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe36.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe36.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe36.Height = 0.1496063!
        Me.txtAe36.Left = 7.458333!
        Me.txtAe36.Name = "txtAe36"
        Me.txtAe36.Style = "text-align: center; "
        Me.txtAe36.Text = Nothing
        Me.txtAe36.Top = 1.582103!
        Me.txtAe36.Width = 0.472441!
        '
        'txtAe37
        '
        Me.txtAe37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe37.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe37.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe37.Height = 0.1496063!
        Me.txtAe37.Left = 7.947917!
        Me.txtAe37.Name = "txtAe37"
        Me.txtAe37.Style = "text-align: center; "
        Me.txtAe37.Text = Nothing
        Me.txtAe37.Top = 1.582103!
        Me.txtAe37.Width = 0.472441!
        '
        'txtAe38
        '
        Me.txtAe38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe38.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe38.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe38.Height = 0.1496063!
        Me.txtAe38.Left = 8.437501!
        Me.txtAe38.Name = "txtAe38"
        Me.txtAe38.Style = "text-align: center; "
        Me.txtAe38.Text = Nothing
        Me.txtAe38.Top = 1.582103!
        Me.txtAe38.Width = 0.472441!
        '
        'txtAe39
        '
        Me.txtAe39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe39.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe39.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe39.Height = 0.1496063!
        Me.txtAe39.Left = 8.927084!
        Me.txtAe39.Name = "txtAe39"
        Me.txtAe39.Style = "text-align: center; "
        Me.txtAe39.Text = Nothing
        Me.txtAe39.Top = 1.582103!
        Me.txtAe39.Width = 0.472441!
        '
        'txtAe40
        '
        Me.txtAe40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe40.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe40.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe40.Height = 0.1496063!
        Me.txtAe40.Left = 9.416668!
        Me.txtAe40.Name = "txtAe40"
        Me.txtAe40.Style = "text-align: center; "
        Me.txtAe40.Text = Nothing
        Me.txtAe40.Top = 1.582103!
        Me.txtAe40.Width = 0.472441!
        '
        'txtAe41
        '
        Me.txtAe41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe41.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe41.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe41.Height = 0.1496063!
        Me.txtAe41.Left = 9.906249!
        Me.txtAe41.Name = "txtAe41"
        Me.txtAe41.Style = "text-align: center; "
        Me.txtAe41.Text = Nothing
        Me.txtAe41.Top = 1.582103!
        Me.txtAe41.Width = 0.472441!
        '
        'TextBox72
        '
        Me.TextBox72.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox72.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox72.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox72.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox72.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox72.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox72.Height = 0.1496063!
        Me.TextBox72.Left = 0!
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Style = "text-align: center; "
        Me.TextBox72.Text = "α(e)"
        Me.TextBox72.Top = 1.582103!
        Me.TextBox72.Width = 0.472441!
        '
        'txtAe42
        '
        Me.txtAe42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe42.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe42.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe42.Height = 0.1496063!
        Me.txtAe42.Left = 10.39583!
        Me.txtAe42.Name = "txtAe42"
        Me.txtAe42.Style = "text-align: center; "
        Me.txtAe42.Text = Nothing
        Me.txtAe42.Top = 1.582103!
        Me.txtAe42.Width = 0.472441!
        '
        'txtA22
        '
        Me.txtA22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA22.Border.RightColor = System.Drawing.Color.Black
        Me.txtA22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA22.Border.TopColor = System.Drawing.Color.Black
        Me.txtA22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA22.Height = 0.1496063!
        Me.txtA22.Left = 0.6041668!
        Me.txtA22.Name = "txtA22"
        Me.txtA22.Style = "text-align: center; "
        Me.txtA22.Text = Nothing
        Me.txtA22.Top = 1.741667!
        Me.txtA22.Width = 0.472441!
        '
        'txtA23
        '
        Me.txtA23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA23.Border.RightColor = System.Drawing.Color.Black
        Me.txtA23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA23.Border.TopColor = System.Drawing.Color.Black
        Me.txtA23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA23.Height = 0.1496063!
        Me.txtA23.Left = 1.09375!
        Me.txtA23.Name = "txtA23"
        Me.txtA23.Style = "text-align: center; "
        Me.txtA23.Text = Nothing
        Me.txtA23.Top = 1.741667!
        Me.txtA23.Width = 0.472441!
        '
        'txtA24
        '
        Me.txtA24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA24.Border.RightColor = System.Drawing.Color.Black
        Me.txtA24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA24.Border.TopColor = System.Drawing.Color.Black
        Me.txtA24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA24.Height = 0.1496063!
        Me.txtA24.Left = 1.583333!
        Me.txtA24.Name = "txtA24"
        Me.txtA24.Style = "text-align: center; "
        Me.txtA24.Text = Nothing
        Me.txtA24.Top = 1.741667!
        Me.txtA24.Width = 0.472441!
        '
        'txtA25
        '
        Me.txtA25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA25.Border.RightColor = System.Drawing.Color.Black
        Me.txtA25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA25.Border.TopColor = System.Drawing.Color.Black
        Me.txtA25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA25.Height = 0.1496063!
        Me.txtA25.Left = 2.072917!
        Me.txtA25.Name = "txtA25"
        Me.txtA25.Style = "text-align: center; "
        Me.txtA25.Text = Nothing
        Me.txtA25.Top = 1.741667!
        Me.txtA25.Width = 0.472441!
        '
        'txtA26
        '
        Me.txtA26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA26.Border.RightColor = System.Drawing.Color.Black
        Me.txtA26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA26.Border.TopColor = System.Drawing.Color.Black
        Me.txtA26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA26.Height = 0.1496063!
        Me.txtA26.Left = 2.5625!
        Me.txtA26.Name = "txtA26"
        Me.txtA26.Style = "text-align: center; "
        Me.txtA26.Text = Nothing
        Me.txtA26.Top = 1.741667!
        Me.txtA26.Width = 0.472441!
        '
        'txtA27
        '
        Me.txtA27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA27.Border.RightColor = System.Drawing.Color.Black
        Me.txtA27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA27.Border.TopColor = System.Drawing.Color.Black
        Me.txtA27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA27.Height = 0.1496063!
        Me.txtA27.Left = 3.052083!
        Me.txtA27.Name = "txtA27"
        Me.txtA27.Style = "text-align: center; "
        Me.txtA27.Text = Nothing
        Me.txtA27.Top = 1.741667!
        Me.txtA27.Width = 0.472441!
        '
        'txtA28
        '
        Me.txtA28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA28.Border.RightColor = System.Drawing.Color.Black
        Me.txtA28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA28.Border.TopColor = System.Drawing.Color.Black
        Me.txtA28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA28.Height = 0.1496063!
        Me.txtA28.Left = 3.541667!
        Me.txtA28.Name = "txtA28"
        Me.txtA28.Style = "text-align: center; "
        Me.txtA28.Text = Nothing
        Me.txtA28.Top = 1.741667!
        Me.txtA28.Width = 0.472441!
        '
        'txtA29
        '
        Me.txtA29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA29.Border.RightColor = System.Drawing.Color.Black
        Me.txtA29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA29.Border.TopColor = System.Drawing.Color.Black
        Me.txtA29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA29.Height = 0.1496063!
        Me.txtA29.Left = 4.03125!
        Me.txtA29.Name = "txtA29"
        Me.txtA29.Style = "text-align: center; "
        Me.txtA29.Text = Nothing
        Me.txtA29.Top = 1.741667!
        Me.txtA29.Width = 0.472441!
        '
        'txtA30
        '
        Me.txtA30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA30.Border.RightColor = System.Drawing.Color.Black
        Me.txtA30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA30.Border.TopColor = System.Drawing.Color.Black
        Me.txtA30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA30.Height = 0.1496063!
        Me.txtA30.Left = 4.520833!
        Me.txtA30.Name = "txtA30"
        Me.txtA30.Style = "text-align: center; "
        Me.txtA30.Text = Nothing
        Me.txtA30.Top = 1.741667!
        Me.txtA30.Width = 0.472441!
        '
        'txtA31
        '
        Me.txtA31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA31.Border.RightColor = System.Drawing.Color.Black
        Me.txtA31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA31.Border.TopColor = System.Drawing.Color.Black
        Me.txtA31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA31.Height = 0.1496063!
        Me.txtA31.Left = 5.010417!
        Me.txtA31.Name = "txtA31"
        Me.txtA31.Style = "text-align: center; "
        Me.txtA31.Text = Nothing
        Me.txtA31.Top = 1.741667!
        Me.txtA31.Width = 0.472441!
        '
        'txtA32
        '
        Me.txtA32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA32.Border.RightColor = System.Drawing.Color.Black
        Me.txtA32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA32.Border.TopColor = System.Drawing.Color.Black
        Me.txtA32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA32.Height = 0.1496063!
        Me.txtA32.Left = 5.5!
        Me.txtA32.Name = "txtA32"
        Me.txtA32.Style = "text-align: center; "
        Me.txtA32.Text = Nothing
        Me.txtA32.Top = 1.741667!
        Me.txtA32.Width = 0.472441!
        '
        'txtA33
        '
        Me.txtA33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA33.Border.RightColor = System.Drawing.Color.Black
        Me.txtA33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA33.Border.TopColor = System.Drawing.Color.Black
        Me.txtA33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA33.Height = 0.1496063!
        Me.txtA33.Left = 5.989583!
        Me.txtA33.Name = "txtA33"
        Me.txtA33.Style = "text-align: center; "
        Me.txtA33.Text = Nothing
        Me.txtA33.Top = 1.741667!
        Me.txtA33.Width = 0.472441!
        '
        'txtA34
        '
        Me.txtA34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA34.Border.RightColor = System.Drawing.Color.Black
        Me.txtA34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA34.Border.TopColor = System.Drawing.Color.Black
        Me.txtA34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA34.Height = 0.1496063!
        Me.txtA34.Left = 6.479167!
        Me.txtA34.Name = "txtA34"
        Me.txtA34.Style = "text-align: center; "
        Me.txtA34.Text = Nothing
        Me.txtA34.Top = 1.741667!
        Me.txtA34.Width = 0.472441!
        '
        'txtA35
        '
        Me.txtA35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA35.Border.RightColor = System.Drawing.Color.Black
        Me.txtA35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA35.Border.TopColor = System.Drawing.Color.Black
        Me.txtA35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA35.Height = 0.1496063!
        Me.txtA35.Left = 6.96875!
        Me.txtA35.Name = "txtA35"
        Me.txtA35.Style = "text-align: center; "
        Me.txtA35.Text = Nothing
        Me.txtA35.Top = 1.741667!
        Me.txtA35.Width = 0.472441!
        '
        'txtA36
        '
        Me.txtA36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA36.Border.RightColor = System.Drawing.Color.Black
        Me.txtA36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA36.Border.TopColor = System.Drawing.Color.Black
        Me.txtA36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA36.Height = 0.1496063!
        Me.txtA36.Left = 7.458333!
        Me.txtA36.Name = "txtA36"
        Me.txtA36.Style = "text-align: center; "
        Me.txtA36.Text = Nothing
        Me.txtA36.Top = 1.741667!
        Me.txtA36.Width = 0.472441!
        '
        'txtA37
        '
        Me.txtA37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA37.Border.RightColor = System.Drawing.Color.Black
        Me.txtA37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA37.Border.TopColor = System.Drawing.Color.Black
        Me.txtA37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA37.Height = 0.1496063!
        Me.txtA37.Left = 7.947917!
        Me.txtA37.Name = "txtA37"
        Me.txtA37.Style = "text-align: center; "
        Me.txtA37.Text = Nothing
        Me.txtA37.Top = 1.741667!
        Me.txtA37.Width = 0.472441!
        '
        'txtA38
        '
        Me.txtA38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA38.Border.RightColor = System.Drawing.Color.Black
        Me.txtA38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA38.Border.TopColor = System.Drawing.Color.Black
        Me.txtA38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA38.Height = 0.1496063!
        Me.txtA38.Left = 8.437501!
        Me.txtA38.Name = "txtA38"
        Me.txtA38.Style = "text-align: center; "
        Me.txtA38.Text = Nothing
        Me.txtA38.Top = 1.741667!
        Me.txtA38.Width = 0.472441!
        '
        'txtA39
        '
        Me.txtA39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA39.Border.RightColor = System.Drawing.Color.Black
        Me.txtA39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA39.Border.TopColor = System.Drawing.Color.Black
        Me.txtA39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA39.Height = 0.1496063!
        Me.txtA39.Left = 8.927084!
        Me.txtA39.Name = "txtA39"
        Me.txtA39.Style = "text-align: center; "
        Me.txtA39.Text = Nothing
        Me.txtA39.Top = 1.741667!
        Me.txtA39.Width = 0.472441!
        '
        'txtA40
        '
        Me.txtA40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA40.Border.RightColor = System.Drawing.Color.Black
        Me.txtA40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA40.Border.TopColor = System.Drawing.Color.Black
        Me.txtA40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA40.Height = 0.1496063!
        Me.txtA40.Left = 9.416668!
        Me.txtA40.Name = "txtA40"
        Me.txtA40.Style = "text-align: center; "
        Me.txtA40.Text = Nothing
        Me.txtA40.Top = 1.741667!
        Me.txtA40.Width = 0.472441!
        '
        'txtA41
        '
        Me.txtA41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA41.Border.RightColor = System.Drawing.Color.Black
        Me.txtA41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA41.Border.TopColor = System.Drawing.Color.Black
        Me.txtA41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA41.Height = 0.1496063!
        Me.txtA41.Left = 9.906249!
        Me.txtA41.Name = "txtA41"
        Me.txtA41.Style = "text-align: center; "
        Me.txtA41.Text = Nothing
        Me.txtA41.Top = 1.741667!
        Me.txtA41.Width = 0.472441!
        '
        'TextBox94
        '
        Me.TextBox94.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox94.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox94.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox94.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox94.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox94.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox94.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox94.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox94.Height = 0.1496063!
        Me.TextBox94.Left = 0!
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Style = "text-align: center; "
        Me.TextBox94.Text = "α"
        Me.TextBox94.Top = 1.741667!
        Me.TextBox94.Width = 0.472441!
        '
        'txtA42
        '
        Me.txtA42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA42.Border.RightColor = System.Drawing.Color.Black
        Me.txtA42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA42.Border.TopColor = System.Drawing.Color.Black
        Me.txtA42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA42.Height = 0.1496063!
        Me.txtA42.Left = 10.39583!
        Me.txtA42.Name = "txtA42"
        Me.txtA42.Style = "text-align: center; "
        Me.txtA42.Text = Nothing
        Me.txtA42.Top = 1.741667!
        Me.txtA42.Width = 0.472441!
        '
        'txtF22
        '
        Me.txtF22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF22.Border.RightColor = System.Drawing.Color.Black
        Me.txtF22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF22.Border.TopColor = System.Drawing.Color.Black
        Me.txtF22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF22.Height = 0.1496063!
        Me.txtF22.Left = 0.6041668!
        Me.txtF22.Name = "txtF22"
        Me.txtF22.Style = "text-align: center; "
        Me.txtF22.Text = Nothing
        Me.txtF22.Top = 1.890814!
        Me.txtF22.Width = 0.472441!
        '
        'txtF23
        '
        Me.txtF23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF23.Border.RightColor = System.Drawing.Color.Black
        Me.txtF23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF23.Border.TopColor = System.Drawing.Color.Black
        Me.txtF23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF23.Height = 0.1496063!
        Me.txtF23.Left = 1.09375!
        Me.txtF23.Name = "txtF23"
        Me.txtF23.Style = "text-align: center; "
        Me.txtF23.Text = Nothing
        Me.txtF23.Top = 1.890814!
        Me.txtF23.Width = 0.472441!
        '
        'txtF24
        '
        Me.txtF24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF24.Border.RightColor = System.Drawing.Color.Black
        Me.txtF24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF24.Border.TopColor = System.Drawing.Color.Black
        Me.txtF24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF24.Height = 0.1496063!
        Me.txtF24.Left = 1.583333!
        Me.txtF24.Name = "txtF24"
        Me.txtF24.Style = "text-align: center; "
        Me.txtF24.Text = Nothing
        Me.txtF24.Top = 1.890814!
        Me.txtF24.Width = 0.472441!
        '
        'txtF25
        '
        Me.txtF25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF25.Border.RightColor = System.Drawing.Color.Black
        Me.txtF25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF25.Border.TopColor = System.Drawing.Color.Black
        Me.txtF25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF25.Height = 0.1496063!
        Me.txtF25.Left = 2.072917!
        Me.txtF25.Name = "txtF25"
        Me.txtF25.Style = "text-align: center; "
        Me.txtF25.Text = Nothing
        Me.txtF25.Top = 1.890814!
        Me.txtF25.Width = 0.472441!
        '
        'txtF26
        '
        Me.txtF26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF26.Border.RightColor = System.Drawing.Color.Black
        Me.txtF26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF26.Border.TopColor = System.Drawing.Color.Black
        Me.txtF26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF26.Height = 0.1496063!
        Me.txtF26.Left = 2.5625!
        Me.txtF26.Name = "txtF26"
        Me.txtF26.Style = "text-align: center; "
        Me.txtF26.Text = Nothing
        Me.txtF26.Top = 1.890814!
        Me.txtF26.Width = 0.472441!
        '
        'txtF27
        '
        Me.txtF27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF27.Border.RightColor = System.Drawing.Color.Black
        Me.txtF27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF27.Border.TopColor = System.Drawing.Color.Black
        Me.txtF27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF27.Height = 0.1496063!
        Me.txtF27.Left = 3.052083!
        Me.txtF27.Name = "txtF27"
        Me.txtF27.Style = "text-align: center; "
        Me.txtF27.Text = Nothing
        Me.txtF27.Top = 1.890814!
        Me.txtF27.Width = 0.472441!
        '
        'txtF28
        '
        Me.txtF28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF28.Border.RightColor = System.Drawing.Color.Black
        Me.txtF28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF28.Border.TopColor = System.Drawing.Color.Black
        Me.txtF28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF28.Height = 0.1496063!
        Me.txtF28.Left = 3.541667!
        Me.txtF28.Name = "txtF28"
        Me.txtF28.Style = "text-align: center; "
        Me.txtF28.Text = Nothing
        Me.txtF28.Top = 1.890814!
        Me.txtF28.Width = 0.472441!
        '
        'txtF29
        '
        Me.txtF29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF29.Border.RightColor = System.Drawing.Color.Black
        Me.txtF29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF29.Border.TopColor = System.Drawing.Color.Black
        Me.txtF29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF29.Height = 0.1496063!
        Me.txtF29.Left = 4.03125!
        Me.txtF29.Name = "txtF29"
        Me.txtF29.Style = "text-align: center; "
        Me.txtF29.Text = Nothing
        Me.txtF29.Top = 1.890814!
        Me.txtF29.Width = 0.472441!
        '
        'txtF30
        '
        Me.txtF30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF30.Border.RightColor = System.Drawing.Color.Black
        Me.txtF30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF30.Border.TopColor = System.Drawing.Color.Black
        Me.txtF30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF30.Height = 0.1496063!
        Me.txtF30.Left = 4.520833!
        Me.txtF30.Name = "txtF30"
        Me.txtF30.Style = "text-align: center; "
        Me.txtF30.Text = Nothing
        Me.txtF30.Top = 1.890814!
        Me.txtF30.Width = 0.472441!
        '
        'txtF31
        '
        Me.txtF31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF31.Border.RightColor = System.Drawing.Color.Black
        Me.txtF31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF31.Border.TopColor = System.Drawing.Color.Black
        Me.txtF31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF31.Height = 0.1496063!
        Me.txtF31.Left = 5.010417!
        Me.txtF31.Name = "txtF31"
        Me.txtF31.Style = "text-align: center; "
        Me.txtF31.Text = Nothing
        Me.txtF31.Top = 1.890814!
        Me.txtF31.Width = 0.472441!
        '
        'txtF32
        '
        Me.txtF32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF32.Border.RightColor = System.Drawing.Color.Black
        Me.txtF32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF32.Border.TopColor = System.Drawing.Color.Black
        Me.txtF32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF32.Height = 0.1496063!
        Me.txtF32.Left = 5.5!
        Me.txtF32.Name = "txtF32"
        Me.txtF32.Style = "text-align: center; "
        Me.txtF32.Text = Nothing
    End Sub

End Class
