Partial Public Class ARptTUSK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtPosition3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.Border.TopColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.CanGrow = False
        Me.txtPosition3.Height = 0.1574803!
        Me.txtPosition3.Left = 0.6041668!
        Me.txtPosition3.Name = "txtPosition3"
        Me.txtPosition3.Style = "text-align: left; white-space: nowrap; "
        Me.txtPosition3.Text = Nothing
        Me.txtPosition3.Top = 1.365437!
        Me.txtPosition3.Width = 10.26411!
        '
        'txtJyoutaiNo3
        '
        Me.txtJyoutaiNo3.Border.BottomColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Border.LeftColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Border.RightColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Border.TopColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Height = 0.1574803!
        Me.txtJyoutaiNo3.Left = 0.0!
        Me.txtJyoutaiNo3.Name = "txtJyoutaiNo3"
        Me.txtJyoutaiNo3.Style = "text-align: center; "
        Me.txtJyoutaiNo3.Text = "(@)"
        Me.txtJyoutaiNo3.Top = 1.365437!
        Me.txtJyoutaiNo3.Width = 0.472441!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'ARptTUSK_Sub3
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color" & _
                    ": Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; vertical-align: midd" & _
                    "le; ", "Normal"))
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
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo2, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
