' Holds the shared OLE DB objects. koneksi replaces conn with a newly opened connection to
' Database.mdb in the program folder, and callers then build cmd on conn.
Imports System.Data.OleDb
Imports Microsoft.Win32
Module Module1

    Public cmd As OleDbCommand
    Public da As OleDbDataAdapter
    Public ds As DataSet
    Public dr As OleDbDataReader
    Public conn As New OleDbConnection
    Public Sub koneksi()
        conn = New OleDbConnection("provider=microsoft.ace.oledb.12.0;data source=" & My.Application.Info.DirectoryPath & "\Database.mdb")
        conn.Open()
    End Sub
    Public NamaSekolah As String = "Bell Sekolah Gratis"

End Module
