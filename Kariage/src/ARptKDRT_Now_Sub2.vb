''' <summary>
''' Fills a zero-margin landscape subreport with one row of three bordered cells for each record of
''' a supplied DataTable. The constructor stores the table, ReportStart binds it as the data source,
''' and FetchData then copies the No, S and Tko fields of each fetched row into the cells. The page
''' header, page footer and group footer are hidden, leaving a thin, empty bordered strip in the
''' group header that repeats on every page.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class ARptKDRT_Now_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Held from construction until ReportStart assigns it as DataSource; nothing else reads it.
    ''' </summary>
    Private _dtSource As DataTable

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptKDRT_Now_Sub2))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtKNo = New DataDynamics.ActiveReports.TextBox
        Me.txtS = New DataDynamics.ActiveReports.TextBox
        Me.txtTko = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        CType(Me.txtKNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTko, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtKNo, Me.txtS, Me.txtTko})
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
        Me.txtKNo.Left = 0.3391972!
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
        Me.txtS.Left = 2.120447!
        Me.txtS.Name = "txtS"
        Me.txtS.Style = "text-align: center; font-weight: normal; background-color: White; "
        Me.txtS.Text = "S(m)"
        Me.txtS.Top = 0.0!
        Me.txtS.Width = 0.7913386!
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
        Me.txtTko.Left = 4.495448!
        Me.txtTko.Name = "txtTko"
        Me.txtTko.Style = "text-align: center; font-weight: normal; background-color: White; "
        Me.txtTko.Text = "Tko(kgf)"
        Me.txtTko.Top = 0.0!
        Me.txtTko.Width = 0.9645669!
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
        Me.TextBox1.Left = 0.3391972!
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
        'ARptKDRT_Now_Sub2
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color:" & _
                    " Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtKNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtKNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTko As DataDynamics.ActiveReports.TextBox
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter

    Public Sub New(ByVal dtSource As DataTable)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _dtSource = dtSource

    End Sub

    ''' <summary>
    ''' Runs once per fetched row and replaces the designer texts "KNo", "S(m)" and "Tko(kgf)" with
    ''' that row's values.
    ''' </summary>
    Private Sub ARptKDRT_Now_Sub2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles MyBase.FetchData
        Me.txtKNo.Text = Me.Fields("No").Value.ToString
        ' Pads to a width of 8 with one decimal, so 12.345 becomes "    12.3"; the cell centres
        ' the padded string.
        Me.txtS.Text = String.Format("{0,8:0.0}", Me.Fields("S").Value)
        ' Unlike S, Tko is printed without formatting, and a DBNull value in No or Tko becomes an
        ' empty string.
        Me.txtTko.Text = Me.Fields("Tko").Value.ToString

    End Sub

    Private Sub ARptKDRT_Now_Sub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The table is bound only here, and it must have columns No, S and Tko.
        Me.DataSource = _dtSource
    End Sub
End Class
