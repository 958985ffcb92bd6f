Partial Public Class ARptCYK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line1, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.Line2, Me.TextBox1, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21, Me.txtT01, Me.txtT02, Me.txtT03, Me.txtT04, Me.txtT05, Me.txtT06, Me.txtT07, Me.txtT08, Me.txtT09, Me.txtT10, Me.txtT11, Me.txtT12, Me.txtT13, Me.txtT14, Me.txtT15, Me.txtT16, Me.txtT17, Me.txtT18, Me.txtT19, Me.txtT20, Me.TextBox2, Me.Line3, Me.txtPosition, Me.txtJyoutaiNo, Me.txtDip01, Me.txtDip02, Me.txtDip03, Me.txtDip04, Me.txtDip05, Me.txtDip06, Me.txtDip07, Me.txtDip08, Me.txtDip09, Me.txtDip10, Me.txtDip11, Me.txtDip12, Me.txtDip13, Me.txtDip14, Me.txtDip15, Me.txtDip16, Me.txtDip17, Me.txtDip18, Me.txtDip19, Me.txtDip20, Me.TextBox23, Me.txtSit01, Me.txtSit02, Me.txtSit03, Me.txtSit04, Me.txtSit05, Me.txtSit06, Me.txtSit07, Me.txtSit08, Me.txtSit09, Me.txtSit10, Me.txtSit11, Me.txtSit12, Me.txtSit13, Me.txtSit14, Me.txtSit15, Me.txtSit16, Me.txtSit17, Me.txtSit18, Me.txtSit19, Me.txtSit20, Me.TextBox45, Me.txtL01, Me.txtL02, Me.txtL03, Me.txtL04, Me.txtL05, Me.txtL06, Me.txtL07, Me.txtL08, Me.txtL09, Me.txtL10, Me.txtL11, Me.txtL12, Me.txtL13, Me.txtL14, Me.txtL15, Me.txtL16, Me.txtL17, Me.txtL18, Me.txtL19, Me.txtL20, Me.TextBox24, Me.txtTNo22, Me.txtTNo23, Me.txtTNo24, Me.txtTNo25, Me.txtTNo26, Me.txtTNo27, Me.txtTNo28, Me.txtTNo29, Me.txtTNo30, Me.txtTNo31, Me.txtTNo32, Me.txtTNo33, Me.txtTNo34, Me.txtTNo35, Me.txtTNo36, Me.txtTNo37, Me.txtTNo38, Me.txtTNo39, Me.Line4, Me.TextBox21, Me.txtTNo40, Me.txtTNo41, Me.txtTNo42, Me.txtT21, Me.txtT22, Me.txtT23, Me.txtT24, Me.txtT25, Me.txtT26, Me.txtT27, Me.txtT28, Me.txtT29, Me.txtT30, Me.txtT31, Me.txtT32, Me.txtT33, Me.txtT34, Me.txtT35, Me.txtT36, Me.txtT37, Me.txtT38, Me.txtT39, Me.txtT40, Me.TextBox48, Me.Line5, Me.txtPosition2, Me.txtJyoutaiNo2, Me.txtDip21, Me.txtDip22, Me.txtDip23, Me.txtDip24, Me.txtDip25, Me.txtDip26, Me.txtDip27, Me.txtDip28, Me.txtDip29, Me.txtDip30, Me.txtDip31, Me.txtDip32, Me.txtDip33, Me.txtDip34, Me.txtDip35, Me.txtDip36, Me.txtDip37, Me.txtDip38, Me.txtDip39, Me.txtDip40, Me.TextBox71, Me.txtSit21, Me.txtSit22, Me.txtSit23, Me.txtSit24, Me.txtSit25, Me.txtSit26, Me.txtSit27, Me.txtSit28, Me.txtSit29, Me.txtSit30, Me.txtSit31, Me.txtSit32, Me.txtSit33, Me.txtSit34, Me.txtSit35, Me.txtSit36, Me.txtSit37, Me.txtSit38, Me.txtSit39, Me.txtSit40, Me.TextBox92, Me.txtL21, Me.txtL22, Me.txtL23, Me.txtL24, Me.txtL25, Me.txtL26, Me.txtL27, Me.txtL28, Me.txtL29, Me.txtL30, Me.txtL31, Me.txtL32, Me.txtL33, Me.txtL34, Me.txtL35, Me.txtL36, Me.txtL37, Me.txtL38, Me.txtL39, Me.txtL40, Me.TextBox113})
        Me.Detail.Height = 2.0857!
        Me.Detail.Name = "Detail"
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.00313!
        Me.Line1.Width = 10.90158!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.90158!
        Me.Line1.Y1 = 0.00313!
        Me.Line1.Y2 = 0.00313!
        '
        'txtTNo01
        '
        Me.txtTNo01.Height = 0.1574803!
        Me.txtTNo01.Left = 0.6041667!
        Me.txtTNo01.Name = "txtTNo01"
        Me.txtTNo01.Top = 0.02313!
        Me.txtTNo01.Width = 0.472441!
        '
        'txtTNo02
        '
        Me.txtTNo02.Height = 0.1574803!
        Me.txtTNo02.Left = 1.09375!
        Me.txtTNo02.Name = "txtTNo02"
        Me.txtTNo02.Top = 0.02313!
        Me.txtTNo02.Width = 0.472441!
        '
        'txtTNo03
        '
        Me.txtTNo03.Height = 0.1574803!
        Me.txtTNo03.Left = 1.583333!
        Me.txtTNo03.Name = "txtTNo03"
        Me.txtTNo03.Top = 0.02313!
        Me.txtTNo03.Width = 0.472441!
        '
        'txtTNo04
        '
        Me.txtTNo04.Height = 0.1574803!
        Me.txtTNo04.Left = 2.072917!
        Me.txtTNo04.Name = "txtTNo04"
        Me.txtTNo04.Top = 0.02313!
        Me.txtTNo04.Width = 0.472441!
        '
        'txtTNo05
        '
        Me.txtTNo05.Height = 0.1574803!
        Me.txtTNo05.Left = 2.5625!
        Me.txtTNo05.Name = "txtTNo05"
        Me.txtTNo05.Top = 0.02313!
        Me.txtTNo05.Width = 0.472441!
        '
        'txtTNo06
        '
        Me.txtTNo06.Height = 0.1574803!
        Me.txtTNo06.Left = 3.052083!
        Me.txtTNo06.Name = "txtTNo06"
        Me.txtTNo06.Top = 0.02313!
        Me.txtTNo06.Width = 0.472441!
        '
        'txtTNo07
        '
        Me.txtTNo07.Height = 0.1574803!
        Me.txtTNo07.Left = 3.541666!
        Me.txtTNo07.Name = "txtTNo07"
        Me.txtTNo07.Top = 0.02313!
        Me.txtTNo07.Width = 0.472441!
        '
        'txtTNo08
        '
        Me.txtTNo08.Height = 0.1574803!
        Me.txtTNo08.Left = 4.03125!
        Me.txtTNo08.Name = "txtTNo08"
        Me.txtTNo08.Top = 0.02313!
        Me.txtTNo08.Width = 0.472441!
        '
        'txtTNo09
        '
        Me.txtTNo09.Height = 0.1574803!
        Me.txtTNo09.Left = 4.520833!
        Me.txtTNo09.Name = "txtTNo09"
        Me.txtTNo09.Top = 0.02313!
        Me.txtTNo09.Width = 0.472441!
        '
        'txtTNo10
        '
        Me.txtTNo10.Height = 0.1574803!
        Me.txtTNo10.Left = 5.010416!
        Me.txtTNo10.Name = "txtTNo10"
        Me.txtTNo10.Top = 0.02313!
        Me.txtTNo10.Width = 0.472441!
        '
        'txtTNo11
        '
        Me.txtTNo11.Height = 0.1574803!
        Me.txtTNo11.Left = 5.5!
        Me.txtTNo11.Name = "txtTNo11"
        Me.txtTNo11.Top = 0.02313!
        Me.txtTNo11.Width = 0.472441!
        '
        'txtTNo12
        '
        Me.txtTNo12.Height = 0.1574803!
        Me.txtTNo12.Left = 5.989583!
        Me.txtTNo12.Name = "txtTNo12"
        Me.txtTNo12.Top = 0.02313!
        Me.txtTNo12.Width = 0.472441!
        '
        'txtTNo13
        '
        Me.txtTNo13.Height = 0.1574803!
        Me.txtTNo13.Left = 6.479166!
        Me.txtTNo13.Name = "txtTNo13"
        Me.txtTNo13.Top = 0.02313!
        Me.txtTNo13.Width = 0.472441!
        '
        'txtTNo14
        '
        Me.txtTNo14.Height = 0.1574803!
        Me.txtTNo14.Left = 6.96875!
        Me.txtTNo14.Name = "txtTNo14"
        Me.txtTNo14.Top = 0.02313!
        Me.txtTNo14.Width = 0.472441!
        '
        'txtTNo15
        '
        Me.txtTNo15.Height = 0.1574803!
        Me.txtTNo15.Left = 7.458333!
        Me.txtTNo15.Name = "txtTNo15"
        Me.txtTNo15.Top = 0.02313!
        Me.txtTNo15.Width = 0.472441!
        '
        'txtTNo16
        '
        Me.txtTNo16.Height = 0.1574803!
        Me.txtTNo16.Left = 7.947916!
        Me.txtTNo16.Name = "txtTNo16"
        Me.txtTNo16.Top = 0.02313!
        Me.txtTNo16.Width = 0.472441!
        '
        'txtTNo17
        '
        Me.txtTNo17.Height = 0.1574803!
        Me.txtTNo17.Left = 8.437499!
        Me.txtTNo17.Name = "txtTNo17"
        Me.txtTNo17.Top = 0.02313!
        Me.txtTNo17.Width = 0.472441!
        '
        'txtTNo18
        '
        Me.txtTNo18.Height = 0.1574803!
        Me.txtTNo18.Left = 8.927083!
        Me.txtTNo18.Name = "txtTNo18"
        Me.txtTNo18.Top = 0.02313!
        Me.txtTNo18.Width = 0.472441!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.00313!
        Me.Line2.Width = 10.90158!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.90158!
        Me.Line2.Y1 = 0.00313!
        Me.Line2.Y2 = 0.00313!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.1574803!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Top = 0.02313!
        Me.TextBox1.Width = 0.472441!
        '
        'txtTNo19
        '
        Me.txtTNo19.Height = 0.1574803!
        Me.txtTNo19.Left = 9.416666!
        Me.txtTNo19.Name = "txtTNo19"
        Me.txtTNo19.Top = 0.02313!
        Me.txtTNo19.Width = 0.472441!
        '
        'txtTNo20
        '
        Me.txtTNo20.Height = 0.1574803!
        Me.txtTNo20.Left = 9.906249!
        Me.txtTNo20.Name = "txtTNo20"
        Me.txtTNo20.Top = 0.02313!
        Me.txtTNo20.Width = 0.472441!
        '
        'txtTNo21
        '
        Me.txtTNo21.Height = 0.1574803!
        Me.txtTNo21.Left = 10.39583!
        Me.txtTNo21.Name = "txtTNo21"
        Me.txtTNo21.Top = 0.02313!
        Me.txtTNo21.Width = 0.472441!
        '
        'txtT01
        '
        Me.txtT01.Height = 0.1496063!
        Me.txtT01.Left = 0.8437502!
        Me.txtT01.Name = "txtT01"
        Me.txtT01.Top = 0.3925197!
        Me.txtT01.Width = 0.472441!
        '
        'txtT02
        '
        Me.txtT02.Height = 0.1496063!
        Me.txtT02.Left = 1.333333!
        Me.txtT02.Name = "txtT02"
        Me.txtT02.Top = 0.3925197!
        Me.txtT02.Width = 0.472441!
        '
        'txtT03
        '
        Me.txtT03.Height = 0.1496063!
        Me.txtT03.Left = 1.822917!
        Me.txtT03.Name = "txtT03"
        Me.txtT03.Top = 0.3925197!
        Me.txtT03.Width = 0.472441!
        '
        'txtT04
        '
        Me.txtT04.Height = 0.1496063!
        Me.txtT04.Left = 2.3125!
        Me.txtT04.Name = "txtT04"
        Me.txtT04.Top = 0.3925197!
        Me.txtT04.Width = 0.472441!
        '
        'txtT05
        '
        Me.txtT05.Height = 0.1496063!
        Me.txtT05.Left = 2.802083!
        Me.txtT05.Name = "txtT05"
        Me.txtT05.Top = 0.3925197!
        Me.txtT05.Width = 0.472441!
        '
        'txtT06
        '
        Me.txtT06.Height = 0.1496063!
        Me.txtT06.Left = 3.291667!
        Me.txtT06.Name = "txtT06"
        Me.txtT06.Top = 0.3925197!
        Me.txtT06.Width = 0.472441!
        '
        'txtT07
        '
        Me.txtT07.Height = 0.1496063!
        Me.txtT07.Left = 3.78125!
        Me.txtT07.Name = "txtT07"
        Me.txtT07.Top = 0.3925197!
        Me.txtT07.Width = 0.472441!
        '
        'txtT08
        '
        Me.txtT08.Height = 0.1496063!
        Me.txtT08.Left = 4.270833!
        Me.txtT08.Name = "txtT08"
        Me.txtT08.Top = 0.3925197!
        Me.txtT08.Width = 0.472441!
        '
        'txtT09
        '
        Me.txtT09.Height = 0.1496063!
        Me.txtT09.Left = 4.760417!
        Me.txtT09.Name = "txtT09"
        Me.txtT09.Top = 0.3925197!
        Me.txtT09.Width = 0.472441!
        '
        'txtT10
        '
        Me.txtT10.Height = 0.1496063!
        Me.txtT10.Left = 5.25!
        Me.txtT10.Name = "txtT10"
        Me.txtT10.Top = 0.3925197!
        Me.txtT10.Width = 0.472441!
        '
        'txtT11
        '
        Me.txtT11.Height = 0.1496063!
        Me.txtT11.Left = 5.739583!
        Me.txtT11.Name = "txtT11"
        Me.txtT11.Top = 0.3925197!
        Me.txtT11.Width = 0.472441!
    End Sub
End Class
