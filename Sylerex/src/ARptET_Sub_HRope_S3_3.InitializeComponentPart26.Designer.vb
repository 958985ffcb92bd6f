Partial Public Class ARptET_Sub_HRope_S3_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Me.txtT3Dip55.Name = "txtT3Dip55"
        Me.txtT3Dip55.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip55.Text = Nothing
        Me.txtT3Dip55.Top = 7.60985!
        Me.txtT3Dip55.Width = 0.472441!
        '
        'txtT3Dip56
        '
        Me.txtT3Dip56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip56.Height = 0.1496063!
        Me.txtT3Dip56.Left = 8.1875!
        Me.txtT3Dip56.Name = "txtT3Dip56"
        Me.txtT3Dip56.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip56.Text = Nothing
        Me.txtT3Dip56.Top = 7.60985!
        Me.txtT3Dip56.Width = 0.472441!
        '
        'txtT3Dip57
        '
        Me.txtT3Dip57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip57.Height = 0.1496063!
        Me.txtT3Dip57.Left = 8.677085!
        Me.txtT3Dip57.Name = "txtT3Dip57"
        Me.txtT3Dip57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip57.Text = Nothing
        Me.txtT3Dip57.Top = 7.60985!
        Me.txtT3Dip57.Width = 0.472441!
        '
        'txtT3Dip58
        '
        Me.txtT3Dip58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip58.Height = 0.1496063!
        Me.txtT3Dip58.Left = 9.166668!
        Me.txtT3Dip58.Name = "txtT3Dip58"
        Me.txtT3Dip58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip58.Text = Nothing
        Me.txtT3Dip58.Top = 7.60985!
        Me.txtT3Dip58.Width = 0.472441!
        '
        'txtT3Dip59
        '
        Me.txtT3Dip59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip59.Height = 0.1496063!
        Me.txtT3Dip59.Left = 9.656251!
        Me.txtT3Dip59.Name = "txtT3Dip59"
        Me.txtT3Dip59.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip59.Text = Nothing
        Me.txtT3Dip59.Top = 7.60985!
        Me.txtT3Dip59.Width = 0.472441!
        '
        'txtT3Dip60
        '
        Me.txtT3Dip60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip60.Height = 0.1496063!
        Me.txtT3Dip60.Left = 10.14583!
        Me.txtT3Dip60.Name = "txtT3Dip60"
        Me.txtT3Dip60.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip60.Text = Nothing
        Me.txtT3Dip60.Top = 7.60985!
        Me.txtT3Dip60.Width = 0.472441!
        '
        'TextBox974
        '
        Me.TextBox974.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox974.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox974.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox974.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox974.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox974.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox974.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox974.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox974.Height = 0.1496063!
        Me.TextBox974.Left = 0!
        Me.TextBox974.Name = "TextBox974"
        Me.TextBox974.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox974.Text = "DIP"
        Me.TextBox974.Top = 7.60985!
        Me.TextBox974.Width = 0.472441!
        '
        'Line9
        '
        Me.Line9.Border.BottomColor = System.Drawing.Color.Black
        Me.Line9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.LeftColor = System.Drawing.Color.Black
        Me.Line9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.RightColor = System.Drawing.Color.Black
        Me.Line9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.TopColor = System.Drawing.Color.Black
        Me.Line9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Height = 0!
        Me.Line9.Left = 0!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 7.75625!
        Me.Line9.Width = 10.90158!
        Me.Line9.X1 = 0!
        Me.Line9.X2 = 10.90158!
        Me.Line9.Y1 = 7.75625!
        Me.Line9.Y2 = 7.75625!
        '
        'PageBreak1
        '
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
        Me.PageBreak1.Size = New System.Drawing.SizeF(10.90158!, 0.03125!)
        Me.PageBreak1.Top = 5.5625!
        Me.PageBreak1.Width = 10.90158!
        '
        'ARptET_Sub_HRope_S3_3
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
        StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-f" & _
                    "amily: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle; ", "Normal"))
        StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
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
        CType(Me.TextBox1037, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox238, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox346, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox370, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox392, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox413, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox434, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox456, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox478, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox499, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox520, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox542, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox564, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox585, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip25, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
