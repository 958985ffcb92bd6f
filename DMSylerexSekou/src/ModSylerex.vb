' Shared helpers for a Windows Forms program built around one Access database file under CSVDIR.
' They cover loading the Master table into list controls, restoring a missing database from a
' ./backup folder, validating and rounding numeric input with pop-up messages, converting digits,
' formatting Japanese-era dates and sizing forms to the screen. CnName is built from the path
' properties when the module initializes, and both ReadMasterTable overloads fill the single
' shared DtMaster table through it. The rounding functions call DecPointUC to decide whether to
' tell the user that digits were dropped. ReadMasterTable reports a missing file only as a generic
' access error, while MdbExistent is the path that can restore it.
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Imports System.Globalization
Imports Gslsn08.Win.Forms

Public Module ModSylerex

    ''' <summary>
    ''' SylerexSekouMdbPath joins this name directly to CSVDIR, so it carries no leading slash.
    ''' </summary>
    Public Const SYLEREX_MDBNAME As String = "SylerexSekou.mdb"
    ''' <summary>
    ''' These two names must match the columns selected from Master in ReadMasterTable, because they
    ''' become DisplayMember and ValueMember of the bound controls.
    ''' </summary>
    Public Const SYLEREX_LINENAME As String = "LineName"
    Public Const SYLEREX_CONTROLCODE As String = "ControlCode"
    Public Const SYLEREX_KEY As String = "Key"
    ''' <summary>
    ''' The trailing slash is required, because SylerexSekouMdbPath concatenates this with the file
    ''' name without a separator.
    ''' </summary>
    Public Const CSVDIR As String = "C:/PLCData/"

    '線番号1　カラム名
    Public Const SYLEREX1_CN_NO As String = "No"
    Public Const SYLEREX1_CN_TNO As String = "鉄塔番号"
    '鉄塔番号
    Public Const SYLEREX1_CN_L1 As String = "L1(ｍ)"
    ''' <summary>
    ''' Captions use the full-width ｍ and symbol characters, so any lookup by these names must use
    ''' these exact strings.
    ''' </summary>
    Public Const SYLEREX1_CN_L2 As String = "L2(ｍ)"
    Public Const SYLEREX1_CN_L3 As String = "L3(ｍ)"
    Public Const SYLEREX1_CN_SHITA1 As String = "θ(°)"
    Public Const SYLEREX1_CN_SHITA2 As String = "θ(’)"

    '線番号2　カラム名
    Public Const SYLEREX2_CN_NO As String = "No"
    Public Const SYLEREX2_CN_NONO As String = "鉄塔～鉄塔"
    Public Const SYLEREX2_CN_H As String = "H(ｍ)"
    Public Const SYLEREX2_CN_S As String = "S(ｍ)"
    Public Const SYLEREX2_CN_A As String = "a(ｍ)"
    Public Const SYLEREX2_CN_B As String = "b(ｍ)"

    Public ReadOnly NewData As Boolean

    Public Const TRIAL_PERIOD As Boolean = True


    ''' <summary>
    ''' This is the Win32 SendMessage from user32; here it only carries EM_GETLINECOUNT, whose
    ''' wParam and lParam are unused and passed as 0.
    ''' </summary>
    <DllImport("user32", _
          CharSet:=CharSet.Auto, _
          SetLastError:=True)> _
Private Function SendMessage(ByVal hWnd As IntPtr, _
ByVal Msg As Integer, ByVal wParam As Integer, _
ByVal lParam As Integer) As Integer
    End Function

    Private Const EM_GETLINECOUNT As Integer = &HBA

    ''' <summary>
    ''' Asks the edit control behind handle for its line count. For a multiline box this counts
    ''' word-wrapped display lines as well as hard breaks, and an empty control reports 1.
    ''' </summary>
    Function TextBoxRowCount(ByVal handle As IntPtr) As Integer
        Return CType(SendMessage(handle, EM_GETLINECOUNT, _
                       0, 0), Integer)
    End Function

    ''' <summary>
    ''' One table is shared by both ReadMasterTable overloads and exposed through DtMaster. Each
    ''' read clears and refills it in place, so every control already bound to it sees the new rows.
    ''' </summary>
    Private _dtMaster As New DataTable
    Public ReadOnly Property DtMaster() As DataTable
        Get
            Return _dtMaster
        End Get
    End Property

    ''' <summary>
    ''' Loads LineName and ControlCode from Master into the shared table and binds it to the combo
    ''' box, showing line names and yielding control codes as values. Any failure in the query or
    ''' binding shows an access-error message naming the database file and returns False. The
    ''' connection and adapter are released either way.
    ''' </summary>
    Public Function ReadMasterTable(ByVal cmb As ComboBox_Cust) As Boolean
        Dim cn As New OleDbConnection
        cn.ConnectionString = CnName
        Dim cmd As OleDbCommand = cn.CreateCommand
        Dim adp As New OleDbDataAdapter(cmd)

        Dim sql As String = _
            "SELECT LineName, ControlCode FROM Master"

        Try
            cmd.CommandText = sql
            ' Clear keeps the columns from an earlier fill, so a repeat call replaces the rows
            ' rather than appending duplicates.
            _dtMaster.Clear()
            ' Fill opens the closed connection itself and closes it again, so no explicit Open is
            ' needed here.
            adp.Fill(_dtMaster)

            cmb.DataSource = _dtMaster
            cmb.DisplayMember = SYLEREX_LINENAME
            cmb.ValueMember = SYLEREX_CONTROLCODE
        Catch ex As Exception
            MessageBoxCust.Show(SylerexSekouMdbName & _
                "へのアクセスに失敗しました。", _
                "Connection Error" _
                , MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False

        Finally
            cn.Close()
            cn.Dispose()
            adp.Dispose()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Performs the same load as the combo overload, but binds to a list box and selects the first
    ''' row when any exist.
    ''' </summary>
    Public Function ReadMasterTable(ByVal lbx As ListBox) As Boolean
        Dim cn As New OleDbConnection
        cn.ConnectionString = CnName
        Dim cmd As OleDbCommand = cn.CreateCommand
        Dim adp As New OleDbDataAdapter(cmd)

        Dim sql As String = _
            "SELECT LineName, ControlCode FROM Master"

        Try
            cmd.CommandText = sql
            _dtMaster.Clear()
            adp.Fill(_dtMaster)

            lbx.DataSource = _dtMaster
            lbx.DisplayMember = SYLEREX_LINENAME
            lbx.ValueMember = SYLEREX_CONTROLCODE
            ' .NET はバインドしたリストの先頭行を選択し、呼出し側のボタンはそれを読む。Mono は
            ' 選択しない
            If _dtMaster.Rows.Count > 0 Then lbx.SelectedIndex = 0

        Catch ex As Exception
            MessageBoxCust.Show(SylerexSekouMdbName & _
            "へのアクセスに失敗しました。", _
            "Connection Error" _
            , MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False

        Finally
            cn.Close()
            cn.Dispose()
            adp.Dispose()
        End Try
        Return True
    End Function

    Public Function MdbExistent(ByVal DirPath As String, _
         ByVal FileName As String, _
         ByVal ErrorMsg As String, ByVal ErrorMsgTitle As String) As Boolean

        ' For example, "Data" becomes "Data.mdb". The check is case-sensitive, so "Data.MDB"
        ' becomes "Data.MDB.mdb".
        If FileName.EndsWith(".mdb") = False Then
            FileName = FileName & ".mdb"
        End If

        Dim Path As String
        ' Joins with a single forward slash: both "C:/PLCData/" and "C:/PLCData" give
        ' "C:/PLCData/Data.mdb".
        If DirPath.EndsWith("/") Then
            Path = DirPath & FileName
        Else
            Path = DirPath & "/" & FileName
        End If

        If File.Exists(Path) = False Then
            Dim result As DialogResult = MessageBoxCust.Show(Path & "が見つかりません。" & _
                Environment.NewLine & _
                 "バックアップから復元しますか？", _
                 FileName & " ReadError", _
                MessageBoxButtons.YesNo, _
                MessageBoxIcon.Question, _
                MessageBoxDefaultButton.Button1)

            If result = DialogResult.No Then
                ' Application.Exit only asks the message loops to close and then returns, so the
                ' caller still receives False and must stop on it.
                Application.Exit()
                Return False
            ElseIf result = DialogResult.Yes Then
                Dim BackUpPath As String = "./backup/" & FileName

                ''復元メソッド
                Dim NewPath As String = Path

                If File.Exists(BackUpPath) = False Then
                    MessageBoxCust.Show(ErrorMsg, ErrorMsgTitle, _
                         MessageBoxButtons.OK, _
                         MessageBoxIcon.Error)
                    Return False
                End If

                ' The folder created is MdbDirPath whatever DirPath was; CreateDirectory does
                ' nothing when that folder already exists.
                Directory.CreateDirectory(MdbDirPath)

                ' The copy does not overwrite, and the target was just found missing, so the two
                ' files do not collide.
                File.Copy(BackUpPath, NewPath)
            End If
        End If

        Return True
    End Function

    ''' <summary>上限下限を超える入力を無効</summary>
    ''' <param name="textBox">checkを行うTextBox</param>
    ''' <param name="scpStart">下限</param>
    ''' <param name="scpEnd">上限</param>
    ''' <param name="del">入力値が範囲外の場合,textboxの入力値を削除するならTrue</param>
    ''' <remarks>formatあり,TextBoxに対して使用</remarks>
    Public Function CheckValueScope(ByRef textBox As TextBox_Cust, _
                                    ByVal scpStart As String, _
                                    ByVal scpEnd As String, _
                                    Optional ByVal del As Boolean = False) As Boolean

        If textBox.Text = "" Then
            '空文字の場合は入力を許容する
            Return True
        Else
            ' Bounds that are not decimals return False without any message.
            If Decimal.TryParse(scpStart, _
                Nothing) = False OrElse _
            Decimal.TryParse(scpEnd, _
                Nothing) = False Then
                '数字変換不可
                Return False
            End If
            '数字に変換不可、または範囲外の場合
            If Decimal.TryParse(textBox.Text, Nothing) = False OrElse _
             Decimal.Parse(scpStart) > Decimal.Parse(textBox.Text) _
             OrElse Decimal.Parse(textBox.Text) > Decimal.Parse(scpEnd) Then

                ' Bounds are inclusive. With scpStart "0" and scpEnd "10", the text "10" passes,
                ' while "10.5" shows 範囲:0.00～10.00.
                MessageBoxCust.Show("入力値が範囲外です。範囲:" & _
                    String.Format("{0:0.00}", Decimal.Parse(scpStart)) & _
                    "～" & _
                    String.Format("{0:0.00}", Decimal.Parse(scpEnd)), _
                    "入力値の規定オーバー", _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Information)
                If del Then
                    textBox.Clear()
                End If
                ' Focus returns to the box with its text selected, or emptied when del is True, so
                ' the next keystroke replaces the rejected value.
                textBox.Select()
                textBox.SelectAll()
                Return False
            End If
        End If

        Return True
    End Function
    ''' <summary>上限下限を超える入力を無効にする&amp;可否表示</summary>
    ''' <param name="str">checkを行うstring</param>
    ''' <param name="scpStart">下限</param>
    ''' <param name="scpEnd">上限</param>
    ''' <param name="int">Intの判定をwantならTrue</param>
    Public Function CheckValueScope(ByRef str As String, _
                                    ByVal scpStart As String, _
                                    ByVal scpEnd As String, _
                                    Optional ByVal int As Boolean = False) As Boolean

        If str = "" Then
            Return True
        Else
            ' Decimal mode reports non-numeric input before checking the bounds. Integer mode
            ' rejects fractional text such as "1.5" with its own message, because Integer.TryParse
            ' fails on it.
            If int = False Then
                Dim temp1, temp2, temp3 As Decimal
                If Decimal.TryParse(str, temp3) = False Then
                    MessageBoxCust.Show("数値のみ入力してください。", _
                        "値が数値ではありません。", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Error)
                    Return False
                End If
                If Decimal.TryParse(scpStart, temp2) = False OrElse _
                 Decimal.TryParse(scpEnd, temp1) = False Then
                    Return False
                End If
                ' The range is inclusive against the parsed bounds: with "0" and "100", "100"
                ' passes and "100.01" fails.
                If temp2 > Decimal.Parse(str) OrElse _
                 Decimal.Parse(str) > temp1 Then
                    MessageBoxCust.Show("入力値が範囲外です。範囲:" & _
                        String.Format("{0:0.00}", temp2) & _
                        "～" & _
                        String.Format("{0:0.00}", temp1), _
                        "入力値の規定オーバー", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Information)
                    Return False
                End If
            ElseIf int = True Then
                Dim temp1, temp2, temp3 As Integer

                If Integer.TryParse(str, temp3) = False Then
                    MessageBoxCust.Show("正の整数のみ入力してください。", _
                         "値が正の整数ではありません。", _
                         MessageBoxButtons.OK, _
                         MessageBoxIcon.Error)
                    Return False
                End If
                If Integer.TryParse(scpStart, temp2) = False OrElse _
                 Integer.TryParse(scpEnd, temp1) = False Then
                    Return False
                End If
                If temp2 > Integer.Parse(str) OrElse _
                 Integer.Parse(str) > temp1 Then
                    ' Unlike the decimal branch, the bounds are shown exactly as the caller passed
                    ' them, without two-decimal formatting.
                    MessageBoxCust.Show("入力値が範囲外です。範囲:" & _
                        scpStart & _
                        "～" & _
                        scpEnd, _
                        "入力値の規定オーバー", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Information)
                    Return False
                End If
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Rounds away from zero at DecPoint decimals by scaling with 10^DecPoint. For example, 1.231
    ''' at 2 gives ceiling(123.1)/100 = 1.24, and -1.231 gives floor(-123.1)/100 = -1.24. Zero takes
    ''' the Else branch and stays 0.
    ''' </summary>
    Public Function MyRoundUp(ByVal Value As Decimal, _
            ByVal DecPoint As Integer, _
            Optional ByVal bln As Boolean = False, _
            Optional ByVal msg As String = "") As Decimal


        ''同じTextBoxの再入力をした場合に
        ''二重にエラーreturnがでる
        ''入力する小数の桁数を限定する

        ''前処理
        Dim TextChange As Decimal
        ' Math.Pow returns Double, and converting to Decimal is exact for small non-negative
        ' DecPoint, such as 2 giving 100.
        Dim Multiple As Decimal = CType(Math.Pow(10, DecPoint), Decimal)

        ''正の場合は切り上げ,負の場合は切り下げるが適用される
        If Value > 0 Then
            '切り上げ
            TextChange = Math.Ceiling(Value * Multiple) / Multiple
        Else
            '切り下げ
            TextChange = Math.Floor(Value * Multiple) / Multiple
        End If

        ' With bln set, the user is told only when value has more decimals than DecPoint, as
        ' counted by DecPointUC. A non-empty msg is shown on its own line above the notice. The
        ' returned value is the same either way.
        If bln = True Then
            Dim pointCount As Integer = DecPointUC(Value)
            If DecPoint < pointCount Then
                If msg <> "" Then
                    msg &= Environment.NewLine
                End If
                MessageBoxCust.Show(msg & "小数点【第" & DecPoint + 1 & "位】" & _
                                      "で切り上げられます。", _
                                      "入力値の切り上げ", _
                                      MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

        Return TextChange

    End Function

    ''' <summary>
    ''' Truncates toward zero. For example, 1.239 at 2 gives floor(123.9)/100 = 1.23, and -1.239
    ''' gives ceiling(-123.9)/100 = -1.23.
    ''' </summary>
    Public Function MyRoundDown(ByVal value As Decimal, _
      ByVal DecPoint As Integer, _
      Optional ByVal bln As Boolean = False, _
      Optional ByVal msg As String = "") As Decimal


        ''同じTextBoxの再入力をした場合に
        ''二重にエラーreturnがでる
        ''入力する小数の桁数を限定する

        ''前処理
        Dim TextChange As Decimal
        Dim Multiple As Decimal = CType(Math.Pow(10, DecPoint), Decimal)

        ''正の場合は切り下げ,負の場合は切り上げるが適用される
        If value > 0 Then
            '切り下げ
            TextChange = Math.Floor(value * Multiple) / Multiple
        Else
            '切り上げ
            TextChange = Math.Ceiling(value * Multiple) / Multiple
        End If


        ' Uses the same notice rule as MyRoundUp, but the wording says the digits are cut off.
        If bln = True Then
            Dim pointCount As Integer = DecPointUC(value)
            If DecPoint < pointCount Then

                If msg <> "" Then
                    msg &= Environment.NewLine
                End If
                MessageBoxCust.Show(msg & "小数点【第" & DecPoint + 1 & "位】以下は" & _
                                    "切り捨てられます。", _
                                    "入力値の切り捨て", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

        Return TextChange

    End Function

    ''' <summary>
    ''' Rounds half away from zero. For example, 1.235 at 2 gives floor(123.5+0.5)/100 = 1.24,
    ''' -1.235 gives ceiling(-123.5-0.5)/100 = -1.24, and -1.234 gives ceiling(-123.9)/100 = -1.23.
    ''' </summary>
    Public Function MyRound(ByVal value As Decimal, _
          ByVal DecPoint As Integer, _
          Optional ByVal bln As Boolean = False, Optional ByVal msg As String = "") As Decimal

        ''同じTextBoxの再入力をした場合に
        ''二重にエラーreturnがでる
        ''入力する小数の桁数を限定する

        ''前処理
        Dim TextChange As Decimal
        Dim Multiple As Decimal = CType(Math.Pow(10, DecPoint), Decimal)


        ''正の場合は四捨五入,負の場合は五捨四入が適用される
        If value > 0 Then
            ''四捨五入
            TextChange = Math.Floor(value * Multiple + 0.5D) / Multiple
        Else
            ''五捨四入
            TextChange = Math.Ceiling(value * Multiple - 0.5D) / Multiple
        End If


        ' Uses the same notice rule as MyRoundUp, worded for rounding.
        If bln = True Then
            Dim pointCount As Integer = DecPointUC(value)
            If DecPoint < pointCount Then
                If msg <> "" Then
                    msg &= Environment.NewLine
                End If
                MessageBoxCust.Show(msg & _
                                    "小数点【第" & DecPoint + 1 & "位】で四捨五入されます。", _
                                    "入力値の四捨五入", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

        Return TextChange

    End Function

    ''' <summary>
    ''' Counts decimal digits by taking the fractional part and measuring its text. For 1.25 the
    ''' fraction is 0.25, and "0.25" has length 4, minus 2 for "0.", giving 2. Decimal keeps its
    ''' scale, so 1.250 counts 3. For negatives the floor makes the fraction positive: -1.25 gives
    ''' -1.25-(-2) = 0.75, still 2.
    ''' </summary>
    Public Function DecPointUC(ByVal value As Decimal) As Integer

        Dim int As Integer
        Dim subt As Decimal
        Dim Length As Integer

        ' Converting to Integer throws OverflowException when the value lies beyond the Integer
        ' range.
        int = CType(Math.Floor(value), Integer)
        subt = value - int
        If subt = 0 Then    '小数点以下がなければreturn
            Return 0
        End If
        Length = subt.ToString.Length - 2
        Return Length

    End Function

    ''' <summary>
    ''' Maps only the full-width digits ０ to ９ to ASCII. Full-width signs, decimal points and every
    ''' other character pass through unchanged.
    ''' </summary>
    Public Function NumHalfConvert(ByVal str As String) As String
        Return str.Replace("０", "0").Replace("１", "1").Replace("２", "2").Replace("３", "3").Replace("４", "4").Replace("４", "4").Replace("５", "5").Replace("６", "6").Replace("７", "7").Replace("８", "8").Replace("９", "9")
    End Function

    ''' <summary>
    ''' Parses with the current culture and discards the value, so surrounding whitespace, a leading
    ''' sign and thousands separators are all accepted.
    ''' </summary>
    Public Function NumberOf(ByVal value As String) As Boolean
        If Decimal.TryParse(value, Nothing) Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Formats today's date in the Japanese era calendar. Here gg is the era name and yy the
    ''' two-digit year within that era, followed by month and day without leading zeros. The culture
    ''' is built here, so the thread's culture does not affect the result.
    ''' </summary>
    Public Function DateTimeJpn() As String
        '日付を読むときの文字列データ
        Dim cul As New CultureInfo("ja-JP", True)
        '日付の表イメージ(DateTimeFormat)を
        '和暦(Calendar=JapaneseCalendar)に設定
        cul.DateTimeFormat.Calendar = New JapaneseCalendar()
        Return DateTime.Now.ToString("ggyy年M月d日", cul)
    End Function

    ''' <summary>
    ''' Applies the same era formatting to a given date. A date before the calendar's earliest
    ''' supported era makes ToString throw.
    ''' </summary>
    Public Function DateTimeJpn(ByVal dateTime As DateTime) As String
        '日付を読むときの文字列データ
        Dim cul As New CultureInfo("ja-JP", True)
        '日付の表イメージ(DateTimeFormat)を
        '和暦(Calendar=JapaneseCalendar)に設定
        cul.DateTimeFormat.Calendar = New JapaneseCalendar()
        Return dateTime.ToString("ggyy年M月d日", cul)
    End Function

    ''' <summary>
    ''' Sets the form to maxWidth by maxHeight, reducing each to the working area minus its margin
    ''' when too large. For example, height 900 on an 860-pixel working area with MarginTopBottom 40
    ''' becomes 820. Each margin is subtracted once in total, not per side, and the form's position
    ''' is left unchanged. With primary True the primary screen is measured; otherwise it is the
    ''' screen holding the largest part of the form.
    ''' </summary>
    Public Sub ChangeFormSize(ByRef frm As Form, ByVal primary As Boolean, ByVal maxHeight As Integer, ByVal maxWidth As Integer, Optional ByVal MarginTopBottom As Integer = 0, Optional ByVal MarginLeftRight As Integer = 0)
        Dim height, width As Integer
        Dim Screenwidth, Screenheight As Integer
        If primary Then
            Screenwidth = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width
            Screenheight = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height
        Else
            Screenwidth = System.Windows.Forms.Screen.FromControl(frm).WorkingArea.Width
            Screenheight = System.Windows.Forms.Screen.FromControl(frm).WorkingArea.Height
        End If

        If maxHeight <= Screenheight - MarginTopBottom Then
            height = maxHeight
        Else
            height = Screenheight - MarginTopBottom
        End If

        If maxWidth <= Screenwidth - MarginLeftRight Then
            width = maxWidth
        Else
            width = Screenwidth - MarginLeftRight
        End If

        frm.Width = width
        frm.Height = height
    End Sub

#Region "プロパティ"

    ''' <summary>
    ''' MdbExistent uses this folder to recreate the database directory; it has the same value as
    ''' CSVDIR.
    ''' </summary>
    Public ReadOnly Property MdbDirPath() As String
        Get
            Return CSVDIR
        End Get
    End Property

    ''' <summary>
    ''' CnName is built from this path, which with CSVDIR is C:/PLCData/SylerexSekou.mdb.
    ''' </summary>
    Public ReadOnly Property SylerexSekouMdbPath() As String
        Get
            Return CSVDIR & SYLEREX_MDBNAME
        End Get
    End Property

    ''' <summary>
    ''' This is the bare file name, used in the access-error messages of ReadMasterTable.
    ''' </summary>
    Public ReadOnly Property SylerexSekouMdbName() As String
        Get
            Return SYLEREX_MDBNAME
        End Get
    End Property

    ''' <summary>
    ''' Fixed when the module is first used, so every connection points at SylerexSekou.mdb under
    ''' CSVDIR. The Jet 4.0 provider exists only for 32-bit processes.
    ''' </summary>
    Public ReadOnly CnName As String = "Provider=Microsoft.Jet.OLEDB.4.0;" _
                                            & "Data Source=" & SylerexSekouMdbPath

#End Region

End Module
