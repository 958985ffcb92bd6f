Option Strict Off
Option Explicit On

Partial Public Class ARptCYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "ActiveReport デザイナによって生成されたコード"

    'メモ: 以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.txtDip13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip13.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip13.Height = 0.1496063!
        Me.txtDip13.Left = 6.71875!
        Me.txtDip13.Name = "txtDip13"
        Me.txtDip13.Style = "text-align: center; "
        Me.txtDip13.Text = Nothing
        Me.txtDip13.Top = 0.5520833!
        Me.txtDip13.Width = 0.472441!
        '
        'txtDip14
        '
        Me.txtDip14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip14.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip14.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip14.Height = 0.1496063!
        Me.txtDip14.Left = 7.208333!
        Me.txtDip14.Name = "txtDip14"
        Me.txtDip14.Style = "text-align: center; "
        Me.txtDip14.Text = Nothing
        Me.txtDip14.Top = 0.5520833!
        Me.txtDip14.Width = 0.472441!
        '
        'txtDip15
        '
        Me.txtDip15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip15.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip15.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip15.Height = 0.1496063!
        Me.txtDip15.Left = 7.697917!
        Me.txtDip15.Name = "txtDip15"
        Me.txtDip15.Style = "text-align: center; "
        Me.txtDip15.Text = Nothing
        Me.txtDip15.Top = 0.5520833!
        Me.txtDip15.Width = 0.472441!
        '
        'txtDip16
        '
        Me.txtDip16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip16.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip16.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip16.Height = 0.1496063!
        Me.txtDip16.Left = 8.1875!
        Me.txtDip16.Name = "txtDip16"
        Me.txtDip16.Style = "text-align: center; "
        Me.txtDip16.Text = Nothing
        Me.txtDip16.Top = 0.5520833!
        Me.txtDip16.Width = 0.472441!
        '
        'txtDip17
        '
        Me.txtDip17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip17.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip17.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip17.Height = 0.1496063!
        Me.txtDip17.Left = 8.677085!
        Me.txtDip17.Name = "txtDip17"
        Me.txtDip17.Style = "text-align: center; "
        Me.txtDip17.Text = Nothing
        Me.txtDip17.Top = 0.5520833!
        Me.txtDip17.Width = 0.472441!
        '
        'txtDip18
        '
        Me.txtDip18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip18.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip18.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip18.Height = 0.1496063!
        Me.txtDip18.Left = 9.166668!
        Me.txtDip18.Name = "txtDip18"
        Me.txtDip18.Style = "text-align: center; "
        Me.txtDip18.Text = Nothing
        Me.txtDip18.Top = 0.5520833!
        Me.txtDip18.Width = 0.472441!
        '
        'txtDip19
        '
        Me.txtDip19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip19.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip19.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip19.Height = 0.1496063!
        Me.txtDip19.Left = 9.656251!
        Me.txtDip19.Name = "txtDip19"
        Me.txtDip19.Style = "text-align: center; "
        Me.txtDip19.Text = Nothing
        Me.txtDip19.Top = 0.5520833!
        Me.txtDip19.Width = 0.472441!
        '
        'txtDip20
        '
        Me.txtDip20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip20.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip20.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip20.Height = 0.1496063!
        Me.txtDip20.Left = 10.14583!
        Me.txtDip20.Name = "txtDip20"
        Me.txtDip20.Style = "text-align: center; "
        Me.txtDip20.Text = Nothing
        Me.txtDip20.Top = 0.5520833!
        Me.txtDip20.Width = 0.472441!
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
        Me.TextBox23.Text = "d"
        Me.TextBox23.Top = 0.5520833!
        Me.TextBox23.Width = 0.472441!
        '
        'txtSit01
        '
        Me.txtSit01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit01.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit01.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit01.Height = 0.1496063!
        Me.txtSit01.Left = 0.8437502!
        Me.txtSit01.Name = "txtSit01"
        Me.txtSit01.Style = "text-align: center; "
        Me.txtSit01.Text = Nothing
        Me.txtSit01.Top = 0.711647!
        Me.txtSit01.Width = 0.472441!
        '
        'txtSit02
        '
        Me.txtSit02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit02.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit02.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit02.Height = 0.1496063!
        Me.txtSit02.Left = 1.333333!
        Me.txtSit02.Name = "txtSit02"
        Me.txtSit02.Style = "text-align: center; "
        Me.txtSit02.Text = Nothing
        Me.txtSit02.Top = 0.711647!
        Me.txtSit02.Width = 0.472441!
        '
        'txtSit03
        '
        Me.txtSit03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit03.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit03.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit03.Height = 0.1496063!
        Me.txtSit03.Left = 1.822916!
        Me.txtSit03.Name = "txtSit03"
        Me.txtSit03.Style = "text-align: center; "
        Me.txtSit03.Text = Nothing
        Me.txtSit03.Top = 0.711647!
        Me.txtSit03.Width = 0.472441!
        '
        'txtSit04
        '
        Me.txtSit04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit04.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit04.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit04.Height = 0.1496063!
        Me.txtSit04.Left = 2.3125!
        Me.txtSit04.Name = "txtSit04"
        Me.txtSit04.Style = "text-align: center; "
        Me.txtSit04.Text = Nothing
        Me.txtSit04.Top = 0.711647!
        Me.txtSit04.Width = 0.472441!
        '
        'txtSit05
        '
        Me.txtSit05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit05.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit05.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit05.Height = 0.1496063!
        Me.txtSit05.Left = 2.802083!
        Me.txtSit05.Name = "txtSit05"
        Me.txtSit05.Style = "text-align: center; "
        Me.txtSit05.Text = Nothing
        Me.txtSit05.Top = 0.711647!
        Me.txtSit05.Width = 0.472441!
        '
        'txtSit06
        '
        Me.txtSit06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit06.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit06.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit06.Height = 0.1496063!
        Me.txtSit06.Left = 3.291666!
        Me.txtSit06.Name = "txtSit06"
        Me.txtSit06.Style = "text-align: center; "
        Me.txtSit06.Text = Nothing
        Me.txtSit06.Top = 0.711647!
        Me.txtSit06.Width = 0.472441!
        '
        'txtSit07
        '
        Me.txtSit07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit07.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit07.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit07.Height = 0.1496063!
        Me.txtSit07.Left = 3.78125!
        Me.txtSit07.Name = "txtSit07"
        Me.txtSit07.Style = "text-align: center; "
        Me.txtSit07.Text = Nothing
        Me.txtSit07.Top = 0.711647!
        Me.txtSit07.Width = 0.472441!
        '
        'txtSit08
        '
        Me.txtSit08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit08.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit08.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit08.Height = 0.1496063!
        Me.txtSit08.Left = 4.270833!
        Me.txtSit08.Name = "txtSit08"
        Me.txtSit08.Style = "text-align: center; "
        Me.txtSit08.Text = Nothing
        Me.txtSit08.Top = 0.711647!
        Me.txtSit08.Width = 0.472441!
        '
        'txtSit09
        '
        Me.txtSit09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit09.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit09.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit09.Height = 0.1496063!
        Me.txtSit09.Left = 4.760416!
        Me.txtSit09.Name = "txtSit09"
        Me.txtSit09.Style = "text-align: center; "
        Me.txtSit09.Text = Nothing
        Me.txtSit09.Top = 0.711647!
        Me.txtSit09.Width = 0.472441!
        '
        'txtSit10
        '
        Me.txtSit10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit10.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit10.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit10.Height = 0.1496063!
        Me.txtSit10.Left = 5.25!
        Me.txtSit10.Name = "txtSit10"
        Me.txtSit10.Style = "text-align: center; "
        Me.txtSit10.Text = Nothing
        Me.txtSit10.Top = 0.711647!
        Me.txtSit10.Width = 0.472441!
        '
        'txtSit11
        '
        Me.txtSit11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit11.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit11.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit11.Height = 0.1496063!
        Me.txtSit11.Left = 5.739583!
        Me.txtSit11.Name = "txtSit11"
        Me.txtSit11.Style = "text-align: center; "
        Me.txtSit11.Text = Nothing
        Me.txtSit11.Top = 0.711647!
        Me.txtSit11.Width = 0.472441!
        '
        'txtSit12
        '
        Me.txtSit12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit12.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit12.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit12.Height = 0.1496063!
        Me.txtSit12.Left = 6.229167!
        Me.txtSit12.Name = "txtSit12"
        Me.txtSit12.Style = "text-align: center; "
        Me.txtSit12.Text = Nothing
        Me.txtSit12.Top = 0.711647!
        Me.txtSit12.Width = 0.472441!
        '
        'txtSit13
        '
        Me.txtSit13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit13.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit13.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit13.Height = 0.1496063!
        Me.txtSit13.Left = 6.71875!
        Me.txtSit13.Name = "txtSit13"
        Me.txtSit13.Style = "text-align: center; "
        Me.txtSit13.Text = Nothing
        Me.txtSit13.Top = 0.711647!
        Me.txtSit13.Width = 0.472441!
        '
        'txtSit14
        '
        Me.txtSit14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit14.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit14.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit14.Height = 0.1496063!
        Me.txtSit14.Left = 7.208333!
        Me.txtSit14.Name = "txtSit14"
        Me.txtSit14.Style = "text-align: center; "
        Me.txtSit14.Text = Nothing
        Me.txtSit14.Top = 0.711647!
        Me.txtSit14.Width = 0.472441!
        '
        'txtSit15
        '
        Me.txtSit15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit15.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit15.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit15.Height = 0.1496063!
        Me.txtSit15.Left = 7.697917!
        Me.txtSit15.Name = "txtSit15"
        Me.txtSit15.Style = "text-align: center; "
        Me.txtSit15.Text = Nothing
        Me.txtSit15.Top = 0.711647!
        Me.txtSit15.Width = 0.472441!
        '
        'txtSit16
        '
        Me.txtSit16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit16.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit16.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit16.Height = 0.1496063!
        Me.txtSit16.Left = 8.1875!
        Me.txtSit16.Name = "txtSit16"
        Me.txtSit16.Style = "text-align: center; "
        Me.txtSit16.Text = Nothing
        Me.txtSit16.Top = 0.711647!
        Me.txtSit16.Width = 0.472441!
        '
        'txtSit17
        '
        Me.txtSit17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit17.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit17.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit17.Height = 0.1496063!
        Me.txtSit17.Left = 8.677085!
        Me.txtSit17.Name = "txtSit17"
        Me.txtSit17.Style = "text-align: center; "
        Me.txtSit17.Text = Nothing
        Me.txtSit17.Top = 0.711647!
        Me.txtSit17.Width = 0.472441!
        '
        'txtSit18
        '
        Me.txtSit18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit18.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit18.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit18.Height = 0.1496063!
        Me.txtSit18.Left = 9.166668!
        Me.txtSit18.Name = "txtSit18"
        Me.txtSit18.Style = "text-align: center; "
        Me.txtSit18.Text = Nothing
        Me.txtSit18.Top = 0.711647!
        Me.txtSit18.Width = 0.472441!
        '
        'txtSit19
        '
        Me.txtSit19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit19.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit19.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit19.Height = 0.1496063!
        Me.txtSit19.Left = 9.656251!
        Me.txtSit19.Name = "txtSit19"
        Me.txtSit19.Style = "text-align: center; "
        Me.txtSit19.Text = Nothing
        Me.txtSit19.Top = 0.711647!
        Me.txtSit19.Width = 0.472441!
        '
        'txtSit20
        '
        Me.txtSit20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit20.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit20.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit20.Height = 0.1496063!
        Me.txtSit20.Left = 10.14583!
        Me.txtSit20.Name = "txtSit20"
        Me.txtSit20.Style = "text-align: center; "
        Me.txtSit20.Text = Nothing
        Me.txtSit20.Top = 0.711647!
        Me.txtSit20.Width = 0.472441!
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
        Me.TextBox45.Text = "θ"
        Me.TextBox45.Top = 0.711647!
        Me.TextBox45.Width = 0.472441!
        '
        'txtL01
        '
        Me.txtL01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL01.Border.RightColor = System.Drawing.Color.Black
        Me.txtL01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL01.Border.TopColor = System.Drawing.Color.Black
        Me.txtL01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL01.Height = 0.1496063!
        Me.txtL01.Left = 0.8437502!
        Me.txtL01.Name = "txtL01"
        Me.txtL01.Style = "text-align: center; "
        Me.txtL01.Text = Nothing
        Me.txtL01.Top = 0.8607939!
        Me.txtL01.Width = 0.472441!
        '
        'txtL02
        '
        Me.txtL02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL02.Border.RightColor = System.Drawing.Color.Black
        Me.txtL02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL02.Border.TopColor = System.Drawing.Color.Black
        Me.txtL02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL02.Height = 0.1496063!
        Me.txtL02.Left = 1.333333!
        Me.txtL02.Name = "txtL02"
        Me.txtL02.Style = "text-align: center; "
        Me.txtL02.Text = Nothing
        Me.txtL02.Top = 0.8607939!
        Me.txtL02.Width = 0.472441!
        '
        'txtL03
        '
        Me.txtL03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL03.Border.RightColor = System.Drawing.Color.Black
        Me.txtL03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL03.Border.TopColor = System.Drawing.Color.Black
        Me.txtL03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL03.Height = 0.1496063!
        Me.txtL03.Left = 1.822916!
        Me.txtL03.Name = "txtL03"
        Me.txtL03.Style = "text-align: center; "
        Me.txtL03.Text = Nothing
        Me.txtL03.Top = 0.8607939!
        Me.txtL03.Width = 0.472441!
        '
        'txtL04
        '
        Me.txtL04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL04.Border.RightColor = System.Drawing.Color.Black
        Me.txtL04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL04.Border.TopColor = System.Drawing.Color.Black
        Me.txtL04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL04.Height = 0.1496063!
        Me.txtL04.Left = 2.3125!
        Me.txtL04.Name = "txtL04"
        Me.txtL04.Style = "text-align: center; "
        Me.txtL04.Text = Nothing
        Me.txtL04.Top = 0.8607939!
        Me.txtL04.Width = 0.472441!
        '
        'txtL05
        '
        Me.txtL05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL05.Border.RightColor = System.Drawing.Color.Black
        Me.txtL05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL05.Border.TopColor = System.Drawing.Color.Black
        Me.txtL05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL05.Height = 0.1496063!
        Me.txtL05.Left = 2.802083!
        Me.txtL05.Name = "txtL05"
        Me.txtL05.Style = "text-align: center; "
        Me.txtL05.Text = Nothing
        Me.txtL05.Top = 0.8607939!
        Me.txtL05.Width = 0.472441!
        '
        'txtL06
        '
        Me.txtL06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL06.Border.RightColor = System.Drawing.Color.Black
        Me.txtL06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL06.Border.TopColor = System.Drawing.Color.Black
        Me.txtL06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL06.Height = 0.1496063!
        Me.txtL06.Left = 3.291666!
        Me.txtL06.Name = "txtL06"
        Me.txtL06.Style = "text-align: center; "
        Me.txtL06.Text = Nothing
        Me.txtL06.Top = 0.8607939!
        Me.txtL06.Width = 0.472441!
        '
        'txtL07
        '
        Me.txtL07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL07.Border.RightColor = System.Drawing.Color.Black
        Me.txtL07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL07.Border.TopColor = System.Drawing.Color.Black
        Me.txtL07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL07.Height = 0.1496063!
        Me.txtL07.Left = 3.78125!
        Me.txtL07.Name = "txtL07"
        Me.txtL07.Style = "text-align: center; "
        Me.txtL07.Text = Nothing
        Me.txtL07.Top = 0.8607939!
        Me.txtL07.Width = 0.472441!
        '
        'txtL08
        '
        Me.txtL08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL08.Border.RightColor = System.Drawing.Color.Black
        Me.txtL08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL08.Border.TopColor = System.Drawing.Color.Black
        Me.txtL08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL08.Height = 0.1496063!
        Me.txtL08.Left = 4.270833!
        Me.txtL08.Name = "txtL08"
        Me.txtL08.Style = "text-align: center; "
        Me.txtL08.Text = Nothing
        Me.txtL08.Top = 0.8607939!
        Me.txtL08.Width = 0.472441!
        '
        'txtL09
        '
        Me.txtL09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL09.Border.RightColor = System.Drawing.Color.Black
        Me.txtL09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL09.Border.TopColor = System.Drawing.Color.Black
        Me.txtL09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL09.Height = 0.1496063!
        Me.txtL09.Left = 4.760416!
        Me.txtL09.Name = "txtL09"
        Me.txtL09.Style = "text-align: center; "
        Me.txtL09.Text = Nothing
        Me.txtL09.Top = 0.8607939!
        Me.txtL09.Width = 0.472441!
        '
        'txtL10
        '
        Me.txtL10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL10.Border.RightColor = System.Drawing.Color.Black
        Me.txtL10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL10.Border.TopColor = System.Drawing.Color.Black
        Me.txtL10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL10.Height = 0.1496063!
        Me.txtL10.Left = 5.25!
        Me.txtL10.Name = "txtL10"
        Me.txtL10.Style = "text-align: center; "
        Me.txtL10.Text = Nothing
        Me.txtL10.Top = 0.8607939!
        Me.txtL10.Width = 0.472441!
        '
        'txtL11
        '
        Me.txtL11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL11.Border.RightColor = System.Drawing.Color.Black
        Me.txtL11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL11.Border.TopColor = System.Drawing.Color.Black
        Me.txtL11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL11.Height = 0.1496063!
        Me.txtL11.Left = 5.739583!
        Me.txtL11.Name = "txtL11"
    End Sub

#End Region
End Class
