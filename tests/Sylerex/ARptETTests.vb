Imports System.IO
Imports Cls
Imports Sylerex

''' <summary>
''' The 延線 report (ARptET): 印刷 on FrmESPT after a calculation shows it in FrmReport's viewer, with
''' the computed values in its cells, and the viewer's added tool saves it as PDF.
''' </summary>
Public Class ARptETTests

    ''' <summary>
    ''' Calculates to FrmESPT, presses 印刷 and returns the report's texts by control name, in page
    ''' order (saved to pdf when given).
    ''' </summary>
    Private Shared Function Print(ByVal s As Screens, Optional ByVal pdf As String = Nothing, Optional ByVal si As Boolean = False) As ILookup(Of String, String)
        Dim texts As ILookup(Of String, String) = Nothing
        s.Through(Of FrmNHT)().Through(Of FrmEHT)()
        s.At(Of FrmESPT)(Sub(f)
                             If si Then Find(Of RadioButton)(f, "rdoSi").PerformClick()
                             Find(Of Button)(f, "btnPrint").PerformClick()
                         End Sub)
        s.At(Of FrmReport)(Sub(r)
                               Dim viewer = Find(Of DataDynamics.ActiveReports.Viewer.Viewer)(r, "Viewer")
                               texts = viewer.Document.Pages.SelectMany(Function(p) p.Items).ToLookup(Function(i) i.Name, Function(i) i.Text)
                               If pdf IsNot Nothing Then SavePdf(r) Else r.Close()
                           End Sub)
        If pdf IsNot Nothing Then s.File(pdf)
        Find(Of Button)(s.Main, "btnCalc").PerformClick()
        Return texts
    End Function

    ''' <summary>
    ''' The example line (7 spans, one rope): cover, 縦断, 施工条件, required tensions, the tensions
    ''' per tower from ClsCalc.DtTsxh, and a row of cells per state for the 8 columns (S1_1).
    ''' </summary>
    <Fact>
    Public Sub PrintShowsTheStringingReportAndSavesItAsPdf()
        Dim pdf = Path.Combine(Path.GetTempPath(), "ARptET.pdf")
        File.Delete(pdf)
        Dim texts As ILookup(Of String, String)
        Dim tsx0 As IEnumerable(Of String)
        Using s As New Screens()
            s.FillConditions()
            texts = Print(s, pdf)
            tsx0 = ClsCalc.DtTsxh(False).Rows.Cast(Of DataRow)().Select(Function(r) String.Format("{0,8:0.00}", r("Tsx0")))
            Assert.Contains("PDFの保存完了: " & pdf & vbCrLf & "に保存しました。", s.Modal.Messages)
        End Using
        Assert.Equal({"『工程 ― 試験工程』"}, texts("txtCoverTitle1"))
        Assert.Equal({"(D)", "12", "13", "14", "15", "16", "17", "(E)"}, texts("txtValue1").Take(8))
        Assert.Equal({"18800"}, texts("txtHSK"))
        Assert.Equal({"2200.00"}, texts("txtDHikidashiT1_1"))
        Assert.Equal(tsx0, texts("txtTsd"))
        Assert.Equal({"(E)"}, texts("txtTNo08"))
        Assert.Equal(Enumerable.Range(1, 8).Select(Function(i) "(" & i & ")"), texts("txtJyoutaiNo"))
        Assert.Equal(" 2200", texts("txtT1Tsd01").First())
        Assert.Equal("%PDF", File.ReadAllText(pdf).Substring(0, 4))
    End Sub

    ''' <summary>Entered in kgf and printed in kN: the D-site payout tension of 2200 kgf prints as kN, under a kN label.</summary>
    <Fact>
    Public Sub PrintedInTheOtherUnitThePayoutTensionCarriesThatUnit()
        Dim texts As ILookup(Of String, String)
        Using s As New Screens()
            s.FillConditions()
            texts = Print(s, si:=True)
        End Using
        Assert.Equal({"Td1 (kN)", "21.5746"}, {texts("txtDHikidashiT1_0").Single(), texts("txtDHikidashiT1_1").Single()})
    End Sub

    ''' <summary>
    ''' A line of 25 towers pulled 1条-2条引き: 42 columns (S2_2) with the 20th tower repeated at the
    ''' start of the second band, 27 states, and the second rope's rows.
    ''' </summary>
    <Fact>
    Public Sub ALineOfMoreThan21TowersAndTwoRopesPrintsOnTwoBands()
        Dim texts As ILookup(Of String, String)
        Using s As New Screens(Sub() CheckReportsTests.AddLine(25))
            s.FillConditions()
            Find(Of ComboBox)(s.Main, "cmbSylerexHouhou").SelectedIndex = 1
            Find(Of ComboBox)(s.Main, "cmbTsuke2WD").SelectedIndex = 1
            Screens.Choose(Find(Of ComboBox)(s.Main, "cmbTsuke2Select"), "ACSR 160")
            Find(Of ComboBox)(s.Main, "cmbTsuke2Arm").SelectedIndex = 2
            ' two lines paid out at 2200 kgf over 25 towers leave the pulling rope a safety factor of
            ' 0.87: 0.50 is asked, so that 印刷 stays enabled
            Find(Of TextBox)(s.Main, "txtSylerexWireAnzenRitsu").Text = "0.50"
            texts = Print(s)
        End Using
        Assert.Equal({"19", "20", "20", "(E)"}, {"txtTNo20", "txtTNo21", "txtTNo22", "txtTNo28"}.Select(Function(n) texts(n).First()))
        Assert.Equal(27, texts("txtJyoutaiNo").Count())
        Assert.Equal(" 2200", texts("txtT2Tsd01").First())
    End Sub

    ''' <summary>
    ''' 3 and 4 ropes over one, two and three bands of columns (S1_3, S2_3, S3_3, S2_4, S3_4): in every
    ''' state the third rope's bracketed length under the first span is that span's Tsh3.
    ''' </summary>
    <Theory>
    <InlineData(0, 3)>
    <InlineData(25, 3)>
    <InlineData(45, 3)>
    <InlineData(25, 4)>
    <InlineData(45, 4)>
    Public Sub TheThirdRopesLengthsShowTheirOwnSpanInEveryState(ByVal towers As Integer, ByVal ropes As Integer)
        Dim texts As ILookup(Of String, String)
        Dim tsh3 As String
        Using s As New Screens(Sub() If towers > 0 Then CheckReportsTests.AddLine(towers))
            s.FillConditions()
            Find(Of ComboBox)(s.Main, "cmbSylerexHouhou").SelectedIndex = ropes - 1
            For k = 2 To ropes
                Find(Of ComboBox)(s.Main, "cmbTsuke" & k & "WD").SelectedIndex = 1
                Screens.Choose(Find(Of ComboBox)(s.Main, "cmbTsuke" & k & "Select"), "ACSR 160")
                Find(Of ComboBox)(s.Main, "cmbTsuke" & k & "Arm").SelectedIndex = 2
            Next
            ' three or four lines leave the pulling rope less than 0.50: 0.10 is asked, so that 印刷 stays enabled
            Find(Of TextBox)(s.Main, "txtSylerexWireAnzenRitsu").Text = "0.10"
            texts = Print(s)
            tsh3 = String.Format("{0,7}", "(" & String.Format("{0:0}", ClsCalc.DtTsxh(False).Rows(0)("Tsh3")) & ")")
        End Using
        Assert.Equal(Enumerable.Repeat(tsh3, texts("txtJyoutaiNo").Count()), texts("txtT3Tse01"))
    End Sub
End Class
