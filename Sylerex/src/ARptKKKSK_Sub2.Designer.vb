Partial Public Class ARptKKKSK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '''<summary>
    '''Designerで必要なメソッドです。コード エディタを使って変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.txtAe05.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe05.Height = 0.1496063!
        Me.txtAe05.Left = 2.5625!
        Me.txtAe05.Name = "txtAe05"
        Me.txtAe05.Style = "text-align: center; "
        Me.txtAe05.Text = Nothing
        Me.txtAe05.Top = 0.5520833!
        Me.txtAe05.Width = 0.472441!
        '
        'txtAe06
        '
        Me.txtAe06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe06.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe06.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe06.Height = 0.1496063!
        Me.txtAe06.Left = 3.052083!
        Me.txtAe06.Name = "txtAe06"
        Me.txtAe06.Style = "text-align: center; "
        Me.txtAe06.Text = Nothing
        Me.txtAe06.Top = 0.5520833!
        Me.txtAe06.Width = 0.472441!
        '
        'txtAe07
        '
        Me.txtAe07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe07.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe07.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe07.Height = 0.1496063!
        Me.txtAe07.Left = 3.541667!
        Me.txtAe07.Name = "txtAe07"
        Me.txtAe07.Style = "text-align: center; "
        Me.txtAe07.Text = Nothing
        Me.txtAe07.Top = 0.5520833!
        Me.txtAe07.Width = 0.472441!
        '
        'txtAe08
        '
        Me.txtAe08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe08.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe08.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe08.Height = 0.1496063!
        Me.txtAe08.Left = 4.03125!
        Me.txtAe08.Name = "txtAe08"
        Me.txtAe08.Style = "text-align: center; "
        Me.txtAe08.Text = Nothing
        Me.txtAe08.Top = 0.5520833!
        Me.txtAe08.Width = 0.472441!
        '
        'txtAe09
        '
        Me.txtAe09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe09.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe09.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe09.Height = 0.1496063!
        Me.txtAe09.Left = 4.520833!
        Me.txtAe09.Name = "txtAe09"
        Me.txtAe09.Style = "text-align: center; "
        Me.txtAe09.Text = Nothing
        Me.txtAe09.Top = 0.5520833!
        Me.txtAe09.Width = 0.472441!
        '
        'txtAe10
        '
        Me.txtAe10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe10.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe10.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe10.Height = 0.1496063!
        Me.txtAe10.Left = 5.010417!
        Me.txtAe10.Name = "txtAe10"
        Me.txtAe10.Style = "text-align: center; "
        Me.txtAe10.Text = Nothing
        Me.txtAe10.Top = 0.5520833!
        Me.txtAe10.Width = 0.472441!
        '
        'txtAe11
        '
        Me.txtAe11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe11.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe11.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe11.Height = 0.1496063!
        Me.txtAe11.Left = 5.5!
        Me.txtAe11.Name = "txtAe11"
        Me.txtAe11.Style = "text-align: center; "
        Me.txtAe11.Text = Nothing
        Me.txtAe11.Top = 0.5520833!
        Me.txtAe11.Width = 0.472441!
        '
        'txtAe12
        '
        Me.txtAe12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe12.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe12.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe12.Height = 0.1496063!
        Me.txtAe12.Left = 5.989583!
        Me.txtAe12.Name = "txtAe12"
        Me.txtAe12.Style = "text-align: center; "
        Me.txtAe12.Text = Nothing
        Me.txtAe12.Top = 0.5520833!
        Me.txtAe12.Width = 0.472441!
        '
        'txtAe13
        '
        Me.txtAe13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe13.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe13.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe13.Height = 0.1496063!
        Me.txtAe13.Left = 6.479167!
        Me.txtAe13.Name = "txtAe13"
        Me.txtAe13.Style = "text-align: center; "
        Me.txtAe13.Text = Nothing
        Me.txtAe13.Top = 0.5520833!
        Me.txtAe13.Width = 0.472441!
        '
        'txtAe14
        '
        Me.txtAe14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe14.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe14.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe14.Height = 0.1496063!
        Me.txtAe14.Left = 6.96875!
        Me.txtAe14.Name = "txtAe14"
        Me.txtAe14.Style = "text-align: center; "
        Me.txtAe14.Text = Nothing
        Me.txtAe14.Top = 0.5520833!
        Me.txtAe14.Width = 0.472441!
        '
        'txtAe15
        '
        Me.txtAe15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe15.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe15.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe15.Height = 0.1496063!
        Me.txtAe15.Left = 7.458333!
        Me.txtAe15.Name = "txtAe15"
        Me.txtAe15.Style = "text-align: center; "
        Me.txtAe15.Text = Nothing
        Me.txtAe15.Top = 0.5520833!
        Me.txtAe15.Width = 0.472441!
        '
        'txtAe16
        '
        Me.txtAe16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe16.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe16.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe16.Height = 0.1496063!
        Me.txtAe16.Left = 7.947917!
        Me.txtAe16.Name = "txtAe16"
        Me.txtAe16.Style = "text-align: center; "
        Me.txtAe16.Text = Nothing
        Me.txtAe16.Top = 0.5520833!
        Me.txtAe16.Width = 0.472441!
        '
        'txtAe17
        '
        Me.txtAe17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe17.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe17.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe17.Height = 0.1496063!
        Me.txtAe17.Left = 8.437501!
        Me.txtAe17.Name = "txtAe17"
        Me.txtAe17.Style = "text-align: center; "
        Me.txtAe17.Text = Nothing
        Me.txtAe17.Top = 0.5520833!
        Me.txtAe17.Width = 0.472441!
        '
        'txtAe18
        '
        Me.txtAe18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe18.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe18.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe18.Height = 0.1496063!
        Me.txtAe18.Left = 8.927084!
        Me.txtAe18.Name = "txtAe18"
        Me.txtAe18.Style = "text-align: center; "
        Me.txtAe18.Text = Nothing
        Me.txtAe18.Top = 0.5520833!
        Me.txtAe18.Width = 0.472441!
        '
        'txtAe19
        '
        Me.txtAe19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe19.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe19.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe19.Height = 0.1496063!
        Me.txtAe19.Left = 9.416668!
        Me.txtAe19.Name = "txtAe19"
        Me.txtAe19.Style = "text-align: center; "
        Me.txtAe19.Text = Nothing
        Me.txtAe19.Top = 0.5520833!
        Me.txtAe19.Width = 0.472441!
        '
        'txtAe20
        '
        Me.txtAe20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe20.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe20.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe20.Height = 0.1496063!
        Me.txtAe20.Left = 9.906249!
        Me.txtAe20.Name = "txtAe20"
        Me.txtAe20.Style = "text-align: center; "
        Me.txtAe20.Text = Nothing
        Me.txtAe20.Top = 0.5520833!
        Me.txtAe20.Width = 0.472441!
        '
        'TextBox23
        '
        Me.TextBox23.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Height = 0.1496063!
        Me.TextBox23.Left = 0!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "text-align: center; "
        Me.TextBox23.Text = "α(e)"
        Me.TextBox23.Top = 0.5520833!
        Me.TextBox23.Width = 0.472441!
        '
        'txtAe21
        '
        Me.txtAe21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe21.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe21.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe21.Height = 0.1496063!
        Me.txtAe21.Left = 10.39583!
        Me.txtAe21.Name = "txtAe21"
        Me.txtAe21.Style = "text-align: center; "
        Me.txtAe21.Text = Nothing
        Me.txtAe21.Top = 0.5520833!
        Me.txtAe21.Width = 0.472441!
        '
        'txtA01
        '
        Me.txtA01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA01.Border.RightColor = System.Drawing.Color.Black
        Me.txtA01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA01.Border.TopColor = System.Drawing.Color.Black
        Me.txtA01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA01.Height = 0.1496063!
        Me.txtA01.Left = 0.6041668!
        Me.txtA01.Name = "txtA01"
        Me.txtA01.Style = "text-align: center; "
        Me.txtA01.Text = Nothing
        Me.txtA01.Top = 0.711647!
        Me.txtA01.Width = 0.472441!
        '
        'txtA02
        '
        Me.txtA02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA02.Border.RightColor = System.Drawing.Color.Black
        Me.txtA02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA02.Border.TopColor = System.Drawing.Color.Black
        Me.txtA02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA02.Height = 0.1496063!
        Me.txtA02.Left = 1.09375!
        Me.txtA02.Name = "txtA02"
        Me.txtA02.Style = "text-align: center; "
        Me.txtA02.Text = Nothing
        Me.txtA02.Top = 0.711647!
        Me.txtA02.Width = 0.472441!
        '
        'txtA03
        '
        Me.txtA03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA03.Border.RightColor = System.Drawing.Color.Black
        Me.txtA03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA03.Border.TopColor = System.Drawing.Color.Black
        Me.txtA03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA03.Height = 0.1496063!
        Me.txtA03.Left = 1.583333!
        Me.txtA03.Name = "txtA03"
        Me.txtA03.Style = "text-align: center; "
        Me.txtA03.Text = Nothing
        Me.txtA03.Top = 0.711647!
        Me.txtA03.Width = 0.472441!
        '
        'txtA04
        '
        Me.txtA04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA04.Border.RightColor = System.Drawing.Color.Black
        Me.txtA04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA04.Border.TopColor = System.Drawing.Color.Black
        Me.txtA04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA04.Height = 0.1496063!
        Me.txtA04.Left = 2.072917!
        Me.txtA04.Name = "txtA04"
        Me.txtA04.Style = "text-align: center; "
        Me.txtA04.Text = Nothing
        Me.txtA04.Top = 0.711647!
        Me.txtA04.Width = 0.472441!
        '
        'txtA05
        '
        Me.txtA05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA05.Border.RightColor = System.Drawing.Color.Black
        Me.txtA05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA05.Border.TopColor = System.Drawing.Color.Black
        Me.txtA05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA05.Height = 0.1496063!
        Me.txtA05.Left = 2.5625!
        Me.txtA05.Name = "txtA05"
        Me.txtA05.Style = "text-align: center; "
        Me.txtA05.Text = Nothing
        Me.txtA05.Top = 0.711647!
        Me.txtA05.Width = 0.472441!
        '
        'txtA06
        '
        Me.txtA06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA06.Border.RightColor = System.Drawing.Color.Black
        Me.txtA06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA06.Border.TopColor = System.Drawing.Color.Black
        Me.txtA06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA06.Height = 0.1496063!
        Me.txtA06.Left = 3.052083!
        Me.txtA06.Name = "txtA06"
        Me.txtA06.Style = "text-align: center; "
        Me.txtA06.Text = Nothing
        Me.txtA06.Top = 0.711647!
        Me.txtA06.Width = 0.472441!
        '
        'txtA07
        '
        Me.txtA07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA07.Border.RightColor = System.Drawing.Color.Black
        Me.txtA07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA07.Border.TopColor = System.Drawing.Color.Black
        Me.txtA07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA07.Height = 0.1496063!
        Me.txtA07.Left = 3.541667!
        Me.txtA07.Name = "txtA07"
        Me.txtA07.Style = "text-align: center; "
        Me.txtA07.Text = Nothing
        Me.txtA07.Top = 0.711647!
        Me.txtA07.Width = 0.472441!
        '
        'txtA08
        '
        Me.txtA08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA08.Border.RightColor = System.Drawing.Color.Black
        Me.txtA08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA08.Border.TopColor = System.Drawing.Color.Black
        Me.txtA08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA08.Height = 0.1496063!
        Me.txtA08.Left = 4.03125!
        Me.txtA08.Name = "txtA08"
        Me.txtA08.Style = "text-align: center; "
        Me.txtA08.Text = Nothing
        Me.txtA08.Top = 0.711647!
        Me.txtA08.Width = 0.472441!
        '
        'txtA09
        '
        Me.txtA09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA09.Border.RightColor = System.Drawing.Color.Black
        Me.txtA09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA09.Border.TopColor = System.Drawing.Color.Black
        Me.txtA09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA09.Height = 0.1496063!
        Me.txtA09.Left = 4.520833!
        Me.txtA09.Name = "txtA09"
        Me.txtA09.Style = "text-align: center; "
        Me.txtA09.Text = Nothing
        Me.txtA09.Top = 0.711647!
        Me.txtA09.Width = 0.472441!
        '
        'txtA10
        '
        Me.txtA10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA10.Border.RightColor = System.Drawing.Color.Black
        Me.txtA10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA10.Border.TopColor = System.Drawing.Color.Black
        Me.txtA10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA10.Height = 0.1496063!
        Me.txtA10.Left = 5.010417!
        Me.txtA10.Name = "txtA10"
        Me.txtA10.Style = "text-align: center; "
        Me.txtA10.Text = Nothing
        Me.txtA10.Top = 0.711647!
        Me.txtA10.Width = 0.472441!
        '
        'txtA11
        '
        Me.txtA11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA11.Border.RightColor = System.Drawing.Color.Black
        Me.txtA11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA11.Border.TopColor = System.Drawing.Color.Black
        Me.txtA11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA11.Height = 0.1496063!
        Me.txtA11.Left = 5.5!
        Me.txtA11.Name = "txtA11"
        Me.txtA11.Style = "text-align: center; "
        Me.txtA11.Text = Nothing
        Me.txtA11.Top = 0.711647!
        Me.txtA11.Width = 0.472441!
        '
        'txtA12
        '
        Me.txtA12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA12.Border.RightColor = System.Drawing.Color.Black
        Me.txtA12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA12.Border.TopColor = System.Drawing.Color.Black
        Me.txtA12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA12.Height = 0.1496063!
        Me.txtA12.Left = 5.989583!
        Me.txtA12.Name = "txtA12"
        Me.txtA12.Style = "text-align: center; "
        Me.txtA12.Text = Nothing
        Me.txtA12.Top = 0.711647!
        Me.txtA12.Width = 0.472441!
        '
        'txtA13
        '
        Me.txtA13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA13.Border.RightColor = System.Drawing.Color.Black
        Me.txtA13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA13.Border.TopColor = System.Drawing.Color.Black
        Me.txtA13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA13.Height = 0.1496063!
        Me.txtA13.Left = 6.479167!
        Me.txtA13.Name = "txtA13"
        Me.txtA13.Style = "text-align: center; "
        Me.txtA13.Text = Nothing
        Me.txtA13.Top = 0.711647!
        Me.txtA13.Width = 0.472441!
        '
        'txtA14
        '
        Me.txtA14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA14.Border.RightColor = System.Drawing.Color.Black
        Me.txtA14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA14.Border.TopColor = System.Drawing.Color.Black
        Me.txtA14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA14.Height = 0.1496063!
        Me.txtA14.Left = 6.96875!
        Me.txtA14.Name = "txtA14"
        Me.txtA14.Style = "text-align: center; "
        Me.txtA14.Text = Nothing
        Me.txtA14.Top = 0.711647!
        Me.txtA14.Width = 0.472441!
        '
        'txtA15
        '
        Me.txtA15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA15.Border.RightColor = System.Drawing.Color.Black
        Me.txtA15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA15.Border.TopColor = System.Drawing.Color.Black
        Me.txtA15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA15.Height = 0.1496063!
        Me.txtA15.Left = 7.458333!
        Me.txtA15.Name = "txtA15"
        Me.txtA15.Style = "text-align: center; "
        Me.txtA15.Text = Nothing
        Me.txtA15.Top = 0.711647!
        Me.txtA15.Width = 0.472441!
        '
        'txtA16
        '
        Me.txtA16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA16.Border.RightColor = System.Drawing.Color.Black
        Me.txtA16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA16.Border.TopColor = System.Drawing.Color.Black
        Me.txtA16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA16.Height = 0.1496063!
        Me.txtA16.Left = 7.947917!
        Me.txtA16.Name = "txtA16"
        Me.txtA16.Style = "text-align: center; "
        Me.txtA16.Text = Nothing
        Me.txtA16.Top = 0.711647!
        Me.txtA16.Width = 0.472441!
        '
        'txtA17
        '
        Me.txtA17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA17.Border.RightColor = System.Drawing.Color.Black
        Me.txtA17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA17.Border.TopColor = System.Drawing.Color.Black
        Me.txtA17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA17.Height = 0.1496063!
        Me.txtA17.Left = 8.437501!
        Me.txtA17.Name = "txtA17"
        Me.txtA17.Style = "text-align: center; "
        Me.txtA17.Text = Nothing
        Me.txtA17.Top = 0.711647!
        Me.txtA17.Width = 0.472441!
        '
        'txtA18
        '
        Me.txtA18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA18.Border.RightColor = System.Drawing.Color.Black
        Me.txtA18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA18.Border.TopColor = System.Drawing.Color.Black
        Me.txtA18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA18.Height = 0.1496063!
        Me.txtA18.Left = 8.927084!
        Me.txtA18.Name = "txtA18"
        Me.txtA18.Style = "text-align: center; "
        Me.txtA18.Text = Nothing
        Me.txtA18.Top = 0.711647!
        Me.txtA18.Width = 0.472441!
        '
        'txtA19
        '
        Me.txtA19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA19.Border.RightColor = System.Drawing.Color.Black
        Me.txtA19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA19.Border.TopColor = System.Drawing.Color.Black
        Me.txtA19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA19.Height = 0.1496063!
        Me.txtA19.Left = 9.416668!
        Me.txtA19.Name = "txtA19"
        Me.txtA19.Style = "text-align: center; "
        Me.txtA19.Text = Nothing
        Me.txtA19.Top = 0.711647!
        Me.txtA19.Width = 0.472441!
        '
        'txtA20
        '
        Me.txtA20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA20.Border.RightColor = System.Drawing.Color.Black
        Me.txtA20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA20.Border.TopColor = System.Drawing.Color.Black
        Me.txtA20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA20.Height = 0.1496063!
        Me.txtA20.Left = 9.906249!
        Me.txtA20.Name = "txtA20"
        Me.txtA20.Style = "text-align: center; "
        Me.txtA20.Text = Nothing
        Me.txtA20.Top = 0.711647!
        Me.txtA20.Width = 0.472441!
        '
        'TextBox45
        '
        Me.TextBox45.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Height = 0.1496063!
        Me.TextBox45.Left = 0!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "text-align: center; "
        Me.TextBox45.Text = "α"
        Me.TextBox45.Top = 0.711647!
        Me.TextBox45.Width = 0.472441!
        '
        'txtA21
        '
        Me.txtA21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA21.Border.RightColor = System.Drawing.Color.Black
        Me.txtA21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA21.Border.TopColor = System.Drawing.Color.Black
        Me.txtA21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA21.Height = 0.1496063!
        Me.txtA21.Left = 10.39583!
        Me.txtA21.Name = "txtA21"
        Me.txtA21.Style = "text-align: center; "
        Me.txtA21.Text = Nothing
        Me.txtA21.Top = 0.711647!
        Me.txtA21.Width = 0.472441!
        '
        'txtF01
        '
        Me.txtF01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF01.Border.RightColor = System.Drawing.Color.Black
        Me.txtF01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF01.Border.TopColor = System.Drawing.Color.Black
        Me.txtF01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF01.Height = 0.1496063!
        Me.txtF01.Left = 0.6041668!
        Me.txtF01.Name = "txtF01"
        Me.txtF01.Style = "text-align: center; "
        Me.txtF01.Text = Nothing
        Me.txtF01.Top = 0.8607939!
        Me.txtF01.Width = 0.472441!
        '
        'txtF02
        '
        Me.txtF02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF02.Border.RightColor = System.Drawing.Color.Black
        Me.txtF02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF02.Border.TopColor = System.Drawing.Color.Black
        Me.txtF02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF02.Height = 0.1496063!
        Me.txtF02.Left = 1.09375!
        Me.txtF02.Name = "txtF02"
    End Sub

End Class
