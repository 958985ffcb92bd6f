Partial Public Class ARptET_Sub_HRope_S1_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは Microsoft Designer で必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        CType(Me.txtT3Dip06, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.txtT3Dip07, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip07, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip07, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip07, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip07, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip07, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip07, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip07, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip07, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtT3Dip07, DataDynamics.ActiveReports.ARControl).Left = 3.78125!
        CType(Me.txtT3Dip07, DataDynamics.ActiveReports.ARControl).Name = "txtT3Dip07"
        Me.txtT3Dip07.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip07.Text = Nothing
        CType(Me.txtT3Dip07, DataDynamics.ActiveReports.ARControl).Top = 1.868185!
        CType(Me.txtT3Dip07, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.txtT3Dip08, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip08, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip08, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip08, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip08, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip08, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip08, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip08, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip08, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtT3Dip08, DataDynamics.ActiveReports.ARControl).Left = 4.270833!
        CType(Me.txtT3Dip08, DataDynamics.ActiveReports.ARControl).Name = "txtT3Dip08"
        Me.txtT3Dip08.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip08.Text = Nothing
        CType(Me.txtT3Dip08, DataDynamics.ActiveReports.ARControl).Top = 1.868185!
        CType(Me.txtT3Dip08, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.txtT3Dip09, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip09, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip09, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip09, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip09, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip09, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip09, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip09, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip09, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtT3Dip09, DataDynamics.ActiveReports.ARControl).Left = 4.760416!
        CType(Me.txtT3Dip09, DataDynamics.ActiveReports.ARControl).Name = "txtT3Dip09"
        Me.txtT3Dip09.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip09.Text = Nothing
        CType(Me.txtT3Dip09, DataDynamics.ActiveReports.ARControl).Top = 1.868185!
        CType(Me.txtT3Dip09, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.txtT3Dip10, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip10, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip10, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip10, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip10, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip10, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip10, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip10, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip10, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtT3Dip10, DataDynamics.ActiveReports.ARControl).Left = 5.25!
        CType(Me.txtT3Dip10, DataDynamics.ActiveReports.ARControl).Name = "txtT3Dip10"
        Me.txtT3Dip10.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip10.Text = Nothing
        CType(Me.txtT3Dip10, DataDynamics.ActiveReports.ARControl).Top = 1.868185!
        CType(Me.txtT3Dip10, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.txtT3Dip11, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip11, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip11, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip11, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip11, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip11, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip11, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip11, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip11, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtT3Dip11, DataDynamics.ActiveReports.ARControl).Left = 5.739583!
        CType(Me.txtT3Dip11, DataDynamics.ActiveReports.ARControl).Name = "txtT3Dip11"
        Me.txtT3Dip11.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip11.Text = Nothing
        CType(Me.txtT3Dip11, DataDynamics.ActiveReports.ARControl).Top = 1.868185!
        CType(Me.txtT3Dip11, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.txtT3Dip12, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip12, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip12, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip12, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip12, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip12, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip12, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip12, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip12, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtT3Dip12, DataDynamics.ActiveReports.ARControl).Left = 6.229167!
        CType(Me.txtT3Dip12, DataDynamics.ActiveReports.ARControl).Name = "txtT3Dip12"
        Me.txtT3Dip12.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip12.Text = Nothing
        CType(Me.txtT3Dip12, DataDynamics.ActiveReports.ARControl).Top = 1.868185!
        CType(Me.txtT3Dip12, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.txtT3Dip13, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip13, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip13, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip13, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip13, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip13, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip13, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip13, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip13, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtT3Dip13, DataDynamics.ActiveReports.ARControl).Left = 6.71875!
        CType(Me.txtT3Dip13, DataDynamics.ActiveReports.ARControl).Name = "txtT3Dip13"
        Me.txtT3Dip13.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip13.Text = Nothing
        CType(Me.txtT3Dip13, DataDynamics.ActiveReports.ARControl).Top = 1.868185!
        CType(Me.txtT3Dip13, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.txtT3Dip14, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip14, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip14, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip14, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip14, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip14, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip14, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip14, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip14, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtT3Dip14, DataDynamics.ActiveReports.ARControl).Left = 7.208334!
        CType(Me.txtT3Dip14, DataDynamics.ActiveReports.ARControl).Name = "txtT3Dip14"
        Me.txtT3Dip14.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip14.Text = Nothing
        CType(Me.txtT3Dip14, DataDynamics.ActiveReports.ARControl).Top = 1.868185!
        CType(Me.txtT3Dip14, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.txtT3Dip15, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip15, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip15, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip15, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip15, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip15, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip15, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip15, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip15, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtT3Dip15, DataDynamics.ActiveReports.ARControl).Left = 7.697917!
        CType(Me.txtT3Dip15, DataDynamics.ActiveReports.ARControl).Name = "txtT3Dip15"
        Me.txtT3Dip15.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip15.Text = Nothing
        CType(Me.txtT3Dip15, DataDynamics.ActiveReports.ARControl).Top = 1.868185!
        CType(Me.txtT3Dip15, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.txtT3Dip16, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip16, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip16, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip16, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip16, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip16, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip16, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip16, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip16, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtT3Dip16, DataDynamics.ActiveReports.ARControl).Left = 8.1875!
        CType(Me.txtT3Dip16, DataDynamics.ActiveReports.ARControl).Name = "txtT3Dip16"
        Me.txtT3Dip16.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip16.Text = Nothing
        CType(Me.txtT3Dip16, DataDynamics.ActiveReports.ARControl).Top = 1.868185!
        CType(Me.txtT3Dip16, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.txtT3Dip17, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip17, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip17, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip17, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip17, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip17, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip17, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip17, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip17, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtT3Dip17, DataDynamics.ActiveReports.ARControl).Left = 8.677085!
        CType(Me.txtT3Dip17, DataDynamics.ActiveReports.ARControl).Name = "txtT3Dip17"
        Me.txtT3Dip17.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip17.Text = Nothing
        CType(Me.txtT3Dip17, DataDynamics.ActiveReports.ARControl).Top = 1.868185!
        CType(Me.txtT3Dip17, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.txtT3Dip18, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip18, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip18, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip18, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip18, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip18, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip18, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip18, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip18, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtT3Dip18, DataDynamics.ActiveReports.ARControl).Left = 9.166668!
        CType(Me.txtT3Dip18, DataDynamics.ActiveReports.ARControl).Name = "txtT3Dip18"
        Me.txtT3Dip18.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip18.Text = Nothing
        CType(Me.txtT3Dip18, DataDynamics.ActiveReports.ARControl).Top = 1.868185!
        CType(Me.txtT3Dip18, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.txtT3Dip19, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip19, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip19, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip19, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip19, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip19, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip19, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip19, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip19, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtT3Dip19, DataDynamics.ActiveReports.ARControl).Left = 9.656251!
        CType(Me.txtT3Dip19, DataDynamics.ActiveReports.ARControl).Name = "txtT3Dip19"
        Me.txtT3Dip19.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip19.Text = Nothing
        CType(Me.txtT3Dip19, DataDynamics.ActiveReports.ARControl).Top = 1.868185!
        CType(Me.txtT3Dip19, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.txtT3Dip20, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip20, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip20, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip20, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip20, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip20, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip20, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtT3Dip20, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.txtT3Dip20, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtT3Dip20, DataDynamics.ActiveReports.ARControl).Left = 10.14583!
        CType(Me.txtT3Dip20, DataDynamics.ActiveReports.ARControl).Name = "txtT3Dip20"
        Me.txtT3Dip20.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip20.Text = Nothing
        CType(Me.txtT3Dip20, DataDynamics.ActiveReports.ARControl).Top = 1.868185!
        CType(Me.txtT3Dip20, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.TextBox238, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.TextBox238, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.TextBox238, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.TextBox238, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.TextBox238, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.TextBox238, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.TextBox238, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.TextBox238, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.TextBox238, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.TextBox238, DataDynamics.ActiveReports.ARControl).Left = 0!
        CType(Me.TextBox238, DataDynamics.ActiveReports.ARControl).Name = "TextBox238"
        Me.TextBox238.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox238.Text = "DIP"
        CType(Me.TextBox238, DataDynamics.ActiveReports.ARControl).Top = 1.868185!
        CType(Me.TextBox238, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Height = 0.0!
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Left = 0!
        Me.Line3.LineWeight = 2.0!
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Name = "Line3"
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Top = 2.025001!
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Width = 10.90158!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 10.90158!
        Me.Line3.Y1 = 2.025001!
        Me.Line3.Y2 = 2.025001!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black" & _
                    "; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle; ", "Normal"))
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
        CType(Me.TextBox1037, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tsd21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Tse21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3To20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT3Dip20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox238, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
