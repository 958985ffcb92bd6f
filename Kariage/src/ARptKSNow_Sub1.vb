''' <summary>
''' Prepares and prints a subreport of per-tower rows. ReportStart first pads the DataTable passed
''' to the constructor by duplicating rows at fixed indexes, then binds it, and FetchData copies
''' each bound row's fields into the text boxes. Because the field holds the caller's table
''' reference, the inserted rows also appear in the caller's table.
''' </summary>
Public Class ARptKSNow_Sub1

    Private _dtSource As DataTable

    Public Sub New(ByVal dtSource As DataTable)

        MyBase.New()
        InitializeComponent()
        _dtSource = dtSource

    End Sub

    ''' <summary>
    ''' Runs once per bound row after ReportStart sets the data source; only the height is
    ''' formatted, right-aligned to width 7 with one decimal (12.34 gives "   12.3").
    ''' </summary>
    Private Sub ARptKSNow_Sub1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        '鉄塔番号
        txtTNo.Text = Fields("鉄塔番号").Value.ToString
        'TdhHoseiH
        txtHeight.Text = String.Format("{0,7:0.0}", Fields("TdhHoseiH").Value)
        'V
        txtV.Text = Fields("V").Value.ToString
        'H
        txtH.Text = Fields("H").Value.ToString
        'G
        txtG.Text = Fields("G").Value.ToString
        'η
        txtE.Text = Fields("η").Value.ToString
        'αd
        txtAlphaD.Text = Fields("αd").Value.ToString
        'αe
        txtAlphaE.Text = Fields("αe").Value.ToString
        'α
        txtAlpha.Text = Fields("α").Value.ToString
        'φ
        txtFai.Text = Fields("φ").Value.ToString

    End Sub

    Private Sub ARptKSNow_Sub1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' Must run before the DataSource assignment so the inserted copies are fetched as ordinary
        ' rows.
        MakeDtSource()

        Me.DataSource = _dtSource

    End Sub

#Region "データソースの作成"
    ''' <summary>
    ''' データソースの作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MakeDtSource()
        'データ行を追加
        Dim dr As DataRow
        Dim AryIxs() As Integer
        Dim i As Integer
        Dim ix As Integer

        With _dtSource
            ' i is the last row index, so i > 48 means at least 50 rows and i > 24 at least 26.
            i = .Rows.Count - 1

            '空行追加位置
            ReDim AryIxs(1)
            AryIxs(0) = 24
            AryIxs(1) = 48

            If i > AryIxs(1) Then
                ' Inserting at 48 before 24 keeps the earlier insert from shifting the later
                ' target; 60 rows become 62, and the original row 48 ends at index 50.
                For ix = 1 To 0 Step -1
                    dr = .NewRow
                    dr("鉄塔番号") = .Rows(AryIxs(ix))("鉄塔番号")
                    dr("TdhHoseiH") = .Rows(AryIxs(ix))("TdhHoseiH")
                    dr("V") = .Rows(AryIxs(ix))("V")
                    dr("H") = .Rows(AryIxs(ix))("H")
                    dr("G") = .Rows(AryIxs(ix))("G")
                    dr("η") = .Rows(AryIxs(ix))("η")
                    dr("αd") = .Rows(AryIxs(ix))("αd")
                    dr("αe") = .Rows(AryIxs(ix))("αe")
                    dr("α") = .Rows(AryIxs(ix))("α")
                    dr("φ") = .Rows(AryIxs(ix))("φ")
                    ' InsertAt places the copy before its source row, which moves down one.
                    .Rows.InsertAt(dr, AryIxs(ix))
                Next
            ElseIf i > AryIxs(0) Then
                'データ行を追加
                dr = .NewRow
                ' Reached with 26 to 49 rows, so only row 24 is duplicated; tables of 25 rows or
                ' fewer are left unchanged.
                dr("鉄塔番号") = .Rows(AryIxs(0))("鉄塔番号")
                dr("TdhHoseiH") = .Rows(AryIxs(0))("TdhHoseiH")
                dr("V") = .Rows(AryIxs(0))("V")
                dr("H") = .Rows(AryIxs(0))("H")
                dr("G") = .Rows(AryIxs(0))("G")
                dr("η") = .Rows(AryIxs(0))("η")
                dr("αd") = .Rows(AryIxs(0))("αd")
                dr("αe") = .Rows(AryIxs(0))("αe")
                dr("α") = .Rows(AryIxs(0))("α")
                dr("φ") = .Rows(AryIxs(0))("φ")
                .Rows.InsertAt(dr, AryIxs(0))
            End If

        End With

    End Sub
#End Region

End Class
