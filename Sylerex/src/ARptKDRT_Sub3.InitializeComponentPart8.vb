Partial Public Class ARptKDRT_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3


#Region "ActiveReport デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.txtG43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG43.Height = 0.1574803!
        Me.txtG43.Left = 0.6041668!
        Me.txtG43.Name = "txtG43"
        Me.txtG43.Style = "text-align: center; "
        Me.txtG43.Text = Nothing
        Me.txtG43.Top = 2.646211!
        Me.txtG43.Width = 0.472441!
        Me.txtG44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG44.Border.RightColor = System.Drawing.Color.Black
        Me.txtG44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG44.Border.TopColor = System.Drawing.Color.Black
        Me.txtG44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG44.Height = 0.1574803!
        Me.txtG44.Left = 1.09375!
        Me.txtG44.Name = "txtG44"
        Me.txtG44.Style = "text-align: center; "
        Me.txtG44.Text = Nothing
        Me.txtG44.Top = 2.646211!
        Me.txtG44.Width = 0.472441!
        Me.txtG45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG45.Border.RightColor = System.Drawing.Color.Black
        Me.txtG45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG45.Border.TopColor = System.Drawing.Color.Black
        Me.txtG45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG45.Height = 0.1574803!
        Me.txtG45.Left = 1.583333!
        Me.txtG45.Name = "txtG45"
        Me.txtG45.Style = "text-align: center; "
        Me.txtG45.Text = Nothing
        Me.txtG45.Top = 2.646211!
        Me.txtG45.Width = 0.472441!
        Me.txtG46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG46.Border.RightColor = System.Drawing.Color.Black
        Me.txtG46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG46.Border.TopColor = System.Drawing.Color.Black
        Me.txtG46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG46.Height = 0.1574803!
        Me.txtG46.Left = 2.072917!
        Me.txtG46.Name = "txtG46"
        Me.txtG46.Style = "text-align: center; "
        Me.txtG46.Text = Nothing
        Me.txtG46.Top = 2.646211!
        Me.txtG46.Width = 0.472441!
        Me.txtG47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG47.Border.RightColor = System.Drawing.Color.Black
        Me.txtG47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG47.Border.TopColor = System.Drawing.Color.Black
        Me.txtG47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG47.Height = 0.1574803!
        Me.txtG47.Left = 2.5625!
        Me.txtG47.Name = "txtG47"
        Me.txtG47.Style = "text-align: center; "
        Me.txtG47.Text = Nothing
        Me.txtG47.Top = 2.646211!
        Me.txtG47.Width = 0.472441!
        Me.txtG48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG48.Border.RightColor = System.Drawing.Color.Black
        Me.txtG48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG48.Border.TopColor = System.Drawing.Color.Black
        Me.txtG48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG48.Height = 0.1574803!
        Me.txtG48.Left = 3.052083!
        Me.txtG48.Name = "txtG48"
        Me.txtG48.Style = "text-align: center; "
        Me.txtG48.Text = Nothing
        Me.txtG48.Top = 2.646211!
        Me.txtG48.Width = 0.472441!
        Me.txtG49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG49.Border.RightColor = System.Drawing.Color.Black
        Me.txtG49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG49.Border.TopColor = System.Drawing.Color.Black
        Me.txtG49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG49.Height = 0.1574803!
        Me.txtG49.Left = 3.541667!
        Me.txtG49.Name = "txtG49"
        Me.txtG49.Style = "text-align: center; "
        Me.txtG49.Text = Nothing
        Me.txtG49.Top = 2.646211!
        Me.txtG49.Width = 0.472441!
        Me.txtG50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG50.Border.RightColor = System.Drawing.Color.Black
        Me.txtG50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG50.Border.TopColor = System.Drawing.Color.Black
        Me.txtG50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG50.Height = 0.1574803!
        Me.txtG50.Left = 4.03125!
        Me.txtG50.Name = "txtG50"
        Me.txtG50.Style = "text-align: center; "
        Me.txtG50.Text = Nothing
        Me.txtG50.Top = 2.646211!
        Me.txtG50.Width = 0.472441!
        Me.txtG51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG51.Border.RightColor = System.Drawing.Color.Black
        Me.txtG51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG51.Border.TopColor = System.Drawing.Color.Black
        Me.txtG51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG51.Height = 0.1574803!
        Me.txtG51.Left = 4.520833!
        Me.txtG51.Name = "txtG51"
        Me.txtG51.Style = "text-align: center; "
        Me.txtG51.Text = Nothing
        Me.txtG51.Top = 2.646211!
        Me.txtG51.Width = 0.472441!
        Me.txtG52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG52.Border.RightColor = System.Drawing.Color.Black
        Me.txtG52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG52.Border.TopColor = System.Drawing.Color.Black
        Me.txtG52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG52.Height = 0.1574803!
        Me.txtG52.Left = 5.010417!
        Me.txtG52.Name = "txtG52"
        Me.txtG52.Style = "text-align: center; "
        Me.txtG52.Text = Nothing
        Me.txtG52.Top = 2.646211!
        Me.txtG52.Width = 0.472441!
        Me.txtG53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG53.Border.RightColor = System.Drawing.Color.Black
        Me.txtG53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG53.Border.TopColor = System.Drawing.Color.Black
        Me.txtG53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG53.Height = 0.1574803!
        Me.txtG53.Left = 5.5!
        Me.txtG53.Name = "txtG53"
        Me.txtG53.Style = "text-align: center; "
        Me.txtG53.Text = Nothing
        Me.txtG53.Top = 2.646211!
        Me.txtG53.Width = 0.472441!
        Me.txtG54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG54.Border.RightColor = System.Drawing.Color.Black
        Me.txtG54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG54.Border.TopColor = System.Drawing.Color.Black
        Me.txtG54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG54.Height = 0.1574803!
        Me.txtG54.Left = 5.989583!
        Me.txtG54.Name = "txtG54"
        Me.txtG54.Style = "text-align: center; "
        Me.txtG54.Text = Nothing
        Me.txtG54.Top = 2.646211!
        Me.txtG54.Width = 0.472441!
        Me.txtG55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG55.Border.RightColor = System.Drawing.Color.Black
        Me.txtG55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG55.Border.TopColor = System.Drawing.Color.Black
        Me.txtG55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG55.Height = 0.1574803!
        Me.txtG55.Left = 6.479167!
        Me.txtG55.Name = "txtG55"
        Me.txtG55.Style = "text-align: center; "
        Me.txtG55.Text = Nothing
        Me.txtG55.Top = 2.646211!
        Me.txtG55.Width = 0.472441!
        Me.txtG56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG56.Border.RightColor = System.Drawing.Color.Black
        Me.txtG56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG56.Border.TopColor = System.Drawing.Color.Black
        Me.txtG56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG56.Height = 0.1574803!
        Me.txtG56.Left = 6.96875!
        Me.txtG56.Name = "txtG56"
        Me.txtG56.Style = "text-align: center; "
        Me.txtG56.Text = Nothing
        Me.txtG56.Top = 2.646211!
        Me.txtG56.Width = 0.472441!
        Me.txtG57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG57.Border.RightColor = System.Drawing.Color.Black
        Me.txtG57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG57.Border.TopColor = System.Drawing.Color.Black
        Me.txtG57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG57.Height = 0.1574803!
        Me.txtG57.Left = 7.458333!
        Me.txtG57.Name = "txtG57"
        Me.txtG57.Style = "text-align: center; "
        Me.txtG57.Text = Nothing
        Me.txtG57.Top = 2.646211!
        Me.txtG57.Width = 0.472441!
        Me.txtG58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG58.Border.RightColor = System.Drawing.Color.Black
        Me.txtG58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG58.Border.TopColor = System.Drawing.Color.Black
        Me.txtG58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG58.Height = 0.1574803!
        Me.txtG58.Left = 7.947917!
        Me.txtG58.Name = "txtG58"
        Me.txtG58.Style = "text-align: center; "
        Me.txtG58.Text = Nothing
        Me.txtG58.Top = 2.646211!
        Me.txtG58.Width = 0.472441!
        Me.txtG59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG59.Border.RightColor = System.Drawing.Color.Black
        Me.txtG59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG59.Border.TopColor = System.Drawing.Color.Black
        Me.txtG59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG59.Height = 0.1574803!
        Me.txtG59.Left = 8.437501!
        Me.txtG59.Name = "txtG59"
        Me.txtG59.Style = "text-align: center; "
        Me.txtG59.Text = Nothing
        Me.txtG59.Top = 2.646211!
        Me.txtG59.Width = 0.472441!
        Me.txtG60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG60.Border.RightColor = System.Drawing.Color.Black
        Me.txtG60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG60.Border.TopColor = System.Drawing.Color.Black
        Me.txtG60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG60.Height = 0.1574803!
        Me.txtG60.Left = 8.927084!
        Me.txtG60.Name = "txtG60"
        Me.txtG60.Style = "text-align: center; "
        Me.txtG60.Text = Nothing
        Me.txtG60.Top = 2.646211!
        Me.txtG60.Width = 0.472441!
        Me.txtG61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG61.Border.RightColor = System.Drawing.Color.Black
        Me.txtG61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG61.Border.TopColor = System.Drawing.Color.Black
        Me.txtG61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG61.Height = 0.1574803!
        Me.txtG61.Left = 9.416668!
        Me.txtG61.Name = "txtG61"
        Me.txtG61.Style = "text-align: center; "
        Me.txtG61.Text = Nothing
        Me.txtG61.Top = 2.646211!
        Me.txtG61.Width = 0.472441!
        Me.txtG62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG62.Border.RightColor = System.Drawing.Color.Black
        Me.txtG62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG62.Border.TopColor = System.Drawing.Color.Black
        Me.txtG62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG62.Height = 0.1574803!
        Me.txtG62.Left = 9.906249!
        Me.txtG62.Name = "txtG62"
        Me.txtG62.Style = "text-align: center; "
        Me.txtG62.Text = Nothing
        Me.txtG62.Top = 2.646211!
        Me.txtG62.Width = 0.472441!
        Me.TextBox97.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox97.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox97.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox97.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox97.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox97.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox97.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox97.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox97.Height = 0.1574803!
        Me.TextBox97.Left = 0!
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Style = "text-align: center; "
        Me.TextBox97.Text = "G"
        Me.TextBox97.Top = 2.646211!
        Me.TextBox97.Width = 0.472441!
        Me.txtG63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG63.Border.RightColor = System.Drawing.Color.Black
        Me.txtG63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG63.Border.TopColor = System.Drawing.Color.Black
        Me.txtG63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG63.Height = 0.1574803!
        Me.txtG63.Left = 10.39583!
        Me.txtG63.Name = "txtG63"
        Me.txtG63.Style = "text-align: center; "
        Me.txtG63.Text = Nothing
        Me.txtG63.Top = 2.646211!
        Me.txtG63.Width = 0.472441!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'ARptKDRT_Sub3
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.90158!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; vertical-align: middle; ", "Normal"))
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
        CType(Me.txtG01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG21, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtG22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG42, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtG43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class
