Imports Sylerex

''' <summary>
''' The five checks run from FrmKS on the example line with the conditions of Screens.FillConditions
''' (payout 2200 kgf). Values are read as shown, in kgf and degrees.
''' </summary>
Public Class CheckTests

    ''' <summary>Runs check n from FrmKS and hands its screen to read.</summary>
    Private Shared Function RunCheck(Of T As Form)(ByVal s As Screens, ByVal n As Integer, ByVal read As Action(Of T)) As Screens
        s.ToKS(Sub(f) Screens.Check(f, n)).At(Of T)(read)
        Find(Of Button)(s.Main, "btnCalc").PerformClick()
        Return s
    End Function

    ''' <summary>
    ''' Tower 12 carries half of each span beside it: Vw1 = 0.735·120/2 + 1.35·352/2 = 281.70; every
    ''' V1 adds the sheave 50, the worker 80 and the counterweight 100 to Vw1 + Vt1 (each rounded apart).
    ''' </summary>
    <Fact>
    Public Sub ArmVerticalLoads()
        Dim rows As New List(Of Decimal()), tower = ""
        Using s As New Screens()
            s.FillConditions()
            RunCheck(Of FrmK_ETUSK)(s, 1, Sub(f)
                                              Dim grid = Find(Of DataGridView)(f, "dgvTettouUdegane")
                                              For r = 1 To grid.RowCount - 2
                                                  rows.Add({CDec(grid("Vw1", r).Value), CDec(grid("Vt1", r).Value), CDec(grid("V1", r).Value)})
                                              Next
                                              tower = Find(Of Label)(f, "lblMaxSK1Tettou").Text
                                          End Sub)
        End Using
        Assert.Equal(6, rows.Count)
        Assert.Equal(281.7D, rows(0)(0))
        Assert.All(rows, Sub(r) Assert.InRange(r(2) - r(0) - r(1) - 230D, -0.01D, 0.01D))
        Assert.Equal("・・・・・ No.12", tower)
    End Sub

    ''' <summary>
    ''' At tower 14, G1 = √(754.19² + 613.00²) = 971.89; Gmax = 989. The 6×19 G種 10 mm rope (4950 kgf)
    ''' gives 4950/989 = 5.01, enough for a required 5.00; the 6×24 A種 10 mm (4690 kgf) gives 4.74:
    ''' Not OK, no print, and FrmKS leaves the check unmarked.
    ''' </summary>
    <Fact>
    Public Sub SheaveTieRopeAgainstTheChosenRope()
        Dim g1 = "", ok = "", notOk = "", print = True, marked = Color.Empty
        Using s As New Screens()
            s.FillConditions()
            Find(Of TextBox)(s.Main, "txtKinsyaCodeAnzenritsu").Text = "5.00"
            s.ToKS(Sub(f)
                       Screens.Check(f, 2)
                       marked = Find(Of Label)(f, "lblSelect2").ForeColor
                   End Sub)
            s.At(Of FrmK_EKDRT)(Sub(f)
                                    g1 = Screens.Cell(f, "dgvDRopeTension", "G1", 3)
                                    Dim rope = Find(Of ComboBox)(f, "cmbWire")
                                    Screens.Choose(rope, "6×19 G種 10[mm]")
                                    ok = Find(Of Label)(f, "lblResult").Text
                                    Screens.Choose(rope, "6×24 A種 10[mm]")
                                    notOk = Find(Of Label)(f, "lblResult").Text
                                    print = Find(Of Button)(f, "btnPrint").Enabled
                                End Sub)
            Find(Of Button)(s.Main, "btnCalc").PerformClick()
        End Using
        Assert.Equal("971.89", g1)
        Assert.Equal("sf = 5.01 ≧ 5.00 ・・・OK", ok)
        Assert.Equal("sf = 4.74 < 5.00 ・・・Not OK", notOk)
        Assert.False(print)
        Assert.Equal(Color.Black, marked)
    End Sub

    ''' <summary>At tower 14 the sheave swings by η1 = atan(H1/V1) = atan(613.00/754.19) = 39.10°.</summary>
    <Fact>
    Public Sub SheaveSwingAngle()
        Dim eta = "", tower = ""
        Using s As New Screens()
            s.FillConditions()
            RunCheck(Of FrmK_EKYK)(s, 3, Sub(f)
                                             eta = Screens.Cell(f, "dgvKinsyaYHureKaku", "I1", 3)
                                             tower = Find(Of Label)(f, "lblMaxKYK1Tettou").Text
                                         End Sub)
        End Using
        Assert.Equal("39.10", eta)
        Assert.Equal("・・・・・ No.14", tower)
    End Sub

    ''' <summary>
    ''' Tower 14 (line angle 15°30′) on the attached side, tensions 2271.32 and 2311.75 (FrmEHT):
    ''' α1 = atan(0.735·415.5/2/2271.32 + 21.6/415.5) = 6.80°, α2 = atan(0.735·388/2/2311.75 + 12.2/388)
    ''' = 5.32°, and the contact angle φ = acos(cos α − sin²(θ/2)(cos α + cos(α1 − α2))) = 19.65°.
    ''' </summary>
    <Fact>
    Public Sub CatenaryAndContactAngles()
        Dim angles As String() = Nothing
        Using s As New Screens()
            s.FillConditions()
            RunCheck(Of FrmK_EKKKSK)(s, 4, Sub(f)
                                               angles = {"ART1", "ART2", "ART", "FIT"}.Select(Function(c) Screens.Cell(f, "dgvKatenary", c, 3)).ToArray()
                                           End Sub)
        End Using
        Assert.Equal({"6.80", "5.32", "12.12", "19.65"}, angles)
    End Sub

    ''' <summary>
    ''' At 15 m/s the wind presses 0.0625·15² = 14.06 kgf/m², 0.281 kg/m on the 20 mm rope: it swings by
    ''' atan(0.281/1.35) = 11.76°. Span 13～14 sags dh = 1.35·415.5²/8/Th and moves Lh = dh·sin 11.76°.
    ''' </summary>
    <Fact>
    Public Sub SagAndSwingInTheWind()
        Dim th = 0D, dh = "", swing = "", width = ""
        Using s As New Screens()
            s.FillConditions()
            RunCheck(Of FrmK_ECYK)(s, 5, Sub(f)
                                             th = CDec(Find(Of DataGridView)(f, "dgvChido")("Th", 2).Value)
                                             dh = Screens.Cell(f, "dgvChido", "dh", 2)
                                             swing = Screens.Cell(f, "dgvChido", "Shitah", 2)
                                             width = Screens.Cell(f, "dgvChido", "Lh", 2)
                                         End Sub)
        End Using
        Dim sag = 1.35D * 415.5D * 415.5D / 8D / th
        Assert.Equal(Math.Round(sag, 2).ToString("0.00"), dh)
        Assert.Equal("11.76", swing)
        Assert.Equal(Math.Round(sag * CDec(Math.Sin(11.76 * Math.PI / 180)), 2).ToString("0.00"), width)
    End Sub
End Class
