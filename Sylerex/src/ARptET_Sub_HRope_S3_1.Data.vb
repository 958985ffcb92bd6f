' Fills a report's detail section with one record per state, writing tower numbers, horizontal,
' inclined and vertical tension, and sag into numbered text boxes. The constructor takes the
' shared main and tension form instances and loads calculation tables in the unit variant chosen
' by PrintTani. ReportStart builds the source tables, sizes txtPosition3 and primes the wait
' dialog before any fetch. Each FetchData call then reads row _fetchCount, advances the counter
' and closes the dialog once EOF is reached.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports Sylerex.Cls

Partial Public Class ARptET_Sub_HRope_S3_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Tower numbers indexed by column from zero; Setting uses their count to find the last txtTNo
    ''' box.
    ''' </summary>
    Dim _AryTettouNo As New ArrayList

    ' データソースに使う用のDT
    Dim _dtTsd1Source As New DataTable        ' 合成水平張力
    Dim _dtTse1Source As New DataTable        ' 合成傾斜張力
    Dim _dtTo1Source As New DataTable         ' 張力（鉛直）
    Dim _dtDip1Source As New DataTable        ' 弛度

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _IstFrmESPT = FrmESPT.IstFrmESPTension

        _printTani = _IstFrmESPT.PrintTani
        _dtSylerex = _IstFrmMain.DtSylerex
        ' Both branches load the same tables and differ only in the flag passed, so PrintTani
        ' alone picks the variant.
        If (_printTani) Then
            _dtTsxh = Cls.ClsCalc.DtTsxh(True)
            _dtTsx = Cls.ClsCalc.DtTsx(True)
            _dtTsh = Cls.ClsCalc.DtTsh(True)
            _dtTohE = Cls.ClsCalc.DtTohE(True)
            _dtToh = Cls.ClsCalc.DtToh(True)

        Else
            _dtTsxh = Cls.ClsCalc.DtTsxh(False)
            _dtTsx = Cls.ClsCalc.DtTsx(False)
            _dtTsh = Cls.ClsCalc.DtTsh(False)
            _dtTohE = Cls.ClsCalc.DtTohE(False)
            _dtToh = Cls.ClsCalc.DtToh(False)
        End If
        _dtDipE = Cls.ClsCalc.dtDipE
        _dtDip = Cls.ClsCalc.DtDip

    End Sub

    ''' <summary>
    ''' データソース
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="eArgs"></param>
    ''' <remarks></remarks>
    Private Sub ARptET_Sub_HRope_S3_1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        ' One record per state: with N rows in _dtSylerex there are N + 1 states, the same number
        ' given to the wait dialog as MaxJyoutaiCount in ReportStart.
        If _fetchCount < _dtSylerex.Rows.Count + 1 Then
            ' When the test above fails, EOF is left as it is, and the dialog-closing step below
            ' reads it.
            eArgs.EOF = False

            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))
            Dim cCount As Integer = 0
            Dim tsdName As String
            ' Runs over N + 3 columns for N rows, so with 2 rows cCount goes 0..4 and fills boxes
            ' 01 to 05.
            For cCount = 0 To _dtSylerex.Rows.Count + 2
                tsdName = String.Format("{0:00}", cCount + 1)

                '鉄塔番号
                If _fetchCount = 0 Then
                    CType(Me.Detail.Controls("txtTNo" & tsdName), TextBox).Text _
                        = _AryTettouNo(cCount).ToString()
                End If

                '水平：傾斜：鉛直
                CType(Me.Detail.Controls("txtT1Tsd" & tsdName), TextBox).Text _
                    = String.Format("{0,5}", _dtTsd1Source.Rows(_fetchCount)(cCount).ToString())

                ' Inclined tension is padded to width 7, while the other values use width 5.
                CType(Me.Detail.Controls("txtT1Tse" & tsdName), TextBox).Text _
                    = String.Format("{0,7}", _dtTse1Source.Rows(_fetchCount)(cCount).ToString())

                Select Case cCount
                    ' Vertical tension and sag fill only the first N columns; the remaining boxes
                    ' keep their previous text.
                    Case 0 To _dtSylerex.Rows.Count - 1
                        CType(Me.Detail.Controls("txtT1To" & tsdName), TextBox).Text _
                            = String.Format("{0,5}", _dtTo1Source.Rows(_fetchCount)(cCount).ToString())

                        CType(Me.Detail.Controls("txtT1Dip" & tsdName), TextBox).Text _
                            = String.Format("{0,5}", _dtDip1Source.Rows(_fetchCount)(cCount).ToString())

                End Select

                ' 状態数No
                txtJyoutaiNo.Text = "(" & CInt(_fetchCount + 1) & ")"
                ' All three state labels show the same one-based number, so _fetchCount 0 gives
                ' "(1)".
                txtJyoutaiNo2.Text = "(" & CInt(_fetchCount + 1) & ")"
                txtJyoutaiNo3.Text = "(" & CInt(_fetchCount + 1) & ")"

            Next
            '---
            If _fetchCount < 21 Then
                ' States 0 to 20 vary the first label; 21 to 40 vary the second with CwPos(1) to
                ' CwPos(20); 41 onward vary the third, where 41 maps to CwPos(1).
                txtPosition.Text = Cls.ClsCH.CwPos(_fetchCount)
                txtPosition2.Text = Cls.ClsCH.CwPosAllHiki
                txtPosition3.Text = Cls.ClsCH.CwPosAllHiki

            ElseIf _fetchCount < 41 Then
                txtPosition.Text = Cls.ClsCH.CwPosAllTsuke
                txtPosition2.Text = Cls.ClsCH.CwPos(_fetchCount - 20)  '[-20]に注意
                txtPosition3.Text = Cls.ClsCH.CwPosAllHiki

            Else
                txtPosition.Text = Cls.ClsCH.CwPosAllTsuke
                txtPosition2.Text = Cls.ClsCH.CwPosAllTsuke
                txtPosition3.Text = Cls.ClsCH.CwPos(_fetchCount - 40)  '[-40]に注意

            End If
            '---
        End If
        ' The counter advances on every call, including the one that ends the data.
        _fetchCount = _fetchCount + 1

        ' ダイアログを閉じます。
        If eArgs.EOF Then
            dlgWait.IstDialogWait.CloseDlg()
        End If


    End Sub

    Private Sub ARptET_Sub_HRope_S3_1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Setting reads _AryTettouNo's count, so the tower numbers must already be loaded at this
        ' point.
        MakeSourceDt()
        Setting()
        ' 状態の数
        dlgWait.IstDialogWait.MaxJyoutaiCount = _dtSylerex.Rows.Count + 1

        dlgWait.IstDialogWait.FreeText = "状態別のレポートを生成中"


    End Sub

    Private Sub Setting()
        Dim tsdName As String
        ' 全幅
        Dim lastNo As Integer
        lastNo = _AryTettouNo.Count
        tsdName = String.Format("{0:00}", lastNo)
        Dim wd As Single

        ' The width becomes the left X of the last tower box; with 5 towers that is txtTNo05's
        ' position.
        wd = CType(Me.Detail.Controls("txtTNo" & tsdName), TextBox).Location.X
        txtPosition3.Width = wd
    End Sub


End Class
