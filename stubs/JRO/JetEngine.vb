' Stand-in for JRO.JetEngine, the COM class of "Microsoft Jet and Replication Objects 2.6 Library"
' (msjro.dll), which is Windows-only. Only CompactDatabase is called (002_tpRepair). The databases are
' the SQLite files of the Jet OLE DB stand-in (stubs/JetOleDb), which must be compiled into the same project:
' the source is compacted into the new destination file with SQLite's VACUUM INTO.
Imports System.Data.OleDb
Imports System.IO

Namespace Global.JRO

    <Runtime.InteropServices.ProgId("JRO.JetEngine")>
    Public Class JetEngine

        ''' <summary>
        ''' Compacts the database named by "Data Source=" in SourceConnection into a new file named by
        ''' "Data Source=" in Destconnection. Like Jet, it throws when the destination already exists
        ''' or the source can't be opened, and leaves the source as it was.
        ''' </summary>
        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
            Dim destination As New OleDbConnection(Destconnection)
            Dim destinationPath As String = OleDbConnection.JetFilePath(destination.DataSource)
            If destination.DataSource = "" Then Throw New ArgumentException("The destination connection names no Data Source.")
            If File.Exists(destinationPath) Then Throw New IOException("Database already exists.")
            Using source As New OleDbConnection(SourceConnection)
                source.Open()
                Using command As New OleDbCommand("VACUUM INTO ?", source)
                    command.Parameters.AddWithValue("Destination", Path.GetFullPath(destinationPath))
                    command.ExecuteNonQuery()
                End Using
            End Using
        End Sub

    End Class

End Namespace
