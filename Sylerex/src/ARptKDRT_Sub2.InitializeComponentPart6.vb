Imports System.ComponentModel
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ARptKDRT_Sub2
    Inherits ActiveReport3

#Region " ActiveReports デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        CType(Me.TextBox93, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.txtG42, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtG42, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtG42, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtG42, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtG42, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtG42, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtG42, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtG42, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtG42, DataDynamics.ActiveReports.ARControl).Height = 0.1574803!
        CType(Me.txtG42, DataDynamics.ActiveReports.ARControl).Left = 10.39583!
        CType(Me.txtG42, DataDynamics.ActiveReports.ARControl).Name = "txtG42"
        Me.txtG42.Style = "text-align: center; "
        Me.txtG42.Text = Nothing
        CType(Me.txtG42, DataDynamics.ActiveReports.ARControl).Top = 1.7!
        CType(Me.txtG42, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.PageFooter, DataDynamics.ActiveReports.Section).Height = 0.0!
        CType(Me.PageFooter, DataDynamics.ActiveReports.Section).Name = "PageFooter"
        CType(Me.PageFooter, DataDynamics.ActiveReports.Section).Visible = False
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Blac" & _
                    "k; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; vertical-align: middle; ", "Normal"))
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
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

#End Region

End Class
