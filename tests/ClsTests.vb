Imports System.IO
Imports Cls

Public Class ClsTests

    ''' <summary>
    ''' Key of the shipped line that GetSylerexDt reads; the worked examples below use its spans.
    ''' </summary>
    Private Const LINE_CODE As String = "2019/04/15 10:30:12+3221225472"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so the databases are restored before every test
    ''' and deleted files or rows never reach the next one.
    ''' </summary>
    Public Sub New()
        Databases.Restore()
    End Sub

    <Fact>
    Public Sub MastersAndALineAreReadWithTheirAddedColumns()
        Dim wire = ClsDB.GetDtWire()
        Dim first = wire.Rows(0)
        Assert.Equal("[1]：" & first("種別").ToString & " " & "G種 10[mm]", first("合成種別名"))
        Assert.Equal(4950D, Convert.ToDecimal(first("切断荷重_CGS")))

        Dim powerLine = ClsDB.GetDtPowerLine()
        Assert.Equal("[1]：ACSR 160[mm²]", powerLine.Rows(0)("合成種別名"))

        Dim sylerex = ClsDB.GetSylerexDt(LINE_CODE)
        ' The line has seven spans; row 2 is span 13～14, the one the stringing example computes.
        Assert.Equal(7, sylerex.Rows.Count)
        Assert.Equal("13～14", sylerex.Rows(2)("No～No"))
        Assert.NotNull(sylerex.Columns("δ"))
        ' With False the same line comes back as the lifting table, which has Tko but not the
        ' stringing column c.
        Dim kariage = ClsDB.GetSylerexDt(LINE_CODE, False)
        Assert.NotNull(kariage.Columns("Tko"))
        Assert.Null(kariage.Columns("c"))
    End Sub

    <Fact>
    Public Sub AMissingDatabaseIsRestoredFromTheBackupOrRefused()
        ' Removing the wire database makes MdbExistent look for a backup; Modal answers Yes to its
        ' prompt, so the copy is restored and the file exists again.
        File.Delete(ClsDB.WireMdbPath)
        Using modal As New Modal(DialogResult.Yes)
            Assert.True(ClsDB.MdbExistent(ClsDB.PLCDataDirPath, ClsDB.WireMdbName, "no backup", "title"))
            Assert.True(File.Exists(ClsDB.WireMdbPath))
            ' None.mdb has no backup, so the call returns False and the last message is the
            ' caption and text passed in, joined by a colon.
            Assert.False(ClsDB.MdbExistent(ClsDB.PLCDataDirPath, "None.mdb", "no backup", "title"))
            Assert.Equal("title: no backup", modal.Messages.Last())
        End Using
    End Sub

    <Fact>
    Public Sub SavedInputsOpenWithTheSameValues()
        Dim path = IO.Path.GetTempFileName()
        Using sylerex As New PreserveDataSylerex With {.LineName = "試験線", .S03DoujiSylerexSuu = 2},
              kariage As New PreserveDataKariage With {.LineName = "試験線"},
              dlg As New OpenFileDialog With {.FileName = path}
            Assert.True(ClsFIO.SaveToBinaryFile(sylerex, path))
            Dim openedSylerex = DirectCast(ClsFIO.OpenFromBinaryFile(dlg), PreserveDataSylerex)
            Assert.Equal("試験線", openedSylerex.LineName)
            Assert.Equal(2, openedSylerex.S03DoujiSylerexSuu)
            Assert.True(ClsFIO.SaveToBinaryFile(kariage, path))
            Assert.Equal("試験線", DirectCast(ClsFIO.OpenFromBinaryFile(dlg), PreserveDataKariage).LineName)
            ' A file that holds any other kind of object is not restored.
            Assert.True(ClsFIO.SaveToBinaryFile(New List(Of String) From {"試験線"}, path))
            Assert.Null(ClsFIO.OpenFromBinaryFile(dlg))
        End Using
        File.Delete(path)
    End Sub

    ''' <summary>
    ''' Span 13～14 (a 180, b 235.5, S 415.5, H 21.6) of the shipped line, ACSR 410 (1.673 kg/m)
    ''' pulled by a 0.359 kg/m rope, counterweight 100 kg, c − δ = 58, sheave coefficient 1.05:
    ''' threshold 2·100/(1.673 − 0.359) = 152.2 ≤ b, so Toh = a·b·1.673/2/58 = 611.37; with
    ''' Td = 1.673·S²/8/Toh = 59.05, Toh + Td·(1 − H/4Td)²·1.673 = 692.92, carried back over the
    ''' two spans before it: (692.92/1.05 + 8.4·0.359)/1.05 − 15.0·0.359 = 625.99.
    ''' </summary>
    <Fact>
    Public Sub StringingTensionIsComputedFromTheLine()
        Dim dtSylerex = ClsDB.GetSylerexDt(LINE_CODE)
        For Each dr As DataRow In dtSylerex.Rows
            ' c 60 and δ 2 on every span give the c − δ = 58 that the summary's Toh uses.
            dr("c") = 60D
            dr("δ") = 2D
        Next
        ' Power line ACSR 410 and rope 6×19 of 10, the 1.673 and 0.359 kg/m of the summary.
        Dim dtS02 = S02(Row(ClsDB.GetDtPowerLine(), "ACSR", 410D), Row(ClsDB.GetDtWire(), "6×19", 10D))
        Dim drS03 = S03()

        Dim hosei = ClsCalc.SupportPointCorrect(dtSylerex, dtS02, drS03)
        Assert.Equal(21.6D, hosei.Rows(2)("TdhHoseiH"))
        Dim result = ClsCalc.CalcSuiheiTyoRyokuDist(dtSylerex, dtS02, drS03, hosei)

        ' Row 0 carries no condition; row 2 is marked as pulled by the rope, because the threshold
        ' 152.2 is not above b = 235.5.
        Assert.Equal("－", result.Rows(0)("検討条件"))
        Assert.Equal("引きﾛｰﾌﾟ", result.Rows(2)("検討条件"))
        Assert.Equal(611.37D, result.Rows(2)("Toh"))
        Assert.Equal(625.99D, result.Rows(2)("Tdh"))
    End Sub

    ''' <summary>
    ''' Lifting from span 3 (S 415.5, H 21.6) of the shipped line, ACSR 410 (1.673 kg/m), tension
    ''' 2000 kgf, sheave coefficient 1.02: A = 1.673·S²/8/2000 = 18.05, B = A·(1 + H/4A)² = 30.47,
    ''' T = 1.02·(2000 + 1.673·B) = 2091.99; back over span 3: T/1.02 − 1.673·21.6 = 2014.83, and
    ''' forward again: 2014.83 + 1.673·21.6 = 2050.97, ×1.02 = 2091.99.
    ''' </summary>
    <Fact>
    Public Sub LiftingTensionIsComputedFromTheLine()
        Dim dtKariage = ClsDB.GetSylerexDt(LINE_CODE, False)
        Dim s01 As New DataTable
        ' Columns added without a type are String columns, so every input below is given as text.
        s01.Columns.Add("支持点高低差")
        s01.Columns.Add("電力線", GetType(DataRow))
        Dim drS01 = s01.Rows.Add("1", Row(ClsDB.GetDtPowerLine(), "ACSR", 410D))
        Dim s02 As New DataTable
        For Each name In {"仮上げアーム", "仮上げ方向", "仮上げ開始径間番号", "仮上げ時(後)観測径間番号",
                          "仮上げ時(後)金車抵抗係数", "仮上げ径間緊線張力_CGS", "仮上げ張力/緊線張力"}
            s02.Columns.Add(name)
        Next
        ' Arm 3, direction 0, start and observed span 3, sheave coefficient 1.02, tension 2000 kgf
        ' and a ratio of 1: the inputs of the summary's example.
        Dim drS02 = s02.Rows.Add("3", "0", "3", "3", "1.02", "2000", "1")

        Dim hosei = ClsCalc.SupportPointCorrectKariage(dtKariage, drS01, drS02)
        ClsCalc.CalcKariageT(dtKariage, drS01, drS02, hosei)

        ' Row 1 lies before the start span and stays 0; row 2 holds the tension carried back over
        ' span 3, row 3 the tension forward again, Ts1 before and Ts2 after the coefficient.
        Dim ts = ClsCalc.dtTs(False)
        Assert.Equal(0D, ts.Rows(1)("Ts1"))
        Assert.Equal(2014.83D, ts.Rows(2)("Ts1"))
        Assert.Equal(2050.97D, ts.Rows(3)("Ts1"))
        Assert.Equal(2091.99D, ts.Rows(3)("Ts2"))
    End Sub

    ''' <summary>
    ''' Two wires pulled together (2条) on the example line: at tower 14 (15°30′) the pulling rope
    ''' passes with tensions 2243.22 and 2265.26, and each wire pulls sin 7.75° of both: H2 =
    ''' 2·4508.48·0.13485 = 1215.95 beside V2 = 1510.41, so G2 = 1939.04 and the sheave swings by
    ''' atan(H2/V2) = 38.84°.
    ''' </summary>
    <Fact>
    Public Sub TwoWiresPulledTogetherDoubleTheSheaveLoads()
        Dim tie As String() = Nothing, swing As String() = Nothing
        Using s As New Screens()
            s.FillConditions()
            ' Index 1 of this combo selects two wires pulled together, the 2条 case of the summary.
            Find(Of ComboBox)(s.Main, "cmbDoujiSylerexJyousuu").SelectedIndex = 1
            s.ToKS(Sub(f)
                       Screens.Check(f, 2)
                       Screens.Check(f, 3)
                   End Sub)
            ' tie and swing are filled only by the callbacks passed to At, so if a screen never
            ' opens its array stays Nothing and the assertions after the Using block fail.
            s.At(Of Sylerex.FrmK_EKDRT)(Sub(f) tie = {"V2", "H2", "G2"}.Select(Function(c) Screens.Cell(f, "dgvDRopeTension", c, 3)).ToArray())
            s.At(Of Sylerex.FrmK_EKYK)(Sub(f) swing = {"H2", "I2"}.Select(Function(c) Screens.Cell(f, "dgvKinsyaYHureKaku", c, 3)).ToArray())
            Find(Of Button)(s.Main, "btnCalc").PerformClick()
        End Using
        Assert.Equal({"1510.41", "1215.95", "1939.04"}, tie)
        Assert.Equal({"1215.95", "38.84"}, swing)
    End Sub

    ''' <summary>With every power line deleted, 全クリア still clears the inputs after the empty power-line list.</summary>
    <Fact>
    Public Sub ClearingAllWithNoPowerLines()
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & ClsDB.PowerLineMdbPath),
              cmd As New Mono.Data.Sqlite.SqliteCommand("DELETE FROM PowerLineData", cn)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
        Dim frm As New Kariage.FrmKariageMain(KariageScreens.LINE_CODE, KariageScreens.LINE_NAME)
        frm.Show()
        Dim weight = Find(Of TextBox)(frm, "txtKinsyaWeight")
        weight.Text = "100"
        Using New Modal(DialogResult.Yes)
            ' Modal answers Yes to the clear confirmation; with the power-line list empty the
            ' weight must still be cleared.
            MenuItem(frm, "tspAllClear").PerformClick()
        End Using
        Assert.Equal("", weight.Text)
        KariageScreens.CloseMain(frm)
    End Sub

    ''' <summary>
    ''' A table without a サイズ column is searched by 径; First throws when no row matches, so a
    ''' missing master row fails the test before any calculation.
    ''' </summary>
    Private Shared Function Row(ByVal dt As DataTable, ByVal kind As String, ByVal size As Decimal) As DataRow
        Dim sizeColumn = If(dt.Columns.Contains("サイズ"), "サイズ", "径")
        Return dt.Rows.Cast(Of DataRow)().First(Function(r) r("種別").ToString = kind AndAlso Convert.ToDecimal(r(sizeColumn)) = size)
    End Function

    Private Shared Function S02(ByVal powerLine As DataRow, ByVal rope As DataRow) As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("ワイヤOR電力線の選択")
        dt.Columns.Add("ワイヤOR電力線の種別の選択DataRow", GetType(DataRow))
        dt.Columns.Add("延線時使用アームの選択")
        ' Row 0 is the power line and row 1 the rope, both on arm C3.
        dt.Rows.Add("電力線", powerLine, "C3")
        dt.Rows.Add("ロープ", rope, "C3")
        Return dt
    End Function

    Private Shared Function S03() As DataRow
        Dim dt As New DataTable
        For Each name In {"支持点高低差条件", "Cウェイト+延線ヨーク等重量", "金車抵抗係数(ワイヤ)", "金車抵抗係数(電力線)"}
            dt.Columns.Add(name)
        Next
        ' Height-difference condition 1, counterweight 100 kg and coefficient 1.05 for both wire
        ' and power line, all as text.
        Return dt.Rows.Add("1", "100", "1.05", "1.05")
    End Function
End Class
