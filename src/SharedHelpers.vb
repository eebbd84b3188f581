Imports System.Configuration
Imports System.IO
Imports Npgsql

''' <summary>
''' Runs the program's SQL against the Machines database and reads and writes its files.
''' </summary>
Public Module SharedHelpers
    Public ServerRootPath As String = ConfigurationManager.AppSettings("ServerRootPath")
    Public Const FieldSeparator As String = "|"

    ''' <summary>
    ''' The rows the query returns; a failed query throws its error to the caller's worker.
    ''' </summary>
    Public Function QueryTable(ByVal sql As String) As DataTable
        Using connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Machines").ConnectionString)
            Using adapter As New NpgsqlDataAdapter(sql, connection)
                Dim table As New DataTable
                adapter.Fill(table)
                Return table
            End Using
        End Using
    End Function

    Public Function HasRows(ByVal table As DataTable) As Boolean
        Return table IsNot Nothing AndAlso table.Rows.Count > 0
    End Function

    Public Function ReadFileBytes(ByVal path As String) As Byte()
        Return File.ReadAllBytes(path)
    End Function

    Public Function LoadBitmap(ByVal path As String) As Bitmap
        Return New Bitmap(New MemoryStream(File.ReadAllBytes(path)))
    End Function

    ''' <summary>
    ''' Keeps the last image bytes in one file beside the program.
    ''' </summary>
    Public Sub SaveBytesToFile(ByVal bytes As Byte())
        File.WriteAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "image.bin"), bytes)
    End Sub
End Module
