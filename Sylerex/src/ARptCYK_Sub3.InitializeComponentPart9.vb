Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Partial Public Class ARptCYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "ActiveReport Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.txtT59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT59.Height = 0.1496063!
        Me.txtT59.Left = 9.656251!
        Me.txtT59.Name = "txtT59"
        Me.txtT59.Style = "text-align: center; "
        Me.txtT59.Text = Nothing
        Me.txtT59.Top = 2.447967!
        Me.txtT59.Width = 0.472441!
        '
        'txtT60
        '
        Me.txtT60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT60.Height = 0.1496063!
        Me.txtT60.Left = 10.14583!
        Me.txtT60.Name = "txtT60"
        Me.txtT60.Style = "text-align: center; "
        Me.txtT60.Text = Nothing
        Me.txtT60.Top = 2.447967!
        Me.txtT60.Width = 0.472441!
        '
        'TextBox50
        '
        Me.TextBox50.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Height = 0.1496063!
        Me.TextBox50.Left = 0!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Style = "text-align: center; "
        Me.TextBox50.Text = "T"
        Me.TextBox50.Top = 2.447967!
        Me.TextBox50.Width = 0.472441!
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
        Me.Line7.Height = 0!
        Me.Line7.Left = 0!
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 3.072968!
        Me.Line7.Width = 10.90158!
        Me.Line7.X1 = 0!
        Me.Line7.X2 = 10.90158!
        Me.Line7.Y1 = 3.072968!
        Me.Line7.Y2 = 3.072968!
        '
        'txtPosition3
        '
        Me.txtPosition3.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.Border.RightColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.Border.TopColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.CanGrow = False
        Me.txtPosition3.Height = 0.1574803!
        Me.txtPosition3.Left = 0.6041668!
        Me.txtPosition3.Name = "txtPosition3"
        Me.txtPosition3.Style = "text-align: left; font-size: 10pt; white-space: nowrap; "
        Me.txtPosition3.Text = Nothing
        Me.txtPosition3.Top = 2.274198!
        Me.txtPosition3.Width = 10.26411!
        '
        'txtJyoutaiNo3
        '
        Me.txtJyoutaiNo3.Border.BottomColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Border.LeftColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Border.RightColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Border.TopColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Height = 0.1574803!
        Me.txtJyoutaiNo3.Left = 0!
        Me.txtJyoutaiNo3.Name = "txtJyoutaiNo3"
        Me.txtJyoutaiNo3.Style = "text-align: center; "
        Me.txtJyoutaiNo3.Text = "(@)"
        Me.txtJyoutaiNo3.Top = 2.274198!
        Me.txtJyoutaiNo3.Width = 0.472441!
        '
        'txtDip41
        '
        Me.txtDip41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip41.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip41.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip41.Height = 0.1496063!
        Me.txtDip41.Left = 0.8437502!
        Me.txtDip41.Name = "txtDip41"
        Me.txtDip41.Style = "text-align: center; "
        Me.txtDip41.Text = Nothing
        Me.txtDip41.Top = 2.60753!
        Me.txtDip41.Width = 0.472441!
        '
        'txtDip42
        '
        Me.txtDip42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip42.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip42.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip42.Height = 0.1496063!
        Me.txtDip42.Left = 1.333333!
        Me.txtDip42.Name = "txtDip42"
        Me.txtDip42.Style = "text-align: center; "
        Me.txtDip42.Text = Nothing
        Me.txtDip42.Top = 2.60753!
        Me.txtDip42.Width = 0.472441!
        '
        'txtDip43
        '
        Me.txtDip43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip43.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip43.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip43.Height = 0.1496063!
        Me.txtDip43.Left = 1.822916!
        Me.txtDip43.Name = "txtDip43"
        Me.txtDip43.Style = "text-align: center; "
        Me.txtDip43.Text = Nothing
        Me.txtDip43.Top = 2.60753!
        Me.txtDip43.Width = 0.472441!
        '
        'txtDip44
        '
        Me.txtDip44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip44.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip44.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip44.Height = 0.1496063!
        Me.txtDip44.Left = 2.3125!
        Me.txtDip44.Name = "txtDip44"
        Me.txtDip44.Style = "text-align: center; "
        Me.txtDip44.Text = Nothing
        Me.txtDip44.Top = 2.60753!
        Me.txtDip44.Width = 0.472441!
        '
        'txtDip45
        '
        Me.txtDip45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip45.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip45.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip45.Height = 0.1496063!
        Me.txtDip45.Left = 2.802083!
        Me.txtDip45.Name = "txtDip45"
        Me.txtDip45.Style = "text-align: center; "
        Me.txtDip45.Text = Nothing
        Me.txtDip45.Top = 2.60753!
        Me.txtDip45.Width = 0.472441!
        '
        'txtDip46
        '
        Me.txtDip46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip46.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip46.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip46.Height = 0.1496063!
        Me.txtDip46.Left = 3.291666!
        Me.txtDip46.Name = "txtDip46"
        Me.txtDip46.Style = "text-align: center; "
        Me.txtDip46.Text = Nothing
        Me.txtDip46.Top = 2.60753!
        Me.txtDip46.Width = 0.472441!
        '
        'txtDip47
        '
        Me.txtDip47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip47.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip47.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip47.Height = 0.1496063!
        Me.txtDip47.Left = 3.78125!
        Me.txtDip47.Name = "txtDip47"
        Me.txtDip47.Style = "text-align: center; "
        Me.txtDip47.Text = Nothing
        Me.txtDip47.Top = 2.60753!
        Me.txtDip47.Width = 0.472441!
        '
        'txtDip48
        '
        Me.txtDip48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip48.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip48.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip48.Height = 0.1496063!
        Me.txtDip48.Left = 4.270833!
        Me.txtDip48.Name = "txtDip48"
        Me.txtDip48.Style = "text-align: center; "
        Me.txtDip48.Text = Nothing
        Me.txtDip48.Top = 2.60753!
        Me.txtDip48.Width = 0.472441!
        '
        'txtDip49
        '
        Me.txtDip49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip49.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip49.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip49.Height = 0.1496063!
        Me.txtDip49.Left = 4.760417!
        Me.txtDip49.Name = "txtDip49"
        Me.txtDip49.Style = "text-align: center; "
        Me.txtDip49.Text = Nothing
        Me.txtDip49.Top = 2.60753!
        Me.txtDip49.Width = 0.472441!
        '
        'txtDip50
        '
        Me.txtDip50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip50.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip50.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip50.Height = 0.1496063!
        Me.txtDip50.Left = 5.25!
        Me.txtDip50.Name = "txtDip50"
        Me.txtDip50.Style = "text-align: center; "
        Me.txtDip50.Text = Nothing
        Me.txtDip50.Top = 2.60753!
        Me.txtDip50.Width = 0.472441!
        '
        'txtDip51
        '
        Me.txtDip51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip51.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip51.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip51.Height = 0.1496063!
        Me.txtDip51.Left = 5.739583!
        Me.txtDip51.Name = "txtDip51"
        Me.txtDip51.Style = "text-align: center; "
        Me.txtDip51.Text = Nothing
        Me.txtDip51.Top = 2.60753!
        Me.txtDip51.Width = 0.472441!
        '
        'txtDip52
        '
        Me.txtDip52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip52.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip52.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip52.Height = 0.1496063!
        Me.txtDip52.Left = 6.229167!
        Me.txtDip52.Name = "txtDip52"
        Me.txtDip52.Style = "text-align: center; "
        Me.txtDip52.Text = Nothing
        Me.txtDip52.Top = 2.60753!
        Me.txtDip52.Width = 0.472441!
        '
        'txtDip53
        '
        Me.txtDip53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip53.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip53.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip53.Height = 0.1496063!
        Me.txtDip53.Left = 6.71875!
        Me.txtDip53.Name = "txtDip53"
        Me.txtDip53.Style = "text-align: center; "
        Me.txtDip53.Text = Nothing
        Me.txtDip53.Top = 2.60753!
        Me.txtDip53.Width = 0.472441!
        '
        'txtDip54
        '
        Me.txtDip54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip54.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip54.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip54.Height = 0.1496063!
        Me.txtDip54.Left = 7.208334!
        Me.txtDip54.Name = "txtDip54"
        Me.txtDip54.Style = "text-align: center; "
        Me.txtDip54.Text = Nothing
        Me.txtDip54.Top = 2.60753!
        Me.txtDip54.Width = 0.472441!
        '
        'txtDip55
        '
        Me.txtDip55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip55.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip55.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip55.Height = 0.1496063!
        Me.txtDip55.Left = 7.697917!
        Me.txtDip55.Name = "txtDip55"
        Me.txtDip55.Style = "text-align: center; "
        Me.txtDip55.Text = Nothing
        Me.txtDip55.Top = 2.60753!
        Me.txtDip55.Width = 0.472441!
        '
        'txtDip56
        '
        Me.txtDip56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip56.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip56.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip56.Height = 0.1496063!
        Me.txtDip56.Left = 8.187499!
        Me.txtDip56.Name = "txtDip56"
        Me.txtDip56.Style = "text-align: center; "
        Me.txtDip56.Text = Nothing
        Me.txtDip56.Top = 2.60753!
        Me.txtDip56.Width = 0.472441!
        '
        'txtDip57
        '
        Me.txtDip57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip57.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip57.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip57.Height = 0.1496063!
        Me.txtDip57.Left = 8.677085!
        Me.txtDip57.Name = "txtDip57"
        Me.txtDip57.Style = "text-align: center; "
        Me.txtDip57.Text = Nothing
        Me.txtDip57.Top = 2.60753!
        Me.txtDip57.Width = 0.472441!
        '
        'txtDip58
        '
        Me.txtDip58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip58.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip58.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip58.Height = 0.1496063!
        Me.txtDip58.Left = 9.166668!
        Me.txtDip58.Name = "txtDip58"
        Me.txtDip58.Style = "text-align: center; "
        Me.txtDip58.Text = Nothing
        Me.txtDip58.Top = 2.60753!
        Me.txtDip58.Width = 0.472441!
        '
        'txtDip59
        '
        Me.txtDip59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip59.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip59.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip59.Height = 0.1496063!
        Me.txtDip59.Left = 9.65625!
        Me.txtDip59.Name = "txtDip59"
        Me.txtDip59.Style = "text-align: center; "
        Me.txtDip59.Text = Nothing
        Me.txtDip59.Top = 2.60753!
        Me.txtDip59.Width = 0.472441!
        '
        'txtDip60
        '
        Me.txtDip60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip60.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip60.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip60.Height = 0.1496063!
        Me.txtDip60.Left = 10.14583!
        Me.txtDip60.Name = "txtDip60"
        Me.txtDip60.Style = "text-align: center; "
        Me.txtDip60.Text = Nothing
        Me.txtDip60.Top = 2.60753!
        Me.txtDip60.Width = 0.472441!
        '
        'TextBox74
        '
        Me.TextBox74.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox74.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox74.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Height = 0.1496063!
        Me.TextBox74.Left = 0!
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Style = "text-align: center; "
        Me.TextBox74.Text = "d"
        Me.TextBox74.Top = 2.60753!
        Me.TextBox74.Width = 0.472441!
        '
        'txtSit41
        '
        Me.txtSit41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit41.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit41.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit41.Height = 0.1496063!
        Me.txtSit41.Left = 0.8437502!
        Me.txtSit41.Name = "txtSit41"
        Me.txtSit41.Style = "text-align: center; "
        Me.txtSit41.Text = Nothing
        Me.txtSit41.Top = 2.756678!
        Me.txtSit41.Width = 0.472441!
        '
        'txtSit42
        '
        Me.txtSit42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit42.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit42.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit42.Height = 0.1496063!
        Me.txtSit42.Left = 1.333333!
        Me.txtSit42.Name = "txtSit42"
        Me.txtSit42.Style = "text-align: center; "
        Me.txtSit42.Text = Nothing
        Me.txtSit42.Top = 2.756678!
        Me.txtSit42.Width = 0.472441!
        '
        'txtSit43
        '
        Me.txtSit43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit43.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit43.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit43.Height = 0.1496063!
        Me.txtSit43.Left = 1.822916!
        Me.txtSit43.Name = "txtSit43"
        Me.txtSit43.Style = "text-align: center; "
        Me.txtSit43.Text = Nothing
        Me.txtSit43.Top = 2.756678!
        Me.txtSit43.Width = 0.472441!
        '
        'txtSit44
        '
        Me.txtSit44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit44.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit44.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit44.Height = 0.1496063!
        Me.txtSit44.Left = 2.3125!
        Me.txtSit44.Name = "txtSit44"
        Me.txtSit44.Style = "text-align: center; "
        Me.txtSit44.Text = Nothing
        Me.txtSit44.Top = 2.756678!
        Me.txtSit44.Width = 0.472441!
        '
        'txtSit45
        '
        Me.txtSit45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit45.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit45.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit45.Height = 0.1496063!
        Me.txtSit45.Left = 2.802083!
        Me.txtSit45.Name = "txtSit45"
        Me.txtSit45.Style = "text-align: center; "
        Me.txtSit45.Text = Nothing
        Me.txtSit45.Top = 2.756678!
        Me.txtSit45.Width = 0.472441!
        '
        'txtSit46
        '
        Me.txtSit46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit46.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit46.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit46.Height = 0.1496063!
        Me.txtSit46.Left = 3.291666!
        Me.txtSit46.Name = "txtSit46"
        Me.txtSit46.Style = "text-align: center; "
        Me.txtSit46.Text = Nothing
        Me.txtSit46.Top = 2.756678!
        Me.txtSit46.Width = 0.472441!
        '
        'txtSit47
        '
        Me.txtSit47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit47.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit47.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit47.Height = 0.1496063!
        Me.txtSit47.Left = 3.78125!
        Me.txtSit47.Name = "txtSit47"
        Me.txtSit47.Style = "text-align: center; "
        Me.txtSit47.Text = Nothing
        Me.txtSit47.Top = 2.756678!
        Me.txtSit47.Width = 0.472441!
        '
        'txtSit48
        '
        Me.txtSit48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit48.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit48.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit48.Height = 0.1496063!
        Me.txtSit48.Left = 4.270833!
        Me.txtSit48.Name = "txtSit48"
        Me.txtSit48.Style = "text-align: center; "
        Me.txtSit48.Text = Nothing
        Me.txtSit48.Top = 2.756678!
        Me.txtSit48.Width = 0.472441!
        '
        'txtSit49
        '
        Me.txtSit49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit49.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit49.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit49.Height = 0.1496063!
        Me.txtSit49.Left = 4.760416!
        Me.txtSit49.Name = "txtSit49"
        Me.txtSit49.Style = "text-align: center; "
        Me.txtSit49.Text = Nothing
        Me.txtSit49.Top = 2.756678!
        Me.txtSit49.Width = 0.472441!
        '
        'txtSit50
        '
        Me.txtSit50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit50.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit50.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit50.Height = 0.1496063!
        Me.txtSit50.Left = 5.25!
        Me.txtSit50.Name = "txtSit50"
        Me.txtSit50.Style = "text-align: center; "
        Me.txtSit50.Text = Nothing
        Me.txtSit50.Top = 2.756678!
        Me.txtSit50.Width = 0.472441!
        '
        'txtSit51
        '
        Me.txtSit51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit51.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit51.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit51.Height = 0.1496063!
        Me.txtSit51.Left = 5.739583!
        Me.txtSit51.Name = "txtSit51"
        Me.txtSit51.Style = "text-align: center; "
        Me.txtSit51.Text = Nothing
        Me.txtSit51.Top = 2.756678!
        Me.txtSit51.Width = 0.472441!
        '
        'txtSit52
        '
        Me.txtSit52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit52.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit52.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit52.Height = 0.1496063!
        Me.txtSit52.Left = 6.229167!
        Me.txtSit52.Name = "txtSit52"
        Me.txtSit52.Style = "text-align: center; "
        Me.txtSit52.Text = Nothing
        Me.txtSit52.Top = 2.756678!
        Me.txtSit52.Width = 0.472441!
        '
        'txtSit53
        '
        Me.txtSit53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit53.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit53.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit53.Height = 0.1496063!
        Me.txtSit53.Left = 6.71875!
        Me.txtSit53.Name = "txtSit53"
        Me.txtSit53.Style = "text-align: center; "
        Me.txtSit53.Text = Nothing
        Me.txtSit53.Top = 2.756678!
        Me.txtSit53.Width = 0.472441!
        '
        'txtSit54
        '
        Me.txtSit54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit54.Border.RightColor = System.Drawing.Color.Black

    End Sub

#End Region
End Class
