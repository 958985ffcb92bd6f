' Partial form that loads the line and Sylerex tables for one control code, hands out copies of
' them to other code, moves focus on Enter, and switches between the SI and CGS unit systems. The
' two-argument constructor sets up the combo boxes, reads the wire, power-line and Sylerex tables
' through Cls.ClsDB, seeds the SI table from the CGS one and gives Cls.ClsCalc its own copies. The
' table properties return copies, so changes made by callers never reach the form's fields. A unit
' radio click goes through TaniTrans, which asks for confirmation, clears the tension input, saves
' My.Settings.tani and calls TaniSetting.
Imports DMPowerLine.clsUtil
Imports System.Data.OleDb
Imports Gslsn08.Win.Forms
Imports Cls
Partial Public Class FrmKariageMain
    Inherits System.Windows.Forms.Form

#Region "コントロール"

    Private WithEvents lblKariageKansokuKeikanNo As System.Windows.Forms.Label
    Private WithEvents lblKariageArm As System.Windows.Forms.Label
    Private WithEvents lblKariageHoukou As System.Windows.Forms.Label
    Private WithEvents lblKariageStartKeikanNo As System.Windows.Forms.Label
    Private WithEvents lblKansokuTemp As System.Windows.Forms.Label
    Private WithEvents lblKansokuKeikanKinsenT As System.Windows.Forms.Label
    Private WithEvents lblKinsyaCodeAnzenritsu As System.Windows.Forms.Label
    Private WithEvents lblSagyouinWeight As System.Windows.Forms.Label
    Private WithEvents lblKinsyaWeight As System.Windows.Forms.Label
    Private WithEvents lblShijitenKouteisa As System.Windows.Forms.Label
    Private WithEvents lblPowerLine As System.Windows.Forms.Label
    Private WithEvents tspCalc As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspChangeInput As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspPrint As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspKentou As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents lblTko As System.Windows.Forms.Label
    Private WithEvents btnTest As System.Windows.Forms.Button
    Private WithEvents gpbLineName As System.Windows.Forms.GroupBox
    Private WithEvents txtLineName As TextBox_Cust
    Private WithEvents gpbTani As System.Windows.Forms.GroupBox
    Private WithEvents rdoCgs As System.Windows.Forms.RadioButton
    Private WithEvents rdoSi As System.Windows.Forms.RadioButton
    Private WithEvents btnFileSave As System.Windows.Forms.Button
    Private WithEvents btnFileOpen As System.Windows.Forms.Button
    Private WithEvents lblKariageKinsyaTeikou As Label

#End Region

#Region "フィールド"

    ''' <summary>
    ''' Only the two-argument constructor sets this; a form built with the parameterless constructor
    ''' keeps the empty string.
    ''' </summary>
    Private _ControlCode As String = ""
    Private _LineName As String = ""

    ''' <summary>
    ''' The SI and CGS tables start with the same data because the constructor fills the SI table by
    ''' copying the CGS table. The DtKariage indexer chooses between them.
    ''' </summary>
    Private _dtKariage_Cgs As New DataTable
    Private _dtKariage_Si As New DataTable
    Private _dtS01 As New DataTable
    Private _dtS02 As New DataTable
    Private _dtShijitenHosei As New DataTable
    Private _loadFilePath As String = ""

    Private _KariageJi As Boolean = True
    Private _Pref As Boolean = False
    Private _flagClose As Boolean = False

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' Builds only the controls: it does not set the shared instance, the names or any table.
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' InitializeComponent must run first because the text box and combo boxes used below are
    ''' created there. The fixed SelectedIndex values need the items to be present already, and
    ''' direction index 1 needs at least two items.
    ''' </summary>
    Public Sub New(ctrlCode As String, lineName As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' IstFrmKariageMain returns Nothing until this line has run, and afterwards returns the
        ' most recently constructed form.
        _IstFrmKariageMain = Me

        _ControlCode = ctrlCode
        _LineName = lineName
        _formTitle = Me.Text
        ' Reads LineName, so it must come after _LineName is assigned.
        Me.txtLineName.Text = Me.LineName
        Me.cmbShijitenKouteisa.SelectedIndex = 0
        Me.cmbDoujiKariageJyousuu.SelectedIndex = 0
        Me.cmbKariageArm.SelectedIndex = 0
        Me.cmbKariageHoukou.SelectedIndex = 1

        '電線DT
        _dtWire = Cls.ClsDB.GetDtWire()
        '送電線DT
        _dtPowerLine = Cls.ClsDB.GetDtPowerLine()

        _dtKariage_Cgs = Cls.ClsDB.GetSylerexDt(_ControlCode, False)
        _dtKariage_Si = _dtKariage_Cgs.Copy

        ' ClsCalc gets separate copies, so later edits to the form's tables do not change what it
        ' sees.
        Cls.ClsCalc.DtWire = _dtWire.Copy
        Cls.ClsCalc.DtPowerLine = _dtPowerLine.Copy

        Me.tspAutoSaveSetting.Checked = My.Settings.AutoSave
        ' Applies the saved unit system only after every table is loaded.
        TaniSetting(My.Settings.tani)

    End Sub

#End Region

#Region "プロパティ"

    Public Shared ReadOnly Property IstFrmKariageMain() As FrmKariageMain
        Get
            Return _IstFrmKariageMain
        End Get
    End Property

    Public ReadOnly Property FormTitle As String
        Get
            Return _formTitle
        End Get
    End Property

    Public ReadOnly Property PrintTani As Boolean
        Get
            Return Me.rdoPrintSi.Checked
        End Get
    End Property

    Public ReadOnly Property ControlCode As String
        Get
            Return _ControlCode
        End Get
    End Property

    Public ReadOnly Property LoadFilePath As String
        Get
            Return _loadFilePath
        End Get
    End Property

    ''' <summary>
    ''' Each read returns a new copy: edits by the caller are not kept, and each call copies the
    ''' whole table.
    ''' </summary>
    Public ReadOnly Property DtWire As DataTable
        Get
            Return _dtWire.Copy
        End Get
    End Property

    Public ReadOnly Property DtPowerLine As DataTable
        Get
            Return _dtPowerLine.Copy
        End Get
    End Property

    Public ReadOnly Property DtPowerLineSelectedIndex As Integer
        Get
            Return Me.cmbPowerLine.SelectedIndex
        End Get
    End Property

    Public ReadOnly Property LineName As String
        Get
            Return _LineName
        End Get
    End Property

    ''' <summary>
    ''' Default indexed property: frm(True) returns a copy of the SI table and frm(False) a copy of
    ''' the CGS table.
    ''' </summary>
    Default Public ReadOnly Property DtKariage(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return _dtKariage_Si.Copy()
            Else
                Return _dtKariage_Cgs.Copy()
            End If
        End Get
    End Property

    Public ReadOnly Property DtS01 As DataTable
        Get
            Return _dtS01.Copy
        End Get
    End Property

    Public ReadOnly Property DtS02 As DataTable
        Get
            Return _dtS02.Copy
        End Get
    End Property

    Public ReadOnly Property DtShijitenHosei As DataTable
        Get
            Return _dtShijitenHosei.Copy
        End Get
    End Property

    Public ReadOnly Property KariageJi As Boolean
        Get
            Return _KariageJi
        End Get
    End Property

    Public ReadOnly Property KariageArm As String
        Get
            ' Uses the integer in row 0 as an index into the combo box items, so a stored 1 gives
            ' the second item. An empty DtS02 table, or a value outside the item range, throws.
            Dim arm As Integer = Convert.ToInt32(DtS02.Rows(0)("仮上げアーム"))
            Return cmbKariageArm.Items(arm).ToString
        End Get
    End Property

    Public ReadOnly Property KariageHoukou As String
        Get
            Dim houkou As Integer = Convert.ToInt32(DtS02.Rows(0)("仮上げ方向"))
            Return cmbKariageHoukou.Items(houkou).ToString
        End Get
    End Property

#End Region

#Region "Enterキー処理"

    Private Sub FrmKariageMain_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Enter moves focus to the next control, and Shift+Enter moves it back.
        If (e.KeyCode = Keys.Enter) Then
            Dim ignore As Boolean = False

            ' When a grid or a combo cell in a grid is being edited, Enter is left to the grid.
            If ((TypeOf ActiveControl Is DMSylerexSekou.DataGridView_Cust) _
            OrElse TypeOf ActiveControl Is DataGridViewComboBoxEditingControl) Then
                ignore = True
            End If

            If Not ignore Then
                ' Only Shift on its own goes backward; Ctrl+Shift+Enter still moves forward.
                Dim forward As Boolean = (e.Modifiers <> Keys.Shift)
                SelectNextControl(ActiveControl, forward, True, True, True)
            End If
        End If
    End Sub

#End Region

#Region "単位系ボタン操作時動作"

    Private Sub rdoCgs_Click(sender As Object, e As EventArgs) Handles rdoSi.Click, rdoCgs.Click
        Dim rb As RadioButton = DirectCast(sender, RadioButton)

        ' A switch is offered only when the clicked button's Tag converts to False; a Tag of True
        ' makes the click do nothing here.
        If rb Is rdoSi AndAlso Not Convert.ToBoolean(rb.Tag) Then
            TaniTrans("SI単位系 [ kN ]")
        ElseIf rb Is rdoCgs AndAlso Not Convert.ToBoolean(rb.Tag) Then
            TaniTrans("CGS単位系 [ kgf ]")
        End If
    End Sub

    ''' <summary>
    ''' With dlg False no dialog appears and ret stays Yes, so the switch goes ahead at once. The
    ''' dialog's default button is No.
    ''' </summary>
    Private Sub TaniTrans(msg As String, Optional dlg As Boolean = True)
        Dim ret As System.Windows.Forms.DialogResult = DialogResult.Yes

        If dlg Then
            ret = MessageBoxCust.Show(msg & "に切り替えます。" & System.Environment.NewLine _
                                      & "特定の入力値がリセットされますがよろしいですか？" _
                                      , "単位系の切り替え確認" _
                                      , System.Windows.Forms.MessageBoxButtons.YesNo _
                                      , System.Windows.Forms.MessageBoxIcon.Information _
                                      , MessageBoxDefaultButton.Button2)
        End If

        If ret = DialogResult.Yes Then
            ' Clears this input before the switch, as the dialog warns. A msg that matches neither
            ' label still clears it but changes no setting.
            txtKansokuKeikanKinsenT.Clear()
            If msg = "SI単位系 [ kN ]" Then
                My.Settings.tani = True
                TaniSetting(True)
            ElseIf msg = "CGS単位系 [ kgf ]" Then
                My.Settings.tani = False
                TaniSetting(False)
            End If
        ElseIf ret = DialogResult.No Then
            ' When the user declines, the check goes back to the other button, but only if the
            ' declined button's Tag is False.
            If msg = "SI単位系 [ kN ]" Then
                If Not Convert.ToBoolean(rdoSi.Tag) Then
                    rdoCgs.Checked = True
                End If
            ElseIf msg = "CGS単位系 [ kgf ]" Then
                If Not Convert.ToBoolean(rdoCgs.Tag) Then
                    rdoSi.Checked = True
                End If
            End If
        End If
    End Sub


#End Region

End Class
