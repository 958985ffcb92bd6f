' Fills an ActiveReports report of loads after the temporary lift, in kN or kgf according to a
' unit flag read from the main input form when the report is constructed. On ReportStart it writes
' the unit-dependent labels, copies conductor specs and rope safety-factor figures from tables
' held by shared form instances, and then builds two string tables. Those tables are handed to two
' subreports. MakeSourceDt adds columns each time it runs, so the body tables must be built
' exactly once per report instance.
Option Strict On

Imports Cls
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ARptKDRT_Aft
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Body table for subreport 1: all columns hold preformatted strings, one row per point from
    ''' the D場 end to the E場 end; the columns are created in MakeSourceDt.
    ''' </summary>
    Private _dtSource1 As DataTable = New DataTable
    ''' <summary>
    ''' Span table for subreport 2: one row per span, with number, span value S and formatted TF.
    ''' </summary>
    Private _dtSource2 As DataTable = New DataTable

    Public Sub New()

        ' この呼び出しは、コンポーネント デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _IstFrmMain = FrmKariageMain.IstFrmKariageMain
        _IstFrmKKDRT = FrmK_KKDRT.IstFrmK_KKDRT
        ' True selects the SI path (kN labels, four-decimal formats, row 1 of the safety-factor
        ' table); False selects the kgf path (two decimals, row 0).
        _printTani = _IstFrmKKDRT.PrintTani

    End Sub

    Private Sub ARptKDRT_Aft_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        txtTime.Text = ClsMy.DateTimeJpn()

        If _printTani Then
            txtV.Text = "V ： 仮上げ後垂直荷重 [kN]・・・・・・・・・・・・・・・・・（a）"
            txtH.Text = "H ： 仮上げ後水平横荷重 [kN]・・・・・・・・・・・・・・・・（b）"
            txtG.Text = "G ： 仮上げ後金車台付けロープ張力 [kN]・・・・・・・・・・・（c）"
            txtColumnTkf.Text = "Tkf(kN)"
            txtColumnV.Text = "V(kN)"
            txtColumnH.Text = "H(kN)"
            txtColumnG.Text = "G(kN)"
        Else
            txtV.Text = "V ： 仮上げ後垂直荷重 [kgf]・・・・・・・・・・・・・・・・・（a）"
            txtH.Text = "H ： 仮上げ後水平横荷重 [kgf]・・・・・・・・・・・・・・・・（b）"
            txtG.Text = "G ： 仮上げ後金車台付けロープ張力 [kgf]・・・・・・・・・・・（c）"
            txtColumnTkf.Text = "Tkf(kgf)"
            txtColumnV.Text = "V(kgf)"
            txtColumnH.Text = "H(kgf)"
            txtColumnG.Text = "G(kgf)"
        End If

        ' Both tables must contain at least one row, or Rows(0) throws.
        Dim rowS01 As DataRow = _IstFrmMain.DtS01.Rows(0)
        Dim rowS02 As DataRow = _IstFrmMain.DtS02.Rows(0)

        '仮上げ作業時の風速
        txtWindValue.Text = FrmKSAft.IstFrmAft.WindPre.ToString & Space(1) & "[m/sec]"

        '電力線仕様
        Dim rowPL As DataRow = CType(_IstFrmMain.DtS01.Rows(0)("電力線"), DataRow)

        '仮上げ方向
        txtKariageArmValue.Text = _IstFrmMain.KariageArm
        txtKariageHoukouValue.Text = _IstFrmMain.KariageHoukou

        '仮上げ開始径間番号
        txtStartKeikanNoValue.Text = rowS02("仮上げ開始径間番号").ToString

        '電力線重量および種別
        txtPlWeightValueAndKindValue.Text = _
              String.Format("{0:0.00##}", rowPL("重量")) & Space(1) & "[kg/m] 【" & _
             rowPL("合成種別名").ToString & "】"
        ' "0.00##" keeps two to four decimals, for example 1.5 becomes "1.50" and 1.23456 becomes
        ' "1.2346".
        txtPlDanMensekiValue.Text = _
            String.Format("{0:0.00##}", rowPL("合計断面積")) & Space(1) & "[mm²]"
        txtPlGaikeiValue.Text = _
           String.Format("{0:0.00##}", rowPL("直径")) & Space(1) & "[mm]"
        '電力線弾性係数単位変換
        If _printTani Then
            txtPlDanseiKeisuuValue.Text = _
               String.Format("{0:0.00##}", rowPL("弾性係数_SI")) _
               & Space(1) & "[kN/mm²]"
        Else
            txtPlDanseiKeisuuValue.Text = _
               String.Format("{0:0.00##}", rowPL("弾性係数_CGS")) _
               & Space(1) & "× 10³ [kgf/mm²]"
        End If

        '条数、使用金車重量
        txtJyousuuValue.Text = _
            rowS01("同時仮上げ条数").ToString.Replace("1", "2").Replace("0", "1") & _
            Space(1) & "[条]"
        txtKinsyaWeightValue.Text = _
            rowS01("使用金車重量").ToString & Space(1) & "[kg]"

        '金車台付けロープの安全率
        txtKinshaCodeSafe.Text = rowS01("金車コードの安全率").ToString

        '電線風圧
        If _printTani Then
            ' The SI wind pressure is printed with one decimal and the kgf value with two.
            txtPlHuuatsuValue.Text = _
                "　　　　　　　電線風圧 ： Ww = 100 ・ D ―― × 10  = " & String.Format("{0:0.0}", ClsCalc.PLHuuatsu(_printTani)) & Space(1) & _
                "[N/m]"
        Else
            txtPlHuuatsuValue.Text = _
               "　　　　　　　電線風圧 ： Ww = 100 ・ D ―― × 10  = " & String.Format("{0:0.00}", ClsCalc.PLHuuatsu(_printTani)) & Space(1) & _
               "[kgf/m]"
        End If

        '【金車台付けロープ】
        Dim rowAnritsuData As DataRow
        If _printTani Then
            ' The SI figures are read from row 1 and the kgf figures from row 0, so this table
            ' needs at least two rows.
            rowAnritsuData = _IstFrmKKDRT.DtAnritsuData.Rows(1)
            '種目名称
            txtDRopeKindValue.Text = rowAnritsuData("金車台付けロープ(安)").ToString
            'xkN ――― (ⅰ)
            txtDRopeSKajyuuValue.Text = rowAnritsuData("金車台付けロープの切断荷重(安)").ToString & Space(1) & "[kN]"
            '最大金車台付けロープ張力 T
            txtDRopeTValue.Text = rowAnritsuData("最大金車台付けロープ張力(安)").ToString & Space(1) & "[kN]"
            '/xkN/?≧?xx.x	OK
            txtAnritsuValue.Text = rowAnritsuData("金車台付けロープ安全率(安)").ToString & _
                Space(1) & "≧" & Space(1) & rowS01("金車コードの安全率").ToString & " ---------- OK"
        Else
            rowAnritsuData = _IstFrmKKDRT.DtAnritsuData.Rows(0)
            '種目名称
            txtDRopeKindValue.Text = rowAnritsuData("金車台付けロープ(安)").ToString
            'xkN ――― (ⅰ)
            txtDRopeSKajyuuValue.Text = rowAnritsuData("金車台付けロープの切断荷重(安)").ToString & Space(1) & "[kgf]"
            '最大金車台付けロープ張力 T
            txtDRopeTValue.Text = rowAnritsuData("最大金車台付けロープ張力(安)").ToString & Space(1) & "[kgf]"
            '/xkN/?≧?xx.x	OK
            txtAnritsuValue.Text = rowAnritsuData("金車台付けロープ安全率(安)").ToString & _
                Space(1) & "≧" & Space(1) & rowS01("金車コードの安全率").ToString & " ---------- OK"
        End If
        '最大金車台付けロープ張力発生鉄塔
        Dim maxIndex As Integer = ClsMy.ScopeMaxValueIndex(FrmK_KKDRT.IstFrmK_KKDRT(_printTani).Columns("G"), True)
        ' The index comes from column G of the same unit-specific table used for the body rows,
        ' and that row's 鉄塔番号 names the tower.
        txtMaxKinsyaDRopeValue.Text = "No." & FrmK_KKDRT.IstFrmK_KKDRT(_printTani).Rows(maxIndex)("鉄塔番号").ToString

        '本文印字用ソース作成
        MakeSourceDt()
        '本文サブレポート貼り付け
        SubReportAdd()

    End Sub

    Private Sub MakeSourceDt()

        ' This indexer and the other per-unit sources return the table matching _printTani,
        ' keeping every printed number in one unit system.
        Dim dtS01 As DataTable = _IstFrmMain(_printTani)
        Dim dtShijiten_H As DataTable = _IstFrmMain.DtShijitenHosei
        Dim dtKKDRT As DataTable = FrmK_KKDRT.IstFrmK_KKDRT(_printTani)
        Dim dtTF As DataTable = ClsCalc.dtTF(_printTani)

        ' A second call would add duplicate column names, which DataColumnCollection rejects.
        _dtSource1.Columns.Add("鉄塔番号", GetType(String))
        _dtSource1.Columns.Add("θ(°')", GetType(String))
        _dtSource1.Columns.Add("TdhHoseiH", GetType(String))
        _dtSource1.Columns.Add("V", GetType(String))
        _dtSource1.Columns.Add("H", GetType(String))
        _dtSource1.Columns.Add("G", GetType(String))
        _dtSource1.Columns.Add("備考", GetType(String))

        _dtSource2.Columns.Add("No", GetType(Integer))
        _dtSource2.Columns.Add("S", GetType(Decimal))
        _dtSource2.Columns.Add("TF", GetType(String))

        ' The upper bound is inclusive, giving Count+1 body rows. For example, with 3 correction
        ' rows: row 0 is D場, rows 1–2 are towers from dtS01 rows 0–1, and row 3 is E場.
        For i As Integer = 0 To dtShijiten_H.Rows.Count

            _dtSource1.Rows.Add()

            '鉄塔番号
            If i = 0 Then
                _dtSource1.Rows(i)("鉄塔番号") = "D場"
            ElseIf i = dtShijiten_H.Rows.Count Then
                _dtSource1.Rows(i)("鉄塔番号") = "E場"
            Else
                _dtSource1.Rows(i)("鉄塔番号") = dtS01.Rows(i - 1)("鉄塔番号")
            End If

            'TdhHoseiH(変更を逐次反映)
            If i = 0 Then
                ' The D場 end has no preceding correction row, so it gets a fixed "0.0"; every
                ' later row, including E場, takes correction row i-1.
                _dtSource1.Rows(i)("TdhHoseiH") = "0.0"
            Else
                _dtSource1.Rows(i)("TdhHoseiH") = ClsMy.StringSignPlus(dtShijiten_H.Rows(i - 1)("TdhHoseiH").ToString)
            End If

            'すべて
            If i > 0 AndAlso i < dtShijiten_H.Rows.Count Then
                '径間角θ
                _dtSource1.Rows(i)("θ(°')") = _
                    String.Format("{0,2}", dtS01.Rows(i - 1)("θ(°)")) & _
                    "°" & _
                    String.Format("{0,2}", dtS01.Rows(i - 1)("θ(’)")) & _
                    "'"
                '垂直荷重/水平横荷重/金車台付けロープ張力
                _dtSource1.Rows(i)("V") = _
                String.Format(ClsMy.MyIIF(_printTani, "{0,8:0.0000}", "{0,8:0.00}"), dtKKDRT.Rows(i)("V"))
                ' A width of 8 right-aligns the values in the column, e.g. 12.3 becomes " 12.3000"
                ' in SI. V, H and G use dtKKDRT row i rather than i-1, so that table's row 0 is
                ' not printed here.
                _dtSource1.Rows(i)("H") = _
                String.Format(ClsMy.MyIIF(_printTani, "{0,8:0.0000}", "{0,8:0.00}"), dtKKDRT.Rows(i)("H"))
                _dtSource1.Rows(i)("G") = _
                String.Format(ClsMy.MyIIF(_printTani, "{0,8:0.0000}", "{0,8:0.00}"), dtKKDRT.Rows(i)("G"))
            Else
                ' Both end rows show dashes instead of angle and load values.
                _dtSource1.Rows(i)("θ(°')") = "―― ――"
                _dtSource1.Rows(i)("V") = "―――"
                _dtSource1.Rows(i)("H") = "―――"
                _dtSource1.Rows(i)("G") = "―――"
            End If

            ' Starting at i=1 lines span row i-1 up with dtS01 and dtTF row i-1. This yields
            ' exactly Count span rows, so those tables need at least that many rows.
            If i > 0 Then
                _dtSource2.Rows.Add()
                'No.
                _dtSource2.Rows(i - 1)("No") = dtS01.Rows(i - 1)("No")
                'S
                _dtSource2.Rows(i - 1)("S") = dtS01.Rows(i - 1)("S")
                'TDh
                _dtSource2.Rows(i - 1)("TF") = _
                    String.Format(ClsMy.MyIIF(_printTani, "{0,8:0.0000}", "{0,8:0.00}"), dtTF.Rows(i - 1)("TF"))
            End If

        Next

    End Sub

    ''' <summary>
    ''' Each subreport receives its table through its constructor, so this must run after
    ''' MakeSourceDt has filled both tables.
    ''' </summary>
    Private Sub SubReportAdd()
        '   ・径間データのサブレポートをセット
        Me.ARptKDRT_Aft_Sub1.Report = New ARptKDRT_Aft_Sub1(_dtSource1)
        Me.ARptKDRT_Aft_Sub2.Report = New ARptKDRT_Aft_Sub2(_dtSource2)

    End Sub

End Class
