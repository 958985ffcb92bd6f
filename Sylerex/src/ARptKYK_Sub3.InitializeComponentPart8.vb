Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document 

Partial Public Class ARptKYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'ActiveReport のデザイナで変更されたメモ 
    '注意: 以下の手順は ActiveReports デザイナで 
    '必要です。コード エディタを使って変更しないでください。  

    'デザイナーサポートのメソッド - コード エディタを使って変更しないでください。 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '注意: 以下のプロシージャは
        'ActiveReports デザイナで必要です。
        'ActiveReports デザイナを使用して変更してください。

        Me.txtE43.Border.RightColor = System.Drawing.Color.Black
        Me.txtE43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE43.Border.TopColor = System.Drawing.Color.Black
        Me.txtE43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE43.Height = 0.1574803!
        Me.txtE43.Left = 0.6041668!
        Me.txtE43.Name = "txtE43"
        Me.txtE43.Style = "text-align: center; "
        Me.txtE43.Text = Nothing
        Me.txtE43.Top = 2.646211!
        Me.txtE43.Width = 0.472441!
        '
        'txtE44
        '
        Me.txtE44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE44.Border.RightColor = System.Drawing.Color.Black
        Me.txtE44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE44.Border.TopColor = System.Drawing.Color.Black
        Me.txtE44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE44.Height = 0.1574803!
        Me.txtE44.Left = 1.09375!
        Me.txtE44.Name = "txtE44"
        Me.txtE44.Style = "text-align: center; "
        Me.txtE44.Text = Nothing
        Me.txtE44.Top = 2.646211!
        Me.txtE44.Width = 0.472441!
        '
        'txtE45
        '
        Me.txtE45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE45.Border.RightColor = System.Drawing.Color.Black
        Me.txtE45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE45.Border.TopColor = System.Drawing.Color.Black
        Me.txtE45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE45.Height = 0.1574803!
        Me.txtE45.Left = 1.583333!
        Me.txtE45.Name = "txtE45"
        Me.txtE45.Style = "text-align: center; "
        Me.txtE45.Text = Nothing
        Me.txtE45.Top = 2.646211!
        Me.txtE45.Width = 0.472441!
        '
        'txtE46
        '
        Me.txtE46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE46.Border.RightColor = System.Drawing.Color.Black
        Me.txtE46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE46.Border.TopColor = System.Drawing.Color.Black
        Me.txtE46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE46.Height = 0.1574803!
        Me.txtE46.Left = 2.072917!
        Me.txtE46.Name = "txtE46"
        Me.txtE46.Style = "text-align: center; "
        Me.txtE46.Text = Nothing
        Me.txtE46.Top = 2.646211!
        Me.txtE46.Width = 0.472441!
        '
        'txtE47
        '
        Me.txtE47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE47.Border.RightColor = System.Drawing.Color.Black
        Me.txtE47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE47.Border.TopColor = System.Drawing.Color.Black
        Me.txtE47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE47.Height = 0.1574803!
        Me.txtE47.Left = 2.5625!
        Me.txtE47.Name = "txtE47"
        Me.txtE47.Style = "text-align: center; "
        Me.txtE47.Text = Nothing
        Me.txtE47.Top = 2.646211!
        Me.txtE47.Width = 0.472441!
        '
        'txtE48
        '
        Me.txtE48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE48.Border.RightColor = System.Drawing.Color.Black
        Me.txtE48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE48.Border.TopColor = System.Drawing.Color.Black
        Me.txtE48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE48.Height = 0.1574803!
        Me.txtE48.Left = 3.052083!
        Me.txtE48.Name = "txtE48"
        Me.txtE48.Style = "text-align: center; "
        Me.txtE48.Text = Nothing
        Me.txtE48.Top = 2.646211!
        Me.txtE48.Width = 0.472441!
        '
        'txtE49
        '
        Me.txtE49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE49.Border.RightColor = System.Drawing.Color.Black
        Me.txtE49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE49.Border.TopColor = System.Drawing.Color.Black
        Me.txtE49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE49.Height = 0.1574803!
        Me.txtE49.Left = 3.541667!
        Me.txtE49.Name = "txtE49"
        Me.txtE49.Style = "text-align: center; "
        Me.txtE49.Text = Nothing
        Me.txtE49.Top = 2.646211!
        Me.txtE49.Width = 0.472441!
        '
        'txtE50
        '
        Me.txtE50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE50.Border.RightColor = System.Drawing.Color.Black
        Me.txtE50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE50.Border.TopColor = System.Drawing.Color.Black
        Me.txtE50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE50.Height = 0.1574803!
        Me.txtE50.Left = 4.03125!
        Me.txtE50.Name = "txtE50"
        Me.txtE50.Style = "text-align: center; "
        Me.txtE50.Text = Nothing
        Me.txtE50.Top = 2.646211!
        Me.txtE50.Width = 0.472441!
        '
        'txtE51
        '
        Me.txtE51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE51.Border.RightColor = System.Drawing.Color.Black
        Me.txtE51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE51.Border.TopColor = System.Drawing.Color.Black
        Me.txtE51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE51.Height = 0.1574803!
        Me.txtE51.Left = 4.520833!
        Me.txtE51.Name = "txtE51"
        Me.txtE51.Style = "text-align: center; "
        Me.txtE51.Text = Nothing
        Me.txtE51.Top = 2.646211!
        Me.txtE51.Width = 0.472441!
        '
        'txtE52
        '
        Me.txtE52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE52.Border.RightColor = System.Drawing.Color.Black
        Me.txtE52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE52.Border.TopColor = System.Drawing.Color.Black
        Me.txtE52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE52.Height = 0.1574803!
        Me.txtE52.Left = 5.010417!
        Me.txtE52.Name = "txtE52"
        Me.txtE52.Style = "text-align: center; "
        Me.txtE52.Text = Nothing
        Me.txtE52.Top = 2.646211!
        Me.txtE52.Width = 0.472441!
        '
        'txtE53
        '
        Me.txtE53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE53.Border.RightColor = System.Drawing.Color.Black
        Me.txtE53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE53.Border.TopColor = System.Drawing.Color.Black
        Me.txtE53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE53.Height = 0.1574803!
        Me.txtE53.Left = 5.5!
        Me.txtE53.Name = "txtE53"
        Me.txtE53.Style = "text-align: center; "
        Me.txtE53.Text = Nothing
        Me.txtE53.Top = 2.646211!
        Me.txtE53.Width = 0.472441!
        '
        'txtE54
        '
        Me.txtE54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE54.Border.RightColor = System.Drawing.Color.Black
        Me.txtE54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE54.Border.TopColor = System.Drawing.Color.Black
        Me.txtE54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE54.Height = 0.1574803!
        Me.txtE54.Left = 5.989583!
        Me.txtE54.Name = "txtE54"
        Me.txtE54.Style = "text-align: center; "
        Me.txtE54.Text = Nothing
        Me.txtE54.Top = 2.646211!
        Me.txtE54.Width = 0.472441!
        '
        'txtE55
        '
        Me.txtE55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE55.Border.RightColor = System.Drawing.Color.Black
        Me.txtE55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE55.Border.TopColor = System.Drawing.Color.Black
        Me.txtE55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE55.Height = 0.1574803!
        Me.txtE55.Left = 6.479167!
        Me.txtE55.Name = "txtE55"
        Me.txtE55.Style = "text-align: center; "
        Me.txtE55.Text = Nothing
        Me.txtE55.Top = 2.646211!
        Me.txtE55.Width = 0.472441!
        '
        'txtE56
        '
        Me.txtE56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE56.Border.RightColor = System.Drawing.Color.Black
        Me.txtE56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE56.Border.TopColor = System.Drawing.Color.Black
        Me.txtE56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE56.Height = 0.1574803!
        Me.txtE56.Left = 6.96875!
        Me.txtE56.Name = "txtE56"
        Me.txtE56.Style = "text-align: center; "
        Me.txtE56.Text = Nothing
        Me.txtE56.Top = 2.646211!
        Me.txtE56.Width = 0.472441!
        '
        'txtE57
        '
        Me.txtE57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE57.Border.RightColor = System.Drawing.Color.Black
        Me.txtE57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE57.Border.TopColor = System.Drawing.Color.Black
        Me.txtE57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE57.Height = 0.1574803!
        Me.txtE57.Left = 7.458333!
        Me.txtE57.Name = "txtE57"
        Me.txtE57.Style = "text-align: center; "
        Me.txtE57.Text = Nothing
        Me.txtE57.Top = 2.646211!
        Me.txtE57.Width = 0.472441!
        '
        'txtE58
        '
        Me.txtE58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE58.Border.RightColor = System.Drawing.Color.Black
        Me.txtE58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE58.Border.TopColor = System.Drawing.Color.Black
        Me.txtE58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE58.Height = 0.1574803!
        Me.txtE58.Left = 7.947917!
        Me.txtE58.Name = "txtE58"
        Me.txtE58.Style = "text-align: center; "
        Me.txtE58.Text = Nothing
        Me.txtE58.Top = 2.646211!
        Me.txtE58.Width = 0.472441!
        '
        'txtE59
        '
        Me.txtE59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE59.Border.RightColor = System.Drawing.Color.Black
        Me.txtE59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE59.Border.TopColor = System.Drawing.Color.Black
        Me.txtE59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE59.Height = 0.1574803!
        Me.txtE59.Left = 8.437501!
        Me.txtE59.Name = "txtE59"
        Me.txtE59.Style = "text-align: center; "
        Me.txtE59.Text = Nothing
        Me.txtE59.Top = 2.646211!
        Me.txtE59.Width = 0.472441!
        '
        'txtE60
        '
        Me.txtE60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE60.Border.RightColor = System.Drawing.Color.Black
        Me.txtE60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE60.Border.TopColor = System.Drawing.Color.Black
        Me.txtE60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE60.Height = 0.1574803!
        Me.txtE60.Left = 8.927084!
        Me.txtE60.Name = "txtE60"
        Me.txtE60.Style = "text-align: center; "
        Me.txtE60.Text = Nothing
        Me.txtE60.Top = 2.646211!
        Me.txtE60.Width = 0.472441!
        '
        'txtE61
        '
        Me.txtE61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE61.Border.RightColor = System.Drawing.Color.Black
        Me.txtE61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE61.Border.TopColor = System.Drawing.Color.Black
        Me.txtE61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE61.Height = 0.1574803!
        Me.txtE61.Left = 9.416668!
        Me.txtE61.Name = "txtE61"
        Me.txtE61.Style = "text-align: center; "
        Me.txtE61.Text = Nothing
        Me.txtE61.Top = 2.646211!
        Me.txtE61.Width = 0.472441!
        '
        'txtE62
        '
        Me.txtE62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE62.Border.RightColor = System.Drawing.Color.Black
        Me.txtE62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE62.Border.TopColor = System.Drawing.Color.Black
        Me.txtE62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE62.Height = 0.1574803!
        Me.txtE62.Left = 9.906249!
        Me.txtE62.Name = "txtE62"
        Me.txtE62.Style = "text-align: center; "
        Me.txtE62.Text = Nothing
        Me.txtE62.Top = 2.646211!
        Me.txtE62.Width = 0.472441!
        '
        'TextBox97
        '
        Me.TextBox97.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox97.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox97.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox97.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox97.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox97.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox97.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox97.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox97.Height = 0.1574803!
        Me.TextBox97.Left = 0.0!
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Style = "text-align: center; "
        Me.TextBox97.Text = "η"
        Me.TextBox97.Top = 2.646211!
        Me.TextBox97.Width = 0.472441!
        '
        'txtE63
        '
        Me.txtE63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE63.Border.RightColor = System.Drawing.Color.Black
        Me.txtE63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE63.Border.TopColor = System.Drawing.Color.Black
        Me.txtE63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE63.Height = 0.1574803!
        Me.txtE63.Left = 10.39583!
        Me.txtE63.Name = "txtE63"
        Me.txtE63.Style = "text-align: center; "
        Me.txtE63.Text = Nothing
        Me.txtE63.Top = 2.646211!
        Me.txtE63.Width = 0.472441!
        '
        'ARptKYK_Sub3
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10p" & _
                    "t; color: Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; vertical-align: middle; ", "Normal"))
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
        CType(Me.txtV01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE21, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


End Class
