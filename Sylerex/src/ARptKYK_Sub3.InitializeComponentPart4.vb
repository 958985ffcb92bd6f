Partial Public Class ARptKYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' txtE20 and txtE21 share Left with txtTNo41 and txtTNo42, one row higher (Top 0.7533), so
    ''' they must move with those columns.
    ''' </summary>
    Private WithEvents txtE20 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Fixed "η" label at Left 0 for the txtE row; data columns start at 0.604.
    ''' </summary>
    Private WithEvents TextBox45 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Same Top as txtE20 and the "η" label. Its Left of 10.39583 is one pitch past txtE20
    ''' (9.906249 + 0.4895833), and matches txtTNo42.
    ''' </summary>
    Private WithEvents txtE21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Sizes are in inches: each cell is 0.472441 (12 mm) wide and 0.1574803 (4 mm) high, on a
    ''' pitch of about 0.4896, e.g. 0.6041667 + 0.4895833 = 1.09375 for txtTNo23.
    ''' </summary>
    Private WithEvents txtTNo22 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo23 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each cell leaves a gap of about 0.0171 between itself and the next, because the 0.4895833
    ''' pitch is wider than the 0.472441 width. Widening a cell past the pitch would make neighbours
    ''' overlap.
    ''' </summary>
    Private WithEvents txtTNo24 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo25 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo26 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo27 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo28 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo29 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo30 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo31 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo32 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo33 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo34 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtTNo32 lands on exactly 5.5: 0.6041667 + 10 × 0.4895833 = 5.5.
    ''' </summary>
    Private WithEvents txtTNo35 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo36 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo37 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo38 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo39 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo40 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Left 9.90625 matches txtE20's 9.906249 to within float rounding, so the two read as one
    ''' column.
    ''' </summary>
    Private WithEvents txtTNo41 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Last No. column. The 21 cells txtTNo22 to txtTNo42 cover 20 pitches: 0.6041667 + 20 ×
    ''' 0.4895833 = 10.39583. Adding a column here would push past Line5's 10.90158 width.
    ''' </summary>
    Private WithEvents txtTNo42 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Rule between the No. row (Top 0.9698) and the value row (Top 1.339). Its width of 10.90158
    ''' reaches past txtTNo42's right edge (10.39583 + 0.472441 ≈ 10.868).
    ''' </summary>
    Private WithEvents Line5 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Fixed "No." label at Left 0 on the txtTNo row (Top 0.9698165). It is one cell wide, so it
    ''' ends at 0.472, about 0.132 before the first data column at 0.604.
    ''' </summary>
    Private WithEvents TextBox25 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each txtV cell shares Left with the txtTNo of the same number, so both rows must shift
    ''' together.
    ''' </summary>
    Private WithEvents txtV22 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The value row sits 0.3693895 below the No. row (1.339206 − 0.9698165). It clears Line5 at
    ''' 1.146687 by about 0.19.
    ''' </summary>
    Private WithEvents txtV23 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV24 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV25 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV26 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV27 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV28 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV29 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV30 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV31 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV32 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV33 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV34 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV35 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Left 7.458333 matches txtTNo36, keeping each value under its number.
    ''' </summary>
    Private WithEvents txtV36 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV37 As DataDynamics.ActiveReports.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtE20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE20.Border.RightColor = System.Drawing.Color.Black
        Me.txtE20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE20.Border.TopColor = System.Drawing.Color.Black
        Me.txtE20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE20.Height = 0.1574803!
        Me.txtE20.Left = 9.906249!
        Me.txtE20.Name = "txtE20"
        Me.txtE20.Style = "text-align: center; "
        Me.txtE20.Text = Nothing
        Me.txtE20.Top = 0.7533136!
        Me.txtE20.Width = 0.472441!
        '
        'TextBox45
        '
        Me.TextBox45.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Height = 0.1574803!
        Me.TextBox45.Left = 0!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "text-align: center; "
        Me.TextBox45.Text = "η"
        Me.TextBox45.Top = 0.7533136!
        Me.TextBox45.Width = 0.472441!
        '
        'txtE21
        '
        Me.txtE21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE21.Border.RightColor = System.Drawing.Color.Black
        Me.txtE21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE21.Border.TopColor = System.Drawing.Color.Black
        Me.txtE21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE21.Height = 0.1574803!
        Me.txtE21.Left = 10.39583!
        Me.txtE21.Name = "txtE21"
        Me.txtE21.Style = "text-align: center; "
        Me.txtE21.Text = Nothing
        Me.txtE21.Top = 0.7533136!
        Me.txtE21.Width = 0.472441!
        '
        'txtTNo22
        '
        Me.txtTNo22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo22.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo22.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo22.Height = 0.1574803!
        Me.txtTNo22.Left = 0.6041667!
        Me.txtTNo22.Name = "txtTNo22"
        Me.txtTNo22.Style = "text-align: center; "
        Me.txtTNo22.Text = Nothing
        Me.txtTNo22.Top = 0.9698165!
        Me.txtTNo22.Width = 0.472441!
        '
        'txtTNo23
        '
        Me.txtTNo23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Height = 0.1574803!
        Me.txtTNo23.Left = 1.09375!
        Me.txtTNo23.Name = "txtTNo23"
        Me.txtTNo23.Style = "text-align: center; "
        Me.txtTNo23.Text = Nothing
        Me.txtTNo23.Top = 0.9698165!
        Me.txtTNo23.Width = 0.472441!
        '
        'txtTNo24
        '
        Me.txtTNo24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Height = 0.1574803!
        Me.txtTNo24.Left = 1.583333!
        Me.txtTNo24.Name = "txtTNo24"
        Me.txtTNo24.Style = "text-align: center; "
        Me.txtTNo24.Text = Nothing
        Me.txtTNo24.Top = 0.9698165!
        Me.txtTNo24.Width = 0.472441!
        '
        'txtTNo25
        '
        Me.txtTNo25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Height = 0.1574803!
        Me.txtTNo25.Left = 2.072917!
        Me.txtTNo25.Name = "txtTNo25"
        Me.txtTNo25.Style = "text-align: center; "
        Me.txtTNo25.Text = Nothing
        Me.txtTNo25.Top = 0.9698165!
        Me.txtTNo25.Width = 0.472441!
        '
        'txtTNo26
        '
        Me.txtTNo26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Height = 0.1574803!
        Me.txtTNo26.Left = 2.5625!
        Me.txtTNo26.Name = "txtTNo26"
        Me.txtTNo26.Style = "text-align: center; "
        Me.txtTNo26.Text = Nothing
        Me.txtTNo26.Top = 0.9698165!
        Me.txtTNo26.Width = 0.472441!
        '
        'txtTNo27
        '
        Me.txtTNo27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Height = 0.1574803!
        Me.txtTNo27.Left = 3.052083!
        Me.txtTNo27.Name = "txtTNo27"
        Me.txtTNo27.Style = "text-align: center; "
        Me.txtTNo27.Text = Nothing
        Me.txtTNo27.Top = 0.9698165!
        Me.txtTNo27.Width = 0.472441!
        '
        'txtTNo28
        '
        Me.txtTNo28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Height = 0.1574803!
        Me.txtTNo28.Left = 3.541667!
        Me.txtTNo28.Name = "txtTNo28"
        Me.txtTNo28.Style = "text-align: center; "
        Me.txtTNo28.Text = Nothing
        Me.txtTNo28.Top = 0.9698165!
        Me.txtTNo28.Width = 0.472441!
        '
        'txtTNo29
        '
        Me.txtTNo29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Height = 0.1574803!
        Me.txtTNo29.Left = 4.03125!
        Me.txtTNo29.Name = "txtTNo29"
        Me.txtTNo29.Style = "text-align: center; "
        Me.txtTNo29.Text = Nothing
        Me.txtTNo29.Top = 0.9698165!
        Me.txtTNo29.Width = 0.472441!
        '
        'txtTNo30
        '
        Me.txtTNo30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Height = 0.1574803!
        Me.txtTNo30.Left = 4.520833!
        Me.txtTNo30.Name = "txtTNo30"
        Me.txtTNo30.Style = "text-align: center; "
        Me.txtTNo30.Text = Nothing
        Me.txtTNo30.Top = 0.9698165!
        Me.txtTNo30.Width = 0.472441!
        '
        'txtTNo31
        '
        Me.txtTNo31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Height = 0.1574803!
        Me.txtTNo31.Left = 5.010417!
        Me.txtTNo31.Name = "txtTNo31"
        Me.txtTNo31.Style = "text-align: center; "
        Me.txtTNo31.Text = Nothing
        Me.txtTNo31.Top = 0.9698165!
        Me.txtTNo31.Width = 0.472441!
        '
        'txtTNo32
        '
        Me.txtTNo32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Height = 0.1574803!
        Me.txtTNo32.Left = 5.5!
        Me.txtTNo32.Name = "txtTNo32"
        Me.txtTNo32.Style = "text-align: center; "
        Me.txtTNo32.Text = Nothing
        Me.txtTNo32.Top = 0.9698165!
        Me.txtTNo32.Width = 0.472441!
        '
        'txtTNo33
        '
        Me.txtTNo33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Height = 0.1574803!
        Me.txtTNo33.Left = 5.989583!
        Me.txtTNo33.Name = "txtTNo33"
        Me.txtTNo33.Style = "text-align: center; "
        Me.txtTNo33.Text = Nothing
        Me.txtTNo33.Top = 0.9698165!
        Me.txtTNo33.Width = 0.472441!
        '
        'txtTNo34
        '
        Me.txtTNo34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Height = 0.1574803!
        Me.txtTNo34.Left = 6.479167!
        Me.txtTNo34.Name = "txtTNo34"
        Me.txtTNo34.Style = "text-align: center; "
        Me.txtTNo34.Text = Nothing
        Me.txtTNo34.Top = 0.9698165!
        Me.txtTNo34.Width = 0.472441!
        '
        'txtTNo35
        '
        Me.txtTNo35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Height = 0.1574803!
        Me.txtTNo35.Left = 6.96875!
        Me.txtTNo35.Name = "txtTNo35"
        Me.txtTNo35.Style = "text-align: center; "
        Me.txtTNo35.Text = Nothing
        Me.txtTNo35.Top = 0.9698165!
        Me.txtTNo35.Width = 0.472441!
        '
        'txtTNo36
        '
        Me.txtTNo36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Height = 0.1574803!
        Me.txtTNo36.Left = 7.458333!
        Me.txtTNo36.Name = "txtTNo36"
        Me.txtTNo36.Style = "text-align: center; "
        Me.txtTNo36.Text = Nothing
        Me.txtTNo36.Top = 0.9698165!
        Me.txtTNo36.Width = 0.472441!
        '
        'txtTNo37
        '
        Me.txtTNo37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Height = 0.1574803!
        Me.txtTNo37.Left = 7.947917!
        Me.txtTNo37.Name = "txtTNo37"
        Me.txtTNo37.Style = "text-align: center; "
        Me.txtTNo37.Text = Nothing
        Me.txtTNo37.Top = 0.9698165!
        Me.txtTNo37.Width = 0.472441!
        '
        'txtTNo38
        '
        Me.txtTNo38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Height = 0.1574803!
        Me.txtTNo38.Left = 8.4375!
        Me.txtTNo38.Name = "txtTNo38"
        Me.txtTNo38.Style = "text-align: center; "
        Me.txtTNo38.Text = Nothing
        Me.txtTNo38.Top = 0.9698165!
        Me.txtTNo38.Width = 0.472441!
        '
        'txtTNo39
        '
        Me.txtTNo39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Height = 0.1574803!
        Me.txtTNo39.Left = 8.927083!
        Me.txtTNo39.Name = "txtTNo39"
        Me.txtTNo39.Style = "text-align: center; "
        Me.txtTNo39.Text = Nothing
        Me.txtTNo39.Top = 0.9698165!
        Me.txtTNo39.Width = 0.472441!
        '
        'txtTNo40
        '
        Me.txtTNo40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo40.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo40.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo40.Height = 0.1574803!
        Me.txtTNo40.Left = 9.416667!
        Me.txtTNo40.Name = "txtTNo40"
        Me.txtTNo40.Style = "text-align: center; "
        Me.txtTNo40.Text = Nothing
        Me.txtTNo40.Top = 0.9698165!
        Me.txtTNo40.Width = 0.472441!
        '
        'txtTNo41
        '
        Me.txtTNo41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Height = 0.1574803!
        Me.txtTNo41.Left = 9.90625!
        Me.txtTNo41.Name = "txtTNo41"
        Me.txtTNo41.Style = "text-align: center; "
        Me.txtTNo41.Text = Nothing
        Me.txtTNo41.Top = 0.9698165!
        Me.txtTNo41.Width = 0.472441!
        '
        'txtTNo42
        '
        Me.txtTNo42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Height = 0.1574803!
        Me.txtTNo42.Left = 10.39583!
        Me.txtTNo42.Name = "txtTNo42"
        Me.txtTNo42.Style = "text-align: center; "
        Me.txtTNo42.Text = Nothing
        Me.txtTNo42.Top = 0.9698165!
        Me.txtTNo42.Width = 0.472441!
        '
        'Line5
        '
        Me.Line5.Border.BottomColor = System.Drawing.Color.Black
        Me.Line5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.LeftColor = System.Drawing.Color.Black
        Me.Line5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.RightColor = System.Drawing.Color.Black
        Me.Line5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.TopColor = System.Drawing.Color.Black
        Me.Line5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Height = 0!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 1.146687!
        Me.Line5.Width = 10.90158!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 10.90158!
        Me.Line5.Y1 = 1.146687!
        Me.Line5.Y2 = 1.146687!
        '
        'TextBox25
        '
        Me.TextBox25.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Height = 0.1574803!
        Me.TextBox25.Left = 0!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "text-align: center; "
        Me.TextBox25.Text = "No."
        Me.TextBox25.Top = 0.9698165!
        Me.TextBox25.Width = 0.472441!
        '
        'txtV22
        '
        Me.txtV22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV22.Border.RightColor = System.Drawing.Color.Black
        Me.txtV22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV22.Border.TopColor = System.Drawing.Color.Black
        Me.txtV22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV22.Height = 0.1574803!
        Me.txtV22.Left = 0.6041668!
        Me.txtV22.Name = "txtV22"
        Me.txtV22.Style = "text-align: center; "
        Me.txtV22.Text = Nothing
        Me.txtV22.Top = 1.339206!
        Me.txtV22.Width = 0.472441!
        '
        'txtV23
        '
        Me.txtV23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV23.Border.RightColor = System.Drawing.Color.Black
        Me.txtV23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV23.Border.TopColor = System.Drawing.Color.Black
        Me.txtV23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV23.Height = 0.1574803!
        Me.txtV23.Left = 1.09375!
        Me.txtV23.Name = "txtV23"
        Me.txtV23.Style = "text-align: center; "
        Me.txtV23.Text = Nothing
        Me.txtV23.Top = 1.339206!
        Me.txtV23.Width = 0.472441!
        '
        'txtV24
        '
        Me.txtV24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV24.Border.RightColor = System.Drawing.Color.Black
        Me.txtV24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV24.Border.TopColor = System.Drawing.Color.Black
        Me.txtV24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV24.Height = 0.1574803!
        Me.txtV24.Left = 1.583333!
        Me.txtV24.Name = "txtV24"
        Me.txtV24.Style = "text-align: center; "
        Me.txtV24.Text = Nothing
        Me.txtV24.Top = 1.339206!
        Me.txtV24.Width = 0.472441!
        '
        'txtV25
        '
        Me.txtV25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV25.Border.RightColor = System.Drawing.Color.Black
        Me.txtV25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV25.Border.TopColor = System.Drawing.Color.Black
        Me.txtV25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV25.Height = 0.1574803!
        Me.txtV25.Left = 2.072917!
        Me.txtV25.Name = "txtV25"
        Me.txtV25.Style = "text-align: center; "
        Me.txtV25.Text = Nothing
        Me.txtV25.Top = 1.339206!
        Me.txtV25.Width = 0.472441!
        '
        'txtV26
        '
        Me.txtV26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV26.Border.RightColor = System.Drawing.Color.Black
        Me.txtV26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV26.Border.TopColor = System.Drawing.Color.Black
        Me.txtV26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV26.Height = 0.1574803!
        Me.txtV26.Left = 2.5625!
        Me.txtV26.Name = "txtV26"
        Me.txtV26.Style = "text-align: center; "
        Me.txtV26.Text = Nothing
        Me.txtV26.Top = 1.339206!
        Me.txtV26.Width = 0.472441!
        '
        'txtV27
        '
        Me.txtV27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV27.Border.RightColor = System.Drawing.Color.Black
        Me.txtV27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV27.Border.TopColor = System.Drawing.Color.Black
        Me.txtV27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV27.Height = 0.1574803!
        Me.txtV27.Left = 3.052083!
        Me.txtV27.Name = "txtV27"
        Me.txtV27.Style = "text-align: center; "
        Me.txtV27.Text = Nothing
        Me.txtV27.Top = 1.339206!
        Me.txtV27.Width = 0.472441!
        '
        'txtV28
        '
        Me.txtV28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV28.Border.RightColor = System.Drawing.Color.Black
        Me.txtV28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV28.Border.TopColor = System.Drawing.Color.Black
        Me.txtV28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV28.Height = 0.1574803!
        Me.txtV28.Left = 3.541667!
        Me.txtV28.Name = "txtV28"
        Me.txtV28.Style = "text-align: center; "
        Me.txtV28.Text = Nothing
        Me.txtV28.Top = 1.339206!
        Me.txtV28.Width = 0.472441!
        '
        'txtV29
        '
        Me.txtV29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV29.Border.RightColor = System.Drawing.Color.Black
        Me.txtV29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV29.Border.TopColor = System.Drawing.Color.Black
        Me.txtV29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV29.Height = 0.1574803!
        Me.txtV29.Left = 4.03125!
        Me.txtV29.Name = "txtV29"
        Me.txtV29.Style = "text-align: center; "
        Me.txtV29.Text = Nothing
        Me.txtV29.Top = 1.339206!
        Me.txtV29.Width = 0.472441!
        '
        'txtV30
        '
        Me.txtV30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV30.Border.RightColor = System.Drawing.Color.Black
        Me.txtV30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV30.Border.TopColor = System.Drawing.Color.Black
        Me.txtV30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV30.Height = 0.1574803!
        Me.txtV30.Left = 4.520833!
        Me.txtV30.Name = "txtV30"
        Me.txtV30.Style = "text-align: center; "
        Me.txtV30.Text = Nothing
        Me.txtV30.Top = 1.339206!
        Me.txtV30.Width = 0.472441!
        '
        'txtV31
        '
        Me.txtV31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV31.Border.RightColor = System.Drawing.Color.Black
        Me.txtV31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV31.Border.TopColor = System.Drawing.Color.Black
        Me.txtV31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV31.Height = 0.1574803!
        Me.txtV31.Left = 5.010417!
        Me.txtV31.Name = "txtV31"
        Me.txtV31.Style = "text-align: center; "
        Me.txtV31.Text = Nothing
        Me.txtV31.Top = 1.339206!
        Me.txtV31.Width = 0.472441!
        '
        'txtV32
        '
        Me.txtV32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV32.Border.RightColor = System.Drawing.Color.Black
        Me.txtV32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV32.Border.TopColor = System.Drawing.Color.Black
        Me.txtV32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV32.Height = 0.1574803!
        Me.txtV32.Left = 5.5!
        Me.txtV32.Name = "txtV32"
        Me.txtV32.Style = "text-align: center; "
        Me.txtV32.Text = Nothing
        Me.txtV32.Top = 1.339206!
        Me.txtV32.Width = 0.472441!
        '
        'txtV33
        '
        Me.txtV33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV33.Border.RightColor = System.Drawing.Color.Black
        Me.txtV33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV33.Border.TopColor = System.Drawing.Color.Black
        Me.txtV33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV33.Height = 0.1574803!
        Me.txtV33.Left = 5.989583!
        Me.txtV33.Name = "txtV33"
        Me.txtV33.Style = "text-align: center; "
        Me.txtV33.Text = Nothing
        Me.txtV33.Top = 1.339206!
        Me.txtV33.Width = 0.472441!
        '
        'txtV34
        '
        Me.txtV34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV34.Border.RightColor = System.Drawing.Color.Black
        Me.txtV34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV34.Border.TopColor = System.Drawing.Color.Black
        Me.txtV34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV34.Height = 0.1574803!
        Me.txtV34.Left = 6.479167!
        Me.txtV34.Name = "txtV34"
        Me.txtV34.Style = "text-align: center; "
        Me.txtV34.Text = Nothing
        Me.txtV34.Top = 1.339206!
        Me.txtV34.Width = 0.472441!
        '
        'txtV35
        '
        Me.txtV35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV35.Border.RightColor = System.Drawing.Color.Black
        Me.txtV35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV35.Border.TopColor = System.Drawing.Color.Black
        Me.txtV35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV35.Height = 0.1574803!
        Me.txtV35.Left = 6.96875!
        Me.txtV35.Name = "txtV35"
        Me.txtV35.Style = "text-align: center; "
        Me.txtV35.Text = Nothing
        Me.txtV35.Top = 1.339206!
        Me.txtV35.Width = 0.472441!
        '
        'txtV36
        '
        Me.txtV36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV36.Border.RightColor = System.Drawing.Color.Black
        Me.txtV36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV36.Border.TopColor = System.Drawing.Color.Black
        Me.txtV36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV36.Height = 0.1574803!
        Me.txtV36.Left = 7.458333!
        Me.txtV36.Name = "txtV36"
        Me.txtV36.Style = "text-align: center; "
        Me.txtV36.Text = Nothing
        Me.txtV36.Top = 1.339206!
        Me.txtV36.Width = 0.472441!
        '
        'txtV37
        '
        Me.txtV37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV37.Border.LeftColor = System.Drawing.Color.Black
    End Sub

End Class
