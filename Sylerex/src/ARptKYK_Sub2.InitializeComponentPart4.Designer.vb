Partial Public Class ARptKYK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Me.txtTNo30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Height = 0.1574803!
        Me.txtTNo30.Left = 4.520833!
        Me.txtTNo30.Name = "txtTNo30"
        Me.txtTNo30.Style = "text-align: center; "
        Me.txtTNo30.Text = Nothing
        Me.txtTNo30.Top = 0.9698165!
        Me.txtTNo30.Width = 0.472441!
        '
        'txtTNo31
        '
        Me.txtTNo31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Height = 0.1574803!
        Me.txtTNo31.Left = 5.010417!
        Me.txtTNo31.Name = "txtTNo31"
        Me.txtTNo31.Style = "text-align: center; "
        Me.txtTNo31.Text = Nothing
        Me.txtTNo31.Top = 0.9698165!
        Me.txtTNo31.Width = 0.472441!
        '
        'txtTNo32
        '
        Me.txtTNo32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Height = 0.1574803!
        Me.txtTNo32.Left = 5.5!
        Me.txtTNo32.Name = "txtTNo32"
        Me.txtTNo32.Style = "text-align: center; "
        Me.txtTNo32.Text = Nothing
        Me.txtTNo32.Top = 0.9698165!
        Me.txtTNo32.Width = 0.472441!
        '
        'txtTNo33
        '
        Me.txtTNo33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Height = 0.1574803!
        Me.txtTNo33.Left = 5.989583!
        Me.txtTNo33.Name = "txtTNo33"
        Me.txtTNo33.Style = "text-align: center; "
        Me.txtTNo33.Text = Nothing
        Me.txtTNo33.Top = 0.9698165!
        Me.txtTNo33.Width = 0.472441!
        '
        'txtTNo34
        '
        Me.txtTNo34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Height = 0.1574803!
        Me.txtTNo34.Left = 6.479167!
        Me.txtTNo34.Name = "txtTNo34"
        Me.txtTNo34.Style = "text-align: center; "
        Me.txtTNo34.Text = Nothing
        Me.txtTNo34.Top = 0.9698165!
        Me.txtTNo34.Width = 0.472441!
        '
        'txtTNo35
        '
        Me.txtTNo35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Height = 0.1574803!
        Me.txtTNo35.Left = 6.96875!
        Me.txtTNo35.Name = "txtTNo35"
        Me.txtTNo35.Style = "text-align: center; "
        Me.txtTNo35.Text = Nothing
        Me.txtTNo35.Top = 0.9698165!
        Me.txtTNo35.Width = 0.472441!
        '
        'txtTNo36
        '
        Me.txtTNo36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Height = 0.1574803!
        Me.txtTNo36.Left = 7.458333!
        Me.txtTNo36.Name = "txtTNo36"
        Me.txtTNo36.Style = "text-align: center; "
        Me.txtTNo36.Text = Nothing
        Me.txtTNo36.Top = 0.9698165!
        Me.txtTNo36.Width = 0.472441!
        '
        'txtTNo37
        '
        Me.txtTNo37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Height = 0.1574803!
        Me.txtTNo37.Left = 7.947917!
        Me.txtTNo37.Name = "txtTNo37"
        Me.txtTNo37.Style = "text-align: center; "
        Me.txtTNo37.Text = Nothing
        Me.txtTNo37.Top = 0.9698165!
        Me.txtTNo37.Width = 0.472441!
        '
        'txtTNo38
        '
        Me.txtTNo38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Height = 0.1574803!
        Me.txtTNo38.Left = 8.4375!
        Me.txtTNo38.Name = "txtTNo38"
        Me.txtTNo38.Style = "text-align: center; "
        Me.txtTNo38.Text = Nothing
        Me.txtTNo38.Top = 0.9698165!
        Me.txtTNo38.Width = 0.472441!
        '
        'txtTNo39
        '
        Me.txtTNo39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Height = 0.1574803!
        Me.txtTNo39.Left = 8.927083!
        Me.txtTNo39.Name = "txtTNo39"
        Me.txtTNo39.Style = "text-align: center; "
        Me.txtTNo39.Text = Nothing
        Me.txtTNo39.Top = 0.9698165!
        Me.txtTNo39.Width = 0.472441!
        '
        'txtTNo40
        '
        Me.txtTNo40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo40.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo40.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo40.Height = 0.1574803!
        Me.txtTNo40.Left = 9.416667!
        Me.txtTNo40.Name = "txtTNo40"
        Me.txtTNo40.Style = "text-align: center; "
        Me.txtTNo40.Text = Nothing
        Me.txtTNo40.Top = 0.9698165!
        Me.txtTNo40.Width = 0.472441!
        '
        'txtTNo41
        '
        Me.txtTNo41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Height = 0.1574803!
        Me.txtTNo41.Left = 9.90625!
        Me.txtTNo41.Name = "txtTNo41"
        Me.txtTNo41.Style = "text-align: center; "
        Me.txtTNo41.Text = Nothing
        Me.txtTNo41.Top = 0.9698165!
        Me.txtTNo41.Width = 0.472441!
        '
        'txtTNo42
        '
        Me.txtTNo42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Height = 0.1574803!
        Me.txtTNo42.Left = 10.39583!
        Me.txtTNo42.Name = "txtTNo42"
        Me.txtTNo42.Style = "text-align: center; "
        Me.txtTNo42.Text = Nothing
        Me.txtTNo42.Top = 0.9698165!
        Me.txtTNo42.Width = 0.472441!
        '
        'Line5
        '
        Me.Line5.Border.BottomColor = System.Drawing.Color.Black
        Me.Line5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.LeftColor = System.Drawing.Color.Black
        Me.Line5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.RightColor = System.Drawing.Color.Black
        Me.Line5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.TopColor = System.Drawing.Color.Black
        Me.Line5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 1.146687!
        Me.Line5.Width = 10.90158!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 10.90158!
        Me.Line5.Y1 = 1.146687!
        Me.Line5.Y2 = 1.146687!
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
        Me.TextBox25.Height = 0.1574803!
        Me.TextBox25.Left = 0!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "text-align: center; "
        Me.TextBox25.Text = "No."
        Me.TextBox25.Top = 0.9698165!
        Me.TextBox25.Width = 0.472441!
        '
        'txtV22
        '
        Me.txtV22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV22.Border.RightColor = System.Drawing.Color.Black
        Me.txtV22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV22.Border.TopColor = System.Drawing.Color.Black
        Me.txtV22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV22.Height = 0.1574803!
        Me.txtV22.Left = 0.6041668!
        Me.txtV22.Name = "txtV22"
        Me.txtV22.Style = "text-align: center; "
        Me.txtV22.Text = Nothing
        Me.txtV22.Top = 1.339206!
        Me.txtV22.Width = 0.472441!
        '
        'txtV23
        '
        Me.txtV23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV23.Border.RightColor = System.Drawing.Color.Black
        Me.txtV23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV23.Border.TopColor = System.Drawing.Color.Black
        Me.txtV23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV23.Height = 0.1574803!
        Me.txtV23.Left = 1.09375!
        Me.txtV23.Name = "txtV23"
        Me.txtV23.Style = "text-align: center; "
        Me.txtV23.Text = Nothing
        Me.txtV23.Top = 1.339206!
        Me.txtV23.Width = 0.472441!
        '
        'txtV24
        '
        Me.txtV24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV24.Border.RightColor = System.Drawing.Color.Black
        Me.txtV24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV24.Border.TopColor = System.Drawing.Color.Black
        Me.txtV24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV24.Height = 0.1574803!
        Me.txtV24.Left = 1.583333!
        Me.txtV24.Name = "txtV24"
        Me.txtV24.Style = "text-align: center; "
        Me.txtV24.Text = Nothing
        Me.txtV24.Top = 1.339206!
        Me.txtV24.Width = 0.472441!
        '
        'txtV25
        '
        Me.txtV25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV25.Border.RightColor = System.Drawing.Color.Black
        Me.txtV25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV25.Border.TopColor = System.Drawing.Color.Black
        Me.txtV25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV25.Height = 0.1574803!
        Me.txtV25.Left = 2.072917!
        Me.txtV25.Name = "txtV25"
        Me.txtV25.Style = "text-align: center; "
        Me.txtV25.Text = Nothing
        Me.txtV25.Top = 1.339206!
        Me.txtV25.Width = 0.472441!
        '
        'txtV26
        '
        Me.txtV26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV26.Border.RightColor = System.Drawing.Color.Black
        Me.txtV26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV26.Border.TopColor = System.Drawing.Color.Black
        Me.txtV26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV26.Height = 0.1574803!
        Me.txtV26.Left = 2.5625!
        Me.txtV26.Name = "txtV26"
        Me.txtV26.Style = "text-align: center; "
        Me.txtV26.Text = Nothing
        Me.txtV26.Top = 1.339206!
        Me.txtV26.Width = 0.472441!
        '
        'txtV27
        '
        Me.txtV27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV27.Border.RightColor = System.Drawing.Color.Black
        Me.txtV27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV27.Border.TopColor = System.Drawing.Color.Black
        Me.txtV27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV27.Height = 0.1574803!
        Me.txtV27.Left = 3.052083!
        Me.txtV27.Name = "txtV27"
        Me.txtV27.Style = "text-align: center; "
        Me.txtV27.Text = Nothing
        Me.txtV27.Top = 1.339206!
        Me.txtV27.Width = 0.472441!
        '
        'txtV28
        '
        Me.txtV28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV28.Border.RightColor = System.Drawing.Color.Black
        Me.txtV28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV28.Border.TopColor = System.Drawing.Color.Black
        Me.txtV28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV28.Height = 0.1574803!
        Me.txtV28.Left = 3.541667!
        Me.txtV28.Name = "txtV28"
        Me.txtV28.Style = "text-align: center; "
        Me.txtV28.Text = Nothing
        Me.txtV28.Top = 1.339206!
        Me.txtV28.Width = 0.472441!
        '
        'txtV29
        '
        Me.txtV29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV29.Border.RightColor = System.Drawing.Color.Black
        Me.txtV29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV29.Border.TopColor = System.Drawing.Color.Black
        Me.txtV29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV29.Height = 0.1574803!
        Me.txtV29.Left = 4.03125!
        Me.txtV29.Name = "txtV29"
        Me.txtV29.Style = "text-align: center; "
        Me.txtV29.Text = Nothing
        Me.txtV29.Top = 1.339206!
        Me.txtV29.Width = 0.472441!
        '
        'txtV30
        '
        Me.txtV30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV30.Border.RightColor = System.Drawing.Color.Black
        Me.txtV30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV30.Border.TopColor = System.Drawing.Color.Black
        Me.txtV30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV30.Height = 0.1574803!
        Me.txtV30.Left = 4.520833!
        Me.txtV30.Name = "txtV30"
        Me.txtV30.Style = "text-align: center; "
        Me.txtV30.Text = Nothing
        Me.txtV30.Top = 1.339206!
        Me.txtV30.Width = 0.472441!
        '
        'txtV31
        '
        Me.txtV31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV31.Border.RightColor = System.Drawing.Color.Black
        Me.txtV31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV31.Border.TopColor = System.Drawing.Color.Black
        Me.txtV31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV31.Height = 0.1574803!
        Me.txtV31.Left = 5.010417!
        Me.txtV31.Name = "txtV31"
        Me.txtV31.Style = "text-align: center; "
        Me.txtV31.Text = Nothing
        Me.txtV31.Top = 1.339206!
        Me.txtV31.Width = 0.472441!
        '
        'txtV32
        '
        Me.txtV32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV32.Border.RightColor = System.Drawing.Color.Black
        Me.txtV32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV32.Border.TopColor = System.Drawing.Color.Black
        Me.txtV32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV32.Height = 0.1574803!
        Me.txtV32.Left = 5.5!
        Me.txtV32.Name = "txtV32"
        Me.txtV32.Style = "text-align: center; "
        Me.txtV32.Text = Nothing
        Me.txtV32.Top = 1.339206!
        Me.txtV32.Width = 0.472441!
        '
        'txtV33
        '
        Me.txtV33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV33.Border.RightColor = System.Drawing.Color.Black
        Me.txtV33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV33.Border.TopColor = System.Drawing.Color.Black
        Me.txtV33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV33.Height = 0.1574803!
        Me.txtV33.Left = 5.989583!
        Me.txtV33.Name = "txtV33"
        Me.txtV33.Style = "text-align: center; "
        Me.txtV33.Text = Nothing
        Me.txtV33.Top = 1.339206!
        Me.txtV33.Width = 0.472441!
        '
        'txtV34
        '
        Me.txtV34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV34.Border.RightColor = System.Drawing.Color.Black
        Me.txtV34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV34.Border.TopColor = System.Drawing.Color.Black
        Me.txtV34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV34.Height = 0.1574803!
        Me.txtV34.Left = 6.479167!
        Me.txtV34.Name = "txtV34"
        Me.txtV34.Style = "text-align: center; "
        Me.txtV34.Text = Nothing
        Me.txtV34.Top = 1.339206!
        Me.txtV34.Width = 0.472441!
        '
        'txtV35
        '
        Me.txtV35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV35.Border.RightColor = System.Drawing.Color.Black
        Me.txtV35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV35.Border.TopColor = System.Drawing.Color.Black
        Me.txtV35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV35.Height = 0.1574803!
        Me.txtV35.Left = 6.96875!
        Me.txtV35.Name = "txtV35"
        Me.txtV35.Style = "text-align: center; "
        Me.txtV35.Text = Nothing
        Me.txtV35.Top = 1.339206!
        Me.txtV35.Width = 0.472441!
        '
        'txtV36
        '
        Me.txtV36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV36.Border.RightColor = System.Drawing.Color.Black
        Me.txtV36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV36.Border.TopColor = System.Drawing.Color.Black
        Me.txtV36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV36.Height = 0.1574803!
        Me.txtV36.Left = 7.458333!
        Me.txtV36.Name = "txtV36"
        Me.txtV36.Style = "text-align: center; "
        Me.txtV36.Text = Nothing
        Me.txtV36.Top = 1.339206!
        Me.txtV36.Width = 0.472441!
        '
        'txtV37
        '
        Me.txtV37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV37.Border.RightColor = System.Drawing.Color.Black
        Me.txtV37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV37.Border.TopColor = System.Drawing.Color.Black
        Me.txtV37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV37.Height = 0.1574803!
        Me.txtV37.Left = 7.947917!
        Me.txtV37.Name = "txtV37"
        Me.txtV37.Style = "text-align: center; "
        Me.txtV37.Text = Nothing
        Me.txtV37.Top = 1.339206!
        Me.txtV37.Width = 0.472441!
        '
        'txtV38
        '
        Me.txtV38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV38.Border.RightColor = System.Drawing.Color.Black
        Me.txtV38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV38.Border.TopColor = System.Drawing.Color.Black
        Me.txtV38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV38.Height = 0.1574803!
        Me.txtV38.Left = 8.437501!
        Me.txtV38.Name = "txtV38"
        Me.txtV38.Style = "text-align: center; "
        Me.txtV38.Text = Nothing
        Me.txtV38.Top = 1.339206!
        Me.txtV38.Width = 0.472441!
        '
        'txtV39
        '
        Me.txtV39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV39.Border.RightColor = System.Drawing.Color.Black
        Me.txtV39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV39.Border.TopColor = System.Drawing.Color.Black
        Me.txtV39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV39.Height = 0.1574803!
        Me.txtV39.Left = 8.927084!
        Me.txtV39.Name = "txtV39"
        Me.txtV39.Style = "text-align: center; "
        Me.txtV39.Text = Nothing
        Me.txtV39.Top = 1.339206!
        Me.txtV39.Width = 0.472441!
        '
        'txtV40
        '
        Me.txtV40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV40.Border.RightColor = System.Drawing.Color.Black
        Me.txtV40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV40.Border.TopColor = System.Drawing.Color.Black
        Me.txtV40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV40.Height = 0.1574803!
        Me.txtV40.Left = 9.416668!
        Me.txtV40.Name = "txtV40"
        Me.txtV40.Style = "text-align: center; "
        Me.txtV40.Text = Nothing
        Me.txtV40.Top = 1.339206!
        Me.txtV40.Width = 0.472441!
        '
        'txtV41
        '
        Me.txtV41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV41.Border.RightColor = System.Drawing.Color.Black
        Me.txtV41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV41.Border.TopColor = System.Drawing.Color.Black
        Me.txtV41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV41.Height = 0.1574803!
        Me.txtV41.Left = 9.906249!
        Me.txtV41.Name = "txtV41"
        Me.txtV41.Style = "text-align: center; "
        Me.txtV41.Text = Nothing
        Me.txtV41.Top = 1.339206!
        Me.txtV41.Width = 0.472441!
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
        Me.TextBox47.Height = 0.1574803!
        Me.TextBox47.Left = 0!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Style = "text-align: center; "
        Me.TextBox47.Text = "V"
        Me.TextBox47.Top = 1.339206!
        Me.TextBox47.Width = 0.472441!
        '
        'txtV42
        '
        Me.txtV42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Border.RightColor = System.Drawing.Color.Black
        Me.txtV42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Border.TopColor = System.Drawing.Color.Black
        Me.txtV42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Height = 0.1574803!
        Me.txtV42.Left = 10.39583!
        Me.txtV42.Name = "txtV42"
        Me.txtV42.Style = "text-align: center; "
        Me.txtV42.Text = Nothing
        Me.txtV42.Top = 1.339206!
        Me.txtV42.Width = 0.472441!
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
        Me.Line6.Left = 0!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 1.880873!
        Me.Line6.Width = 10.90158!
        Me.Line6.X1 = 0!
        Me.Line6.X2 = 10.90158!
        Me.Line6.Y1 = 1.880873!
        Me.Line6.Y2 = 1.880873!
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
        Me.txtPosition2.Style = "text-align: left; white-space: nowrap; "
        Me.txtPosition2.Text = Nothing
        Me.txtPosition2.Top = 1.165436!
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
        Me.txtJyoutaiNo2.Top = 1.165436!
        Me.txtJyoutaiNo2.Width = 0.472441!
        '
        'txtH22
        '
        Me.txtH22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH22.Border.RightColor = System.Drawing.Color.Black
        Me.txtH22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH22.Border.TopColor = System.Drawing.Color.Black
        Me.txtH22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH22.Height = 0.1574803!
        Me.txtH22.Left = 0.6041668!
        Me.txtH22.Name = "txtH22"
        Me.txtH22.Style = "text-align: center; "
        Me.txtH22.Text = Nothing
        Me.txtH22.Top = 1.519603!
        Me.txtH22.Width = 0.472441!
        '
        'txtH23
        '
        Me.txtH23.Border.BottomColor = System.Drawing.Color.Black
    End Sub

End Class
