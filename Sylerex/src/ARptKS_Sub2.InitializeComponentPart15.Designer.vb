Partial Public Class ARptKS_Sub2

    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'Line18
        '
        Me.Line18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line18.Border.LeftColor = System.Drawing.Color.Black
        Me.Line18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line18.Border.RightColor = System.Drawing.Color.Black
        Me.Line18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line18.Border.TopColor = System.Drawing.Color.Black
        Me.Line18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line18.Height = 0.0!
        Me.Line18.Left = 0.0!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 4.757959!
        Me.Line18.Width = 10.90158!
        Me.Line18.X1 = 0.0!
        Me.Line18.X2 = 10.90158!
        Me.Line18.Y1 = 4.757959!
        Me.Line18.Y2 = 4.757959!
        '
        'Line19
        '
        Me.Line19.Border.BottomColor = System.Drawing.Color.Black
        Me.Line19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line19.Border.LeftColor = System.Drawing.Color.Black
        Me.Line19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line19.Border.RightColor = System.Drawing.Color.Black
        Me.Line19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line19.Border.TopColor = System.Drawing.Color.Black
        Me.Line19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 0.0!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 5.018375!
        Me.Line19.Width = 10.90158!
        Me.Line19.X1 = 0.0!
        Me.Line19.X2 = 10.90158!
        Me.Line19.Y1 = 5.018375!
        Me.Line19.Y2 = 5.018375!
        '
        'Line20
        '
        Me.Line20.Border.BottomColor = System.Drawing.Color.Black
        Me.Line20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.LeftColor = System.Drawing.Color.Black
        Me.Line20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.RightColor = System.Drawing.Color.Black
        Me.Line20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.TopColor = System.Drawing.Color.Black
        Me.Line20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 0.0!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 5.572541!
        Me.Line20.Width = 10.90158!
        Me.Line20.X1 = 0.0!
        Me.Line20.X2 = 10.90158!
        Me.Line20.Y1 = 5.572541!
        Me.Line20.Y2 = 5.572541!
        '
        'Line21
        '
        Me.Line21.Border.BottomColor = System.Drawing.Color.Black
        Me.Line21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.LeftColor = System.Drawing.Color.Black
        Me.Line21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.RightColor = System.Drawing.Color.Black
        Me.Line21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.TopColor = System.Drawing.Color.Black
        Me.Line21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Height = 0.0!
        Me.Line21.Left = 0.0!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 5.824626!
        Me.Line21.Width = 10.90158!
        Me.Line21.X1 = 0.0!
        Me.Line21.X2 = 10.90158!
        Me.Line21.Y1 = 5.824626!
        Me.Line21.Y2 = 5.824626!
        '
        'Line22
        '
        Me.Line22.Border.BottomColor = System.Drawing.Color.Black
        Me.Line22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.LeftColor = System.Drawing.Color.Black
        Me.Line22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.RightColor = System.Drawing.Color.Black
        Me.Line22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.TopColor = System.Drawing.Color.Black
        Me.Line22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Height = 0.0!
        Me.Line22.Left = 0.0!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 3.394605!
        Me.Line22.Width = 10.90158!
        Me.Line22.X1 = 0.0!
        Me.Line22.X2 = 10.90158!
        Me.Line22.Y1 = 3.394605!
        Me.Line22.Y2 = 3.394605!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'ARptKS_Sub2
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; vertical-align: middle; font-size: 9pt; ", "Normal"))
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
        CType(Me.txtA42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox209, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtF42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox252, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
