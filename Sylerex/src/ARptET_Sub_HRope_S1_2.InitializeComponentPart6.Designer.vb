Partial Public Class ARptET_Sub_HRope_S1_2

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txtT2Dip14
        '
        Me.txtT2Dip14.Height = 0.1496063!
        Me.txtT2Dip14.Left = 7.208333!
        Me.txtT2Dip14.Name = "txtT2Dip14"
        Me.txtT2Dip14.Text = Nothing
        Me.txtT2Dip14.Top = 1.24275!
        Me.txtT2Dip14.Width = 0.472441!
        '
        'txtT2Dip15
        '
        Me.txtT2Dip15.Height = 0.1496063!
        Me.txtT2Dip15.Left = 7.697916!
        Me.txtT2Dip15.Name = "txtT2Dip15"
        Me.txtT2Dip15.Text = Nothing
        Me.txtT2Dip15.Top = 1.24275!
        Me.txtT2Dip15.Width = 0.472441!
        '
        'txtT2Dip16
        '
        Me.txtT2Dip16.Height = 0.1496063!
        Me.txtT2Dip16.Left = 8.1875!
        Me.txtT2Dip16.Name = "txtT2Dip16"
        Me.txtT2Dip16.Text = Nothing
        Me.txtT2Dip16.Top = 1.24275!
        Me.txtT2Dip16.Width = 0.472441!
        '
        'txtT2Dip17
        '
        Me.txtT2Dip17.Height = 0.1496063!
        Me.txtT2Dip17.Left = 8.677083!
        Me.txtT2Dip17.Name = "txtT2Dip17"
        Me.txtT2Dip17.Text = Nothing
        Me.txtT2Dip17.Top = 1.24275!
        Me.txtT2Dip17.Width = 0.472441!
        '
        'txtT2Dip18
        '
        Me.txtT2Dip18.Height = 0.1496063!
        Me.txtT2Dip18.Left = 9.166666!
        Me.txtT2Dip18.Name = "txtT2Dip18"
        Me.txtT2Dip18.Text = Nothing
        Me.txtT2Dip18.Top = 1.24275!
        Me.txtT2Dip18.Width = 0.472441!
        '
        'txtT2Dip19
        '
        Me.txtT2Dip19.Height = 0.1496063!
        Me.txtT2Dip19.Left = 9.656249!
        Me.txtT2Dip19.Name = "txtT2Dip19"
        Me.txtT2Dip19.Text = Nothing
        Me.txtT2Dip19.Top = 1.24275!
        Me.txtT2Dip19.Width = 0.472441!
        '
        'txtT2Dip20
        '
        Me.txtT2Dip20.Height = 0.1496063!
        Me.txtT2Dip20.Left = 10.14583!
        Me.txtT2Dip20.Name = "txtT2Dip20"
        Me.txtT2Dip20.Text = Nothing
        Me.txtT2Dip20.Top = 1.24275!
        Me.txtT2Dip20.Width = 0.472441!
        '
        'TextBox152
        '
        Me.TextBox152.Height = 0.1496063!
        Me.TextBox152.Left = 0!
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Text = "DIP"
        Me.TextBox152.Top = 1.24275!
        Me.TextBox152.Width = 0.472441!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.399!
        Me.Line3.Width = 10.90158!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 10.90158!
        Me.Line3.Y1 = 1.399!
        Me.Line3.Y2 = 1.399!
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
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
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
    End Sub
End Class
