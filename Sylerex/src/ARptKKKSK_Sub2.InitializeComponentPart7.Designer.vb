Partial Class ARptKKKSK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.txtF32.Top = 1.890814!
        Me.txtF32.Width = 0.472441!
        Me.txtF33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF33.Border.RightColor = System.Drawing.Color.Black
        Me.txtF33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF33.Border.TopColor = System.Drawing.Color.Black
        Me.txtF33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF33.Height = 0.1496063!
        Me.txtF33.Left = 5.989583!
        Me.txtF33.Name = "txtF33"
        Me.txtF33.Style = "text-align: center; "
        Me.txtF33.Text = Nothing
        Me.txtF33.Top = 1.890814!
        Me.txtF33.Width = 0.472441!
        '
        'txtF34
        '
        Me.txtF34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF34.Border.RightColor = System.Drawing.Color.Black
        Me.txtF34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF34.Border.TopColor = System.Drawing.Color.Black
        Me.txtF34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF34.Height = 0.1496063!
        Me.txtF34.Left = 6.479167!
        Me.txtF34.Name = "txtF34"
        Me.txtF34.Style = "text-align: center; "
        Me.txtF34.Text = Nothing
        Me.txtF34.Top = 1.890814!
        Me.txtF34.Width = 0.472441!
        '
        'txtF35
        '
        Me.txtF35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF35.Border.RightColor = System.Drawing.Color.Black
        Me.txtF35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF35.Border.TopColor = System.Drawing.Color.Black
        Me.txtF35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF35.Height = 0.1496063!
        Me.txtF35.Left = 6.96875!
        Me.txtF35.Name = "txtF35"
        Me.txtF35.Style = "text-align: center; "
        Me.txtF35.Text = Nothing
        Me.txtF35.Top = 1.890814!
        Me.txtF35.Width = 0.472441!
        '
        'txtF36
        '
        Me.txtF36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF36.Border.RightColor = System.Drawing.Color.Black
        Me.txtF36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF36.Border.TopColor = System.Drawing.Color.Black
        Me.txtF36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF36.Height = 0.1496063!
        Me.txtF36.Left = 7.458333!
        Me.txtF36.Name = "txtF36"
        Me.txtF36.Style = "text-align: center; "
        Me.txtF36.Text = Nothing
        Me.txtF36.Top = 1.890814!
        Me.txtF36.Width = 0.472441!
        '
        'txtF37
        '
        Me.txtF37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF37.Border.RightColor = System.Drawing.Color.Black
        Me.txtF37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF37.Border.TopColor = System.Drawing.Color.Black
        Me.txtF37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF37.Height = 0.1496063!
        Me.txtF37.Left = 7.947917!
        Me.txtF37.Name = "txtF37"
        Me.txtF37.Style = "text-align: center; "
        Me.txtF37.Text = Nothing
        Me.txtF37.Top = 1.890814!
        Me.txtF37.Width = 0.472441!
        '
        'txtF38
        '
        Me.txtF38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF38.Border.RightColor = System.Drawing.Color.Black
        Me.txtF38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF38.Border.TopColor = System.Drawing.Color.Black
        Me.txtF38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF38.Height = 0.1496063!
        Me.txtF38.Left = 8.437501!
        Me.txtF38.Name = "txtF38"
        Me.txtF38.Style = "text-align: center; "
        Me.txtF38.Text = Nothing
        Me.txtF38.Top = 1.890814!
        Me.txtF38.Width = 0.472441!
        '
        'txtF39
        '
        Me.txtF39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF39.Border.RightColor = System.Drawing.Color.Black
        Me.txtF39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF39.Border.TopColor = System.Drawing.Color.Black
        Me.txtF39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF39.Height = 0.1496063!
        Me.txtF39.Left = 8.927084!
        Me.txtF39.Name = "txtF39"
        Me.txtF39.Style = "text-align: center; "
        Me.txtF39.Text = Nothing
        Me.txtF39.Top = 1.890814!
        Me.txtF39.Width = 0.472441!
        '
        'txtF40
        '
        Me.txtF40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF40.Border.RightColor = System.Drawing.Color.Black
        Me.txtF40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF40.Border.TopColor = System.Drawing.Color.Black
        Me.txtF40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF40.Height = 0.1496063!
        Me.txtF40.Left = 9.416668!
        Me.txtF40.Name = "txtF40"
        Me.txtF40.Style = "text-align: center; "
        Me.txtF40.Text = Nothing
        Me.txtF40.Top = 1.890814!
        Me.txtF40.Width = 0.472441!
        '
        'txtF41
        '
        Me.txtF41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF41.Border.RightColor = System.Drawing.Color.Black
        Me.txtF41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF41.Border.TopColor = System.Drawing.Color.Black
        Me.txtF41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF41.Height = 0.1496063!
        Me.txtF41.Left = 9.906249!
        Me.txtF41.Name = "txtF41"
        Me.txtF41.Style = "text-align: center; "
        Me.txtF41.Text = Nothing
        Me.txtF41.Top = 1.890814!
        Me.txtF41.Width = 0.472441!
        '
        'TextBox116
        '
        Me.TextBox116.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox116.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox116.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox116.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox116.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox116.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox116.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox116.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox116.Height = 0.1496063!
        Me.TextBox116.Left = 0!
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Style = "text-align: center; "
        Me.TextBox116.Text = "φ"
        Me.TextBox116.Top = 1.890814!
        Me.TextBox116.Width = 0.472441!
        '
        'txtF42
        '
        Me.txtF42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF42.Border.RightColor = System.Drawing.Color.Black
        Me.txtF42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF42.Border.TopColor = System.Drawing.Color.Black
        Me.txtF42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtF42.Height = 0.1496063!
        Me.txtF42.Left = 10.39583!
        Me.txtF42.Name = "txtF42"
        Me.txtF42.Style = "text-align: center; "
        Me.txtF42.Text = Nothing
        Me.txtF42.Top = 1.890814!
        Me.txtF42.Width = 0.472441!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'ARptKKKSK_Sub2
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fami" & _
                    "ly: ""ＭＳ 明朝""; ddo-char-set: 204; vertical-align: middle; font-size: 9pt; ", "Normal"))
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
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo2, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe42, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
