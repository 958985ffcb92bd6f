Partial Public Class ARptKKKSK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは DataDynamics.ActiveReports.Designer で必要です。
    'DataDynamics.ActiveReports.Designer を使用して変更できます。 
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.txtAd40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd40.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd40.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd40.Height = 0.1496063!
        Me.txtAd40.Left = 9.416668!
        Me.txtAd40.Name = "txtAd40"
        Me.txtAd40.Style = "text-align: center; "
        Me.txtAd40.Text = Nothing
        Me.txtAd40.Top = 1.42254!
        Me.txtAd40.Width = 0.472441!
        '
        'txtAd41
        '
        Me.txtAd41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd41.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd41.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd41.Height = 0.1496063!
        Me.txtAd41.Left = 9.906249!
        Me.txtAd41.Name = "txtAd41"
        Me.txtAd41.Style = "text-align: center; "
        Me.txtAd41.Text = Nothing
        Me.txtAd41.Top = 1.42254!
        Me.txtAd41.Width = 0.472441!
        '
        'TextBox48
        '
        Me.TextBox48.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox48.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox48.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox48.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox48.Height = 0.1496063!
        Me.TextBox48.Left = 0!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Style = "text-align: center; "
        Me.TextBox48.Text = "α(d)"
        Me.TextBox48.Top = 1.42254!
        Me.TextBox48.Width = 0.472441!
        '
        'txtAd42
        '
        Me.txtAd42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd42.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd42.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd42.Height = 0.1496063!
        Me.txtAd42.Left = 10.39583!
        Me.txtAd42.Name = "txtAd42"
        Me.txtAd42.Style = "text-align: center; "
        Me.txtAd42.Text = Nothing
        Me.txtAd42.Top = 1.42254!
        Me.txtAd42.Width = 0.472441!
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
        Me.Line6.Top = 3.078789!
        Me.Line6.Width = 10.90158!
        Me.Line6.X1 = 0.0!
        Me.Line6.X2 = 10.90158!
        Me.Line6.Y1 = 3.078789!
        Me.Line6.Y2 = 3.078789!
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
        Me.txtPosition2.Style = "text-align: left; font-size: 10pt; white-space: nowrap; "
        Me.txtPosition2.Text = Nothing
        Me.txtPosition2.Top = 1.24877!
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
        Me.txtJyoutaiNo2.Top = 1.24877!
        Me.txtJyoutaiNo2.Width = 0.472441!
        '
        'txtAe22
        '
        Me.txtAe22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe22.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe22.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe22.Height = 0.1496063!
        Me.txtAe22.Left = 0.6041668!
        Me.txtAe22.Name = "txtAe22"
        Me.txtAe22.Style = "text-align: center; "
        Me.txtAe22.Text = Nothing
        Me.txtAe22.Top = 1.582103!
        Me.txtAe22.Width = 0.472441!
        '
        'txtAe23
        '
        Me.txtAe23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe23.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe23.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe23.Height = 0.1496063!
        Me.txtAe23.Left = 1.09375!
        Me.txtAe23.Name = "txtAe23"
        Me.txtAe23.Style = "text-align: center; "
        Me.txtAe23.Text = Nothing
        Me.txtAe23.Top = 1.582103!
        Me.txtAe23.Width = 0.472441!
        '
        'txtAe24
        '
        Me.txtAe24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe24.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe24.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe24.Height = 0.1496063!
        Me.txtAe24.Left = 1.583333!
        Me.txtAe24.Name = "txtAe24"
        Me.txtAe24.Style = "text-align: center; "
        Me.txtAe24.Text = Nothing
        Me.txtAe24.Top = 1.582103!
        Me.txtAe24.Width = 0.472441!
        '
        'txtAe25
        '
        Me.txtAe25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe25.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe25.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe25.Height = 0.1496063!
        Me.txtAe25.Left = 2.072917!
        Me.txtAe25.Name = "txtAe25"
        Me.txtAe25.Style = "text-align: center; "
        Me.txtAe25.Text = Nothing
        Me.txtAe25.Top = 1.582103!
        Me.txtAe25.Width = 0.472441!
        '
        'txtAe26
        '
        Me.txtAe26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe26.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe26.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe26.Height = 0.1496063!
        Me.txtAe26.Left = 2.5625!
        Me.txtAe26.Name = "txtAe26"
        Me.txtAe26.Style = "text-align: center; "
        Me.txtAe26.Text = Nothing
        Me.txtAe26.Top = 1.582103!
        Me.txtAe26.Width = 0.472441!
        '
        'txtAe27
        '
        Me.txtAe27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe27.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe27.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe27.Height = 0.1496063!
        Me.txtAe27.Left = 3.052083!
        Me.txtAe27.Name = "txtAe27"
        Me.txtAe27.Style = "text-align: center; "
        Me.txtAe27.Text = Nothing
        Me.txtAe27.Top = 1.582103!
        Me.txtAe27.Width = 0.472441!
        '
        'txtAe28
        '
        Me.txtAe28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe28.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe28.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe28.Height = 0.1496063!
        Me.txtAe28.Left = 3.541667!
        Me.txtAe28.Name = "txtAe28"
        Me.txtAe28.Style = "text-align: center; "
        Me.txtAe28.Text = Nothing
        Me.txtAe28.Top = 1.582103!
        Me.txtAe28.Width = 0.472441!
        '
        'txtAe29
        '
        Me.txtAe29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe29.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe29.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe29.Height = 0.1496063!
        Me.txtAe29.Left = 4.03125!
        Me.txtAe29.Name = "txtAe29"
        Me.txtAe29.Style = "text-align: center; "
        Me.txtAe29.Text = Nothing
        Me.txtAe29.Top = 1.582103!
        Me.txtAe29.Width = 0.472441!
        '
        'txtAe30
        '
        Me.txtAe30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe30.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe30.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe30.Height = 0.1496063!
        Me.txtAe30.Left = 4.520833!
        Me.txtAe30.Name = "txtAe30"
        Me.txtAe30.Style = "text-align: center; "
        Me.txtAe30.Text = Nothing
        Me.txtAe30.Top = 1.582103!
        Me.txtAe30.Width = 0.472441!
        '
        'txtAe31
        '
        Me.txtAe31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe31.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe31.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe31.Height = 0.1496063!
        Me.txtAe31.Left = 5.010417!
        Me.txtAe31.Name = "txtAe31"
        Me.txtAe31.Style = "text-align: center; "
        Me.txtAe31.Text = Nothing
        Me.txtAe31.Top = 1.582103!
        Me.txtAe31.Width = 0.472441!
        '
        'txtAe32
        '
        Me.txtAe32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe32.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe32.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe32.Height = 0.1496063!
        Me.txtAe32.Left = 5.5!
        Me.txtAe32.Name = "txtAe32"
        Me.txtAe32.Style = "text-align: center; "
        Me.txtAe32.Text = Nothing
        Me.txtAe32.Top = 1.582103!
        Me.txtAe32.Width = 0.472441!
        '
        'txtAe33
        '
        Me.txtAe33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe33.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe33.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe33.Height = 0.1496063!
        Me.txtAe33.Left = 5.989583!
        Me.txtAe33.Name = "txtAe33"
        Me.txtAe33.Style = "text-align: center; "
        Me.txtAe33.Text = Nothing
        Me.txtAe33.Top = 1.582103!
        Me.txtAe33.Width = 0.472441!
        '
        'txtAe34
        '
        Me.txtAe34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe34.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe34.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe34.Height = 0.1496063!
        Me.txtAe34.Left = 6.479167!
        Me.txtAe34.Name = "txtAe34"
        Me.txtAe34.Style = "text-align: center; "
        Me.txtAe34.Text = Nothing
        Me.txtAe34.Top = 1.582103!
        Me.txtAe34.Width = 0.472441!
        '
        'txtAe35
        '
        Me.txtAe35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe35.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
    End Sub

End Class
