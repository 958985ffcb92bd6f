Imports DataDynamics.ActiveReports.Viewer
Imports Kariage

''' <summary>
''' Opens 006's main screen on the shipped line and works its controls as a user would.
''' </summary>
Public Module KariageScreens

    Public Const LINE_CODE As String = "2019/04/15 10:30:12+3221225472"
    Public Const LINE_NAME As String = "見本送電線 No.12～No.17"

    ''' <summary>The main screen on fresh databases, in CGS units.</summary>
    Public Function OpenMain() As FrmKariageMain
        Databases.Restore()
        Dim frm As New FrmKariageMain(LINE_CODE, LINE_NAME)
        frm.Show()
        If Find(Of RadioButton)(frm, "rdoSi").Checked Then
            Using New Modal(DialogResult.Yes)
                Find(Of RadioButton)(frm, "rdoCgs").PerformClick()
            End Using
        End If
        Return frm
    End Function

    ''' <summary>
    ''' Lifting from span 3 (13～14) towards (E), observed there at 2000 kgf, ACSR 410, C3 arm,
    ''' heights corrected per arm, sheave 100 kg, worker 80 kg.
    ''' </summary>
    Public Sub EnterConditions(ByVal frm As Form, Optional ByVal teikou As String = "1.020", Optional ByVal anzen As String = "3.00")
        Find(Of ComboBox)(frm, "cmbShijitenKouteisa").SelectedIndex = 1
        Find(Of ComboBox)(frm, "cmbPowerLine").SelectedIndex = 3
        Find(Of ComboBox)(frm, "cmbKariageArm").SelectedIndex = 3
        Find(Of ComboBox)(frm, "cmbKariageHoukou").SelectedIndex = 0
        For Each entry In {({"txtKinsyaWeight", "100"}), ({"txtSagyouinWeight", "80"}), ({"txtKinsyaCodeAnzenritsu", anzen}),
                           ({"txtKariageStartKeikanNo", "3"}), ({"txtKariageKansokuKeikanNo", "3"}), ({"txtKansokuKeikanKinsenT", "2000"}),
                           ({"txtKansokuTemp", "20"}), ({"txtKariageKinsenT", "1.0"}), ({"txtKariageKinsyaTeikou", teikou})}
            Find(Of Control)(frm, entry(0)).Text = entry(1)
        Next
    End Sub

    ''' <summary>Enters the conditions and presses 計算 (its message answered).</summary>
    Public Function Calculated(Optional ByVal teikou As String = "1.020", Optional ByVal anzen As String = "3.00") As FrmKariageMain
        Dim frm = OpenMain()
        EnterConditions(frm, teikou, anzen)
        Using New Modal(DialogResult.OK)
            Find(Of Button)(frm, "btnCalc").PerformClick()
        End Using
        Return frm
    End Function

    ''' <summary>Back to the menu, as the user leaves.</summary>
    Public Sub CloseMain(ByVal frm As Form)
        Using New Modal(DialogResult.Yes)
            Find(Of Button)(frm, "btnClose").PerformClick()
        End Using
        frm.Dispose()
    End Sub

    ''' <summary>The texts the report window shows, page after page.</summary>
    Public Function ReportText(ByVal report As Form) As String
        Dim viewer = Find(Of Viewer)(report, "Viewer")
        Return String.Join("|", viewer.Document.Pages.SelectMany(Function(p) p.Items).Select(Function(i) i.Text).Where(Function(t) t <> ""))
    End Function
End Module
