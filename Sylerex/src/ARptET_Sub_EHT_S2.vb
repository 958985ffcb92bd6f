' Binds the subreport to _dtSource when the report starts, then fills the text boxes for each
' fetched row. S always gets one decimal, and _printTani picks four or two decimals for Toh0 and
' Toh.
Partial Public Class ARptET_Sub_EHT_S2

    Dim _dtSource As DataTable

    Private Sub ARptET_Sub_EHT_S2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        'ADD START 20130508
        'UPD START 20130508
        ' Stockの内容をテキストボックスに表示
        txtS.Text = String.Format("{0,8:0.0}", Fields("S").Value)           'ｽﾊﾟﾝ
        ' Each value is right-aligned in 8 characters, so 1.5 prints as "  1.5000" when _printTani
        ' is True and as "    1.50" otherwise.
        If _printTani Then
            txtTon.Text = String.Format("{0,8:0.0000}", Fields("Toh0").Value)   'ﾃﾝｼｮﾝ
            txtTo.Text = String.Format("{0,8:0.0000}", Fields("Toh").Value)     'TOH
        Else
            txtTon.Text = String.Format("{0,8:0.00}", Fields("Toh0").Value)   'ﾃﾝｼｮﾝ
            txtTo.Text = String.Format("{0,8:0.00}", Fields("Toh").Value)     'TOH
        End If
        'UPD  E N D  20130508
        'ADD  E N D  20130508

        txtBikou.Text = Fields("備考").Value.ToString               '備考
    End Sub

    Private Sub ARptET_Sub_EHT_S2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' _dtSource must already hold the rows here, because FetchData reads each field from this
        ' source.
        Me.DataSource = _dtSource
    End Sub

End Class
