Partial Public Class ARptCYK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ:
    '以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.txtTNoGF38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF38.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF38.Height = 0.1574803!
        Me.txtTNoGF38.Left = 8.4375!
        Me.txtTNoGF38.Name = "txtTNoGF38"
        Me.txtTNoGF38.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF38.Text = Nothing
        Me.txtTNoGF38.Top = 0.8092854!
        Me.txtTNoGF38.Width = 0.472441!
        '
        'TextBox176
        '
        Me.TextBox176.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox176.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox176.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox176.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox176.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox176.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox176.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox176.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox176.Height = 0.1574803!
        Me.TextBox176.Left = 0!
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Style = "text-align: center; "
        Me.TextBox176.Text = "No."
        Me.TextBox176.Top = 0.8092854!
        Me.TextBox176.Width = 0.472441!
        '
        'txtTNoGF39
        '
        Me.txtTNoGF39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF39.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF39.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF39.Height = 0.1574803!
        Me.txtTNoGF39.Left = 8.927083!
        Me.txtTNoGF39.Name = "txtTNoGF39"
        Me.txtTNoGF39.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF39.Text = Nothing
        Me.txtTNoGF39.Top = 0.8092854!
        Me.txtTNoGF39.Width = 0.472441!
        '
        'txtTNoGF40
        '
        Me.txtTNoGF40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF40.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF40.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF40.Height = 0.1574803!
        Me.txtTNoGF40.Left = 9.416667!
        Me.txtTNoGF40.Name = "txtTNoGF40"
        Me.txtTNoGF40.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF40.Text = Nothing
        Me.txtTNoGF40.Top = 0.8092854!
        Me.txtTNoGF40.Width = 0.472441!
        '
        'txtTNoGF41
        '
        Me.txtTNoGF41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF41.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF41.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF41.Height = 0.1574803!
        Me.txtTNoGF41.Left = 9.90625!
        Me.txtTNoGF41.Name = "txtTNoGF41"
        Me.txtTNoGF41.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF41.Text = Nothing
        Me.txtTNoGF41.Top = 0.8092854!
        Me.txtTNoGF41.Width = 0.472441!
        '
        'txtTNoGF42
        '
        Me.txtTNoGF42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF42.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF42.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF42.Height = 0.1574803!
        Me.txtTNoGF42.Left = 10.39583!
        Me.txtTNoGF42.Name = "txtTNoGF42"
        Me.txtTNoGF42.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF42.Text = Nothing
        Me.txtTNoGF42.Top = 0.8092854!
        Me.txtTNoGF42.Width = 0.472441!
        '
        'ARptCYK_Sub2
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
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-family:" & _
                    " ""ＭＳ 明朝""; vertical-align: middle; ddo-char-set: 204; font-size: 9pt; ", "Normal"))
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
        CType(Me.TextBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSit40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox92, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox113, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox114, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox115, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxH40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmaxT40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
