Partial Public Class ARptET_Sub_HRope_S3_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.txtT3Tsd06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd06.Height = 0.1496063!
        Me.txtT3Tsd06.Left = 3.052083!
        Me.txtT3Tsd06.Name = "txtT3Tsd06"
        Me.txtT3Tsd06.Style = "text-align: center; "
        Me.txtT3Tsd06.Text = Nothing
        Me.txtT3Tsd06.Top = 1.550689!
        Me.txtT3Tsd06.Width = 0.472441!
        '
        'txtT3Tsd07
        '
        Me.txtT3Tsd07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd07.Height = 0.1496063!
        Me.txtT3Tsd07.Left = 3.541667!
        Me.txtT3Tsd07.Name = "txtT3Tsd07"
        Me.txtT3Tsd07.Style = "text-align: center; "
        Me.txtT3Tsd07.Text = Nothing
        Me.txtT3Tsd07.Top = 1.550689!
        Me.txtT3Tsd07.Width = 0.472441!
        '
        'txtT3Tsd08
        '
        Me.txtT3Tsd08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd08.Height = 0.1496063!
        Me.txtT3Tsd08.Left = 4.03125!
        Me.txtT3Tsd08.Name = "txtT3Tsd08"
        Me.txtT3Tsd08.Style = "text-align: center; "
        Me.txtT3Tsd08.Text = Nothing
        Me.txtT3Tsd08.Top = 1.550689!
        Me.txtT3Tsd08.Width = 0.472441!
        '
        'txtT3Tsd09
        '
        Me.txtT3Tsd09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd09.Height = 0.1496063!
        Me.txtT3Tsd09.Left = 4.520833!
        Me.txtT3Tsd09.Name = "txtT3Tsd09"
        Me.txtT3Tsd09.Style = "text-align: center; "
        Me.txtT3Tsd09.Text = Nothing
        Me.txtT3Tsd09.Top = 1.550689!
        Me.txtT3Tsd09.Width = 0.472441!
        '
        'txtT3Tsd10
        '
        Me.txtT3Tsd10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd10.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd10.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd10.Height = 0.1496063!
        Me.txtT3Tsd10.Left = 5.010417!
        Me.txtT3Tsd10.Name = "txtT3Tsd10"
        Me.txtT3Tsd10.Style = "text-align: center; "
        Me.txtT3Tsd10.Text = Nothing
        Me.txtT3Tsd10.Top = 1.550689!
        Me.txtT3Tsd10.Width = 0.472441!
        '
        'txtT3Tsd11
        '
        Me.txtT3Tsd11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd11.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd11.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd11.Height = 0.1496063!
        Me.txtT3Tsd11.Left = 5.5!
        Me.txtT3Tsd11.Name = "txtT3Tsd11"
        Me.txtT3Tsd11.Style = "text-align: center; "
        Me.txtT3Tsd11.Text = Nothing
        Me.txtT3Tsd11.Top = 1.550689!
        Me.txtT3Tsd11.Width = 0.472441!
        '
        'txtT3Tsd12
        '
        Me.txtT3Tsd12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd12.Height = 0.1496063!
        Me.txtT3Tsd12.Left = 5.989583!
        Me.txtT3Tsd12.Name = "txtT3Tsd12"
        Me.txtT3Tsd12.Style = "text-align: center; "
        Me.txtT3Tsd12.Text = Nothing
        Me.txtT3Tsd12.Top = 1.550689!
        Me.txtT3Tsd12.Width = 0.472441!
        '
        'txtT3Tsd13
        '
        Me.txtT3Tsd13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd13.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd13.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd13.Height = 0.1496063!
        Me.txtT3Tsd13.Left = 6.479167!
        Me.txtT3Tsd13.Name = "txtT3Tsd13"
        Me.txtT3Tsd13.Style = "text-align: center; "
        Me.txtT3Tsd13.Text = Nothing
        Me.txtT3Tsd13.Top = 1.550689!
        Me.txtT3Tsd13.Width = 0.472441!
        '
        'txtT3Tsd14
        '
        Me.txtT3Tsd14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd14.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd14.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd14.Height = 0.1496063!
        Me.txtT3Tsd14.Left = 6.96875!
        Me.txtT3Tsd14.Name = "txtT3Tsd14"
        Me.txtT3Tsd14.Style = "text-align: center; "
        Me.txtT3Tsd14.Text = Nothing
        Me.txtT3Tsd14.Top = 1.550689!
        Me.txtT3Tsd14.Width = 0.472441!
        '
        'txtT3Tsd15
        '
        Me.txtT3Tsd15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd15.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd15.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd15.Height = 0.1496063!
        Me.txtT3Tsd15.Left = 7.458333!
        Me.txtT3Tsd15.Name = "txtT3Tsd15"
        Me.txtT3Tsd15.Style = "text-align: center; "
        Me.txtT3Tsd15.Text = Nothing
        Me.txtT3Tsd15.Top = 1.550689!
        Me.txtT3Tsd15.Width = 0.472441!
        '
        'txtT3Tsd16
        '
        Me.txtT3Tsd16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd16.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd16.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd16.Height = 0.1496063!
        Me.txtT3Tsd16.Left = 7.947917!
        Me.txtT3Tsd16.Name = "txtT3Tsd16"
        Me.txtT3Tsd16.Style = "text-align: center; "
        Me.txtT3Tsd16.Text = Nothing
        Me.txtT3Tsd16.Top = 1.550689!
        Me.txtT3Tsd16.Width = 0.472441!
        '
        'txtT3Tsd17
        '
        Me.txtT3Tsd17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd17.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd17.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd17.Height = 0.1496063!
        Me.txtT3Tsd17.Left = 8.4375!
        Me.txtT3Tsd17.Name = "txtT3Tsd17"
        Me.txtT3Tsd17.Style = "text-align: center; "
        Me.txtT3Tsd17.Text = Nothing
        Me.txtT3Tsd17.Top = 1.550689!
        Me.txtT3Tsd17.Width = 0.472441!
        '
        'txtT3Tsd18
        '
        Me.txtT3Tsd18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd18.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd18.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd18.Height = 0.1496063!
        Me.txtT3Tsd18.Left = 8.927083!
        Me.txtT3Tsd18.Name = "txtT3Tsd18"
        Me.txtT3Tsd18.Style = "text-align: center; "
        Me.txtT3Tsd18.Text = Nothing
        Me.txtT3Tsd18.Top = 1.550689!
        Me.txtT3Tsd18.Width = 0.472441!
        '
        'txtT3Tsd19
        '
        Me.txtT3Tsd19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd19.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd19.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd19.Height = 0.1496063!
        Me.txtT3Tsd19.Left = 9.416667!
        Me.txtT3Tsd19.Name = "txtT3Tsd19"
        Me.txtT3Tsd19.Style = "text-align: center; "
        Me.txtT3Tsd19.Text = Nothing
        Me.txtT3Tsd19.Top = 1.550689!
        Me.txtT3Tsd19.Width = 0.472441!
        '
        'txtT3Tsd20
        '
        Me.txtT3Tsd20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd20.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd20.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd20.Height = 0.1496063!
        Me.txtT3Tsd20.Left = 9.90625!
        Me.txtT3Tsd20.Name = "txtT3Tsd20"
        Me.txtT3Tsd20.Style = "text-align: center; "
        Me.txtT3Tsd20.Text = Nothing
        Me.txtT3Tsd20.Top = 1.550689!
        Me.txtT3Tsd20.Width = 0.472441!
        '
        'txtT3Tsd21
        '
        Me.txtT3Tsd21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd21.Height = 0.1496063!
        Me.txtT3Tsd21.Left = 10.39583!
        Me.txtT3Tsd21.Name = "txtT3Tsd21"
        Me.txtT3Tsd21.Style = "text-align: center; "
        Me.txtT3Tsd21.Text = Nothing
        Me.txtT3Tsd21.Top = 1.550689!
        Me.txtT3Tsd21.Width = 0.472441!
        '
        'TextBox174
        '
        Me.TextBox174.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox174.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox174.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox174.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox174.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox174.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox174.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox174.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox174.Height = 0.1496063!
        Me.TextBox174.Left = 0!
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Style = "text-align: right; "
        Me.TextBox174.Text = "③ Tsd"
        Me.TextBox174.Top = 1.550689!
        Me.TextBox174.Width = 0.472441!
        '
        'txtT3Tse01
        '
        Me.txtT3Tse01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse01.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse01.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse01.Height = 0.1496063!
        Me.txtT3Tse01.Left = 0.6041667!
        Me.txtT3Tse01.Name = "txtT3Tse01"
        Me.txtT3Tse01.Style = "text-align: center; "
        Me.txtT3Tse01.Text = Nothing
        Me.txtT3Tse01.Top = 1.702379!
        Me.txtT3Tse01.Width = 0.472441!
        '
        'txtT3Tse02
        '
        Me.txtT3Tse02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse02.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse02.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse02.Height = 0.1496063!
        Me.txtT3Tse02.Left = 1.09375!
        Me.txtT3Tse02.Name = "txtT3Tse02"
        Me.txtT3Tse02.Style = "text-align: center; "
        Me.txtT3Tse02.Text = Nothing
        Me.txtT3Tse02.Top = 1.702379!
        Me.txtT3Tse02.Width = 0.472441!
        '
        'txtT3Tse03
        '
        Me.txtT3Tse03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse03.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse03.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse03.Height = 0.1496063!
        Me.txtT3Tse03.Left = 1.583333!
        Me.txtT3Tse03.Name = "txtT3Tse03"
        Me.txtT3Tse03.Style = "text-align: center; "
        Me.txtT3Tse03.Text = Nothing
        Me.txtT3Tse03.Top = 1.702379!
        Me.txtT3Tse03.Width = 0.472441!
        '
        'txtT3Tse04
        '
        Me.txtT3Tse04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse04.Height = 0.1496063!
        Me.txtT3Tse04.Left = 2.072917!
        Me.txtT3Tse04.Name = "txtT3Tse04"
        Me.txtT3Tse04.Style = "text-align: center; "
        Me.txtT3Tse04.Text = Nothing
        Me.txtT3Tse04.Top = 1.702379!
        Me.txtT3Tse04.Width = 0.472441!
        '
        'txtT3Tse05
        '
        Me.txtT3Tse05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse05.Height = 0.1496063!
        Me.txtT3Tse05.Left = 2.5625!
        Me.txtT3Tse05.Name = "txtT3Tse05"
        Me.txtT3Tse05.Style = "text-align: center; "
        Me.txtT3Tse05.Text = Nothing
        Me.txtT3Tse05.Top = 1.702379!
        Me.txtT3Tse05.Width = 0.472441!
        '
        'txtT3Tse06
        '
        Me.txtT3Tse06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse06.Height = 0.1496063!
        Me.txtT3Tse06.Left = 3.052083!
        Me.txtT3Tse06.Name = "txtT3Tse06"
        Me.txtT3Tse06.Style = "text-align: center; "
        Me.txtT3Tse06.Text = Nothing
        Me.txtT3Tse06.Top = 1.702379!
        Me.txtT3Tse06.Width = 0.472441!
        '
        'txtT3Tse07
        '
        Me.txtT3Tse07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse07.Height = 0.1496063!
        Me.txtT3Tse07.Left = 3.541667!
        Me.txtT3Tse07.Name = "txtT3Tse07"
        Me.txtT3Tse07.Style = "text-align: center; "
        Me.txtT3Tse07.Text = Nothing
        Me.txtT3Tse07.Top = 1.702379!
        Me.txtT3Tse07.Width = 0.472441!
        '
        'txtT3Tse08
        '
        Me.txtT3Tse08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse08.Height = 0.1496063!
        Me.txtT3Tse08.Left = 4.03125!
        Me.txtT3Tse08.Name = "txtT3Tse08"
        Me.txtT3Tse08.Style = "text-align: center; "
        Me.txtT3Tse08.Text = Nothing
        Me.txtT3Tse08.Top = 1.702379!
        Me.txtT3Tse08.Width = 0.472441!
        '
        'txtT3Tse09
        '
        Me.txtT3Tse09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse09.Height = 0.1496063!
        Me.txtT3Tse09.Left = 4.520833!
        Me.txtT3Tse09.Name = "txtT3Tse09"
        Me.txtT3Tse09.Style = "text-align: center; "
        Me.txtT3Tse09.Text = Nothing
        Me.txtT3Tse09.Top = 1.702379!
        Me.txtT3Tse09.Width = 0.472441!
        '
        'txtT3Tse10
        '
        Me.txtT3Tse10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse10.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse10.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse10.Height = 0.1496063!
        Me.txtT3Tse10.Left = 5.010417!
        Me.txtT3Tse10.Name = "txtT3Tse10"
        Me.txtT3Tse10.Style = "text-align: center; "
        Me.txtT3Tse10.Text = Nothing
        Me.txtT3Tse10.Top = 1.702379!
        Me.txtT3Tse10.Width = 0.472441!
        '
        'txtT3Tse11
        '
        Me.txtT3Tse11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse11.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse11.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse11.Height = 0.1496063!
        Me.txtT3Tse11.Left = 5.5!
        Me.txtT3Tse11.Name = "txtT3Tse11"
        Me.txtT3Tse11.Style = "text-align: center; "
        Me.txtT3Tse11.Text = Nothing
        Me.txtT3Tse11.Top = 1.702379!
        Me.txtT3Tse11.Width = 0.472441!
        '
        'txtT3Tse12
        '
        Me.txtT3Tse12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse12.Height = 0.1496063!
        Me.txtT3Tse12.Left = 5.989583!
        Me.txtT3Tse12.Name = "txtT3Tse12"
        Me.txtT3Tse12.Style = "text-align: center; "
        Me.txtT3Tse12.Text = Nothing
        Me.txtT3Tse12.Top = 1.702379!
        Me.txtT3Tse12.Width = 0.472441!
        '
        'txtT3Tse13
        '
        Me.txtT3Tse13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse13.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse13.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse13.Height = 0.1496063!
        Me.txtT3Tse13.Left = 6.479167!
        Me.txtT3Tse13.Name = "txtT3Tse13"
        Me.txtT3Tse13.Style = "text-align: center; "
        Me.txtT3Tse13.Text = Nothing
        Me.txtT3Tse13.Top = 1.702379!
        Me.txtT3Tse13.Width = 0.472441!
        '
        'txtT3Tse14
        '
        Me.txtT3Tse14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse14.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse14.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse14.Height = 0.1496063!
        Me.txtT3Tse14.Left = 6.96875!
        Me.txtT3Tse14.Name = "txtT3Tse14"
        Me.txtT3Tse14.Style = "text-align: center; "
        Me.txtT3Tse14.Text = Nothing
        Me.txtT3Tse14.Top = 1.702379!
        Me.txtT3Tse14.Width = 0.472441!
        '
        'txtT3Tse15
        '
        Me.txtT3Tse15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse15.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse15.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse15.Height = 0.1496063!
        Me.txtT3Tse15.Left = 7.458333!
        Me.txtT3Tse15.Name = "txtT3Tse15"
        Me.txtT3Tse15.Style = "text-align: center; "
        Me.txtT3Tse15.Text = Nothing
        Me.txtT3Tse15.Top = 1.702379!
        Me.txtT3Tse15.Width = 0.472441!
        '
        'txtT3Tse16
        '
        Me.txtT3Tse16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse16.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse16.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse16.Height = 0.1496063!
        Me.txtT3Tse16.Left = 7.947917!
        Me.txtT3Tse16.Name = "txtT3Tse16"
        Me.txtT3Tse16.Style = "text-align: center; "
        Me.txtT3Tse16.Text = Nothing
        Me.txtT3Tse16.Top = 1.702379!
        Me.txtT3Tse16.Width = 0.472441!
        '
        'txtT3Tse17
        '
        Me.txtT3Tse17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse17.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse17.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse17.Height = 0.1496063!
        Me.txtT3Tse17.Left = 8.4375!
        Me.txtT3Tse17.Name = "txtT3Tse17"
        Me.txtT3Tse17.Style = "text-align: center; "
        Me.txtT3Tse17.Text = Nothing
        Me.txtT3Tse17.Top = 1.702379!
        Me.txtT3Tse17.Width = 0.472441!
        '
        'txtT3Tse18
        '
        Me.txtT3Tse18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse18.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse18.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse18.Height = 0.1496063!
        Me.txtT3Tse18.Left = 8.927083!
        Me.txtT3Tse18.Name = "txtT3Tse18"
        Me.txtT3Tse18.Style = "text-align: center; "
        Me.txtT3Tse18.Text = Nothing
        Me.txtT3Tse18.Top = 1.702379!
        Me.txtT3Tse18.Width = 0.472441!
        '
        'txtT3Tse19
        '
        Me.txtT3Tse19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse19.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse19.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse19.Height = 0.1496063!
        Me.txtT3Tse19.Left = 9.416667!
        Me.txtT3Tse19.Name = "txtT3Tse19"
        Me.txtT3Tse19.Style = "text-align: center; "
        Me.txtT3Tse19.Text = Nothing
        Me.txtT3Tse19.Top = 1.702379!
        Me.txtT3Tse19.Width = 0.472441!
        '
        'txtT3Tse20
        '
        Me.txtT3Tse20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse20.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse20.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse20.Height = 0.1496063!
        Me.txtT3Tse20.Left = 9.90625!
        Me.txtT3Tse20.Name = "txtT3Tse20"
        Me.txtT3Tse20.Style = "text-align: center; "
        Me.txtT3Tse20.Text = Nothing
        Me.txtT3Tse20.Top = 1.702379!
        Me.txtT3Tse20.Width = 0.472441!
        '
        'txtT3Tse21
        '
        Me.txtT3Tse21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse21.Height = 0.1496063!
        Me.txtT3Tse21.Left = 10.39583!
        Me.txtT3Tse21.Name = "txtT3Tse21"
        Me.txtT3Tse21.Style = "text-align: center; "
        Me.txtT3Tse21.Text = Nothing
        Me.txtT3Tse21.Top = 1.702379!
        Me.txtT3Tse21.Width = 0.472441!
        '
        'TextBox196
        '
        Me.TextBox196.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox196.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox196.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox196.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox196.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox196.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox196.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox196.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox196.Height = 0.1496063!
        Me.TextBox196.Left = 0!
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Style = "text-align: right; "
        Me.TextBox196.Text = "Tse"
    End Sub

End Class
