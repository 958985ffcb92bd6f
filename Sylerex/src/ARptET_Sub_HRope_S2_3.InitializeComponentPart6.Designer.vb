Partial Public Class ARptET_Sub_HRope_S2_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
		Me.txtT2Tsd10.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tsd10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd10.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tsd10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd10.Height = 0.1496063!
		Me.txtT2Tsd10.Left = 5.010417!
		Me.txtT2Tsd10.Name = "txtT2Tsd10"
		Me.txtT2Tsd10.Style = "text-align: center; "
		Me.txtT2Tsd10.Text = Nothing
		Me.txtT2Tsd10.Top = 0.9252543!
		Me.txtT2Tsd10.Width = 0.472441!
		'
		'txtT2Tsd11
		'
		Me.txtT2Tsd11.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tsd11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd11.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tsd11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd11.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tsd11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd11.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tsd11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd11.Height = 0.1496063!
		Me.txtT2Tsd11.Left = 5.5!
		Me.txtT2Tsd11.Name = "txtT2Tsd11"
		Me.txtT2Tsd11.Style = "text-align: center; "
		Me.txtT2Tsd11.Text = Nothing
		Me.txtT2Tsd11.Top = 0.9252543!
		Me.txtT2Tsd11.Width = 0.472441!
		'
		'txtT2Tsd12
		'
		Me.txtT2Tsd12.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tsd12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd12.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tsd12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd12.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tsd12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd12.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tsd12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd12.Height = 0.1496063!
		Me.txtT2Tsd12.Left = 5.989583!
		Me.txtT2Tsd12.Name = "txtT2Tsd12"
		Me.txtT2Tsd12.Style = "text-align: center; "
		Me.txtT2Tsd12.Text = Nothing
		Me.txtT2Tsd12.Top = 0.9252543!
		Me.txtT2Tsd12.Width = 0.472441!
		'
		'txtT2Tsd13
		'
		Me.txtT2Tsd13.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tsd13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd13.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tsd13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd13.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tsd13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd13.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tsd13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd13.Height = 0.1496063!
		Me.txtT2Tsd13.Left = 6.479167!
		Me.txtT2Tsd13.Name = "txtT2Tsd13"
		Me.txtT2Tsd13.Style = "text-align: center; "
		Me.txtT2Tsd13.Text = Nothing
		Me.txtT2Tsd13.Top = 0.9252543!
		Me.txtT2Tsd13.Width = 0.472441!
		'
		'txtT2Tsd14
		'
		Me.txtT2Tsd14.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tsd14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd14.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tsd14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd14.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tsd14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd14.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tsd14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd14.Height = 0.1496063!
		Me.txtT2Tsd14.Left = 6.96875!
		Me.txtT2Tsd14.Name = "txtT2Tsd14"
		Me.txtT2Tsd14.Style = "text-align: center; "
		Me.txtT2Tsd14.Text = Nothing
		Me.txtT2Tsd14.Top = 0.9252543!
		Me.txtT2Tsd14.Width = 0.472441!
		'
		'txtT2Tsd15
		'
		Me.txtT2Tsd15.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tsd15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd15.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tsd15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd15.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tsd15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd15.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tsd15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd15.Height = 0.1496063!
		Me.txtT2Tsd15.Left = 7.458333!
		Me.txtT2Tsd15.Name = "txtT2Tsd15"
		Me.txtT2Tsd15.Style = "text-align: center; "
		Me.txtT2Tsd15.Text = Nothing
		Me.txtT2Tsd15.Top = 0.9252543!
		Me.txtT2Tsd15.Width = 0.472441!
		'
		'txtT2Tsd16
		'
		Me.txtT2Tsd16.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tsd16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd16.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tsd16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd16.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tsd16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd16.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tsd16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd16.Height = 0.1496063!
		Me.txtT2Tsd16.Left = 7.947917!
		Me.txtT2Tsd16.Name = "txtT2Tsd16"
		Me.txtT2Tsd16.Style = "text-align: center; "
		Me.txtT2Tsd16.Text = Nothing
		Me.txtT2Tsd16.Top = 0.9252543!
		Me.txtT2Tsd16.Width = 0.472441!
		'
		'txtT2Tsd17
		'
		Me.txtT2Tsd17.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tsd17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd17.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tsd17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd17.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tsd17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd17.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tsd17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd17.Height = 0.1496063!
		Me.txtT2Tsd17.Left = 8.4375!
		Me.txtT2Tsd17.Name = "txtT2Tsd17"
		Me.txtT2Tsd17.Style = "text-align: center; "
		Me.txtT2Tsd17.Text = Nothing
		Me.txtT2Tsd17.Top = 0.9252543!
		Me.txtT2Tsd17.Width = 0.472441!
		'
		'txtT2Tsd18
		'
		Me.txtT2Tsd18.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tsd18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd18.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tsd18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd18.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tsd18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd18.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tsd18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd18.Height = 0.1496063!
		Me.txtT2Tsd18.Left = 8.927083!
		Me.txtT2Tsd18.Name = "txtT2Tsd18"
		Me.txtT2Tsd18.Style = "text-align: center; "
		Me.txtT2Tsd18.Text = Nothing
		Me.txtT2Tsd18.Top = 0.9252543!
		Me.txtT2Tsd18.Width = 0.472441!
		'
		'txtT2Tsd19
		'
		Me.txtT2Tsd19.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tsd19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd19.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tsd19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd19.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tsd19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd19.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tsd19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd19.Height = 0.1496063!
		Me.txtT2Tsd19.Left = 9.416667!
		Me.txtT2Tsd19.Name = "txtT2Tsd19"
		Me.txtT2Tsd19.Style = "text-align: center; "
		Me.txtT2Tsd19.Text = Nothing
		Me.txtT2Tsd19.Top = 0.9252543!
		Me.txtT2Tsd19.Width = 0.472441!
		'
		'txtT2Tsd20
		'
		Me.txtT2Tsd20.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tsd20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd20.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tsd20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd20.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tsd20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd20.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tsd20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd20.Height = 0.1496063!
		Me.txtT2Tsd20.Left = 9.90625!
		Me.txtT2Tsd20.Name = "txtT2Tsd20"
		Me.txtT2Tsd20.Style = "text-align: center; "
		Me.txtT2Tsd20.Text = Nothing
		Me.txtT2Tsd20.Top = 0.9252543!
		Me.txtT2Tsd20.Width = 0.472441!
		'
		'txtT2Tsd21
		'
		Me.txtT2Tsd21.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tsd21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd21.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tsd21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd21.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tsd21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd21.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tsd21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tsd21.Height = 0.1496063!
		Me.txtT2Tsd21.Left = 10.39583!
		Me.txtT2Tsd21.Name = "txtT2Tsd21"
		Me.txtT2Tsd21.Style = "text-align: center; "
		Me.txtT2Tsd21.Text = Nothing
		Me.txtT2Tsd21.Top = 0.9252543!
		Me.txtT2Tsd21.Width = 0.472441!
		'
		'TextBox88
		'
		Me.TextBox88.Border.BottomColor = System.Drawing.Color.Black
		Me.TextBox88.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox88.Border.LeftColor = System.Drawing.Color.Black
		Me.TextBox88.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox88.Border.RightColor = System.Drawing.Color.Black
		Me.TextBox88.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox88.Border.TopColor = System.Drawing.Color.Black
		Me.TextBox88.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox88.Height = 0.1496063!
		Me.TextBox88.Left = 0!
		Me.TextBox88.Name = "TextBox88"
		Me.TextBox88.Style = "text-align: right; "
		Me.TextBox88.Text = "② Tsd"
		Me.TextBox88.Top = 0.9252543!
		Me.TextBox88.Width = 0.472441!
		'
		'txtT2Tse01
		'
		Me.txtT2Tse01.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse01.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse01.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse01.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse01.Height = 0.1496063!
		Me.txtT2Tse01.Left = 0.6041667!
		Me.txtT2Tse01.Name = "txtT2Tse01"
		Me.txtT2Tse01.Style = "text-align: center; "
		Me.txtT2Tse01.Text = Nothing
		Me.txtT2Tse01.Top = 1.076944!
		Me.txtT2Tse01.Width = 0.472441!
		'
		'txtT2Tse02
		'
		Me.txtT2Tse02.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse02.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse02.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse02.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse02.Height = 0.1496063!
		Me.txtT2Tse02.Left = 1.09375!
		Me.txtT2Tse02.Name = "txtT2Tse02"
		Me.txtT2Tse02.Style = "text-align: center; "
		Me.txtT2Tse02.Text = Nothing
		Me.txtT2Tse02.Top = 1.076944!
		Me.txtT2Tse02.Width = 0.472441!
		'
		'txtT2Tse03
		'
		Me.txtT2Tse03.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse03.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse03.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse03.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse03.Height = 0.1496063!
		Me.txtT2Tse03.Left = 1.583333!
		Me.txtT2Tse03.Name = "txtT2Tse03"
		Me.txtT2Tse03.Style = "text-align: center; "
		Me.txtT2Tse03.Text = Nothing
		Me.txtT2Tse03.Top = 1.076944!
		Me.txtT2Tse03.Width = 0.472441!
		'
		'txtT2Tse04
		'
		Me.txtT2Tse04.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse04.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse04.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse04.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse04.Height = 0.1496063!
		Me.txtT2Tse04.Left = 2.072917!
		Me.txtT2Tse04.Name = "txtT2Tse04"
		Me.txtT2Tse04.Style = "text-align: center; "
		Me.txtT2Tse04.Text = Nothing
		Me.txtT2Tse04.Top = 1.076944!
		Me.txtT2Tse04.Width = 0.472441!
		'
		'txtT2Tse05
		'
		Me.txtT2Tse05.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse05.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse05.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse05.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse05.Height = 0.1496063!
		Me.txtT2Tse05.Left = 2.5625!
		Me.txtT2Tse05.Name = "txtT2Tse05"
		Me.txtT2Tse05.Style = "text-align: center; "
		Me.txtT2Tse05.Text = Nothing
		Me.txtT2Tse05.Top = 1.076944!
		Me.txtT2Tse05.Width = 0.472441!
		'
		'txtT2Tse06
		'
		Me.txtT2Tse06.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse06.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse06.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse06.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse06.Height = 0.1496063!
		Me.txtT2Tse06.Left = 3.052083!
		Me.txtT2Tse06.Name = "txtT2Tse06"
		Me.txtT2Tse06.Style = "text-align: center; "
		Me.txtT2Tse06.Text = Nothing
		Me.txtT2Tse06.Top = 1.076944!
		Me.txtT2Tse06.Width = 0.472441!
		'
		'txtT2Tse07
		'
		Me.txtT2Tse07.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse07.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse07.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse07.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse07.Height = 0.1496063!
		Me.txtT2Tse07.Left = 3.541667!
		Me.txtT2Tse07.Name = "txtT2Tse07"
		Me.txtT2Tse07.Style = "text-align: center; "
		Me.txtT2Tse07.Text = Nothing
		Me.txtT2Tse07.Top = 1.076944!
		Me.txtT2Tse07.Width = 0.472441!
		'
		'txtT2Tse08
		'
		Me.txtT2Tse08.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse08.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse08.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse08.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse08.Height = 0.1496063!
		Me.txtT2Tse08.Left = 4.03125!
		Me.txtT2Tse08.Name = "txtT2Tse08"
		Me.txtT2Tse08.Style = "text-align: center; "
		Me.txtT2Tse08.Text = Nothing
		Me.txtT2Tse08.Top = 1.076944!
		Me.txtT2Tse08.Width = 0.472441!
		'
		'txtT2Tse09
		'
		Me.txtT2Tse09.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse09.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse09.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse09.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse09.Height = 0.1496063!
		Me.txtT2Tse09.Left = 4.520833!
		Me.txtT2Tse09.Name = "txtT2Tse09"
		Me.txtT2Tse09.Style = "text-align: center; "
		Me.txtT2Tse09.Text = Nothing
		Me.txtT2Tse09.Top = 1.076944!
		Me.txtT2Tse09.Width = 0.472441!
		'
		'txtT2Tse10
		'
		Me.txtT2Tse10.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse10.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse10.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse10.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse10.Height = 0.1496063!
		Me.txtT2Tse10.Left = 5.010417!
		Me.txtT2Tse10.Name = "txtT2Tse10"
		Me.txtT2Tse10.Style = "text-align: center; "
		Me.txtT2Tse10.Text = Nothing
		Me.txtT2Tse10.Top = 1.076944!
		Me.txtT2Tse10.Width = 0.472441!
		'
		'txtT2Tse11
		'
		Me.txtT2Tse11.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse11.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse11.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse11.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse11.Height = 0.1496063!
		Me.txtT2Tse11.Left = 5.5!
		Me.txtT2Tse11.Name = "txtT2Tse11"
		Me.txtT2Tse11.Style = "text-align: center; "
		Me.txtT2Tse11.Text = Nothing
		Me.txtT2Tse11.Top = 1.076944!
		Me.txtT2Tse11.Width = 0.472441!
		'
		'txtT2Tse12
		'
		Me.txtT2Tse12.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse12.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse12.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse12.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse12.Height = 0.1496063!
		Me.txtT2Tse12.Left = 5.989583!
		Me.txtT2Tse12.Name = "txtT2Tse12"
		Me.txtT2Tse12.Style = "text-align: center; "
		Me.txtT2Tse12.Text = Nothing
		Me.txtT2Tse12.Top = 1.076944!
		Me.txtT2Tse12.Width = 0.472441!
		'
		'txtT2Tse13
		'
		Me.txtT2Tse13.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse13.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse13.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse13.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse13.Height = 0.1496063!
		Me.txtT2Tse13.Left = 6.479167!
		Me.txtT2Tse13.Name = "txtT2Tse13"
		Me.txtT2Tse13.Style = "text-align: center; "
		Me.txtT2Tse13.Text = Nothing
		Me.txtT2Tse13.Top = 1.076944!
		Me.txtT2Tse13.Width = 0.472441!
		'
		'txtT2Tse14
		'
		Me.txtT2Tse14.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse14.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse14.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse14.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse14.Height = 0.1496063!
		Me.txtT2Tse14.Left = 6.96875!
		Me.txtT2Tse14.Name = "txtT2Tse14"
		Me.txtT2Tse14.Style = "text-align: center; "
		Me.txtT2Tse14.Text = Nothing
		Me.txtT2Tse14.Top = 1.076944!
		Me.txtT2Tse14.Width = 0.472441!
		'
		'txtT2Tse15
		'
		Me.txtT2Tse15.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse15.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse15.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse15.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse15.Height = 0.1496063!
		Me.txtT2Tse15.Left = 7.458333!
		Me.txtT2Tse15.Name = "txtT2Tse15"
		Me.txtT2Tse15.Style = "text-align: center; "
		Me.txtT2Tse15.Text = Nothing
		Me.txtT2Tse15.Top = 1.076944!
		Me.txtT2Tse15.Width = 0.472441!
		'
		'txtT2Tse16
		'
		Me.txtT2Tse16.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse16.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse16.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse16.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse16.Height = 0.1496063!
		Me.txtT2Tse16.Left = 7.947917!
		Me.txtT2Tse16.Name = "txtT2Tse16"
		Me.txtT2Tse16.Style = "text-align: center; "
		Me.txtT2Tse16.Text = Nothing
		Me.txtT2Tse16.Top = 1.076944!
		Me.txtT2Tse16.Width = 0.472441!
		'
		'txtT2Tse17
		'
		Me.txtT2Tse17.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse17.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse17.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse17.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse17.Height = 0.1496063!
		Me.txtT2Tse17.Left = 8.4375!
		Me.txtT2Tse17.Name = "txtT2Tse17"
		Me.txtT2Tse17.Style = "text-align: center; "
		Me.txtT2Tse17.Text = Nothing
		Me.txtT2Tse17.Top = 1.076944!
		Me.txtT2Tse17.Width = 0.472441!
		'
		'txtT2Tse18
		'
		Me.txtT2Tse18.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse18.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse18.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse18.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse18.Height = 0.1496063!
		Me.txtT2Tse18.Left = 8.927083!
		Me.txtT2Tse18.Name = "txtT2Tse18"
		Me.txtT2Tse18.Style = "text-align: center; "
		Me.txtT2Tse18.Text = Nothing
		Me.txtT2Tse18.Top = 1.076944!
		Me.txtT2Tse18.Width = 0.472441!
		'
		'txtT2Tse19
		'
		Me.txtT2Tse19.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse19.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse19.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse19.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse19.Height = 0.1496063!
		Me.txtT2Tse19.Left = 9.416667!
		Me.txtT2Tse19.Name = "txtT2Tse19"
		Me.txtT2Tse19.Style = "text-align: center; "
		Me.txtT2Tse19.Text = Nothing
		Me.txtT2Tse19.Top = 1.076944!
		Me.txtT2Tse19.Width = 0.472441!
		'
		'txtT2Tse20
		'
		Me.txtT2Tse20.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse20.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse20.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse20.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse20.Height = 0.1496063!
		Me.txtT2Tse20.Left = 9.90625!
		Me.txtT2Tse20.Name = "txtT2Tse20"
		Me.txtT2Tse20.Style = "text-align: center; "
		Me.txtT2Tse20.Text = Nothing
		Me.txtT2Tse20.Top = 1.076944!
		Me.txtT2Tse20.Width = 0.472441!
		'
		'txtT2Tse21
		'
		Me.txtT2Tse21.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2Tse21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse21.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2Tse21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse21.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2Tse21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse21.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2Tse21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2Tse21.Height = 0.1496063!
		Me.txtT2Tse21.Left = 10.39583!
		Me.txtT2Tse21.Name = "txtT2Tse21"
		Me.txtT2Tse21.Style = "text-align: center; "
		Me.txtT2Tse21.Text = Nothing
		Me.txtT2Tse21.Top = 1.076944!
		Me.txtT2Tse21.Width = 0.472441!
		'
		'TextBox110
		'
		Me.TextBox110.Border.BottomColor = System.Drawing.Color.Black
		Me.TextBox110.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox110.Border.LeftColor = System.Drawing.Color.Black
		Me.TextBox110.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox110.Border.RightColor = System.Drawing.Color.Black
		Me.TextBox110.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox110.Border.TopColor = System.Drawing.Color.Black
		Me.TextBox110.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox110.Height = 0.1496063!
		Me.TextBox110.Left = 0!
		Me.TextBox110.Name = "TextBox110"
		Me.TextBox110.Style = "text-align: right; "
		Me.TextBox110.Text = "Tse"
		Me.TextBox110.Top = 1.076944!
		Me.TextBox110.Width = 0.472441!
		'
		'txtT2To01
		'
		Me.txtT2To01.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2To01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2To01.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2To01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2To01.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2To01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2To01.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2To01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2To01.Height = 0.1496063!
		Me.txtT2To01.Left = 0.8437502!
		Me.txtT2To01.Name = "txtT2To01"
		Me.txtT2To01.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
		Me.txtT2To01.Text = Nothing
		Me.txtT2To01.Top = 1.224393!
		Me.txtT2To01.Width = 0.472441!
		'
		'txtT2To02
		'
		Me.txtT2To02.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2To02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2To02.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2To02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2To02.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2To02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2To02.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2To02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2To02.Height = 0.1496063!
		Me.txtT2To02.Left = 1.333333!
		Me.txtT2To02.Name = "txtT2To02"
		Me.txtT2To02.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
		Me.txtT2To02.Text = Nothing
		Me.txtT2To02.Top = 1.224393!
		Me.txtT2To02.Width = 0.472441!
		'
		'txtT2To03
		'
		Me.txtT2To03.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2To03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2To03.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2To03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2To03.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2To03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2To03.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2To03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2To03.Height = 0.1496063!
		Me.txtT2To03.Left = 1.822916!
		Me.txtT2To03.Name = "txtT2To03"
		Me.txtT2To03.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
		Me.txtT2To03.Text = Nothing
		Me.txtT2To03.Top = 1.224393!
		Me.txtT2To03.Width = 0.472441!
		'
		'txtT2To04
		'
		Me.txtT2To04.Border.BottomColor = System.Drawing.Color.Black
		Me.txtT2To04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2To04.Border.LeftColor = System.Drawing.Color.Black
		Me.txtT2To04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2To04.Border.RightColor = System.Drawing.Color.Black
		Me.txtT2To04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtT2To04.Border.TopColor = System.Drawing.Color.Black
		Me.txtT2To04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
	End Sub
End Class
