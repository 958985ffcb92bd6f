Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Export.Pdf
Imports DataDynamics.ActiveReports.Document

Imports DMWire
Imports Gslsn08
Imports DMPowerLine


Partial Public Class ARptCYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

	'''<summary>
	'''部品の初期化
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart7()
        Me.txtSit23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit23.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit23.Height = 0.1496063!
        Me.txtSit23.Left = 1.822916!
        Me.txtSit23.Name = "txtSit23"
        Me.txtSit23.Style = "text-align: center; "
        Me.txtSit23.Text = Nothing
        Me.txtSit23.Top = 1.739371!
        Me.txtSit23.Width = 0.472441!
        '
        'txtSit24
        '
        Me.txtSit24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit24.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit24.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit24.Height = 0.1496063!
        Me.txtSit24.Left = 2.3125!
        Me.txtSit24.Name = "txtSit24"
        Me.txtSit24.Style = "text-align: center; "
        Me.txtSit24.Text = Nothing
        Me.txtSit24.Top = 1.739371!
        Me.txtSit24.Width = 0.472441!
        '
        'txtSit25
        '
        Me.txtSit25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit25.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit25.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit25.Height = 0.1496063!
        Me.txtSit25.Left = 2.802083!
        Me.txtSit25.Name = "txtSit25"
        Me.txtSit25.Style = "text-align: center; "
        Me.txtSit25.Text = Nothing
        Me.txtSit25.Top = 1.739371!
        Me.txtSit25.Width = 0.472441!
        '
        'txtSit26
        '
        Me.txtSit26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit26.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit26.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit26.Height = 0.1496063!
        Me.txtSit26.Left = 3.291666!
        Me.txtSit26.Name = "txtSit26"
        Me.txtSit26.Style = "text-align: center; "
        Me.txtSit26.Text = Nothing
        Me.txtSit26.Top = 1.739371!
        Me.txtSit26.Width = 0.472441!
        '
        'txtSit27
        '
        Me.txtSit27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit27.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit27.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit27.Height = 0.1496063!
        Me.txtSit27.Left = 3.78125!
        Me.txtSit27.Name = "txtSit27"
        Me.txtSit27.Style = "text-align: center; "
        Me.txtSit27.Text = Nothing
        Me.txtSit27.Top = 1.739371!
        Me.txtSit27.Width = 0.472441!
        '
        'txtSit28
        '
        Me.txtSit28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit28.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit28.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit28.Height = 0.1496063!
        Me.txtSit28.Left = 4.270833!
        Me.txtSit28.Name = "txtSit28"
        Me.txtSit28.Style = "text-align: center; "
        Me.txtSit28.Text = Nothing
        Me.txtSit28.Top = 1.739371!
        Me.txtSit28.Width = 0.472441!
        '
        'txtSit29
        '
        Me.txtSit29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit29.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit29.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit29.Height = 0.1496063!
        Me.txtSit29.Left = 4.760416!
        Me.txtSit29.Name = "txtSit29"
        Me.txtSit29.Style = "text-align: center; "
        Me.txtSit29.Text = Nothing
        Me.txtSit29.Top = 1.739371!
        Me.txtSit29.Width = 0.472441!
        '
        'txtSit30
        '
        Me.txtSit30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit30.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit30.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit30.Height = 0.1496063!
        Me.txtSit30.Left = 5.25!
        Me.txtSit30.Name = "txtSit30"
        Me.txtSit30.Style = "text-align: center; "
        Me.txtSit30.Text = Nothing
        Me.txtSit30.Top = 1.739371!
        Me.txtSit30.Width = 0.472441!
        '
        'txtSit31
        '
        Me.txtSit31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit31.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit31.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit31.Height = 0.1496063!
        Me.txtSit31.Left = 5.739583!
        Me.txtSit31.Name = "txtSit31"
        Me.txtSit31.Style = "text-align: center; "
        Me.txtSit31.Text = Nothing
        Me.txtSit31.Top = 1.739371!
        Me.txtSit31.Width = 0.472441!
        '
        'txtSit32
        '
        Me.txtSit32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit32.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit32.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit32.Height = 0.1496063!
        Me.txtSit32.Left = 6.229167!
        Me.txtSit32.Name = "txtSit32"
        Me.txtSit32.Style = "text-align: center; "
        Me.txtSit32.Text = Nothing
        Me.txtSit32.Top = 1.739371!
        Me.txtSit32.Width = 0.472441!
        '
        'txtSit33
        '
        Me.txtSit33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit33.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit33.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit33.Height = 0.1496063!
        Me.txtSit33.Left = 6.71875!
        Me.txtSit33.Name = "txtSit33"
        Me.txtSit33.Style = "text-align: center; "
        Me.txtSit33.Text = Nothing
        Me.txtSit33.Top = 1.739371!
        Me.txtSit33.Width = 0.472441!
        '
        'txtSit34
        '
        Me.txtSit34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit34.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit34.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit34.Height = 0.1496063!
        Me.txtSit34.Left = 7.208333!
        Me.txtSit34.Name = "txtSit34"
        Me.txtSit34.Style = "text-align: center; "
        Me.txtSit34.Text = Nothing
        Me.txtSit34.Top = 1.739371!
        Me.txtSit34.Width = 0.472441!
        '
        'txtSit35
        '
        Me.txtSit35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit35.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit35.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit35.Height = 0.1496063!
        Me.txtSit35.Left = 7.697917!
        Me.txtSit35.Name = "txtSit35"
        Me.txtSit35.Style = "text-align: center; "
        Me.txtSit35.Text = Nothing
        Me.txtSit35.Top = 1.739371!
        Me.txtSit35.Width = 0.472441!
        '
        'txtSit36
        '
        Me.txtSit36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit36.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit36.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit36.Height = 0.1496063!
        Me.txtSit36.Left = 8.1875!
        Me.txtSit36.Name = "txtSit36"
        Me.txtSit36.Style = "text-align: center; "
        Me.txtSit36.Text = Nothing
        Me.txtSit36.Top = 1.739371!
        Me.txtSit36.Width = 0.472441!
        '
        'txtSit37
        '
        Me.txtSit37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit37.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit37.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit37.Height = 0.1496063!
        Me.txtSit37.Left = 8.677085!
        Me.txtSit37.Name = "txtSit37"
        Me.txtSit37.Style = "text-align: center; "
        Me.txtSit37.Text = Nothing
        Me.txtSit37.Top = 1.739371!
        Me.txtSit37.Width = 0.472441!
        '
        'txtSit38
        '
        Me.txtSit38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit38.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit38.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit38.Height = 0.1496063!
        Me.txtSit38.Left = 9.166668!
        Me.txtSit38.Name = "txtSit38"
        Me.txtSit38.Style = "text-align: center; "
        Me.txtSit38.Text = Nothing
        Me.txtSit38.Top = 1.739371!
        Me.txtSit38.Width = 0.472441!
        '
        'txtSit39
        '
        Me.txtSit39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit39.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit39.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit39.Height = 0.1496063!
        Me.txtSit39.Left = 9.656251!
        Me.txtSit39.Name = "txtSit39"
        Me.txtSit39.Style = "text-align: center; "
        Me.txtSit39.Text = Nothing
        Me.txtSit39.Top = 1.739371!
        Me.txtSit39.Width = 0.472441!
        '
        'txtSit40
        '
        Me.txtSit40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit40.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit40.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit40.Height = 0.1496063!
        Me.txtSit40.Left = 10.14583!
        Me.txtSit40.Name = "txtSit40"
        Me.txtSit40.Style = "text-align: center; "
        Me.txtSit40.Text = Nothing
        Me.txtSit40.Top = 1.739371!
        Me.txtSit40.Width = 0.472441!
        '
        'TextBox92
        '
        Me.TextBox92.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox92.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox92.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox92.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox92.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox92.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox92.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox92.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox92.Height = 0.1496063!
        Me.TextBox92.Left = 0!
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Style = "text-align: center; "
        Me.TextBox92.Text = "θ"
        Me.TextBox92.Top = 1.739371!
        Me.TextBox92.Width = 0.472441!
        '
        'txtL21
        '
        Me.txtL21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL21.Border.RightColor = System.Drawing.Color.Black
        Me.txtL21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL21.Border.TopColor = System.Drawing.Color.Black
        Me.txtL21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL21.Height = 0.1496063!
        Me.txtL21.Left = 0.8437502!
        Me.txtL21.Name = "txtL21"
        Me.txtL21.Style = "text-align: center; "
        Me.txtL21.Text = Nothing
        Me.txtL21.Top = 1.888518!
        Me.txtL21.Width = 0.472441!
        '
        'txtL22
        '
        Me.txtL22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL22.Border.RightColor = System.Drawing.Color.Black
        Me.txtL22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL22.Border.TopColor = System.Drawing.Color.Black
        Me.txtL22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL22.Height = 0.1496063!
        Me.txtL22.Left = 1.333333!
        Me.txtL22.Name = "txtL22"
        Me.txtL22.Style = "text-align: center; "
        Me.txtL22.Text = Nothing
        Me.txtL22.Top = 1.888518!
        Me.txtL22.Width = 0.472441!
        '
        'txtL23
        '
        Me.txtL23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL23.Border.RightColor = System.Drawing.Color.Black
        Me.txtL23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL23.Border.TopColor = System.Drawing.Color.Black
        Me.txtL23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL23.Height = 0.1496063!
        Me.txtL23.Left = 1.822916!
        Me.txtL23.Name = "txtL23"
        Me.txtL23.Style = "text-align: center; "
        Me.txtL23.Text = Nothing
        Me.txtL23.Top = 1.888518!
        Me.txtL23.Width = 0.472441!
        '
        'txtL24
        '
        Me.txtL24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL24.Border.RightColor = System.Drawing.Color.Black
        Me.txtL24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL24.Border.TopColor = System.Drawing.Color.Black
        Me.txtL24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL24.Height = 0.1496063!
        Me.txtL24.Left = 2.3125!
        Me.txtL24.Name = "txtL24"
        Me.txtL24.Style = "text-align: center; "
        Me.txtL24.Text = Nothing
        Me.txtL24.Top = 1.888518!
        Me.txtL24.Width = 0.472441!
        '
        'txtL25
        '
        Me.txtL25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL25.Border.RightColor = System.Drawing.Color.Black
        Me.txtL25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL25.Border.TopColor = System.Drawing.Color.Black
        Me.txtL25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL25.Height = 0.1496063!
        Me.txtL25.Left = 2.802083!
        Me.txtL25.Name = "txtL25"
        Me.txtL25.Style = "text-align: center; "
        Me.txtL25.Text = Nothing
        Me.txtL25.Top = 1.888518!
        Me.txtL25.Width = 0.472441!
        '
        'txtL26
        '
        Me.txtL26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL26.Border.RightColor = System.Drawing.Color.Black
        Me.txtL26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL26.Border.TopColor = System.Drawing.Color.Black
        Me.txtL26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL26.Height = 0.1496063!
        Me.txtL26.Left = 3.291666!
        Me.txtL26.Name = "txtL26"
        Me.txtL26.Style = "text-align: center; "
        Me.txtL26.Text = Nothing
        Me.txtL26.Top = 1.888518!
        Me.txtL26.Width = 0.472441!
        '
        'txtL27
        '
        Me.txtL27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL27.Border.RightColor = System.Drawing.Color.Black
        Me.txtL27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL27.Border.TopColor = System.Drawing.Color.Black
        Me.txtL27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL27.Height = 0.1496063!
        Me.txtL27.Left = 3.78125!
        Me.txtL27.Name = "txtL27"
        Me.txtL27.Style = "text-align: center; "
        Me.txtL27.Text = Nothing
        Me.txtL27.Top = 1.888518!
        Me.txtL27.Width = 0.472441!
        '
        'txtL28
        '
        Me.txtL28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL28.Border.RightColor = System.Drawing.Color.Black
        Me.txtL28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL28.Border.TopColor = System.Drawing.Color.Black
        Me.txtL28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL28.Height = 0.1496063!
        Me.txtL28.Left = 4.270833!
        Me.txtL28.Name = "txtL28"
        Me.txtL28.Style = "text-align: center; "
        Me.txtL28.Text = Nothing
        Me.txtL28.Top = 1.888518!
        Me.txtL28.Width = 0.472441!
        '
        'txtL29
        '
        Me.txtL29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL29.Border.RightColor = System.Drawing.Color.Black
        Me.txtL29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL29.Border.TopColor = System.Drawing.Color.Black
        Me.txtL29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL29.Height = 0.1496063!
        Me.txtL29.Left = 4.760416!
        Me.txtL29.Name = "txtL29"
        Me.txtL29.Style = "text-align: center; "
        Me.txtL29.Text = Nothing
        Me.txtL29.Top = 1.888518!
        Me.txtL29.Width = 0.472441!
        '
        'txtL30
        '
        Me.txtL30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL30.Border.RightColor = System.Drawing.Color.Black
        Me.txtL30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL30.Border.TopColor = System.Drawing.Color.Black
        Me.txtL30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL30.Height = 0.1496063!
        Me.txtL30.Left = 5.25!
        Me.txtL30.Name = "txtL30"
        Me.txtL30.Style = "text-align: center; "
        Me.txtL30.Text = Nothing
        Me.txtL30.Top = 1.888518!
        Me.txtL30.Width = 0.472441!
        '
        'txtL31
        '
        Me.txtL31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL31.Border.RightColor = System.Drawing.Color.Black
        Me.txtL31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL31.Border.TopColor = System.Drawing.Color.Black
        Me.txtL31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL31.Height = 0.1496063!
        Me.txtL31.Left = 5.739583!
        Me.txtL31.Name = "txtL31"
        Me.txtL31.Style = "text-align: center; "
        Me.txtL31.Text = Nothing
        Me.txtL31.Top = 1.888518!
        Me.txtL31.Width = 0.472441!
        '
        'txtL32
        '
        Me.txtL32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL32.Border.RightColor = System.Drawing.Color.Black
        Me.txtL32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL32.Border.TopColor = System.Drawing.Color.Black
        Me.txtL32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL32.Height = 0.1496063!
        Me.txtL32.Left = 6.229167!
        Me.txtL32.Name = "txtL32"
        Me.txtL32.Style = "text-align: center; "
        Me.txtL32.Text = Nothing
        Me.txtL32.Top = 1.888518!
        Me.txtL32.Width = 0.472441!
        '
        'txtL33
        '
        Me.txtL33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL33.Border.RightColor = System.Drawing.Color.Black
        Me.txtL33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL33.Border.TopColor = System.Drawing.Color.Black
        Me.txtL33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL33.Height = 0.1496063!
        Me.txtL33.Left = 6.71875!
        Me.txtL33.Name = "txtL33"
        Me.txtL33.Style = "text-align: center; "
        Me.txtL33.Text = Nothing
        Me.txtL33.Top = 1.888518!
        Me.txtL33.Width = 0.472441!
        '
        'txtL34
        '
        Me.txtL34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL34.Border.RightColor = System.Drawing.Color.Black
        Me.txtL34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL34.Border.TopColor = System.Drawing.Color.Black
        Me.txtL34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL34.Height = 0.1496063!
        Me.txtL34.Left = 7.208333!
        Me.txtL34.Name = "txtL34"
        Me.txtL34.Style = "text-align: center; "
        Me.txtL34.Text = Nothing
        Me.txtL34.Top = 1.888518!
        Me.txtL34.Width = 0.472441!
        '
        'txtL35
        '
        Me.txtL35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL35.Border.RightColor = System.Drawing.Color.Black
        Me.txtL35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL35.Border.TopColor = System.Drawing.Color.Black
        Me.txtL35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL35.Height = 0.1496063!
        Me.txtL35.Left = 7.697917!
        Me.txtL35.Name = "txtL35"
        Me.txtL35.Style = "text-align: center; "
        Me.txtL35.Text = Nothing
        Me.txtL35.Top = 1.888518!
        Me.txtL35.Width = 0.472441!
        '
        'txtL36
        '
        Me.txtL36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL36.Border.RightColor = System.Drawing.Color.Black
        Me.txtL36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL36.Border.TopColor = System.Drawing.Color.Black
        Me.txtL36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL36.Height = 0.1496063!
        Me.txtL36.Left = 8.1875!
        Me.txtL36.Name = "txtL36"
        Me.txtL36.Style = "text-align: center; "
        Me.txtL36.Text = Nothing
        Me.txtL36.Top = 1.888518!
        Me.txtL36.Width = 0.472441!
        '
        'txtL37
        '
        Me.txtL37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL37.Border.RightColor = System.Drawing.Color.Black
        Me.txtL37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL37.Border.TopColor = System.Drawing.Color.Black
        Me.txtL37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL37.Height = 0.1496063!
        Me.txtL37.Left = 8.677085!
        Me.txtL37.Name = "txtL37"
        Me.txtL37.Style = "text-align: center; "
        Me.txtL37.Text = Nothing
        Me.txtL37.Top = 1.888518!
        Me.txtL37.Width = 0.472441!
        '
        'txtL38
        '
        Me.txtL38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL38.Border.RightColor = System.Drawing.Color.Black
        Me.txtL38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL38.Border.TopColor = System.Drawing.Color.Black
        Me.txtL38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL38.Height = 0.1496063!
        Me.txtL38.Left = 9.166668!
        Me.txtL38.Name = "txtL38"
        Me.txtL38.Style = "text-align: center; "
        Me.txtL38.Text = Nothing
        Me.txtL38.Top = 1.888518!
        Me.txtL38.Width = 0.472441!
        '
        'txtL39
        '
        Me.txtL39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL39.Border.RightColor = System.Drawing.Color.Black
        Me.txtL39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL39.Border.TopColor = System.Drawing.Color.Black
        Me.txtL39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL39.Height = 0.1496063!
        Me.txtL39.Left = 9.656251!
        Me.txtL39.Name = "txtL39"
        Me.txtL39.Style = "text-align: center; "
        Me.txtL39.Text = Nothing
        Me.txtL39.Top = 1.888518!
        Me.txtL39.Width = 0.472441!
        '
        'txtL40
        '
        Me.txtL40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL40.Border.RightColor = System.Drawing.Color.Black
        Me.txtL40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL40.Border.TopColor = System.Drawing.Color.Black
        Me.txtL40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL40.Height = 0.1496063!
        Me.txtL40.Left = 10.14583!
        Me.txtL40.Name = "txtL40"
        Me.txtL40.Style = "text-align: center; "
        Me.txtL40.Text = Nothing
        Me.txtL40.Top = 1.888518!
        Me.txtL40.Width = 0.472441!
        '
        'TextBox113
        '
        Me.TextBox113.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox113.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox113.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox113.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox113.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox113.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox113.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox113.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox113.Height = 0.1496063!
        Me.TextBox113.Left = 0!
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Style = "text-align: center; "
        Me.TextBox113.Text = "L"
        Me.TextBox113.Top = 1.888518!
        Me.TextBox113.Width = 0.472441!
        '
        'txtTNo43
        '
        Me.txtTNo43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Height = 0.1574803!
        Me.txtTNo43.Left = 0.6041667!
        Me.txtTNo43.Name = "txtTNo43"
        Me.txtTNo43.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo43.Text = Nothing
        Me.txtTNo43.Top = 2.068161!
        Me.txtTNo43.Width = 0.472441!
    End Sub

End Class
