Partial Public Class ARptET_Sub_HRope_S1_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReport デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.txtT4Tse14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse14.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse14.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse14.Height = 0.1496063!
        Me.txtT4Tse14.Left = 6.96875!
        Me.txtT4Tse14.Name = "txtT4Tse14"
        Me.txtT4Tse14.Style = "text-align: center; "
        Me.txtT4Tse14.Text = Nothing
        Me.txtT4Tse14.Top = 2.192395!
        Me.txtT4Tse14.Width = 0.472441!
        '
        'txtT4Tse15
        '
        Me.txtT4Tse15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse15.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse15.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse15.Height = 0.1496063!
        Me.txtT4Tse15.Left = 7.458333!
        Me.txtT4Tse15.Name = "txtT4Tse15"
        Me.txtT4Tse15.Style = "text-align: center; "
        Me.txtT4Tse15.Text = Nothing
        Me.txtT4Tse15.Top = 2.192395!
        Me.txtT4Tse15.Width = 0.472441!
        '
        'txtT4Tse16
        '
        Me.txtT4Tse16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse16.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse16.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse16.Height = 0.1496063!
        Me.txtT4Tse16.Left = 7.947917!
        Me.txtT4Tse16.Name = "txtT4Tse16"
        Me.txtT4Tse16.Style = "text-align: center; "
        Me.txtT4Tse16.Text = Nothing
        Me.txtT4Tse16.Top = 2.192395!
        Me.txtT4Tse16.Width = 0.472441!
        '
        'txtT4Tse17
        '
        Me.txtT4Tse17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse17.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse17.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse17.Height = 0.1496063!
        Me.txtT4Tse17.Left = 8.4375!
        Me.txtT4Tse17.Name = "txtT4Tse17"
        Me.txtT4Tse17.Style = "text-align: center; "
        Me.txtT4Tse17.Text = Nothing
        Me.txtT4Tse17.Top = 2.192395!
        Me.txtT4Tse17.Width = 0.472441!
        '
        'txtT4Tse18
        '
        Me.txtT4Tse18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse18.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse18.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse18.Height = 0.1496063!
        Me.txtT4Tse18.Left = 8.927083!
        Me.txtT4Tse18.Name = "txtT4Tse18"
        Me.txtT4Tse18.Style = "text-align: center; "
        Me.txtT4Tse18.Text = Nothing
        Me.txtT4Tse18.Top = 2.192395!
        Me.txtT4Tse18.Width = 0.472441!
        '
        'txtT4Tse19
        '
        Me.txtT4Tse19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse19.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse19.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse19.Height = 0.1496063!
        Me.txtT4Tse19.Left = 9.416667!
        Me.txtT4Tse19.Name = "txtT4Tse19"
        Me.txtT4Tse19.Style = "text-align: center; "
        Me.txtT4Tse19.Text = Nothing
        Me.txtT4Tse19.Top = 2.192395!
        Me.txtT4Tse19.Width = 0.472441!
        '
        'txtT4Tse20
        '
        Me.txtT4Tse20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse20.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse20.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse20.Height = 0.1496063!
        Me.txtT4Tse20.Left = 9.90625!
        Me.txtT4Tse20.Name = "txtT4Tse20"
        Me.txtT4Tse20.Style = "text-align: center; "
        Me.txtT4Tse20.Text = Nothing
        Me.txtT4Tse20.Top = 2.192395!
        Me.txtT4Tse20.Width = 0.472441!
        '
        'txtT4Tse21
        '
        Me.txtT4Tse21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse21.Height = 0.1496063!
        Me.txtT4Tse21.Left = 10.39583!
        Me.txtT4Tse21.Name = "txtT4Tse21"
        Me.txtT4Tse21.Style = "text-align: center; "
        Me.txtT4Tse21.Text = Nothing
        Me.txtT4Tse21.Top = 2.192395!
        Me.txtT4Tse21.Width = 0.472441!
        '
        'TextBox282
        '
        Me.TextBox282.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox282.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox282.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox282.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox282.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox282.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox282.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox282.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox282.Height = 0.1496063!
        Me.TextBox282.Left = 0!
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Style = "text-align: right; "
        Me.TextBox282.Text = "Tse"
        Me.TextBox282.Top = 2.192395!
        Me.TextBox282.Width = 0.472441!
        '
        'txtT4To01
        '
        Me.txtT4To01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To01.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To01.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To01.Height = 0.1496063!
        Me.txtT4To01.Left = 0.8437502!
        Me.txtT4To01.Name = "txtT4To01"
        Me.txtT4To01.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To01.Text = Nothing
        Me.txtT4To01.Top = 2.339846!
        Me.txtT4To01.Width = 0.472441!
        '
        'txtT4To02
        '
        Me.txtT4To02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To02.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To02.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To02.Height = 0.1496063!
        Me.txtT4To02.Left = 1.333333!
        Me.txtT4To02.Name = "txtT4To02"
        Me.txtT4To02.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To02.Text = Nothing
        Me.txtT4To02.Top = 2.339846!
        Me.txtT4To02.Width = 0.472441!
        '
        'txtT4To03
        '
        Me.txtT4To03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To03.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To03.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To03.Height = 0.1496063!
        Me.txtT4To03.Left = 1.822916!
        Me.txtT4To03.Name = "txtT4To03"
        Me.txtT4To03.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To03.Text = Nothing
        Me.txtT4To03.Top = 2.339846!
        Me.txtT4To03.Width = 0.472441!
        '
        'txtT4To04
        '
        Me.txtT4To04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To04.Height = 0.1496063!
        Me.txtT4To04.Left = 2.3125!
        Me.txtT4To04.Name = "txtT4To04"
        Me.txtT4To04.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To04.Text = Nothing
        Me.txtT4To04.Top = 2.339846!
        Me.txtT4To04.Width = 0.472441!
        '
        'txtT4To05
        '
        Me.txtT4To05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To05.Height = 0.1496063!
        Me.txtT4To05.Left = 2.802083!
        Me.txtT4To05.Name = "txtT4To05"
        Me.txtT4To05.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To05.Text = Nothing
        Me.txtT4To05.Top = 2.339846!
        Me.txtT4To05.Width = 0.472441!
        '
        'txtT4To06
        '
        Me.txtT4To06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To06.Height = 0.1496063!
        Me.txtT4To06.Left = 3.291666!
        Me.txtT4To06.Name = "txtT4To06"
        Me.txtT4To06.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To06.Text = Nothing
        Me.txtT4To06.Top = 2.339846!
        Me.txtT4To06.Width = 0.472441!
        '
        'txtT4To07
        '
        Me.txtT4To07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To07.Height = 0.1496063!
        Me.txtT4To07.Left = 3.78125!
        Me.txtT4To07.Name = "txtT4To07"
        Me.txtT4To07.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To07.Text = Nothing
        Me.txtT4To07.Top = 2.339846!
        Me.txtT4To07.Width = 0.472441!
        '
        'txtT4To08
        '
        Me.txtT4To08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To08.Height = 0.1496063!
        Me.txtT4To08.Left = 4.270833!
        Me.txtT4To08.Name = "txtT4To08"
        Me.txtT4To08.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To08.Text = Nothing
        Me.txtT4To08.Top = 2.339846!
        Me.txtT4To08.Width = 0.472441!
        '
        'txtT4To09
        '
        Me.txtT4To09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To09.Height = 0.1496063!
        Me.txtT4To09.Left = 4.760416!
        Me.txtT4To09.Name = "txtT4To09"
        Me.txtT4To09.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To09.Text = Nothing
        Me.txtT4To09.Top = 2.339846!
        Me.txtT4To09.Width = 0.472441!
        '
        'txtT4To10
        '
        Me.txtT4To10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To10.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To10.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To10.Height = 0.1496063!
        Me.txtT4To10.Left = 5.25!
        Me.txtT4To10.Name = "txtT4To10"
        Me.txtT4To10.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To10.Text = Nothing
        Me.txtT4To10.Top = 2.339846!
        Me.txtT4To10.Width = 0.472441!
        '
        'txtT4To11
        '
        Me.txtT4To11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To11.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To11.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To11.Height = 0.1496063!
        Me.txtT4To11.Left = 5.739583!
        Me.txtT4To11.Name = "txtT4To11"
        Me.txtT4To11.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To11.Text = Nothing
        Me.txtT4To11.Top = 2.339846!
        Me.txtT4To11.Width = 0.472441!
        '
        'txtT4To12
        '
        Me.txtT4To12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To12.Height = 0.1496063!
        Me.txtT4To12.Left = 6.229167!
        Me.txtT4To12.Name = "txtT4To12"
        Me.txtT4To12.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To12.Text = Nothing
        Me.txtT4To12.Top = 2.339846!
        Me.txtT4To12.Width = 0.472441!
        '
        'txtT4To13
        '
        Me.txtT4To13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To13.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To13.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To13.Height = 0.1496063!
        Me.txtT4To13.Left = 6.71875!
        Me.txtT4To13.Name = "txtT4To13"
        Me.txtT4To13.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To13.Text = Nothing
        Me.txtT4To13.Top = 2.339846!
        Me.txtT4To13.Width = 0.472441!
        '
        'txtT4To14
        '
        Me.txtT4To14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To14.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To14.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To14.Height = 0.1496063!
        Me.txtT4To14.Left = 7.208333!
        Me.txtT4To14.Name = "txtT4To14"
        Me.txtT4To14.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To14.Text = Nothing
        Me.txtT4To14.Top = 2.339846!
        Me.txtT4To14.Width = 0.472441!
        '
        'txtT4To15
        '
        Me.txtT4To15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To15.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To15.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To15.Height = 0.1496063!
        Me.txtT4To15.Left = 7.697917!
        Me.txtT4To15.Name = "txtT4To15"
        Me.txtT4To15.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To15.Text = Nothing
        Me.txtT4To15.Top = 2.339846!
        Me.txtT4To15.Width = 0.472441!
        '
        'txtT4To16
        '
        Me.txtT4To16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To16.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To16.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To16.Height = 0.1496063!
        Me.txtT4To16.Left = 8.1875!
        Me.txtT4To16.Name = "txtT4To16"
        Me.txtT4To16.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To16.Text = Nothing
        Me.txtT4To16.Top = 2.339846!
        Me.txtT4To16.Width = 0.472441!
        '
        'txtT4To17
        '
        Me.txtT4To17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To17.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To17.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To17.Height = 0.1496063!
        Me.txtT4To17.Left = 8.677085!
        Me.txtT4To17.Name = "txtT4To17"
        Me.txtT4To17.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To17.Text = Nothing
        Me.txtT4To17.Top = 2.339846!
        Me.txtT4To17.Width = 0.472441!
        '
        'txtT4To18
        '
        Me.txtT4To18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To18.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To18.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To18.Height = 0.1496063!
        Me.txtT4To18.Left = 9.166668!
        Me.txtT4To18.Name = "txtT4To18"
        Me.txtT4To18.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To18.Text = Nothing
        Me.txtT4To18.Top = 2.339846!
        Me.txtT4To18.Width = 0.472441!
        '
        'txtT4To19
        '
        Me.txtT4To19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To19.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To19.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To19.Height = 0.1496063!
        Me.txtT4To19.Left = 9.656251!
        Me.txtT4To19.Name = "txtT4To19"
        Me.txtT4To19.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To19.Text = Nothing
        Me.txtT4To19.Top = 2.339846!
        Me.txtT4To19.Width = 0.472441!
        '
        'txtT4To20
        '
        Me.txtT4To20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To20.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To20.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To20.Height = 0.1496063!
        Me.txtT4To20.Left = 10.14583!
        Me.txtT4To20.Name = "txtT4To20"
        Me.txtT4To20.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To20.Text = Nothing
        Me.txtT4To20.Top = 2.339846!
        Me.txtT4To20.Width = 0.472441!
        '
        'TextBox303
        '
        Me.TextBox303.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox303.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox303.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox303.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox303.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox303.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox303.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox303.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox303.Height = 0.1496063!
        Me.TextBox303.Left = 0!
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox303.Text = "To"
        Me.TextBox303.Top = 2.339846!
        Me.TextBox303.Width = 0.472441!
        '
        'txtT4Dip01
        '
        Me.txtT4Dip01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip01.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip01.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip01.Height = 0.1496063!
        Me.txtT4Dip01.Left = 0.8437502!
        Me.txtT4Dip01.Name = "txtT4Dip01"
        Me.txtT4Dip01.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip01.Text = Nothing
        Me.txtT4Dip01.Top = 2.49362!
        Me.txtT4Dip01.Width = 0.472441!
        '
        'txtT4Dip02
        '
        Me.txtT4Dip02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip02.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip02.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip02.Height = 0.1496063!
        Me.txtT4Dip02.Left = 1.333333!
        Me.txtT4Dip02.Name = "txtT4Dip02"
        Me.txtT4Dip02.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip02.Text = Nothing
        Me.txtT4Dip02.Top = 2.49362!
        Me.txtT4Dip02.Width = 0.472441!
        '
        'txtT4Dip03
        '
        Me.txtT4Dip03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip03.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip03.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip03.Height = 0.1496063!
        Me.txtT4Dip03.Left = 1.822916!
        Me.txtT4Dip03.Name = "txtT4Dip03"
        Me.txtT4Dip03.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip03.Text = Nothing
        Me.txtT4Dip03.Top = 2.49362!
        Me.txtT4Dip03.Width = 0.472441!
        '
        'txtT4Dip04
        '
        Me.txtT4Dip04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip04.Height = 0.1496063!
        Me.txtT4Dip04.Left = 2.3125!
        Me.txtT4Dip04.Name = "txtT4Dip04"
        Me.txtT4Dip04.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip04.Text = Nothing
        Me.txtT4Dip04.Top = 2.49362!
        Me.txtT4Dip04.Width = 0.472441!
        '
        'txtT4Dip05
        '
        Me.txtT4Dip05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip05.Height = 0.1496063!
        Me.txtT4Dip05.Left = 2.802083!
        Me.txtT4Dip05.Name = "txtT4Dip05"
        Me.txtT4Dip05.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip05.Text = Nothing
        Me.txtT4Dip05.Top = 2.49362!
        Me.txtT4Dip05.Width = 0.472441!
        '
        'txtT4Dip06
        '
        Me.txtT4Dip06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip06.Height = 0.1496063!
        Me.txtT4Dip06.Left = 3.291666!
        Me.txtT4Dip06.Name = "txtT4Dip06"
        Me.txtT4Dip06.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip06.Text = Nothing
        Me.txtT4Dip06.Top = 2.49362!
        Me.txtT4Dip06.Width = 0.472441!
        '
        'txtT4Dip07
        '
        Me.txtT4Dip07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip07.Height = 0.1496063!
        Me.txtT4Dip07.Left = 3.78125!
        Me.txtT4Dip07.Name = "txtT4Dip07"
        Me.txtT4Dip07.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip07.Text = Nothing
        Me.txtT4Dip07.Top = 2.49362!
        Me.txtT4Dip07.Width = 0.472441!
        '
        'txtT4Dip08
        '
        Me.txtT4Dip08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip08.Height = 0.1496063!
        Me.txtT4Dip08.Left = 4.270833!
        Me.txtT4Dip08.Name = "txtT4Dip08"
    End Sub
End Class
