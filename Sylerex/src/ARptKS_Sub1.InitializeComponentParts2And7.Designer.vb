Partial Public Class ARptKS_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'txtT11
        '
        Me.txtT11.Left = 5.739583!
        Me.txtT11.Name = "txtT11"
        Me.txtT11.Top = 0.4204397!
        Me.txtT11.Width = 0.472441!
        '
        'txtT12
        '
        Me.txtT12.Height = 0.1496063!
        Me.txtT12.Left = 6.229166!
        Me.txtT12.Name = "txtT12"
        Me.txtT12.Top = 0.4204397!
        Me.txtT12.Width = 0.472441!
        '
        'txtT13
        '
        Me.txtT13.Height = 0.1496063!
        Me.txtT13.Left = 6.71875!
        Me.txtT13.Name = "txtT13"
        Me.txtT13.Top = 0.4204397!
        Me.txtT13.Width = 0.472441!
        '
        'txtT14
        '
        Me.txtT14.Height = 0.1496063!
        Me.txtT14.Left = 7.208333!
        Me.txtT14.Name = "txtT14"
        Me.txtT14.Top = 0.4204397!
        Me.txtT14.Width = 0.472441!
        '
        'txtT15
        '
        Me.txtT15.Height = 0.1496063!
        Me.txtT15.Left = 7.697916!
        Me.txtT15.Name = "txtT15"
        Me.txtT15.Top = 0.4204397!
        Me.txtT15.Width = 0.472441!
        '
        'txtT16
        '
        Me.txtT16.Height = 0.1496063!
        Me.txtT16.Left = 8.1875!
        Me.txtT16.Name = "txtT16"
        Me.txtT16.Top = 0.4204397!
        Me.txtT16.Width = 0.472441!
        '
        'txtT17
        '
        Me.txtT17.Height = 0.1496063!
        Me.txtT17.Left = 8.677083!
        Me.txtT17.Name = "txtT17"
        Me.txtT17.Top = 0.4204397!
        Me.txtT17.Width = 0.472441!
        '
        'txtT18
        '
        Me.txtT18.Height = 0.1496063!
        Me.txtT18.Left = 9.166666!
        Me.txtT18.Name = "txtT18"
        Me.txtT18.Top = 0.4204397!
        Me.txtT18.Width = 0.472441!
        '
        'txtT19
        '
        Me.txtT19.Height = 0.1496063!
        Me.txtT19.Left = 9.65625!
        Me.txtT19.Name = "txtT19"
        Me.txtT19.Top = 0.4204397!
        Me.txtT19.Width = 0.472441!
        '
        'txtT20
        '
        Me.txtT20.Height = 0.1496063!
        Me.txtT20.Left = 10.14583!
        Me.txtT20.Name = "txtT20"
        Me.txtT20.Top = 0.4204397!
        Me.txtT20.Width = 0.472441!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.1496063!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Top = 0.4204397!
        Me.TextBox2.Width = 0.472441!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0841667!
        Me.Line3.Width = 10.90158!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 10.90158!
        Me.Line3.Y1 = 0.0841667!
        Me.Line3.Y2 = 0.0841667!
        '
        'txtPosition
        '
        Me.txtPosition.Height = 0.1496063!
        Me.txtPosition.Left = 0.6041667!
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Top = 0.1041667!
        Me.txtPosition.Width = 10.26411!
        '
        'txtJyoutaiNo
        '
        Me.txtJyoutaiNo.Height = 0.1496063!
        Me.txtJyoutaiNo.Left = 0.0!
        Me.txtJyoutaiNo.Name = "txtJyoutaiNo"
        Me.txtJyoutaiNo.Top = 0.1041667!
        Me.txtJyoutaiNo.Width = 0.472441!
        '
        'txtDip01
        '
        Me.txtDip01.Height = 0.1496063!
        Me.txtDip01.Left = 0.8437502!
        Me.txtDip01.Name = "txtDip01"
        Me.txtDip01.Top = 0.6637967!
        Me.txtDip01.Width = 0.472441!
        '
        'txtDip02
        '
        Me.txtDip02.Height = 0.1496063!
        Me.txtDip02.Left = 1.333333!
        Me.txtDip02.Name = "txtDip02"
        Me.txtDip02.Top = 0.6637967!
        Me.txtDip02.Width = 0.472441!
        '
        'txtDip03
        '
        Me.txtDip03.Height = 0.1496063!
        Me.txtDip03.Left = 1.822917!
        Me.txtDip03.Name = "txtDip03"
        Me.txtDip03.Top = 0.6637967!
        Me.txtDip03.Width = 0.472441!
        '
        'txtDip04
        '
        Me.txtDip04.Height = 0.1496063!
        Me.txtDip04.Left = 2.3125!
        Me.txtDip04.Name = "txtDip04"
        Me.txtDip04.Top = 0.6637967!
        Me.txtDip04.Width = 0.472441!
        '
        'txtDip05
        '
        Me.txtDip05.Height = 0.1496063!
        Me.txtDip05.Left = 2.802083!
        Me.txtDip05.Name = "txtDip05"
        Me.txtDip05.Top = 0.6637967!
        Me.txtDip05.Width = 0.472441!
        '
        'txtDip06
        '
        Me.txtDip06.Height = 0.1496063!
        Me.txtDip06.Left = 3.291667!
        Me.txtDip06.Name = "txtDip06"
        Me.txtDip06.Top = 0.6637967!
        Me.txtDip06.Width = 0.472441!
        '
        'txtDip07
        '
        Me.txtDip07.Height = 0.1496063!
        Me.txtDip07.Left = 3.78125!
        Me.txtDip07.Name = "txtDip07"
        Me.txtDip07.Top = 0.6637967!
        Me.txtDip07.Width = 0.472441!
        '
        'txtDip08
        '
        Me.txtDip08.Height = 0.1496063!
        Me.txtDip08.Left = 4.270833!
        Me.txtDip08.Name = "txtDip08"
        Me.txtDip08.Top = 0.6637967!
        Me.txtDip08.Width = 0.472441!
        '
        'txtDip09
        '
        Me.txtDip09.Height = 0.1496063!
        Me.txtDip09.Left = 4.760417!
        Me.txtDip09.Name = "txtDip09"
        Me.txtDip09.Top = 0.6637967!
        Me.txtDip09.Width = 0.472441!
        '
        'txtDip10
        '
        Me.txtDip10.Height = 0.1496063!
        Me.txtDip10.Left = 5.25!
        Me.txtDip10.Name = "txtDip10"
        Me.txtDip10.Top = 0.6637967!
        Me.txtDip10.Width = 0.472441!
        '
        'txtDip11
        '
        Me.txtDip11.Height = 0.1496063!
        Me.txtDip11.Left = 5.739583!
        Me.txtDip11.Name = "txtDip11"
        Me.txtDip11.Top = 0.6637967!
        Me.txtDip11.Width = 0.472441!
        '
        'txtDip12
        '
        Me.txtDip12.Height = 0.1496063!
        Me.txtDip12.Left = 6.229166!
        Me.txtDip12.Name = "txtDip12"
        Me.txtDip12.Top = 0.6637967!
        Me.txtDip12.Width = 0.472441!
        '
        'txtDip13
        '
        Me.txtDip13.Height = 0.1496063!
        Me.txtDip13.Left = 6.71875!
        Me.txtDip13.Name = "txtDip13"
        Me.txtDip13.Top = 0.6637967!
        Me.txtDip13.Width = 0.472441!
        '
        'txtDip14
        '
        Me.txtDip14.Height = 0.1496063!
        Me.txtDip14.Left = 7.208333!
        Me.txtDip14.Name = "txtDip14"
        Me.txtDip14.Top = 0.6637967!
        Me.txtDip14.Width = 0.472441!
        '
        'txtDip15
        '
        Me.txtDip15.Height = 0.1496063!
        Me.txtDip15.Left = 7.697916!
        Me.txtDip15.Name = "txtDip15"
        Me.txtDip15.Top = 0.6637967!
        Me.txtDip15.Width = 0.472441!
        '
        'txtDip16
        '
        Me.txtDip16.Height = 0.1496063!
        Me.txtDip16.Left = 8.1875!
        Me.txtDip16.Name = "txtDip16"
        Me.txtDip16.Top = 0.6637967!
        Me.txtDip16.Width = 0.472441!
        '
        'txtDip17
        '
        Me.txtDip17.Height = 0.1496063!
        Me.txtDip17.Left = 8.677083!
        Me.txtDip17.Name = "txtDip17"
        Me.txtDip17.Top = 0.6637967!
        Me.txtDip17.Width = 0.472441!
        '
        'txtDip18
        '
        Me.txtDip18.Height = 0.1496063!
        Me.txtDip18.Left = 9.166666!
        Me.txtDip18.Name = "txtDip18"
        Me.txtDip18.Top = 0.6637967!
        Me.txtDip18.Width = 0.472441!
        '
        'txtDip19
        '
        Me.txtDip19.Height = 0.1496063!
        Me.txtDip19.Left = 9.65625!
        Me.txtDip19.Name = "txtDip19"
        Me.txtDip19.Top = 0.6637967!
        Me.txtDip19.Width = 0.472441!
        '
        'txtDip20
        '
        Me.txtDip20.Height = 0.1496063!
        Me.txtDip20.Left = 10.14583!
        Me.txtDip20.Name = "txtDip20"
        Me.txtDip20.Top = 0.6637967!
        Me.txtDip20.Width = 0.472441!
        '
        'TextBox23
        '
        Me.TextBox23.Height = 0.1496063!
        Me.TextBox23.Left = 0.0!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Top = 0.6637967!
        Me.TextBox23.Width = 0.472441!
        '
        'txtV01
        '
        Me.txtV01.Height = 0.1496063!
        Me.txtV01.Left = 0.6041667!
        Me.txtV01.Name = "txtV01"
        Me.txtV01.Top = 0.9175687!
        Me.txtV01.Width = 0.472441!
        '
        'txtV02
        '
        Me.txtV02.Height = 0.1496063!
        Me.txtV02.Left = 1.09375!
        Me.txtV02.Name = "txtV02"
        Me.txtV02.Top = 0.9175687!
        Me.txtV02.Width = 0.472441!
        '
        'txtV03
        '
        Me.txtV03.Height = 0.1496063!
        Me.txtV03.Left = 1.583333!
        Me.txtV03.Name = "txtV03"
        Me.txtV03.Top = 0.9175687!
        Me.txtV03.Width = 0.472441!
        '
        'txtV04
        '
        Me.txtV04.Height = 0.1496063!
        Me.txtV04.Left = 2.072917!
        Me.txtV04.Name = "txtV04"
        Me.txtV04.Top = 0.9175687!
        Me.txtV04.Width = 0.472441!
        '
        'txtV05
        '
        Me.txtV05.Height = 0.1496063!
        Me.txtV05.Left = 2.5625!
        Me.txtV05.Name = "txtV05"
        Me.txtV05.Top = 0.9175687!
        Me.txtV05.Width = 0.472441!
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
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
        Me.GroupHeader1.Height = 0.2717!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'txtL11
        '
        Me.txtL11.Height = 0.1496063!
        Me.txtL11.Left = 5.739583!
        Me.txtL11.Name = "txtL11"
        Me.txtL11.Top = 2.47523!
        Me.txtL11.Width = 0.472441!
        '
        'txtL12
        '
        Me.txtL12.Height = 0.1496063!
        Me.txtL12.Left = 6.229166!
        Me.txtL12.Name = "txtL12"
        Me.txtL12.Top = 2.47523!
        Me.txtL12.Width = 0.472441!
        '
        'txtL13
        '
        Me.txtL13.Height = 0.1496063!
        Me.txtL13.Left = 6.71875!
        Me.txtL13.Name = "txtL13"
        Me.txtL13.Top = 2.47523!
        Me.txtL13.Width = 0.472441!
        '
        'txtL14
        '
        Me.txtL14.Height = 0.1496063!
        Me.txtL14.Left = 7.208333!
        Me.txtL14.Name = "txtL14"
        Me.txtL14.Top = 2.47523!
        Me.txtL14.Width = 0.472441!
        '
        'txtL15
        '
        Me.txtL15.Height = 0.1496063!
        Me.txtL15.Left = 7.697916!
        Me.txtL15.Name = "txtL15"
        Me.txtL15.Top = 2.47523!
        Me.txtL15.Width = 0.472441!
        '
        'txtL16
        '
        Me.txtL16.Height = 0.1496063!
        Me.txtL16.Left = 8.1875!
        Me.txtL16.Name = "txtL16"
        Me.txtL16.Top = 2.47523!
        Me.txtL16.Width = 0.472441!
        '
        'txtL17
        '
        Me.txtL17.Height = 0.1496063!
        Me.txtL17.Left = 8.677083!
        Me.txtL17.Name = "txtL17"
        Me.txtL17.Top = 2.47523!
        Me.txtL17.Width = 0.472441!
        '
        'txtL18
        '
        Me.txtL18.Height = 0.1496063!
        Me.txtL18.Left = 9.166666!
        Me.txtL18.Name = "txtL18"
        Me.txtL18.Top = 2.47523!
        Me.txtL18.Width = 0.472441!
        '
        'txtL19
        '
        Me.txtL19.Height = 0.1496063!
        Me.txtL19.Left = 9.65625!
        Me.txtL19.Name = "txtL19"
        Me.txtL19.Top = 2.47523!
        Me.txtL19.Width = 0.472441!
        '
        'txtL20
        '
        Me.txtL20.Height = 0.1496063!
        Me.txtL20.Left = 10.14583!
        Me.txtL20.Name = "txtL20"
        Me.txtL20.Top = 2.47523!
        Me.txtL20.Width = 0.472441!
        '
        'TextBox178
        '
        Me.TextBox178.Height = 0.1496063!
        Me.TextBox178.Left = 0.0!
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Top = 2.47523!
        Me.TextBox178.Width = 0.472441!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.0292126!
        Me.Line4.Width = 10.90158!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 10.90158!
        Me.Line4.Y1 = 0.0292126!
        Me.Line4.Y2 = 0.0292126!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.0292126!
        Me.Line5.Width = 10.90158!
        Me.Line5.X1 = 0.0!
        Me.Line5.X2 = 10.90158!
        Me.Line5.Y1 = 0.0292126!
        Me.Line5.Y2 = 0.0292126!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.0292126!
        Me.Line6.Width = 10.90158!
        Me.Line6.X1 = 0.0!
        Me.Line6.X2 = 10.90158!
        Me.Line6.Y1 = 0.0292126!
        Me.Line6.Y2 = 0.0292126!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.0292126!
        Me.Line7.Width = 10.90158!
        Me.Line7.X1 = 0.0!
        Me.Line7.X2 = 10.90158!
        Me.Line7.Y1 = 0.0292126!
        Me.Line7.Y2 = 0.0292126!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 0.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.0292126!
        Me.Line8.Width = 10.90158!
        Me.Line8.X1 = 0.0!
        Me.Line8.X2 = 10.90158!
        Me.Line8.Y1 = 0.0292126!
        Me.Line8.Y2 = 0.0292126!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.0292126!
        Me.Line9.Width = 10.90158!
        Me.Line9.X1 = 0.0!
        Me.Line9.X2 = 10.90158!
        Me.Line9.Y1 = 0.0292126!
        Me.Line9.Y2 = 0.0292126!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.0292126!
        Me.Line10.Width = 10.90158!
        Me.Line10.X1 = 0.0!
        Me.Line10.X2 = 10.90158!
        Me.Line10.Y1 = 0.0292126!
        Me.Line10.Y2 = 0.0292126!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 0.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.0292126!
        Me.Line11.Width = 10.90158!
        Me.Line11.X1 = 0.0!
        Me.Line11.X2 = 10.90158!
        Me.Line11.Y1 = 0.0292126!
        Me.Line11.Y2 = 0.0292126!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 0.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 2.211874!
        Me.Line12.Width = 10.90158!
        Me.Line12.X1 = 0.0!
        Me.Line12.X2 = 10.90158!
        Me.Line12.Y1 = 2.211874!
        Me.Line12.Y2 = 2.211874!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0292126!
        Me.Line1.Width = 10.90158!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.90158!
        Me.Line1.Y1 = 0.0292126!
        Me.Line1.Y2 = 0.0292126!
        '
        'txtTNo01
        '
        Me.txtTNo01.Height = 0.1574803!
        Me.txtTNo01.Left = 0.6041667!
        Me.txtTNo01.Name = "txtTNo01"
        Me.txtTNo01.Top = 0.0492126!
        Me.txtTNo01.Width = 0.472441!
        '
        'txtTNo02
        '
        Me.txtTNo02.Height = 0.1574803!
        Me.txtTNo02.Left = 1.09375!
        Me.txtTNo02.Name = "txtTNo02"
        Me.txtTNo02.Top = 0.0492126!
        Me.txtTNo02.Width = 0.472441!
        '
        'txtTNo03
        '
        Me.txtTNo03.Height = 0.1574803!
        Me.txtTNo03.Left = 1.583333!
        Me.txtTNo03.Name = "txtTNo03"
        Me.txtTNo03.Top = 0.0492126!
        Me.txtTNo03.Width = 0.472441!
        '
        'txtTNo04
        '
        Me.txtTNo04.Height = 0.1574803!
        Me.txtTNo04.Left = 2.072917!
        Me.txtTNo04.Name = "txtTNo04"
        Me.txtTNo04.Top = 0.0492126!
        Me.txtTNo04.Width = 0.472441!
        '
        'txtTNo05
        '
        Me.txtTNo05.Height = 0.1574803!
        Me.txtTNo05.Left = 2.5625!
        Me.txtTNo05.Name = "txtTNo05"
        Me.txtTNo05.Top = 0.0492126!
        Me.txtTNo05.Width = 0.472441!
        '
        'txtTNo06
        '
        Me.txtTNo06.Height = 0.1574803!
        Me.txtTNo06.Left = 3.052083!
        Me.txtTNo06.Name = "txtTNo06"
        Me.txtTNo06.Top = 0.0492126!
        Me.txtTNo06.Width = 0.472441!
        '
        'txtTNo07
        '
        Me.txtTNo07.Height = 0.1574803!
        Me.txtTNo07.Left = 3.541666!
        Me.txtTNo07.Name = "txtTNo07"
        Me.txtTNo07.Top = 0.0492126!
        Me.txtTNo07.Width = 0.472441!
        '
        'txtTNo08
        '
        Me.txtTNo08.Height = 0.1574803!
        Me.txtTNo08.Left = 4.03125!
        Me.txtTNo08.Name = "txtTNo08"
        Me.txtTNo08.Top = 0.0492126!
        Me.txtTNo08.Width = 0.472441!
        '
        'txtTNo09
        '
        Me.txtTNo09.Height = 0.1574803!
        Me.txtTNo09.Left = 4.520833!
        Me.txtTNo09.Name = "txtTNo09"
        Me.txtTNo09.Top = 0.0492126!
        Me.txtTNo09.Width = 0.472441!
        '
        'txtTNo10
        '
        Me.txtTNo10.Height = 0.1574803!
        Me.txtTNo10.Left = 5.010416!
        Me.txtTNo10.Name = "txtTNo10"
        Me.txtTNo10.Top = 0.0492126!
        Me.txtTNo10.Width = 0.472441!
        '
        'txtTNo11
        '
        Me.txtTNo11.Height = 0.1574803!
        Me.txtTNo11.Left = 5.5!
        Me.txtTNo11.Name = "txtTNo11"
        Me.txtTNo11.Top = 0.0492126!
        Me.txtTNo11.Width = 0.472441!
        '
        'txtTNo12
        '
        Me.txtTNo12.Height = 0.1574803!
        Me.txtTNo12.Left = 5.989583!
        Me.txtTNo12.Name = "txtTNo12"
        Me.txtTNo12.Top = 0.0492126!
        Me.txtTNo12.Width = 0.472441!
        '
        'txtTNo13
        '
        Me.txtTNo13.Height = 0.1574803!
        Me.txtTNo13.Left = 6.479166!
        Me.txtTNo13.Name = "txtTNo13"
        Me.txtTNo13.Top = 0.0492126!
        Me.txtTNo13.Width = 0.472441!
        '
        'txtTNo14
        '
        Me.txtTNo14.Height = 0.1574803!
        Me.txtTNo14.Left = 6.96875!
        Me.txtTNo14.Name = "txtTNo14"
        Me.txtTNo14.Top = 0.0492126!
        Me.txtTNo14.Width = 0.472441!
        '
        'txtTNo15
        '
        Me.txtTNo15.Height = 0.1574803!
        Me.txtTNo15.Left = 7.458333!
        Me.txtTNo15.Name = "txtTNo15"
        Me.txtTNo15.Top = 0.0492126!
        Me.txtTNo15.Width = 0.472441!
        '
        'txtTNo16
        '
        Me.txtTNo16.Height = 0.1574803!
        Me.txtTNo16.Left = 7.947916!
        Me.txtTNo16.Name = "txtTNo16"
        Me.txtTNo16.Top = 0.0492126!
        Me.txtTNo16.Width = 0.472441!
        '
        'txtTNo17
        '
        Me.txtTNo17.Height = 0.1574803!
        Me.txtTNo17.Left = 8.437499!
        Me.txtTNo17.Name = "txtTNo17"
        Me.txtTNo17.Top = 0.0492126!
        Me.txtTNo17.Width = 0.472441!
        '
        'txtTNo18
        '
        Me.txtTNo18.Height = 0.1574803!
        Me.txtTNo18.Left = 8.927083!
        Me.txtTNo18.Name = "txtTNo18"
        Me.txtTNo18.Top = 0.0492126!
        Me.txtTNo18.Width = 0.472441!
    End Sub
End Class
