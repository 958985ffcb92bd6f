Partial Public Class ArptKS_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Me.txtL55.Left = 7.697917!
        Me.txtL55.Name = "txtL55"
        Me.txtL55.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL55.Text = Nothing
        Me.txtL55.Top = 8.931106!
        Me.txtL55.Width = 0.472441!
        Me.txtL56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL56.Border.RightColor = System.Drawing.Color.Black
        Me.txtL56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL56.Border.TopColor = System.Drawing.Color.Black
        Me.txtL56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL56.Height = 0.1496063!
        Me.txtL56.Left = 8.1875!
        Me.txtL56.Name = "txtL56"
        Me.txtL56.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL56.Text = Nothing
        Me.txtL56.Top = 8.931106!
        Me.txtL56.Width = 0.472441!
        Me.txtL57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL57.Border.RightColor = System.Drawing.Color.Black
        Me.txtL57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL57.Border.TopColor = System.Drawing.Color.Black
        Me.txtL57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL57.Height = 0.1496063!
        Me.txtL57.Left = 8.677085!
        Me.txtL57.Name = "txtL57"
        Me.txtL57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL57.Text = Nothing
        Me.txtL57.Top = 8.931106!
        Me.txtL57.Width = 0.472441!
        Me.txtL58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL58.Border.RightColor = System.Drawing.Color.Black
        Me.txtL58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL58.Border.TopColor = System.Drawing.Color.Black
        Me.txtL58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL58.Height = 0.1496063!
        Me.txtL58.Left = 9.166668!
        Me.txtL58.Name = "txtL58"
        Me.txtL58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL58.Text = Nothing
        Me.txtL58.Top = 8.931106!
        Me.txtL58.Width = 0.472441!
        Me.txtL59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL59.Border.RightColor = System.Drawing.Color.Black
        Me.txtL59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL59.Border.TopColor = System.Drawing.Color.Black
        Me.txtL59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL59.Height = 0.1496063!
        Me.txtL59.Left = 9.656251!
        Me.txtL59.Name = "txtL59"
        Me.txtL59.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL59.Text = Nothing
        Me.txtL59.Top = 8.931106!
        Me.txtL59.Width = 0.472441!
        Me.txtL60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL60.Border.RightColor = System.Drawing.Color.Black
        Me.txtL60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL60.Border.TopColor = System.Drawing.Color.Black
        Me.txtL60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL60.Height = 0.1496063!
        Me.txtL60.Left = 10.14583!
        Me.txtL60.Name = "txtL60"
        Me.txtL60.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtL60.Text = Nothing
        Me.txtL60.Top = 8.931106!
        Me.txtL60.Width = 0.472441!
        Me.TextBox263.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox263.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox263.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox263.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox263.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox263.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox263.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox263.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox263.Height = 0.1496063!
        Me.TextBox263.Left = 0!
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox263.Text = "L"
        Me.TextBox263.Top = 8.931106!
        Me.TextBox263.Width = 0.472441!
        Me.Line25.Border.BottomColor = System.Drawing.Color.Black
        Me.Line25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Border.LeftColor = System.Drawing.Color.Black
        Me.Line25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Border.RightColor = System.Drawing.Color.Black
        Me.Line25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Border.TopColor = System.Drawing.Color.Black
        Me.Line25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Height = 0!
        Me.Line25.Left = 0!
        Me.Line25.LineWeight = 1.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 6.819229!
        Me.Line25.Width = 10.90158!
        Me.Line25.X1 = 0!
        Me.Line25.X2 = 10.90158!
        Me.Line25.Y1 = 6.819229!
        Me.Line25.Y2 = 6.819229!
        Me.Line26.Border.BottomColor = System.Drawing.Color.Black
        Me.Line26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Border.LeftColor = System.Drawing.Color.Black
        Me.Line26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Border.RightColor = System.Drawing.Color.Black
        Me.Line26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Border.TopColor = System.Drawing.Color.Black
        Me.Line26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Height = 0!
        Me.Line26.Left = 0!
        Me.Line26.LineWeight = 1.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 7.069229!
        Me.Line26.Width = 10.90158!
        Me.Line26.X1 = 0!
        Me.Line26.X2 = 10.90158!
        Me.Line26.Y1 = 7.069229!
        Me.Line26.Y2 = 7.069229!
        Me.Line27.Border.BottomColor = System.Drawing.Color.Black
        Me.Line27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line27.Border.LeftColor = System.Drawing.Color.Black
        Me.Line27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line27.Border.RightColor = System.Drawing.Color.Black
        Me.Line27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line27.Border.TopColor = System.Drawing.Color.Black
        Me.Line27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line27.Height = 0!
        Me.Line27.Left = 0!
        Me.Line27.LineWeight = 1.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 7.319229!
        Me.Line27.Width = 10.90158!
        Me.Line27.X1 = 0!
        Me.Line27.X2 = 10.90158!
        Me.Line27.Y1 = 7.319229!
        Me.Line27.Y2 = 7.319229!
        Me.Line28.Border.BottomColor = System.Drawing.Color.Black
        Me.Line28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line28.Border.LeftColor = System.Drawing.Color.Black
        Me.Line28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line28.Border.RightColor = System.Drawing.Color.Black
        Me.Line28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line28.Border.TopColor = System.Drawing.Color.Black
        Me.Line28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line28.Height = 0!
        Me.Line28.Left = 0!
        Me.Line28.LineWeight = 1.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 7.569229!
        Me.Line28.Width = 10.90158!
        Me.Line28.X1 = 0!
        Me.Line28.X2 = 10.90158!
        Me.Line28.Y1 = 7.569229!
        Me.Line28.Y2 = 7.569229!
        Me.Line29.Border.BottomColor = System.Drawing.Color.Black
        Me.Line29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.LeftColor = System.Drawing.Color.Black
        Me.Line29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.RightColor = System.Drawing.Color.Black
        Me.Line29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.TopColor = System.Drawing.Color.Black
        Me.Line29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Height = 0!
        Me.Line29.Left = 0!
        Me.Line29.LineWeight = 1.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 7.819231!
        Me.Line29.Width = 10.90158!
        Me.Line29.X1 = 0!
        Me.Line29.X2 = 10.90158!
        Me.Line29.Y1 = 7.819231!
        Me.Line29.Y2 = 7.819231!
        Me.Line30.Border.BottomColor = System.Drawing.Color.Black
        Me.Line30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line30.Border.LeftColor = System.Drawing.Color.Black
        Me.Line30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line30.Border.RightColor = System.Drawing.Color.Black
        Me.Line30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line30.Border.TopColor = System.Drawing.Color.Black
        Me.Line30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line30.Height = 0!
        Me.Line30.Left = 0!
        Me.Line30.LineWeight = 1.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Top = 8.079646!
        Me.Line30.Width = 10.90158!
        Me.Line30.X1 = 0!
        Me.Line30.X2 = 10.90158!
        Me.Line30.Y1 = 8.079646!
        Me.Line30.Y2 = 8.079646!
        Me.Line31.Border.BottomColor = System.Drawing.Color.Black
        Me.Line31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line31.Border.LeftColor = System.Drawing.Color.Black
        Me.Line31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line31.Border.RightColor = System.Drawing.Color.Black
        Me.Line31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line31.Border.TopColor = System.Drawing.Color.Black
        Me.Line31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line31.Height = 0!
        Me.Line31.Left = 0!
        Me.Line31.LineWeight = 1.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Top = 8.633812!
        Me.Line31.Width = 10.90158!
        Me.Line31.X1 = 0!
        Me.Line31.X2 = 10.90158!
        Me.Line31.Y1 = 8.633812!
        Me.Line31.Y2 = 8.633812!
        Me.Line32.Border.BottomColor = System.Drawing.Color.Black
        Me.Line32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.LeftColor = System.Drawing.Color.Black
        Me.Line32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.RightColor = System.Drawing.Color.Black
        Me.Line32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.TopColor = System.Drawing.Color.Black
        Me.Line32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Height = 0!
        Me.Line32.Left = 0!
        Me.Line32.LineWeight = 1.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Top = 8.885898!
        Me.Line32.Width = 10.90158!
        Me.Line32.X1 = 0!
        Me.Line32.X2 = 10.90158!
        Me.Line32.Y1 = 8.885898!
        Me.Line32.Y2 = 8.885898!
        Me.Line33.Border.BottomColor = System.Drawing.Color.Black
        Me.Line33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line33.Border.LeftColor = System.Drawing.Color.Black
        Me.Line33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line33.Border.RightColor = System.Drawing.Color.Black
        Me.Line33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line33.Border.TopColor = System.Drawing.Color.Black
        Me.Line33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line33.Height = 0!
        Me.Line33.Left = 0!
        Me.Line33.LineWeight = 1.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Top = 6.455876!
        Me.Line33.Width = 10.90158!
        Me.Line33.X1 = 0!
        Me.Line33.X2 = 10.90158!
        Me.Line33.Y1 = 6.455876!
        Me.Line33.Y2 = 6.455876!
        Me.PageBreak1.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Height = 0.03125!
        Me.PageBreak1.Left = 0!
        Me.PageBreak1.Name = "PageBreak1"
        Me.PageBreak1.Size = New System.Drawing.SizeF(6.5!, 0.03125!)
        Me.PageBreak1.Top = 5.947917!
        Me.PageBreak1.Width = 6.5!
        Me.PageFooter.CanShrink = True
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        'ArptKS_Sub3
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fa" & _
                    "mily: ""ＭＳ 明朝""; vertical-align: middle; ddo-char-set: 204; font-size: 9pt; ", "Normal"))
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
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtV21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtG21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtE21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox69, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtAd21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox91, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtAe21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox113, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtA21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox135, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtF21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox178, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox72, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtV42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox95, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtG42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox118, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtE42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA41, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
