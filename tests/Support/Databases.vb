Imports System.IO

''' <summary>
''' Puts fresh copies of the shipped databases (./backup/*.mdb, built from data/) where the code
''' looks for them: "C:/PLCData/", a relative folder here.
''' </summary>
Public Module Databases

    Public Const PLCDATA_DIR As String = "C:/PLCData/"

    Public Sub Restore()
        If Directory.Exists(PLCDATA_DIR) Then Directory.Delete(PLCDATA_DIR, True)
        Directory.CreateDirectory(PLCDATA_DIR)
        For Each mdb In Directory.GetFiles("backup", "*.mdb")
            File.Copy(mdb, PLCDATA_DIR & Path.GetFileName(mdb))
        Next
    End Sub
End Module
