''' <summary>
''' 状態別の張力：鉄塔数（列は鉄塔数 + 1：S1 は 21 列、S2 は 42 列、S3 は 63 列）と延線するロープの数
''' （設計条件02の行数 - 1：_1 ～ _4）に合う ARptET_Sub_HRope_S*_* を載せる
''' </summary>
Partial Public Class ARptET_Sub_HRope
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs at report start and picks the sub-report layout from the row count of DtSekkeiJyouken02
    ''' minus one, so 2 rows give case 1 and 5 rows give case 4. With any other count, no case runs
    ''' and ARptS_HRope_S.Report is left unchanged.
    ''' </summary>
    Private Sub ARptET_Sub_HRope_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '鉄塔番号の列は (D)、鉄塔、(E) の鉄塔数 + 1 列。S2 は 20 列目、S3 は 20・40 列目を繰り返す
        Select Case FrmSylerexMain.IstFrmSylerexMain.DtSekkeiJyouken02.Rows.Count - 1
            ' Each case passes the S1, S2 and S3 variants for the same rope count, from which
            ' SubByTowerCount returns the report.
            Case 1 : Me.ARptS_HRope_S.Report = FrmReport.SubByTowerCount(Of ARptET_Sub_HRope_S1_1, ARptET_Sub_HRope_S2_1, ARptET_Sub_HRope_S3_1)()
            Case 2 : Me.ARptS_HRope_S.Report = FrmReport.SubByTowerCount(Of ARptET_Sub_HRope_S1_2, ARptET_Sub_HRope_S2_2, ARptET_Sub_HRope_S3_2)()
            Case 3 : Me.ARptS_HRope_S.Report = FrmReport.SubByTowerCount(Of ARptET_Sub_HRope_S1_3, ARptET_Sub_HRope_S2_3, ARptET_Sub_HRope_S3_3)()
            Case 4 : Me.ARptS_HRope_S.Report = FrmReport.SubByTowerCount(Of ARptET_Sub_HRope_S1_4, ARptET_Sub_HRope_S2_4, ARptET_Sub_HRope_S3_4)()
        End Select
    End Sub

End Class
