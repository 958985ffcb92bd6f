' Builds the tower-by-tower table of catenary angle, sheave contact angle, cable length and sag
' for an ActiveReports subreport. At ReportStart, MakeSourceDt turns the four ClsCalc tables
' around into private source tables, with towers as columns and a header row on top. Setting then
' sizes the position box, and a wait dialog is shown. Each FetchData call copies one source row
' into numbered text boxes, using _fetchCount as the shared cursor, and closes the dialog once the
' rows run out.
Imports Cls

Partial Public Class ARptKKKSK_Sub1
   Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "ActiveReports デザイナで生成されたコード "

#End Region

#Region " メンバー "

  Private _dtAdSource As New DataTable    ''# カテナリー角ソース
  Private _dtAeSource As New DataTable    ''# 金車接触角ソース
  Private _dtASource As New DataTable     ''# ケーブル長ソース
  Private _dtFiSource As New DataTable    ''# 弛度ソース
  ''' <summary>
  ''' Counts the detail records already emitted; record n reads source row n + 1, because row 0
  ''' holds the tower-number header.
  ''' </summary>
  Private _fetchCount As Integer = 0

#End Region

#Region " コンストラクタ "

  Public Sub New()
    MyBase.New()

    '★InitializeComponent 呼び出しは Windows フォーム デザイナで必要です。
    InitializeComponent()

    ''# コントロール格納
    _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain

    ''# テーブル格納
    _dtSylerex = _IstFrmMain.DtSylerex
    ' These are references captured at construction, so MakeSourceDt reads whichever tables
    ' ClsCalc held at that moment.
    _dtAd = ClsCalc.DtKkkskAr1
    _dtAe = ClsCalc.DtKkkskAr2
    _dtA = ClsCalc.DtKkkskAr
    _dtFi = ClsCalc.DtKkkskFi
  End Sub

#End Region

#Region " レポートイベント "

  ''' <summary>
  ''' レポートイベント - フェッチデータ (要素のソースに結果セットの現在のレコードがバインドされた時に発生)
  ''' </summary>
  ''' <param name="sender">イベントを起こしたオブジェクト</param>
  ''' <param name="eArgs">イベントデータを格納しているオブジェクト</param>
  ''' <remarks></remarks>
  Private Sub ARptKKKSK_Sub1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
    ' Subtracting 1 skips the header row. For example, 4 source rows allow fetches 0, 1 and 2,
    ' giving three records. After that, EOF is no longer set to False, which ends the report.
    If Me._fetchCount < _dtAdSource.Rows.Count - 1 Then
      eArgs.EOF = False
      dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", Me._fetchCount + 1))
      ' Column i - 1 of each source table goes to the text box with the two-digit suffix i, so the
      ' layout needs txtAd01, txtAd02 and so on, one for each source column.
      For i As Integer = 1 To _dtAdSource.Columns.Count
        Dim count As String = String.Format("{0:00}", i)
        ' The header is filled once, from row 0, so txtTNo01 shows "(D)" and the text box for the
        ' final column shows "(E)".
        If Me._fetchCount = 0 Then
          CType(Me.GroupHeader1.Controls("txtTNo" & count), DataDynamics.ActiveReports.TextBox).Text = _dtAdSource.Rows(0).Item(i - 1).ToString
        End If
        ' Each value passes through ClsMy.StringSignPlus and is then right-aligned in five
        ' characters.
        CType(Me.Detail.Controls("txtAd" & count), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", ClsMy.StringSignPlus(_dtAdSource.Rows(Me._fetchCount + 1).Item(i - 1).ToString))
        CType(Me.Detail.Controls("txtAe" & count), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", ClsMy.StringSignPlus(_dtAeSource.Rows(Me._fetchCount + 1).Item(i - 1).ToString))
        CType(Me.Detail.Controls("txtA" & count), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", ClsMy.StringSignPlus(_dtASource.Rows(Me._fetchCount + 1).Item(i - 1).ToString))
        CType(Me.Detail.Controls("txtF" & count), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", ClsMy.StringSignPlus(_dtFiSource.Rows(Me._fetchCount + 1).Item(i - 1).ToString))
        Me.txtJyoutaiNo.Text = "(" & (Me._fetchCount + 1) & ")"
      Next
      ' CwPos is given the zero-based record index, before the increment.
      Me.txtPosition.Text = ClsCH.CwPos(Me._fetchCount)
      Me._fetchCount += 1
    End If
    ' This runs only on the fetch that finds no row left.
    If eArgs.EOF = True Then
      ''# ダイアログ閉じる
      dlgWait.IstDialogWait.CloseDlg()
    End If

  End Sub

  ''' <summary>
  ''' レポートイベント - レポート開始時に1回だけ発生
  ''' </summary>
  ''' <param name="sender">イベントを起こしたオブジェクト</param>
  ''' <param name="e">イベントデータを格納しているオブジェクト</param>
  ''' <remarks></remarks>
  Private Sub ARptKKKSK_Sub1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
    ' MakeSourceDt must come first, because Setting reads the column count of _dtAdSource and
    ' FetchData reads all four source tables.
    MakeSourceDt()
    Setting()

    ''# ダイアログインスタンス
    Dim dlg As New dlgWait(_dtSylerex.Rows.Count + 1)
    ' The text is set through the shared IstDialogWait instance after dlg is constructed and
    ' before it is shown.
    dlgWait.IstDialogWait.FreeText = "カテナリー角、金車接触角のレポートを生成中"

    ''# ダイアログ表示
    dlg.Show()
  End Sub

  ''' <summary>
  ''' 幅を設定する
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub Setting()
    ' For example, 5 source columns give "05", so txtPosition becomes as wide as the X position of
    ' txtAd05.
    Dim count As String = String.Format("{0:00}", _dtAdSource.Columns.Count)
    Dim right As Single = CType(Me.Detail.Controls("txtAd" & count), DataDynamics.ActiveReports.TextBox).Location.X
    Me.txtPosition.Width = right
  End Sub

  ''' <summary>
  ''' ソーステーブルの作成
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub MakeSourceDt()
    ''# テーブルカラム作成
    For i As Integer = 0 To _IstFrmMain.DtSylerex.Rows.Count
      ' There is one column more than there are DtSylerex rows. For example, 4 towers give columns
      ' "0" to "4".
      _dtAdSource.Columns.Add(i.ToString)
      _dtAeSource.Columns.Add(i.ToString)
      _dtASource.Columns.Add(i.ToString)
      _dtFiSource.Columns.Add(i.ToString)
    Next

    ''# テーブル作成
    For x As Integer = 0 To _dtAd.Columns.Count  ''# 列数
      _dtAdSource.Rows.Add()                       ''# 行を追加
      _dtAeSource.Rows.Add()                       ''# 行を追加
      _dtASource.Rows.Add()                        ''# 行を追加
      _dtFiSource.Rows.Add()                        ''# 行を追加
      ' Index y reaches _dtAd.Rows.Count + 1, so _dtAd must have at most DtSylerex.Rows.Count - 1
      ' rows.
      For y As Integer = 0 To _dtAd.Rows.Count + 1 ''# 行数
        ' Only _dtAdSource gets header text; row 0 of the other three tables stays empty.
        If x = 0 AndAlso y = 0 Then
          _dtAdSource.Rows(x)(y) = "(D)"
          Continue For
        End If
        If x = 0 AndAlso y = _dtAd.Rows.Count + 1 Then
          _dtAdSource.Rows(x)(y) = "(E)"
          Continue For
        End If
        If x = 0 Then
          _dtAdSource.Rows(x)(y) = _dtSylerex.Rows(y - 1).Item("鉄塔番号")
        End If

        Select Case y
          ' Only columns 1 to _dtAd.Rows.Count of the data rows are filled; column 0 and the last
          ' column stay empty. Values are rounded to one decimal, so 12.34 becomes "12.3".
          Case 1 To _dtAd.Rows.Count
            If x = 0 Then
              Exit Select
            End If
            _dtAdSource.Rows(x)(y) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAd.Rows(y - 1)(x - 1)))
            _dtAeSource.Rows(x)(y) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAe.Rows(y - 1)(x - 1)))
            _dtASource.Rows(x)(y) = String.Format("{0:0.0}", Convert.ToDecimal(_dtA.Rows(y - 1)(x - 1)))
            _dtFiSource.Rows(x)(y) = String.Format("{0:0.0}", Convert.ToDecimal(_dtFi.Rows(y - 1)(x - 1)))
        End Select
      Next
    Next

  End Sub

#End Region

End Class
