Partial Public Class ARptKS_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Private Sub InitializeComponentPart6()
        Me.txtA15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA15.Border.TopColor = System.Drawing.Color.Black
        Me.txtA15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA15.Height = 0.1496063!
        Me.txtA15.Left = 7.458333!
        Me.txtA15.Name = "txtA15"
        Me.txtA15.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA15.Text = Nothing
        Me.txtA15.Top = 1.9781!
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
        Me.txtA16.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA16.Text = Nothing
        Me.txtA16.Top = 1.9781!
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
        Me.txtA17.Left = 8.4375!
        Me.txtA17.Name = "txtA17"
        Me.txtA17.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA17.Text = Nothing
        Me.txtA17.Top = 1.9781!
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
        Me.txtA18.Left = 8.927083!
        Me.txtA18.Name = "txtA18"
        Me.txtA18.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA18.Text = Nothing
        Me.txtA18.Top = 1.9781!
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
        Me.txtA19.Left = 9.416667!
        Me.txtA19.Name = "txtA19"
        Me.txtA19.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA19.Text = Nothing
        Me.txtA19.Top = 1.9781!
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
        Me.txtA20.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA20.Text = Nothing
        Me.txtA20.Top = 1.9781!
        Me.txtA20.Width = 0.472441!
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
        Me.txtA21.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA21.Text = Nothing
        Me.txtA21.Top = 1.9781!
        Me.txtA21.Width = 0.472441!
        '
        'TextBox135
        '
        Me.TextBox135.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox135.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox135.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox135.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox135.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox135.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox135.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox135.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox135.Height = 0.1496063!
        Me.TextBox135.Left = 0!
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox135.Text = "α"
        Me.TextBox135.Top = 1.9781!
        Me.TextBox135.Width = 0.472441!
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
        Me.txtF01.Left = 0.6041667!
        Me.txtF01.Name = "txtF01"
        Me.txtF01.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF01.Text = Nothing
        Me.txtF01.Top = 2.231874!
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
        Me.txtF02.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF02.Text = Nothing
        Me.txtF02.Top = 2.231874!
        Me.txtF02.Width = 0.472441!
        '
        'txtF03
        '
        Me.txtF03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF03.Border.RightColor = System.Drawing.Color.Black
        Me.txtF03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF03.Border.TopColor = System.Drawing.Color.Black
        Me.txtF03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF03.Height = 0.1496063!
        Me.txtF03.Left = 1.583333!
        Me.txtF03.Name = "txtF03"
        Me.txtF03.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF03.Text = Nothing
        Me.txtF03.Top = 2.231874!
        Me.txtF03.Width = 0.472441!
        '
        'txtF04
        '
        Me.txtF04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF04.Border.RightColor = System.Drawing.Color.Black
        Me.txtF04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF04.Border.TopColor = System.Drawing.Color.Black
        Me.txtF04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF04.Height = 0.1496063!
        Me.txtF04.Left = 2.072917!
        Me.txtF04.Name = "txtF04"
        Me.txtF04.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF04.Text = Nothing
        Me.txtF04.Top = 2.231874!
        Me.txtF04.Width = 0.472441!
        '
        'txtF05
        '
        Me.txtF05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF05.Border.RightColor = System.Drawing.Color.Black
        Me.txtF05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF05.Border.TopColor = System.Drawing.Color.Black
        Me.txtF05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF05.Height = 0.1496063!
        Me.txtF05.Left = 2.5625!
        Me.txtF05.Name = "txtF05"
        Me.txtF05.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF05.Text = Nothing
        Me.txtF05.Top = 2.231874!
        Me.txtF05.Width = 0.472441!
        '
        'txtF06
        '
        Me.txtF06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF06.Border.RightColor = System.Drawing.Color.Black
        Me.txtF06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF06.Border.TopColor = System.Drawing.Color.Black
        Me.txtF06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF06.Height = 0.1496063!
        Me.txtF06.Left = 3.052083!
        Me.txtF06.Name = "txtF06"
        Me.txtF06.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF06.Text = Nothing
        Me.txtF06.Top = 2.231874!
        Me.txtF06.Width = 0.472441!
        '
        'txtF07
        '
        Me.txtF07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF07.Border.RightColor = System.Drawing.Color.Black
        Me.txtF07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF07.Border.TopColor = System.Drawing.Color.Black
        Me.txtF07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF07.Height = 0.1496063!
        Me.txtF07.Left = 3.541667!
        Me.txtF07.Name = "txtF07"
        Me.txtF07.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF07.Text = Nothing
        Me.txtF07.Top = 2.231874!
        Me.txtF07.Width = 0.472441!
        '
        'txtF08
        '
        Me.txtF08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF08.Border.RightColor = System.Drawing.Color.Black
        Me.txtF08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF08.Border.TopColor = System.Drawing.Color.Black
        Me.txtF08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF08.Height = 0.1496063!
        Me.txtF08.Left = 4.03125!
        Me.txtF08.Name = "txtF08"
        Me.txtF08.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF08.Text = Nothing
        Me.txtF08.Top = 2.231874!
        Me.txtF08.Width = 0.472441!
        '
        'txtF09
        '
        Me.txtF09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF09.Border.RightColor = System.Drawing.Color.Black
        Me.txtF09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF09.Border.TopColor = System.Drawing.Color.Black
        Me.txtF09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF09.Height = 0.1496063!
        Me.txtF09.Left = 4.520833!
        Me.txtF09.Name = "txtF09"
        Me.txtF09.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF09.Text = Nothing
        Me.txtF09.Top = 2.231874!
        Me.txtF09.Width = 0.472441!
        '
        'txtF10
        '
        Me.txtF10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF10.Border.RightColor = System.Drawing.Color.Black
        Me.txtF10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF10.Border.TopColor = System.Drawing.Color.Black
        Me.txtF10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF10.Height = 0.1496063!
        Me.txtF10.Left = 5.010417!
        Me.txtF10.Name = "txtF10"
        Me.txtF10.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF10.Text = Nothing
        Me.txtF10.Top = 2.231874!
        Me.txtF10.Width = 0.472441!
        '
        'txtF11
        '
        Me.txtF11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF11.Border.RightColor = System.Drawing.Color.Black
        Me.txtF11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF11.Border.TopColor = System.Drawing.Color.Black
        Me.txtF11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF11.Height = 0.1496063!
        Me.txtF11.Left = 5.5!
        Me.txtF11.Name = "txtF11"
        Me.txtF11.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF11.Text = Nothing
        Me.txtF11.Top = 2.231874!
        Me.txtF11.Width = 0.472441!
        '
        'txtF12
        '
        Me.txtF12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF12.Border.RightColor = System.Drawing.Color.Black
        Me.txtF12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF12.Border.TopColor = System.Drawing.Color.Black
        Me.txtF12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF12.Height = 0.1496063!
        Me.txtF12.Left = 5.989583!
        Me.txtF12.Name = "txtF12"
        Me.txtF12.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF12.Text = Nothing
        Me.txtF12.Top = 2.231874!
        Me.txtF12.Width = 0.472441!
        '
        'txtF13
        '
        Me.txtF13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF13.Border.RightColor = System.Drawing.Color.Black
        Me.txtF13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF13.Border.TopColor = System.Drawing.Color.Black
        Me.txtF13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF13.Height = 0.1496063!
        Me.txtF13.Left = 6.479167!
        Me.txtF13.Name = "txtF13"
        Me.txtF13.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF13.Text = Nothing
        Me.txtF13.Top = 2.231874!
        Me.txtF13.Width = 0.472441!
        '
        'txtF14
        '
        Me.txtF14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF14.Border.RightColor = System.Drawing.Color.Black
        Me.txtF14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF14.Border.TopColor = System.Drawing.Color.Black
        Me.txtF14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF14.Height = 0.1496063!
        Me.txtF14.Left = 6.96875!
        Me.txtF14.Name = "txtF14"
        Me.txtF14.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF14.Text = Nothing
        Me.txtF14.Top = 2.231874!
        Me.txtF14.Width = 0.472441!
        '
        'txtF15
        '
        Me.txtF15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF15.Border.RightColor = System.Drawing.Color.Black
        Me.txtF15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF15.Border.TopColor = System.Drawing.Color.Black
        Me.txtF15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF15.Height = 0.1496063!
        Me.txtF15.Left = 7.458333!
        Me.txtF15.Name = "txtF15"
        Me.txtF15.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF15.Text = Nothing
        Me.txtF15.Top = 2.231874!
        Me.txtF15.Width = 0.472441!
        '
        'txtF16
        '
        Me.txtF16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF16.Border.RightColor = System.Drawing.Color.Black
        Me.txtF16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF16.Border.TopColor = System.Drawing.Color.Black
        Me.txtF16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF16.Height = 0.1496063!
        Me.txtF16.Left = 7.947917!
        Me.txtF16.Name = "txtF16"
        Me.txtF16.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF16.Text = Nothing
        Me.txtF16.Top = 2.231874!
        Me.txtF16.Width = 0.472441!
        '
        'txtF17
        '
        Me.txtF17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF17.Border.RightColor = System.Drawing.Color.Black
        Me.txtF17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF17.Border.TopColor = System.Drawing.Color.Black
        Me.txtF17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF17.Height = 0.1496063!
        Me.txtF17.Left = 8.4375!
        Me.txtF17.Name = "txtF17"
        Me.txtF17.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF17.Text = Nothing
        Me.txtF17.Top = 2.231874!
        Me.txtF17.Width = 0.472441!
        '
        'txtF18
        '
        Me.txtF18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF18.Border.RightColor = System.Drawing.Color.Black
        Me.txtF18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF18.Border.TopColor = System.Drawing.Color.Black
        Me.txtF18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF18.Height = 0.1496063!
        Me.txtF18.Left = 8.927083!
        Me.txtF18.Name = "txtF18"
        Me.txtF18.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF18.Text = Nothing
        Me.txtF18.Top = 2.231874!
        Me.txtF18.Width = 0.472441!
        '
        'txtF19
        '
        Me.txtF19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF19.Border.RightColor = System.Drawing.Color.Black
        Me.txtF19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF19.Border.TopColor = System.Drawing.Color.Black
        Me.txtF19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF19.Height = 0.1496063!
        Me.txtF19.Left = 9.416667!
        Me.txtF19.Name = "txtF19"
        Me.txtF19.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF19.Text = Nothing
        Me.txtF19.Top = 2.231874!
        Me.txtF19.Width = 0.472441!
        '
        'txtF20
        '
        Me.txtF20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF20.Border.RightColor = System.Drawing.Color.Black
        Me.txtF20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF20.Border.TopColor = System.Drawing.Color.Black
        Me.txtF20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF20.Height = 0.1496063!
        Me.txtF20.Left = 9.906249!
        Me.txtF20.Name = "txtF20"
        Me.txtF20.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF20.Text = Nothing
        Me.txtF20.Top = 2.231874!
        Me.txtF20.Width = 0.472441!
        '
        'txtF21
        '
        Me.txtF21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF21.Border.RightColor = System.Drawing.Color.Black
        Me.txtF21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF21.Border.TopColor = System.Drawing.Color.Black
        Me.txtF21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF21.Height = 0.1496063!
        Me.txtF21.Left = 10.39583!
        Me.txtF21.Name = "txtF21"
        Me.txtF21.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtF21.Text = Nothing
        Me.txtF21.Top = 2.231874!
        Me.txtF21.Width = 0.472441!
        '
        'TextBox157
        '
        Me.TextBox157.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox157.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox157.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox157.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox157.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox157.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox157.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox157.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox157.Height = 0.1496063!
        Me.TextBox157.Left = 0!
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox157.Text = "φ"
        Me.TextBox157.Top = 2.231874!
        Me.TextBox157.Width = 0.472441!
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
        Me.txtL01.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL01.Text = Nothing
        Me.txtL01.Top = 2.47523!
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
        Me.txtL02.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL02.Text = Nothing
        Me.txtL02.Top = 2.47523!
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
        Me.txtL03.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL03.Text = Nothing
        Me.txtL03.Top = 2.47523!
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
        Me.txtL04.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL04.Text = Nothing
        Me.txtL04.Top = 2.47523!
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
        Me.txtL05.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL05.Text = Nothing
        Me.txtL05.Top = 2.47523!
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
        Me.txtL06.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL06.Text = Nothing
        Me.txtL06.Top = 2.47523!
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
        Me.txtL07.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL07.Text = Nothing
        Me.txtL07.Top = 2.47523!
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
        Me.txtL08.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL08.Text = Nothing
        Me.txtL08.Top = 2.47523!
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
        Me.txtL09.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL09.Text = Nothing
        Me.txtL09.Top = 2.47523!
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
        Me.txtL10.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL10.Text = Nothing
        Me.txtL10.Top = 2.47523!
        Me.txtL10.Width = 0.472441!
        '
        'txtL11
        '
        Me.txtL11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub
End Class
