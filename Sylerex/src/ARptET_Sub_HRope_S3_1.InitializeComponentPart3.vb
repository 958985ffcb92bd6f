Partial Public Class ARptET_Sub_HRope_S3_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " Windows フォーム デザイナで生成されたコード "

    '[INFO] メソッド InitializeComponent は、Windows フォーム デザイナから変更できます。  
    '       コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.txtT1Tsd06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd06.Height = 0.1496063!
        Me.txtT1Tsd06.Left = 3.052083!
        Me.txtT1Tsd06.Name = "txtT1Tsd06"
        Me.txtT1Tsd06.Style = "text-align: center; "
        Me.txtT1Tsd06.Text = Nothing
        Me.txtT1Tsd06.Top = 0.3206529!
        Me.txtT1Tsd06.Width = 0.472441!
        '
        'txtT1Tsd07
        '
        Me.txtT1Tsd07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd07.Height = 0.1496063!
        Me.txtT1Tsd07.Left = 3.541667!
        Me.txtT1Tsd07.Name = "txtT1Tsd07"
        Me.txtT1Tsd07.Style = "text-align: center; "
        Me.txtT1Tsd07.Text = Nothing
        Me.txtT1Tsd07.Top = 0.3206529!
        Me.txtT1Tsd07.Width = 0.472441!
        '
        'txtT1Tsd08
        '
        Me.txtT1Tsd08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd08.Height = 0.1496063!
        Me.txtT1Tsd08.Left = 4.03125!
        Me.txtT1Tsd08.Name = "txtT1Tsd08"
        Me.txtT1Tsd08.Style = "text-align: center; "
        Me.txtT1Tsd08.Text = Nothing
        Me.txtT1Tsd08.Top = 0.3206529!
        Me.txtT1Tsd08.Width = 0.472441!
        '
        'txtT1Tsd09
        '
        Me.txtT1Tsd09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd09.Height = 0.1496063!
        Me.txtT1Tsd09.Left = 4.520833!
        Me.txtT1Tsd09.Name = "txtT1Tsd09"
        Me.txtT1Tsd09.Style = "text-align: center; "
        Me.txtT1Tsd09.Text = Nothing
        Me.txtT1Tsd09.Top = 0.3206529!
        Me.txtT1Tsd09.Width = 0.472441!
        '
        'txtT1Tsd10
        '
        Me.txtT1Tsd10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd10.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd10.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd10.Height = 0.1496063!
        Me.txtT1Tsd10.Left = 5.010417!
        Me.txtT1Tsd10.Name = "txtT1Tsd10"
        Me.txtT1Tsd10.Style = "text-align: center; "
        Me.txtT1Tsd10.Text = Nothing
        Me.txtT1Tsd10.Top = 0.3206529!
        Me.txtT1Tsd10.Width = 0.472441!
        '
        'txtT1Tsd11
        '
        Me.txtT1Tsd11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd11.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd11.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd11.Height = 0.1496063!
        Me.txtT1Tsd11.Left = 5.5!
        Me.txtT1Tsd11.Name = "txtT1Tsd11"
        Me.txtT1Tsd11.Style = "text-align: center; "
        Me.txtT1Tsd11.Text = Nothing
        Me.txtT1Tsd11.Top = 0.3206529!
        Me.txtT1Tsd11.Width = 0.472441!
        '
        'txtT1Tsd12
        '
        Me.txtT1Tsd12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd12.Height = 0.1496063!
        Me.txtT1Tsd12.Left = 5.989583!
        Me.txtT1Tsd12.Name = "txtT1Tsd12"
        Me.txtT1Tsd12.Style = "text-align: center; "
        Me.txtT1Tsd12.Text = Nothing
        Me.txtT1Tsd12.Top = 0.3206529!
        Me.txtT1Tsd12.Width = 0.472441!
        '
        'txtT1Tsd13
        '
        Me.txtT1Tsd13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd13.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd13.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd13.Height = 0.1496063!
        Me.txtT1Tsd13.Left = 6.479167!
        Me.txtT1Tsd13.Name = "txtT1Tsd13"
        Me.txtT1Tsd13.Style = "text-align: center; "
        Me.txtT1Tsd13.Text = Nothing
        Me.txtT1Tsd13.Top = 0.3206529!
        Me.txtT1Tsd13.Width = 0.472441!
        '
        'txtT1Tsd14
        '
        Me.txtT1Tsd14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd14.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd14.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd14.Height = 0.1496063!
        Me.txtT1Tsd14.Left = 6.96875!
        Me.txtT1Tsd14.Name = "txtT1Tsd14"
        Me.txtT1Tsd14.Style = "text-align: center; "
        Me.txtT1Tsd14.Text = Nothing
        Me.txtT1Tsd14.Top = 0.3206529!
        Me.txtT1Tsd14.Width = 0.472441!
        '
        'txtT1Tsd15
        '
        Me.txtT1Tsd15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd15.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd15.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd15.Height = 0.1496063!
        Me.txtT1Tsd15.Left = 7.458333!
        Me.txtT1Tsd15.Name = "txtT1Tsd15"
        Me.txtT1Tsd15.Style = "text-align: center; "
        Me.txtT1Tsd15.Text = Nothing
        Me.txtT1Tsd15.Top = 0.3206529!
        Me.txtT1Tsd15.Width = 0.472441!
        '
        'txtT1Tsd16
        '
        Me.txtT1Tsd16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd16.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd16.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd16.Height = 0.1496063!
        Me.txtT1Tsd16.Left = 7.947917!
        Me.txtT1Tsd16.Name = "txtT1Tsd16"
        Me.txtT1Tsd16.Style = "text-align: center; "
        Me.txtT1Tsd16.Text = Nothing
        Me.txtT1Tsd16.Top = 0.3206529!
        Me.txtT1Tsd16.Width = 0.472441!
        '
        'txtT1Tsd17
        '
        Me.txtT1Tsd17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd17.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd17.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd17.Height = 0.1496063!
        Me.txtT1Tsd17.Left = 8.4375!
        Me.txtT1Tsd17.Name = "txtT1Tsd17"
        Me.txtT1Tsd17.Style = "text-align: center; "
        Me.txtT1Tsd17.Text = Nothing
        Me.txtT1Tsd17.Top = 0.3206529!
        Me.txtT1Tsd17.Width = 0.472441!
        '
        'txtT1Tsd18
        '
        Me.txtT1Tsd18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd18.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd18.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd18.Height = 0.1496063!
        Me.txtT1Tsd18.Left = 8.927083!
        Me.txtT1Tsd18.Name = "txtT1Tsd18"
        Me.txtT1Tsd18.Style = "text-align: center; "
        Me.txtT1Tsd18.Text = Nothing
        Me.txtT1Tsd18.Top = 0.3206529!
        Me.txtT1Tsd18.Width = 0.472441!
        '
        'txtT1Tsd19
        '
        Me.txtT1Tsd19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd19.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd19.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd19.Height = 0.1496063!
        Me.txtT1Tsd19.Left = 9.416667!
        Me.txtT1Tsd19.Name = "txtT1Tsd19"
        Me.txtT1Tsd19.Style = "text-align: center; "
        Me.txtT1Tsd19.Text = Nothing
        Me.txtT1Tsd19.Top = 0.3206529!
        Me.txtT1Tsd19.Width = 0.472441!
        '
        'txtT1Tsd20
        '
        Me.txtT1Tsd20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd20.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd20.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd20.Height = 0.1496063!
        Me.txtT1Tsd20.Left = 9.90625!
        Me.txtT1Tsd20.Name = "txtT1Tsd20"
        Me.txtT1Tsd20.Style = "text-align: center; "
        Me.txtT1Tsd20.Text = Nothing
        Me.txtT1Tsd20.Top = 0.3206529!
        Me.txtT1Tsd20.Width = 0.472441!
        '
        'txtT1Tsd21
        '
        Me.txtT1Tsd21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd21.Height = 0.1496063!
        Me.txtT1Tsd21.Left = 10.39583!
        Me.txtT1Tsd21.Name = "txtT1Tsd21"
        Me.txtT1Tsd21.Style = "text-align: center; "
        Me.txtT1Tsd21.Text = Nothing
        Me.txtT1Tsd21.Top = 0.3206529!
        Me.txtT1Tsd21.Width = 0.472441!
        '
        'TextBox22
        '
        Me.TextBox22.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Height = 0.1496063!
        Me.TextBox22.Left = 0!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "text-align: right; "
        Me.TextBox22.Text = "① Tsd"
        Me.TextBox22.Top = 0.3206529!
        Me.TextBox22.Width = 0.472441!
        '
        'txtT1Tse01
        '
        Me.txtT1Tse01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse01.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse01.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse01.Height = 0.1496063!
        Me.txtT1Tse01.Left = 0.6041667!
        Me.txtT1Tse01.Name = "txtT1Tse01"
        Me.txtT1Tse01.Style = "text-align: center; "
        Me.txtT1Tse01.Text = Nothing
        Me.txtT1Tse01.Top = 0.4723425!
        Me.txtT1Tse01.Width = 0.472441!
        '
        'txtT1Tse02
        '
        Me.txtT1Tse02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse02.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse02.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse02.Height = 0.1496063!
        Me.txtT1Tse02.Left = 1.09375!
        Me.txtT1Tse02.Name = "txtT1Tse02"
        Me.txtT1Tse02.Style = "text-align: center; "
        Me.txtT1Tse02.Text = Nothing
        Me.txtT1Tse02.Top = 0.4723425!
        Me.txtT1Tse02.Width = 0.472441!
        '
        'txtT1Tse03
        '
        Me.txtT1Tse03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse03.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse03.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse03.Height = 0.1496063!
        Me.txtT1Tse03.Left = 1.583333!
        Me.txtT1Tse03.Name = "txtT1Tse03"
        Me.txtT1Tse03.Style = "text-align: center; "
        Me.txtT1Tse03.Text = Nothing
        Me.txtT1Tse03.Top = 0.4723425!
        Me.txtT1Tse03.Width = 0.472441!
        '
        'txtT1Tse04
        '
        Me.txtT1Tse04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse04.Height = 0.1496063!
        Me.txtT1Tse04.Left = 2.072917!
        Me.txtT1Tse04.Name = "txtT1Tse04"
        Me.txtT1Tse04.Style = "text-align: center; "
        Me.txtT1Tse04.Text = Nothing
        Me.txtT1Tse04.Top = 0.4723425!
        Me.txtT1Tse04.Width = 0.472441!
        '
        'txtT1Tse05
        '
        Me.txtT1Tse05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse05.Height = 0.1496063!
        Me.txtT1Tse05.Left = 2.5625!
        Me.txtT1Tse05.Name = "txtT1Tse05"
        Me.txtT1Tse05.Style = "text-align: center; "
        Me.txtT1Tse05.Text = Nothing
        Me.txtT1Tse05.Top = 0.4723425!
        Me.txtT1Tse05.Width = 0.472441!
        '
        'txtT1Tse06
        '
        Me.txtT1Tse06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse06.Height = 0.1496063!
        Me.txtT1Tse06.Left = 3.052083!
        Me.txtT1Tse06.Name = "txtT1Tse06"
        Me.txtT1Tse06.Style = "text-align: center; "
        Me.txtT1Tse06.Text = Nothing
        Me.txtT1Tse06.Top = 0.4723425!
        Me.txtT1Tse06.Width = 0.472441!
        '
        'txtT1Tse07
        '
        Me.txtT1Tse07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse07.Height = 0.1496063!
        Me.txtT1Tse07.Left = 3.541667!
        Me.txtT1Tse07.Name = "txtT1Tse07"
        Me.txtT1Tse07.Style = "text-align: center; "
        Me.txtT1Tse07.Text = Nothing
        Me.txtT1Tse07.Top = 0.4723425!
        Me.txtT1Tse07.Width = 0.472441!
        '
        'txtT1Tse08
        '
        Me.txtT1Tse08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse08.Height = 0.1496063!
        Me.txtT1Tse08.Left = 4.03125!
        Me.txtT1Tse08.Name = "txtT1Tse08"
        Me.txtT1Tse08.Style = "text-align: center; "
        Me.txtT1Tse08.Text = Nothing
        Me.txtT1Tse08.Top = 0.4723425!
        Me.txtT1Tse08.Width = 0.472441!
        '
        'txtT1Tse09
        '
        Me.txtT1Tse09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse09.Height = 0.1496063!
        Me.txtT1Tse09.Left = 4.520833!
        Me.txtT1Tse09.Name = "txtT1Tse09"
        Me.txtT1Tse09.Style = "text-align: center; "
        Me.txtT1Tse09.Text = Nothing
        Me.txtT1Tse09.Top = 0.4723425!
        Me.txtT1Tse09.Width = 0.472441!
        '
        'txtT1Tse10
        '
        Me.txtT1Tse10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse10.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse10.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse10.Height = 0.1496063!
        Me.txtT1Tse10.Left = 5.010417!
        Me.txtT1Tse10.Name = "txtT1Tse10"
        Me.txtT1Tse10.Style = "text-align: center; "
        Me.txtT1Tse10.Text = Nothing
        Me.txtT1Tse10.Top = 0.4723425!
        Me.txtT1Tse10.Width = 0.472441!
        '
        'txtT1Tse11
        '
        Me.txtT1Tse11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse11.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse11.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse11.Height = 0.1496063!
        Me.txtT1Tse11.Left = 5.5!
        Me.txtT1Tse11.Name = "txtT1Tse11"
        Me.txtT1Tse11.Style = "text-align: center; "
        Me.txtT1Tse11.Text = Nothing
        Me.txtT1Tse11.Top = 0.4723425!
        Me.txtT1Tse11.Width = 0.472441!
        '
        'txtT1Tse12
        '
        Me.txtT1Tse12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse12.Height = 0.1496063!
        Me.txtT1Tse12.Left = 5.989583!
        Me.txtT1Tse12.Name = "txtT1Tse12"
        Me.txtT1Tse12.Style = "text-align: center; "
        Me.txtT1Tse12.Text = Nothing
        Me.txtT1Tse12.Top = 0.4723425!
        Me.txtT1Tse12.Width = 0.472441!
        '
        'txtT1Tse13
        '
        Me.txtT1Tse13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse13.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse13.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse13.Height = 0.1496063!
        Me.txtT1Tse13.Left = 6.479167!
        Me.txtT1Tse13.Name = "txtT1Tse13"
        Me.txtT1Tse13.Style = "text-align: center; "
        Me.txtT1Tse13.Text = Nothing
        Me.txtT1Tse13.Top = 0.4723425!
        Me.txtT1Tse13.Width = 0.472441!
        '
        'txtT1Tse14
        '
        Me.txtT1Tse14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse14.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse14.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse14.Height = 0.1496063!
        Me.txtT1Tse14.Left = 6.96875!
        Me.txtT1Tse14.Name = "txtT1Tse14"
        Me.txtT1Tse14.Style = "text-align: center; "
        Me.txtT1Tse14.Text = Nothing
        Me.txtT1Tse14.Top = 0.4723425!
        Me.txtT1Tse14.Width = 0.472441!
        '
        'txtT1Tse15
        '
        Me.txtT1Tse15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse15.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse15.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse15.Height = 0.1496063!
        Me.txtT1Tse15.Left = 7.458333!
        Me.txtT1Tse15.Name = "txtT1Tse15"
        Me.txtT1Tse15.Style = "text-align: center; "
        Me.txtT1Tse15.Text = Nothing
        Me.txtT1Tse15.Top = 0.4723425!
        Me.txtT1Tse15.Width = 0.472441!
        '
        'txtT1Tse16
        '
        Me.txtT1Tse16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse16.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse16.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse16.Height = 0.1496063!
        Me.txtT1Tse16.Left = 7.947917!
        Me.txtT1Tse16.Name = "txtT1Tse16"
        Me.txtT1Tse16.Style = "text-align: center; "
        Me.txtT1Tse16.Text = Nothing
        Me.txtT1Tse16.Top = 0.4723425!
        Me.txtT1Tse16.Width = 0.472441!
        '
        'txtT1Tse17
        '
        Me.txtT1Tse17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse17.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse17.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse17.Height = 0.1496063!
        Me.txtT1Tse17.Left = 8.4375!
        Me.txtT1Tse17.Name = "txtT1Tse17"
        Me.txtT1Tse17.Style = "text-align: center; "
        Me.txtT1Tse17.Text = Nothing
        Me.txtT1Tse17.Top = 0.4723425!
        Me.txtT1Tse17.Width = 0.472441!
        '
        'txtT1Tse18
        '
        Me.txtT1Tse18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse18.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse18.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse18.Height = 0.1496063!
        Me.txtT1Tse18.Left = 8.927083!
        Me.txtT1Tse18.Name = "txtT1Tse18"
        Me.txtT1Tse18.Style = "text-align: center; "
        Me.txtT1Tse18.Text = Nothing
        Me.txtT1Tse18.Top = 0.4723425!
        Me.txtT1Tse18.Width = 0.472441!
        '
        'txtT1Tse19
        '
        Me.txtT1Tse19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse19.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse19.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse19.Height = 0.1496063!
        Me.txtT1Tse19.Left = 9.416667!
        Me.txtT1Tse19.Name = "txtT1Tse19"
        Me.txtT1Tse19.Style = "text-align: center; "
        Me.txtT1Tse19.Text = Nothing
        Me.txtT1Tse19.Top = 0.4723425!
        Me.txtT1Tse19.Width = 0.472441!
        '
        'txtT1Tse20
        '
        Me.txtT1Tse20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse20.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse20.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse20.Height = 0.1496063!
        Me.txtT1Tse20.Left = 9.90625!
        Me.txtT1Tse20.Name = "txtT1Tse20"
        Me.txtT1Tse20.Style = "text-align: center; "
        Me.txtT1Tse20.Text = Nothing
        Me.txtT1Tse20.Top = 0.4723425!
        Me.txtT1Tse20.Width = 0.472441!
        '
        'txtT1Tse21
        '
        Me.txtT1Tse21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse21.Height = 0.1496063!
        Me.txtT1Tse21.Left = 10.39583!
        Me.txtT1Tse21.Name = "txtT1Tse21"
        Me.txtT1Tse21.Style = "text-align: center; "
        Me.txtT1Tse21.Text = Nothing
        Me.txtT1Tse21.Top = 0.4723425!
        Me.txtT1Tse21.Width = 0.472441!
        '
        'TextBox44
        '
        Me.TextBox44.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox44.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox44.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox44.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

#End Region

End Class
