Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization
Imports System.Windows.Forms

''' <summary>
''' ファイル入出力
''' </summary>
''' <remarks></remarks>
Public Class ClsFIO

    ''' <summary>インスタンスの生成を禁止</summary>
    ''' <remarks></remarks>
    Private Sub New()
    End Sub

#Region "バイナリシリアライズ"

    ''' <summary>
    ''' オブジェクト保存
    ''' </summary>
    ''' <param name="obj">オブジェクト</param>
    ''' <param name="sfDlg">保存ダイアログ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Shared Function SaveToBinaryFile(ByVal obj As Object, ByRef sfDlg As SaveFileDialog) As FileSOResult
        ' The dialog picks the path. OK leads to the path overload; any other dialog result is
        ' reported as Cancel.
        If sfDlg.ShowDialog() = DialogResult.OK Then
            If SaveToBinaryFile(obj, sfDlg.FileName) Then
                Return FileSOResult.OK
            Else
                ' Miss means the user chose a file but serializing it failed.
                Return FileSOResult.Miss
            End If
        Else
            Return FileSOResult.Cancel
        End If
    End Function

    ''' <summary>
    '''  オブジェクトを指定したパスのバイナリファイルに保存
    ''' </summary>
    ''' <param name="obj">オブジェクト</param>
    ''' <param name="fullPath">出力ファイルのフルパス</param>
    ''' <returns>成否</returns>
    ''' <remarks></remarks>
    Public Overloads Shared Function SaveToBinaryFile(ByVal obj As Object, ByVal fullPath As String) As Boolean
        'オブジェクトをバイナリファイルに書き込む
        Using fs As New FileStream(fullPath, FileMode.Create, FileAccess.Write)
            'BinaryFormatterの作成
            Dim bf As New BinaryFormatter()

            Try
                ' FileMode.Create has already created or truncated the file, so a failure here
                ' leaves an empty or partial file behind. Errors while opening the stream happen
                ' outside the Try and reach the caller.
                bf.Serialize(fs, obj)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Using

    End Function

    ''' <summary>
    ''' オブジェクト開く
    ''' </summary>
    ''' <param name="ofDlg">開くファイルダイアログ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Shared Function OpenFromBinaryFile(ByRef ofDlg As OpenFileDialog, ByRef result As Object) As FileSOResult

        'ユーザに指定されたバイナリファイルからオブジェクトを復元する
        If (ofDlg.ShowDialog() = DialogResult.OK) Then
            ' This one-argument call binds to the dialog-only overload below. On failure result
            ' becomes Nothing; after Cancel it keeps whatever the caller passed in.
            result = OpenFromBinaryFile(ofDlg)
            If result IsNot Nothing Then
                Return FileSOResult.OK
            Else
                Return FileSOResult.Miss
            End If
        End If
        Return FileSOResult.Cancel
    End Function

    ''' <summary>
    '''  オブジェクトをファイルから読み込んで復元する
    ''' </summary>
    ''' <param name="ofdlg">開くファイルダイアログ</param>
    ''' <returns>復元されたオブジェクト</returns>
    ''' <remarks></remarks>
    Public Overloads Shared Function OpenFromBinaryFile(ByRef ofdlg As OpenFileDialog) As Object
        'オブジェクトをバイナリファイルから読み込んで復元する
        Using fs As New FileStream(ofdlg.FileName, FileMode.Open, FileAccess.Read)
            'BinaryFormatterの作成（保存ファイルに書かれる型だけを復元する）
            Dim bf As New BinaryFormatter()
            ' Every type the stream names goes through PreserveDataBinder, so a type outside its
            ' list makes Deserialize throw.
            bf.Binder = New PreserveDataBinder()

            Try
                Return bf.Deserialize(fs)
            Catch ex As Exception
                ' Binder rejections and damaged files both end here, so the caller sees only
                ' Nothing. A missing file fails earlier, in the FileStream constructor, and is not
                ' caught.
                Return Nothing
            End Try

        End Using
    End Function

    ''' <summary>
    ''' 保存データ（PreserveDataSylerex、PreserveDataKariage）とその DataTable（DataTable が書く Version を含む）以外の型は復元しない
    ''' </summary>
    Private NotInheritable Class PreserveDataBinder
        Inherits System.Runtime.Serialization.SerializationBinder

        ''' <summary>
        ''' Matches on the full type name alone; assemblyName is not consulted. A field of any
        ''' further type added to the saved classes must also be listed here, or files containing it
        ''' stop loading.
        ''' </summary>
        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            For Each t As Type In {GetType(PreserveDataSylerex), GetType(PreserveDataKariage), GetType(DataTable), GetType(Version)}
                If t.FullName = typeName Then Return t
            Next
            Throw New System.Runtime.Serialization.SerializationException(typeName & " は復元できません。")
        End Function
    End Class

#End Region

#Region "XMLシリアライズ"

    ''' <summary>
    ''' オブジェクト保存
    ''' </summary>
    ''' <param name="obj">オブジェクト</param>
    ''' <param name="sfDlg">保存ダイアログ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Shared Function SaveToXmlFile(ByVal obj As Object, ByVal sfDlg As SaveFileDialog) As FileSOResult
        If sfDlg.ShowDialog() = DialogResult.OK Then
            If SaveToXmlFile(obj, sfDlg.FileName) Then
                Return FileSOResult.OK
            Else
                Return FileSOResult.Miss
            End If
        Else
            Return FileSOResult.Cancel
        End If
    End Function

    ''' <summary>
    '''  オブジェクトを指定したパスのXmlファイルに保存
    ''' </summary>
    ''' <param name="obj">オブジェクト</param>
    ''' <param name="fullPath">出力ファイルのフルパス</param>
    ''' <returns>成否</returns>
    ''' <remarks></remarks>
    Public Overloads Shared Function SaveToXmlFile(ByVal obj As Object, ByVal fullPath As String) As Boolean
        'XmlSerializerオブジェクトを作成
        Dim xs As New XmlSerializer(obj.GetType())
        'ファイルへの書き込みを開く
        Using fs As New FileStream(fullPath, FileMode.Create)

            ' The XmlSerializer was built before the Try from obj's runtime type. A type it cannot
            ' handle, or an obj of Nothing, therefore throws to the caller instead of returning
            ' False.
            Try
                'シリアル化し、XMLファイルに保存する
                xs.Serialize(fs, obj)
                Return True
            Catch ex As Exception
                Return False
            Finally
                ' Closes the stream ahead of the Using's Dispose; closing a FileStream a second
                ' time has no effect.
                fs.Close()
            End Try

        End Using
    End Function

    ''' <summary>
    ''' オブジェクト開く
    ''' </summary>
    ''' <param name="ofDlg">開くファイルダイアログ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Shared Function OpenFromXmlFile(ByRef ofDlg As OpenFileDialog, ByVal typ As Type, ByRef result As Object) As FileSOResult

        'ユーザに指定されたXMLファイルからオブジェクトを復元する
        If (ofDlg.ShowDialog() = DialogResult.OK) Then
            ' Follows the same result rules as OpenFromBinaryFile: Nothing means Miss, and Cancel
            ' leaves result untouched.
            result = OpenFromXmlFile(ofDlg, typ)
            If result IsNot Nothing Then
                Return FileSOResult.OK
            Else
                Return FileSOResult.Miss
            End If
        End If
        Return FileSOResult.Cancel
    End Function

    ''' <summary>
    '''  オブジェクトをファイルから読み込んで復元する
    ''' </summary>
    ''' <param name="ofDlg">開くファイルダイアログ</param>
    ''' <param name="typ">型</param>
    ''' <returns>復元されたオブジェクト</returns>
    ''' <remarks></remarks>
    Public Overloads Shared Function OpenFromXmlFile(ByRef ofDlg As OpenFileDialog, ByVal typ As Type) As Object
        'XmlSerializerオブジェクトを作成
        Dim xs As New XmlSerializer(typ)

        'ファイルを開く
        Using fs As New FileStream(ofDlg.FileName, FileMode.Open)
            Try
                'XMLファイルから読み込み、逆シリアル化する
                Dim settings As New System.Xml.XmlReaderSettings()
                ' A DOCTYPE in the file raises an XmlException, which the Catch turns into
                ' Nothing.
                settings.DtdProcessing = System.Xml.DtdProcessing.Prohibit
                ' With no resolver, no outside resource named in the file is fetched.
                settings.XmlResolver = Nothing
                ' typ must be the type the file was written as. A mismatched root element makes
                ' Deserialize throw, which also ends as Nothing.
                Return xs.Deserialize(System.Xml.XmlReader.Create(fs, settings))
            Catch ex As Exception
                Return Nothing
            Finally
                fs.Close()
            End Try
        End Using
    End Function

#End Region

End Class
