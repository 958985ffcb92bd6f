Partial Public Class ARptCYK_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line1, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.Line2, Me.TextBox1, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21})
        Me.GroupHeader1.Height = 0.2106!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line4, Me.Line5, Me.txtLmaxH01, Me.txtLmaxH02, Me.txtLmaxH03, Me.txtLmaxH04, Me.txtLmaxH05, Me.txtLmaxH06, Me.txtLmaxH07, Me.txtLmaxH08, Me.txtLmaxH09, Me.txtLmaxH10, Me.txtLmaxH11, Me.txtLmaxH12, Me.txtLmaxH13, Me.txtLmaxH14, Me.txtLmaxH15, Me.txtLmaxH16, Me.txtLmaxH17, Me.txtLmaxH18, Me.txtLmaxH19, Me.txtLmaxH20, Me.TextBox25, Me.Line6, Me.txtLmaxT01, Me.txtLmaxT02, Me.txtLmaxT03, Me.txtLmaxT04, Me.txtLmaxT05, Me.txtLmaxT06, Me.txtLmaxT07, Me.txtLmaxT08, Me.txtLmaxT09, Me.txtLmaxT10, Me.txtLmaxT11, Me.txtLmaxT12, Me.txtLmaxT13, Me.txtLmaxT14, Me.txtLmaxT15, Me.txtLmaxT16, Me.txtLmaxT17, Me.txtLmaxT18, Me.txtLmaxT19, Me.txtLmaxT20, Me.TextBox47, Me.Line7, Me.txtTNoGF01, Me.txtTNoGF02, Me.txtTNoGF03, Me.txtTNoGF04, Me.txtTNoGF05, Me.txtTNoGF06, Me.txtTNoGF07, Me.txtTNoGF08, Me.txtTNoGF09, Me.txtTNoGF10, Me.txtTNoGF11, Me.txtTNoGF12, Me.txtTNoGF13, Me.txtTNoGF14, Me.txtTNoGF15, Me.txtTNoGF16, Me.txtTNoGF17, Me.TextBox20, Me.txtTNoGF18, Me.txtTNoGF19, Me.txtTNoGF20, Me.txtTNoGF21})
        Me.GroupFooter1.Height = 0.8268!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.1496063!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Top = 0.1841864!
        Me.TextBox2.Width = 0.472441!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 10.90158!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 10.90158!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.0!
        '
        'txtPosition
        '
        Me.txtPosition.Height = 0.1496063!
        Me.txtPosition.Left = 0.6041667!
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Top = 0.0104167!
        Me.txtPosition.Width = 10.26411!
        '
        'txtJyoutaiNo
        '
        Me.txtJyoutaiNo.Height = 0.1496063!
        Me.txtJyoutaiNo.Left = 0.0!
        Me.txtJyoutaiNo.Name = "txtJyoutaiNo"
        Me.txtJyoutaiNo.Top = 0.0104167!
        Me.txtJyoutaiNo.Width = 0.472441!
        '
        'txtDip01
        '
        Me.txtDip01.Height = 0.1496063!
        Me.txtDip01.Left = 0.8437502!
        Me.txtDip01.Name = "txtDip01"
        Me.txtDip01.Top = 0.34375!
        Me.txtDip01.Width = 0.472441!
        '
        'txtDip02
        '
        Me.txtDip02.Height = 0.1496063!
        Me.txtDip02.Left = 1.333333!
        Me.txtDip02.Name = "txtDip02"
        Me.txtDip02.Top = 0.34375!
        Me.txtDip02.Width = 0.472441!
        '
        'txtDip03
        '
        Me.txtDip03.Height = 0.1496063!
        Me.txtDip03.Left = 1.822917!
        Me.txtDip03.Name = "txtDip03"
        Me.txtDip03.Top = 0.34375!
        Me.txtDip03.Width = 0.472441!
        '
        'txtDip04
        '
        Me.txtDip04.Height = 0.1496063!
        Me.txtDip04.Left = 2.3125!
        Me.txtDip04.Name = "txtDip04"
        Me.txtDip04.Top = 0.34375!
        Me.txtDip04.Width = 0.472441!
        '
        'txtDip05
        '
        Me.txtDip05.Height = 0.1496063!
        Me.txtDip05.Left = 2.802083!
        Me.txtDip05.Name = "txtDip05"
        Me.txtDip05.Top = 0.34375!
        Me.txtDip05.Width = 0.472441!
        '
        'txtDip06
        '
        Me.txtDip06.Height = 0.1496063!
        Me.txtDip06.Left = 3.291667!
        Me.txtDip06.Name = "txtDip06"
        Me.txtDip06.Top = 0.34375!
        Me.txtDip06.Width = 0.472441!
        '
        'txtDip07
        '
        Me.txtDip07.Height = 0.1496063!
        Me.txtDip07.Left = 3.78125!
        Me.txtDip07.Name = "txtDip07"
        Me.txtDip07.Top = 0.34375!
        Me.txtDip07.Width = 0.472441!
        '
        'txtDip08
        '
        Me.txtDip08.Height = 0.1496063!
        Me.txtDip08.Left = 4.270833!
        Me.txtDip08.Name = "txtDip08"
        Me.txtDip08.Top = 0.34375!
        Me.txtDip08.Width = 0.472441!
        '
        'txtDip09
        '
        Me.txtDip09.Height = 0.1496063!
        Me.txtDip09.Left = 4.760417!
        Me.txtDip09.Name = "txtDip09"
        Me.txtDip09.Top = 0.34375!
        Me.txtDip09.Width = 0.472441!
        '
        'txtDip10
        '
        Me.txtDip10.Height = 0.1496063!
        Me.txtDip10.Left = 5.25!
        Me.txtDip10.Name = "txtDip10"
        Me.txtDip10.Top = 0.34375!
        Me.txtDip10.Width = 0.472441!
        '
        'txtDip11
        '
        Me.txtDip11.Height = 0.1496063!
        Me.txtDip11.Left = 5.739583!
        Me.txtDip11.Name = "txtDip11"
        Me.txtDip11.Top = 0.34375!
        Me.txtDip11.Width = 0.472441!
        '
        'txtDip12
        '
        Me.txtDip12.Height = 0.1496063!
        Me.txtDip12.Left = 6.229166!
        Me.txtDip12.Name = "txtDip12"
        Me.txtDip12.Top = 0.34375!
        Me.txtDip12.Width = 0.472441!
        '
        'txtDip13
        '
        Me.txtDip13.Height = 0.1496063!
        Me.txtDip13.Left = 6.71875!
        Me.txtDip13.Name = "txtDip13"
        Me.txtDip13.Top = 0.34375!
        Me.txtDip13.Width = 0.472441!
        '
        'txtDip14
        '
        Me.txtDip14.Height = 0.1496063!
        Me.txtDip14.Left = 7.208333!
        Me.txtDip14.Name = "txtDip14"
        Me.txtDip14.Top = 0.34375!
        Me.txtDip14.Width = 0.472441!
        '
        'txtDip15
        '
        Me.txtDip15.Height = 0.1496063!
        Me.txtDip15.Left = 7.697916!
        Me.txtDip15.Name = "txtDip15"
        Me.txtDip15.Top = 0.34375!
        Me.txtDip15.Width = 0.472441!
        '
        'txtDip16
        '
        Me.txtDip16.Height = 0.1496063!
        Me.txtDip16.Left = 8.1875!
        Me.txtDip16.Name = "txtDip16"
        Me.txtDip16.Top = 0.34375!
        Me.txtDip16.Width = 0.472441!
        '
        'txtDip17
        '
        Me.txtDip17.Height = 0.1496063!
        Me.txtDip17.Left = 8.677083!
        Me.txtDip17.Name = "txtDip17"
        Me.txtDip17.Top = 0.34375!
        Me.txtDip17.Width = 0.472441!
        '
        'txtDip18
        '
        Me.txtDip18.Height = 0.1496063!
        Me.txtDip18.Left = 9.166666!
        Me.txtDip18.Name = "txtDip18"
        Me.txtDip18.Top = 0.34375!
        Me.txtDip18.Width = 0.472441!
        '
        'txtDip19
        '
        Me.txtDip19.Height = 0.1496063!
        Me.txtDip19.Left = 9.65625!
        Me.txtDip19.Name = "txtDip19"
        Me.txtDip19.Top = 0.34375!
        Me.txtDip19.Width = 0.472441!
        '
        'txtDip20
        '
        Me.txtDip20.Height = 0.1496063!
        Me.txtDip20.Left = 10.14583!
        Me.txtDip20.Name = "txtDip20"
        Me.txtDip20.Top = 0.34375!
        Me.txtDip20.Width = 0.472441!
        '
        'TextBox23
        '
        Me.TextBox23.Height = 0.1496063!
        Me.TextBox23.Left = 0.0!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Top = 0.34375!
        Me.TextBox23.Width = 0.472441!
        '
        'txtSit01
        '
        Me.txtSit01.Height = 0.1496063!
        Me.txtSit01.Left = 0.8437502!
        Me.txtSit01.Name = "txtSit01"
        Me.txtSit01.Top = 0.5033137!
        Me.txtSit01.Width = 0.472441!
        '
        'txtSit02
        '
        Me.txtSit02.Height = 0.1496063!
        Me.txtSit02.Left = 1.333333!
        Me.txtSit02.Name = "txtSit02"
        Me.txtSit02.Top = 0.5033137!
        Me.txtSit02.Width = 0.472441!
        '
        'txtSit03
        '
        Me.txtSit03.Height = 0.1496063!
        Me.txtSit03.Left = 1.822917!
        Me.txtSit03.Name = "txtSit03"
        Me.txtSit03.Top = 0.5033137!
        Me.txtSit03.Width = 0.472441!
        '
        'txtSit04
        '
        Me.txtSit04.Height = 0.1496063!
        Me.txtSit04.Left = 2.3125!
        Me.txtSit04.Name = "txtSit04"
        Me.txtSit04.Top = 0.5033137!
        Me.txtSit04.Width = 0.472441!
        '
        'txtSit05
        '
        Me.txtSit05.Height = 0.1496063!
        Me.txtSit05.Left = 2.802083!
        Me.txtSit05.Name = "txtSit05"
        Me.txtSit05.Top = 0.5033137!
        Me.txtSit05.Width = 0.472441!
        '
        'txtSit06
        '
        Me.txtSit06.Height = 0.1496063!
        Me.txtSit06.Left = 3.291667!
        Me.txtSit06.Name = "txtSit06"
        Me.txtSit06.Top = 0.5033137!
        Me.txtSit06.Width = 0.472441!
        '
        'txtSit07
        '
        Me.txtSit07.Height = 0.1496063!
        Me.txtSit07.Left = 3.78125!
        Me.txtSit07.Name = "txtSit07"
        Me.txtSit07.Top = 0.5033137!
        Me.txtSit07.Width = 0.472441!
        '
        'txtSit08
        '
        Me.txtSit08.Height = 0.1496063!
        Me.txtSit08.Left = 4.270833!
        Me.txtSit08.Name = "txtSit08"
        Me.txtSit08.Top = 0.5033137!
        Me.txtSit08.Width = 0.472441!
        '
        'txtSit09
        '
        Me.txtSit09.Height = 0.1496063!
        Me.txtSit09.Left = 4.760417!
        Me.txtSit09.Name = "txtSit09"
        Me.txtSit09.Top = 0.5033137!
        Me.txtSit09.Width = 0.472441!
        '
        'txtSit10
        '
        Me.txtSit10.Height = 0.1496063!
        Me.txtSit10.Left = 5.25!
        Me.txtSit10.Name = "txtSit10"
        Me.txtSit10.Top = 0.5033137!
        Me.txtSit10.Width = 0.472441!
        '
        'txtSit11
        '
        Me.txtSit11.Height = 0.1496063!
        Me.txtSit11.Left = 5.739583!
        Me.txtSit11.Name = "txtSit11"
        Me.txtSit11.Top = 0.5033137!
        Me.txtSit11.Width = 0.472441!
        '
        'txtSit12
        '
        Me.txtSit12.Height = 0.1496063!
        Me.txtSit12.Left = 6.229166!
        Me.txtSit12.Name = "txtSit12"
        Me.txtSit12.Top = 0.5033137!
        Me.txtSit12.Width = 0.472441!
        '
        'txtSit13
        '
        Me.txtSit13.Height = 0.1496063!
        Me.txtSit13.Left = 6.71875!
        Me.txtSit13.Name = "txtSit13"
        Me.txtSit13.Top = 0.5033137!
        Me.txtSit13.Width = 0.472441!
        '
        'txtSit14
        '
        Me.txtSit14.Height = 0.1496063!
        Me.txtSit14.Left = 7.208333!
        Me.txtSit14.Name = "txtSit14"
        Me.txtSit14.Top = 0.5033137!
        Me.txtSit14.Width = 0.472441!
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtSit15
        '
        Me.txtSit15.Height = 0.1496063!
        Me.txtSit15.Left = 7.697916!
        Me.txtSit15.Name = "txtSit15"
        Me.txtSit15.Top = 0.5033137!
        Me.txtSit15.Width = 0.472441!
        '
        'txtSit16
        '
        Me.txtSit16.Height = 0.1496063!
        Me.txtSit16.Left = 8.1875!
        Me.txtSit16.Name = "txtSit16"
        Me.txtSit16.Top = 0.5033137!
        Me.txtSit16.Width = 0.472441!
        '
        'txtSit17
        '
        Me.txtSit17.Height = 0.1496063!
        Me.txtSit17.Left = 8.677083!
        Me.txtSit17.Name = "txtSit17"
        Me.txtSit17.Top = 0.5033137!
        Me.txtSit17.Width = 0.472441!
        '
        'txtSit18
        '
        Me.txtSit18.Height = 0.1496063!
        Me.txtSit18.Left = 9.166666!
        Me.txtSit18.Name = "txtSit18"
        Me.txtSit18.Top = 0.5033137!
        Me.txtSit18.Width = 0.472441!
        '
        'txtSit19
        '
        Me.txtSit19.Height = 0.1496063!
        Me.txtSit19.Left = 9.65625!
        Me.txtSit19.Name = "txtSit19"
        Me.txtSit19.Top = 0.5033137!
        Me.txtSit19.Width = 0.472441!
        '
        'txtSit20
        '
        Me.txtSit20.Height = 0.1496063!
        Me.txtSit20.Left = 10.14583!
        Me.txtSit20.Name = "txtSit20"
        Me.txtSit20.Top = 0.5033137!
        Me.txtSit20.Width = 0.472441!
        '
        'TextBox45
        '
        Me.TextBox45.Height = 0.1496063!
        Me.TextBox45.Left = 0.0!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Top = 0.5033137!
        Me.TextBox45.Width = 0.472441!
        '
        'txtL01
        '
        Me.txtL01.Height = 0.1496063!
        Me.txtL01.Left = 0.8437502!
        Me.txtL01.Name = "txtL01"
        Me.txtL01.Top = 0.6524606!
        Me.txtL01.Width = 0.472441!
        '
        'txtL02
        '
        Me.txtL02.Height = 0.1496063!
        Me.txtL02.Left = 1.333333!
        Me.txtL02.Name = "txtL02"
        Me.txtL02.Top = 0.6524606!
        Me.txtL02.Width = 0.472441!
        '
        'txtL03
        '
        Me.txtL03.Height = 0.1496063!
        Me.txtL03.Left = 1.822917!
        Me.txtL03.Name = "txtL03"
        Me.txtL03.Top = 0.6524606!
        Me.txtL03.Width = 0.472441!
        '
        'txtL04
        '
        Me.txtL04.Height = 0.1496063!
        Me.txtL04.Left = 2.3125!
        Me.txtL04.Name = "txtL04"
        Me.txtL04.Top = 0.6524606!
        Me.txtL04.Width = 0.472441!
        '
        'txtL05
        '
        Me.txtL05.Height = 0.1496063!
        Me.txtL05.Left = 2.802083!
        Me.txtL05.Name = "txtL05"
        Me.txtL05.Top = 0.6524606!
        Me.txtL05.Width = 0.472441!
        '
        'txtL06
        '
        Me.txtL06.Height = 0.1496063!
        Me.txtL06.Left = 3.291667!
        Me.txtL06.Name = "txtL06"
        Me.txtL06.Top = 0.6524606!
        Me.txtL06.Width = 0.472441!
        '
        'txtL07
        '
        Me.txtL07.Height = 0.1496063!
        Me.txtL07.Left = 3.78125!
        Me.txtL07.Name = "txtL07"
        Me.txtL07.Top = 0.6524606!
        Me.txtL07.Width = 0.472441!
        '
        'txtL08
        '
        Me.txtL08.Height = 0.1496063!
        Me.txtL08.Left = 4.270833!
        Me.txtL08.Name = "txtL08"
        Me.txtL08.Top = 0.6524606!
        Me.txtL08.Width = 0.472441!
        '
        'txtL09
        '
        Me.txtL09.Height = 0.1496063!
        Me.txtL09.Left = 4.760417!
        Me.txtL09.Name = "txtL09"
        Me.txtL09.Top = 0.6524606!
        Me.txtL09.Width = 0.472441!
        '
        'txtL10
        '
        Me.txtL10.Height = 0.1496063!
        Me.txtL10.Left = 5.25!
        Me.txtL10.Name = "txtL10"
        Me.txtL10.Top = 0.6524606!
        Me.txtL10.Width = 0.472441!
        '
        'txtL11
        '
        Me.txtL11.Height = 0.1496063!
        Me.txtL11.Left = 5.739583!
        Me.txtL11.Name = "txtL11"
        Me.txtL11.Top = 0.6524606!
        Me.txtL11.Width = 0.472441!
        '
        'txtL12
        '
        Me.txtL12.Height = 0.1496063!
        Me.txtL12.Left = 6.229166!
        Me.txtL12.Name = "txtL12"
        Me.txtL12.Top = 0.6524606!
        Me.txtL12.Width = 0.472441!
        '
        'txtL13
        '
        Me.txtL13.Height = 0.1496063!
        Me.txtL13.Left = 6.71875!
        Me.txtL13.Name = "txtL13"
        Me.txtL13.Top = 0.6524606!
        Me.txtL13.Width = 0.472441!
        '
        'txtL14
        '
        Me.txtL14.Height = 0.1496063!
        Me.txtL14.Left = 7.208333!
        Me.txtL14.Name = "txtL14"
        Me.txtL14.Top = 0.6524606!
        Me.txtL14.Width = 0.472441!
        '
        'txtL15
        '
        Me.txtL15.Height = 0.1496063!
        Me.txtL15.Left = 7.697916!
        Me.txtL15.Name = "txtL15"
        Me.txtL15.Top = 0.6524606!
        Me.txtL15.Width = 0.472441!
        '
        'txtL16
        '
        Me.txtL16.Height = 0.1496063!
        Me.txtL16.Left = 8.1875!
        Me.txtL16.Name = "txtL16"
        Me.txtL16.Top = 0.6524606!
        Me.txtL16.Width = 0.472441!
        '
        'txtL17
        '
        Me.txtL17.Height = 0.1496063!
        Me.txtL17.Left = 8.677083!
        Me.txtL17.Name = "txtL17"
        Me.txtL17.Top = 0.6524606!
        Me.txtL17.Width = 0.472441!
        '
        'txtL18
        '
        Me.txtL18.Height = 0.1496063!
        Me.txtL18.Left = 9.166666!
        Me.txtL18.Name = "txtL18"
        Me.txtL18.Top = 0.6524606!
        Me.txtL18.Width = 0.472441!
        '
        'txtL19
        '
        Me.txtL19.Height = 0.1496063!
        Me.txtL19.Left = 9.65625!
        Me.txtL19.Name = "txtL19"
        Me.txtL19.Top = 0.6524606!
        Me.txtL19.Width = 0.472441!
        '
        'txtL20
        '
        Me.txtL20.Height = 0.1496063!
        Me.txtL20.Left = 10.14583!
        Me.txtL20.Name = "txtL20"
        Me.txtL20.Top = 0.6524606!
        Me.txtL20.Width = 0.472441!
        '
        'TextBox24
        '
        Me.TextBox24.Height = 0.1496063!
        Me.TextBox24.Left = 0.0!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Top = 0.6524606!
        Me.TextBox24.Width = 0.472441!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.4195833!
        Me.Line4.Width = 10.90158!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 10.90158!
        Me.Line4.Y1 = 0.4195833!
        Me.Line4.Y2 = 0.4195833!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.4195833!
        Me.Line5.Width = 10.90158!
        Me.Line5.X1 = 0.0!
        Me.Line5.X2 = 10.90158!
        Me.Line5.Y1 = 0.4195833!
        Me.Line5.Y2 = 0.4195833!
        '
        'txtLmaxH01
        '
        Me.txtLmaxH01.Height = 0.1496063!
        Me.txtLmaxH01.Left = 0.8437502!
        Me.txtLmaxH01.Name = "txtLmaxH01"
        Me.txtLmaxH01.Top = 0.4395833!
        Me.txtLmaxH01.Width = 0.472441!
        '
        'txtLmaxH02
        '
        Me.txtLmaxH02.Height = 0.1496063!
        Me.txtLmaxH02.Left = 1.333333!
        Me.txtLmaxH02.Name = "txtLmaxH02"
        Me.txtLmaxH02.Top = 0.4395833!
        Me.txtLmaxH02.Width = 0.472441!
        '
        'txtLmaxH03
        '
        Me.txtLmaxH03.Height = 0.1496063!
        Me.txtLmaxH03.Left = 1.822917!
        Me.txtLmaxH03.Name = "txtLmaxH03"
        Me.txtLmaxH03.Top = 0.4395833!
        Me.txtLmaxH03.Width = 0.472441!
        '
        'txtLmaxH04
        '
        Me.txtLmaxH04.Height = 0.1496063!
        Me.txtLmaxH04.Left = 2.3125!
        Me.txtLmaxH04.Name = "txtLmaxH04"
        Me.txtLmaxH04.Top = 0.4395833!
        Me.txtLmaxH04.Width = 0.472441!
        '
        'txtLmaxH05
        '
        Me.txtLmaxH05.Height = 0.1496063!
        Me.txtLmaxH05.Left = 2.802083!
        Me.txtLmaxH05.Name = "txtLmaxH05"
        Me.txtLmaxH05.Top = 0.4395833!
        Me.txtLmaxH05.Width = 0.472441!
        '
        'txtLmaxH06
        '
        Me.txtLmaxH06.Height = 0.1496063!
        Me.txtLmaxH06.Left = 3.291667!
        Me.txtLmaxH06.Name = "txtLmaxH06"
        Me.txtLmaxH06.Top = 0.4395833!
        Me.txtLmaxH06.Width = 0.472441!
        '
        'txtLmaxH07
        '
        Me.txtLmaxH07.Height = 0.1496063!
        Me.txtLmaxH07.Left = 3.78125!
        Me.txtLmaxH07.Name = "txtLmaxH07"
        Me.txtLmaxH07.Top = 0.4395833!
        Me.txtLmaxH07.Width = 0.472441!
        '
        'txtLmaxH08
        '
        Me.txtLmaxH08.Height = 0.1496063!
        Me.txtLmaxH08.Left = 4.270833!
        Me.txtLmaxH08.Name = "txtLmaxH08"
        Me.txtLmaxH08.Top = 0.4395833!
        Me.txtLmaxH08.Width = 0.472441!
        '
        'txtLmaxH09
        '
        Me.txtLmaxH09.Height = 0.1496063!
        Me.txtLmaxH09.Left = 4.760417!
        Me.txtLmaxH09.Name = "txtLmaxH09"
        Me.txtLmaxH09.Top = 0.4395833!
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'txtTNoGF05
        '
        Me.txtTNoGF05.Height = 0.1574803!
        Me.txtTNoGF05.Left = 2.5625!
        Me.txtTNoGF05.Name = "txtTNoGF05"
        Me.txtTNoGF05.Top = 0.2418799!
        Me.txtTNoGF05.Width = 0.472441!
        '
        'txtTNoGF06
        '
        Me.txtTNoGF06.Height = 0.1574803!
        Me.txtTNoGF06.Left = 3.052083!
        Me.txtTNoGF06.Name = "txtTNoGF06"
        Me.txtTNoGF06.Top = 0.2418799!
        Me.txtTNoGF06.Width = 0.472441!
        '
        'txtTNoGF07
        '
        Me.txtTNoGF07.Height = 0.1574803!
        Me.txtTNoGF07.Left = 3.541666!
        Me.txtTNoGF07.Name = "txtTNoGF07"
        Me.txtTNoGF07.Top = 0.2418799!
        Me.txtTNoGF07.Width = 0.472441!
        '
        'txtTNoGF08
        '
        Me.txtTNoGF08.Height = 0.1574803!
        Me.txtTNoGF08.Left = 4.03125!
        Me.txtTNoGF08.Name = "txtTNoGF08"
        Me.txtTNoGF08.Top = 0.2418799!
        Me.txtTNoGF08.Width = 0.472441!
        '
        'txtTNoGF09
        '
        Me.txtTNoGF09.Height = 0.1574803!
        Me.txtTNoGF09.Left = 4.520833!
        Me.txtTNoGF09.Name = "txtTNoGF09"
        Me.txtTNoGF09.Top = 0.2418799!
        Me.txtTNoGF09.Width = 0.472441!
        '
        'txtTNoGF10
        '
        Me.txtTNoGF10.Height = 0.1574803!
        Me.txtTNoGF10.Left = 5.010416!
        Me.txtTNoGF10.Name = "txtTNoGF10"
        Me.txtTNoGF10.Top = 0.2418799!
        Me.txtTNoGF10.Width = 0.472441!
        '
        'txtTNoGF11
        '
        Me.txtTNoGF11.Height = 0.1574803!
        Me.txtTNoGF11.Left = 5.5!
        Me.txtTNoGF11.Name = "txtTNoGF11"
        Me.txtTNoGF11.Top = 0.2418799!
        Me.txtTNoGF11.Width = 0.472441!
        '
        'txtTNoGF12
        '
        Me.txtTNoGF12.Height = 0.1574803!
        Me.txtTNoGF12.Left = 5.989583!
        Me.txtTNoGF12.Name = "txtTNoGF12"
        Me.txtTNoGF12.Top = 0.2418799!
        Me.txtTNoGF12.Width = 0.472441!
        '
        'txtTNoGF13
        '
        Me.txtTNoGF13.Height = 0.1574803!
        Me.txtTNoGF13.Left = 6.479166!
        Me.txtTNoGF13.Name = "txtTNoGF13"
        Me.txtTNoGF13.Top = 0.2418799!
        Me.txtTNoGF13.Width = 0.472441!
        '
        'txtTNoGF14
        '
        Me.txtTNoGF14.Height = 0.1574803!
        Me.txtTNoGF14.Left = 6.96875!
        Me.txtTNoGF14.Name = "txtTNoGF14"
        Me.txtTNoGF14.Top = 0.2418799!
        Me.txtTNoGF14.Width = 0.472441!
        '
        'txtTNoGF15
        '
        Me.txtTNoGF15.Height = 0.1574803!
        Me.txtTNoGF15.Left = 7.458333!
        Me.txtTNoGF15.Name = "txtTNoGF15"
        Me.txtTNoGF15.Top = 0.2418799!
        Me.txtTNoGF15.Width = 0.472441!
        '
        'txtTNoGF16
        '
        Me.txtTNoGF16.Height = 0.1574803!
        Me.txtTNoGF16.Left = 7.947916!
        Me.txtTNoGF16.Name = "txtTNoGF16"
        Me.txtTNoGF16.Top = 0.2418799!
        Me.txtTNoGF16.Width = 0.472441!
        '
        'txtTNoGF17
        '
        Me.txtTNoGF17.Height = 0.1574803!
        Me.txtTNoGF17.Left = 8.437499!
        Me.txtTNoGF17.Name = "txtTNoGF17"
        Me.txtTNoGF17.Top = 0.2418799!
        Me.txtTNoGF17.Width = 0.472441!
        '
        'TextBox20
        '
        Me.TextBox20.Height = 0.1574803!
        Me.TextBox20.Left = 0.0!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Top = 0.2418799!
        Me.TextBox20.Width = 0.472441!
        '
        'txtTNoGF18
        '
        Me.txtTNoGF18.Height = 0.1574803!
        Me.txtTNoGF18.Left = 8.927083!
        Me.txtTNoGF18.Name = "txtTNoGF18"
        Me.txtTNoGF18.Top = 0.2418799!
        Me.txtTNoGF18.Width = 0.472441!
        '
        'txtTNoGF19
        '
        Me.txtTNoGF19.Height = 0.1574803!
        Me.txtTNoGF19.Left = 9.416666!
        Me.txtTNoGF19.Name = "txtTNoGF19"
        Me.txtTNoGF19.Top = 0.2418799!
        Me.txtTNoGF19.Width = 0.472441!
        '
        'txtTNoGF20
        '
        Me.txtTNoGF20.Height = 0.1574803!
        Me.txtTNoGF20.Left = 9.906249!
        Me.txtTNoGF20.Name = "txtTNoGF20"
        Me.txtTNoGF20.Top = 0.2418799!
        Me.txtTNoGF20.Width = 0.472441!
        '
        'txtTNoGF21
        '
        Me.txtTNoGF21.Height = 0.1574803!
        Me.txtTNoGF21.Left = 10.39583!
        Me.txtTNoGF21.Name = "txtTNoGF21"
        Me.txtTNoGF21.Top = 0.2418799!
        Me.txtTNoGF21.Width = 0.472441!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.00312992!
        Me.Line1.Width = 10.90158!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.90158!
        Me.Line1.Y1 = 0.00312992!
        Me.Line1.Y2 = 0.00312992!
        '
        'txtTNo01
        '
        Me.txtTNo01.Height = 0.1574803!
        Me.txtTNo01.Left = 0.6041667!
        Me.txtTNo01.Name = "txtTNo01"
        Me.txtTNo01.Top = 0.02312992!
        Me.txtTNo01.Width = 0.472441!
        '
        'txtTNo02
        '
        Me.txtTNo02.Height = 0.1574803!
        Me.txtTNo02.Left = 1.09375!
        Me.txtTNo02.Name = "txtTNo02"
        Me.txtTNo02.Top = 0.02312992!
        Me.txtTNo02.Width = 0.472441!
        '
        'txtTNo03
        '
        Me.txtTNo03.Height = 0.1574803!
        Me.txtTNo03.Left = 1.583333!
        Me.txtTNo03.Name = "txtTNo03"
        Me.txtTNo03.Top = 0.02312992!
        Me.txtTNo03.Width = 0.472441!
        '
        'txtTNo04
        '
        Me.txtTNo04.Height = 0.1574803!
        Me.txtTNo04.Left = 2.072917!
        Me.txtTNo04.Name = "txtTNo04"
        Me.txtTNo04.Top = 0.02312992!
        Me.txtTNo04.Width = 0.472441!
        '
        'txtTNo05
        '
        Me.txtTNo05.Height = 0.1574803!
        Me.txtTNo05.Left = 2.5625!
        Me.txtTNo05.Name = "txtTNo05"
        Me.txtTNo05.Top = 0.02312992!
        Me.txtTNo05.Width = 0.472441!
        '
        'txtTNo06
        '
        Me.txtTNo06.Height = 0.1574803!
        Me.txtTNo06.Left = 3.052083!
        Me.txtTNo06.Name = "txtTNo06"
        Me.txtTNo06.Top = 0.02312992!
        Me.txtTNo06.Width = 0.472441!
        '
        'txtTNo07
        '
        Me.txtTNo07.Height = 0.1574803!
        Me.txtTNo07.Left = 3.541666!
        Me.txtTNo07.Name = "txtTNo07"
        Me.txtTNo07.Top = 0.02312992!
        Me.txtTNo07.Width = 0.472441!
        '
        'txtTNo08
        '
        Me.txtTNo08.Height = 0.1574803!
        Me.txtTNo08.Left = 4.03125!
        Me.txtTNo08.Name = "txtTNo08"
        Me.txtTNo08.Top = 0.02312992!
        Me.txtTNo08.Width = 0.472441!
        '
        'txtTNo09
        '
        Me.txtTNo09.Height = 0.1574803!
        Me.txtTNo09.Left = 4.520833!
        Me.txtTNo09.Name = "txtTNo09"
        Me.txtTNo09.Top = 0.02312992!
        Me.txtTNo09.Width = 0.472441!
        '
        'txtTNo10
        '
        Me.txtTNo10.Height = 0.1574803!
        Me.txtTNo10.Left = 5.010416!
        Me.txtTNo10.Name = "txtTNo10"
        Me.txtTNo10.Top = 0.02312992!
        Me.txtTNo10.Width = 0.472441!
        '
        'txtTNo11
        '
        Me.txtTNo11.Height = 0.1574803!
        Me.txtTNo11.Left = 5.5!
        Me.txtTNo11.Name = "txtTNo11"
        Me.txtTNo11.Top = 0.02312992!
        Me.txtTNo11.Width = 0.472441!
        '
        'txtTNo12
        '
        Me.txtTNo12.Height = 0.1574803!
        Me.txtTNo12.Left = 5.989583!
        Me.txtTNo12.Name = "txtTNo12"
        Me.txtTNo12.Top = 0.02312992!
        Me.txtTNo12.Width = 0.472441!
        '
        'txtTNo13
        '
        Me.txtTNo13.Height = 0.1574803!
        Me.txtTNo13.Left = 6.479166!
        Me.txtTNo13.Name = "txtTNo13"
        Me.txtTNo13.Top = 0.02312992!
        Me.txtTNo13.Width = 0.472441!
        '
        'txtTNo14
        '
        Me.txtTNo14.Height = 0.1574803!
        Me.txtTNo14.Left = 6.96875!
        Me.txtTNo14.Name = "txtTNo14"
        Me.txtTNo14.Top = 0.02312992!
        Me.txtTNo14.Width = 0.472441!
        '
        'txtTNo15
        '
        Me.txtTNo15.Height = 0.1574803!
        Me.txtTNo15.Left = 7.458333!
        Me.txtTNo15.Name = "txtTNo15"
        Me.txtTNo15.Top = 0.02312992!
        Me.txtTNo15.Width = 0.472441!
        '
        'txtTNo16
        '
        Me.txtTNo16.Height = 0.1574803!
        Me.txtTNo16.Left = 7.947916!
        Me.txtTNo16.Name = "txtTNo16"
        Me.txtTNo16.Top = 0.02312992!
        Me.txtTNo16.Width = 0.472441!
        '
        'txtTNo17
        '
        Me.txtTNo17.Height = 0.1574803!
        Me.txtTNo17.Left = 8.437499!
        Me.txtTNo17.Name = "txtTNo17"
        Me.txtTNo17.Top = 0.02312992!
        Me.txtTNo17.Width = 0.472441!
        '
        'txtTNo18
        '
        Me.txtTNo18.Height = 0.1574803!
        Me.txtTNo18.Left = 8.927083!
        Me.txtTNo18.Name = "txtTNo18"
        Me.txtTNo18.Top = 0.02312992!
        Me.txtTNo18.Width = 0.472441!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.00312992!
        Me.Line2.Width = 10.90158!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.90158!
        Me.Line2.Y1 = 0.00312992!
        Me.Line2.Y2 = 0.00312992!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.1574803!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Top = 0.02312992!
        Me.TextBox1.Width = 0.472441!
    End Sub
End Class
