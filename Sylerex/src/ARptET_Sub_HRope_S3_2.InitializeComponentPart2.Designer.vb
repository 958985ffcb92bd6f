Partial Public Class ARptET_Sub_HRope_S3_2

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line1, Me.Line2, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21, Me.TextBox1037, Me.txtJyoutaiNo, Me.txtPosition, Me.txtT1Tsd01, Me.txtT1Tsd02, Me.txtT1Tsd03, Me.txtT1Tsd04, Me.txtT1Tsd05, Me.txtT1Tsd06, Me.txtT1Tsd07, Me.txtT1Tsd08, Me.txtT1Tsd09, Me.txtT1Tsd10, Me.txtT1Tsd11, Me.txtT1Tsd12, Me.txtT1Tsd13, Me.txtT1Tsd14, Me.txtT1Tsd15, Me.txtT1Tsd16, Me.txtT1Tsd17, Me.txtT1Tsd18, Me.txtT1Tsd19, Me.txtT1Tsd20, Me.txtT1Tsd21, Me.TextBox22, Me.txtT1Tse01, Me.txtT1Tse02, Me.txtT1Tse03, Me.txtT1Tse04, Me.txtT1Tse05, Me.txtT1Tse06, Me.txtT1Tse07, Me.txtT1Tse08, Me.txtT1Tse09, Me.txtT1Tse10, Me.txtT1Tse11, Me.txtT1Tse12, Me.txtT1Tse13, Me.txtT1Tse14, Me.txtT1Tse15, Me.txtT1Tse16, Me.txtT1Tse17, Me.txtT1Tse18, Me.txtT1Tse19, Me.txtT1Tse20, Me.txtT1Tse21, Me.TextBox44, Me.txtT1To01, Me.txtT1To02, Me.txtT1To03, Me.txtT1To04, Me.txtT1To05, Me.txtT1To06, Me.txtT1To07, Me.txtT1To08, Me.txtT1To09, Me.txtT1To10, Me.txtT1To11, Me.txtT1To12, Me.txtT1To13, Me.txtT1To14, Me.txtT1To15, Me.txtT1To16, Me.txtT1To17, Me.txtT1To18, Me.txtT1To19, Me.txtT1To20, Me.TextBox45, Me.txtT1Dip01, Me.txtT1Dip02, Me.txtT1Dip03, Me.txtT1Dip04, Me.txtT1Dip05, Me.txtT1Dip06, Me.txtT1Dip07, Me.txtT1Dip08, Me.txtT1Dip09, Me.txtT1Dip10, Me.txtT1Dip11, Me.txtT1Dip12, Me.txtT1Dip13, Me.txtT1Dip14, Me.txtT1Dip15, Me.txtT1Dip16, Me.txtT1Dip17, Me.txtT1Dip18, Me.txtT1Dip19, Me.txtT1Dip20, Me.TextBox66, Me.txtT2Tsd01, Me.txtT2Tsd02, Me.txtT2Tsd03, Me.txtT2Tsd04, Me.txtT2Tsd05, Me.txtT2Tsd06, Me.txtT2Tsd07, Me.txtT2Tsd08, Me.txtT2Tsd09, Me.txtT2Tsd10, Me.txtT2Tsd11, Me.txtT2Tsd12, Me.txtT2Tsd13, Me.txtT2Tsd14, Me.txtT2Tsd15, Me.txtT2Tsd16, Me.txtT2Tsd17, Me.txtT2Tsd18, Me.txtT2Tsd19, Me.txtT2Tsd20, Me.txtT2Tsd21, Me.TextBox88, Me.txtT2Tse01, Me.txtT2Tse02, Me.txtT2Tse03, Me.txtT2Tse04, Me.txtT2Tse05, Me.txtT2Tse06, Me.txtT2Tse07, Me.txtT2Tse08, Me.txtT2Tse09, Me.txtT2Tse10, Me.txtT2Tse11, Me.txtT2Tse12, Me.txtT2Tse13, Me.txtT2Tse14, Me.txtT2Tse15, Me.txtT2Tse16, Me.txtT2Tse17, Me.txtT2Tse18, Me.txtT2Tse19, Me.txtT2Tse20, Me.txtT2Tse21, Me.TextBox110, Me.txtT2To01, Me.txtT2To02, Me.txtT2To03, Me.txtT2To04, Me.txtT2To05, Me.txtT2To06, Me.txtT2To07, Me.txtT2To08, Me.txtT2To09, Me.txtT2To10, Me.txtT2To11, Me.txtT2To12, Me.txtT2To13, Me.txtT2To14, Me.txtT2To15, Me.txtT2To16, Me.txtT2To17, Me.txtT2To18, Me.txtT2To19, Me.txtT2To20, Me.TextBox131, Me.txtT2Dip01, Me.txtT2Dip02, Me.txtT2Dip03, Me.txtT2Dip04, Me.txtT2Dip05, Me.txtT2Dip06, Me.txtT2Dip07, Me.txtT2Dip08, Me.txtT2Dip09, Me.txtT2Dip10, Me.txtT2Dip11, Me.txtT2Dip12, Me.txtT2Dip13, Me.txtT2Dip14, Me.txtT2Dip15, Me.txtT2Dip16, Me.txtT2Dip17, Me.txtT2Dip18, Me.txtT2Dip19, Me.txtT2Dip20, Me.TextBox152, Me.Line3, Me.Line4, Me.Line5, Me.txtTNo22, Me.txtTNo23, Me.txtTNo24, Me.txtTNo25, Me.txtTNo26, Me.txtTNo27, Me.txtTNo28, Me.txtTNo29, Me.txtTNo30, Me.txtTNo31, Me.txtTNo32, Me.txtTNo33, Me.txtTNo34, Me.txtTNo35, Me.txtTNo36, Me.txtTNo37, Me.txtTNo38, Me.txtTNo39, Me.txtTNo40, Me.txtTNo41, Me.txtTNo42, Me.TextBox346, Me.txtJyoutaiNo2, Me.txtPosition2, Me.txtT1Tsd22, Me.txtT1Tsd23, Me.txtT1Tsd24, Me.txtT1Tsd25, Me.txtT1Tsd26, Me.txtT1Tsd27, Me.txtT1Tsd28, Me.txtT1Tsd29, Me.txtT1Tsd30, Me.txtT1Tsd31, Me.txtT1Tsd32, Me.txtT1Tsd33, Me.txtT1Tsd34, Me.txtT1Tsd35, Me.txtT1Tsd36, Me.txtT1Tsd37, Me.txtT1Tsd38, Me.txtT1Tsd39, Me.txtT1Tsd40, Me.txtT1Tsd41, Me.txtT1Tsd42, Me.TextBox370, Me.txtT1Tse22, Me.txtT1Tse23, Me.txtT1Tse24, Me.txtT1Tse25, Me.txtT1Tse26, Me.txtT1Tse27, Me.txtT1Tse28, Me.txtT1Tse29, Me.txtT1Tse30, Me.txtT1Tse31, Me.txtT1Tse32, Me.txtT1Tse33, Me.txtT1Tse34, Me.txtT1Tse35, Me.txtT1Tse36, Me.txtT1Tse37, Me.txtT1Tse38, Me.txtT1Tse39, Me.txtT1Tse40, Me.txtT1Tse41, Me.txtT1Tse42, Me.TextBox392, Me.txtT1To21, Me.txtT1To22, Me.txtT1To23, Me.txtT1To24, Me.txtT1To25, Me.txtT1To26, Me.txtT1To27, Me.txtT1To28, Me.txtT1To29, Me.txtT1To30, Me.txtT1To31, Me.txtT1To32, Me.txtT1To33, Me.txtT1To34, Me.txtT1To35, Me.txtT1To36, Me.txtT1To37, Me.txtT1To38, Me.txtT1To39, Me.txtT1To40, Me.TextBox413, Me.txtT1Dip21, Me.txtT1Dip22, Me.txtT1Dip23, Me.txtT1Dip24, Me.txtT1Dip25, Me.txtT1Dip26, Me.txtT1Dip27, Me.txtT1Dip28, Me.txtT1Dip29, Me.txtT1Dip30, Me.txtT1Dip31, Me.txtT1Dip32, Me.txtT1Dip33, Me.txtT1Dip34, Me.txtT1Dip35, Me.txtT1Dip36, Me.txtT1Dip37, Me.txtT1Dip38, Me.txtT1Dip39, Me.txtT1Dip40, Me.TextBox434, Me.txtT2Tsd22, Me.txtT2Tsd23, Me.txtT2Tsd24, Me.txtT2Tsd25, Me.txtT2Tsd26, Me.txtT2Tsd27, Me.txtT2Tsd28, Me.txtT2Tsd29, Me.txtT2Tsd30, Me.txtT2Tsd31, Me.txtT2Tsd32, Me.txtT2Tsd33, Me.txtT2Tsd34, Me.txtT2Tsd35, Me.txtT2Tsd36, Me.txtT2Tsd37, Me.txtT2Tsd38, Me.txtT2Tsd39, Me.txtT2Tsd40, Me.txtT2Tsd41, Me.txtT2Tsd42, Me.TextBox456, Me.txtT2Tse22, Me.txtT2Tse23, Me.txtT2Tse24, Me.txtT2Tse25, Me.txtT2Tse26, Me.txtT2Tse27, Me.txtT2Tse28, Me.txtT2Tse29, Me.txtT2Tse30, Me.txtT2Tse31, Me.txtT2Tse32, Me.txtT2Tse33, Me.txtT2Tse34, Me.txtT2Tse35, Me.txtT2Tse36, Me.txtT2Tse37, Me.txtT2Tse38, Me.txtT2Tse39, Me.txtT2Tse40, Me.txtT2Tse41, Me.txtT2Tse42, Me.TextBox478, Me.txtT2To21, Me.txtT2To22, Me.txtT2To23, Me.txtT2To24, Me.txtT2To25, Me.txtT2To26, Me.txtT2To27, Me.txtT2To28, Me.txtT2To29, Me.txtT2To30, Me.txtT2To31, Me.txtT2To32, Me.txtT2To33, Me.txtT2To34, Me.txtT2To35, Me.txtT2To36, Me.txtT2To37, Me.txtT2To38, Me.txtT2To39, Me.txtT2To40, Me.TextBox499, Me.txtT2Dip21, Me.txtT2Dip22, Me.txtT2Dip23, Me.txtT2Dip24, Me.txtT2Dip25, Me.txtT2Dip26, Me.txtT2Dip27, Me.txtT2Dip28, Me.txtT2Dip29, Me.txtT2Dip30, Me.txtT2Dip31, Me.txtT2Dip32, Me.txtT2Dip33, Me.txtT2Dip34, Me.txtT2Dip35, Me.txtT2Dip36, Me.txtT2Dip37, Me.txtT2Dip38, Me.txtT2Dip39, Me.txtT2Dip40, Me.TextBox520, Me.Line6, Me.Line7, Me.Line8, Me.txtTNo43, Me.txtTNo44, Me.txtTNo45, Me.txtTNo46, Me.txtTNo47, Me.txtTNo48, Me.txtTNo49, Me.txtTNo50, Me.txtTNo51, Me.txtTNo52, Me.txtTNo53, Me.txtTNo54, Me.txtTNo55, Me.txtTNo56, Me.txtTNo57, Me.txtTNo58, Me.txtTNo59, Me.txtTNo60, Me.txtTNo61, Me.txtTNo62, Me.txtTNo63, Me.TextBox714, Me.txtJyoutaiNo3, Me.txtPosition3, Me.txtT1Tsd43, Me.txtT1Tsd44, Me.txtT1Tsd45, Me.txtT1Tsd46, Me.txtT1Tsd47, Me.txtT1Tsd48, Me.txtT1Tsd49, Me.txtT1Tsd50, Me.txtT1Tsd51, Me.txtT1Tsd52, Me.txtT1Tsd53, Me.txtT1Tsd54, Me.txtT1Tsd55, Me.txtT1Tsd56, Me.txtT1Tsd57, Me.txtT1Tsd58, Me.txtT1Tsd59, Me.txtT1Tsd60, Me.txtT1Tsd61, Me.txtT1Tsd62, Me.txtT1Tsd63, Me.TextBox738, Me.txtT1Tse43, Me.txtT1Tse44, Me.txtT1Tse45, Me.txtT1Tse46, Me.txtT1Tse47, Me.txtT1Tse48, Me.txtT1Tse49, Me.txtT1Tse50, Me.txtT1Tse51, Me.txtT1Tse52, Me.txtT1Tse53, Me.txtT1Tse54, Me.txtT1Tse55, Me.txtT1Tse56, Me.txtT1Tse57, Me.txtT1Tse58, Me.txtT1Tse59, Me.txtT1Tse60, Me.txtT1Tse61, Me.txtT1Tse62, Me.txtT1Tse63, Me.TextBox760, Me.txtT1To41, Me.txtT1To42, Me.txtT1To43, Me.txtT1To44, Me.txtT1To45, Me.txtT1To46, Me.txtT1To47, Me.txtT1To48, Me.txtT1To49, Me.txtT1To50, Me.txtT1To51, Me.txtT1To52, Me.txtT1To53, Me.txtT1To54, Me.txtT1To55, Me.txtT1To56, Me.txtT1To57, Me.txtT1To58, Me.txtT1To59, Me.txtT1To60, Me.TextBox781, Me.txtT1Dip41, Me.txtT1Dip42, Me.txtT1Dip43, Me.txtT1Dip44, Me.txtT1Dip45, Me.txtT1Dip46, Me.txtT1Dip47, Me.txtT1Dip48, Me.txtT1Dip49, Me.txtT1Dip50, Me.txtT1Dip51, Me.txtT1Dip52, Me.txtT1Dip53, Me.txtT1Dip54, Me.txtT1Dip55, Me.txtT1Dip56, Me.txtT1Dip57, Me.txtT1Dip58, Me.txtT1Dip59, Me.txtT1Dip60, Me.TextBox802, Me.txtT2Tsd43, Me.txtT2Tsd44, Me.txtT2Tsd45, Me.txtT2Tsd46, Me.txtT2Tsd47, Me.txtT2Tsd48, Me.txtT2Tsd49, Me.txtT2Tsd50, Me.txtT2Tsd51, Me.txtT2Tsd52, Me.txtT2Tsd53, Me.txtT2Tsd54, Me.txtT2Tsd55, Me.txtT2Tsd56, Me.txtT2Tsd57, Me.txtT2Tsd58, Me.txtT2Tsd59, Me.txtT2Tsd60, Me.txtT2Tsd61, Me.txtT2Tsd62, Me.txtT2Tsd63, Me.TextBox824, Me.txtT2Tse43, Me.txtT2Tse44, Me.txtT2Tse45, Me.txtT2Tse46, Me.txtT2Tse47, Me.txtT2Tse48, Me.txtT2Tse49, Me.txtT2Tse50, Me.txtT2Tse51, Me.txtT2Tse52, Me.txtT2Tse53, Me.txtT2Tse54, Me.txtT2Tse55, Me.txtT2Tse56, Me.txtT2Tse57, Me.txtT2Tse58, Me.txtT2Tse59, Me.txtT2Tse60, Me.txtT2Tse61, Me.txtT2Tse62, Me.txtT2Tse63, Me.TextBox846, Me.txtT2To41, Me.txtT2To42, Me.txtT2To43, Me.txtT2To44, Me.txtT2To45, Me.txtT2To46, Me.txtT2To47, Me.txtT2To48, Me.txtT2To49, Me.txtT2To50, Me.txtT2To51, Me.txtT2To52, Me.txtT2To53, Me.txtT2To54, Me.txtT2To55, Me.txtT2To56, Me.txtT2To57, Me.txtT2To58, Me.txtT2To59, Me.txtT2To60, Me.TextBox867, Me.txtT2Dip41, Me.txtT2Dip42, Me.txtT2Dip43, Me.txtT2Dip44, Me.txtT2Dip45, Me.txtT2Dip46, Me.txtT2Dip47, Me.txtT2Dip48, Me.txtT2Dip49, Me.txtT2Dip50, Me.txtT2Dip51, Me.txtT2Dip52, Me.txtT2Dip53, Me.txtT2Dip54, Me.txtT2Dip55, Me.txtT2Dip56, Me.txtT2Dip57, Me.txtT2Dip58, Me.txtT2Dip59, Me.txtT2Dip60, Me.TextBox888, Me.Line9})
        Me.Detail.Height = 5.165272!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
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
        'txtTNo01
        '
        Me.txtTNo01.Height = 0.1496063!
        Me.txtTNo01.Left = 0.6041667!
        Me.txtTNo01.Name = "txtTNo01"
        Me.txtTNo01.Text = Nothing
        Me.txtTNo01.Top = 0.01271325!
        Me.txtTNo01.Width = 0.472441!
        Me.txtTNo02.Height = 0.1496063!
        Me.txtTNo02.Left = 1.09375!
        Me.txtTNo02.Name = "txtTNo02"
        Me.txtTNo02.Text = Nothing
    End Sub
End Class
