' PreserveDataKariage is a property bag for one temporary-lifting job: each property reads or
' writes one private field with no checks or conversions. Strings such as the weights and
' coefficients are stored exactly as given, and unset integers read as 0. Most property names
' carry an S01 or S02 prefix that groups the inputs; ControlCode, TettouKisuu, LineName and Tani
' have none. The power-line table is the one member with uneven access: it is set as a whole
' DataTable but read back only as its first row. Dispose releases nothing and only marks the
' instance as disposed.
Imports System.Data
''' <summary>
''' Holds the inputs of one temporary-lifting job. As with PreserveDataSylerex, the private fields,
''' disposedValue included, are what binary serialization writes.
''' </summary>
<Serializable()> _
Public Class PreserveDataKariage : Implements IDisposable

#Region "メンバ"

    Private _controlCode As String                  'コントロールコード
    ''' <summary>
    ''' An unset integer reads as 0, so a caller cannot tell an unset count from an entered zero.
    ''' </summary>
    Private _tettouKisuu As Integer                 '鉄塔基数
    Private _lineName As String                     'ライン名（13 3廃止）
    Private _tani As Boolean                        'True:m False:ft（13 3廃止）
    Private _shijiKouteisa As Integer               '指示工程数
    ''' <summary>
    ''' _weightKinsya and _weightSagyouin share a field comment but hold separate values, exposed as
    ''' S01WeightKinsya and S01WeightSagyouin.
    ''' </summary>
    Private _weightKinsya As String                 'ウェートCWEY
    Private _weightSagyouin As String               'ウェートCWEY
    ''' <summary>
    ''' This field holds the caller's DataTable reference and no copy is made, so edits the caller
    ''' makes to that table after setting it show up in S01_PoweLine.
    ''' </summary>
    Private _dtPowerLine As DataTable               'パワーライン（13 3廃止・レコードは利用OK）
    Private _doujiKariageSuu As Integer             '同時仮揚数
    Private _anritsuKinsyaCode As String            'アンリツ金車チェックコード
    ''' <summary>
    ''' _kariageArm and _kariageHoukou have the same label but are independent integers, behind
    ''' S02KariageArm and S02KariageHoukou.
    ''' </summary>
    Private _kariageArm As Integer                  '仮揚方向
    Private _kariageHoukou As Integer               '仮揚方向
    Private _kariageStartNo As String               '仮揚開始No.
    Private _kariageKansokuNo As String             '仮揚観測No.
    Private _kansokuKeikanKinsenT As String         '観測径間金線（現在未使用）
    Private _kansokuTemp As String                  '観測用Temp（現在未使用）
    Private _kariageKinsenT As String               '仮揚金線
    Private _kariageKinsyaTeikouKeisuu As String    '仮揚金車抵抗係数

#End Region

#Region "プロパティ"

    'ControlCode: コントロールコード
    Public Property ControlCode() As String
        Get
            Return _controlCode
        End Get
        Set(ByVal Value As String)
            _controlCode = Value
        End Set
    End Property

    'TettouKisuu:鉄塔基数
    Public Property TettouKisuu() As Integer
        Get
            Return _tettouKisuu
        End Get
        Set(ByVal Value As Integer)
            _tettouKisuu = Value
        End Set
    End Property

    'LineName:ライン名（13 3廃止）
    Public Property LineName() As String
        Get
            Return _lineName
        End Get
        Set(ByVal Value As String)
            _lineName = Value
        End Set
    End Property

    'Tani:m,ftを示します「再作成　ProNo:16」
    Public Property Tani() As Boolean
        Get
            ' Tani can still be read and written even though its field comment marks it as
            ' retired, and it defaults to False.
            Return _tani
        End Get
        Set(ByVal Value As Boolean)
            _tani = Value
        End Set
    End Property

    'ShijiKouteisa:指示工程数
    Public Property S01ShijiKouteisa() As Integer
        Get
            Return _shijiKouteisa
        End Get
        Set(ByVal Value As Integer)
            _shijiKouteisa = Value
        End Set
    End Property

    'WeightKinsya: ウェートCWEY（金車箇所）
    Public Property S01WeightKinsya() As String
        Get
            Return _weightKinsya
        End Get
        Set(ByVal Value As String)
            _weightKinsya = Value
        End Set
    End Property

    'WeightSagyouin:ウェートCWEY（作業員）
    Public Property S01WeightSagyouin() As String
        Get
            Return _weightSagyouin
        End Get
        Set(ByVal Value As String)
            _weightSagyouin = Value
        End Set
    End Property

    'PowerLineDt:パワーライン（13.3廃止）
    Public WriteOnly Property S01_PowerLineDt() As DataTable
        Set(ByVal Value As DataTable)
            ' A null Value is accepted, and it makes S01_PoweLine return Nothing again.
            _dtPowerLine = Value
        End Set
    End Property
    'PowerLine:パワーライン（13 3廃止）
    Public ReadOnly Property S01_PoweLine() As DataRow
        Get
            ' This returns Nothing when no table has been set. A table that was set but has no
            ' rows makes Rows(0) throw IndexOutOfRangeException, and any rows after the first are
            ' never reached.
            If (_dtPowerLine Is Nothing) Then
                Return Nothing
            Else
                Return _dtPowerLine.Rows(0)
            End If
        End Get
    End Property

    'DoujiKariageSuu:同時仮揚数
    Public Property S01DoujiKariageSuu() As Integer
        Get
            Return _doujiKariageSuu
        End Get
        Set(ByVal Value As Integer)
            _doujiKariageSuu = Value
        End Set
    End Property

    'AnritsuKinsyaCode:Anritsu金車チェックコード
    Public Property S01AnritsuKinsyaCode() As String
        Get
            Return _anritsuKinsyaCode
        End Get
        Set(ByVal Value As String)
            _anritsuKinsyaCode = Value
        End Set
    End Property

    'KariageArm:仮揚方向
    Public Property S02KariageArm() As Integer
        Get
            Return _kariageArm
        End Get
        Set(ByVal Value As Integer)
            _kariageArm = Value
        End Set
    End Property

    'KariageHoukou:仮揚方向
    Public Property S02KariageHoukou() As Integer
        Get
            Return _kariageHoukou
        End Get
        Set(ByVal Value As Integer)
            _kariageHoukou = Value
        End Set
    End Property

    'KariageStartNo:仮揚開始No.
    Public Property S02KariageStartNo() As String
        Get
            Return _kariageStartNo
        End Get
        Set(ByVal Value As String)
            _kariageStartNo = Value
        End Set
    End Property

    'KariageKansokuNo:仮揚観測No.
    Public Property S02KariageKansokuNo() As String
        Get
            Return _kariageKansokuNo
        End Get
        Set(ByVal Value As String)
            _kariageKansokuNo = Value
        End Set
    End Property

    'KansokuKeikanKinsenT:観測径間金線（現在未使用）
    Public Property S02KansokuKeikanKinsenT() As String
        Get
            Return _kansokuKeikanKinsenT
        End Get
        Set(ByVal Value As String)
            _kansokuKeikanKinsenT = Value
        End Set
    End Property

    'KansokuTemp: 観測用Temp（現在未使用）
    Public Property S02KansokuTemp() As String
        Get
            Return _kansokuTemp
        End Get
        Set(ByVal Value As String)
            _kansokuTemp = Value
        End Set
    End Property

    'KariageKinsenT: 仮揚金線
    Public Property S02KariageKinsenT() As String
        Get
            Return _kariageKinsenT
        End Get
        Set(ByVal Value As String)
            _kariageKinsenT = Value
        End Set
    End Property

    'KariageKinsyaTeikouKeisuu: 仮揚金車抵抗係数
    Public Property S02KariageKinsyaTeikouKeisuu() As String
        Get
            Return _kariageKinsyaTeikouKeisuu
        End Get
        Set(ByVal Value As String)
            _kariageKinsyaTeikouKeisuu = Value
        End Set
    End Property

#End Region

#Region " IDisposable Support "
    ''' <summary>
    ''' Only Dispose(Boolean) reads or writes this flag, and no property checks it, so the
    ''' properties keep working after Dispose.
    ''' </summary>
    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' The check has an empty body, so Dispose(True) and Dispose(False) do the same thing:
        ' nothing is released, and the table in _dtPowerLine is not disposed.
        If Not Me.disposedValue Then
        End If
        ' The flag is set outside the If, so repeated Dispose calls do no harm.
        Me.disposedValue = True
    End Sub

    ' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(ByVal disposing As Boolean) に記述します。
        Dispose(True)
        ' The class declares no Finalize, so this call only matters for a subclass that adds one.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
