Imports Cls
Imports DataDynamics.ActiveReports

''' <summary>
''' 仮上げの主帳票に共通の形（A4 横）：表題と日付、設計条件・検討結果の行、表の列見出し、
''' 鉄塔行と径間行の 2 つのサブレポート、ページ番号。行と列見出しは各帳票が足す
''' </summary>
Public Class ARptKariage
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Both constants are in inches, the unit used by the page settings below, where 0.3937008 is
    ''' one centimetre.
    ''' </summary>
    Private Const LEFT_MARGIN As Single = 0.3F
    Private Const ROW_HEIGHT As Single = 0.22F

    ''' <summary>
    ''' The group starts at 0.1 tall as top padding. AddRow grows it by one row height for each
    ''' call.
    ''' </summary>
    Private ReadOnly _rows As New GroupHeader With {.Name = "GroupHeader1", .Height = 0.1F}
    ''' <summary>
    ''' RepeatStyle.OnPage repeats the column headings at the top of every page the tables run onto.
    ''' </summary>
    Private ReadOnly _columns As New GroupHeader With {.Name = "GroupHeader2", .Height = 0.3F, .RepeatStyle = RepeatStyle.OnPage}
    Private ReadOnly _time As New TextBox With {.Name = "txtTime", .Left = 8.2F, .Top = 0.4F, .Width = 2.7F, .Height = 0.25F, .Style = "text-align: right; "}
    ''' <summary>鉄塔行のサブレポート</summary>
    Protected ReadOnly SubReport1 As New SubReport With {.Name = "SubReport1", .Width = 10.9F, .Height = 0.25F}
    ''' <summary>径間行のサブレポート</summary>
    Protected ReadOnly SubReport2 As New SubReport With {.Name = "SubReport2", .Top = 0.3F, .Width = 10.9F, .Height = 0.25F}

    Protected Sub New(ByVal midTitle As String)
        Dim header As New PageHeader With {.Name = "PageHeader", .Height = 0.7F}
        header.Controls.AddRange(New ARControl() {
            New TextBox With {.Name = "txtMainTitle", .Text = "架線施工設計計算・仮上げ", .Width = 10.9F, .Height = 0.3F,
                              .Style = "text-align: center; font-size: 14pt; font-weight: bold; "},
            New Line With {.Name = "Line1", .Top = 0.32F, .Width = 10.9F, .X2 = 10.9F, .Y1 = 0.32F, .Y2 = 0.32F},
            New TextBox With {.Name = "txtMidTitle", .Text = midTitle, .Top = 0.4F, .Width = 8.0F, .Height = 0.25F,
                              .Style = "font-size: 12pt; font-weight: bold; "},
            _time})

        ' CanShrink lets the detail collapse to the height its two subreports actually need.
        Dim detail As New Detail With {.Name = "Detail", .Height = 0.6F, .CanShrink = True}
        detail.Controls.AddRange(New ARControl() {SubReport1, SubReport2})

        Dim footer As New PageFooter With {.Name = "PageFooter", .Height = 0.25F}
        ' txtPageNo keeps a running page count, which gives the current page, and txtPageNoAll
        ' gives the total. Together they print as n / total, centred near the middle of the page.
        footer.Controls.AddRange(New ARControl() {
            New TextBox With {.Name = "txtPageNo", .Left = 4.25F, .Width = 1.1F, .Height = 0.2F, .Style = "text-align: right; ",
                              .SummaryType = SummaryType.PageCount, .SummaryRunning = SummaryRunning.All},
            New TextBox With {.Name = "TextBox136", .Text = "/", .Left = 5.36F, .Width = 0.2F, .Height = 0.2F},
            New TextBox With {.Name = "txtPageNoAll", .Left = 5.56F, .Width = 1.1F, .Height = 0.2F, .SummaryType = SummaryType.PageCount}})

        ' Sections print in the order they are added: title, condition rows, column headings,
        ' tables, footer.
        Sections.Add(header)
        Sections.Add(_rows)
        Sections.Add(_columns)
        Sections.Add(detail)
        Sections.Add(footer)

        PageSettings.DefaultPaperSize = False
        PageSettings.Margins.Top = 0.3937008F
        PageSettings.Margins.Bottom = 0.3937008F
        PageSettings.Margins.Left = 0.3937008F
        PageSettings.Margins.Right = 0.3937008F
        PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        ' A4 landscape is about 11.69 inches wide. Minus two 0.39-inch margins, that leaves about
        ' 10.90, the width every full-width control above uses.
        PrintWidth = 10.90158F
    End Sub

    Private Sub ARptKariage_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        _time.Text = ClsMy.DateTimeJpn()
    End Sub

    ''' <summary>
    ''' 設計条件・検討結果の 1 行（見出しと値）。見出しが Nothing なら値だけを行いっぱいに
    ''' </summary>
    Protected Sub AddRow(ByVal caption As String, ByVal value As String)
        ' Each row goes at the current bottom of the group. Starting from 0.1, the first row sits
        ' at 0.1 and the second at 0.32.
        Dim top As Single = _rows.Height
        If caption Is Nothing Then
            ' Control names use the running control count, so they stay unique. A captioned row
            ' adds two boxes, for example txtRow0 and txtRow1.
            _rows.Controls.Add(New TextBox With {.Name = "txtRow" & _rows.Controls.Count, .Text = value, .Left = LEFT_MARGIN, .Top = top, .Width = 10.6F, .Height = 0.2F})
        Else
            _rows.Controls.Add(New TextBox With {.Name = "txtRow" & _rows.Controls.Count, .Text = caption, .Left = LEFT_MARGIN, .Top = top, .Width = 3.6F, .Height = 0.2F})
            _rows.Controls.Add(New TextBox With {.Name = "txtRow" & _rows.Controls.Count, .Text = value, .Left = 4.0F, .Top = top, .Width = 6.9F, .Height = 0.2F})
        End If
        _rows.Height = top + ROW_HEIGHT
    End Sub

    ''' <summary>
    ''' 設計条件の行（captions の順）
    ''' </summary>
    Protected Sub AddConditions(ByVal frmMain As FrmKariageMain, ByVal printTani As Boolean, ByVal ParamArray captions() As String)
        ' Only the first row of each condition table is read, so an empty table throws before any
        ' row is added.
        Dim rowS01 As DataRow = frmMain.DtS01.Rows(0)
        Dim rowS02 As DataRow = frmMain.DtS02.Rows(0)
        Dim rowPL As DataRow = CType(rowS01("電力線"), DataRow)
        ' Every entry is built on each call, whether or not it was requested. So every column
        ' named here must exist, including both the SI and CGS tension columns, because MyIIF
        ' evaluates both arguments.
        Dim texts As New Dictionary(Of String, String) From {
            {"使用金車重量", rowS01("使用金車重量").ToString & " [kg]"},
            {"作業員重量", rowS01("作業員重量").ToString & " [kg]"},
            {"電力線重量および種別", String.Format("{0:0.00##}", rowPL("重量")) & " [kg/m] 【" & rowPL("合成種別名").ToString & "】"},
            {"同時仮上げ条数", (Convert.ToInt32(rowS01("同時仮上げ条数")) + 1).ToString & " [条]"},
            {"金車コードの安全率", rowS01("金車コードの安全率").ToString},
            {"仮上げアーム", frmMain.KariageArm},
            {"仮上げ方向", frmMain.KariageHoukou},
            {"仮上げ開始径間番号", rowS02("仮上げ開始径間番号").ToString},
            {"観測径間番号", rowS02("仮上げ時(後)観測径間番号").ToString},
            {"観測径間緊線張力", ClsMy.MyIIF(printTani, String.Format("{0:0.00} [kN]", rowS02("仮上げ径間緊線張力_SI")),
                                                       String.Format("{0:0} [kgf]", rowS02("仮上げ径間緊線張力_CGS")))},
            {"観測温度", rowS02("観測温度").ToString & " [℃]"},
            {"仮上げ張力/緊線張力", rowS02("仮上げ張力/緊線張力").ToString},
            {"金車抵抗係数", rowS02("仮上げ時(後)金車抵抗係数").ToString}}
        For Each caption As String In captions
            ' Captions print in the order given. A caption missing from the dictionary throws
            ' KeyNotFoundException.
            AddRow(caption, texts(caption))
        Next
    End Sub

    ''' <summary>
    ''' 表の列見出し。列はサブレポートの列の左端に並び、幅は次の列まで（最後の列は 2 インチ）
    ''' </summary>
    Protected Sub SetColumns(ByVal texts() As String, ByVal lefts() As Single)
        For i As Integer = 0 To texts.Length - 1
            ' Each width runs to the next left edge, and the last column gets a fixed 2 inches.
            ' For example, lefts 0.34 and 0.99 give a first width of 0.65.
            Dim width As Single = If(i < texts.Length - 1, lefts(i + 1) - lefts(i), 2.0F)
            _columns.Controls.Add(New TextBox With {.Name = "txtColumn" & i, .Text = texts(i), .Left = lefts(i), .Width = width, .Height = 0.3F,
                                                    .Style = "text-align: center; "})
        Next
    End Sub

    ''' <summary>
    ''' 鉄塔行のデータソース：D場、各鉄塔、E場（径間数 + 1 行）。
    ''' values は (D) から (E) までの同じ行並びの表で、formats の列をその書式の文字列にする
    ''' </summary>
    Protected Shared Function TowerSource(ByVal dtKariage As DataTable, ByVal dtHoseiH As DataTable, ByVal values As DataTable,
                                ByVal formats As Dictionary(Of String, String)) As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("鉄塔番号", GetType(String))
        dt.Columns.Add("θ(°')", GetType(String))
        dt.Columns.Add("TdhHoseiH", GetType(String))
        For Each col As String In formats.Keys
            dt.Columns.Add(col, GetType(String))
        Next

        ' last equals the support-row count, so the loop makes last + 1 rows, with D場 at 0 and E場
        ' at last.
        Dim last As Integer = dtHoseiH.Rows.Count
        For i As Integer = 0 To last
            Dim dr As DataRow = dt.Rows.Add()
            If i = 0 Then
                dr("TdhHoseiH") = "0.0"
            Else
                ' The E場 row also takes the last support row's correction, while D場 prints a fixed
                ' 0.0.
                dr("TdhHoseiH") = ClsMy.StringSignPlus(dtHoseiH.Rows(i - 1)("TdhHoseiH").ToString)
            End If

            If i = 0 OrElse i = last Then
                dr("鉄塔番号") = ClsMy.MyIIF(i = 0, "D場", "E場")
                dr("θ(°')") = "―― ――"
                For Each col As String In formats.Keys
                    dr(col) = "―――"
                Next
            Else
                ' The tower tables are read at i - 1 but values at i. For example, 3 support rows
                ' give D場, towers from dtKariage rows 0 and 1 with values rows 1 and 2, then E場.
                dr("鉄塔番号") = dtKariage.Rows(i - 1)("鉄塔番号")
                ' The {0,2} format pads degrees and minutes to two characters, so 5 and 7 print as
                ' " 5° 7'".
                dr("θ(°')") = String.Format("{0,2}", dtKariage.Rows(i - 1)("θ(°)")) & "°" &
                              String.Format("{0,2}", dtKariage.Rows(i - 1)("θ(’)")) & "'"
                For Each col As String In formats.Keys
                    ' Every value column goes through its own format string, so the table's
                    ' columns are all text.
                    dr(col) = String.Format(formats(col), values.Rows(i)(col))
                Next
            End If
        Next
        Return dt
    End Function

    ''' <summary>
    ''' 径間行のデータソース：No、S と、各列（径間ごとの表の列）を format の文字列にしたもの
    ''' </summary>
    Protected Shared Function SpanSource(ByVal dtKariage As DataTable, ByVal format As String, ByVal ParamArray columns() As DataColumn) As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("No", GetType(Integer))
        dt.Columns.Add("S", GetType(Decimal))
        For Each col As DataColumn In columns
            dt.Columns.Add(col.ColumnName, GetType(String))
        Next

        ' The table has one row per dtKariage row. Each extra column is read from its own table at
        ' that index, so each such table needs at least as many rows as dtKariage.
        For i As Integer = 0 To dtKariage.Rows.Count - 1
            Dim dr As DataRow = dt.Rows.Add(dtKariage.Rows(i)("No"), dtKariage.Rows(i)("S"))
            For Each col As DataColumn In columns
                ' col.Table is the table the column belongs to, which lets columns from different
                ' tables share one span row.
                dr(col.ColumnName) = String.Format(format, col.Table.Rows(i)(col))
            Next
        Next
        Return dt
    End Function

    ''' <summary>
    ''' 書式の表：各列に同じ書式
    ''' </summary>
    Protected Shared Function SameFormat(ByVal format As String, ByVal ParamArray columns() As String) As Dictionary(Of String, String)
        ' ToDictionary throws if a column name is repeated.
        Return columns.ToDictionary(Function(col) col, Function(col) format)
    End Function

    ''' <summary>
    ''' 荷重の書式（kN は小数 4 桁、kgf は 2 桁）
    ''' </summary>
    Protected Shared Function LoadFormat(ByVal printTani As Boolean) As String
        ' The field is 8 characters wide in both units, with kN at four decimals and kgf at two,
        ' for example "  3.1416" against "  314.16".
        Return ClsMy.MyIIF(printTani, "{0,8:0.0000}", "{0,8:0.00}")
    End Function

    ''' <summary>
    ''' 検討一覧：腕金に加わる垂直荷重の最大値とその鉄塔
    ''' </summary>
    Protected Shared Function TUSKResult(ByVal printTani As Boolean) As String
        Dim dt As DataTable = FrmK_KTUSK.IstFrmK_KTUSK(printTani)
        Dim i As Integer = ClsMy.ScopeMaxValueIndex(dt.Columns("V"), True)
        ' Trim removes the padding from the 8-wide format, so "  3.1416" prints as "3.1416".
        Return "Vmax = " & String.Format(LoadFormat(printTani), dt.Rows(i)("V")).Trim & ClsMy.MyIIF(printTani, " [kN]", " [kgf]") &
               " （No." & dt.Rows(i)("鉄塔番号").ToString & "）"
    End Function

    ''' <summary>
    ''' 検討一覧：金車台付けロープとその安全率
    ''' </summary>
    Protected Shared Function KDRTResult(ByVal frmMain As FrmKariageMain, ByVal printTani As Boolean) As String
        ' The kN data is in row 1 and the kgf data in row 0, so the table needs at least two rows.
        Dim row As DataRow = FrmK_KKDRT.IstFrmK_KKDRT.DtAnritsuData.Rows(ClsMy.MyIIF(printTani, 1, 0))
        ' The safety factor is printed next to the required value from DtS01 as text, followed by
        ' a fixed OK.
        Return row("金車台付けロープ(安)").ToString & "  Gmax = " & row("最大金車台付けロープ張力(安)").ToString & ClsMy.MyIIF(printTani, " [kN]", " [kgf]") &
               "  sf = " & row("金車台付けロープ安全率(安)").ToString & " ≧ " & frmMain.DtS01.Rows(0)("金車コードの安全率").ToString & " ---------- OK"
    End Function

    ''' <summary>
    ''' 検討一覧の値の表（列は Object、行数は rowCount）
    ''' </summary>
    Protected Shared Function ResultTable(ByVal rowCount As Integer, ByVal ParamArray columns() As String) As DataTable
        Dim values As New DataTable
        For Each col As String In columns
            ' Object columns accept values of any type from the copied study tables. Cells that
            ' are never copied stay DBNull.
            values.Columns.Add(col, GetType(Object))
        Next
        For i As Integer = 1 To rowCount
            values.Rows.Add()
        Next
        Return values
    End Function

    ''' <summary>
    ''' 検討一覧：検討した表の列を values（同じ行並び）へ写す
    ''' </summary>
    Protected Shared Sub CopyColumns(ByVal values As DataTable, ByVal dt As DataTable, ByVal ParamArray columns() As String)
        ' The loop runs over the source table's rows, so values must have at least as many rows.
        ' Columns named here must exist in both tables.
        For i As Integer = 0 To dt.Rows.Count - 1
            For Each col As String In columns
                values.Rows(i)(col) = dt.Rows(i)(col)
            Next
        Next
    End Sub

End Class
