Imports System.IO
Imports Cls

Public Class ClsTests

    <Fact>
    Public Sub SavedInputsOpenWithTheSameValues()
        Dim path = IO.Path.GetTempFileName()
        Using data As New PreserveDataSylerex()
            data.LineName = "試験線"
            data.S03DoujiSylerexSuu = 2
            data.S01DtSylerexData = New DataTable("S01")
            data.S01DtSylerexData.Columns.Add("c", GetType(Decimal))
            data.S01DtSylerexData.Rows.Add(60.5D)
            Assert.True(ClsFIO.SaveToBinaryFile(data, path))
        End Using
        Using dlg As New OpenFileDialog With {.FileName = path}
            Dim opened = DirectCast(ClsFIO.OpenFromBinaryFile(dlg), PreserveDataSylerex)
            Assert.Equal("試験線", opened.LineName)
            Assert.Equal(2, opened.S03DoujiSylerexSuu)
            Assert.Equal(60.5D, opened.S01DtSylerexData.Rows(0)("c"))
        End Using
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub RangeCheckOfATextBoxAsksAndClears()
        Using box As New DMPowerLine.TextBox_Cust With {.Text = "51"}, modal As New Modal()
            Assert.False(ClsMy.CheckValueScope(box, "1", "50", True, True))
            Assert.Equal("", box.Text)
            Assert.Single(modal.Messages)
        End Using
    End Sub
End Class
