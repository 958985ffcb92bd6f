''' <summary>
''' ARptKKKSK_Sub2 の概要の説明です。
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptKKKSK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    'メモ: 以下のプロシージャは Designer で必要です。
    'Designer を使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptKKKSK_Sub2))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtTko = New DataDynamics.ActiveReports.TextBox
        Me.txtKNo = New DataDynamics.ActiveReports.TextBox
        Me.txtS = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        CType(Me.txtTko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtTko, Me.txtKNo, Me.txtS})
        Me.Detail.Height = 0.7874016!
        Me.Detail.Name = "Detail"
        '
        'txtTko
        '
        Me.txtTko.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTko.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTko.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTko.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTko.Border.RightColor = System.Drawing.Color.Black
        Me.txtTko.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTko.Border.TopColor = System.Drawing.Color.Black
        Me.txtTko.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTko.Height = 0.2362205!
        Me.txtTko.Left = 4.513165!
        Me.txtTko.Name = "txtTko"
        Me.txtTko.Style = "text-align: center; font-weight: normal; background-color: White; "
        Me.txtTko.Text = "Tko(kgf)"
        Me.txtTko.Top = 0.0005331337!
        Me.txtTko.Width = 0.9645669!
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
        Me.txtKNo.Left = 0.356914!
        Me.txtKNo.Name = "txtKNo"
        Me.txtKNo.Style = "text-align: center; font-weight: normal; background-color: White; "
        Me.txtKNo.Text = "KNo"
        Me.txtKNo.Top = 0.0!
        Me.txtKNo.Width = 0.6456693!
        '
        'txtS
        '
        Me.txtS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtS.Border.RightColor = System.Drawing.Color.Black
        Me.txtS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtS.Border.TopColor = System.Drawing.Color.Black
        Me.txtS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtS.Height = 0.2362205!
        Me.txtS.Left = 2.138164!
        Me.txtS.Name = "txtS"
        Me.txtS.Style = "text-align: center; font-weight: normal; background-color: White; "
        Me.txtS.Text = "S(m)"
        Me.txtS.Top = 0.0!
        Me.txtS.Width = 0.7913386!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1})
        Me.GroupHeader1.Height = 0.1181102!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatStyle = DataDynamics.ActiveReports.RepeatStyle.OnPage
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Height = 0.1181102!
        Me.TextBox1.Left = 0.356914!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "text-align: center; font-weight: normal; background-color: White; "
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.6456693!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
        '
        'ARptKKKSK_Sub2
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; col" & _
                    "or: Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtTko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents txtTko As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
End Class
