Partial Public Class ARptET_Sub_HRope_S3_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '''<summary>
    '''txtT1To23 コントロール。
    '''</summary>
    Private WithEvents txtT1To23 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1To24 コントロール。
    '''</summary>
    Private WithEvents txtT1To24 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1To25 コントロール。
    '''</summary>
    Private WithEvents txtT1To25 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1To26 コントロール。
    '''</summary>
    Private WithEvents txtT1To26 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1To27 コントロール。
    '''</summary>
    Private WithEvents txtT1To27 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1To28 コントロール。
    '''</summary>
    Private WithEvents txtT1To28 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1To29 コントロール。
    '''</summary>
    Private WithEvents txtT1To29 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1To30 コントロール。
    '''</summary>
    Private WithEvents txtT1To30 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1To31 コントロール。
    '''</summary>
    Private WithEvents txtT1To31 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1To32 コントロール。
    '''</summary>
    Private WithEvents txtT1To32 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1To33 コントロール。
    '''</summary>
    Private WithEvents txtT1To33 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1To34 コントロール。
    '''</summary>
    Private WithEvents txtT1To34 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1To35 コントロール。
    '''</summary>
    Private WithEvents txtT1To35 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1To36 コントロール。
    '''</summary>
    Private WithEvents txtT1To36 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1To37 コントロール。
    '''</summary>
    Private WithEvents txtT1To37 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1To38 コントロール。
    '''</summary>
    Private WithEvents txtT1To38 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1To39 コントロール。
    '''</summary>
    Private WithEvents txtT1To39 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1To40 コントロール。
    '''</summary>
    Private WithEvents txtT1To40 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox413 コントロール。
    '''</summary>
    Private WithEvents TextBox413 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip21 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip21 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip22 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip22 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip23 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip23 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip24 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip24 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip25 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip25 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip26 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip26 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip27 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip27 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip28 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip28 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip29 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip29 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip30 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip30 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip31 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip31 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip32 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip32 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip33 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip33 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip34 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip34 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip35 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip35 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip36 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip36 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip37 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip37 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip38 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip38 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip39 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip39 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtT1Dip40 コントロール。
    '''</summary>
    Private WithEvents txtT1Dip40 As DataDynamics.ActiveReports.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.txtT1To23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To23.Height = 0.1496063F
        Me.txtT1To23.Left = 1.822916F
        Me.txtT1To23.Name = "txtT1To23"
        Me.txtT1To23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To23.Text = Nothing
        Me.txtT1To23.Top = 2.438541F
        Me.txtT1To23.Width = 0.472441F
        Me.txtT1To24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To24.Height = 0.1496063F
        Me.txtT1To24.Left = 2.3125F
        Me.txtT1To24.Name = "txtT1To24"
        Me.txtT1To24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To24.Text = Nothing
        Me.txtT1To24.Top = 2.438541F
        Me.txtT1To24.Width = 0.472441F
        Me.txtT1To25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To25.Height = 0.1496063F
        Me.txtT1To25.Left = 2.802083F
        Me.txtT1To25.Name = "txtT1To25"
        Me.txtT1To25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To25.Text = Nothing
        Me.txtT1To25.Top = 2.438541F
        Me.txtT1To25.Width = 0.472441F
        Me.txtT1To26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To26.Height = 0.1496063F
        Me.txtT1To26.Left = 3.291666F
        Me.txtT1To26.Name = "txtT1To26"
        Me.txtT1To26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To26.Text = Nothing
        Me.txtT1To26.Top = 2.438541F
        Me.txtT1To26.Width = 0.472441F
        Me.txtT1To27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To27.Height = 0.1496063F
        Me.txtT1To27.Left = 3.78125F
        Me.txtT1To27.Name = "txtT1To27"
        Me.txtT1To27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To27.Text = Nothing
        Me.txtT1To27.Top = 2.438541F
        Me.txtT1To27.Width = 0.472441F
        Me.txtT1To28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To28.Height = 0.1496063F
        Me.txtT1To28.Left = 4.270833F
        Me.txtT1To28.Name = "txtT1To28"
        Me.txtT1To28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To28.Text = Nothing
        Me.txtT1To28.Top = 2.438541F
        Me.txtT1To28.Width = 0.472441F
        Me.txtT1To29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To29.Height = 0.1496063F
        Me.txtT1To29.Left = 4.760416F
        Me.txtT1To29.Name = "txtT1To29"
        Me.txtT1To29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To29.Text = Nothing
        Me.txtT1To29.Top = 2.438541F
        Me.txtT1To29.Width = 0.472441F
        Me.txtT1To30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To30.Height = 0.1496063F
        Me.txtT1To30.Left = 5.25F
        Me.txtT1To30.Name = "txtT1To30"
        Me.txtT1To30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To30.Text = Nothing
        Me.txtT1To30.Top = 2.438541F
        Me.txtT1To30.Width = 0.472441F
        Me.txtT1To31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To31.Height = 0.1496063F
        Me.txtT1To31.Left = 5.739583F
        Me.txtT1To31.Name = "txtT1To31"
        Me.txtT1To31.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To31.Text = Nothing
        Me.txtT1To31.Top = 2.438541F
        Me.txtT1To31.Width = 0.472441F
        Me.txtT1To32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To32.Height = 0.1496063F
        Me.txtT1To32.Left = 6.229167F
        Me.txtT1To32.Name = "txtT1To32"
        Me.txtT1To32.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To32.Text = Nothing
        Me.txtT1To32.Top = 2.438541F
        Me.txtT1To32.Width = 0.472441F
        Me.txtT1To33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To33.Height = 0.1496063F
        Me.txtT1To33.Left = 6.71875F
        Me.txtT1To33.Name = "txtT1To33"
        Me.txtT1To33.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To33.Text = Nothing
        Me.txtT1To33.Top = 2.438541F
        Me.txtT1To33.Width = 0.472441F
        Me.txtT1To34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To34.Height = 0.1496063F
        Me.txtT1To34.Left = 7.208333F
        Me.txtT1To34.Name = "txtT1To34"
        Me.txtT1To34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To34.Text = Nothing
        Me.txtT1To34.Top = 2.438541F
        Me.txtT1To34.Width = 0.472441F
        Me.txtT1To35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To35.Height = 0.1496063F
        Me.txtT1To35.Left = 7.697917F
        Me.txtT1To35.Name = "txtT1To35"
        Me.txtT1To35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To35.Text = Nothing
        Me.txtT1To35.Top = 2.438541F
        Me.txtT1To35.Width = 0.472441F
        Me.txtT1To36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To36.Height = 0.1496063F
        Me.txtT1To36.Left = 8.1875F
        Me.txtT1To36.Name = "txtT1To36"
        Me.txtT1To36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To36.Text = Nothing
        Me.txtT1To36.Top = 2.438541F
        Me.txtT1To36.Width = 0.472441F
        Me.txtT1To37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To37.Height = 0.1496063F
        Me.txtT1To37.Left = 8.677085F
        Me.txtT1To37.Name = "txtT1To37"
        Me.txtT1To37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To37.Text = Nothing
        Me.txtT1To37.Top = 2.438541F
        Me.txtT1To37.Width = 0.472441F
        Me.txtT1To38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To38.Height = 0.1496063F
        Me.txtT1To38.Left = 9.166668F
        Me.txtT1To38.Name = "txtT1To38"
        Me.txtT1To38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To38.Text = Nothing
        Me.txtT1To38.Top = 2.438541F
        Me.txtT1To38.Width = 0.472441F
        Me.txtT1To39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To39.Height = 0.1496063F
        Me.txtT1To39.Left = 9.656251F
        Me.txtT1To39.Name = "txtT1To39"
        Me.txtT1To39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To39.Text = Nothing
        Me.txtT1To39.Top = 2.438541F
        Me.txtT1To39.Width = 0.472441F
        Me.txtT1To40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To40.Height = 0.1496063F
        Me.txtT1To40.Left = 10.14583F
        Me.txtT1To40.Name = "txtT1To40"
        Me.txtT1To40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To40.Text = Nothing
        Me.txtT1To40.Top = 2.438541F
        Me.txtT1To40.Width = 0.472441F
        Me.TextBox413.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox413.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox413.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox413.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox413.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox413.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox413.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox413.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox413.Height = 0.1496063F
        Me.TextBox413.Left = 0.0F
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox413.Text = "To"
        Me.TextBox413.Top = 2.438541F
        Me.TextBox413.Width = 0.472441F
        Me.txtT1Dip21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip21.Height = 0.1496063F
        Me.txtT1Dip21.Left = 0.8437502F
        Me.txtT1Dip21.Name = "txtT1Dip21"
        Me.txtT1Dip21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip21.Text = Nothing
        Me.txtT1Dip21.Top = 2.571481F
        Me.txtT1Dip21.Width = 0.472441F
        Me.txtT1Dip22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip22.Height = 0.1496063F
        Me.txtT1Dip22.Left = 1.333333F
        Me.txtT1Dip22.Name = "txtT1Dip22"
        Me.txtT1Dip22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip22.Text = Nothing
        Me.txtT1Dip22.Top = 2.571481F
        Me.txtT1Dip22.Width = 0.472441F
        Me.txtT1Dip23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip23.Height = 0.1496063F
        Me.txtT1Dip23.Left = 1.822916F
        Me.txtT1Dip23.Name = "txtT1Dip23"
        Me.txtT1Dip23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip23.Text = Nothing
        Me.txtT1Dip23.Top = 2.571481F
        Me.txtT1Dip23.Width = 0.472441F
        Me.txtT1Dip24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip24.Height = 0.1496063F
        Me.txtT1Dip24.Left = 2.3125F
        Me.txtT1Dip24.Name = "txtT1Dip24"
        Me.txtT1Dip24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip24.Text = Nothing
        Me.txtT1Dip24.Top = 2.571481F
        Me.txtT1Dip24.Width = 0.472441F
        Me.txtT1Dip25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip25.Height = 0.1496063F
        Me.txtT1Dip25.Left = 2.802083F
        Me.txtT1Dip25.Name = "txtT1Dip25"
        Me.txtT1Dip25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip25.Text = Nothing
        Me.txtT1Dip25.Top = 2.571481F
        Me.txtT1Dip25.Width = 0.472441F
        Me.txtT1Dip26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip26.Height = 0.1496063F
        Me.txtT1Dip26.Left = 3.291666F
        Me.txtT1Dip26.Name = "txtT1Dip26"
        Me.txtT1Dip26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip26.Text = Nothing
        Me.txtT1Dip26.Top = 2.571481F
        Me.txtT1Dip26.Width = 0.472441F
        Me.txtT1Dip27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip27.Height = 0.1496063F
        Me.txtT1Dip27.Left = 3.78125F
        Me.txtT1Dip27.Name = "txtT1Dip27"
        Me.txtT1Dip27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip27.Text = Nothing
        Me.txtT1Dip27.Top = 2.571481F
        Me.txtT1Dip27.Width = 0.472441F
        Me.txtT1Dip28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip28.Height = 0.1496063F
        Me.txtT1Dip28.Left = 4.270833F
        Me.txtT1Dip28.Name = "txtT1Dip28"
        Me.txtT1Dip28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip28.Text = Nothing
        Me.txtT1Dip28.Top = 2.571481F
        Me.txtT1Dip28.Width = 0.472441F
        Me.txtT1Dip29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip29.Height = 0.1496063F
        Me.txtT1Dip29.Left = 4.760416F
        Me.txtT1Dip29.Name = "txtT1Dip29"
        Me.txtT1Dip29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip29.Text = Nothing
        Me.txtT1Dip29.Top = 2.571481F
        Me.txtT1Dip29.Width = 0.472441F
        Me.txtT1Dip30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip30.Height = 0.1496063F
        Me.txtT1Dip30.Left = 5.25F
        Me.txtT1Dip30.Name = "txtT1Dip30"
        Me.txtT1Dip30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip30.Text = Nothing
        Me.txtT1Dip30.Top = 2.571481F
        Me.txtT1Dip30.Width = 0.472441F
        Me.txtT1Dip31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip31.Height = 0.1496063F
        Me.txtT1Dip31.Left = 5.739583F
        Me.txtT1Dip31.Name = "txtT1Dip31"
        Me.txtT1Dip31.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip31.Text = Nothing
        Me.txtT1Dip31.Top = 2.571481F
        Me.txtT1Dip31.Width = 0.472441F
        Me.txtT1Dip32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip32.Height = 0.1496063F
        Me.txtT1Dip32.Left = 6.229167F
        Me.txtT1Dip32.Name = "txtT1Dip32"
        Me.txtT1Dip32.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip32.Text = Nothing
        Me.txtT1Dip32.Top = 2.571481F
        Me.txtT1Dip32.Width = 0.472441F
        Me.txtT1Dip33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip33.Height = 0.1496063F
        Me.txtT1Dip33.Left = 6.71875F
        Me.txtT1Dip33.Name = "txtT1Dip33"
        Me.txtT1Dip33.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip33.Text = Nothing
        Me.txtT1Dip33.Top = 2.571481F
        Me.txtT1Dip33.Width = 0.472441F
        Me.txtT1Dip34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip34.Height = 0.1496063F
        Me.txtT1Dip34.Left = 7.208333F
        Me.txtT1Dip34.Name = "txtT1Dip34"
        Me.txtT1Dip34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip34.Text = Nothing
        Me.txtT1Dip34.Top = 2.571481F
        Me.txtT1Dip34.Width = 0.472441F
        Me.txtT1Dip35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip35.Height = 0.1496063F
        Me.txtT1Dip35.Left = 7.697917F
        Me.txtT1Dip35.Name = "txtT1Dip35"
        Me.txtT1Dip35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip35.Text = Nothing
        Me.txtT1Dip35.Top = 2.571481F
        Me.txtT1Dip35.Width = 0.472441F
        Me.txtT1Dip36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip36.Height = 0.1496063F
        Me.txtT1Dip36.Left = 8.1875F
        Me.txtT1Dip36.Name = "txtT1Dip36"
        Me.txtT1Dip36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip36.Text = Nothing
        Me.txtT1Dip36.Top = 2.571481F
        Me.txtT1Dip36.Width = 0.472441F
        Me.txtT1Dip37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip37.Height = 0.1496063F
        Me.txtT1Dip37.Left = 8.677085F
        Me.txtT1Dip37.Name = "txtT1Dip37"
        Me.txtT1Dip37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip37.Text = Nothing
        Me.txtT1Dip37.Top = 2.571481F
        Me.txtT1Dip37.Width = 0.472441F
        Me.txtT1Dip38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip38.Height = 0.1496063F
        Me.txtT1Dip38.Left = 9.166668F
        Me.txtT1Dip38.Name = "txtT1Dip38"
        Me.txtT1Dip38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip38.Text = Nothing
        Me.txtT1Dip38.Top = 2.571481F
        Me.txtT1Dip38.Width = 0.472441F
        Me.txtT1Dip39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip39.Height = 0.1496063F
        Me.txtT1Dip39.Left = 9.656251F
        Me.txtT1Dip39.Name = "txtT1Dip39"
        Me.txtT1Dip39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip39.Text = Nothing
        Me.txtT1Dip39.Top = 2.571481F
        Me.txtT1Dip39.Width = 0.472441F
        Me.txtT1Dip40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub
End Class
