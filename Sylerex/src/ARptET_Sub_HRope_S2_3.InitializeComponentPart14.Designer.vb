Partial Public Class ARptET_Sub_HRope_S2_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.txtT2Tse28.Width = 0.472441!
        Me.txtT2Tse29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse29.Height = 0.1496063!
        Me.txtT2Tse29.Left = 4.03125!
        Me.txtT2Tse29.Name = "txtT2Tse29"
        Me.txtT2Tse29.Style = "text-align: center; "
        Me.txtT2Tse29.Text = Nothing
        Me.txtT2Tse29.Top = 3.333194!
        Me.txtT2Tse29.Width = 0.472441!
        '
        'txtT2Tse30
        '
        Me.txtT2Tse30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse30.Height = 0.1496063!
        Me.txtT2Tse30.Left = 4.520833!
        Me.txtT2Tse30.Name = "txtT2Tse30"
        Me.txtT2Tse30.Style = "text-align: center; "
        Me.txtT2Tse30.Text = Nothing
        Me.txtT2Tse30.Top = 3.333194!
        Me.txtT2Tse30.Width = 0.472441!
        '
        'txtT2Tse31
        '
        Me.txtT2Tse31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse31.Height = 0.1496063!
        Me.txtT2Tse31.Left = 5.010417!
        Me.txtT2Tse31.Name = "txtT2Tse31"
        Me.txtT2Tse31.Style = "text-align: center; "
        Me.txtT2Tse31.Text = Nothing
        Me.txtT2Tse31.Top = 3.333194!
        Me.txtT2Tse31.Width = 0.472441!
        '
        'txtT2Tse32
        '
        Me.txtT2Tse32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse32.Height = 0.1496063!
        Me.txtT2Tse32.Left = 5.5!
        Me.txtT2Tse32.Name = "txtT2Tse32"
        Me.txtT2Tse32.Style = "text-align: center; "
        Me.txtT2Tse32.Text = Nothing
        Me.txtT2Tse32.Top = 3.333194!
        Me.txtT2Tse32.Width = 0.472441!
        '
        'txtT2Tse33
        '
        Me.txtT2Tse33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse33.Height = 0.1496063!
        Me.txtT2Tse33.Left = 5.989583!
        Me.txtT2Tse33.Name = "txtT2Tse33"
        Me.txtT2Tse33.Style = "text-align: center; "
        Me.txtT2Tse33.Text = Nothing
        Me.txtT2Tse33.Top = 3.333194!
        Me.txtT2Tse33.Width = 0.472441!
        '
        'txtT2Tse34
        '
        Me.txtT2Tse34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse34.Height = 0.1496063!
        Me.txtT2Tse34.Left = 6.479167!
        Me.txtT2Tse34.Name = "txtT2Tse34"
        Me.txtT2Tse34.Style = "text-align: center; "
        Me.txtT2Tse34.Text = Nothing
        Me.txtT2Tse34.Top = 3.333194!
        Me.txtT2Tse34.Width = 0.472441!
        '
        'txtT2Tse35
        '
        Me.txtT2Tse35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse35.Height = 0.1496063!
        Me.txtT2Tse35.Left = 6.96875!
        Me.txtT2Tse35.Name = "txtT2Tse35"
        Me.txtT2Tse35.Style = "text-align: center; "
        Me.txtT2Tse35.Text = Nothing
        Me.txtT2Tse35.Top = 3.333194!
        Me.txtT2Tse35.Width = 0.472441!
        '
        'txtT2Tse36
        '
        Me.txtT2Tse36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse36.Height = 0.1496063!
        Me.txtT2Tse36.Left = 7.458333!
        Me.txtT2Tse36.Name = "txtT2Tse36"
        Me.txtT2Tse36.Style = "text-align: center; "
        Me.txtT2Tse36.Text = Nothing
        Me.txtT2Tse36.Top = 3.333194!
        Me.txtT2Tse36.Width = 0.472441!
        '
        'txtT2Tse37
        '
        Me.txtT2Tse37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse37.Height = 0.1496063!
        Me.txtT2Tse37.Left = 7.947917!
        Me.txtT2Tse37.Name = "txtT2Tse37"
        Me.txtT2Tse37.Style = "text-align: center; "
        Me.txtT2Tse37.Text = Nothing
        Me.txtT2Tse37.Top = 3.333194!
        Me.txtT2Tse37.Width = 0.472441!
        '
        'txtT2Tse38
        '
        Me.txtT2Tse38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse38.Height = 0.1496063!
        Me.txtT2Tse38.Left = 8.4375!
        Me.txtT2Tse38.Name = "txtT2Tse38"
        Me.txtT2Tse38.Style = "text-align: center; "
        Me.txtT2Tse38.Text = Nothing
        Me.txtT2Tse38.Top = 3.333194!
        Me.txtT2Tse38.Width = 0.472441!
        '
        'txtT2Tse39
        '
        Me.txtT2Tse39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse39.Height = 0.1496063!
        Me.txtT2Tse39.Left = 8.927083!
        Me.txtT2Tse39.Name = "txtT2Tse39"
        Me.txtT2Tse39.Style = "text-align: center; "
        Me.txtT2Tse39.Text = Nothing
        Me.txtT2Tse39.Top = 3.333194!
        Me.txtT2Tse39.Width = 0.472441!
        '
        'txtT2Tse40
        '
        Me.txtT2Tse40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse40.Height = 0.1496063!
        Me.txtT2Tse40.Left = 9.416667!
        Me.txtT2Tse40.Name = "txtT2Tse40"
        Me.txtT2Tse40.Style = "text-align: center; "
        Me.txtT2Tse40.Text = Nothing
        Me.txtT2Tse40.Top = 3.333194!
        Me.txtT2Tse40.Width = 0.472441!
        '
        'txtT2Tse41
        '
        Me.txtT2Tse41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse41.Height = 0.1496063!
        Me.txtT2Tse41.Left = 9.90625!
        Me.txtT2Tse41.Name = "txtT2Tse41"
        Me.txtT2Tse41.Style = "text-align: center; "
        Me.txtT2Tse41.Text = Nothing
        Me.txtT2Tse41.Top = 3.333194!
        Me.txtT2Tse41.Width = 0.472441!
        '
        'txtT2Tse42
        '
        Me.txtT2Tse42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse42.Height = 0.1496063!
        Me.txtT2Tse42.Left = 10.39583!
        Me.txtT2Tse42.Name = "txtT2Tse42"
        Me.txtT2Tse42.Style = "text-align: center; "
        Me.txtT2Tse42.Text = Nothing
        Me.txtT2Tse42.Top = 3.333194!
        Me.txtT2Tse42.Width = 0.472441!
        '
        'TextBox478
        '
        Me.TextBox478.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox478.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox478.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox478.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox478.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox478.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox478.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox478.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox478.Height = 0.1496063!
        Me.TextBox478.Left = 0!
        Me.TextBox478.Name = "TextBox478"
        Me.TextBox478.Style = "text-align: right; "
        Me.TextBox478.Text = "Tse"
        Me.TextBox478.Top = 3.333194!
        Me.TextBox478.Width = 0.472441!
        '
        'txtT2To21
        '
        Me.txtT2To21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To21.Height = 0.1496063!
        Me.txtT2To21.Left = 0.8437502!
        Me.txtT2To21.Name = "txtT2To21"
        Me.txtT2To21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To21.Text = Nothing
        Me.txtT2To21.Top = 3.480643!
        Me.txtT2To21.Width = 0.472441!
        '
        'txtT2To22
        '
        Me.txtT2To22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To22.Height = 0.1496063!
        Me.txtT2To22.Left = 1.333333!
        Me.txtT2To22.Name = "txtT2To22"
        Me.txtT2To22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To22.Text = Nothing
        Me.txtT2To22.Top = 3.480643!
        Me.txtT2To22.Width = 0.472441!
        '
        'txtT2To23
        '
        Me.txtT2To23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To23.Height = 0.1496063!
        Me.txtT2To23.Left = 1.822916!
        Me.txtT2To23.Name = "txtT2To23"
        Me.txtT2To23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To23.Text = Nothing
        Me.txtT2To23.Top = 3.480643!
        Me.txtT2To23.Width = 0.472441!
        '
        'txtT2To24
        '
        Me.txtT2To24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To24.Height = 0.1496063!
        Me.txtT2To24.Left = 2.3125!
        Me.txtT2To24.Name = "txtT2To24"
        Me.txtT2To24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To24.Text = Nothing
        Me.txtT2To24.Top = 3.480643!
        Me.txtT2To24.Width = 0.472441!
        '
        'txtT2To25
        '
        Me.txtT2To25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To25.Height = 0.1496063!
        Me.txtT2To25.Left = 2.802083!
        Me.txtT2To25.Name = "txtT2To25"
        Me.txtT2To25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To25.Text = Nothing
        Me.txtT2To25.Top = 3.480643!
        Me.txtT2To25.Width = 0.472441!
        '
        'txtT2To26
        '
        Me.txtT2To26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To26.Height = 0.1496063!
        Me.txtT2To26.Left = 3.291666!
        Me.txtT2To26.Name = "txtT2To26"
        Me.txtT2To26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To26.Text = Nothing
        Me.txtT2To26.Top = 3.480643!
        Me.txtT2To26.Width = 0.472441!
        '
        'txtT2To27
        '
        Me.txtT2To27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To27.Height = 0.1496063!
        Me.txtT2To27.Left = 3.78125!
        Me.txtT2To27.Name = "txtT2To27"
        Me.txtT2To27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To27.Text = Nothing
        Me.txtT2To27.Top = 3.480643!
        Me.txtT2To27.Width = 0.472441!
        '
        'txtT2To28
        '
        Me.txtT2To28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To28.Height = 0.1496063!
        Me.txtT2To28.Left = 4.270833!
        Me.txtT2To28.Name = "txtT2To28"
        Me.txtT2To28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To28.Text = Nothing
        Me.txtT2To28.Top = 3.480643!
        Me.txtT2To28.Width = 0.472441!
        '
        'txtT2To29
        '
        Me.txtT2To29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To29.Height = 0.1496063!
        Me.txtT2To29.Left = 4.760416!
        Me.txtT2To29.Name = "txtT2To29"
        Me.txtT2To29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To29.Text = Nothing
        Me.txtT2To29.Top = 3.480643!
        Me.txtT2To29.Width = 0.472441!
        '
        'txtT2To30
        '
        Me.txtT2To30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To30.Height = 0.1496063!
        Me.txtT2To30.Left = 5.25!
        Me.txtT2To30.Name = "txtT2To30"
        Me.txtT2To30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To30.Text = Nothing
        Me.txtT2To30.Top = 3.480643!
        Me.txtT2To30.Width = 0.472441!
        '
        'txtT2To31
        '
        Me.txtT2To31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To31.Height = 0.1496063!
        Me.txtT2To31.Left = 5.739583!
        Me.txtT2To31.Name = "txtT2To31"
        Me.txtT2To31.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To31.Text = Nothing
        Me.txtT2To31.Top = 3.480643!
        Me.txtT2To31.Width = 0.472441!
        '
        'txtT2To32
        '
        Me.txtT2To32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To32.Height = 0.1496063!
        Me.txtT2To32.Left = 6.229167!
        Me.txtT2To32.Name = "txtT2To32"
        Me.txtT2To32.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To32.Text = Nothing
        Me.txtT2To32.Top = 3.480643!
        Me.txtT2To32.Width = 0.472441!
        '
        'txtT2To33
        '
        Me.txtT2To33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To33.Height = 0.1496063!
        Me.txtT2To33.Left = 6.71875!
        Me.txtT2To33.Name = "txtT2To33"
        Me.txtT2To33.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To33.Text = Nothing
        Me.txtT2To33.Top = 3.480643!
        Me.txtT2To33.Width = 0.472441!
        '
        'txtT2To34
        '
        Me.txtT2To34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To34.Height = 0.1496063!
        Me.txtT2To34.Left = 7.208333!
        Me.txtT2To34.Name = "txtT2To34"
        Me.txtT2To34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To34.Text = Nothing
        Me.txtT2To34.Top = 3.480643!
        Me.txtT2To34.Width = 0.472441!
        '
        'txtT2To35
        '
        Me.txtT2To35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To35.Height = 0.1496063!
        Me.txtT2To35.Left = 7.697917!
        Me.txtT2To35.Name = "txtT2To35"
        Me.txtT2To35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To35.Text = Nothing
        Me.txtT2To35.Top = 3.480643!
        Me.txtT2To35.Width = 0.472441!
        '
        'txtT2To36
        '
        Me.txtT2To36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To36.Height = 0.1496063!
        Me.txtT2To36.Left = 8.1875!
        Me.txtT2To36.Name = "txtT2To36"
        Me.txtT2To36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To36.Text = Nothing
        Me.txtT2To36.Top = 3.480643!
        Me.txtT2To36.Width = 0.472441!
        '
        'txtT2To37
        '
        Me.txtT2To37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To37.Height = 0.1496063!
        Me.txtT2To37.Left = 8.677085!
        Me.txtT2To37.Name = "txtT2To37"
        Me.txtT2To37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To37.Text = Nothing
        Me.txtT2To37.Top = 3.480643!
        Me.txtT2To37.Width = 0.472441!
        '
        'txtT2To38
        '
        Me.txtT2To38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To38.Height = 0.1496063!
        Me.txtT2To38.Left = 9.166668!
        Me.txtT2To38.Name = "txtT2To38"
        Me.txtT2To38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To38.Text = Nothing
        Me.txtT2To38.Top = 3.480643!
        Me.txtT2To38.Width = 0.472441!
        '
        'txtT2To39
        '
        Me.txtT2To39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To39.Height = 0.1496063!
        Me.txtT2To39.Left = 9.656251!
        Me.txtT2To39.Name = "txtT2To39"
        Me.txtT2To39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To39.Text = Nothing
        Me.txtT2To39.Top = 3.480643!
        Me.txtT2To39.Width = 0.472441!
        '
        'txtT2To40
        '
        Me.txtT2To40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To40.Height = 0.1496063!
        Me.txtT2To40.Left = 10.14583!
        Me.txtT2To40.Name = "txtT2To40"
        Me.txtT2To40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To40.Text = Nothing
        Me.txtT2To40.Top = 3.480643!
        Me.txtT2To40.Width = 0.472441!
        '
        'TextBox499
        '
        Me.TextBox499.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox499.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox499.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox499.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox499.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox499.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox499.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox499.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox499.Height = 0.1496063!
        Me.TextBox499.Left = 0!
        Me.TextBox499.Name = "TextBox499"
        Me.TextBox499.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox499.Text = "To"
        Me.TextBox499.Top = 3.480643!
        Me.TextBox499.Width = 0.472441!
        '
        'txtT2Dip21
        '
        Me.txtT2Dip21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip21.Height = 0.1496063!
        Me.txtT2Dip21.Left = 0.8437502!
        Me.txtT2Dip21.Name = "txtT2Dip21"
        Me.txtT2Dip21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip21.Text = Nothing
        Me.txtT2Dip21.Top = 3.634417!
        Me.txtT2Dip21.Width = 0.472441!
        '
        'txtT2Dip22
        '
        Me.txtT2Dip22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip22.Height = 0.1496063!
        Me.txtT2Dip22.Left = 1.333333!
        Me.txtT2Dip22.Name = "txtT2Dip22"
        Me.txtT2Dip22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip22.Text = Nothing
        Me.txtT2Dip22.Top = 3.634417!
    End Sub
End Class
