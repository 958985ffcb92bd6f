<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptET_Sub_EHT_S2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Public Sub New(ByVal dtSource2 As DataTable)
        MyBase.New()

        InitializeComponent()

        'ADD START 20130508
        _printTani = FrmESPT.IstFrmESPTension.PrintTani
        'ADD  E N D  20130508

        _dtSource = dtSource2

    End Sub

    ''' <summary>
    '''  Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">
    '''   true if managed resources should be disposed; otherwise, false.
    ''' </param>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

#Region "ActiveReports Designer generated code"
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptET_Sub_EHT_S2))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtS = New DataDynamics.ActiveReports.TextBox
        Me.txtTon = New DataDynamics.ActiveReports.TextBox
        Me.txtTo = New DataDynamics.ActiveReports.TextBox
        Me.txtBikou = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        CType(Me.txtS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBikou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.CanGrow = False
        Me.PageHeader.CanShrink = True
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtS, Me.txtTon, Me.txtTo, Me.txtBikou})
        Me.Detail.Height = 0.2905702!
        Me.Detail.Name = "Detail"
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
        Me.txtS.Left = 1.877953!
        Me.txtS.Name = "txtS"
        Me.txtS.Style = "text-align: center; background-color: White; vertical-align: middle; "
        Me.txtS.Text = "@@@@.@"
        Me.txtS.Top = 0.0!
        Me.txtS.Width = 0.9055118!
        '
        'txtTon
        '
        Me.txtTon.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTon.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTon.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTon.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTon.Border.RightColor = System.Drawing.Color.Black
        Me.txtTon.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTon.Border.TopColor = System.Drawing.Color.Black
        Me.txtTon.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTon.Height = 0.2362205!
        Me.txtTon.Left = 5.503937!
        Me.txtTon.Name = "txtTon"
        Me.txtTon.Style = "text-align: center; background-color: White; vertical-align: middle; "
        Me.txtTon.Text = "@@@@.@@"
        Me.txtTon.Top = 0.0!
        Me.txtTon.Width = 0.9055118!
        '
        'txtTo
        '
        Me.txtTo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTo.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTo.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTo.Height = 0.2362205!
        Me.txtTo.Left = 6.409449!
        Me.txtTo.Name = "txtTo"
        Me.txtTo.Style = "text-align: center; background-color: White; vertical-align: middle; "
        Me.txtTo.Text = "@@@@.@@"
        Me.txtTo.Top = 0.0!
        Me.txtTo.Width = 0.9055118!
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
        Me.txtBikou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtBikou.Height = 0.2362205!
        Me.txtBikou.Left = 7.31496!
        Me.txtBikou.Name = "txtBikou"
        Me.txtBikou.Style = "text-align: left; background-color: White; vertical-align: middle; "
        Me.txtBikou.Text = "@@@@@@@@@@@@"
        Me.txtBikou.Top = 0.0!
        Me.txtBikou.Width = 2.69685!
        '
        'PageFooter
        '
        Me.PageFooter.CanShrink = True
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3})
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
        Me.TextBox1.Left = 5.503937!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "text-align: center; vertical-align: middle; "
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.9055118!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Height = 0.1181102!
        Me.TextBox2.Left = 6.410186!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "text-align: center; vertical-align: middle; "
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.9055118!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Height = 0.1181102!
        Me.TextBox3.Left = 7.316436!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "text-align: center; vertical-align: middle; "
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 2.69685!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ARptET_Sub_EHT_S2
        '
        Me.MasterReport = False
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69!
        Me.PageSettings.PaperWidth = 8.27!
        Me.PrintWidth = 10.90158!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBikou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTon As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtBikou As DataDynamics.ActiveReports.TextBox
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
#End Region
    'ADD START 20130508
    Private ReadOnly _printTani As Boolean
    'ADD  E N D  20130508
End Class
