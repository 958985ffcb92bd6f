' PreserveDataSylerex holds the inputs of one stringing (延線) job as private fields behind
' unchecked get/set properties, grouped by S01, S02 and S03 name prefixes. Its four DataTable
' fields are stored by reference, so whoever sets them and whoever reads them share the same table
' objects. Values that look numeric, such as the weights and the KPL and KWR coefficients, are
' kept as strings, and any parsing or validation is left to callers. The class is marked
' Serializable, so every private field is written when an instance is serialized, the DataTables
' and disposedValue included. Dispose only sets a flag and releases nothing.
Imports System
Imports System.Data
<Serializable()> _
Public Class PreserveDataSylerex : Implements IDisposable

    ''' <summary>
    ''' No constructor assigns these fields, so an unset string property returns Nothing and an
    ''' unset integer returns 0.
    ''' </summary>
    Private _controlCode As String                 'コントロールコード
    Private _lineName As String                    'ライン名（13 3廃止）
    ''' <summary>
    ''' Tani is a plain Boolean and nothing in this class converts units with it; a new instance
    ''' reads False.
    ''' </summary>
    Private _tani As Boolean                       'True:m False:ft（13 3廃止）
    Private _kouteiName As String                  '工程名
    ''' <summary>
    ''' _dtSylerexData and the three 設計条件02 tables are not copied on set or get. A change made
    ''' through any reference to them changes what this object holds and serializes.
    ''' </summary>
    Private _dtSylerexData As DataTable              '線間隔基本
    ''' <summary>
    ''' _sylerexHouhou and _kinsyaSyubetsu are integer codes with no range check here, so any
    ''' Integer, including a negative one, is stored as given.
    ''' </summary>
    Private _sylerexHouhou As Integer                '延線方法
    Private _dtSekkeiJyouken02WdArm As DataTable   '設計条件02 WDアーム
    Private _dtSekkeiJyouken2Wire As DataTable     '設計条件02 ワイヤー
    Private _dtSekkeiJyouken2PL As DataTable       '設計条件02 パワーライン
    Private _shijiKoutei As Integer                '指示工程数
    Private _weightCWEY As String                  'ウェート条件　CWEY
    Private _weightKinsya As String                '金車条件　CWEY
    Private _weightSagyouin As String             '作業員条件 CWEY
    ''' <summary>
    ''' KPL and KWR are separate coefficients kept side by side as strings, and this class never
    ''' converts them.
    ''' </summary>
    Private _kinsyaTeikouKPL As String            '金車抵抗係数条件KPL
    Private _kinsyaTeikouKWR As String            '金車抵抗係数条件KWR
    Private _kinsyaSyubetsu As Integer            '金車種別
    ''' <summary>
    ''' _doujiSylerexSuu is an Integer count with no lower bound enforced, so 0 or a negative value
    ''' passes through unchanged.
    ''' </summary>
    Private _doujiSylerexSuu As Integer             '同時延線数
    ''' <summary>
    ''' _anritsuWire and _anritsuKinsyaCode are independent strings, and setting one does not touch
    ''' the other.
    ''' </summary>
    Private _anritsuWire As String                'アンリツワイヤー
    Private _anritsuKinsyaCode As String           'アンリツ金車チェックコード

    '-------------------------------------------------------------------------------
    ' ControlCode:コントロールコード
    '-------------------------------------------------------------------------------
    Public Property ControlCode() As String
        Get
            ' ControlCode, LineName, Tani and KouteiName carry no S0x prefix, unlike the other
            ' properties.
            Return _controlCode
        End Get
        Set(ByVal Value As String)
            _controlCode = Value
        End Set
    End Property

    '-------------------------------------------------------------------------------
    ' LineName:ライン名（13 3廃止）
    '-------------------------------------------------------------------------------
    Public Property LineName() As String
        Get
            Return _lineName
        End Get
        Set(ByVal Value As String)
            _lineName = Value
        End Set
    End Property

    '-------------------------------------------------------------------------------
    ' Tani:「再作成 ProNo:16」
    '-------------------------------------------------------------------------------
    Public Property Tani() As Boolean
        Get
            Return _tani
        End Get
        Set(ByVal Value As Boolean)
            _tani = Value
        End Set
    End Property

    '-------------------------------------------------------------------------------
    ' KouteiName:工程名
    '-------------------------------------------------------------------------------
    Public Property KouteiName() As String
        Get
            Return _kouteiName
        End Get
        Set(ByVal Value As String)
            _kouteiName = Value
        End Set
    End Property

    '-------------------------------------------------------------------------------
    'DtSylerexData:延線基本データテーブル
    '現在未使用（13 3廃止）
    '-------------------------------------------------------------------------------
    Public Property S01DtSylerexData() As DataTable
        Get
            ' The getter returns the stored table itself, so rows a caller adds or removes through
            ' it change this object's state too.
            Return _dtSylerexData
        End Get
        Set(ByVal Value As DataTable)
            _dtSylerexData = Value
        End Set
    End Property


    '-------------------------------------------------------------------------------
    ' SylerexHouho:延線方法
    '現在未使用（13 3廃止）
    '-------------------------------------------------------------------------------
    Public Property S02SylerexHouhou() As Integer
        Get
            Return _sylerexHouhou
        End Get
        Set(ByVal Value As Integer)
            _sylerexHouhou = Value
        End Set
    End Property

    '-------------------------------------------------------------------------------
    ' S01SekkeiJyouken_WDArm
    ' 現在未使用（13 3廃止）
    '-------------------------------------------------------------------------------
    Public Property S02DtWD_Arm() As DataTable
        Get
            ' S02DtWD_Arm, S02DtWire and S02DtPL each wrap one of the three 設計条件02 tables. A null
            ' Value just clears the stored reference.
            Return _dtSekkeiJyouken02WdArm
        End Get
        Set(ByVal Value As DataTable)
            _dtSekkeiJyouken02WdArm = Value
        End Set
    End Property

    '-------------------------------------------------------------------------------
    ' S01SekkeiJyouken_KJLWire
    '　現在未使用（13 3廃止）
    '-------------------------------------------------------------------------------
    Public Property S02DtWire() As DataTable
        Get
            Return _dtSekkeiJyouken2Wire
        End Get
        Set(ByVal Value As DataTable)
            _dtSekkeiJyouken2Wire = Value
        End Set
    End Property

    '-------------------------------------------------------------------------------
    ' S01SekkeiJyouken_PL
    '　現在未使用（13 3廃止）
    '-------------------------------------------------------------------------------
    Public Property S02DtPL() As DataTable
        Get
            Return _dtSekkeiJyouken2PL
        End Get
        Set(ByVal Value As DataTable)
            _dtSekkeiJyouken2PL = Value
        End Set
    End Property

    '-------------------------------------------------------------------------------
    ' ShijiKoutei:指示工程数
    '-------------------------------------------------------------------------------
    Public Property S03ShijiKouteisa() As Integer
        Get
            ' The property is named S03ShijiKouteisa while its field is _shijiKoutei; both names
            ' refer to the same value.
            Return _shijiKoutei
        End Get
        Set(ByVal Value As Integer)
            _shijiKoutei = Value
        End Set
    End Property
    '-------------------------------------------------------------------------------
    ' WeightCWEY:ウェート条件　CWEY
    '-------------------------------------------------------------------------------
    Public Property S03WeightCWEY() As String
        Get
            ' S03WeightCWEY, S03WeightKinsya and S03WeigthSagyouin are three separate strings, so
            ' setting one leaves the others unchanged.
            Return _weightCWEY
        End Get
        Set(ByVal Value As String)
            _weightCWEY = Value
        End Set
    End Property
    '-------------------------------------------------------------------------------
    ' WeightKinsya:金車条件　CWEY
    '-------------------------------------------------------------------------------
    Public Property S03WeightKinsya() As String
        Get
            Return _weightKinsya
        End Get
        Set(ByVal Value As String)
            _weightKinsya = Value
        End Set
    End Property
    '-------------------------------------------------------------------------------
    ' WeightSagyouin:作業員条件 CWEY
    '-------------------------------------------------------------------------------
    Public Property S03WeigthSagyouin() As String
        Get
            ' Callers must use the spelling S03WeigthSagyouin. Renaming it means changing each
            ' caller, but serialized data is not affected, because binary serialization writes the
            ' field _weightSagyouin and not the property.
            Return _weightSagyouin
        End Get
        Set(ByVal Value As String)
            _weightSagyouin = Value
        End Set
    End Property
    '-------------------------------------------------------------------------------
    ' KinsyaTeikouKPL: 金車抵抗係数条件KPL
    '-------------------------------------------------------------------------------
    Public Property S03KinsyaTeikouKPL() As String
        Get
            Return _kinsyaTeikouKPL
        End Get
        Set(ByVal Value As String)
            _kinsyaTeikouKPL = Value
        End Set
    End Property
    '-------------------------------------------------------------------------------
    ' KinsyaTeikouKWR:金車抵抗係数条件KWR
    '-------------------------------------------------------------------------------
    Public Property S03KinsyaTeikouKWR() As String
        Get
            Return _kinsyaTeikouKWR
        End Get
        Set(ByVal Value As String)
            _kinsyaTeikouKWR = Value
        End Set
    End Property

    '-------------------------------------------------------------------------------
    '  KinsyaSyubetsu:金車種別
    '-------------------------------------------------------------------------------
    Public Property S03KinsyaSyubetsu() As Integer
        Get
            Return _kinsyaSyubetsu
        End Get
        Set(ByVal Value As Integer)
            _kinsyaSyubetsu = Value
        End Set
    End Property

    '-------------------------------------------------------------------------------
    '  DoujiSylerexSuu:同時延線数
    '-------------------------------------------------------------------------------
    Public Property S03DoujiSylerexSuu() As Integer
        Get
            Return _doujiSylerexSuu
        End Get
        Set(ByVal Value As Integer)
            _doujiSylerexSuu = Value
        End Set
    End Property

    '-------------------------------------------------------------------------------
    '  AnritsuWire:アンリツワイヤー
    '-------------------------------------------------------------------------------
    Public Property S03AnritsuWire() As String
        Get
            Return _anritsuWire
        End Get
        Set(ByVal Value As String)
            _anritsuWire = Value
        End Set
    End Property

    '-------------------------------------------------------------------------------
    '  AnritsuKinsyaCode:アンリツ金車チェックコード
    '-------------------------------------------------------------------------------
    Public Property S03AnritsuKinsyaCode() As String
        Get
            Return _anritsuKinsyaCode
        End Get
        Set(ByVal Value As String)
            _anritsuKinsyaCode = Value
        End Set
    End Property

#Region " IDisposable Support "
    ''' <summary>
    ''' No property checks this flag, so reading and writing still work after Dispose.
    ''' </summary>
    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' Because the If is empty, Dispose(True) and Dispose(False) behave alike and none of the
        ' four DataTables is disposed. A subclass can override this method to add cleanup.
        If Not Me.disposedValue Then
        End If
        ' The flag is set outside the If, so repeated calls do no harm.
        Me.disposedValue = True
    End Sub

    ' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(ByVal disposing As Boolean) に記述します。
        Dispose(True)
        ' No Finalize is declared here, so suppressing finalization only affects a subclass that
        ' defines one.
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
