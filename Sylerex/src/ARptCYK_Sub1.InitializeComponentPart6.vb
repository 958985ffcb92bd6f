Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ARptCYK_Sub1
	Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.txtTNo19.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo19.Height = 0.1574803!
        Me.txtTNo19.Left = 9.416667!
        Me.txtTNo19.Name = "txtTNo19"
        Me.txtTNo19.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo19.Text = Nothing
        Me.txtTNo19.Top = 0.02312992!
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
        Me.txtTNo20.Top = 0.02312992!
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
        Me.txtTNo21.Top = 0.02312992!
        Me.txtTNo21.Width = 0.472441!
        '
        'ARptCYK_Sub1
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
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-" & _
                    "family: ""ＭＳ 明朝""; vertical-align: middle; ddo-char-set: 204; font-size: 9p" & _
                    "t; ", "Normal"))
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
        CType(Me.txtSit01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF21, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
