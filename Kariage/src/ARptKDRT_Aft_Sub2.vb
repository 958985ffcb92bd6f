''' <summary>
''' ActiveReports detail report that prints one line per row of the DataTable passed to its
''' constructor, filling three text boxes from the row's "No", "S" and "TF" fields. The constructor
''' stores the table, ReportStart binds it, and FetchData then fills the text boxes for each row.
''' </summary>
Public Class ARptKDRT_Aft_Sub2
    Private _dtSource As DataTable

    '******************************************************************************
    '機能：コンストラクタ
    '引数:(I) dtSource     帳票データを設定したDataTable
    '戻値：なし
    '機能説明：
    '
    '備考：
    '******************************************************************************
    Public Sub New(ByVal dtSource As DataTable)

        Me.InitializeComponent()

        ' The table is only kept here; it becomes the report's data source when ReportStart runs.
        _dtSource = dtSource

    End Sub

    '******************************************************************************
    '機能：明細フェッチ用イベントハンドラ
    '引数：(I) sender      イベントソース
    '          eArgs       イベント変数
    '戻値：なし
    '機能説明：
    '          明細１行のデータを帳票に設定する
    '備考：
    '******************************************************************************
    Private Sub ARptKDRT_Aft_Sub2_FetchData(ByVal sender As System.Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        txtKNo.Text = CType(Fields("No").Value, Object).ToString
        ' The value is right-aligned in 8 characters with one decimal place, so a numeric 12.34
        ' prints as "    12.3".
        txtS.Text = String.Format("{0,8:0.0}", (CType(Fields("S").Value, Object)))
        txtTkf.Text = CType(Fields("TF").Value, Object).ToString
    End Sub

    '******************************************************************************
    '機能：開始イベント
    '引数：(I) sender      イベントソース
    '          e           イベント変数
    '戻値：なし
    '機能説明：
    '          帳票のDataSourceにデータソースを設定する
    '備考：
    '******************************************************************************
    Private Sub ARptKDRT_Aft_Sub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Binding here gives FetchData a data source with "No", "S" and "TF" columns to read from.
        DataSource = _dtSource
    End Sub
End Class
