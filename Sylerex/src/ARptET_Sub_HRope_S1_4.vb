' Declares the controls and working state of an ActiveReports 3 report class. The controls are
' numbered text boxes in named series, one line and a group footer, and every one of them is a
' Friend WithEvents field. Friend lets code anywhere in the assembly set their values, and
' WithEvents lets handlers bind to them through Handles clauses. Next to the controls the class
' keeps eight private DataTable fields, references to a FrmSylerexMain and an FrmESPT instance, a
' read-only flag fixed at construction and an integer fetch counter. The DesignerGenerated
' attribute marks the class as maintained by the report designer.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptET_Sub_HRope_S1_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Assigning a different object to any of these WithEvents fields detaches the handlers from
    ''' the old control and attaches them to the new one. Renaming a field also means renaming every
    ''' Handles clause that names it.
    ''' </summary>
    Friend WithEvents txtJyoutaiNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPosition As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtT1Tsd01 to txtT1Tsd21 form a series of 21 boxes with two-digit, zero-padded suffixes,
    ''' which keeps the names in order when sorted.
    ''' </summary>
    Friend WithEvents txtT1Tsd01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox22 breaks the txt-prefix naming used around it, and similar generically named boxes
    ''' close several series below. Keep these names as they stand, because Handles clauses and
    ''' designer code refer to controls only by field name.
    ''' </summary>
    Friend WithEvents TextBox22 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtT1Tse01 to txtT1Tse21 hold 21 boxes, the same count as the Tsd series above.
    ''' </summary>
    Friend WithEvents txtT1Tse01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox44 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtT1To01 to txtT1To20 hold 20 boxes, one fewer than the Tsd and Tse series.
    ''' </summary>
    Friend WithEvents txtT1To01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox45 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The T1 Dip series has only six boxes, txtT1Dip01 to txtT1Dip06, against twenty in the T3 Dip
    ''' series below.
    ''' </summary>
    Friend WithEvents txtT1Dip01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox196 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtT3To01 to txtT3To20 match the 20-box count of the T1 To series.
    ''' </summary>
    Friend WithEvents txtT3To01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox217 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtT3Dip01 to txtT3Dip20 form a 20-box series.
    ''' </summary>
    Friend WithEvents txtT3Dip01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox238 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line3 is the only Line control declared among these fields.
    ''' </summary>
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' txtT4Tsd01 to txtT4Tsd21 repeat the 21-box count of the T1 Tsd series.
    ''' </summary>
    Friend WithEvents txtT4Tsd01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox260 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The T4 Tse series stops at txtT4Tse07, seven boxes compared with 21 in the T1 Tse series.
    ''' </summary>
    Friend WithEvents txtT4Tse01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tse02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tse03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tse04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tse05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tse06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tse07 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtTNo series starts at 14 rather than 01 and has no digit after the T, giving eight
    ''' boxes from txtTNo14 to txtTNo21.
    ''' </summary>
    Friend WithEvents txtTNo14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' GroupFooter1 is a report section, not a text box. Its content prints at the end of each
    ''' group of records.
    ''' </summary>
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter

    '表示用のDataTable設定
    Dim _dtSylerex As Data.DataTable                            'エンセン（件数取得用）
    ''' <summary>
    ''' These three tables share the same trailing comment, so only their names tell them apart.
    ''' </summary>
    Dim _dtTsxh_Cgs As DataTable                              'T相のCgs検索結果
    Dim _dtTsx_Cgs As DataTable                        'T相のCgs検索結果
    Dim _dtTsh_Cgs As DataTable                        'T相のCgs検索結果
    ''' <summary>
    ''' Like every class-level Dim field, these four tables are private and start as Nothing.
    ''' Reading a member such as Rows before a table has been assigned throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim _dtTohE As DataTable
    Dim _dtToh_Cgs As DataTable
    Dim _dtDipE As DataTable
    Dim _dtDip As DataTable

    ''' <summary>
    ''' These fields hold references to form instances of the FrmSylerexMain and FrmESPT types.
    ''' Being class-level Dim fields, they are private to this class and stay Nothing until
    ''' assigned.
    ''' </summary>
    Dim _IstFrmMain As FrmSylerexMain
    Dim _IstFrmESPT As FrmESPT

    ''' <summary>
    ''' Because the field is ReadOnly and has no initializer, only a constructor of this class can
    ''' set it. It stays False unless one does, and its value cannot change for the rest of the
    ''' instance's life.
    ''' </summary>
    Private ReadOnly _printTani As Boolean
    ''' <summary>
    ''' An Integer field starts at 0, so the count begins at zero for each new report instance.
    ''' </summary>
    Dim _fetchCount As Integer

End Class
