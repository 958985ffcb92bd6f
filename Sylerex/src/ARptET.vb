' Prepares a report's data table from the main form's DtSylerex, then attaches sub-reports. The
' constructor adds TdhHoseiH values from ClsCalc.SupportPointCorrect, strips dashes from the last
' row and puts a "(D)" row first; ReportStart then sets the cover title and hands copies of that
' table to sub-reports.
Option Strict Off
Option Explicit On

Imports Cls

Public Class ARptET
    Private _IstFrmMain As FrmSylerexMain
    Private _dtSylerex As DataTable

    Public Sub New()
        MyBase.New()

        InitializeComponent()
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _dtSylerex = _IstFrmMain.DtSylerex
        MakeDtSylerex()
    End Sub

    Private Sub MakeDtSylerex()
        Dim dr, drL As DataRow
        Dim dtHoseiH As DataTable

        Me._dtSylerex = _IstFrmMain.DtSylerex
        Me._dtSylerex.Columns.Add("TdhHoseiH", GetType(System.Decimal))

        '支持物高さ補正（9m⇒△）
        dtHoseiH = Cls.ClsCalc.SupportPointCorrect(_IstFrmMain.DtSylerex, _
                         _IstFrmMain.DtSekkeiJyouken02, _IstFrmMain.DtSekkeiJyouken03.Rows(0))

        ' Rows are matched by index, so dtHoseiH needs at least as many rows as this table, in the
        ' same order.
        For i As Integer = 0 To Me._dtSylerex.Rows.Count - 1
            Me._dtSylerex.Rows(i).Item("TdhHoseiH") = dtHoseiH.Rows(i).Item("TdhHoseiH")
        Next

        'DtEnsenの最終行の文字整形
        drL = Me._dtSylerex.Rows(Me._dtSylerex.Rows.Count - 1)
        ' Works on the last row, so an empty table makes the index -1 and throws.
        drL.Item("鉄塔番号") = drL.Item("鉄塔番号").ToString.Replace("―", "")
        drL.Item("L1") = drL.Item("L1").ToString.Replace("―", "")
        drL.Item("L2") = drL.Item("L2").ToString.Replace("―", "")
        drL.Item("L3") = drL.Item("L3").ToString.Replace("―", "")
        drL.Item("θ(°)") = drL.Item("θ(°)").ToString.Replace("―", "")
        drL.Item("θ(’)") = drL.Item("θ(’)").ToString.Replace("―", "")

        dr = Me._dtSylerex.NewRow
        dr.Item("鉄塔番号") = "(D)"
        dr.Item("TdhHoseiH") = 0D
        ' Inserted only after the index-matched fill; inserting it first would shift every
        ' correction down one row.
        Me._dtSylerex.Rows.InsertAt(dr, 0)
    End Sub

    Private Sub ARptET_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        txtCoverTitle1.Text = "『工程 ― " & Me._IstFrmMain.KouteiName & "』"
        SubReportAdd()
        Dim dlg As New dlgWait(Me._dtSylerex.Rows.Count + 1)
        dlg.Show()
    End Sub

    Private Sub SubReportAdd()
        ' Each sub-report that takes data gets its own copy, made after the "(D)" row was added.
        Me.ARptS_Jyuudan.Report() = New ARptET_Sub_Jyuudan(Me._dtSylerex.Copy())
        Me.ARptS_Sekou.Report() = New ARptET_Sub_Sekou()
        Me.ARptS_NHT.Report() = New ARptET_Sub_NHT()
        Me.ARptS_EHT.Report() = New ARptET_Sub_EHT(Me._dtSylerex.Copy())
        Me.ARptS_HRope.Report() = New ARptET_Sub_HRope()
    End Sub


End Class
