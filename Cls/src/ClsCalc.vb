' Keeps Shared calculation tables and values, and computes a tension value for each row of a span
' table. The read-only properties return copies of the stored tables; those with an si argument
' convert the copy's numbers from kgf to kN, or to N and N/m for the wind values, so the stored
' data is not changed. CalcSuiheiTyoRyokuDist takes unit weights from the wire data for dtS02 and
' stores 2·cw divided by the weight difference in _HanbetsuKai. It then computes a tension for
' each dtSylerex row, labels that row, and hands it to CalcNeedTyoRyokuDist. CalcNeedTyoRyokuDist
' adjusts the tension with dtHoseiH and, based on how many rows dtS02 has, passes it to an
' NHTSylerexType routine that fills Tdh and Td1 to Td4.
Imports System.Math
Imports Cls.ClsMyFileSystem
Imports Gslsn08

Partial Public Class ClsCalc

#Region "入力が単位系（kN or kgf）に依存するメンバ変数の宣言"

    ''' <summary>
    ''' These two unit flags are only stored and returned in this file; none of the conversions here
    ''' read them, because each getter takes its own si argument instead.
    ''' </summary>
    Private Shared _inputTaniSylerex As Boolean
    Private Shared _inputTaniKariage As Boolean
    ''' <summary>
    ''' The wind values are held in kgf-based units; WindPre, UnitWindPreH and UnitWindPreT convert
    ''' them to N (not kN) when called with si True.
    ''' </summary>
    Private Shared _WindPre As Decimal

    'ワイヤの希望ごとに条件が異なる場合の変数（フラグと取得データ）
    Private Shared _dtWire As New DataTable

    ''' <summary>
    ''' Replaced through DtPowerLine under the same clear-then-swap rule as _dtWire.
    ''' </summary>
    Private Shared _dtPL As New DataTable
    Private Shared _UnitWindPreH As Decimal
    Private Shared _UnitWindPreT As Decimal

    ''' <summary>
    ''' Stays 0 until CalcSuiheiTyoRyokuDist first runs; after that, every call overwrites it for
    ''' all callers, since it is Shared.
    ''' </summary>
    Private Shared _HanbetsuKai As Decimal = 0D

    Private Shared _dtTohE As New DataTable
    Private Shared _dtDipE As New DataTable

    ''' <summary>
    ''' The _Cgs tables hold kgf-based numbers; the matching properties convert a copy on request.
    ''' </summary>
    Private Shared _dtTsxh_Cgs As New DataTable
    Private Shared _dtTsh_Cgs As New DataTable
    Private Shared _dtTsx_Cgs As New DataTable
    Private Shared _dtToh_Cgs As New DataTable
    Private Shared _dtDip As New DataTable 'ｋｇｆ
    Private Shared _dtTettouUdegane As New DataTable
    Private Shared _dtTuskV As New DataTable
    Private Shared _dtDRopeTension As New DataTable
    Private Shared _dtKdrtV As New DataTable
    Private Shared _dtKdrtY As New DataTable
    Private Shared _dtKdrtG As New DataTable
    Private Shared _dtKinsyaHurekaku As New DataTable
    Private Shared _dtKykV As New DataTable
    Private Shared _dtKykY As New DataTable
    Private Shared _dtKykE As New DataTable
    Private Shared _dtKatenaryKSessyokuKaku As New DataTable
    Private Shared _dtKkkskAr1 As New DataTable
    Private Shared _dtKkkskAr2 As New DataTable
    Private Shared _dtKkkskAr As New DataTable
    Private Shared _dtKkkskFi As New DataTable
    Private Shared _dtChidoYokohureKaku As New DataTable
    Private Shared _dtCykT As New DataTable
    Private Shared _dtCykDip As New DataTable
    Private Shared _dtCykSit As New DataTable
    Private Shared _dtCykYha As New DataTable
    Private Shared _dtTf_Cgs As New DataTable
    Private Shared _dtTs As New DataTable
    Private Shared _dtSuiheiTChido As New DataTable
    ''' <summary>
    ''' This field has no initializer, so it is Nothing until the calculation assigns it; dtTF(True)
    ''' depends on that having happened.
    ''' </summary>
    Private Shared _dtTf_Si As DataTable '計算時のみ設定

    ''' <summary>
    ''' The line-weight value returned by PLHuuatsu, stored per metre in kgf.
    ''' </summary>
    Private Shared _ww As Decimal = 0D
#End Region

    ''' <summary>
    ''' A private constructor with only Shared members means the class is used only through its
    ''' Shared members and never instantiated.
    ''' </summary>
    Private Sub New()
    End Sub

#Region "拡張メソッドで単位系を指定する場合"
    ''' <summary>
    ''' The getter returns the Shared table itself rather than a copy, so edits made by a caller
    ''' change the state every other caller sees.
    ''' </summary>
    Public Shared Property DtWire() As DataTable
        Get
            Return _dtWire
        End Get
        Set(value As DataTable)
            ' The previous table's rows are emptied before the reference is swapped, so anyone
            ' still holding the old table from the getter finds it empty.
            _dtWire.Clear()
            _dtWire = value
        End Set
    End Property

    Public Shared Property DtPowerLine() As DataTable
        Get
            Return _dtPL
        End Get
        Set(value As DataTable)
            _dtPL.Clear()
            _dtPL = value
        End Set
    End Property


    ''' <summary>
    ''' 展開画面での入力が単位系（kN or kgf）のどちらで入力されたかを指定(True-kN入力, Falae-kgf入力)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property InputTaniSylerex() As Boolean
        Get
            Return _inputTaniSylerex
        End Get
        Set(value As Boolean)
            _inputTaniSylerex = value
        End Set
    End Property

    ''' <summary>
    ''' 仮上がり時の入力値が単位系（kN or kgf）のどちらで入力されたかを指定(True-kN入力, Falae-kgf入力)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property InputTaniKariage() As Boolean
        Get
            Return _inputTaniKariage
        End Get
        Set(value As Boolean)
            _inputTaniKariage = value
        End Set
    End Property

    Public Shared ReadOnly Property HanbetsuKai() As Decimal
        Get
            Return _HanbetsuKai
        End Get
    End Property

    ''' <summary>
    ''' Returns a copy; with si True, each non-empty cell is converted from kgf to kN. DtTsx, DtTsh
    ''' and DtToh follow the same pattern.
    ''' </summary>
    Public Shared ReadOnly Property DtTsxh(ByVal si As Boolean) As DataTable
        Get
            If si = True Then
                Dim tmpDt As DataTable = _dtTsxh_Cgs.Copy

                Dim rowIndex As Integer
                Dim columnIndex As Integer
                For rowIndex = 0 To tmpDt.Rows.Count - 1
                    For columnIndex = 0 To tmpDt.Columns.Count - 1
                        ' DBNull.ToString gives "", so empty cells are skipped and stay empty
                        ' rather than making Convert.ToDecimal fail; every filled cell must be
                        ' numeric.
                        If tmpDt.Rows(rowIndex)(columnIndex).ToString <> "" Then
                            tmpDt.Rows(rowIndex)(columnIndex) = ClsMy.TaniTrans(Convert.ToDecimal(tmpDt.Rows(rowIndex)(columnIndex)), ClsMy.TaniTrans_Type.kgf_To_kN)
                        End If
                    Next
                Next
                Return tmpDt
            Else
                Return (_dtTsxh_Cgs.Copy)
            End If
        End Get
    End Property

    Public Shared ReadOnly Property DtTsx(ByVal si As Boolean) As DataTable
        Get
            If si = True Then
                Dim tmpDt As DataTable = _dtTsx_Cgs.Copy

                Dim rowIndex As Integer
                Dim columnIndex As Integer
                For rowIndex = 0 To tmpDt.Rows.Count - 1
                    For columnIndex = 0 To tmpDt.Columns.Count - 1
                        If tmpDt.Rows(rowIndex)(columnIndex).ToString <> "" Then
                            tmpDt.Rows(rowIndex)(columnIndex) = ClsMy.TaniTrans(Convert.ToDecimal(tmpDt.Rows(rowIndex)(columnIndex)), ClsMy.TaniTrans_Type.kgf_To_kN)
                        End If
                    Next
                Next
                Return tmpDt
            Else
                Return (_dtTsx_Cgs.Copy)
            End If
        End Get
    End Property

    Public Shared ReadOnly Property DtTsh(ByVal si As Boolean) As DataTable
        Get
            If si = True Then
                Dim tmpDt As DataTable = _dtTsh_Cgs.Copy

                Dim rowIndex As Integer
                Dim columnIndex As Integer
                For rowIndex = 0 To tmpDt.Rows.Count - 1
                    For columnIndex = 0 To tmpDt.Columns.Count - 1
                        If tmpDt.Rows(rowIndex)(columnIndex).ToString <> "" Then
                            tmpDt.Rows(rowIndex)(columnIndex) = ClsMy.TaniTrans(Convert.ToDecimal(tmpDt.Rows(rowIndex)(columnIndex)), ClsMy.TaniTrans_Type.kgf_To_kN)
                        End If
                    Next
                Next
                Return tmpDt
            Else
                Return (_dtTsh_Cgs.Copy)
            End If
        End Get
    End Property

    Public Shared ReadOnly Property DtToh(ByVal si As Boolean) As DataTable
        Get
            If si = True Then
                Dim tmpDt As DataTable = _dtToh_Cgs.Copy

                Dim rowIndex As Integer
                Dim columnIndex As Integer
                For rowIndex = 0 To tmpDt.Rows.Count - 1
                    For columnIndex = 0 To tmpDt.Columns.Count - 1
                        If tmpDt.Rows(rowIndex)(columnIndex).ToString <> "" Then
                            tmpDt.Rows(rowIndex)(columnIndex) = ClsMy.TaniTrans(Convert.ToDecimal(tmpDt.Rows(rowIndex)(columnIndex)), ClsMy.TaniTrans_Type.kgf_To_kN)
                        End If
                    Next
                Next
                Return tmpDt
            Else
                Return (_dtToh_Cgs.Copy)
            End If
        End Get
    End Property

    'Tohグリッドのみ枝条件設定0、1、2以外の標準(公式で算出）
    'Tohグリッドをdatagridに読み込ませる際に数値を単位変換して出力
    Public Shared ReadOnly Property DtTohE(ByVal si As Boolean) As DataTable
        Get
            ' Only the six Toh columns are converted; any other column in the table is copied
            ' unchanged.
            If si = True Then
                Dim tmpDt As DataTable = _dtTohE.Copy

                Dim rowIndex As Integer
                For rowIndex = 0 To tmpDt.Rows.Count - 1
                    ' Each converted value is written back as text with four decimals, e.g. a kN
                    ' result of 9.80665 becomes "9.8067". Every row needs a numeric value in all
                    ' six columns, because there is no empty check here.
                    tmpDt.Rows(rowIndex)("Toh1") = ClsMy.TaniTrans(Convert.ToDecimal(tmpDt.Rows(rowIndex)("Toh1")), ClsMy.TaniTrans_Type.kgf_To_kN).ToString("0.0000")
                    tmpDt.Rows(rowIndex)("Toh2") = ClsMy.TaniTrans(Convert.ToDecimal(tmpDt.Rows(rowIndex)("Toh2")), ClsMy.TaniTrans_Type.kgf_To_kN).ToString("0.0000")
                    tmpDt.Rows(rowIndex)("Toh3") = ClsMy.TaniTrans(Convert.ToDecimal(tmpDt.Rows(rowIndex)("Toh3")), ClsMy.TaniTrans_Type.kgf_To_kN).ToString("0.0000")
                    tmpDt.Rows(rowIndex)("Toh4") = ClsMy.TaniTrans(Convert.ToDecimal(tmpDt.Rows(rowIndex)("Toh4")), ClsMy.TaniTrans_Type.kgf_To_kN).ToString("0.0000")
                    tmpDt.Rows(rowIndex)("Toh0") = ClsMy.TaniTrans(Convert.ToDecimal(tmpDt.Rows(rowIndex)("Toh0")), ClsMy.TaniTrans_Type.kgf_To_kN).ToString("0.0000")
                    tmpDt.Rows(rowIndex)("Toh") = ClsMy.TaniTrans(Convert.ToDecimal(tmpDt.Rows(rowIndex)("Toh")), ClsMy.TaniTrans_Type.kgf_To_kN).ToString("0.0000")
                Next
                Return tmpDt
            Else
                Return (_dtTohE.Copy)
            End If
        End Get
    End Property

    'Dipグリッドをdatagridに読み込ませる際に数値を単位変換して出力
    Public Shared ReadOnly Property DtDip() As DataTable
        Get
            ' Has no si argument, so the copy is always in the stored units; the same holds for
            ' dtDipE, DtKykE, the DtKkksk tables, DtCykDip, DtCykSit and DtCykL.
            Return (_dtDip.Copy)
        End Get
    End Property

    Public Shared ReadOnly Property dtDipE() As DataTable
        Get
            Return (_dtDipE.Copy)
        End Get
    End Property

    ''' <summary>
    ''' Unlike DtTsxh, this converts every cell with no empty check, so a DBNull cell makes
    ''' Convert.ToDecimal throw; DtKdrtV/Y/G, DtKykV/Y, DtCykT and dtTs work the same way.
    ''' </summary>
    Public Shared ReadOnly Property DtTuskV(ByVal si As Boolean) As DataTable
        Get
            If si = True Then
                Dim tmpDt As DataTable = _dtTuskV.Copy

                Dim rowIndex, columnIndex As Integer
                ' The loop bounds come from the source table, but they match tmpDt because Copy
                ' keeps the same rows and columns.
                For rowIndex = 0 To _dtTuskV.Rows.Count - 1
                    For columnIndex = 0 To _dtTuskV.Columns.Count - 1
                        tmpDt.Rows(rowIndex)(columnIndex) = ClsMy.TaniTrans(Convert.ToDecimal(tmpDt.Rows(rowIndex)(columnIndex)), ClsMy.TaniTrans_Type.kgf_To_kN)
                    Next
                Next
                Return tmpDt
            Else
                Return (_dtTuskV.Copy)
            End If
        End Get
    End Property

    Public Shared ReadOnly Property DtKdrtV(ByVal si As Boolean) As DataTable
        Get
            If si = True Then
                Dim tmpDt As DataTable = _dtKdrtV.Copy

                Dim rowIndex As Integer
                Dim columnIndex As Integer
                For rowIndex = 0 To tmpDt.Rows.Count - 1
                    For columnIndex = 0 To tmpDt.Columns.Count - 1
                        tmpDt.Rows(rowIndex)(columnIndex) = ClsMy.TaniTrans(Convert.ToDecimal(tmpDt.Rows(rowIndex)(columnIndex)), ClsMy.TaniTrans_Type.kgf_To_kN)
                    Next
                Next

                Return tmpDt
            Else
                Return (_dtKdrtV.Copy)
            End If
        End Get
    End Property

    Public Shared ReadOnly Property DtKdrtY(ByVal si As Boolean) As DataTable
        Get
            If si = True Then
                Dim tmpDt As DataTable = _dtKdrtY.Copy

                Dim rowIndex As Integer
                Dim columnIndex As Integer
                For rowIndex = 0 To tmpDt.Rows.Count - 1
                    For columnIndex = 0 To tmpDt.Columns.Count - 1
                        tmpDt.Rows(rowIndex)(columnIndex) = ClsMy.TaniTrans(Convert.ToDecimal(tmpDt.Rows(rowIndex)(columnIndex)), ClsMy.TaniTrans_Type.kgf_To_kN)
                    Next
                Next
                Return tmpDt
            Else
                Return (_dtKdrtY.Copy)
            End If
        End Get
    End Property

    Public Shared ReadOnly Property DtKdrtG(ByVal si As Boolean) As DataTable
        Get
            If si = True Then
                Dim tmpDt As DataTable = _dtKdrtG.Copy

                Dim rowIndex As Integer
                Dim columnIndex As Integer
                For rowIndex = 0 To tmpDt.Rows.Count - 1
                    For columnIndex = 0 To tmpDt.Columns.Count - 1
                        tmpDt.Rows(rowIndex)(columnIndex) = ClsMy.TaniTrans(Convert.ToDecimal(tmpDt.Rows(rowIndex)(columnIndex)), ClsMy.TaniTrans_Type.kgf_To_kN)
                    Next
                Next
                Return tmpDt
            Else
                Return (_dtKdrtG.Copy)
            End If
        End Get
    End Property

    Public Shared ReadOnly Property DtKykV(ByVal si As Boolean) As DataTable
        Get
            If si = True Then
                Dim tmpDt As DataTable = _dtKykV.Copy

                Dim rowIndex As Integer
                Dim columnIndex As Integer
                For rowIndex = 0 To tmpDt.Rows.Count - 1
                    For columnIndex = 0 To tmpDt.Columns.Count - 1
                        tmpDt.Rows(rowIndex)(columnIndex) = ClsMy.TaniTrans(Convert.ToDecimal(tmpDt.Rows(rowIndex)(columnIndex)), ClsMy.TaniTrans_Type.kgf_To_kN)
                    Next
                Next

                Return tmpDt
            Else
                Return (_dtKykV.Copy)
            End If
        End Get
    End Property

    Public Shared ReadOnly Property DtKykY(ByVal si As Boolean) As DataTable
        Get
            If si = True Then
                Dim tmpDt As DataTable = _dtKykY.Copy

                Dim rowIndex As Integer
                Dim columnIndex As Integer
                For rowIndex = 0 To tmpDt.Rows.Count - 1
                    For columnIndex = 0 To tmpDt.Columns.Count - 1
                        tmpDt.Rows(rowIndex)(columnIndex) = ClsMy.TaniTrans(Convert.ToDecimal(tmpDt.Rows(rowIndex)(columnIndex)), ClsMy.TaniTrans_Type.kgf_To_kN)
                    Next
                Next
                Return tmpDt
            Else
                Return (_dtKykY.Copy)
            End If
        End Get
    End Property

    Public Shared ReadOnly Property DtKykE() As DataTable
        Get
            Return (_dtKykE.Copy)
        End Get
    End Property

    Public Shared ReadOnly Property DtKkkskAr1() As DataTable
        Get
            Return (_dtKkkskAr1.Copy)
        End Get
    End Property

    Public Shared ReadOnly Property DtKkkskAr2() As DataTable
        Get
            Return (_dtKkkskAr2.Copy)
        End Get
    End Property

    Public Shared ReadOnly Property DtKkkskAr() As DataTable
        Get
            Return (_dtKkkskAr.Copy)
        End Get
    End Property

    Public Shared ReadOnly Property DtKkkskFi() As DataTable
        Get
            Return (_dtKkkskFi.Copy)
        End Get
    End Property

    ''' <summary>
    ''' Uses kgf_To_N rather than kgf_To_kN, so this value comes out in N while the tables come out
    ''' in kN.
    ''' </summary>
    Public Shared ReadOnly Property WindPre(ByVal si As Boolean) As Decimal
        Get
            If si = True Then
                Dim tmpWindPre As Decimal
                tmpWindPre = ClsMy.TaniTrans(_WindPre, ClsMy.TaniTrans_Type.kgf_To_N)
                Return tmpWindPre
            Else
                Return (_WindPre)
            End If
        End Get
    End Property

    Public Shared ReadOnly Property UnitWindPreH(ByVal si As Boolean) As Decimal
        Get
            If si = True Then
                Dim tmpUnitWindPreH As Decimal
                tmpUnitWindPreH = ClsMy.TaniTrans(_UnitWindPreH, ClsMy.TaniTrans_Type.kgf_To_N)
                Return tmpUnitWindPreH
            Else
                Return (_UnitWindPreH)
            End If
        End Get
    End Property

    Public Shared ReadOnly Property UnitWindPreT(ByVal si As Boolean) As Decimal
        Get
            If si = True Then
                Dim tmpUnitWindPreT As Decimal
                tmpUnitWindPreT = ClsMy.TaniTrans(_UnitWindPreT, ClsMy.TaniTrans_Type.kgf_To_N)
                Return tmpUnitWindPreT
            Else
                Return (_UnitWindPreT)
            End If
        End Get
    End Property

    Public Shared ReadOnly Property DtCykT(ByVal si As Boolean) As DataTable
        Get
            If si = True Then
                Dim tmpDt As DataTable = _dtCykT.Copy

                Dim rowIndex As Integer
                Dim columnIndex As Integer
                For rowIndex = 0 To tmpDt.Rows.Count - 1
                    For columnIndex = 0 To tmpDt.Columns.Count - 1
                        tmpDt.Rows(rowIndex)(columnIndex) = ClsMy.TaniTrans(Convert.ToDecimal(tmpDt.Rows(rowIndex)(columnIndex)), ClsMy.TaniTrans_Type.kgf_To_kN)
                    Next
                Next

                Return tmpDt
            Else
                Return (_dtCykT.Copy)
            End If
        End Get
    End Property

    Public Shared ReadOnly Property DtCykDip() As DataTable
        Get
            Return (_dtCykDip.Copy)
        End Get
    End Property

    Public Shared ReadOnly Property DtCykSit() As DataTable
        Get
            Return (_dtCykSit.Copy)
        End Get
    End Property

    ''' <summary>
    ''' The table returned here is _dtCykYha, despite the property name.
    ''' </summary>
    Public Shared ReadOnly Property DtCykL() As DataTable
        Get
            Return (_dtCykYha.Copy)
        End Get
    End Property


    ''' <summary>
    ''' No conversion happens here; si only chooses between two stored tables, and the si True
    ''' branch requires _dtTf_Si to have been assigned first.
    ''' </summary>
    Public Shared ReadOnly Property dtTF(ByVal si As Boolean) As DataTable
        Get
            If si = True Then
                Return (_dtTf_Si.Copy)
            Else
                Return (_dtTf_Cgs.Copy)
            End If
        End Get
    End Property

    Public Shared ReadOnly Property dtTs(ByVal si As Boolean) As DataTable
        Get
            If si = True Then
                Dim tmpdt As DataTable = _dtTs.Copy

                Dim rowIndex As Integer
                Dim columnIndex As Integer
                For rowIndex = 0 To tmpdt.Rows.Count - 1
                    For columnIndex = 0 To tmpdt.Columns.Count - 1
                        tmpdt.Rows(rowIndex)(columnIndex) = ClsMy.TaniTrans(Convert.ToDecimal(tmpdt.Rows(rowIndex)(columnIndex)), ClsMy.TaniTrans_Type.kgf_To_kN)
                    Next
                Next
                Return tmpdt
            Else
                Return (_dtTs.Copy)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Uses the per-metre conversion kgf_m_To_N_m.
    ''' </summary>
    Public Shared ReadOnly Property PLHuuatsu(ByVal si As Boolean) As Decimal
        Get
            If si = True Then
                Return ClsMy.TaniTrans(_ww, ClsMy.TaniTrans_Type.kgf_m_To_N_m)
            Else
                Return _ww
            End If
        End Get
    End Property

#End Region

#Region "誘導貼付プログラムの作成"
    ''' <summary>
    ''' This builds one result row per dtSylerex row, in the same order, so .Rows.Item(i) below is
    ''' the row just added. dtSylerex needs the columns "No～No", a, b, c, δ and S. dtHoseiH needs
    ''' at least as many rows as dtSylerex.
    ''' </summary>
    Public Shared Function CalcSuiheiTyoRyokuDist(ByVal dtSylerex As DataTable _
                                            , ByVal dtS02 As DataTable _
                                            , ByVal drS03 As DataRow _
                                            , ByVal dtHoseiH As DataTable) As DataTable
        'dtEnsenに展開線種を記載すること
        '計算で変わるのはlw、twWeight、lw/hw

        Dim dtWdata As DataTable = DtWirePLData(dtS02)
        ' Row 0 of the wire data gives lw; the helper's result must have at least as many rows as
        ' dtS02, because the loop below indexes it with dtS02's row count.
        Dim lw As Decimal = Convert.ToDecimal(dtWdata.Rows(0)("WD単位重量"))

        Dim twWeightSum As Decimal = 0
        ' The sum starts at index 1, so twWeightSum covers every wire after the first; when dtS02
        ' has a single row, the sum stays 0.
        For i As Integer = 1 To dtS02.Rows.Count - 1
            twWeightSum += Convert.ToDecimal(dtWdata.Rows(i)("WD単位重量"))
        Next

        Using dtTyoryoku As New DataTable
            With dtTyoryoku
                .Columns.Add("No～No", GetType(String))
                .Columns.Add("検討条件", GetType(String))
                .Columns.Add("Toh", GetType(Decimal))
                .Columns.Add("Tdh", GetType(Decimal))
                .Columns.Add("Td1", GetType(Decimal))
                .Columns.Add("Td2", GetType(Decimal))
                .Columns.Add("Td3", GetType(Decimal))
                .Columns.Add("Td4", GetType(Decimal))

                ' The counterweight comes from the S03 row, not from any dtS02 data.
                Dim cwWeight As Decimal = Convert.ToDecimal(drS03("Cウェイト+延線ヨーク等重量"))   'cwはS03の値に従う（S02の値からではてなし）
                Dim jumpFlag As Boolean = False
                Dim lwhw As Decimal = 0
                Dim tyoryoku As Decimal = 0
                Dim grlw As Decimal = 0
                Dim halfhetaCw As Boolean
                ' Whichever weight is larger becomes grlw, and the divisor is always the positive
                ' difference. For example, cw 300, lw 2.0 and twWeightSum 1.4 give 2·300/0.6 =
                ' 1000, with halfhetaCw False.
                If lw > twWeightSum Then
                    grlw = lw
                    halfhetaCw = False
                    tyoryoku = 2 * cwWeight / (lw - twWeightSum)
                ElseIf lw < twWeightSum Then
                    grlw = twWeightSum
                    halfhetaCw = True
                    tyoryoku = 2 * cwWeight / (twWeightSum - lw)
                Else
                    ' With equal weights there is no difference to divide by, so tyoryoku is set
                    ' to 0; every non-skipped row then satisfies tyoryoku <= b when b is positive.
                    grlw = twWeightSum
                    halfhetaCw = True
                    tyoryoku = 0
                End If
                ' Stored before the row loop, so HanbetsuKai reflects the last call even if a
                ' later row throws.
                _HanbetsuKai = tyoryoku

                For i As Integer = 0 To dtSylerex.Rows.Count - 1
                    Dim tdh As Decimal = 0
                    Dim cwFlag As Boolean = False
                    ' Reset for each row so that a skipped row does not carry its flag into the
                    ' next one.
                    jumpFlag = False

                    Dim a As Decimal = Convert.ToDecimal(dtSylerex.Rows(i)("a"))
                    Dim b As Decimal = Convert.ToDecimal(dtSylerex.Rows(i)("b"))
                    Dim c As Decimal = Convert.ToDecimal(dtSylerex.Rows(i)("c"))
                    Dim d As Decimal = Convert.ToDecimal(dtSylerex.Rows(i)("δ"))
                    ' A row with a or b zero is written as "－" with zeros and gets no
                    ' further calculation, which keeps a + b out of the divisor. Every other
                    ' row needs c different from δ, or the Decimal division throws.
                    If a <> 0 AndAlso b <> 0 Then
                        ' The per-call value tyoryoku is compared against this row's b to choose
                        ' the formula. With a 200, b 300, c 10, δ 5 and grlw 2, tyoryoku 250 gives
                        ' 200·300·2/2/5 = 12000 with no counterweight term.
                        If tyoryoku <= b Then
                            'カウンタウェイトツルの場合の張力算出
                            tdh = a * b * grlw / 2 / (c - d)
                            cwFlag = False
                        Else
                            ' Worked example: a 200, b 300, c 10, δ 5, twWeightSum 1.4, lw 2.0 and
                            ' cw 300 give (200·300·(280+600+600)/2)/5/500 = 17760.
                            tdh = (a * b * ((a * twWeightSum) + (b * lw) + (2 * cwWeight)) / 2) / (c - d) / (a + b)
                            cwFlag = True
                        End If
                    Else
                        tdh = 0
                        jumpFlag = True
                    End If

                    If jumpFlag = True Then
                        ' Skipped rows get explicit zeros in every numeric column and are not
                        ' passed to CalcNeedTyoRyokuDist.
                        .Rows.Add(dtSylerex.Rows(i)("No～No").ToString, "－", 0D, 0D, 0D, 0D, 0D, 0D)
                    ElseIf cwFlag = True Then
                        ' Only three values are supplied, so Tdh to Td4 start as DBNull;
                        ' CalcNeedTyoRyokuDist fills them for dtS02 row counts 2 to 5 and
                        ' otherwise leaves them empty.
                        .Rows.Add(dtSylerex.Rows(i)("No～No").ToString, "ｶｳﾝﾀｳｪｲﾄ", ClsMy.MyRound(tdh, 2, False, ""))
                    ElseIf cwFlag = False AndAlso halfhetaCw = True Then
                        .Rows.Add(dtSylerex.Rows(i)("No～No").ToString, "付けﾛｰﾌﾟ", ClsMy.MyRound(tdh, 2, False, ""))
                    Else
                        .Rows.Add(dtSylerex.Rows(i)("No～No").ToString, "引きﾛｰﾌﾟ", ClsMy.MyRound(tdh, 2, False, ""))
                    End If

                    If jumpFlag = False Then
                        ' The arguments are passed by position: grlw arrives as the callee's lw,
                        ' the row's tdh arrives as its tyoryoku, lw arrives as hwWeight,
                        ' halfhetaCw arrives as flag1 and cwFlag arrives as flag2.
                        CalcNeedTyoRyokuDist(.Rows.Item(i), dtSylerex, dtS02, drS03, grlw, twWeightSum, lw, tdh, i, halfhetaCw, cwFlag, dtHoseiH)
                    End If
                Next

                Return (dtTyoryoku)
            End With
        End Using
    End Function

    ''' <summary>
    ''' Corrects the row's tension using dtHoseiH row loopCount, which must exist. On the first row,
    ''' a case with no counterweight and no halfhetaCw is finished here; every other case goes on to
    ''' the routine for dtS02's row count.
    ''' </summary>
    Private Shared Sub CalcNeedTyoRyokuDist(ByRef drTyoryoku As DataRow _
                                            , ByVal dtSylerex As DataTable _
                                            , ByVal dtS02 As DataTable _
                                            , ByVal drS03 As DataRow _
                                            , ByVal lw As Decimal _
                                            , ByVal twWeightSum As Decimal _
                                            , ByVal hwWeight As Decimal _
                                            , ByVal tyoryoku As Decimal _
                                            , ByVal loopCount As Integer _
                                            , ByVal flag1 As Boolean _
                                            , ByVal flag2 As Boolean _
                                            , ByVal dtHoseiH As DataTable)

        Dim Td As Decimal
        Dim tdh As Decimal
        Dim tdhValue As Decimal
        Dim tdhRound As Decimal

        If flag2 = False Then
            ' Math.Pow and ^ work in Double, so these steps are computed in Double and converted
            ' back to Decimal. For example, grlw 2, S 300 and tdh 12000 give Td = 1.875, and with
            ' TdhHoseiH 3 the result is 12000 + 1.875·0.6²·2 = 12001.35. Both tyoryoku and Td must
            ' be nonzero, or the divisions throw.
            Td = lw * Math.Pow(Convert.ToDecimal(dtSylerex.Rows(loopCount)("S")), 2) / 8 / tyoryoku
            tdh = tyoryoku + Td * (1 - Convert.ToDecimal(dtHoseiH.Rows(loopCount)("TdhHoseiH")) / 4 / Td) ^ 2 * lw
        Else
            Td = twWeightSum * Math.Pow(Convert.ToDecimal(dtSylerex.Rows(loopCount)("S")), 2) / 8 / tyoryoku
            tdh = tyoryoku + Td * (1 - Convert.ToDecimal(dtHoseiH.Rows(loopCount)("TdhHoseiH")) / 4 / Td) ^ 2 * twWeightSum
        End If

        tdhValue = tdh

        ' tdhRound is assigned only for the first row; on later rows it is passed on as 0.
        If loopCount = 0 Then
            tdhRound = ClsMy.MyRound(tdhValue, 2, False, "")
            If flag1 = False AndAlso flag2 = False Then
                drTyoryoku("Tdh") = tdhRound
                drTyoryoku("Td1") = 0D
                drTyoryoku("Td2") = 0D
                drTyoryoku("Td3") = 0D
                drTyoryoku("Td4") = 0D

                Exit Sub
            End If
        End If

        ' Two to five dtS02 rows select Type1 to Type4; any other count writes nothing, so Tdh to
        ' Td4 stay DBNull.
        If dtS02.Rows.Count = 2 Then
            NHTSylerexType1(drTyoryoku, dtSylerex, dtS02, drS03, twWeightSum, loopCount, tdhValue, tdhRound, dtHoseiH)
        ElseIf dtS02.Rows.Count = 3 Then
            NHTSylerexType2(drTyoryoku, dtSylerex, dtS02, drS03, twWeightSum, loopCount, tdhValue, tdhRound, dtHoseiH)
        ElseIf dtS02.Rows.Count = 4 Then
            NHTSylerexType3(drTyoryoku, dtSylerex, dtS02, drS03, twWeightSum, loopCount, tdhValue, tdhRound, dtHoseiH)
        ElseIf dtS02.Rows.Count = 5 Then
            NHTSylerexType4(drTyoryoku, dtSylerex, dtS02, drS03, twWeightSum, loopCount, tdhValue, tdhRound, dtHoseiH)
        End If
    End Sub

    ''' <summary>
    ''' Used when dtS02 has two rows, one wire after the first. It starts from the unrounded td and
    ''' writes the result to both Tdh and Td1; the ByRef tdh argument is not used here.
    ''' </summary>
    Private Shared Sub NHTSylerexType1(ByRef drTyoryoku As DataRow _
                                     , ByVal dtSylerex As DataTable _
                                     , ByVal dtS02 As DataTable _
                                     , ByVal drS03 As DataRow _
                                     , ByVal twWeightSum As Decimal _
                                     , ByVal loopCount As Integer _
                                     , ByVal td As Decimal _
                                     , ByRef tdh As Decimal _
                                     , ByVal dtHoseiH As DataTable)

        Dim nextStartNo As Integer = 0
        Dim tmpTdh As Decimal = td
        ' For row n, the loop steps back through rows n−1 to 0, dividing by the resistance
        ' coefficient and subtracting that row's correction times twWeightSum. For example,
        ' 12001.35 with coefficient 1.1, H(1) 3, H(0) 2 and twWeightSum 1.4 gives 10906.118…, then
        ' 9911.852….
        If loopCount <> 0 Then
            'デクリメントループ
            nextStartNo = loopCount - 1
            For j As Integer = nextStartNo To 0 Step -1
                ' The choice comes from dtS02 row 1 on every pass; if that cell holds neither
                ' text, the value passes through the loop unchanged.
                If dtS02.Rows(1)("ワイヤOR電力線の選択").ToString = "ロープ" Then
                    tmpTdh = tmpTdh / Convert.ToDecimal(drS03("金車抵抗係数(ワイヤ)")) - Convert.ToDecimal(dtHoseiH.Rows(j)("TdhHoseiH")) * twWeightSum
                ElseIf dtS02.Rows(1)("ワイヤOR電力線の選択").ToString = "電力線" Then
                    tmpTdh = tmpTdh / Convert.ToDecimal(drS03("金車抵抗係数(電力線)")) - Convert.ToDecimal(dtHoseiH.Rows(j)("TdhHoseiH")) * twWeightSum
                End If
            Next j
        End If

        'Tdh代表値のセット
        drTyoryoku("Tdh") = ClsMy.MyRound(tmpTdh, 2, False, "")

        'その他の項目のセット
        drTyoryoku("Td1") = ClsMy.MyRound(tmpTdh, 2, False, "")
        ' With only one wire after the first, the remaining Td columns are set to zero rather than
        ' left DBNull.
        drTyoryoku("Td2") = 0D
        drTyoryoku("Td3") = 0D
        drTyoryoku("Td4") = 0D
    End Sub

#End Region

End Class
