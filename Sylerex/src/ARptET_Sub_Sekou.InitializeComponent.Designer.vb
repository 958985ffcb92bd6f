Partial Public Class ARptET_Sub_Sekou

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.txtMainTitle = New DataDynamics.ActiveReports.TextBox
        Me.txtTime = New DataDynamics.ActiveReports.TextBox
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.txtKentouKoutei = New DataDynamics.ActiveReports.TextBox
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Line14 = New DataDynamics.ActiveReports.Line
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.Line16 = New DataDynamics.ActiveReports.Line
        Me.txtHikiArm = New DataDynamics.ActiveReports.TextBox
        Me.txtTsuke1Arm = New DataDynamics.ActiveReports.TextBox
        Me.lin2_1 = New DataDynamics.ActiveReports.Line
        Me.lin2_2 = New DataDynamics.ActiveReports.Line
        Me.lin2_3 = New DataDynamics.ActiveReports.Line
        Me.lin3_1 = New DataDynamics.ActiveReports.Line
        Me.lin3_2 = New DataDynamics.ActiveReports.Line
        Me.lin3_3 = New DataDynamics.ActiveReports.Line
        Me.lin4_1 = New DataDynamics.ActiveReports.Line
        Me.lin4_2 = New DataDynamics.ActiveReports.Line
        Me.lin4_3 = New DataDynamics.ActiveReports.Line
        Me.txtTsuke2Arm = New DataDynamics.ActiveReports.TextBox
        Me.txtTsuke3Arm = New DataDynamics.ActiveReports.TextBox
        Me.txtTsuke4Arm = New DataDynamics.ActiveReports.TextBox
        Me.txtHikiLineName = New DataDynamics.ActiveReports.TextBox
        Me.txtTsuke1LineName = New DataDynamics.ActiveReports.TextBox
        Me.txtTsuke2LineName = New DataDynamics.ActiveReports.TextBox
        Me.txtTsuke3LineName = New DataDynamics.ActiveReports.TextBox
        Me.txtTsuke4LineName = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.txtKinsya = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.txtCwEyWeightValue = New DataDynamics.ActiveReports.TextBox
        Me.txtKinsyaValue = New DataDynamics.ActiveReports.TextBox
        Me.txtKinsyaPlValue = New DataDynamics.ActiveReports.TextBox
        Me.txtKinsyaWrValue = New DataDynamics.ActiveReports.TextBox
        Me.txtSagyouinValue = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox9 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox10 = New DataDynamics.ActiveReports.TextBox
        Me.txtHJ = New DataDynamics.ActiveReports.TextBox
        Me.txtT1J = New DataDynamics.ActiveReports.TextBox
        Me.txtT2J = New DataDynamics.ActiveReports.TextBox
        Me.txtT3J = New DataDynamics.ActiveReports.TextBox
        Me.txtT4J = New DataDynamics.ActiveReports.TextBox
        Me.TextBox16 = New DataDynamics.ActiveReports.TextBox
        Me.txtHS = New DataDynamics.ActiveReports.TextBox
        Me.txtT1S = New DataDynamics.ActiveReports.TextBox
        Me.txtT2S = New DataDynamics.ActiveReports.TextBox
        Me.txtT3S = New DataDynamics.ActiveReports.TextBox
        Me.txtT4S = New DataDynamics.ActiveReports.TextBox
        Me.TextBox11 = New DataDynamics.ActiveReports.TextBox
        Me.txtHA = New DataDynamics.ActiveReports.TextBox
        Me.txtT1A = New DataDynamics.ActiveReports.TextBox
        Me.txtT2A = New DataDynamics.ActiveReports.TextBox
        Me.txtT3A = New DataDynamics.ActiveReports.TextBox
        Me.txtT4A = New DataDynamics.ActiveReports.TextBox
        Me.TextBox18 = New DataDynamics.ActiveReports.TextBox
        Me.txtHN = New DataDynamics.ActiveReports.TextBox
        Me.txtT1N = New DataDynamics.ActiveReports.TextBox
        Me.txtT2N = New DataDynamics.ActiveReports.TextBox
        Me.txtT3N = New DataDynamics.ActiveReports.TextBox
        Me.txtT4N = New DataDynamics.ActiveReports.TextBox
        Me.TextBox24 = New DataDynamics.ActiveReports.TextBox
        Me.txtHW = New DataDynamics.ActiveReports.TextBox
        Me.txtT1W = New DataDynamics.ActiveReports.TextBox
        Me.txtT2W = New DataDynamics.ActiveReports.TextBox
        Me.txtT3W = New DataDynamics.ActiveReports.TextBox
        Me.txtT4W = New DataDynamics.ActiveReports.TextBox
        Me.txtColumnSKajyuu = New DataDynamics.ActiveReports.TextBox
        Me.txtHSK = New DataDynamics.ActiveReports.TextBox
        Me.txtT1SK = New DataDynamics.ActiveReports.TextBox
        Me.txtT2SK = New DataDynamics.ActiveReports.TextBox
        Me.txtT3SK = New DataDynamics.ActiveReports.TextBox
        Me.txtT4SK = New DataDynamics.ActiveReports.TextBox
        Me.TextBox12 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox13 = New DataDynamics.ActiveReports.TextBox
        Me.txtSylerexRopeAnritsuValue = New DataDynamics.ActiveReports.TextBox
        Me.txtKinsyaCodeAnritsuValue = New DataDynamics.ActiveReports.TextBox
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.txtTwireWeightSum = New DataDynamics.ActiveReports.TextBox
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtMainTitle, Me.txtTime, Me.Line1, Me.txtKentouKoutei})
        Me.GroupHeader1.Height = 0.7!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'txtMainTitle
        '
        Me.txtMainTitle.Height = 0.2952756!
        Me.txtMainTitle.Left = 0!
        Me.txtMainTitle.Name = "txtMainTitle"
        Me.txtMainTitle.Text = Nothing
        Me.txtMainTitle.Top = 0.1!
        Me.txtMainTitle.Width = 10.90158!
        '
        'txtTime
        '
        Me.txtTime.Height = 0.1968504!
        Me.txtTime.Left = 8!
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Text = Nothing
        Me.txtTime.Top = 0.4!
        Me.txtTime.Width = 2.901575!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.65!
        Me.Line1.Width = 10.90158!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 10.90158!
        Me.Line1.Y1 = 0.65!
        Me.Line1.Y2 = 0.65!
        '
        'txtKentouKoutei
        '
        Me.txtKentouKoutei.Height = 0.1968504!
        Me.txtKentouKoutei.Left = 0!
        Me.txtKentouKoutei.Name = "txtKentouKoutei"
        Me.txtKentouKoutei.Text = Nothing
        Me.txtKentouKoutei.Top = 0.4!
        Me.txtKentouKoutei.Width = 8!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.Line2, Me.Line3, Me.Line4, Me.Line14, Me.Line15, Me.Line16, Me.txtHikiArm, Me.txtTsuke1Arm, Me.lin2_1, Me.lin2_2, Me.lin2_3, Me.lin3_1, Me.lin3_2, Me.lin3_3, Me.lin4_1, Me.lin4_2, Me.lin4_3, Me.txtTsuke2Arm, Me.txtTsuke3Arm, Me.txtTsuke4Arm, Me.txtHikiLineName, Me.txtTsuke1LineName, Me.txtTsuke2LineName, Me.txtTsuke3LineName, Me.txtTsuke4LineName, Me.TextBox2, Me.txtKinsya, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.txtCwEyWeightValue, Me.txtKinsyaValue, Me.txtKinsyaPlValue, Me.txtKinsyaWrValue, Me.txtSagyouinValue, Me.TextBox3, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.txtHJ, Me.txtT1J, Me.txtT2J, Me.txtT3J, Me.txtT4J, Me.TextBox16, Me.txtHS, Me.txtT1S, Me.txtT2S, Me.txtT3S, Me.txtT4S, Me.TextBox11, Me.txtHA, Me.txtT1A, Me.txtT2A, Me.txtT3A, Me.txtT4A, Me.TextBox18, Me.txtHN, Me.txtT1N, Me.txtT2N, Me.txtT3N, Me.txtT4N, Me.TextBox24, Me.txtHW, Me.txtT1W, Me.txtT2W, Me.txtT3W, Me.txtT4W, Me.txtColumnSKajyuu, Me.txtHSK, Me.txtT1SK, Me.txtT2SK, Me.txtT3SK, Me.txtT4SK, Me.TextBox12, Me.TextBox13, Me.txtSylerexRopeAnritsuValue, Me.txtKinsyaCodeAnritsuValue, Me.Line5, Me.txtTwireWeightSum})
        Me.Detail.Height = 5.19685!
        Me.Detail.Name = "Detail"
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.1968504!
        Me.TextBox1.Left = 0.1!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.05!
        Me.TextBox1.Width = 5!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.3!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.5165354!
        Me.Line2.Width = 1.5!
        Me.Line2.X1 = 0.3!
        Me.Line2.X2 = 1.8!
        Me.Line2.Y1 = 0.5165354!
        Me.Line2.Y2 = 0.5165354!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 1.9!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.5165354!
        Me.Line3.Width = 4!
        Me.Line3.X1 = 1.9!
        Me.Line3.X2 = 5.9!
        Me.Line3.Y1 = 0.5165354!
        Me.Line3.Y2 = 0.5165354!
        '
        'Line4
        '
        Me.Line4.Height = 0.2165354!
        Me.Line4.Left = 0.3!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.3!
        Me.Line4.Width = 0!
        Me.Line4.X1 = 0.3!
        Me.Line4.X2 = 0.3!
        Me.Line4.Y1 = 0.3!
        Me.Line4.Y2 = 0.5165354!
        '
        'Line14
        '
        Me.Line14.Height = 0!
        Me.Line14.Left = 0.3!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 0.7527559!
        Me.Line14.Width = 1.5!
        Me.Line14.X1 = 0.3!
        Me.Line14.X2 = 1.8!
        Me.Line14.Y1 = 0.7527559!
        Me.Line14.Y2 = 0.7527559!
        '
        'Line15
        '
        Me.Line15.Height = 0!
        Me.Line15.Left = 1.9!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 0.7527559!
        Me.Line15.Width = 4!
        Me.Line15.X1 = 1.9!
        Me.Line15.X2 = 5.9!
        Me.Line15.Y1 = 0.7527559!
        Me.Line15.Y2 = 0.7527559!
        '
        'Line16
        '
        Me.Line16.Height = 0.2165354!
        Me.Line16.Left = 0.3!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 0.5362205!
        Me.Line16.Width = 0!
        Me.Line16.X1 = 0.3!
        Me.Line16.X2 = 0.3!
        Me.Line16.Y1 = 0.5362205!
        Me.Line16.Y2 = 0.7527559!
        '
        'txtHikiArm
        '
        Me.txtHikiArm.Height = 0.1968504!
        Me.txtHikiArm.Left = 0.3!
        Me.txtHikiArm.Name = "txtHikiArm"
        Me.txtHikiArm.Text = Nothing
        Me.txtHikiArm.Top = 0.3!
        Me.txtHikiArm.Width = 1.5!
        '
        'txtTsuke1Arm
        '
        Me.txtTsuke1Arm.Height = 0.1968504!
        Me.txtTsuke1Arm.Left = 0.3!
        Me.txtTsuke1Arm.Name = "txtTsuke1Arm"
        Me.txtTsuke1Arm.Text = Nothing
        Me.txtTsuke1Arm.Top = 0.5362205!
        Me.txtTsuke1Arm.Width = 1.5!
        '
        'lin2_1
        '
        Me.lin2_1.Height = 0!
        Me.lin2_1.Left = 0.3!
        Me.lin2_1.LineWeight = 1.0!
        Me.lin2_1.Name = "lin2_1"
        Me.lin2_1.Top = 0.9889764!
        Me.lin2_1.Width = 1.5!
        Me.lin2_1.X1 = 0.3!
        Me.lin2_1.X2 = 1.8!
        Me.lin2_1.Y1 = 0.9889764!
        Me.lin2_1.Y2 = 0.9889764!
        '
        'lin2_2
        '
        Me.lin2_2.Height = 0!
        Me.lin2_2.Left = 1.9!
        Me.lin2_2.LineWeight = 1.0!
        Me.lin2_2.Name = "lin2_2"
        Me.lin2_2.Top = 0.9889764!
        Me.lin2_2.Width = 4!
        Me.lin2_2.X1 = 1.9!
        Me.lin2_2.X2 = 5.9!
        Me.lin2_2.Y1 = 0.9889764!
        Me.lin2_2.Y2 = 0.9889764!
        '
        'lin2_3
        '
        Me.lin2_3.Height = 0.2165354!
        Me.lin2_3.Left = 0.3!
        Me.lin2_3.LineWeight = 1.0!
        Me.lin2_3.Name = "lin2_3"
        Me.lin2_3.Top = 0.772441!
        Me.lin2_3.Width = 0!
        Me.lin2_3.X1 = 0.3!
        Me.lin2_3.X2 = 0.3!
        Me.lin2_3.Y1 = 0.772441!
        Me.lin2_3.Y2 = 0.9889764!
        '
        'lin3_1
        '
        Me.lin3_1.Height = 0!
        Me.lin3_1.Left = 0.3!
        Me.lin3_1.LineWeight = 1.0!
        Me.lin3_1.Name = "lin3_1"
        Me.lin3_1.Top = 1.225197!
        Me.lin3_1.Width = 1.5!
        Me.lin3_1.X1 = 0.3!
        Me.lin3_1.X2 = 1.8!
        Me.lin3_1.Y1 = 1.225197!
        Me.lin3_1.Y2 = 1.225197!
        '
        'lin3_2
        '
        Me.lin3_2.Height = 0!
        Me.lin3_2.Left = 1.9!
        Me.lin3_2.LineWeight = 1.0!
        Me.lin3_2.Name = "lin3_2"
        Me.lin3_2.Top = 1.225197!
        Me.lin3_2.Width = 4!
        Me.lin3_2.X1 = 1.9!
        Me.lin3_2.X2 = 5.9!
        Me.lin3_2.Y1 = 1.225197!
        Me.lin3_2.Y2 = 1.225197!
        '
        'lin3_3
        '
        Me.lin3_3.Height = 0.2165354!
        Me.lin3_3.Left = 0.3!
        Me.lin3_3.LineWeight = 1.0!
        Me.lin3_3.Name = "lin3_3"
        Me.lin3_3.Top = 1.008662!
        Me.lin3_3.Width = 0!
        Me.lin3_3.X1 = 0.3!
        Me.lin3_3.X2 = 0.3!
        Me.lin3_3.Y1 = 1.008662!
        Me.lin3_3.Y2 = 1.225197!
        '
        'lin4_1
        '
        Me.lin4_1.Height = 0!
        Me.lin4_1.Left = 0.3!
        Me.lin4_1.LineWeight = 1.0!
        Me.lin4_1.Name = "lin4_1"
        Me.lin4_1.Top = 1.461417!
        Me.lin4_1.Width = 1.5!
        Me.lin4_1.X1 = 0.3!
        Me.lin4_1.X2 = 1.8!
        Me.lin4_1.Y1 = 1.461417!
        Me.lin4_1.Y2 = 1.461417!
        '
        'lin4_2
        '
        Me.lin4_2.Height = 0!
        Me.lin4_2.Left = 1.9!
        Me.lin4_2.LineWeight = 1.0!
        Me.lin4_2.Name = "lin4_2"
        Me.lin4_2.Top = 1.461417!
        Me.lin4_2.Width = 4!
        Me.lin4_2.X1 = 1.9!
        Me.lin4_2.X2 = 5.9!
        Me.lin4_2.Y1 = 1.461417!
        Me.lin4_2.Y2 = 1.461417!
        '
        'lin4_3
        '
        Me.lin4_3.Height = 0.2165354!
        Me.lin4_3.Left = 0.3!
        Me.lin4_3.LineWeight = 1.0!
        Me.lin4_3.Name = "lin4_3"
        Me.lin4_3.Top = 1.244882!
        Me.lin4_3.Width = 0!
        Me.lin4_3.X1 = 0.3!
        Me.lin4_3.X2 = 0.3!
        Me.lin4_3.Y1 = 1.244882!
        Me.lin4_3.Y2 = 1.461417!
        '
        'txtTsuke2Arm
        '
        Me.txtTsuke2Arm.Height = 0.1968504!
        Me.txtTsuke2Arm.Left = 0.3!
        Me.txtTsuke2Arm.Name = "txtTsuke2Arm"
        Me.txtTsuke2Arm.Text = Nothing
        Me.txtTsuke2Arm.Top = 0.772441!
        Me.txtTsuke2Arm.Width = 1.5!
        '
        'txtTsuke3Arm
        '
        Me.txtTsuke3Arm.Height = 0.1968504!
        Me.txtTsuke3Arm.Left = 0.3!
        Me.txtTsuke3Arm.Name = "txtTsuke3Arm"
        Me.txtTsuke3Arm.Text = Nothing
        Me.txtTsuke3Arm.Top = 1.008662!
        Me.txtTsuke3Arm.Width = 1.5!
        '
        'txtTsuke4Arm
        '
        Me.txtTsuke4Arm.Height = 0.1968504!
        Me.txtTsuke4Arm.Left = 0.3!
        Me.txtTsuke4Arm.Name = "txtTsuke4Arm"
        Me.txtTsuke4Arm.Text = Nothing
        Me.txtTsuke4Arm.Top = 1.244882!
        Me.txtTsuke4Arm.Width = 1.5!
        '
        'txtHikiLineName
        '
        Me.txtHikiLineName.Height = 0.1968504!
        Me.txtHikiLineName.Left = 1.9!
        Me.txtHikiLineName.Name = "txtHikiLineName"
        Me.txtHikiLineName.Text = Nothing
        Me.txtHikiLineName.Top = 0.3!
        Me.txtHikiLineName.Width = 4!
        '
        'txtTsuke1LineName
        '
        Me.txtTsuke1LineName.Height = 0.1968504!
        Me.txtTsuke1LineName.Left = 1.9!
        Me.txtTsuke1LineName.Name = "txtTsuke1LineName"
        Me.txtTsuke1LineName.Text = Nothing
        Me.txtTsuke1LineName.Top = 0.5362205!
        Me.txtTsuke1LineName.Width = 4!
        '
        'txtTsuke2LineName
        '
        Me.txtTsuke2LineName.Height = 0.1968504!
        Me.txtTsuke2LineName.Left = 1.9!
        Me.txtTsuke2LineName.Name = "txtTsuke2LineName"
        Me.txtTsuke2LineName.Text = Nothing
        Me.txtTsuke2LineName.Top = 0.772441!
        Me.txtTsuke2LineName.Width = 4!
        '
        'txtTsuke3LineName
        '
        Me.txtTsuke3LineName.Height = 0.1968504!
        Me.txtTsuke3LineName.Left = 1.9!
        Me.txtTsuke3LineName.Name = "txtTsuke3LineName"
        Me.txtTsuke3LineName.Text = Nothing
        Me.txtTsuke3LineName.Top = 1.008662!
        Me.txtTsuke3LineName.Width = 4!
        '
        'txtTsuke4LineName
        '
        Me.txtTsuke4LineName.Height = 0.1968504!
        Me.txtTsuke4LineName.Left = 1.9!
        Me.txtTsuke4LineName.Name = "txtTsuke4LineName"
        Me.txtTsuke4LineName.Text = Nothing
        Me.txtTsuke4LineName.Top = 1.244882!
        Me.txtTsuke4LineName.Width = 4!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.1968504!
        Me.TextBox2.Left = 0.3!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 1.6!
        Me.TextBox2.Width = 5!
        '
        'txtKinsya
        '
        Me.txtKinsya.Height = 0.1968504!
        Me.txtKinsya.Left = 0.3!
        Me.txtKinsya.Name = "txtKinsya"
        Me.txtKinsya.Text = Nothing
        Me.txtKinsya.Top = 1.836221!
        Me.txtKinsya.Width = 5!
        '
        'TextBox4
        '
        Me.TextBox4.Height = 0.1968504!
        Me.TextBox4.Left = 0.3!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Text = Nothing
        Me.TextBox4.Top = 2.072441!
        Me.TextBox4.Width = 5!
        '
        'TextBox5
        '
        Me.TextBox5.Height = 0.1968504!
        Me.TextBox5.Left = 0.3!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Text = Nothing
        Me.TextBox5.Top = 2.308662!
        Me.TextBox5.Width = 5!
        '
        'TextBox6
        '
        Me.TextBox6.Height = 0.1968504!
        Me.TextBox6.Left = 0.3!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Text = Nothing
        Me.TextBox6.Top = 2.544882!
        Me.TextBox6.Width = 5!
        '
        'txtCwEyWeightValue
        '
        Me.txtCwEyWeightValue.Height = 0.1968504!
        Me.txtCwEyWeightValue.Left = 5.4!
        Me.txtCwEyWeightValue.Name = "txtCwEyWeightValue"
        Me.txtCwEyWeightValue.Text = Nothing
        Me.txtCwEyWeightValue.Top = 1.6!
        Me.txtCwEyWeightValue.Width = 1!
        '
        'txtKinsyaValue
        '
        Me.txtKinsyaValue.Height = 0.1968504!
        Me.txtKinsyaValue.Left = 5.4!
        Me.txtKinsyaValue.Name = "txtKinsyaValue"
        Me.txtKinsyaValue.Text = Nothing
        Me.txtKinsyaValue.Top = 1.836221!
        Me.txtKinsyaValue.Width = 1!
        '
        'txtKinsyaPlValue
        '
        Me.txtKinsyaPlValue.Height = 0.1968504!
        Me.txtKinsyaPlValue.Left = 5.4!
        Me.txtKinsyaPlValue.Name = "txtKinsyaPlValue"
        Me.txtKinsyaPlValue.Text = Nothing
        Me.txtKinsyaPlValue.Top = 2.072441!
        Me.txtKinsyaPlValue.Width = 1!
        '
        'txtKinsyaWrValue
        '
        Me.txtKinsyaWrValue.Height = 0.1968504!
        Me.txtKinsyaWrValue.Left = 5.4!
        Me.txtKinsyaWrValue.Name = "txtKinsyaWrValue"
        Me.txtKinsyaWrValue.Text = Nothing
        Me.txtKinsyaWrValue.Top = 2.308662!
        Me.txtKinsyaWrValue.Width = 1!
        '
        'txtSagyouinValue
        '
        Me.txtSagyouinValue.Height = 0.1968504!
        Me.txtSagyouinValue.Left = 5.4!
        Me.txtSagyouinValue.Name = "txtSagyouinValue"
        Me.txtSagyouinValue.Text = Nothing
        Me.txtSagyouinValue.Top = 2.544882!
        Me.txtSagyouinValue.Width = 1!
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.1968504!
        Me.TextBox3.Left = 6.5!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 1.6!
        Me.TextBox3.Width = 1!
        '
        'TextBox7
        '
        Me.TextBox7.Height = 0.1968504!
        Me.TextBox7.Left = 6.5!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Text = Nothing
        Me.TextBox7.Top = 1.836221!
        Me.TextBox7.Width = 1!
        '
        'TextBox8
        '
        Me.TextBox8.Height = 0.1968504!
        Me.TextBox8.Left = 6.5!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Text = Nothing
        Me.TextBox8.Top = 2.072441!
        Me.TextBox8.Width = 1!
        '
        'TextBox9
        '
        Me.TextBox9.Height = 0.1968504!
        Me.TextBox9.Left = 6.5!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Text = Nothing
        Me.TextBox9.Top = 2.308662!
        Me.TextBox9.Width = 1!
        '
        'TextBox10
        '
        Me.TextBox10.Height = 0.1968504!
        Me.TextBox10.Left = 6.5!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Text = Nothing
        Me.TextBox10.Top = 2.544882!
        Me.TextBox10.Width = 1!
        '
        'txtHJ
        '
        Me.txtHJ.Height = 0.1968504!
        Me.txtHJ.Left = 0.3!
        Me.txtHJ.Name = "txtHJ"
        Me.txtHJ.Text = Nothing
        Me.txtHJ.Top = 3.15!
        Me.txtHJ.Width = 0.6!
        '
        'txtT1J
        '
        Me.txtT1J.Height = 0.1968504!
        Me.txtT1J.Left = 0.3!
        Me.txtT1J.Name = "txtT1J"
        Me.txtT1J.Text = Nothing
        Me.txtT1J.Top = 3.38622!
        Me.txtT1J.Width = 0.6!
        '
        'txtT2J
        '
        Me.txtT2J.Height = 0.1968504!
        Me.txtT2J.Left = 0.3!
        Me.txtT2J.Name = "txtT2J"
        Me.txtT2J.Text = Nothing
        Me.txtT2J.Top = 3.622441!
        Me.txtT2J.Width = 0.6!
        '
        'txtT3J
        '
        Me.txtT3J.Height = 0.1968504!
        Me.txtT3J.Left = 0.3!
        Me.txtT3J.Name = "txtT3J"
        Me.txtT3J.Text = Nothing
        Me.txtT3J.Top = 3.858662!
        Me.txtT3J.Width = 0.6!
        '
        'txtT4J
        '
        Me.txtT4J.Height = 0.1968504!
        Me.txtT4J.Left = 0.3!
        Me.txtT4J.Name = "txtT4J"
        Me.txtT4J.Text = Nothing
        Me.txtT4J.Top = 4.094882!
        Me.txtT4J.Width = 0.6!
        '
        'TextBox16
        '
        Me.TextBox16.Height = 0.1968504!
        Me.TextBox16.Left = 0.9!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Text = Nothing
        Me.TextBox16.Top = 2.9!
        Me.TextBox16.Width = 1.2!
        '
        'txtHS
        '
        Me.txtHS.Height = 0.1968504!
        Me.txtHS.Left = 0.9!
        Me.txtHS.Name = "txtHS"
        Me.txtHS.Text = Nothing
        Me.txtHS.Top = 3.15!
        Me.txtHS.Width = 1.2!
        '
        'txtT1S
        '
        Me.txtT1S.Height = 0.1968504!
        Me.txtT1S.Left = 0.9!
        Me.txtT1S.Name = "txtT1S"
        Me.txtT1S.Text = Nothing
        Me.txtT1S.Top = 3.38622!
        Me.txtT1S.Width = 1.2!
        '
        'txtT2S
        '
        Me.txtT2S.Height = 0.1968504!
        Me.txtT2S.Left = 0.9!
        Me.txtT2S.Name = "txtT2S"
        Me.txtT2S.Text = Nothing
        Me.txtT2S.Top = 3.622441!
        Me.txtT2S.Width = 1.2!
        '
        'txtT3S
        '
        Me.txtT3S.Height = 0.1968504!
        Me.txtT3S.Left = 0.9!
        Me.txtT3S.Name = "txtT3S"
        Me.txtT3S.Text = Nothing
        Me.txtT3S.Top = 3.858662!
        Me.txtT3S.Width = 1.2!
        '
        'txtT4S
        '
        Me.txtT4S.Height = 0.1968504!
        Me.txtT4S.Left = 0.9!
        Me.txtT4S.Name = "txtT4S"
        Me.txtT4S.Text = Nothing
        Me.txtT4S.Top = 4.094882!
        Me.txtT4S.Width = 1.2!
        '
        'TextBox11
        '
        Me.TextBox11.Height = 0.1968504!
        Me.TextBox11.Left = 2.1!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Text = Nothing
        Me.TextBox11.Top = 2.9!
        Me.TextBox11.Width = 0.8!
        '
        'txtHA
        '
        Me.txtHA.Height = 0.1968504!
        Me.txtHA.Left = 2.1!
        Me.txtHA.Name = "txtHA"
        Me.txtHA.Text = Nothing
        Me.txtHA.Top = 3.15!
        Me.txtHA.Width = 0.8!
        '
        'txtT1A
        '
        Me.txtT1A.Height = 0.1968504!
        Me.txtT1A.Left = 2.1!
        Me.txtT1A.Name = "txtT1A"
        Me.txtT1A.Text = Nothing
        Me.txtT1A.Top = 3.38622!
        Me.txtT1A.Width = 0.8!
        '
        'txtT2A
        '
        Me.txtT2A.Height = 0.1968504!
        Me.txtT2A.Left = 2.1!
        Me.txtT2A.Name = "txtT2A"
        Me.txtT2A.Text = Nothing
        Me.txtT2A.Top = 3.622441!
        Me.txtT2A.Width = 0.8!
        '
        'txtT3A
        '
        Me.txtT3A.Height = 0.1968504!
        Me.txtT3A.Left = 2.1!
        Me.txtT3A.Name = "txtT3A"
        Me.txtT3A.Text = Nothing
        Me.txtT3A.Top = 3.858662!
        Me.txtT3A.Width = 0.8!
        '
        'txtT4A
        '
        Me.txtT4A.Height = 0.1968504!
        Me.txtT4A.Left = 2.1!
        Me.txtT4A.Name = "txtT4A"
        Me.txtT4A.Text = Nothing
        Me.txtT4A.Top = 4.094882!
        Me.txtT4A.Width = 0.8!
        '
        'TextBox18
        '
        Me.TextBox18.Height = 0.1968504!
        Me.TextBox18.Left = 2.9!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Text = Nothing
        Me.TextBox18.Top = 2.9!
        Me.TextBox18.Width = 3.2!
        '
        'txtHN
        '
        Me.txtHN.Height = 0.1968504!
        Me.txtHN.Left = 2.9!
        Me.txtHN.Name = "txtHN"
        Me.txtHN.Text = Nothing
        Me.txtHN.Top = 3.15!
        Me.txtHN.Width = 3.2!
        '
        'txtT1N
        '
        Me.txtT1N.Height = 0.1968504!
        Me.txtT1N.Left = 2.9!
        Me.txtT1N.Name = "txtT1N"
        Me.txtT1N.Text = Nothing
        Me.txtT1N.Top = 3.38622!
        Me.txtT1N.Width = 3.2!
        '
        'txtT2N
        '
        Me.txtT2N.Height = 0.1968504!
        Me.txtT2N.Left = 2.9!
        Me.txtT2N.Name = "txtT2N"
        Me.txtT2N.Text = Nothing
        Me.txtT2N.Top = 3.622441!
        Me.txtT2N.Width = 3.2!
        '
        'txtT3N
        '
        Me.txtT3N.Height = 0.1968504!
        Me.txtT3N.Left = 2.9!
        Me.txtT3N.Name = "txtT3N"
        Me.txtT3N.Text = Nothing
        Me.txtT3N.Top = 3.858662!
        Me.txtT3N.Width = 3.2!
        '
        'txtT4N
        '
        Me.txtT4N.Height = 0.1968504!
        Me.txtT4N.Left = 2.9!
        Me.txtT4N.Name = "txtT4N"
        Me.txtT4N.Text = Nothing
        Me.txtT4N.Top = 4.094882!
        Me.txtT4N.Width = 3.2!
        '
        'TextBox24
        '
        Me.TextBox24.Height = 0.1968504!
        Me.TextBox24.Left = 6.1!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Text = Nothing
        Me.TextBox24.Top = 2.9!
        Me.TextBox24.Width = 1.3!
        '
        'txtHW
        '
        Me.txtHW.Height = 0.1968504!
        Me.txtHW.Left = 6.1!
        Me.txtHW.Name = "txtHW"
        Me.txtHW.Text = Nothing
        Me.txtHW.Top = 3.15!
        Me.txtHW.Width = 1.3!
        '
        'txtT1W
        '
        Me.txtT1W.Height = 0.1968504!
        Me.txtT1W.Left = 6.1!
        Me.txtT1W.Name = "txtT1W"
        Me.txtT1W.Text = Nothing
        Me.txtT1W.Top = 3.38622!
        Me.txtT1W.Width = 1.3!
        '
        'txtT2W
        '
        Me.txtT2W.Height = 0.1968504!
        Me.txtT2W.Left = 6.1!
        Me.txtT2W.Name = "txtT2W"
        Me.txtT2W.Text = Nothing
        Me.txtT2W.Top = 3.622441!
        Me.txtT2W.Width = 1.3!
        '
        'txtT3W
        '
        Me.txtT3W.Height = 0.1968504!
        Me.txtT3W.Left = 6.1!
        Me.txtT3W.Name = "txtT3W"
        Me.txtT3W.Text = Nothing
        Me.txtT3W.Top = 3.858662!
        Me.txtT3W.Width = 1.3!
        '
        'txtT4W
        '
        Me.txtT4W.Height = 0.1968504!
        Me.txtT4W.Left = 6.1!
        Me.txtT4W.Name = "txtT4W"
        Me.txtT4W.Text = Nothing
        Me.txtT4W.Top = 4.094882!
        Me.txtT4W.Width = 1.3!
        '
        'txtColumnSKajyuu
        '
        Me.txtColumnSKajyuu.Height = 0.1968504!
        Me.txtColumnSKajyuu.Left = 7.4!
        Me.txtColumnSKajyuu.Name = "txtColumnSKajyuu"
        Me.txtColumnSKajyuu.Text = Nothing
        Me.txtColumnSKajyuu.Top = 2.9!
        Me.txtColumnSKajyuu.Width = 2.4!
        '
        'txtHSK
        '
        Me.txtHSK.Height = 0.1968504!
        Me.txtHSK.Left = 7.4!
        Me.txtHSK.Name = "txtHSK"
        Me.txtHSK.Text = Nothing
        Me.txtHSK.Top = 3.15!
        Me.txtHSK.Width = 2.4!
        '
        'txtT1SK
        '
        Me.txtT1SK.Height = 0.1968504!
        Me.txtT1SK.Left = 7.4!
        Me.txtT1SK.Name = "txtT1SK"
        Me.txtT1SK.Text = Nothing
        Me.txtT1SK.Top = 3.38622!
        Me.txtT1SK.Width = 2.4!
        '
        'txtT2SK
        '
        Me.txtT2SK.Height = 0.1968504!
        Me.txtT2SK.Left = 7.4!
        Me.txtT2SK.Name = "txtT2SK"
        Me.txtT2SK.Text = Nothing
        Me.txtT2SK.Top = 3.622441!
        Me.txtT2SK.Width = 2.4!
        '
        'txtT3SK
        '
        Me.txtT3SK.Height = 0.1968504!
        Me.txtT3SK.Left = 7.4!
        Me.txtT3SK.Name = "txtT3SK"
        Me.txtT3SK.Text = Nothing
        Me.txtT3SK.Top = 3.858662!
        Me.txtT3SK.Width = 2.4!
        '
        'txtT4SK
        '
        Me.txtT4SK.Height = 0.1968504!
        Me.txtT4SK.Left = 7.4!
        Me.txtT4SK.Name = "txtT4SK"
        Me.txtT4SK.Text = Nothing
        Me.txtT4SK.Top = 4.094882!
        Me.txtT4SK.Width = 2.4!
        '
        'TextBox12
        '
        Me.TextBox12.Height = 0.1968504!
        Me.TextBox12.Left = 0.3!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Text = Nothing
        Me.TextBox12.Top = 4.7!
        Me.TextBox12.Width = 5!
        '
        'TextBox13
        '
        Me.TextBox13.Height = 0.1968504!
        Me.TextBox13.Left = 0.3!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Text = Nothing
        Me.TextBox13.Top = 4.95!
        Me.TextBox13.Width = 5!
        '
        'txtSylerexRopeAnritsuValue
        '
        Me.txtSylerexRopeAnritsuValue.Height = 0.1968504!
        Me.txtSylerexRopeAnritsuValue.Left = 5.4!
        Me.txtSylerexRopeAnritsuValue.Name = "txtSylerexRopeAnritsuValue"
        Me.txtSylerexRopeAnritsuValue.Text = Nothing
        Me.txtSylerexRopeAnritsuValue.Top = 4.7!
        Me.txtSylerexRopeAnritsuValue.Width = 1!
        '
        'txtKinsyaCodeAnritsuValue
        '
        Me.txtKinsyaCodeAnritsuValue.Height = 0.1968504!
        Me.txtKinsyaCodeAnritsuValue.Left = 5.4!
        Me.txtKinsyaCodeAnritsuValue.Name = "txtKinsyaCodeAnritsuValue"
        Me.txtKinsyaCodeAnritsuValue.Text = Nothing
        Me.txtKinsyaCodeAnritsuValue.Top = 4.95!
        Me.txtKinsyaCodeAnritsuValue.Width = 1!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.3!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 4.35!
        Me.Line5.Width = 9.5!
        Me.Line5.X1 = 0.3!
        Me.Line5.X2 = 9.8!
        Me.Line5.Y1 = 4.35!
        Me.Line5.Y2 = 4.35!
        '
        'txtTwireWeightSum
        '
        Me.txtTwireWeightSum.Height = 0.1968504!
        Me.txtTwireWeightSum.Left = 6.1!
        Me.txtTwireWeightSum.Name = "txtTwireWeightSum"
        Me.txtTwireWeightSum.Text = Nothing
        Me.txtTwireWeightSum.Top = 4.4!
        Me.txtTwireWeightSum.Width = 1.3!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        Me.MasterReport = False
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PrintWidth = 10.90158!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
