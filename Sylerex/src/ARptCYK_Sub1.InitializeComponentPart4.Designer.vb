Partial Public Class ARptCYK_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '注意: 以下のプロシージャは、ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtLmaxH09.Width = 0.472441!
        Me.txtLmaxH10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH10.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH10.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH10.Height = 0.1496063!
        Me.txtLmaxH10.Left = 5.25!
        Me.txtLmaxH10.Name = "txtLmaxH10"
        Me.txtLmaxH10.Style = "text-align: center; "
        Me.txtLmaxH10.Text = Nothing
        Me.txtLmaxH10.Top = 0.4395833!
        Me.txtLmaxH10.Width = 0.472441!
        '
        'txtLmaxH11
        '
        Me.txtLmaxH11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH11.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH11.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH11.Height = 0.1496063!
        Me.txtLmaxH11.Left = 5.739583!
        Me.txtLmaxH11.Name = "txtLmaxH11"
        Me.txtLmaxH11.Style = "text-align: center; "
        Me.txtLmaxH11.Text = Nothing
        Me.txtLmaxH11.Top = 0.4395833!
        Me.txtLmaxH11.Width = 0.472441!
        '
        'txtLmaxH12
        '
        Me.txtLmaxH12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH12.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH12.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH12.Height = 0.1496063!
        Me.txtLmaxH12.Left = 6.229167!
        Me.txtLmaxH12.Name = "txtLmaxH12"
        Me.txtLmaxH12.Style = "text-align: center; "
        Me.txtLmaxH12.Text = Nothing
        Me.txtLmaxH12.Top = 0.4395833!
        Me.txtLmaxH12.Width = 0.472441!
        '
        'txtLmaxH13
        '
        Me.txtLmaxH13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH13.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH13.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH13.Height = 0.1496063!
        Me.txtLmaxH13.Left = 6.71875!
        Me.txtLmaxH13.Name = "txtLmaxH13"
        Me.txtLmaxH13.Style = "text-align: center; "
        Me.txtLmaxH13.Text = Nothing
        Me.txtLmaxH13.Top = 0.4395833!
        Me.txtLmaxH13.Width = 0.472441!
        '
        'txtLmaxH14
        '
        Me.txtLmaxH14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH14.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH14.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH14.Height = 0.1496063!
        Me.txtLmaxH14.Left = 7.208333!
        Me.txtLmaxH14.Name = "txtLmaxH14"
        Me.txtLmaxH14.Style = "text-align: center; "
        Me.txtLmaxH14.Text = Nothing
        Me.txtLmaxH14.Top = 0.4395833!
        Me.txtLmaxH14.Width = 0.472441!
        '
        'txtLmaxH15
        '
        Me.txtLmaxH15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH15.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH15.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH15.Height = 0.1496063!
        Me.txtLmaxH15.Left = 7.697917!
        Me.txtLmaxH15.Name = "txtLmaxH15"
        Me.txtLmaxH15.Style = "text-align: center; "
        Me.txtLmaxH15.Text = Nothing
        Me.txtLmaxH15.Top = 0.4395833!
        Me.txtLmaxH15.Width = 0.472441!
        '
        'txtLmaxH16
        '
        Me.txtLmaxH16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH16.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH16.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH16.Height = 0.1496063!
        Me.txtLmaxH16.Left = 8.1875!
        Me.txtLmaxH16.Name = "txtLmaxH16"
        Me.txtLmaxH16.Style = "text-align: center; "
        Me.txtLmaxH16.Text = Nothing
        Me.txtLmaxH16.Top = 0.4395833!
        Me.txtLmaxH16.Width = 0.472441!
        '
        'txtLmaxH17
        '
        Me.txtLmaxH17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH17.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH17.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH17.Height = 0.1496063!
        Me.txtLmaxH17.Left = 8.677085!
        Me.txtLmaxH17.Name = "txtLmaxH17"
        Me.txtLmaxH17.Style = "text-align: center; "
        Me.txtLmaxH17.Text = Nothing
        Me.txtLmaxH17.Top = 0.4395833!
        Me.txtLmaxH17.Width = 0.472441!
        '
        'txtLmaxH18
        '
        Me.txtLmaxH18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH18.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH18.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH18.Height = 0.1496063!
        Me.txtLmaxH18.Left = 9.166668!
        Me.txtLmaxH18.Name = "txtLmaxH18"
        Me.txtLmaxH18.Style = "text-align: center; "
        Me.txtLmaxH18.Text = Nothing
        Me.txtLmaxH18.Top = 0.4395833!
        Me.txtLmaxH18.Width = 0.472441!
        '
        'txtLmaxH19
        '
        Me.txtLmaxH19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH19.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH19.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH19.Height = 0.1496063!
        Me.txtLmaxH19.Left = 9.656251!
        Me.txtLmaxH19.Name = "txtLmaxH19"
        Me.txtLmaxH19.Style = "text-align: center; "
        Me.txtLmaxH19.Text = Nothing
        Me.txtLmaxH19.Top = 0.4395833!
        Me.txtLmaxH19.Width = 0.472441!
        '
        'txtLmaxH20
        '
        Me.txtLmaxH20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxH20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxH20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH20.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxH20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH20.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxH20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxH20.Height = 0.1496063!
        Me.txtLmaxH20.Left = 10.14583!
        Me.txtLmaxH20.Name = "txtLmaxH20"
        Me.txtLmaxH20.Style = "text-align: center; "
        Me.txtLmaxH20.Text = Nothing
        Me.txtLmaxH20.Top = 0.4395833!
        Me.txtLmaxH20.Width = 0.472441!
        '
        'TextBox25
        '
        Me.TextBox25.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Height = 0.1496063!
        Me.TextBox25.Left = 0!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "text-align: center; font-size: 9pt; "
        Me.TextBox25.Text = "Lmax 引き"
        Me.TextBox25.Top = 0.4395833!
        Me.TextBox25.Width = 0.6391076!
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
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.7967854!
        Me.Line6.Width = 10.90158!
        Me.Line6.X1 = 0.0!
        Me.Line6.X2 = 10.90158!
        Me.Line6.Y1 = 0.7967854!
        Me.Line6.Y2 = 0.7967854!
        '
        'txtLmaxT01
        '
        Me.txtLmaxT01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT01.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT01.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT01.Height = 0.1496063!
        Me.txtLmaxT01.Left = 0.8437502!
        Me.txtLmaxT01.Name = "txtLmaxT01"
        Me.txtLmaxT01.Style = "text-align: center; "
        Me.txtLmaxT01.Text = Nothing
        Me.txtLmaxT01.Top = 0.6296427!
        Me.txtLmaxT01.Width = 0.472441!
        '
        'txtLmaxT02
        '
        Me.txtLmaxT02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT02.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT02.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT02.Height = 0.1496063!
        Me.txtLmaxT02.Left = 1.333333!
        Me.txtLmaxT02.Name = "txtLmaxT02"
        Me.txtLmaxT02.Style = "text-align: center; "
        Me.txtLmaxT02.Text = Nothing
        Me.txtLmaxT02.Top = 0.6296427!
        Me.txtLmaxT02.Width = 0.472441!
        '
        'txtLmaxT03
        '
        Me.txtLmaxT03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT03.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT03.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT03.Height = 0.1496063!
        Me.txtLmaxT03.Left = 1.822916!
        Me.txtLmaxT03.Name = "txtLmaxT03"
        Me.txtLmaxT03.Style = "text-align: center; "
        Me.txtLmaxT03.Text = Nothing
        Me.txtLmaxT03.Top = 0.6296427!
        Me.txtLmaxT03.Width = 0.472441!
        '
        'txtLmaxT04
        '
        Me.txtLmaxT04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT04.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT04.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT04.Height = 0.1496063!
        Me.txtLmaxT04.Left = 2.3125!
        Me.txtLmaxT04.Name = "txtLmaxT04"
        Me.txtLmaxT04.Style = "text-align: center; "
        Me.txtLmaxT04.Text = Nothing
        Me.txtLmaxT04.Top = 0.6296427!
        Me.txtLmaxT04.Width = 0.472441!
        '
        'txtLmaxT05
        '
        Me.txtLmaxT05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT05.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT05.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT05.Height = 0.1496063!
        Me.txtLmaxT05.Left = 2.802083!
        Me.txtLmaxT05.Name = "txtLmaxT05"
        Me.txtLmaxT05.Style = "text-align: center; "
        Me.txtLmaxT05.Text = Nothing
        Me.txtLmaxT05.Top = 0.6296427!
        Me.txtLmaxT05.Width = 0.472441!
        '
        'txtLmaxT06
        '
        Me.txtLmaxT06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT06.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT06.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT06.Height = 0.1496063!
        Me.txtLmaxT06.Left = 3.291666!
        Me.txtLmaxT06.Name = "txtLmaxT06"
        Me.txtLmaxT06.Style = "text-align: center; "
        Me.txtLmaxT06.Text = Nothing
        Me.txtLmaxT06.Top = 0.6296427!
        Me.txtLmaxT06.Width = 0.472441!
        '
        'txtLmaxT07
        '
        Me.txtLmaxT07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT07.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT07.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT07.Height = 0.1496063!
        Me.txtLmaxT07.Left = 3.78125!
        Me.txtLmaxT07.Name = "txtLmaxT07"
        Me.txtLmaxT07.Style = "text-align: center; "
        Me.txtLmaxT07.Text = Nothing
        Me.txtLmaxT07.Top = 0.6296427!
        Me.txtLmaxT07.Width = 0.472441!
        '
        'txtLmaxT08
        '
        Me.txtLmaxT08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT08.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT08.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT08.Height = 0.1496063!
        Me.txtLmaxT08.Left = 4.270833!
        Me.txtLmaxT08.Name = "txtLmaxT08"
        Me.txtLmaxT08.Style = "text-align: center; "
        Me.txtLmaxT08.Text = Nothing
        Me.txtLmaxT08.Top = 0.6296427!
        Me.txtLmaxT08.Width = 0.472441!
        '
        'txtLmaxT09
        '
        Me.txtLmaxT09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT09.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT09.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT09.Height = 0.1496063!
        Me.txtLmaxT09.Left = 4.760416!
        Me.txtLmaxT09.Name = "txtLmaxT09"
        Me.txtLmaxT09.Style = "text-align: center; "
        Me.txtLmaxT09.Text = Nothing
        Me.txtLmaxT09.Top = 0.6296427!
        Me.txtLmaxT09.Width = 0.472441!
        '
        'txtLmaxT10
        '
        Me.txtLmaxT10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT10.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT10.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT10.Height = 0.1496063!
        Me.txtLmaxT10.Left = 5.25!
        Me.txtLmaxT10.Name = "txtLmaxT10"
        Me.txtLmaxT10.Style = "text-align: center; "
        Me.txtLmaxT10.Text = Nothing
        Me.txtLmaxT10.Top = 0.6296427!
        Me.txtLmaxT10.Width = 0.472441!
        '
        'txtLmaxT11
        '
        Me.txtLmaxT11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT11.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT11.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT11.Height = 0.1496063!
        Me.txtLmaxT11.Left = 5.739583!
        Me.txtLmaxT11.Name = "txtLmaxT11"
        Me.txtLmaxT11.Style = "text-align: center; "
        Me.txtLmaxT11.Text = Nothing
        Me.txtLmaxT11.Top = 0.6296427!
        Me.txtLmaxT11.Width = 0.472441!
        '
        'txtLmaxT12
        '
        Me.txtLmaxT12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT12.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT12.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT12.Height = 0.1496063!
        Me.txtLmaxT12.Left = 6.229167!
        Me.txtLmaxT12.Name = "txtLmaxT12"
        Me.txtLmaxT12.Style = "text-align: center; "
        Me.txtLmaxT12.Text = Nothing
        Me.txtLmaxT12.Top = 0.6296427!
        Me.txtLmaxT12.Width = 0.472441!
        '
        'txtLmaxT13
        '
        Me.txtLmaxT13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT13.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT13.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT13.Height = 0.1496063!
        Me.txtLmaxT13.Left = 6.71875!
        Me.txtLmaxT13.Name = "txtLmaxT13"
        Me.txtLmaxT13.Style = "text-align: center; "
        Me.txtLmaxT13.Text = Nothing
        Me.txtLmaxT13.Top = 0.6296427!
        Me.txtLmaxT13.Width = 0.472441!
        '
        'txtLmaxT14
        '
        Me.txtLmaxT14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT14.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT14.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT14.Height = 0.1496063!
        Me.txtLmaxT14.Left = 7.208333!
        Me.txtLmaxT14.Name = "txtLmaxT14"
        Me.txtLmaxT14.Style = "text-align: center; "
        Me.txtLmaxT14.Text = Nothing
        Me.txtLmaxT14.Top = 0.6296427!
        Me.txtLmaxT14.Width = 0.472441!
        '
        'txtLmaxT15
        '
        Me.txtLmaxT15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT15.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT15.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT15.Height = 0.1496063!
        Me.txtLmaxT15.Left = 7.697917!
        Me.txtLmaxT15.Name = "txtLmaxT15"
        Me.txtLmaxT15.Style = "text-align: center; "
        Me.txtLmaxT15.Text = Nothing
        Me.txtLmaxT15.Top = 0.6296427!
        Me.txtLmaxT15.Width = 0.472441!
        '
        'txtLmaxT16
        '
        Me.txtLmaxT16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT16.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT16.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT16.Height = 0.1496063!
        Me.txtLmaxT16.Left = 8.1875!
        Me.txtLmaxT16.Name = "txtLmaxT16"
        Me.txtLmaxT16.Style = "text-align: center; "
        Me.txtLmaxT16.Text = Nothing
        Me.txtLmaxT16.Top = 0.6296427!
        Me.txtLmaxT16.Width = 0.472441!
        '
        'txtLmaxT17
        '
        Me.txtLmaxT17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT17.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT17.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT17.Height = 0.1496063!
        Me.txtLmaxT17.Left = 8.677085!
        Me.txtLmaxT17.Name = "txtLmaxT17"
        Me.txtLmaxT17.Style = "text-align: center; "
        Me.txtLmaxT17.Text = Nothing
        Me.txtLmaxT17.Top = 0.6296427!
        Me.txtLmaxT17.Width = 0.472441!
        '
        'txtLmaxT18
        '
        Me.txtLmaxT18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT18.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT18.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT18.Height = 0.1496063!
        Me.txtLmaxT18.Left = 9.166668!
        Me.txtLmaxT18.Name = "txtLmaxT18"
        Me.txtLmaxT18.Style = "text-align: center; "
        Me.txtLmaxT18.Text = Nothing
        Me.txtLmaxT18.Top = 0.6296427!
        Me.txtLmaxT18.Width = 0.472441!
        '
        'txtLmaxT19
        '
        Me.txtLmaxT19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT19.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT19.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT19.Height = 0.1496063!
        Me.txtLmaxT19.Left = 9.656251!
        Me.txtLmaxT19.Name = "txtLmaxT19"
        Me.txtLmaxT19.Style = "text-align: center; "
        Me.txtLmaxT19.Text = Nothing
        Me.txtLmaxT19.Top = 0.6296427!
        Me.txtLmaxT19.Width = 0.472441!
        '
        'txtLmaxT20
        '
        Me.txtLmaxT20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmaxT20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmaxT20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT20.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmaxT20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT20.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmaxT20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmaxT20.Height = 0.1496063!
        Me.txtLmaxT20.Left = 10.14583!
        Me.txtLmaxT20.Name = "txtLmaxT20"
        Me.txtLmaxT20.Style = "text-align: center; "
        Me.txtLmaxT20.Text = Nothing
        Me.txtLmaxT20.Top = 0.6296427!
        Me.txtLmaxT20.Width = 0.472441!
        '
        'TextBox47
        '
        Me.TextBox47.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Height = 0.1496063!
        Me.TextBox47.Left = 0!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Style = "text-align: center; font-size: 9pt; "
        Me.TextBox47.Text = "Lmax 付け"
        Me.TextBox47.Top = 0.6296427!
        Me.TextBox47.Width = 0.6391076!
        '
        'Line7
        '
        Me.Line7.Border.BottomColor = System.Drawing.Color.Black
        Me.Line7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.LeftColor = System.Drawing.Color.Black
        Me.Line7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.RightColor = System.Drawing.Color.Black
        Me.Line7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.TopColor = System.Drawing.Color.Black
        Me.Line7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.0!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.21875!
        Me.Line7.Width = 10.90158!
        Me.Line7.X1 = 0.0!
        Me.Line7.X2 = 10.90158!
        Me.Line7.Y1 = 0.21875!
        Me.Line7.Y2 = 0.21875!
        '
        'txtTNoGF01
        '
        Me.txtTNoGF01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF01.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF01.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF01.Height = 0.1574803!
        Me.txtTNoGF01.Left = 0.6041667!
        Me.txtTNoGF01.Name = "txtTNoGF01"
        Me.txtTNoGF01.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF01.Text = Nothing
        Me.txtTNoGF01.Top = 0.2418799!
        Me.txtTNoGF01.Width = 0.472441!
        '
        'txtTNoGF02
        '
        Me.txtTNoGF02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF02.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF02.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF02.Height = 0.1574803!
        Me.txtTNoGF02.Left = 1.09375!
        Me.txtTNoGF02.Name = "txtTNoGF02"
        Me.txtTNoGF02.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF02.Text = Nothing
        Me.txtTNoGF02.Top = 0.2418799!
        Me.txtTNoGF02.Width = 0.472441!
        '
        'txtTNoGF03
        '
        Me.txtTNoGF03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF03.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF03.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF03.Height = 0.1574803!
        Me.txtTNoGF03.Left = 1.583333!
        Me.txtTNoGF03.Name = "txtTNoGF03"
        Me.txtTNoGF03.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF03.Text = Nothing
        Me.txtTNoGF03.Top = 0.2418799!
        Me.txtTNoGF03.Width = 0.472441!
        '
        'txtTNoGF04
        '
        Me.txtTNoGF04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF04.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF04.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF04.Height = 0.1574803!
        Me.txtTNoGF04.Left = 2.072917!
        Me.txtTNoGF04.Name = "txtTNoGF04"
        Me.txtTNoGF04.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF04.Text = Nothing
        Me.txtTNoGF04.Top = 0.2418799!
        Me.txtTNoGF04.Width = 0.472441!
        '
        'txtTNoGF05
        '
        Me.txtTNoGF05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

End Class
