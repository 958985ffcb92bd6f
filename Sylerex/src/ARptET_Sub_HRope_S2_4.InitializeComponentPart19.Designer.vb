Partial Public Class ARptET_Sub_HRope_S2_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Me.txtT3Tse23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse23.Height = 0.1496063!
        Me.txtT3Tse23.Left = 1.09375!
        Me.txtT3Tse23.Name = "txtT3Tse23"
        Me.txtT3Tse23.Style = "text-align: center; "
        Me.txtT3Tse23.Text = Nothing
        Me.txtT3Tse23.Top = 4.687795!
        Me.txtT3Tse23.Width = 0.472441!
        '
        'txtT3Tse24
        '
        Me.txtT3Tse24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse24.Height = 0.1496063!
        Me.txtT3Tse24.Left = 1.583333!
        Me.txtT3Tse24.Name = "txtT3Tse24"
        Me.txtT3Tse24.Style = "text-align: center; "
        Me.txtT3Tse24.Text = Nothing
        Me.txtT3Tse24.Top = 4.687795!
        Me.txtT3Tse24.Width = 0.472441!
        '
        'txtT3Tse25
        '
        Me.txtT3Tse25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse25.Height = 0.1496063!
        Me.txtT3Tse25.Left = 2.072917!
        Me.txtT3Tse25.Name = "txtT3Tse25"
        Me.txtT3Tse25.Style = "text-align: center; "
        Me.txtT3Tse25.Text = Nothing
        Me.txtT3Tse25.Top = 4.687795!
        Me.txtT3Tse25.Width = 0.472441!
        '
        'txtT3Tse26
        '
        Me.txtT3Tse26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse26.Height = 0.1496063!
        Me.txtT3Tse26.Left = 2.5625!
        Me.txtT3Tse26.Name = "txtT3Tse26"
        Me.txtT3Tse26.Style = "text-align: center; "
        Me.txtT3Tse26.Text = Nothing
        Me.txtT3Tse26.Top = 4.687795!
        Me.txtT3Tse26.Width = 0.472441!
        '
        'txtT3Tse27
        '
        Me.txtT3Tse27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse27.Height = 0.1496063!
        Me.txtT3Tse27.Left = 3.052083!
        Me.txtT3Tse27.Name = "txtT3Tse27"
        Me.txtT3Tse27.Style = "text-align: center; "
        Me.txtT3Tse27.Text = Nothing
        Me.txtT3Tse27.Top = 4.687795!
        Me.txtT3Tse27.Width = 0.472441!
        '
        'txtT3Tse28
        '
        Me.txtT3Tse28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse28.Height = 0.1496063!
        Me.txtT3Tse28.Left = 3.541667!
        Me.txtT3Tse28.Name = "txtT3Tse28"
        Me.txtT3Tse28.Style = "text-align: center; "
        Me.txtT3Tse28.Text = Nothing
        Me.txtT3Tse28.Top = 4.687795!
        Me.txtT3Tse28.Width = 0.472441!
        '
        'txtT3Tse29
        '
        Me.txtT3Tse29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse29.Height = 0.1496063!
        Me.txtT3Tse29.Left = 4.03125!
        Me.txtT3Tse29.Name = "txtT3Tse29"
        Me.txtT3Tse29.Style = "text-align: center; "
        Me.txtT3Tse29.Text = Nothing
        Me.txtT3Tse29.Top = 4.687795!
        Me.txtT3Tse29.Width = 0.472441!
        '
        'txtT3Tse30
        '
        Me.txtT3Tse30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse30.Height = 0.1496063!
        Me.txtT3Tse30.Left = 4.520833!
        Me.txtT3Tse30.Name = "txtT3Tse30"
        Me.txtT3Tse30.Style = "text-align: center; "
        Me.txtT3Tse30.Text = Nothing
        Me.txtT3Tse30.Top = 4.687795!
        Me.txtT3Tse30.Width = 0.472441!
        '
        'txtT3Tse31
        '
        Me.txtT3Tse31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse31.Height = 0.1496063!
        Me.txtT3Tse31.Left = 5.010417!
        Me.txtT3Tse31.Name = "txtT3Tse31"
        Me.txtT3Tse31.Style = "text-align: center; "
        Me.txtT3Tse31.Text = Nothing
        Me.txtT3Tse31.Top = 4.687795!
        Me.txtT3Tse31.Width = 0.472441!
        '
        'txtT3Tse32
        '
        Me.txtT3Tse32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse32.Height = 0.1496063!
        Me.txtT3Tse32.Left = 5.5!
        Me.txtT3Tse32.Name = "txtT3Tse32"
        Me.txtT3Tse32.Style = "text-align: center; "
        Me.txtT3Tse32.Text = Nothing
        Me.txtT3Tse32.Top = 4.687795!
        Me.txtT3Tse32.Width = 0.472441!
        '
        'txtT3Tse33
        '
        Me.txtT3Tse33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse33.Height = 0.1496063!
        Me.txtT3Tse33.Left = 5.989583!
        Me.txtT3Tse33.Name = "txtT3Tse33"
        Me.txtT3Tse33.Style = "text-align: center; "
        Me.txtT3Tse33.Text = Nothing
        Me.txtT3Tse33.Top = 4.687795!
        Me.txtT3Tse33.Width = 0.472441!
        '
        'txtT3Tse34
        '
        Me.txtT3Tse34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse34.Height = 0.1496063!
        Me.txtT3Tse34.Left = 6.479167!
        Me.txtT3Tse34.Name = "txtT3Tse34"
        Me.txtT3Tse34.Style = "text-align: center; "
        Me.txtT3Tse34.Text = Nothing
        Me.txtT3Tse34.Top = 4.687795!
        Me.txtT3Tse34.Width = 0.472441!
        '
        'txtT3Tse35
        '
        Me.txtT3Tse35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse35.Height = 0.1496063!
        Me.txtT3Tse35.Left = 6.96875!
        Me.txtT3Tse35.Name = "txtT3Tse35"
        Me.txtT3Tse35.Style = "text-align: center; "
        Me.txtT3Tse35.Text = Nothing
        Me.txtT3Tse35.Top = 4.687795!
        Me.txtT3Tse35.Width = 0.472441!
        '
        'txtT3Tse36
        '
        Me.txtT3Tse36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse36.Height = 0.1496063!
        Me.txtT3Tse36.Left = 7.458333!
        Me.txtT3Tse36.Name = "txtT3Tse36"
        Me.txtT3Tse36.Style = "text-align: center; "
        Me.txtT3Tse36.Text = Nothing
        Me.txtT3Tse36.Top = 4.687795!
        Me.txtT3Tse36.Width = 0.472441!
        '
        'txtT3Tse37
        '
        Me.txtT3Tse37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse37.Height = 0.1496063!
        Me.txtT3Tse37.Left = 7.947917!
        Me.txtT3Tse37.Name = "txtT3Tse37"
        Me.txtT3Tse37.Style = "text-align: center; "
        Me.txtT3Tse37.Text = Nothing
        Me.txtT3Tse37.Top = 4.687795!
        Me.txtT3Tse37.Width = 0.472441!
        '
        'txtT3Tse38
        '
        Me.txtT3Tse38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse38.Height = 0.1496063!
        Me.txtT3Tse38.Left = 8.4375!
        Me.txtT3Tse38.Name = "txtT3Tse38"
        Me.txtT3Tse38.Style = "text-align: center; "
        Me.txtT3Tse38.Text = Nothing
        Me.txtT3Tse38.Top = 4.687795!
        Me.txtT3Tse38.Width = 0.472441!
        '
        'txtT3Tse39
        '
        Me.txtT3Tse39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse39.Height = 0.1496063!
        Me.txtT3Tse39.Left = 8.927083!
        Me.txtT3Tse39.Name = "txtT3Tse39"
        Me.txtT3Tse39.Style = "text-align: center; "
        Me.txtT3Tse39.Text = Nothing
        Me.txtT3Tse39.Top = 4.687795!
        Me.txtT3Tse39.Width = 0.472441!
        '
        'txtT3Tse40
        '
        Me.txtT3Tse40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse40.Height = 0.1496063!
        Me.txtT3Tse40.Left = 9.416667!
        Me.txtT3Tse40.Name = "txtT3Tse40"
        Me.txtT3Tse40.Style = "text-align: center; "
        Me.txtT3Tse40.Text = Nothing
        Me.txtT3Tse40.Top = 4.687795!
        Me.txtT3Tse40.Width = 0.472441!
        '
        'txtT3Tse41
        '
        Me.txtT3Tse41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse41.Height = 0.1496063!
        Me.txtT3Tse41.Left = 9.90625!
        Me.txtT3Tse41.Name = "txtT3Tse41"
        Me.txtT3Tse41.Style = "text-align: center; "
        Me.txtT3Tse41.Text = Nothing
        Me.txtT3Tse41.Top = 4.687795!
        Me.txtT3Tse41.Width = 0.472441!
        '
        'txtT3Tse42
        '
        Me.txtT3Tse42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3Tse42.Height = 0.1496063!
        Me.txtT3Tse42.Left = 10.39583!
        Me.txtT3Tse42.Name = "txtT3Tse42"
        Me.txtT3Tse42.Style = "text-align: center; "
        Me.txtT3Tse42.Text = Nothing
        Me.txtT3Tse42.Top = 4.687795!
        Me.txtT3Tse42.Width = 0.472441!
        '
        'TextBox564
        '
        Me.TextBox564.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox564.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox564.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox564.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox564.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox564.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox564.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox564.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox564.Height = 0.1496063!
        Me.TextBox564.Left = 0!
        Me.TextBox564.Name = "TextBox564"
        Me.TextBox564.Style = "text-align: right; "
        Me.TextBox564.Text = "Tse"
        Me.TextBox564.Top = 4.687795!
        Me.TextBox564.Width = 0.472441!
        '
        'txtT3To21
        '
        Me.txtT3To21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To21.Height = 0.1496063!
        Me.txtT3To21.Left = 0.8437502!
        Me.txtT3To21.Name = "txtT3To21"
        Me.txtT3To21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To21.Text = Nothing
        Me.txtT3To21.Top = 4.835244!
        Me.txtT3To21.Width = 0.472441!
        '
        'txtT3To22
        '
        Me.txtT3To22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To22.Height = 0.1496063!
        Me.txtT3To22.Left = 1.333333!
        Me.txtT3To22.Name = "txtT3To22"
        Me.txtT3To22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To22.Text = Nothing
        Me.txtT3To22.Top = 4.835244!
        Me.txtT3To22.Width = 0.472441!
        '
        'txtT3To23
        '
        Me.txtT3To23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To23.Height = 0.1496063!
        Me.txtT3To23.Left = 1.822916!
        Me.txtT3To23.Name = "txtT3To23"
        Me.txtT3To23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To23.Text = Nothing
        Me.txtT3To23.Top = 4.835244!
        Me.txtT3To23.Width = 0.472441!
        '
        'txtT3To24
        '
        Me.txtT3To24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To24.Height = 0.1496063!
        Me.txtT3To24.Left = 2.3125!
        Me.txtT3To24.Name = "txtT3To24"
        Me.txtT3To24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To24.Text = Nothing
        Me.txtT3To24.Top = 4.835244!
        Me.txtT3To24.Width = 0.472441!
        '
        'txtT3To25
        '
        Me.txtT3To25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To25.Height = 0.1496063!
        Me.txtT3To25.Left = 2.802083!
        Me.txtT3To25.Name = "txtT3To25"
        Me.txtT3To25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To25.Text = Nothing
        Me.txtT3To25.Top = 4.835244!
        Me.txtT3To25.Width = 0.472441!
        '
        'txtT3To26
        '
        Me.txtT3To26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To26.Height = 0.1496063!
        Me.txtT3To26.Left = 3.291666!
        Me.txtT3To26.Name = "txtT3To26"
        Me.txtT3To26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To26.Text = Nothing
        Me.txtT3To26.Top = 4.835244!
        Me.txtT3To26.Width = 0.472441!
        '
        'txtT3To27
        '
        Me.txtT3To27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To27.Height = 0.1496063!
        Me.txtT3To27.Left = 3.78125!
        Me.txtT3To27.Name = "txtT3To27"
        Me.txtT3To27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To27.Text = Nothing
        Me.txtT3To27.Top = 4.835244!
        Me.txtT3To27.Width = 0.472441!
        '
        'txtT3To28
        '
        Me.txtT3To28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To28.Height = 0.1496063!
        Me.txtT3To28.Left = 4.270833!
        Me.txtT3To28.Name = "txtT3To28"
        Me.txtT3To28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To28.Text = Nothing
        Me.txtT3To28.Top = 4.835244!
        Me.txtT3To28.Width = 0.472441!
        '
        'txtT3To29
        '
        Me.txtT3To29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To29.Height = 0.1496063!
        Me.txtT3To29.Left = 4.760416!
        Me.txtT3To29.Name = "txtT3To29"
        Me.txtT3To29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To29.Text = Nothing
        Me.txtT3To29.Top = 4.835244!
        Me.txtT3To29.Width = 0.472441!
        '
        'txtT3To30
        '
        Me.txtT3To30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To30.Height = 0.1496063!
        Me.txtT3To30.Left = 5.25!
        Me.txtT3To30.Name = "txtT3To30"
        Me.txtT3To30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To30.Text = Nothing
        Me.txtT3To30.Top = 4.835244!
        Me.txtT3To30.Width = 0.472441!
        '
        'txtT3To31
        '
        Me.txtT3To31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To31.Height = 0.1496063!
        Me.txtT3To31.Left = 5.739583!
        Me.txtT3To31.Name = "txtT3To31"
        Me.txtT3To31.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To31.Text = Nothing
        Me.txtT3To31.Top = 4.835244!
        Me.txtT3To31.Width = 0.472441!
        '
        'txtT3To32
        '
        Me.txtT3To32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To32.Height = 0.1496063!
        Me.txtT3To32.Left = 6.229167!
        Me.txtT3To32.Name = "txtT3To32"
        Me.txtT3To32.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To32.Text = Nothing
        Me.txtT3To32.Top = 4.835244!
        Me.txtT3To32.Width = 0.472441!
        '
        'txtT3To33
        '
        Me.txtT3To33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To33.Height = 0.1496063!
        Me.txtT3To33.Left = 6.71875!
        Me.txtT3To33.Name = "txtT3To33"
        Me.txtT3To33.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To33.Text = Nothing
        Me.txtT3To33.Top = 4.835244!
        Me.txtT3To33.Width = 0.472441!
        '
        'txtT3To34
        '
        Me.txtT3To34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To34.Height = 0.1496063!
        Me.txtT3To34.Left = 7.208333!
        Me.txtT3To34.Name = "txtT3To34"
        Me.txtT3To34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To34.Text = Nothing
        Me.txtT3To34.Top = 4.835244!
        Me.txtT3To34.Width = 0.472441!
        '
        'txtT3To35
        '
        Me.txtT3To35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To35.Height = 0.1496063!
        Me.txtT3To35.Left = 7.697917!
        Me.txtT3To35.Name = "txtT3To35"
        Me.txtT3To35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To35.Text = Nothing
        Me.txtT3To35.Top = 4.835244!
        Me.txtT3To35.Width = 0.472441!
        '
        'txtT3To36
        '
        Me.txtT3To36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To36.Height = 0.1496063!
        Me.txtT3To36.Left = 8.1875!
        Me.txtT3To36.Name = "txtT3To36"
        Me.txtT3To36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To36.Text = Nothing
        Me.txtT3To36.Top = 4.835244!
        Me.txtT3To36.Width = 0.472441!
        '
        'txtT3To37
        '
        Me.txtT3To37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtT3To37.Height = 0.1496063!
        Me.txtT3To37.Left = 8.677085!
        Me.txtT3To37.Name = "txtT3To37"
        Me.txtT3To37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To37.Text = Nothing
        Me.txtT3To37.Top = 4.835244!
        Me.txtT3To37.Width = 0.472441!
        '
        'txtT3To38
        '
        Me.txtT3To38.Border.BottomColor = System.Drawing.Color.Black
    End Sub

End Class
