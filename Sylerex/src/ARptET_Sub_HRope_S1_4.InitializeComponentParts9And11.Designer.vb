Partial Public Class ARptET_Sub_HRope_S1_4

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.txtT3Dip19.Left = 9.656249!
        Me.txtT3Dip19.Name = "txtT3Dip19"
        Me.txtT3Dip19.Text = Nothing
        Me.txtT3Dip19.Top = 1.868185!
        Me.txtT3Dip19.Width = 0.472441!
        '
        'txtT3Dip20
        '
        Me.txtT3Dip20.Height = 0.1496063!
        Me.txtT3Dip20.Left = 10.14583!
        Me.txtT3Dip20.Name = "txtT3Dip20"
        Me.txtT3Dip20.Text = Nothing
        Me.txtT3Dip20.Top = 1.868185!
        Me.txtT3Dip20.Width = 0.472441!
        '
        'TextBox238
        '
        Me.TextBox238.Height = 0.1496063!
        Me.TextBox238.Left = 0!
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Text = "DIP"
        Me.TextBox238.Top = 1.868185!
        Me.TextBox238.Width = 0.472441!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 2.64987!
        Me.Line3.Width = 10.90158!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 10.90158!
        Me.Line3.Y1 = 2.64987!
        Me.Line3.Y2 = 2.64987!
        '
        'txtT4Tsd01
        '
        Me.txtT4Tsd01.Height = 0.1496063!
        Me.txtT4Tsd01.Left = 0.6041667!
        Me.txtT4Tsd01.Name = "txtT4Tsd01"
        Me.txtT4Tsd01.Text = Nothing
        Me.txtT4Tsd01.Top = 2.040706!
        Me.txtT4Tsd01.Width = 0.472441!
        '
        'txtT4Tsd02
        '
        Me.txtT4Tsd02.Height = 0.1496063!
        Me.txtT4Tsd02.Left = 1.09375!
        Me.txtT4Tsd02.Name = "txtT4Tsd02"
        Me.txtT4Tsd02.Text = Nothing
        Me.txtT4Tsd02.Top = 2.040706!
        Me.txtT4Tsd02.Width = 0.472441!
        '
        'txtT4Tsd03
        '
        Me.txtT4Tsd03.Height = 0.1496063!
        Me.txtT4Tsd03.Left = 1.583333!
        Me.txtT4Tsd03.Name = "txtT4Tsd03"
        Me.txtT4Tsd03.Text = Nothing
        Me.txtT4Tsd03.Top = 2.040706!
        Me.txtT4Tsd03.Width = 0.472441!
        '
        'txtT4Tsd04
        '
        Me.txtT4Tsd04.Height = 0.1496063!
        Me.txtT4Tsd04.Left = 2.072917!
        Me.txtT4Tsd04.Name = "txtT4Tsd04"
        Me.txtT4Tsd04.Text = Nothing
        Me.txtT4Tsd04.Top = 2.040706!
        Me.txtT4Tsd04.Width = 0.472441!
        '
        'txtT4Tsd05
        '
        Me.txtT4Tsd05.Height = 0.1496063!
        Me.txtT4Tsd05.Left = 2.5625!
        Me.txtT4Tsd05.Name = "txtT4Tsd05"
        Me.txtT4Tsd05.Text = Nothing
        Me.txtT4Tsd05.Top = 2.040706!
        Me.txtT4Tsd05.Width = 0.472441!
        '
        'txtT4Tsd06
        '
        Me.txtT4Tsd06.Height = 0.1496063!
        Me.txtT4Tsd06.Left = 3.052083!
        Me.txtT4Tsd06.Name = "txtT4Tsd06"
        Me.txtT4Tsd06.Text = Nothing
        Me.txtT4Tsd06.Top = 2.040706!
        Me.txtT4Tsd06.Width = 0.472441!
        '
        'txtT4Tsd07
        '
        Me.txtT4Tsd07.Height = 0.1496063!
        Me.txtT4Tsd07.Left = 3.541666!
        Me.txtT4Tsd07.Name = "txtT4Tsd07"
        Me.txtT4Tsd07.Text = Nothing
        Me.txtT4Tsd07.Top = 2.040706!
        Me.txtT4Tsd07.Width = 0.472441!
        '
        'txtT4Tsd08
        '
        Me.txtT4Tsd08.Height = 0.1496063!
        Me.txtT4Tsd08.Left = 4.03125!
        Me.txtT4Tsd08.Name = "txtT4Tsd08"
        Me.txtT4Tsd08.Text = Nothing
        Me.txtT4Tsd08.Top = 2.040706!
        Me.txtT4Tsd08.Width = 0.472441!
        '
        'txtT4Tsd09
        '
        Me.txtT4Tsd09.Height = 0.1496063!
        Me.txtT4Tsd09.Left = 4.520833!
        Me.txtT4Tsd09.Name = "txtT4Tsd09"
        Me.txtT4Tsd09.Text = Nothing
        Me.txtT4Tsd09.Top = 2.040706!
        Me.txtT4Tsd09.Width = 0.472441!
        '
        'txtT4Tsd10
        '
        Me.txtT4Tsd10.Height = 0.1496063!
        Me.txtT4Tsd10.Left = 5.010416!
        Me.txtT4Tsd10.Name = "txtT4Tsd10"
        Me.txtT4Tsd10.Text = Nothing
        Me.txtT4Tsd10.Top = 2.040706!
        Me.txtT4Tsd10.Width = 0.472441!
        '
        'txtT4Tsd11
        '
        Me.txtT4Tsd11.Height = 0.1496063!
        Me.txtT4Tsd11.Left = 5.5!
        Me.txtT4Tsd11.Name = "txtT4Tsd11"
        Me.txtT4Tsd11.Text = Nothing
        Me.txtT4Tsd11.Top = 2.040706!
        Me.txtT4Tsd11.Width = 0.472441!
        '
        'txtT4Tsd12
        '
        Me.txtT4Tsd12.Height = 0.1496063!
        Me.txtT4Tsd12.Left = 5.989583!
        Me.txtT4Tsd12.Name = "txtT4Tsd12"
        Me.txtT4Tsd12.Text = Nothing
        Me.txtT4Tsd12.Top = 2.040706!
        Me.txtT4Tsd12.Width = 0.472441!
        '
        'txtT4Tsd13
        '
        Me.txtT4Tsd13.Height = 0.1496063!
        Me.txtT4Tsd13.Left = 6.479166!
        Me.txtT4Tsd13.Name = "txtT4Tsd13"
        Me.txtT4Tsd13.Text = Nothing
        Me.txtT4Tsd13.Top = 2.040706!
        Me.txtT4Tsd13.Width = 0.472441!
        '
        'txtT4Tsd14
        '
        Me.txtT4Tsd14.Height = 0.1496063!
        Me.txtT4Tsd14.Left = 6.96875!
        Me.txtT4Tsd14.Name = "txtT4Tsd14"
        Me.txtT4Tsd14.Text = Nothing
        Me.txtT4Tsd14.Top = 2.040706!
        Me.txtT4Tsd14.Width = 0.472441!
        '
        'txtT4Tsd15
        '
        Me.txtT4Tsd15.Height = 0.1496063!
        Me.txtT4Tsd15.Left = 7.458333!
        Me.txtT4Tsd15.Name = "txtT4Tsd15"
        Me.txtT4Tsd15.Text = Nothing
        Me.txtT4Tsd15.Top = 2.040706!
        Me.txtT4Tsd15.Width = 0.472441!
        '
        'txtT4Tsd16
        '
        Me.txtT4Tsd16.Height = 0.1496063!
        Me.txtT4Tsd16.Left = 7.947916!
        Me.txtT4Tsd16.Name = "txtT4Tsd16"
        Me.txtT4Tsd16.Text = Nothing
        Me.txtT4Tsd16.Top = 2.040706!
        Me.txtT4Tsd16.Width = 0.472441!
        '
        'txtT4Tsd17
        '
        Me.txtT4Tsd17.Height = 0.1496063!
        Me.txtT4Tsd17.Left = 8.437499!
        Me.txtT4Tsd17.Name = "txtT4Tsd17"
        Me.txtT4Tsd17.Text = Nothing
        Me.txtT4Tsd17.Top = 2.040706!
        Me.txtT4Tsd17.Width = 0.472441!
        '
        'txtT4Tsd18
        '
        Me.txtT4Tsd18.Height = 0.1496063!
        Me.txtT4Tsd18.Left = 8.927083!
        Me.txtT4Tsd18.Name = "txtT4Tsd18"
        Me.txtT4Tsd18.Text = Nothing
        Me.txtT4Tsd18.Top = 2.040706!
        Me.txtT4Tsd18.Width = 0.472441!
        '
        'txtT4Tsd19
        '
        Me.txtT4Tsd19.Height = 0.1496063!
        Me.txtT4Tsd19.Left = 9.416666!
        Me.txtT4Tsd19.Name = "txtT4Tsd19"
        Me.txtT4Tsd19.Text = Nothing
        Me.txtT4Tsd19.Top = 2.040706!
        Me.txtT4Tsd19.Width = 0.472441!
        '
        'txtT4Tsd20
        '
        Me.txtT4Tsd20.Height = 0.1496063!
        Me.txtT4Tsd20.Left = 9.906249!
        Me.txtT4Tsd20.Name = "txtT4Tsd20"
        Me.txtT4Tsd20.Text = Nothing
        Me.txtT4Tsd20.Top = 2.040706!
        Me.txtT4Tsd20.Width = 0.472441!
        '
        'txtT4Tsd21
        '
        Me.txtT4Tsd21.Height = 0.1496063!
        Me.txtT4Tsd21.Left = 10.39583!
        Me.txtT4Tsd21.Name = "txtT4Tsd21"
        Me.txtT4Tsd21.Text = Nothing
        Me.txtT4Tsd21.Top = 2.040706!
        Me.txtT4Tsd21.Width = 0.472441!
        '
        'TextBox260
        '
        Me.TextBox260.Height = 0.1496063!
        Me.TextBox260.Left = 0!
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Text = "④ Tsd"
        Me.TextBox260.Top = 2.040706!
        Me.TextBox260.Width = 0.472441!
        '
        'txtT4Tse01
        '
        Me.txtT4Tse01.Height = 0.1496063!
        Me.txtT4Tse01.Left = 0.6041667!
        Me.txtT4Tse01.Name = "txtT4Tse01"
        Me.txtT4Tse01.Text = Nothing
        Me.txtT4Tse01.Top = 2.192395!
        Me.txtT4Tse01.Width = 0.472441!
        '
        'txtT4Tse02
        '
        Me.txtT4Tse02.Height = 0.1496063!
        Me.txtT4Tse02.Left = 1.09375!
        Me.txtT4Tse02.Name = "txtT4Tse02"
        Me.txtT4Tse02.Text = Nothing
        Me.txtT4Tse02.Top = 2.192395!
        Me.txtT4Tse02.Width = 0.472441!
        '
        'txtT4Tse03
        '
        Me.txtT4Tse03.Height = 0.1496063!
        Me.txtT4Tse03.Left = 1.583333!
        Me.txtT4Tse03.Name = "txtT4Tse03"
        Me.txtT4Tse03.Text = Nothing
        Me.txtT4Tse03.Top = 2.192395!
        Me.txtT4Tse03.Width = 0.472441!
        '
        'txtT4Tse04
        '
        Me.txtT4Tse04.Height = 0.1496063!
        Me.txtT4Tse04.Left = 2.072917!
        Me.txtT4Tse04.Name = "txtT4Tse04"
        Me.txtT4Tse04.Text = Nothing
        Me.txtT4Tse04.Top = 2.192395!
        Me.txtT4Tse04.Width = 0.472441!
        '
        'txtT4Tse05
        '
        Me.txtT4Tse05.Height = 0.1496063!
        Me.txtT4Tse05.Left = 2.5625!
        Me.txtT4Tse05.Name = "txtT4Tse05"
        Me.txtT4Tse05.Text = Nothing
        Me.txtT4Tse05.Top = 2.192395!
        Me.txtT4Tse05.Width = 0.472441!
        '
        'txtT4Tse06
        '
        Me.txtT4Tse06.Height = 0.1496063!
        Me.txtT4Tse06.Left = 3.052083!
        Me.txtT4Tse06.Name = "txtT4Tse06"
        Me.txtT4Tse06.Text = Nothing
        Me.txtT4Tse06.Top = 2.192395!
        Me.txtT4Tse06.Width = 0.472441!
        '
        'txtT4Tse07
        '
        Me.txtT4Tse07.Height = 0.1496063!
        Me.txtT4Tse07.Left = 3.541666!
        Me.txtT4Tse07.Name = "txtT4Tse07"
        Me.txtT4Tse07.Text = Nothing
        Me.txtT4Tse07.Top = 2.192395!
        Me.txtT4Tse07.Width = 0.472441!
        '
        'txtT4Tse08
        '
        Me.txtT4Tse08.Height = 0.1496063!
        Me.txtT4Tse08.Left = 4.03125!
        Me.txtT4Tse08.Name = "txtT4Tse08"
        Me.txtT4Tse08.Text = Nothing
        Me.txtT4Tse08.Top = 2.192395!
        Me.txtT4Tse08.Width = 0.472441!
        '
        'txtT4Tse09
        '
        Me.txtT4Tse09.Height = 0.1496063!
        Me.txtT4Tse09.Left = 4.520833!
        Me.txtT4Tse09.Name = "txtT4Tse09"
        Me.txtT4Tse09.Text = Nothing
        Me.txtT4Tse09.Top = 2.192395!
        Me.txtT4Tse09.Width = 0.472441!
        '
        'txtT4Tse10
        '
        Me.txtT4Tse10.Height = 0.1496063!
        Me.txtT4Tse10.Left = 5.010416!
        Me.txtT4Tse10.Name = "txtT4Tse10"
        Me.txtT4Tse10.Text = Nothing
        Me.txtT4Tse10.Top = 2.192395!
        Me.txtT4Tse10.Width = 0.472441!
        '
        'txtT4Tse11
        '
        Me.txtT4Tse11.Height = 0.1496063!
        Me.txtT4Tse11.Left = 5.5!
        Me.txtT4Tse11.Name = "txtT4Tse11"
        Me.txtT4Tse11.Text = Nothing
        Me.txtT4Tse11.Top = 2.192395!
        Me.txtT4Tse11.Width = 0.472441!
        '
        'txtT4Tse12
        '
        Me.txtT4Tse12.Height = 0.1496063!
        Me.txtT4Tse12.Left = 5.989583!
        Me.txtT4Tse12.Name = "txtT4Tse12"
        Me.txtT4Tse12.Text = Nothing
        Me.txtT4Tse12.Top = 2.192395!
        Me.txtT4Tse12.Width = 0.472441!
        '
        'txtT4Tse13
        '
        Me.txtT4Tse13.Height = 0.1496063!
        Me.txtT4Tse13.Left = 6.479166!
        Me.txtT4Tse13.Name = "txtT4Tse13"
        Me.txtT4Tse13.Text = Nothing
        Me.txtT4Tse13.Top = 2.192395!
        Me.txtT4Tse13.Width = 0.472441!
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.txtT4Dip08.Text = Nothing
        Me.txtT4Dip08.Top = 2.49362!
        Me.txtT4Dip08.Width = 0.472441!
        '
        'txtT4Dip09
        '
        Me.txtT4Dip09.Height = 0.1496063!
        Me.txtT4Dip09.Left = 4.760416!
        Me.txtT4Dip09.Name = "txtT4Dip09"
        Me.txtT4Dip09.Text = Nothing
        Me.txtT4Dip09.Top = 2.49362!
        Me.txtT4Dip09.Width = 0.472441!
        '
        'txtT4Dip10
        '
        Me.txtT4Dip10.Height = 0.1496063!
        Me.txtT4Dip10.Left = 5.25!
        Me.txtT4Dip10.Name = "txtT4Dip10"
        Me.txtT4Dip10.Text = Nothing
        Me.txtT4Dip10.Top = 2.49362!
        Me.txtT4Dip10.Width = 0.472441!
        '
        'txtT4Dip11
        '
        Me.txtT4Dip11.Height = 0.1496063!
        Me.txtT4Dip11.Left = 5.739583!
        Me.txtT4Dip11.Name = "txtT4Dip11"
        Me.txtT4Dip11.Text = Nothing
        Me.txtT4Dip11.Top = 2.49362!
        Me.txtT4Dip11.Width = 0.472441!
        '
        'txtT4Dip12
        '
        Me.txtT4Dip12.Height = 0.1496063!
        Me.txtT4Dip12.Left = 6.229166!
        Me.txtT4Dip12.Name = "txtT4Dip12"
        Me.txtT4Dip12.Text = Nothing
        Me.txtT4Dip12.Top = 2.49362!
        Me.txtT4Dip12.Width = 0.472441!
        '
        'txtT4Dip13
        '
        Me.txtT4Dip13.Height = 0.1496063!
        Me.txtT4Dip13.Left = 6.71875!
        Me.txtT4Dip13.Name = "txtT4Dip13"
        Me.txtT4Dip13.Text = Nothing
        Me.txtT4Dip13.Top = 2.49362!
        Me.txtT4Dip13.Width = 0.472441!
        '
        'txtT4Dip14
        '
        Me.txtT4Dip14.Height = 0.1496063!
        Me.txtT4Dip14.Left = 7.208333!
        Me.txtT4Dip14.Name = "txtT4Dip14"
        Me.txtT4Dip14.Text = Nothing
        Me.txtT4Dip14.Top = 2.49362!
        Me.txtT4Dip14.Width = 0.472441!
        '
        'txtT4Dip15
        '
        Me.txtT4Dip15.Height = 0.1496063!
        Me.txtT4Dip15.Left = 7.697916!
        Me.txtT4Dip15.Name = "txtT4Dip15"
        Me.txtT4Dip15.Text = Nothing
        Me.txtT4Dip15.Top = 2.49362!
        Me.txtT4Dip15.Width = 0.472441!
        '
        'txtT4Dip16
        '
        Me.txtT4Dip16.Height = 0.1496063!
        Me.txtT4Dip16.Left = 8.1875!
        Me.txtT4Dip16.Name = "txtT4Dip16"
        Me.txtT4Dip16.Text = Nothing
        Me.txtT4Dip16.Top = 2.49362!
        Me.txtT4Dip16.Width = 0.472441!
        '
        'txtT4Dip17
        '
        Me.txtT4Dip17.Height = 0.1496063!
        Me.txtT4Dip17.Left = 8.677083!
        Me.txtT4Dip17.Name = "txtT4Dip17"
        Me.txtT4Dip17.Text = Nothing
        Me.txtT4Dip17.Top = 2.49362!
        Me.txtT4Dip17.Width = 0.472441!
        '
        'txtT4Dip18
        '
        Me.txtT4Dip18.Height = 0.1496063!
        Me.txtT4Dip18.Left = 9.166666!
        Me.txtT4Dip18.Name = "txtT4Dip18"
        Me.txtT4Dip18.Text = Nothing
        Me.txtT4Dip18.Top = 2.49362!
        Me.txtT4Dip18.Width = 0.472441!
        '
        'txtT4Dip19
        '
        Me.txtT4Dip19.Height = 0.1496063!
        Me.txtT4Dip19.Left = 9.656249!
        Me.txtT4Dip19.Name = "txtT4Dip19"
        Me.txtT4Dip19.Text = Nothing
        Me.txtT4Dip19.Top = 2.49362!
        Me.txtT4Dip19.Width = 0.472441!
        '
        'txtT4Dip20
        '
        Me.txtT4Dip20.Height = 0.1496063!
        Me.txtT4Dip20.Left = 10.14583!
        Me.txtT4Dip20.Name = "txtT4Dip20"
        Me.txtT4Dip20.Text = Nothing
        Me.txtT4Dip20.Top = 2.49362!
        Me.txtT4Dip20.Width = 0.472441!
        '
        'TextBox324
        '
        Me.TextBox324.Height = 0.1496063!
        Me.TextBox324.Left = 0!
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Text = "DIP"
        Me.TextBox324.Top = 2.49362!
        Me.TextBox324.Width = 0.472441!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line1, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.Line2, Me.TextBox1037, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21})
        Me.GroupHeader1.Height = 0.1687495!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0!
        Me.Line1.Width = 10.90158!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 10.90158!
        Me.Line1.Y1 = 0!
        Me.Line1.Y2 = 0!
        '
        'txtTNo01
        '
        Me.txtTNo01.Height = 0.1496063!
        Me.txtTNo01.Left = 0.6041667!
        Me.txtTNo01.Name = "txtTNo01"
        Me.txtTNo01.Text = Nothing
        Me.txtTNo01.Top = 0.01271325!
        Me.txtTNo01.Width = 0.472441!
        '
        'txtTNo02
        '
        Me.txtTNo02.Height = 0.1496063!
        Me.txtTNo02.Left = 1.09375!
        Me.txtTNo02.Name = "txtTNo02"
        Me.txtTNo02.Text = Nothing
        Me.txtTNo02.Top = 0.01271325!
        Me.txtTNo02.Width = 0.472441!
        '
        'txtTNo03
        '
        Me.txtTNo03.Height = 0.1496063!
        Me.txtTNo03.Left = 1.583333!
        Me.txtTNo03.Name = "txtTNo03"
        Me.txtTNo03.Text = Nothing
        Me.txtTNo03.Top = 0.01271325!
        Me.txtTNo03.Width = 0.472441!
        '
        'txtTNo04
        '
        Me.txtTNo04.Height = 0.1496063!
        Me.txtTNo04.Left = 2.072917!
        Me.txtTNo04.Name = "txtTNo04"
        Me.txtTNo04.Text = Nothing
        Me.txtTNo04.Top = 0.01271325!
        Me.txtTNo04.Width = 0.472441!
        '
        'txtTNo05
        '
        Me.txtTNo05.Height = 0.1496063!
        Me.txtTNo05.Left = 2.5625!
        Me.txtTNo05.Name = "txtTNo05"
        Me.txtTNo05.Text = Nothing
        Me.txtTNo05.Top = 0.01271325!
        Me.txtTNo05.Width = 0.472441!
        '
        'txtTNo06
        '
        Me.txtTNo06.Height = 0.1496063!
        Me.txtTNo06.Left = 3.052083!
        Me.txtTNo06.Name = "txtTNo06"
        Me.txtTNo06.Text = Nothing
        Me.txtTNo06.Top = 0.01271325!
        Me.txtTNo06.Width = 0.472441!
        '
        'txtTNo07
        '
        Me.txtTNo07.Height = 0.1496063!
        Me.txtTNo07.Left = 3.541666!
        Me.txtTNo07.Name = "txtTNo07"
        Me.txtTNo07.Text = Nothing
        Me.txtTNo07.Top = 0.01271325!
        Me.txtTNo07.Width = 0.472441!
        '
        'txtTNo08
        '
        Me.txtTNo08.Height = 0.1496063!
        Me.txtTNo08.Left = 4.03125!
        Me.txtTNo08.Name = "txtTNo08"
        Me.txtTNo08.Text = Nothing
        Me.txtTNo08.Top = 0.01271325!
        Me.txtTNo08.Width = 0.472441!
        '
        'txtTNo09
        '
        Me.txtTNo09.Height = 0.1496063!
        Me.txtTNo09.Left = 4.520833!
        Me.txtTNo09.Name = "txtTNo09"
        Me.txtTNo09.Text = Nothing
        Me.txtTNo09.Top = 0.01271325!
        Me.txtTNo09.Width = 0.472441!
        '
        'txtTNo10
        '
        Me.txtTNo10.Height = 0.1496063!
        Me.txtTNo10.Left = 5.010416!
        Me.txtTNo10.Name = "txtTNo10"
        Me.txtTNo10.Text = Nothing
        Me.txtTNo10.Top = 0.01271325!
        Me.txtTNo10.Width = 0.472441!
        '
        'txtTNo11
        '
        Me.txtTNo11.Height = 0.1496063!
        Me.txtTNo11.Left = 5.5!
        Me.txtTNo11.Name = "txtTNo11"
        Me.txtTNo11.Text = Nothing
        Me.txtTNo11.Top = 0.01271325!
        Me.txtTNo11.Width = 0.472441!
        '
        'txtTNo12
        '
        Me.txtTNo12.Height = 0.1496063!
        Me.txtTNo12.Left = 5.989583!
        Me.txtTNo12.Name = "txtTNo12"
        Me.txtTNo12.Text = Nothing
        Me.txtTNo12.Top = 0.01271325!
        Me.txtTNo12.Width = 0.472441!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.1687495!
        Me.Line2.Width = 10.90158!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 10.90158!
        Me.Line2.Y1 = 0.1687495!
        Me.Line2.Y2 = 0.1687495!
        '
        'TextBox1037
        '
        Me.TextBox1037.Height = 0.1496063!
        Me.TextBox1037.Left = 0!
        Me.TextBox1037.Name = "TextBox1037"
        Me.TextBox1037.Text = "No"
        Me.TextBox1037.Top = 0.01271325!
        Me.TextBox1037.Width = 0.472441!
        '
        'txtTNo13
        '
        Me.txtTNo13.Height = 0.1496063!
        Me.txtTNo13.Left = 6.479166!
        Me.txtTNo13.Name = "txtTNo13"
        Me.txtTNo13.Text = Nothing
        Me.txtTNo13.Top = 0.01271325!
        Me.txtTNo13.Width = 0.472441!
        '
        'txtTNo14
        '
        Me.txtTNo14.Height = 0.1496063!
        Me.txtTNo14.Left = 6.96875!
        Me.txtTNo14.Name = "txtTNo14"
        Me.txtTNo14.Text = Nothing
        Me.txtTNo14.Top = 0.01271325!
        Me.txtTNo14.Width = 0.472441!
        '
        'txtTNo15
        '
        Me.txtTNo15.Height = 0.1496063!
        Me.txtTNo15.Left = 7.458333!
        Me.txtTNo15.Name = "txtTNo15"
        Me.txtTNo15.Text = Nothing
        Me.txtTNo15.Top = 0.01271325!
        Me.txtTNo15.Width = 0.472441!
        '
        'txtTNo16
        '
        Me.txtTNo16.Height = 0.1496063!
        Me.txtTNo16.Left = 7.947916!
        Me.txtTNo16.Name = "txtTNo16"
        Me.txtTNo16.Text = Nothing
        Me.txtTNo16.Top = 0.01271325!
        Me.txtTNo16.Width = 0.472441!
        '
        'txtTNo17
        '
        Me.txtTNo17.Height = 0.1496063!
        Me.txtTNo17.Left = 8.437499!
        Me.txtTNo17.Name = "txtTNo17"
        Me.txtTNo17.Text = Nothing
        Me.txtTNo17.Top = 0.01271325!
        Me.txtTNo17.Width = 0.472441!
        '
        'txtTNo18
        '
        Me.txtTNo18.Height = 0.1496063!
        Me.txtTNo18.Left = 8.927083!
        Me.txtTNo18.Name = "txtTNo18"
        Me.txtTNo18.Text = Nothing
        Me.txtTNo18.Top = 0.01271325!
        Me.txtTNo18.Width = 0.472441!
        '
        'txtTNo19
        '
        Me.txtTNo19.Height = 0.1496063!
        Me.txtTNo19.Left = 9.416666!
        Me.txtTNo19.Name = "txtTNo19"
        Me.txtTNo19.Text = Nothing
        Me.txtTNo19.Top = 0.01271325!
        Me.txtTNo19.Width = 0.472441!
        '
        'txtTNo20
        '
        Me.txtTNo20.Height = 0.1496063!
        Me.txtTNo20.Left = 9.906249!
        Me.txtTNo20.Name = "txtTNo20"
        Me.txtTNo20.Text = Nothing
        Me.txtTNo20.Top = 0.01271325!
        Me.txtTNo20.Width = 0.472441!
        '
        'txtTNo21
        '
        Me.txtTNo21.Height = 0.1496063!
        Me.txtTNo21.Left = 10.39583!
        Me.txtTNo21.Name = "txtTNo21"
        Me.txtTNo21.Text = Nothing
        Me.txtTNo21.Top = 0.01271325!
        Me.txtTNo21.Width = 0.472441!
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
    End Sub
End Class
