' Fills an ActiveReports report with a grid of per-tower results. When the report starts,
' MakeSourceDt turns the result tables into per-record source tables of preformatted strings and
' builds the tower-number header list, Setting sizes txtPosition3 from that list, and a progress
' dialog is shown. Each FetchData call then writes one record, chosen by _fetchCount, into the
' numbered detail text boxes and advances the count until all _dtSylerex.Rows.Count + 1 records
' are printed, then closes the dialog. MakeSourceDt must run before Setting and before the first
' fetch, since both read what it fills.
Option Strict Off
Option Explicit On

Imports Cls.ClsCH
Imports Cls.ClsKS
Imports Cls.ClsMy
Imports Cls.ClsSg
Imports Cls.ClsZoom
Imports DataDynamics.ActiveReports

Partial Public Class ArptKS_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '印刷する表データ



    Private Sub ARptKS_Sub3_FetchData(ByVal sender As System.Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        ' With N = _dtSylerex.Rows.Count there are N + 1 records, one per source-table row built
        ' in MakeSourceDt, and _fetchCount is both the record number and that row index. Once it
        ' reaches N + 1 this block is skipped, EOF is not cleared and the report stops asking for
        ' records.
        If _fetchCount < _dtSylerex.Rows.Count + 1 Then

            ' Clearing EOF tells ActiveReports that this call supplied a record, so the detail
            ' section is printed.
            eArgs.EOF = False

            ' Shows the one-based record number as two digits in the progress dialog, whose total
            ' was set to N + 1 in ReportStart.
            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))

            Dim index As String

            ' Walks all N + 3 wide columns; control names are one-based, so column i fills the
            ' controls ending in i + 1, e.g. i = 0 fills txtV01 and i = 9 fills txtV10.
            For i As Integer = 0 To _dtSylerex.Rows.Count + 2

                index = String.Format("{0:00}", i + 1)

                '最初に鉄塔番号を記録
                If _fetchCount = 0 Then
                    ' Tower numbers are the same for every record, so they are written only on the
                    ' first fetch and not rewritten afterwards.
                    CType(Me.Detail.Controls("txtTNo" & index), TextBox).Text = _AryTettouNo(i).ToString
                End If

                ' Each cell is right-aligned to width 5. Cells MakeSourceDt never filled, such as
                ' column 0 or every cell of a group whose KentouEnd flag was false, hold DBNull,
                ' whose ToString is empty, so they print as five spaces.
                CType(Me.Detail.Controls("txtV" & index), TextBox).Text = String.Format("{0,5}", _dtVSource.Rows(_fetchCount).Item(i).ToString())           'V
                CType(Me.Detail.Controls("txtG" & index), TextBox).Text = String.Format("{0,5}", _dtGSource.Rows(_fetchCount).Item(i).ToString())           'G
                CType(Me.Detail.Controls("txtE" & index), TextBox).Text = String.Format("{0,5}", _dtESource.Rows(_fetchCount).Item(i).ToString())           'E
                ' Ad, Ae, A and F pass through StringSignPlus before padding; V, G and E do not.
                CType(Me.Detail.Controls("txtAd" & index), TextBox).Text = String.Format("{0,5}", StringSignPlus(_dtAdSource.Rows(_fetchCount).Item(i).ToString()))      'Ad
                CType(Me.Detail.Controls("txtAe" & index), TextBox).Text = String.Format("{0,5}", StringSignPlus(_dtAeSource.Rows(_fetchCount).Item(i).ToString()))      'Ae
                CType(Me.Detail.Controls("txtA" & index), TextBox).Text = String.Format("{0,5}", StringSignPlus(_dtASource.Rows(_fetchCount).Item(i).ToString()))       'A
                CType(Me.Detail.Controls("txtF" & index), TextBox).Text = String.Format("{0,5}", StringSignPlus(_dtFiSource.Rows(_fetchCount).Item(i).ToString()))      'F(i)
                Select Case i
                    ' T, Dip and L are written only for i below N, matching the N columns those
                    ' tables were given in MakeSourceDt; indexing further would fail.
                    Case 0 To _dtSylerex.Rows.Count - 1
                        CType(Me.Detail.Controls("txtT" & index), TextBox).Text = String.Format("{0,5}", _dtTSource.Rows(_fetchCount).Item(i).ToString())     'T(i)
                        CType(Me.Detail.Controls("txtDip" & index), TextBox).Text = String.Format("{0,5}", _dtDipSource.Rows(_fetchCount).Item(i).ToString())   'Dip(i)
                        CType(Me.Detail.Controls("txtL" & index), TextBox).Text = String.Format("{0,5}", _dtLSource.Rows(_fetchCount).Item(i).ToString())       'L(i)
                End Select

                ' The label does not depend on i, so all three end up as, e.g., "(3)" for the
                ' third record.
                Me.txtJyoutaiNo.Text = "(" & CStr(_fetchCount + 1) & ")"
                Me.txtJyoutaiNo2.Text = "(" & CStr(_fetchCount + 1) & ")"
                Me.txtJyoutaiNo3.Text = "(" & CStr(_fetchCount + 1) & ")"

            Next i

            ' Each of the three position boxes covers one band of records: records 0 to 20 put
            ' CwPos(_fetchCount) in the first box and CwPosAllHiki in the others; records 21 to 40
            ' put CwPosAllTsuke first and CwPos(_fetchCount - 20) second, e.g. record 25 uses
            ' CwPos(5); records from 41 use CwPos(_fetchCount - 40) in the third box.
            If _fetchCount < 21 Then
                '１行目
                Me.txtPosition.Text = CwPos(_fetchCount)
                Me.txtPosition2.Text = CwPosAllHiki
                Me.txtPosition3.Text = CwPosAllHiki
            ElseIf _fetchCount < 41 Then
                Me.txtPosition.Text = CwPosAllTsuke
                Me.txtPosition2.Text = CwPos(_fetchCount - 20)
                Me.txtPosition3.Text = CwPosAllHiki
            Else
                Me.txtPosition.Text = CwPosAllTsuke
                Me.txtPosition2.Text = CwPosAllTsuke
                Me.txtPosition3.Text = CwPos(_fetchCount - 40)
            End If

            ' Moves to the next source row; the next call compares this against N + 1 to decide
            ' whether another record exists.
            _fetchCount += 1

        End If

        ' EOF is cleared only inside the block above, so on the call after the last record it
        ' arrives here unchanged; when it is True the dialog opened in ReportStart is closed.
        If eArgs.EOF = True Then
            dlgWait.IstDialogWait.CloseDlg()
        End If

    End Sub

    ''' <summary>
    ''' Runs before any FetchData: the source tables and tower list must exist before Setting reads
    ''' the list, and the dialog total of N + 1 matches the number of records FetchData supplies.
    ''' </summary>
    Private Sub ARptKS_Sub3_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart


        MakeSourceDt()
        Setting()

        Dim dlg As New dlgWait(_dtSylerex.Rows.Count + 1)
        ' FreeText and the later progress and close calls go through the shared
        ' dlgWait.IstDialogWait rather than the local dlg.
        dlgWait.IstDialogWait.FreeText = "検討結果一覧を生成中"
        dlg.Show()

    End Sub

    ''' <summary>
    ''' 縦位置合わせ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Setting()

        Dim index As String
        Dim WLeft As Single

        ' The list's count is the number of header columns and so the suffix of the last
        ' tower-number control, e.g. 45 entries gives txtTNo45; it must already have been filled
        ' by MakeSourceDt.
        Dim max As Integer = _AryTettouNo.Count

        index = String.Format("{0:00}", max)

        WLeft = CType(Me.Detail.Controls("txtTNo" & index), TextBox).Location.X

        ' Setting the width to that control's X makes the third position box end where the last
        ' column begins.
        Me.txtPosition3.Width = WLeft

    End Sub

    ''' <summary>
    ''' Builds transposed, preformatted copies of the result tables: source row j holds column j of
    ''' each result table, one row per report record. Source columns are shifted so the towers at i
    ''' = 20 and i = 40 each fill two adjacent columns, matching the entries duplicated in
    ''' _AryTettouNo.
    ''' </summary>
    Private Sub MakeSourceDt()

        ' The seven full-width tables get N + 3 columns (0 to N + 2): N + 1 positions for i = 0 to
        ' N plus the two duplicated towers. T, Dip and L get only the N columns for i = 0 to N -
        ' 1.
        For i As Integer = 0 To _dtSylerex.Rows.Count + 2
            _dtVSource.Columns.Add(i.ToString)
            _dtGSource.Columns.Add(i.ToString)
            _dtESource.Columns.Add(i.ToString)
            _dtAdSource.Columns.Add(i.ToString)
            _dtAeSource.Columns.Add(i.ToString)
            _dtASource.Columns.Add(i.ToString)
            _dtFiSource.Columns.Add(i.ToString)
            Select Case i
                Case 0 To _dtSylerex.Rows.Count - 1
                    _dtTSource.Columns.Add(i.ToString)
                    _dtDipSource.Columns.Add(i.ToString)
                    _dtLSource.Columns.Add(i.ToString)
            End Select
        Next i

        ' N + 1 rows, j = 0 to N, one per record; each result table is read by column j, so it
        ' needs at least N + 1 columns.
        For j As Integer = 0 To _dtSylerex.Rows.Count
            _dtVSource.Rows.Add()
            _dtGSource.Rows.Add()
            _dtESource.Rows.Add()
            _dtAdSource.Rows.Add()
            _dtAeSource.Rows.Add()
            _dtASource.Rows.Add()
            _dtFiSource.Rows.Add()
            _dtTSource.Rows.Add()
            _dtDipSource.Rows.Add()
            _dtLSource.Rows.Add()
            For i As Integer = 0 To _dtSylerex.Rows.Count
                ' Tower numbers are collected only while j = 0: position 0 becomes "(D)", position
                ' N becomes "(E)", and positions 1 to N - 1 take 鉄塔番号 from _dtSylerex row i - 1,
                ' so the last _dtSylerex row gives no tower number.
                If j = 0 AndAlso i = 0 Then
                    _AryTettouNo.Add("(D)")
                Else
                    If j = 0 AndAlso i = _dtSylerex.Rows.Count Then
                        _AryTettouNo.Add("(E)")
                    Else
                        If j = 0 Then
                            '20,40行目
                            If i = 20 OrElse i = 40 Then
                                ' Added twice so the list stays aligned with the value columns,
                                ' where i = 20 fills columns 20 and 21 and i = 40 fills 41 and 42.
                                _AryTettouNo.Add(_dtSylerex.Rows(i - 1).Item("鉄塔番号"))
                                _AryTettouNo.Add(_dtSylerex.Rows(i - 1).Item("鉄塔番号"))
                            Else
                                _AryTettouNo.Add(_dtSylerex.Rows(i - 1).Item("鉄塔番号"))
                            End If
                        End If
                    End If
                End If

                ' Each group is filled only when its KentouEnd flag is set; otherwise its cells
                ' stay DBNull and print blank.
                If FrmKS.IstFrmKS.KentouEnd(0) = True Then
                    'Ｖ
                    Select Case i
                        ' Positions 0 and N carry the (D) and (E) labels and have no result row,
                        ' so only i = 1 to N - 1 are copied, reading result row i - 1; the inner 0
                        ' To 19 case is therefore entered only from 1.
                        Case 1 To _dtSylerex.Rows.Count - 1
                            Select Case i
                                Case 0 To 19
                                    ' MyIIF chooses, by _printTani, between the two-decimal and
                                    ' the whole-number format. A DBNull result cell would make
                                    ' Convert.ToDecimal throw.
                                    _dtVSource.Rows(j).Item(i) = String.Format(MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtV.Rows(i - 1).Item(j)))
                                ' Column shift traced: i = 19 goes to column 19, i = 20 to columns
                                ' 20 and 21, i = 21 to 22, i = 40 to 41 and 42, i = 41 to 43.
                                Case 20
                                    _dtVSource.Rows(j).Item(i) = String.Format(MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtV.Rows(i - 1).Item(j)))
                                    _dtVSource.Rows(j).Item(i + 1) = String.Format(MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtV.Rows(i - 1).Item(j)))
                                Case 21 To 39
                                    _dtVSource.Rows(j).Item(i + 1) = String.Format(MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtV.Rows(i - 1).Item(j)))
                                Case 40
                                    _dtVSource.Rows(j).Item(i + 1) = String.Format(MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtV.Rows(i - 1).Item(j)))
                                    _dtVSource.Rows(j).Item(i + 2) = String.Format(MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtV.Rows(i - 1).Item(j)))
                                Case Else
                                    _dtVSource.Rows(j).Item(i + 2) = String.Format(MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtV.Rows(i - 1).Item(j)))
                            End Select
                    End Select
                End If

                If FrmKS.IstFrmKS.KentouEnd(1) = True Then
                    'Ｇ
                    Select Case i
                        Case 1 To _dtSylerex.Rows.Count - 1
                            Select Case i
                                Case 0 To 19
                                    _dtGSource.Rows(j).Item(i) = String.Format(MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtG.Rows(i - 1).Item(j)))
                                Case 20
                                    _dtGSource.Rows(j).Item(i) = String.Format(MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtG.Rows(i - 1).Item(j)))
                                    _dtGSource.Rows(j).Item(i + 1) = String.Format(MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtG.Rows(i - 1).Item(j)))
                                Case 21 To 39
                                    _dtGSource.Rows(j).Item(i + 1) = String.Format(MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtG.Rows(i - 1).Item(j)))
                                Case 40
                                    _dtGSource.Rows(j).Item(i + 1) = String.Format(MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtG.Rows(i - 1).Item(j)))
                                    _dtGSource.Rows(j).Item(i + 2) = String.Format(MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtG.Rows(i - 1).Item(j)))
                                Case Else
                                    _dtGSource.Rows(j).Item(i + 2) = String.Format(MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtG.Rows(i - 1).Item(j)))
                            End Select
                    End Select
                End If

                If FrmKS.IstFrmKS.KentouEnd(2) = True Then
                    'Ｅ
                    Select Case i
                        Case 1 To _dtSylerex.Rows.Count - 1
                            Select Case i
                                Case 0 To 19
                                    ' E always uses one decimal, whatever _printTani is.
                                    _dtESource.Rows(j).Item(i) = String.Format("{0:0.0}", Convert.ToDecimal(_dtE.Rows(i - 1).Item(j)))
                                Case 20
                                    _dtESource.Rows(j).Item(i) = String.Format("{0:0.0}", Convert.ToDecimal(_dtE.Rows(i - 1).Item(j)))
                                    _dtESource.Rows(j).Item(i + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtE.Rows(i - 1).Item(j)))
                                Case 21 To 39
                                    _dtESource.Rows(j).Item(i + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtE.Rows(i - 1).Item(j)))
                                Case 40
                                    _dtESource.Rows(j).Item(i + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtE.Rows(i - 1).Item(j)))
                                    _dtESource.Rows(j).Item(i + 2) = String.Format("{0:0.0}", Convert.ToDecimal(_dtE.Rows(i - 1).Item(j)))
                                Case Else
                                    _dtESource.Rows(j).Item(i + 2) = String.Format("{0:0.0}", Convert.ToDecimal(_dtE.Rows(i - 1).Item(j)))
                            End Select
                    End Select
                End If

                ' This one flag gates all four of Ad, Ae, A and Fi, which share the same column
                ' shift and one-decimal format.
                If FrmKS.IstFrmKS.KentouEnd(3) = True Then
                    'Ad
                    Select Case i
                        Case 1 To _dtSylerex.Rows.Count - 1
                            Select Case i
                                Case 0 To 19
                                    _dtAdSource.Rows(j).Item(i) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAd.Rows(i - 1).Item(j)))
                                    _dtAeSource.Rows(j).Item(i) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAe.Rows(i - 1).Item(j)))
                                    _dtASource.Rows(j).Item(i) = String.Format("{0:0.0}", Convert.ToDecimal(_dtA.Rows(i - 1).Item(j)))
                                    _dtFiSource.Rows(j).Item(i) = String.Format("{0:0.0}", Convert.ToDecimal(_dtFi.Rows(i - 1).Item(j)))
                                Case 20
                                    _dtAdSource.Rows(j).Item(i) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAd.Rows(i - 1).Item(j)))
                                    _dtAeSource.Rows(j).Item(i) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAe.Rows(i - 1).Item(j)))
                                    _dtASource.Rows(j).Item(i) = String.Format("{0:0.0}", Convert.ToDecimal(_dtA.Rows(i - 1).Item(j)))
                                    _dtFiSource.Rows(j).Item(i) = String.Format("{0:0.0}", Convert.ToDecimal(_dtFi.Rows(i - 1).Item(j)))
                                    _dtAdSource.Rows(j).Item(i + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAd.Rows(i - 1).Item(j)))
                                    _dtAeSource.Rows(j).Item(i + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAe.Rows(i - 1).Item(j)))
                                    _dtASource.Rows(j).Item(i + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtA.Rows(i - 1).Item(j)))
                                    _dtFiSource.Rows(j).Item(i + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtFi.Rows(i - 1).Item(j)))
                                Case 21 To 39
                                    _dtAdSource.Rows(j).Item(i + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAd.Rows(i - 1).Item(j)))
                                    _dtAeSource.Rows(j).Item(i + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAe.Rows(i - 1).Item(j)))
                                    _dtASource.Rows(j).Item(i + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtA.Rows(i - 1).Item(j)))
                                    _dtFiSource.Rows(j).Item(i + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtFi.Rows(i - 1).Item(j)))
                                Case 40
                                    _dtAdSource.Rows(j).Item(i + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAd.Rows(i - 1).Item(j)))
                                    _dtAeSource.Rows(j).Item(i + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAe.Rows(i - 1).Item(j)))
                                    _dtASource.Rows(j).Item(i + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtA.Rows(i - 1).Item(j)))
                                    _dtFiSource.Rows(j).Item(i + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtFi.Rows(i - 1).Item(j)))
                                    _dtAdSource.Rows(j).Item(i + 2) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAd.Rows(i - 1).Item(j)))
                                    _dtAeSource.Rows(j).Item(i + 2) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAe.Rows(i - 1).Item(j)))
                                    _dtASource.Rows(j).Item(i + 2) = String.Format("{0:0.0}", Convert.ToDecimal(_dtA.Rows(i - 1).Item(j)))
                                    _dtFiSource.Rows(j).Item(i + 2) = String.Format("{0:0.0}", Convert.ToDecimal(_dtFi.Rows(i - 1).Item(j)))
                                Case Else
                                    _dtAdSource.Rows(j).Item(i + 2) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAd.Rows(i - 1).Item(j)))
                                    _dtAeSource.Rows(j).Item(i + 2) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAe.Rows(i - 1).Item(j)))
                                    _dtASource.Rows(j).Item(i + 2) = String.Format("{0:0.0}", Convert.ToDecimal(_dtA.Rows(i - 1).Item(j)))
                                    _dtFiSource.Rows(j).Item(i + 2) = String.Format("{0:0.0}", Convert.ToDecimal(_dtFi.Rows(i - 1).Item(j)))
                            End Select
                    End Select
                End If

                If FrmKS.IstFrmKS.KentouEnd(4) = True Then
                    'T(i)
                    Select Case i
                        ' T, Dip and L are not shifted and include position 0: result row i goes
                        ' straight to column i for i = 0 to N - 1, with no duplicated columns.
                        Case 0 To _dtSylerex.Rows.Count - 1
                            ' Only T follows _printTani; Dip and L always use one decimal.
                            _dtTSource.Rows(j).Item(i) = String.Format(MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtT.Rows(i).Item(j)))       'T(i)
                            _dtDipSource.Rows(j).Item(i) = String.Format("{0:0.0}", Convert.ToDecimal(_dtDip.Rows(i).Item(j)))                              'DipT(i)
                            _dtLSource.Rows(j).Item(i) = String.Format("{0:0.0}", Convert.ToDecimal(_dtL.Rows(i).Item(j)))                                  'L(i)
                    End Select
                End If
            Next i
        Next j

    End Sub


End Class
