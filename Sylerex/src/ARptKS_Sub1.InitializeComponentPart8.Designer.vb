Partial Public Class ARptKS_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'Line2
        '
        Me.Line2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line2.Border.TopColor = System.Drawing.Color.Black
        Me.Line2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.2416667!
        Me.Line2.Width = 10.90158!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.90158!
        Me.Line2.Y1 = 0.2416667!
        Me.Line2.Y2 = 0.2416667!
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Height = 0.1574803!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "text-align: center; "
        Me.TextBox1.Text = "No."
        Me.TextBox1.Top = 0.0492126!
        Me.TextBox1.Width = 0.472441!
        '
        'txtTNo19
        '
        Me.txtTNo19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo19.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo19.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo19.Height = 0.1574803!
        Me.txtTNo19.Left = 9.416667!
        Me.txtTNo19.Name = "txtTNo19"
        Me.txtTNo19.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo19.Text = Nothing
        Me.txtTNo19.Top = 0.0492126!
        Me.txtTNo19.Width = 0.472441!
        '
        'txtTNo20
        '
        Me.txtTNo20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo20.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo20.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo20.Height = 0.1574803!
        Me.txtTNo20.Left = 9.90625!
        Me.txtTNo20.Name = "txtTNo20"
        Me.txtTNo20.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo20.Text = Nothing
        Me.txtTNo20.Top = 0.0492126!
        Me.txtTNo20.Width = 0.472441!
        '
        'txtTNo21
        '
        Me.txtTNo21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo21.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo21.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo21.Height = 0.1574803!
        Me.txtTNo21.Left = 10.39583!
        Me.txtTNo21.Name = "txtTNo21"
        Me.txtTNo21.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo21.Text = Nothing
        Me.txtTNo21.Top = 0.0492126!
        Me.txtTNo21.Width = 0.472441!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = false
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtTsuukaTettou})
        Me.GroupHeader2.Height = 0.1574803!
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.Visible = false
        '
        'txtTsuukaTettou
        '
        Me.txtTsuukaTettou.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsuukaTettou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsuukaTettou.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsuukaTettou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsuukaTettou.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsuukaTettou.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsuukaTettou.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsuukaTettou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsuukaTettou.Height = 0.1574803!
        Me.txtTsuukaTettou.Left = 0.0!
        Me.txtTsuukaTettou.Name = "txtTsuukaTettou"
        Me.txtTsuukaTettou.Style = "text-align: left; font-size: 10pt; "
        Me.txtTsuukaTettou.Text = "【 接続点（カウンタウェイト）　通過鉄塔 ： @@@@@@ 】"
        Me.txtTsuukaTettou.Top = 0.0!
        Me.txtTsuukaTettou.Width = 5.706817!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.Visible = false
        '
        'ARptKS_Sub1
        '
        Me.MasterReport = false
        Me.PageSettings.DefaultPaperSize = false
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
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; fo"& _
                    "nt-family: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle"& _
                    "; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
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
        CType(Me.txtTsuukaTettou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit

End Sub

End Class
