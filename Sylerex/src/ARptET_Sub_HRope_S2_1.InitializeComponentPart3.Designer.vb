Partial Public Class ARptET_Sub_HRope_S2_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
        Me.TextBox44.Height = 0.1496063!
        Me.TextBox44.Left = 0!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Style = "text-align: right; "
        Me.TextBox44.Text = "Tse"
        Me.TextBox44.Top = 0.4723425!
        Me.TextBox44.Width = 0.472441!
        '
        'txtT1To01
        '
        Me.txtT1To01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To01.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To01.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To01.Height = 0.1496063!
        Me.txtT1To01.Left = 0.8437502!
        Me.txtT1To01.Name = "txtT1To01"
        Me.txtT1To01.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To01.Text = Nothing
        Me.txtT1To01.Top = 0.6197916!
        Me.txtT1To01.Width = 0.472441!
        '
        'txtT1To02
        '
        Me.txtT1To02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To02.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To02.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To02.Height = 0.1496063!
        Me.txtT1To02.Left = 1.333333!
        Me.txtT1To02.Name = "txtT1To02"
        Me.txtT1To02.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To02.Text = Nothing
        Me.txtT1To02.Top = 0.6197916!
        Me.txtT1To02.Width = 0.472441!
        '
        'txtT1To03
        '
        Me.txtT1To03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To03.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To03.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To03.Height = 0.1496063!
        Me.txtT1To03.Left = 1.822916!
        Me.txtT1To03.Name = "txtT1To03"
        Me.txtT1To03.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To03.Text = Nothing
        Me.txtT1To03.Top = 0.6197916!
        Me.txtT1To03.Width = 0.472441!
        '
        'txtT1To04
        '
        Me.txtT1To04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To04.Height = 0.1496063!
        Me.txtT1To04.Left = 2.3125!
        Me.txtT1To04.Name = "txtT1To04"
        Me.txtT1To04.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To04.Text = Nothing
        Me.txtT1To04.Top = 0.6197916!
        Me.txtT1To04.Width = 0.472441!
        '
        'txtT1To05
        '
        Me.txtT1To05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To05.Height = 0.1496063!
        Me.txtT1To05.Left = 2.802083!
        Me.txtT1To05.Name = "txtT1To05"
        Me.txtT1To05.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To05.Text = Nothing
        Me.txtT1To05.Top = 0.6197916!
        Me.txtT1To05.Width = 0.472441!
        '
        'txtT1To06
        '
        Me.txtT1To06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To06.Height = 0.1496063!
        Me.txtT1To06.Left = 3.291666!
        Me.txtT1To06.Name = "txtT1To06"
        Me.txtT1To06.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To06.Text = Nothing
        Me.txtT1To06.Top = 0.6197916!
        Me.txtT1To06.Width = 0.472441!
        '
        'txtT1To07
        '
        Me.txtT1To07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To07.Height = 0.1496063!
        Me.txtT1To07.Left = 3.78125!
        Me.txtT1To07.Name = "txtT1To07"
        Me.txtT1To07.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To07.Text = Nothing
        Me.txtT1To07.Top = 0.6197916!
        Me.txtT1To07.Width = 0.472441!
        '
        'txtT1To08
        '
        Me.txtT1To08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To08.Height = 0.1496063!
        Me.txtT1To08.Left = 4.270833!
        Me.txtT1To08.Name = "txtT1To08"
        Me.txtT1To08.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To08.Text = Nothing
        Me.txtT1To08.Top = 0.6197916!
        Me.txtT1To08.Width = 0.472441!
        '
        'txtT1To09
        '
        Me.txtT1To09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To09.Height = 0.1496063!
        Me.txtT1To09.Left = 4.760416!
        Me.txtT1To09.Name = "txtT1To09"
        Me.txtT1To09.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To09.Text = Nothing
        Me.txtT1To09.Top = 0.6197916!
        Me.txtT1To09.Width = 0.472441!
        '
        'txtT1To10
        '
        Me.txtT1To10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To10.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To10.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To10.Height = 0.1496063!
        Me.txtT1To10.Left = 5.25!
        Me.txtT1To10.Name = "txtT1To10"
        Me.txtT1To10.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To10.Text = Nothing
        Me.txtT1To10.Top = 0.6197916!
        Me.txtT1To10.Width = 0.472441!
        '
        'txtT1To11
        '
        Me.txtT1To11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To11.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To11.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To11.Height = 0.1496063!
        Me.txtT1To11.Left = 5.739583!
        Me.txtT1To11.Name = "txtT1To11"
        Me.txtT1To11.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To11.Text = Nothing
        Me.txtT1To11.Top = 0.6197916!
        Me.txtT1To11.Width = 0.472441!
        '
        'txtT1To12
        '
        Me.txtT1To12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To12.Height = 0.1496063!
        Me.txtT1To12.Left = 6.229167!
        Me.txtT1To12.Name = "txtT1To12"
        Me.txtT1To12.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To12.Text = Nothing
        Me.txtT1To12.Top = 0.6197916!
        Me.txtT1To12.Width = 0.472441!
        '
        'txtT1To13
        '
        Me.txtT1To13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To13.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To13.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To13.Height = 0.1496063!
        Me.txtT1To13.Left = 6.71875!
        Me.txtT1To13.Name = "txtT1To13"
        Me.txtT1To13.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To13.Text = Nothing
        Me.txtT1To13.Top = 0.6197916!
        Me.txtT1To13.Width = 0.472441!
        '
        'txtT1To14
        '
        Me.txtT1To14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To14.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To14.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To14.Height = 0.1496063!
        Me.txtT1To14.Left = 7.208333!
        Me.txtT1To14.Name = "txtT1To14"
        Me.txtT1To14.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To14.Text = Nothing
        Me.txtT1To14.Top = 0.6197916!
        Me.txtT1To14.Width = 0.472441!
        '
        'txtT1To15
        '
        Me.txtT1To15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To15.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To15.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To15.Height = 0.1496063!
        Me.txtT1To15.Left = 7.697917!
        Me.txtT1To15.Name = "txtT1To15"
        Me.txtT1To15.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To15.Text = Nothing
        Me.txtT1To15.Top = 0.6197916!
        Me.txtT1To15.Width = 0.472441!
        '
        'txtT1To16
        '
        Me.txtT1To16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To16.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To16.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To16.Height = 0.1496063!
        Me.txtT1To16.Left = 8.1875!
        Me.txtT1To16.Name = "txtT1To16"
        Me.txtT1To16.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To16.Text = Nothing
        Me.txtT1To16.Top = 0.6197916!
        Me.txtT1To16.Width = 0.472441!
        '
        'txtT1To17
        '
        Me.txtT1To17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To17.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To17.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To17.Height = 0.1496063!
        Me.txtT1To17.Left = 8.677085!
        Me.txtT1To17.Name = "txtT1To17"
        Me.txtT1To17.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To17.Text = Nothing
        Me.txtT1To17.Top = 0.6197916!
        Me.txtT1To17.Width = 0.472441!
        '
        'txtT1To18
        '
        Me.txtT1To18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To18.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To18.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To18.Height = 0.1496063!
        Me.txtT1To18.Left = 9.166668!
        Me.txtT1To18.Name = "txtT1To18"
        Me.txtT1To18.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
    End Sub

#End Region

End Class
