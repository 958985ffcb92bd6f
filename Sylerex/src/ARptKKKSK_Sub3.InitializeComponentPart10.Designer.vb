Imports System.ComponentModel
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Partial Public Class ARptKKKSK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.txtA63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA63.Border.RightColor = System.Drawing.Color.Black
        Me.txtA63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA63.Border.TopColor = System.Drawing.Color.Black
        Me.txtA63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA63.Height = 0.1496063!
        Me.txtA63.Left = 10.39583!
        Me.txtA63.Name = "txtA63"
        Me.txtA63.Style = "text-align: center; "
        Me.txtA63.Text = Nothing
        Me.txtA63.Top = 2.756234!
        Me.txtA63.Width = 0.472441!
        '
        'txtF43
        '
        Me.txtF43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF43.Border.RightColor = System.Drawing.Color.Black
        Me.txtF43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF43.Border.TopColor = System.Drawing.Color.Black
        Me.txtF43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF43.Height = 0.1496063!
        Me.txtF43.Left = 0.6041668!
        Me.txtF43.Name = "txtF43"
        Me.txtF43.Style = "text-align: center; "
        Me.txtF43.Text = Nothing
        Me.txtF43.Top = 2.915797!
        Me.txtF43.Width = 0.472441!
        '
        'txtF44
        '
        Me.txtF44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF44.Border.RightColor = System.Drawing.Color.Black
        Me.txtF44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF44.Border.TopColor = System.Drawing.Color.Black
        Me.txtF44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF44.Height = 0.1496063!
        Me.txtF44.Left = 1.09375!
        Me.txtF44.Name = "txtF44"
        Me.txtF44.Style = "text-align: center; "
        Me.txtF44.Text = Nothing
        Me.txtF44.Top = 2.915797!
        Me.txtF44.Width = 0.472441!
        '
        'txtF45
        '
        Me.txtF45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF45.Border.RightColor = System.Drawing.Color.Black
        Me.txtF45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF45.Border.TopColor = System.Drawing.Color.Black
        Me.txtF45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF45.Height = 0.1496063!
        Me.txtF45.Left = 1.583333!
        Me.txtF45.Name = "txtF45"
        Me.txtF45.Style = "text-align: center; "
        Me.txtF45.Text = Nothing
        Me.txtF45.Top = 2.915797!
        Me.txtF45.Width = 0.472441!
        '
        'txtF46
        '
        Me.txtF46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF46.Border.RightColor = System.Drawing.Color.Black
        Me.txtF46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF46.Border.TopColor = System.Drawing.Color.Black
        Me.txtF46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF46.Height = 0.1496063!
        Me.txtF46.Left = 2.072917!
        Me.txtF46.Name = "txtF46"
        Me.txtF46.Style = "text-align: center; "
        Me.txtF46.Text = Nothing
        Me.txtF46.Top = 2.915797!
        Me.txtF46.Width = 0.472441!
        '
        'txtF47
        '
        Me.txtF47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF47.Border.RightColor = System.Drawing.Color.Black
        Me.txtF47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF47.Border.TopColor = System.Drawing.Color.Black
        Me.txtF47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF47.Height = 0.1496063!
        Me.txtF47.Left = 2.5625!
        Me.txtF47.Name = "txtF47"
        Me.txtF47.Style = "text-align: center; "
        Me.txtF47.Text = Nothing
        Me.txtF47.Top = 2.915797!
        Me.txtF47.Width = 0.472441!
        '
        'txtF48
        '
        Me.txtF48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF48.Border.RightColor = System.Drawing.Color.Black
        Me.txtF48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF48.Border.TopColor = System.Drawing.Color.Black
        Me.txtF48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF48.Height = 0.1496063!
        Me.txtF48.Left = 3.052083!
        Me.txtF48.Name = "txtF48"
        Me.txtF48.Style = "text-align: center; "
        Me.txtF48.Text = Nothing
        Me.txtF48.Top = 2.915797!
        Me.txtF48.Width = 0.472441!
        '
        'txtF49
        '
        Me.txtF49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF49.Border.RightColor = System.Drawing.Color.Black
        Me.txtF49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF49.Border.TopColor = System.Drawing.Color.Black
        Me.txtF49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF49.Height = 0.1496063!
        Me.txtF49.Left = 3.541667!
        Me.txtF49.Name = "txtF49"
        Me.txtF49.Style = "text-align: center; "
        Me.txtF49.Text = Nothing
        Me.txtF49.Top = 2.915797!
        Me.txtF49.Width = 0.472441!
        '
        'txtF50
        '
        Me.txtF50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF50.Border.RightColor = System.Drawing.Color.Black
        Me.txtF50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF50.Border.TopColor = System.Drawing.Color.Black
        Me.txtF50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF50.Height = 0.1496063!
        Me.txtF50.Left = 4.03125!
        Me.txtF50.Name = "txtF50"
        Me.txtF50.Style = "text-align: center; "
        Me.txtF50.Text = Nothing
        Me.txtF50.Top = 2.915797!
        Me.txtF50.Width = 0.472441!
        '
        'txtF51
        '
        Me.txtF51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF51.Border.RightColor = System.Drawing.Color.Black
        Me.txtF51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF51.Border.TopColor = System.Drawing.Color.Black
        Me.txtF51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF51.Height = 0.1496063!
        Me.txtF51.Left = 4.520833!
        Me.txtF51.Name = "txtF51"
        Me.txtF51.Style = "text-align: center; "
        Me.txtF51.Text = Nothing
        Me.txtF51.Top = 2.915797!
        Me.txtF51.Width = 0.472441!
        '
        'txtF52
        '
        Me.txtF52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF52.Border.RightColor = System.Drawing.Color.Black
        Me.txtF52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF52.Border.TopColor = System.Drawing.Color.Black
        Me.txtF52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF52.Height = 0.1496063!
        Me.txtF52.Left = 5.010417!
        Me.txtF52.Name = "txtF52"
        Me.txtF52.Style = "text-align: center; "
        Me.txtF52.Text = Nothing
        Me.txtF52.Top = 2.915797!
        Me.txtF52.Width = 0.472441!
        '
        'txtF53
        '
        Me.txtF53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF53.Border.RightColor = System.Drawing.Color.Black
        Me.txtF53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF53.Border.TopColor = System.Drawing.Color.Black
        Me.txtF53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF53.Height = 0.1496063!
        Me.txtF53.Left = 5.5!
        Me.txtF53.Name = "txtF53"
        Me.txtF53.Style = "text-align: center; "
        Me.txtF53.Text = Nothing
        Me.txtF53.Top = 2.915797!
        Me.txtF53.Width = 0.472441!
        '
        'txtF54
        '
        Me.txtF54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF54.Border.RightColor = System.Drawing.Color.Black
        Me.txtF54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF54.Border.TopColor = System.Drawing.Color.Black
        Me.txtF54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF54.Height = 0.1496063!
        Me.txtF54.Left = 5.989583!
        Me.txtF54.Name = "txtF54"
        Me.txtF54.Style = "text-align: center; "
        Me.txtF54.Text = Nothing
        Me.txtF54.Top = 2.915797!
        Me.txtF54.Width = 0.472441!
        '
        'txtF55
        '
        Me.txtF55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF55.Border.RightColor = System.Drawing.Color.Black
        Me.txtF55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF55.Border.TopColor = System.Drawing.Color.Black
        Me.txtF55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF55.Height = 0.1496063!
        Me.txtF55.Left = 6.479167!
        Me.txtF55.Name = "txtF55"
        Me.txtF55.Style = "text-align: center; "
        Me.txtF55.Text = Nothing
        Me.txtF55.Top = 2.915797!
        Me.txtF55.Width = 0.472441!
        '
        'txtF56
        '
        Me.txtF56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF56.Border.RightColor = System.Drawing.Color.Black
        Me.txtF56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF56.Border.TopColor = System.Drawing.Color.Black
        Me.txtF56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF56.Height = 0.1496063!
        Me.txtF56.Left = 6.96875!
        Me.txtF56.Name = "txtF56"
        Me.txtF56.Style = "text-align: center; "
        Me.txtF56.Text = Nothing
        Me.txtF56.Top = 2.915797!
        Me.txtF56.Width = 0.472441!
        '
        'txtF57
        '
        Me.txtF57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF57.Border.RightColor = System.Drawing.Color.Black
        Me.txtF57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF57.Border.TopColor = System.Drawing.Color.Black
        Me.txtF57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF57.Height = 0.1496063!
        Me.txtF57.Left = 7.458333!
        Me.txtF57.Name = "txtF57"
        Me.txtF57.Style = "text-align: center; "
        Me.txtF57.Text = Nothing
        Me.txtF57.Top = 2.915797!
        Me.txtF57.Width = 0.472441!
        '
        'txtF58
        '
        Me.txtF58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF58.Border.RightColor = System.Drawing.Color.Black
        Me.txtF58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF58.Border.TopColor = System.Drawing.Color.Black
        Me.txtF58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF58.Height = 0.1496063!
        Me.txtF58.Left = 7.947917!
        Me.txtF58.Name = "txtF58"
        Me.txtF58.Style = "text-align: center; "
        Me.txtF58.Text = Nothing
        Me.txtF58.Top = 2.915797!
        Me.txtF58.Width = 0.472441!
        '
        'txtF59
        '
        Me.txtF59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF59.Border.RightColor = System.Drawing.Color.Black
        Me.txtF59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF59.Border.TopColor = System.Drawing.Color.Black
        Me.txtF59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF59.Height = 0.1496063!
        Me.txtF59.Left = 8.437501!
        Me.txtF59.Name = "txtF59"
        Me.txtF59.Style = "text-align: center; "
        Me.txtF59.Text = Nothing
        Me.txtF59.Top = 2.915797!
        Me.txtF59.Width = 0.472441!
        '
        'txtF60
        '
        Me.txtF60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF60.Border.RightColor = System.Drawing.Color.Black
        Me.txtF60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF60.Border.TopColor = System.Drawing.Color.Black
        Me.txtF60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF60.Height = 0.1496063!
        Me.txtF60.Left = 8.927084!
        Me.txtF60.Name = "txtF60"
        Me.txtF60.Style = "text-align: center; "
        Me.txtF60.Text = Nothing
        Me.txtF60.Top = 2.915797!
        Me.txtF60.Width = 0.472441!
        '
        'txtF61
        '
        Me.txtF61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF61.Border.RightColor = System.Drawing.Color.Black
        Me.txtF61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF61.Border.TopColor = System.Drawing.Color.Black
        Me.txtF61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF61.Height = 0.1496063!
        Me.txtF61.Left = 9.416668!
        Me.txtF61.Name = "txtF61"
        Me.txtF61.Style = "text-align: center; "
        Me.txtF61.Text = Nothing
        Me.txtF61.Top = 2.915797!
        Me.txtF61.Width = 0.472441!
        '
        'txtF62
        '
        Me.txtF62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF62.Border.RightColor = System.Drawing.Color.Black
        Me.txtF62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF62.Border.TopColor = System.Drawing.Color.Black
        Me.txtF62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF62.Height = 0.1496063!
        Me.txtF62.Left = 9.906249!
        Me.txtF62.Name = "txtF62"
        Me.txtF62.Style = "text-align: center; "
        Me.txtF62.Text = Nothing
        Me.txtF62.Top = 2.915797!
        Me.txtF62.Width = 0.472441!
        '
        'TextBox121
        '
        Me.TextBox121.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox121.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox121.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox121.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox121.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox121.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox121.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox121.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox121.Height = 0.1496063!
        Me.TextBox121.Left = 0!
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Style = "text-align: center; "
        Me.TextBox121.Text = "φ"
        Me.TextBox121.Top = 2.915797!
        Me.TextBox121.Width = 0.472441!
        '
        'txtF63
        '
        Me.txtF63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF63.Border.RightColor = System.Drawing.Color.Black
        Me.txtF63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF63.Border.TopColor = System.Drawing.Color.Black
        Me.txtF63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF63.Height = 0.1496063!
        Me.txtF63.Left = 10.39583!
        Me.txtF63.Name = "txtF63"
        Me.txtF63.Style = "text-align: center; "
        Me.txtF63.Text = Nothing
        Me.txtF63.Top = 2.915797!
        Me.txtF63.Width = 0.472441!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'ARptKKKSK_Sub3
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.90158!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fam" & _
                    "ily: ""ＭＳ 明朝""; vertical-align: middle; ddo-char-set: 204; font-size: 9pt; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtTNo01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd28, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
