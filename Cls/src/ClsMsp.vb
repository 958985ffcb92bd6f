' Gathers shared helpers for Windows Forms screens: showing a form modally and then disposing it,
' sending clipboard commands to the focused TextBox, and resetting the input controls on a form.
' The Wire.mdb and PowerLine.mdb maintenance helpers first call ClsDB.MdbExistent for that file
' under C:/PLCData/. They show the form only when that call returns True. Every dialog helper
' takes ownership of the form it is given and disposes it on each path, so a caller needs a new
' form for each call.
Option Explicit On 

Public Class ClsMsp

    Private Sub New()

    End Sub
    ''' <summary>
    ''' 版情報表示があれば、表示します
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Sub VersionInformation()
        ' The dialog is created outside the Try, so an exception from its constructor reaches the
        ' caller. An exception from ShowDialog is swallowed, and Finally still disposes the
        ' dialog.
        Dim dialog As New AbxVerInf()

        Try
            dialog.ShowDialog()
        Catch ex As Exception
            'NOP
        Finally
            dialog.Dispose()
        End Try
    End Sub

    'テキストボックスで「貼り付け」実行（13 3:暫定処理:ProNo16）
    Public Shared Sub Paste(ByVal frm As Form)
        Dim objText As TextBox
        ' Only a focused TextBox, or a subclass of one, gets the command. If the active control is
        ' anything else, or there is no active control, the call does nothing.
        If TypeOf frm.ActiveControl Is TextBox Then
            objText = DirectCast(frm.ActiveControl, TextBox)
            objText.Paste()
        End If
    End Sub

    'テキストボックスで「コピー」実行（13 3:暫定処理:ProNo16）
    Public Shared Sub Copy(ByVal frm As Form)
        Dim objText As TextBox
        ' This uses the same focus test as Paste, and copying leaves the box's text unchanged.
        If TypeOf frm.ActiveControl Is TextBox Then
            objText = DirectCast(frm.ActiveControl, TextBox)
            objText.Copy()
        End If
    End Sub

    'テキストボックスで「切り取り」実行（13 3:暫定処理:ProNo16）
    Public Shared Sub Cut(ByVal frm As Form)
        Dim objText As TextBox
        If TypeOf frm.ActiveControl Is TextBox Then
            objText = DirectCast(frm.ActiveControl, TextBox)
            objText.Cut()
        End If
    End Sub

    ''' <summary>
    ''' 延線基本マスターメンテナンス画面表示
    ''' </summary>
    ''' <param name="frm"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function SylerexDataMainte(ByVal frm As Form) As DialogResult

        ' ret starts as DialogResult.None, so if ShowDialog throws, the caller gets None instead
        ' of an exception.
        Dim ret As DialogResult
        Try
            ret = frm.ShowDialog()
        Catch ex As Exception
            'NOP
        Finally
            ' The form is disposed even after a normal close, so the caller must not show it or
            ' read its controls again.
            frm.Dispose()
        End Try
        Return ret
    End Function

    ''' <summary>
    ''' アンリツメンテナンス画面表示
    ''' </summary>
    ''' <param name="frm"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function WireDataMainte(ByVal frm As Form) As DialogResult

        Dim ret As DialogResult
        Dim FAILED_MESSAGE As String = "バックアップファイルが存在しない為復元できませんでした。"
        Dim FAILED_TITLE As String = "復元失敗"
        Dim isExists As Boolean

        ' FAILED_MESSAGE and FAILED_TITLE are only handed to ClsDB.MdbExistent; this method never
        ' displays them itself.
        isExists = ClsDB.MdbExistent("C:/PLCData/", "Wire.mdb", FAILED_MESSAGE, FAILED_TITLE)
        ' If the check returns False, the form is disposed without being shown and DialogResult.No
        ' is returned. A caller sees this the same way as a form the user closed with No.
        If Not isExists Then
            frm.Dispose()
            Return DialogResult.No
        End If

        Try
            ret = frm.ShowDialog()
        Catch ex As Exception
            'NOP
        Finally
            frm.Dispose()
        End Try
        Return ret
    End Function

    ''' <summary>
    ''' パワーラインデータメンテナンス画面表示
    ''' </summary>
    ''' <param name="frm"></param>
    ''' <returns></returns>
    ''' <remarks>PowerLine.mdbが存在しない場合は処理しない。（ProNo.28）</remarks>
    Public Shared Function PowerLinewDataMainte(ByVal frm As Form) As DialogResult

        Dim ret As DialogResult
        Dim FAILED_MESSAGE As String = "バックアップファイルが存在しない為復元できませんでした。"
        Dim FAILED_TITLE As String = "復元失敗"
        Dim isExists As Boolean

        ' This follows the same flow as WireDataMainte, but checks PowerLine.mdb in the same
        ' folder.
        isExists = ClsDB.MdbExistent("C:/PLCData/", "PowerLine.mdb", FAILED_MESSAGE, FAILED_TITLE)
        If Not isExists Then
            frm.Dispose()
            Return DialogResult.No
        End If

        Try
            ret = frm.ShowDialog()
        Catch ex As Exception
            'NOP
        Finally
            frm.Dispose()
        End Try
        Return ret
    End Function

    ''' <summary>
    ''' コントロールクリア
    ''' </summary>
    ''' <param name="frm">フォーム</param>
    ''' <remarks></remarks>
    Public Shared Sub ControlValueClear(ByVal frm As Form)
        Dim ctrl As Control
        Dim ctrlSub As Control

        ' Only the form's direct children, and the direct children of a GroupBox, are visited.
        ' Controls inside a Panel, a TabControl or a nested GroupBox keep their values.
        For Each ctrl In frm.Controls

            If TypeOf ctrl Is TextBox Then
                ' ReadOnly text boxes are skipped, so their text survives the reset.
                If Not DirectCast(ctrl, TextBox).ReadOnly Then
                    DirectCast(ctrl, TextBox).Clear()
                End If
                Continue For
            End If

            If TypeOf ctrl Is ComboBox Then
                ' A ComboBox with no items has no index 0, so it is left as it is.
                If DirectCast(ctrl, ComboBox).Items.Count > 0 Then
                    DirectCast(ctrl, ComboBox).SelectedIndex = 0
                End If
                Continue For
            End If

            If TypeOf ctrl Is DataGridView Then
                ' RejectChanges rolls the bound table back to its last AcceptChanges state: rows
                ' added since then are removed and edited rows get back their old values. A grid
                ' bound through a BindingSource or a DataView is left as it is.
                If TypeOf DirectCast(ctrl, DataGridView).DataSource Is DataTable Then
                    DirectCast(DirectCast(ctrl, DataGridView).DataSource, DataTable).RejectChanges()
                End If
                Continue For
            End If

            If TypeOf ctrl Is GroupBox Then
                ' This block repeats the top-level rules for the GroupBox's children, so a change
                ' to one set of rules has to be copied to the other.
                For Each ctrlSub In ctrl.Controls
                    If TypeOf ctrlSub Is TextBox Then
                        If Not DirectCast(ctrlSub, TextBox).ReadOnly Then
                            DirectCast(ctrlSub, TextBox).Clear()
                        End If
                        Continue For
                    End If

                    If TypeOf ctrlSub Is ComboBox Then
                        If DirectCast(ctrlSub, ComboBox).Items.Count > 0 Then
                            DirectCast(ctrlSub, ComboBox).SelectedIndex = 0
                        End If
                        Continue For
                    End If

                    If TypeOf ctrlSub Is DataGridView Then
                        If TypeOf DirectCast(ctrlSub, DataGridView).DataSource Is DataTable Then
                            DirectCast(DirectCast(ctrlSub, DataGridView).DataSource, DataTable).RejectChanges()
                        End If
                        Continue For
                    End If
                Next

            End If
        Next
    End Sub

End Class
