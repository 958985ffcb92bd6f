Imports Cls
Imports Sylerex

''' <summary>
''' The check reports: 印刷 on each check screen, and 検討結果一覧印刷 on FrmKS, show their report in
''' FrmReport's viewer with the calculated values in its cells; its PDF tool writes the file.
''' </summary>
Public Class CheckReportsTests

    ''' <summary>Adds a line of that many towers and its E-site span, as the last line of the master.</summary>
    Friend Shared Sub AddLine(ByVal towers As Integer)
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & ClsDB.SylerexSekouMdbPath)
            cn.Open()
            Dim code As String = "TEST" & towers
            Using cmd As New Mono.Data.Sqlite.SqliteCommand("INSERT INTO Master (LineName, ControlCode) VALUES (@Name, @Code)", cn)
                cmd.Parameters.AddWithValue("@Name", "試験線 " & towers & "基")
                cmd.Parameters.AddWithValue("@Code", code)
                cmd.ExecuteNonQuery()
            End Using
            For i = 1 To towers + 1
                Dim last As Boolean = i > towers
                Using cmd As New Mono.Data.Sqlite.SqliteCommand(
                    "INSERT INTO SylerexSekou (No, TettouNo, L1, L2, L3, Shita1, Shita2, NoToNo, H, S, a, b, ControlCode) " &
                    "VALUES (@No, @TettouNo, @L1, @L2, @L3, '0', '0', @NoToNo, @H, @S, @a, @b, @Code)", cn)
                    cmd.Parameters.AddWithValue("@No", i)
                    cmd.Parameters.AddWithValue("@TettouNo", If(last, "―(E)―", CStr(i)))
                    cmd.Parameters.AddWithValue("@L1", If(last, "―", "8.5"))
                    cmd.Parameters.AddWithValue("@L2", If(last, "―", "7.0"))
                    cmd.Parameters.AddWithValue("@L3", If(last, "―", "7.0"))
                    cmd.Parameters.AddWithValue("@NoToNo", If(i = 1, "(D)", CStr(i - 1)) & "～" & If(last, "(E)", CStr(i)))
                    cmd.Parameters.AddWithValue("@H", If(i Mod 2 = 0, "-5.0", "6.0"))
                    cmd.Parameters.AddWithValue("@S", If(i = 1 OrElse last, "100.0", "350.0"))
                    ' span 2～3 has the obstacle for which the conditions give c and δ
                    cmd.Parameters.AddWithValue("@a", If(i = 3, "180.0", "0.0"))
                    cmd.Parameters.AddWithValue("@b", If(i = 3, "235.5", "0.0"))
                    cmd.Parameters.AddWithValue("@Code", code)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>What FrmReport showed over a screen: the texts of the first record on the first page, by control name.</summary>
    Private Class Shown
        Public ReadOnly Texts As New Dictionary(Of String, String)
        ''' <summary>The cells that the screen's calculation gives, by control name.</summary>
        Public ReadOnly Expected As New Dictionary(Of String, String)
        ''' <summary>(D), the tower numbers and (E).</summary>
        Public Labels As String()

        ''' <summary>The tower numbers the header shows.</summary>
        Public Function TowerNumbers() As IEnumerable(Of String)
            Return Texts.Where(Function(t) t.Key Like "txtTNo##" AndAlso t.Value <> "").Select(Function(t) t.Value).Distinct().OrderBy(Function(t) t)
        End Function
    End Class

    ''' <summary>Reads the report FrmReport shows over the screen, saves it as PDF if asked, and closes it.</summary>
    Private Shared Function Read(ByVal shown As Dictionary(Of String, Shown), Optional ByVal pdf As Boolean = False) As Action(Of FrmReport)
        Return Sub(r)
                   Dim seen As New Shown
                   Dim viewer = Find(Of DataDynamics.ActiveReports.Viewer.Viewer)(r, "Viewer")
                   For Each item In viewer.Document.Pages(0).Items
                       If Not seen.Texts.ContainsKey(item.Name) Then seen.Texts.Add(item.Name, If(item.Text, "").Trim())
                   Next
                   Expect(r.Owner, seen)
                   shown.Add(r.Owner.GetType().Name, seen)
                   If pdf Then SavePdf(r) Else r.Close()
               End Sub
    End Function

    ''' <summary>The tower numbers, and the cells of the first and last tower (or span) of each row, as the screen's calculation gives them.</summary>
    Private Shared Sub Expect(ByVal owner As Form, ByVal seen As Shown)
        Dim si As Boolean = CType(owner, Object).PrintTani
        Dim whole As Func(Of Object, String) = Function(v) String.Format(ClsMy.MyIIF(si, "{0:0.00}", "{0:0}"), Convert.ToDecimal(v))
        Dim tenth As Func(Of Object, String) = Function(v) String.Format("{0:0.0}", Convert.ToDecimal(v))
        Dim signed As Func(Of Object, String) = Function(v) ClsMy.StringSignPlus(tenth(v))
        Dim towers As DataTable = FrmSylerexMain.IstFrmSylerexMain.DtSylerex
        Dim n As Integer = towers.Rows.Count
        seen.Labels = {"(D)", "(E)"}.Concat(towers.Rows.Cast(Of DataRow)().Take(n - 1).Select(Function(t) t("鉄塔番号").ToString())).OrderBy(Function(t) t).ToArray()
        Dim rows As (Prefix As String, Table As DataTable, Format As Func(Of Object, String))()
        ' a span's cells start the row; a tower's follow the (D) column
        Dim spans As Boolean = False
        Select Case owner.GetType().Name
            Case "FrmK_ETUSK"
                rows = {("txtV", ClsCalc.DtTuskV(si), whole)}
            Case "FrmK_EKDRT"
                rows = {("txtV", ClsCalc.DtKdrtV(si), whole), ("txtH", ClsCalc.DtKdrtY(si), whole), ("txtG", ClsCalc.DtKdrtG(si), whole)}
            Case "FrmK_EKYK"
                rows = {("txtV", ClsCalc.DtKykV(si), whole), ("txtH", ClsCalc.DtKykY(si), whole), ("txtE", ClsCalc.DtKykE, tenth)}
            Case "FrmK_EKKKSK"
                rows = {("txtAd", ClsCalc.DtKkkskAr1, signed), ("txtAe", ClsCalc.DtKkkskAr2, signed), ("txtA", ClsCalc.DtKkkskAr, signed)}
            Case "FrmK_ECYK"
                rows = {("txtT", ClsCalc.DtCykT(si), whole), ("txtDip", ClsCalc.DtCykDip, tenth), ("txtSit", ClsCalc.DtCykSit, tenth), ("txtL", ClsCalc.DtCykL, tenth)}
                spans = True
            Case Else
                ' the summary after checks 1 and 4: the rows of checks 2, 3 and 5 stay blank
                rows = {("txtV", ClsCalc.DtTuskV(si), whole), ("txtAd", ClsCalc.DtKkkskAr1, signed)}
                seen.Expected("txtG02") = ""
                seen.Expected("txtE02") = ""
                seen.Expected("txtT01") = ""
        End Select
        For Each row In rows
            seen.Expected(row.Prefix & If(spans, "01", "02")) = row.Format(row.Table.Rows(0)(0))
            seen.Expected(row.Prefix & String.Format("{0:00}", n)) = row.Format(row.Table.Rows(If(spans, n - 1, n - 2))(0))
        Next
    End Sub

    Private Shared Sub AssertShown(ByVal seen As Shown, ByVal title As String)
        Assert.Equal(title, seen.Texts("txtMainTitle"))
        Assert.Equal(seen.Labels, seen.TowerNumbers())
        For Each cell In seen.Expected
            Assert.Equal(cell.Key & "=" & cell.Value, cell.Key & "=" & If(seen.Texts.ContainsKey(cell.Key), seen.Texts(cell.Key), "(none)"))
        Next
    End Sub

    Private Shared Sub Print(ByVal check As Form)
        Find(Of Button)(check, "btnPrint").PerformClick()
    End Sub

    ''' <summary>The shipped line of 7 towers (one band of columns), and lines of 25 (two bands) and 45 (three).</summary>
    <Theory>
    <InlineData(0)>
    <InlineData(25)>
    <InlineData(45)>
    Public Sub CheckPrints_ShowTheirReports(ByVal towers As Integer)
        Dim shown As New Dictionary(Of String, Shown)
        Using s As New Screens(Sub() If towers > 0 Then AddLine(towers))
            s.FillConditions()
            s.ToKS(Sub(f)
                       For n = 1 To 5
                           Screens.Check(f, n)
                       Next
                   End Sub)
            s.At(Of FrmK_ETUSK)(AddressOf Print).At(Of FrmK_EKDRT)(AddressOf Print).At(Of FrmK_EKYK)(AddressOf Print)
            s.At(Of FrmK_EKKKSK)(AddressOf Print).At(Of FrmK_ECYK)(AddressOf Print)
            For n = 1 To 5
                s.At(Of FrmReport)(Read(shown))
            Next
            Find(Of Button)(s.Main, "btnCalc").PerformClick()
        End Using
        Dim titles As New Dictionary(Of String, String) From {
            {"FrmK_ETUSK", "腕金垂直荷重の検討"}, {"FrmK_EKDRT", "延線金車台付けロープ張力の検討"}, {"FrmK_EKYK", "延線金車横振れ角の検討"},
            {"FrmK_EKKKSK", "カテナリー角、金車接触角(抱き角)の検討"}, {"FrmK_ECYK", "弛度、横振れ角、横振れ巾の検討"}}
        Assert.Equal(titles.Keys.OrderBy(Function(k) k), shown.Keys.OrderBy(Function(k) k))
        For Each pair In shown
            AssertShown(pair.Value, titles(pair.Key))
        Next
    End Sub

    ''' <summary>The summary after checks 1 and 4 only shows their rows and leaves the others blank; its PDF tool writes the file.</summary>
    <Fact>
    Public Sub SummaryPrint_ShowsTheDoneChecks()
        Dim shown As New Dictionary(Of String, Shown)
        Dim pdf As String = IO.Path.Combine(IO.Path.GetTempPath(), "検討結果一覧.pdf")
        IO.File.Delete(pdf)
        Using s As New Screens()
            s.FillConditions()
            s.ToKS(Sub(f)
                       Screens.Check(f, 1)
                       Screens.Check(f, 4)
                       Find(Of Button)(f, "btnKentouIchiranPrint").PerformClick()
                   End Sub)
            ' each check goes back to FrmKS with its 前へ
            s.At(Of FrmK_ETUSK)(Sub(f)
                                End Sub).At(Of FrmK_EKKKSK)(Sub(f)
                                                           End Sub)
            s.At(Of FrmReport)(Read(shown, True)).File(pdf)
            Find(Of Button)(s.Main, "btnCalc").PerformClick()
            Assert.Contains(s.Modal.Messages, Function(m) m.StartsWith("PDFの保存完了"))
        End Using
        AssertShown(shown("FrmKS"), "検討結果一覧")
        Assert.Equal("%PDF", IO.File.ReadAllText(pdf).Substring(0, 4))
    End Sub
End Class
