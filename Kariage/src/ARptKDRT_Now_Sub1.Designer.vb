<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptKDRT_Now_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'ActiveReport overrides dispose to clean up the component list. Do not modify
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Active Report Designer
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'Do not modify the procedure using the ActiveReports Designer
    'Do not modify the procedure using the code editor.

#Region "ActiveReports Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptKDRT_Now_Sub1))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtKNo = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo = New DataDynamics.ActiveReports.TextBox
        Me.txtS = New DataDynamics.ActiveReports.TextBox
        Me.txtHeight = New DataDynamics.ActiveReports.TextBox
        Me.txtTko = New DataDynamics.ActiveReports.TextBox
        Me.txtV = New DataDynamics.ActiveReports.TextBox
        Me.txtH = New DataDynamics.ActiveReports.TextBox
        Me.txtG = New DataDynamics.ActiveReports.TextBox
        Me.txtBiko = New DataDynamics.ActiveReports.TextBox
        Me.txtShita = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        CType(Me.txtKNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBiko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtKNo, Me.txtTNo, Me.txtS, Me.txtHeight, Me.txtTko, Me.txtV, Me.txtH, Me.txtG, Me.txtBiko, Me.txtShita})
        Me.Detail.Height = 0.7874016!
        Me.Detail.Name = "Detail"
        '
        'txtKNo
        '
        Me.txtKNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtKNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtKNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtKNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtKNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtKNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtKNo.Height = 0.2362205!
        Me.txtKNo.Left = 0.3393617!
        Me.txtKNo.Name = "txtKNo"
        Me.txtKNo.Style = "text-align: center; font-weight: normal; "
        Me.txtKNo.Text = Nothing
        Me.txtKNo.Top = 0!
        Me.txtKNo.Width = 0.6456693!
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
        Me.txtTNo.Left = 0.985195!
        Me.txtTNo.Name = "txtTNo"
        Me.txtTNo.Style = "text-align: center; font-weight: normal; "
        Me.txtTNo.Text = "TNo"
        Me.txtTNo.Top = 0!
        Me.txtTNo.Width = 1.133858!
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
        Me.txtS.Left = 2.120612!
        Me.txtS.Name = "txtS"
        Me.txtS.Style = "text-align: center; font-weight: normal; "
        Me.txtS.Text = Nothing
        Me.txtS.Top = 0!
        Me.txtS.Width = 0.7913386!
        '
        'txtHeight
        '
        Me.txtHeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtHeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtHeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHeight.Height = 0.2362205!
        Me.txtHeight.Left = 3.703946!
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Style = "text-align: center; font-weight: normal; "
        Me.txtHeight.Text = "h(m)"
        Me.txtHeight.Top = 0!
        Me.txtHeight.Width = 0.7913386!
        '
        'txtTko
        '
        Me.txtTko.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTko.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTko.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTko.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTko.Border.RightColor = System.Drawing.Color.Black
        Me.txtTko.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTko.Border.TopColor = System.Drawing.Color.Black
        Me.txtTko.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTko.Height = 0.2362205!
        Me.txtTko.Left = 4.495613!
        Me.txtTko.Name = "txtTko"
        Me.txtTko.Style = "text-align: center; font-weight: normal; "
        Me.txtTko.Text = Nothing
        Me.txtTko.Top = 0!
        Me.txtTko.Width = 0.9645669!
        '
        'txtV
        '
        Me.txtV.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtV.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtV.Border.RightColor = System.Drawing.Color.Black
        Me.txtV.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtV.Border.TopColor = System.Drawing.Color.Black
        Me.txtV.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtV.Height = 0.2362205!
        Me.txtV.Left = 5.460179!
        Me.txtV.Name = "txtV"
        Me.txtV.Style = "text-align: center; font-weight: normal; "
        Me.txtV.Text = "V(kgf)"
        Me.txtV.Top = 0!
        Me.txtV.Width = 0.9645669!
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
        Me.txtH.Left = 6.424747!
        Me.txtH.Name = "txtH"
        Me.txtH.Style = "text-align: center; font-weight: normal; "
        Me.txtH.Text = "H(kgf)"
        Me.txtH.Top = 0!
        Me.txtH.Width = 0.9645669!
        '
        'txtG
        '
        Me.txtG.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtG.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtG.Border.RightColor = System.Drawing.Color.Black
        Me.txtG.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtG.Border.TopColor = System.Drawing.Color.Black
        Me.txtG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtG.Height = 0.2362205!
        Me.txtG.Left = 7.389313!
        Me.txtG.Name = "txtG"
        Me.txtG.Style = "text-align: center; font-weight: normal; "
        Me.txtG.Text = "G(m)"
        Me.txtG.Top = 0!
        Me.txtG.Width = 0.9645669!
        '
        'txtBiko
        '
        Me.txtBiko.Border.BottomColor = System.Drawing.Color.Black
        Me.txtBiko.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtBiko.Border.LeftColor = System.Drawing.Color.Black
        Me.txtBiko.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtBiko.Border.RightColor = System.Drawing.Color.Black
        Me.txtBiko.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtBiko.Border.TopColor = System.Drawing.Color.Black
        Me.txtBiko.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtBiko.Height = 0.2362205!
        Me.txtBiko.Left = 8.35388!
        Me.txtBiko.Name = "txtBiko"
        Me.txtBiko.Style = "text-align: left; font-weight: normal; "
        Me.txtBiko.Text = Nothing
        Me.txtBiko.Top = 0!
        Me.txtBiko.Width = 2.208662!
        '
        'txtShita
        '
        Me.txtShita.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShita.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShita.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShita.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShita.Border.RightColor = System.Drawing.Color.Black
        Me.txtShita.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShita.Border.TopColor = System.Drawing.Color.Black
        Me.txtShita.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShita.Height = 0.2362205!
        Me.txtShita.Left = 2.912279!
        Me.txtShita.Name = "txtShita"
        Me.txtShita.Style = "text-align: center; font-weight: normal; "
        Me.txtShita.Text = "θ（°'）"
        Me.txtShita.Top = 0!
        Me.txtShita.Width = 0.7913386!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'ARptKDRT_Now_Sub1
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color" & _
                    ": Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; vertical-align: m" & _
                    "iddle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtKNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBiko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#End Region

    Friend WithEvents txtKNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHeight As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTko As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtBiko As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShita As DataDynamics.ActiveReports.TextBox
End Class
