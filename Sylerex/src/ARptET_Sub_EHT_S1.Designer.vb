#Region "レイアウトデザイナで使用可能"
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ARptET_Sub_EHT_S1 : Inherits DataDynamics.ActiveReports.ActiveReport3

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    'メモリを解放する場合当該コードをオンにする
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

#Region "ActiveReports デザイナー用に必要なコード"
    'コードの変更はデザイナー使用時にオーバーライドされる場合があります。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptET_Sub_EHT_S1))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtS = New DataDynamics.ActiveReports.TextBox
        Me.txtTo = New DataDynamics.ActiveReports.TextBox
        Me.txtTon = New DataDynamics.ActiveReports.TextBox
        Me.txtBikou = New DataDynamics.ActiveReports.TextBox
        Me.txtTse = New DataDynamics.ActiveReports.TextBox
        Me.txtH = New DataDynamics.ActiveReports.TextBox
        Me.txtTsd = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        CType(Me.txtS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBikou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.CanShrink = True
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtS, Me.txtTo, Me.txtTon, Me.txtBikou, Me.txtTse, Me.txtH, Me.txtTsd, Me.txtTNo})
        Me.Detail.Height = 0.3541667!
        Me.Detail.Name = "Detail"
        '
        'txtS
        '
        Me.txtS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtS.Border.RightColor = System.Drawing.Color.Black
        Me.txtS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtS.Border.TopColor = System.Drawing.Color.Black
        Me.txtS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtS.Height = 0.2362205!
        Me.txtS.Left = 1.875!
        Me.txtS.Name = "txtS"
        Me.txtS.Style = "text-align: right; vertical-align: middle; "
        Me.txtS.Text = Nothing
        Me.txtS.Top = 0.0!
        Me.txtS.Width = 0.9055118!
        '
        'txtTo
        '
        Me.txtTo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTo.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo.Height = 0.2362205!
        Me.txtTo.Left = 6.406496!
        Me.txtTo.Name = "txtTo"
        Me.txtTo.Style = "text-align: right; vertical-align: middle; "
        Me.txtTo.Text = Nothing
        Me.txtTo.Top = 0.0!
        Me.txtTo.Width = 0.9055118!
        '
        'txtTon
        '
        Me.txtTon.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTon.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTon.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTon.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTon.Border.RightColor = System.Drawing.Color.Black
        Me.txtTon.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTon.Border.TopColor = System.Drawing.Color.Black
        Me.txtTon.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTon.Height = 0.2362205!
        Me.txtTon.Left = 5.500984!
        Me.txtTon.Name = "txtTon"
        Me.txtTon.Style = "text-align: right; vertical-align: middle; "
        Me.txtTon.Text = Nothing
        Me.txtTon.Top = 0.0!
        Me.txtTon.Width = 0.9055118!
        '
        'txtBikou
        '
        Me.txtBikou.Border.BottomColor = System.Drawing.Color.Black
        Me.txtBikou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtBikou.Border.LeftColor = System.Drawing.Color.Black
        Me.txtBikou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtBikou.Border.RightColor = System.Drawing.Color.Black
        Me.txtBikou.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtBikou.Border.TopColor = System.Drawing.Color.Black
        Me.txtBikou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtBikou.Height = 0.2362205!
        Me.txtBikou.Left = 7.312006!
        Me.txtBikou.Name = "txtBikou"
        Me.txtBikou.Style = "text-align: left; vertical-align: middle; "
        Me.txtBikou.Text = Nothing
        Me.txtBikou.Top = 0.0!
        Me.txtBikou.Width = 2.69685!
        '
        'txtTse
        '
        Me.txtTse.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTse.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTse.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTse.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTse.Border.RightColor = System.Drawing.Color.Black
        Me.txtTse.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTse.Border.TopColor = System.Drawing.Color.Black
        Me.txtTse.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTse.Height = 0.2362205!
        Me.txtTse.Left = 4.596702!
        Me.txtTse.Name = "txtTse"
        Me.txtTse.Style = "text-align: center; vertical-align: middle; "
        Me.txtTse.Text = "@@@@.@@"
        Me.txtTse.Top = 0.0!
        Me.txtTse.Width = 0.9055118!
        '
        'txtH
        '
        Me.txtH.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtH.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtH.Border.RightColor = System.Drawing.Color.Black
        Me.txtH.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtH.Border.TopColor = System.Drawing.Color.Black
        Me.txtH.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtH.Height = 0.2362205!
        Me.txtH.Left = 2.784203!
        Me.txtH.Name = "txtH"
        Me.txtH.Style = "text-align: center; vertical-align: middle; "
        Me.txtH.Text = "-@@@.@"
        Me.txtH.Top = 0.0!
        Me.txtH.Width = 0.9055118!
        '
        'txtTsd
        '
        Me.txtTsd.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsd.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTsd.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsd.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTsd.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsd.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTsd.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsd.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTsd.Height = 0.2362205!
        Me.txtTsd.Left = 3.690452!
        Me.txtTsd.Name = "txtTsd"
        Me.txtTsd.Style = "text-align: center; vertical-align: middle; "
        Me.txtTsd.Text = "@@@@.@@"
        Me.txtTsd.Top = 0.0!
        Me.txtTsd.Width = 0.9055118!
        '
        'txtTNo
        '
        Me.txtTNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTNo.Height = 0.2362205!
        Me.txtTNo.Left = 0.8858268!
        Me.txtTNo.Name = "txtTNo"
        Me.txtTNo.Style = "text-align: center; vertical-align: middle; "
        Me.txtTNo.Text = "@@@@@@"
        Me.txtTNo.Top = 0.0!
        Me.txtTNo.Width = 0.992126!
        '
        'PageFooter
        '
        Me.PageFooter.CanShrink = True
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ARptET_Sub_EHT_S1
        '
        Me.MasterReport = False
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69!
        Me.PageSettings.PaperWidth = 8.27!
        Me.PrintWidth = 10.90158!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font" & _
                    "-size: 10pt; color: Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBikou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtTNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTsd As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTse As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTon As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtBikou As DataDynamics.ActiveReports.TextBox
#End Region

End Class
#End Region
