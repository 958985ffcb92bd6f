Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ARptKYK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "ActiveReport Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'TextBox93
        '
        Me.TextBox93.Style = "text-align: center; "
        Me.TextBox93.Text = "η"
        Me.TextBox93.Top = 1.7!
        Me.TextBox93.Width = 0.472441!
        '
        'txtE42
        '
        Me.txtE42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE42.Border.RightColor = System.Drawing.Color.Black
        Me.txtE42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE42.Border.TopColor = System.Drawing.Color.Black
        Me.txtE42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE42.Height = 0.1574803!
        Me.txtE42.Left = 10.39583!
        Me.txtE42.Name = "txtE42"
        Me.txtE42.Style = "text-align: center; "
        Me.txtE42.Text = Nothing
        Me.txtE42.Top = 1.7!
        Me.txtE42.Width = 0.472441!
        '
        'ARptKYK_Sub2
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
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

#End Region
End Class
