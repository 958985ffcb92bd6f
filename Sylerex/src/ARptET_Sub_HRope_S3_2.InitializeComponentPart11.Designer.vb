Partial Public Class ARptET_Sub_HRope_S3_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '''<summary>
    '''Designer Report Controls
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.txtT1Dip40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip40.Height = 0.1496063!
        Me.txtT1Dip40.Left = 10.14583!
        Me.txtT1Dip40.Name = "txtT1Dip40"
        Me.txtT1Dip40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip40.Text = Nothing
        Me.txtT1Dip40.Top = 2.571481!
        Me.txtT1Dip40.Width = 0.472441!
        '
        'TextBox434
        '
        Me.TextBox434.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox434.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox434.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox434.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox434.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox434.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox434.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox434.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox434.Height = 0.1496063!
        Me.TextBox434.Left = 0!
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox434.Text = "DIP"
        Me.TextBox434.Top = 2.571481!
        Me.TextBox434.Width = 0.472441!
        '
        'txtT2Tsd22
        '
        Me.txtT2Tsd22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd22.Height = 0.1496063!
        Me.txtT2Tsd22.Left = 0.6041667!
        Me.txtT2Tsd22.Name = "txtT2Tsd22"
        Me.txtT2Tsd22.Style = "text-align: center; "
        Me.txtT2Tsd22.Text = Nothing
        Me.txtT2Tsd22.Top = 2.744004!
        Me.txtT2Tsd22.Width = 0.472441!
        '
        'txtT2Tsd23
        '
        Me.txtT2Tsd23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd23.Height = 0.1496063!
        Me.txtT2Tsd23.Left = 1.09375!
        Me.txtT2Tsd23.Name = "txtT2Tsd23"
        Me.txtT2Tsd23.Style = "text-align: center; "
        Me.txtT2Tsd23.Text = Nothing
        Me.txtT2Tsd23.Top = 2.744004!
        Me.txtT2Tsd23.Width = 0.472441!
        '
        'txtT2Tsd24
        '
        Me.txtT2Tsd24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd24.Height = 0.1496063!
        Me.txtT2Tsd24.Left = 1.583333!
        Me.txtT2Tsd24.Name = "txtT2Tsd24"
        Me.txtT2Tsd24.Style = "text-align: center; "
        Me.txtT2Tsd24.Text = Nothing
        Me.txtT2Tsd24.Top = 2.744004!
        Me.txtT2Tsd24.Width = 0.472441!
        '
        'txtT2Tsd25
        '
        Me.txtT2Tsd25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd25.Height = 0.1496063!
        Me.txtT2Tsd25.Left = 2.072917!
        Me.txtT2Tsd25.Name = "txtT2Tsd25"
        Me.txtT2Tsd25.Style = "text-align: center; "
        Me.txtT2Tsd25.Text = Nothing
        Me.txtT2Tsd25.Top = 2.744004!
        Me.txtT2Tsd25.Width = 0.472441!
        '
        'txtT2Tsd26
        '
        Me.txtT2Tsd26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd26.Height = 0.1496063!
        Me.txtT2Tsd26.Left = 2.5625!
        Me.txtT2Tsd26.Name = "txtT2Tsd26"
        Me.txtT2Tsd26.Style = "text-align: center; "
        Me.txtT2Tsd26.Text = Nothing
        Me.txtT2Tsd26.Top = 2.744004!
        Me.txtT2Tsd26.Width = 0.472441!
        '
        'txtT2Tsd27
        '
        Me.txtT2Tsd27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd27.Height = 0.1496063!
        Me.txtT2Tsd27.Left = 3.052083!
        Me.txtT2Tsd27.Name = "txtT2Tsd27"
        Me.txtT2Tsd27.Style = "text-align: center; "
        Me.txtT2Tsd27.Text = Nothing
        Me.txtT2Tsd27.Top = 2.744004!
        Me.txtT2Tsd27.Width = 0.472441!
        '
        'txtT2Tsd28
        '
        Me.txtT2Tsd28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd28.Height = 0.1496063!
        Me.txtT2Tsd28.Left = 3.541667!
        Me.txtT2Tsd28.Name = "txtT2Tsd28"
        Me.txtT2Tsd28.Style = "text-align: center; "
        Me.txtT2Tsd28.Text = Nothing
        Me.txtT2Tsd28.Top = 2.744004!
        Me.txtT2Tsd28.Width = 0.472441!
        '
        'txtT2Tsd29
        '
        Me.txtT2Tsd29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd29.Height = 0.1496063!
        Me.txtT2Tsd29.Left = 4.03125!
        Me.txtT2Tsd29.Name = "txtT2Tsd29"
        Me.txtT2Tsd29.Style = "text-align: center; "
        Me.txtT2Tsd29.Text = Nothing
        Me.txtT2Tsd29.Top = 2.744004!
        Me.txtT2Tsd29.Width = 0.472441!
        '
        'txtT2Tsd30
        '
        Me.txtT2Tsd30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd30.Height = 0.1496063!
        Me.txtT2Tsd30.Left = 4.520833!
        Me.txtT2Tsd30.Name = "txtT2Tsd30"
        Me.txtT2Tsd30.Style = "text-align: center; "
        Me.txtT2Tsd30.Text = Nothing
        Me.txtT2Tsd30.Top = 2.744004!
        Me.txtT2Tsd30.Width = 0.472441!
        '
        'txtT2Tsd31
        '
        Me.txtT2Tsd31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd31.Height = 0.1496063!
        Me.txtT2Tsd31.Left = 5.010417!
        Me.txtT2Tsd31.Name = "txtT2Tsd31"
        Me.txtT2Tsd31.Style = "text-align: center; "
        Me.txtT2Tsd31.Text = Nothing
        Me.txtT2Tsd31.Top = 2.744004!
        Me.txtT2Tsd31.Width = 0.472441!
        '
        'txtT2Tsd32
        '
        Me.txtT2Tsd32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd32.Height = 0.1496063!
        Me.txtT2Tsd32.Left = 5.5!
        Me.txtT2Tsd32.Name = "txtT2Tsd32"
        Me.txtT2Tsd32.Style = "text-align: center; "
        Me.txtT2Tsd32.Text = Nothing
        Me.txtT2Tsd32.Top = 2.744004!
        Me.txtT2Tsd32.Width = 0.472441!
        '
        'txtT2Tsd33
        '
        Me.txtT2Tsd33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd33.Height = 0.1496063!
        Me.txtT2Tsd33.Left = 5.989583!
        Me.txtT2Tsd33.Name = "txtT2Tsd33"
        Me.txtT2Tsd33.Style = "text-align: center; "
        Me.txtT2Tsd33.Text = Nothing
        Me.txtT2Tsd33.Top = 2.744004!
        Me.txtT2Tsd33.Width = 0.472441!
        '
        'txtT2Tsd34
        '
        Me.txtT2Tsd34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd34.Height = 0.1496063!
        Me.txtT2Tsd34.Left = 6.479167!
        Me.txtT2Tsd34.Name = "txtT2Tsd34"
        Me.txtT2Tsd34.Style = "text-align: center; "
        Me.txtT2Tsd34.Text = Nothing
        Me.txtT2Tsd34.Top = 2.744004!
        Me.txtT2Tsd34.Width = 0.472441!
        '
        'txtT2Tsd35
        '
        Me.txtT2Tsd35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd35.Height = 0.1496063!
        Me.txtT2Tsd35.Left = 6.96875!
        Me.txtT2Tsd35.Name = "txtT2Tsd35"
        Me.txtT2Tsd35.Style = "text-align: center; "
        Me.txtT2Tsd35.Text = Nothing
        Me.txtT2Tsd35.Top = 2.744004!
        Me.txtT2Tsd35.Width = 0.472441!
        '
        'txtT2Tsd36
        '
        Me.txtT2Tsd36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd36.Height = 0.1496063!
        Me.txtT2Tsd36.Left = 7.458333!
        Me.txtT2Tsd36.Name = "txtT2Tsd36"
        Me.txtT2Tsd36.Style = "text-align: center; "
        Me.txtT2Tsd36.Text = Nothing
        Me.txtT2Tsd36.Top = 2.744004!
        Me.txtT2Tsd36.Width = 0.472441!
        '
        'txtT2Tsd37
        '
        Me.txtT2Tsd37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd37.Height = 0.1496063!
        Me.txtT2Tsd37.Left = 7.947917!
        Me.txtT2Tsd37.Name = "txtT2Tsd37"
        Me.txtT2Tsd37.Style = "text-align: center; "
        Me.txtT2Tsd37.Text = Nothing
        Me.txtT2Tsd37.Top = 2.744004!
        Me.txtT2Tsd37.Width = 0.472441!
        '
        'txtT2Tsd38
        '
        Me.txtT2Tsd38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd38.Height = 0.1496063!
        Me.txtT2Tsd38.Left = 8.4375!
        Me.txtT2Tsd38.Name = "txtT2Tsd38"
        Me.txtT2Tsd38.Style = "text-align: center; "
        Me.txtT2Tsd38.Text = Nothing
        Me.txtT2Tsd38.Top = 2.744004!
        Me.txtT2Tsd38.Width = 0.472441!
        '
        'txtT2Tsd39
        '
        Me.txtT2Tsd39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd39.Height = 0.1496063!
        Me.txtT2Tsd39.Left = 8.927083!
        Me.txtT2Tsd39.Name = "txtT2Tsd39"
        Me.txtT2Tsd39.Style = "text-align: center; "
        Me.txtT2Tsd39.Text = Nothing
        Me.txtT2Tsd39.Top = 2.744004!
        Me.txtT2Tsd39.Width = 0.472441!
        '
        'txtT2Tsd40
        '
        Me.txtT2Tsd40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd40.Height = 0.1496063!
        Me.txtT2Tsd40.Left = 9.416667!
        Me.txtT2Tsd40.Name = "txtT2Tsd40"
        Me.txtT2Tsd40.Style = "text-align: center; "
        Me.txtT2Tsd40.Text = Nothing
        Me.txtT2Tsd40.Top = 2.744004!
        Me.txtT2Tsd40.Width = 0.472441!
        '
        'txtT2Tsd41
        '
        Me.txtT2Tsd41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd41.Height = 0.1496063!
        Me.txtT2Tsd41.Left = 9.90625!
        Me.txtT2Tsd41.Name = "txtT2Tsd41"
        Me.txtT2Tsd41.Style = "text-align: center; "
        Me.txtT2Tsd41.Text = Nothing
        Me.txtT2Tsd41.Top = 2.744004!
        Me.txtT2Tsd41.Width = 0.472441!
        '
        'txtT2Tsd42
        '
        Me.txtT2Tsd42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd42.Height = 0.1496063!
        Me.txtT2Tsd42.Left = 10.39583!
        Me.txtT2Tsd42.Name = "txtT2Tsd42"
        Me.txtT2Tsd42.Style = "text-align: center; "
        Me.txtT2Tsd42.Text = Nothing
        Me.txtT2Tsd42.Top = 2.744004!
        Me.txtT2Tsd42.Width = 0.472441!
        '
        'TextBox456
        '
        Me.TextBox456.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox456.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox456.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox456.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox456.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox456.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox456.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox456.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox456.Height = 0.1496063!
        Me.TextBox456.Left = 0!
        Me.TextBox456.Name = "TextBox456"
        Me.TextBox456.Style = "text-align: right; "
        Me.TextBox456.Text = "② Tsd"
        Me.TextBox456.Top = 2.744004!
        Me.TextBox456.Width = 0.472441!
        '
        'txtT2Tse22
        '
        Me.txtT2Tse22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse22.Height = 0.1496063!
        Me.txtT2Tse22.Left = 0.6041667!
        Me.txtT2Tse22.Name = "txtT2Tse22"
        Me.txtT2Tse22.Style = "text-align: center; "
        Me.txtT2Tse22.Text = Nothing
        Me.txtT2Tse22.Top = 2.895694!
        Me.txtT2Tse22.Width = 0.472441!
        '
        'txtT2Tse23
        '
        Me.txtT2Tse23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse23.Height = 0.1496063!
        Me.txtT2Tse23.Left = 1.09375!
        Me.txtT2Tse23.Name = "txtT2Tse23"
        Me.txtT2Tse23.Style = "text-align: center; "
        Me.txtT2Tse23.Text = Nothing
        Me.txtT2Tse23.Top = 2.895694!
        Me.txtT2Tse23.Width = 0.472441!
        '
        'txtT2Tse24
        '
        Me.txtT2Tse24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse24.Height = 0.1496063!
        Me.txtT2Tse24.Left = 1.583333!
        Me.txtT2Tse24.Name = "txtT2Tse24"
        Me.txtT2Tse24.Style = "text-align: center; "
        Me.txtT2Tse24.Text = Nothing
        Me.txtT2Tse24.Top = 2.895694!
        Me.txtT2Tse24.Width = 0.472441!
        '
        'txtT2Tse25
        '
        Me.txtT2Tse25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse25.Height = 0.1496063!
        Me.txtT2Tse25.Left = 2.072917!
        Me.txtT2Tse25.Name = "txtT2Tse25"
        Me.txtT2Tse25.Style = "text-align: center; "
        Me.txtT2Tse25.Text = Nothing
        Me.txtT2Tse25.Top = 2.895694!
        Me.txtT2Tse25.Width = 0.472441!
        '
        'txtT2Tse26
        '
        Me.txtT2Tse26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse26.Height = 0.1496063!
        Me.txtT2Tse26.Left = 2.5625!
        Me.txtT2Tse26.Name = "txtT2Tse26"
        Me.txtT2Tse26.Style = "text-align: center; "
        Me.txtT2Tse26.Text = Nothing
        Me.txtT2Tse26.Top = 2.895694!
        Me.txtT2Tse26.Width = 0.472441!
        '
        'txtT2Tse27
        '
        Me.txtT2Tse27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse27.Height = 0.1496063!
        Me.txtT2Tse27.Left = 3.052083!
        Me.txtT2Tse27.Name = "txtT2Tse27"
        Me.txtT2Tse27.Style = "text-align: center; "
        Me.txtT2Tse27.Text = Nothing
        Me.txtT2Tse27.Top = 2.895694!
        Me.txtT2Tse27.Width = 0.472441!
        '
        'txtT2Tse28
        '
        Me.txtT2Tse28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse28.Height = 0.1496063!
        Me.txtT2Tse28.Left = 3.541667!
        Me.txtT2Tse28.Name = "txtT2Tse28"
        Me.txtT2Tse28.Style = "text-align: center; "
        Me.txtT2Tse28.Text = Nothing
        Me.txtT2Tse28.Top = 2.895694!
        Me.txtT2Tse28.Width = 0.472441!
        '
        'txtT2Tse29
        '
        Me.txtT2Tse29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse29.Height = 0.1496063!
        Me.txtT2Tse29.Left = 4.03125!
        Me.txtT2Tse29.Name = "txtT2Tse29"
        Me.txtT2Tse29.Style = "text-align: center; "
        Me.txtT2Tse29.Text = Nothing
        Me.txtT2Tse29.Top = 2.895694!
        Me.txtT2Tse29.Width = 0.472441!
        '
        'txtT2Tse30
        '
        Me.txtT2Tse30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse30.Height = 0.1496063!
        Me.txtT2Tse30.Left = 4.520833!
        Me.txtT2Tse30.Name = "txtT2Tse30"
        Me.txtT2Tse30.Style = "text-align: center; "
        Me.txtT2Tse30.Text = Nothing
        Me.txtT2Tse30.Top = 2.895694!
        Me.txtT2Tse30.Width = 0.472441!
        '
        'txtT2Tse31
        '
        Me.txtT2Tse31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse31.Height = 0.1496063!
        Me.txtT2Tse31.Left = 5.010417!
        Me.txtT2Tse31.Name = "txtT2Tse31"
        Me.txtT2Tse31.Style = "text-align: center; "
        Me.txtT2Tse31.Text = Nothing
        Me.txtT2Tse31.Top = 2.895694!
        Me.txtT2Tse31.Width = 0.472441!
        '
        'txtT2Tse32
        '
        Me.txtT2Tse32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse32.Height = 0.1496063!
        Me.txtT2Tse32.Left = 5.5!
        Me.txtT2Tse32.Name = "txtT2Tse32"
        Me.txtT2Tse32.Style = "text-align: center; "
        Me.txtT2Tse32.Text = Nothing
        Me.txtT2Tse32.Top = 2.895694!
        Me.txtT2Tse32.Width = 0.472441!
        '
        'txtT2Tse33
        '
        Me.txtT2Tse33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse33.Height = 0.1496063!
        Me.txtT2Tse33.Left = 5.989583!
        Me.txtT2Tse33.Name = "txtT2Tse33"
        Me.txtT2Tse33.Style = "text-align: center; "
        Me.txtT2Tse33.Text = Nothing
        Me.txtT2Tse33.Top = 2.895694!
        Me.txtT2Tse33.Width = 0.472441!
        '
        'txtT2Tse34
        '
        Me.txtT2Tse34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse34.Height = 0.1496063!
        Me.txtT2Tse34.Left = 6.479167!
        Me.txtT2Tse34.Name = "txtT2Tse34"
        Me.txtT2Tse34.Style = "text-align: center; "
        Me.txtT2Tse34.Text = Nothing
        Me.txtT2Tse34.Top = 2.895694!
        Me.txtT2Tse34.Width = 0.472441!
        '
        'txtT2Tse35
        '
        Me.txtT2Tse35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse35.Height = 0.1496063!
        Me.txtT2Tse35.Left = 6.96875!
        Me.txtT2Tse35.Name = "txtT2Tse35"
        Me.txtT2Tse35.Style = "text-align: center; "
        Me.txtT2Tse35.Text = Nothing
        Me.txtT2Tse35.Top = 2.895694!
        Me.txtT2Tse35.Width = 0.472441!
        '
        'txtT2Tse36
        '
        Me.txtT2Tse36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

End Class
