Imports System.IO
Imports System
Imports System.Management

Partial Public NotInheritable Class DataPanel

    ''' <summary>
    ''' Writes the cabinet product and then its file list into one stream, overwriting any existing
    ''' file. LoadData and LoadProductData read the objects back in exactly this order, so swapping
    ''' or inserting a Serialize call changes what both of them read.
    ''' </summary>
    Public Function SaveData(ByVal fName As Object) As Boolean
        Dim bnr As New Runtime.Serialization.Formatters.Binary.BinaryFormatter

        ' Opening happens before the Try, so an invalid path or an access error is thrown to the
        ' caller instead of producing a False result.
        Dim fs As FileStream = New FileStream(CStr(fName), FileMode.Create)

        Try

            bnr.Serialize(fs, modG.Cabinet.Product())
            bnr.Serialize(fs, modG.Cabinet.Files())

            If Not (fs Is Nothing) Then
                fs.Flush()
                fs.Close()
                fs.Dispose()
            End If

            Return True
        Catch ex As Exception

            If Not (fs Is Nothing) Then
                fs.Close()
                fs.Dispose()
            End If


            Return False
        Finally

            ' Finally runs on success and failure alike, so the stream is closed even after a
            ' Return value has already been chosen above.
            If Not (fs Is Nothing) Then
                fs.Close()
                fs.Dispose()
            End If

        End Try


    End Function

    ''' <summary>
    ''' Returns False for a missing file or for any exception raised while deserializing either
    ''' object.
    ''' </summary>
    Public Function LoadData(ByVal fileName As String) As Boolean
        Dim fs As FileStream
        Dim bnr As Runtime.Serialization.Formatters.Binary.BinaryFormatter

        If Not (IO.File.Exists(fileName)) Then
            Return False
        End If

        fs = New FileStream(fileName, FileMode.Open)

        bnr = New Runtime.Serialization.Formatters.Binary.BinaryFormatter
        ' Type names read from the file are resolved through DataFileBinder rather than the
        ' formatter's default lookup.
        bnr.Binder = New DataFileBinder
        Dim loaded As New CabinetInfo

        Try

            loaded.Product(CType(bnr.Deserialize(fs), clProductData))
            loaded.Files(CType(bnr.Deserialize(fs), List(Of clFileInfo)))
            ' modG.Cabinet is replaced only after both objects deserialize, so a truncated or
            ' mismatched file leaves the current cabinet untouched.
            modG.Cabinet = loaded


            Return True

        Catch ex As Exception

            If Not (fs Is Nothing) Then
                fs.Close()
                fs.Dispose()
            End If

            Return False

        Finally

            If Not (fs Is Nothing) Then
                fs.Close()
                fs.Dispose()
            End If

        End Try

    End Function

    Public Function LoadProductData(ByVal fileName As String) As Boolean
        Dim fs As FileStream
        Dim bnr As Runtime.Serialization.Formatters.Binary.BinaryFormatter

        If Not (IO.File.Exists(fileName)) Then
            ' Exit Function returns the Boolean default, False, for a missing file.
            Exit Function
        End If

        fs = New FileStream(fileName, FileMode.Open)

        bnr = New Runtime.Serialization.Formatters.Binary.BinaryFormatter
        bnr.Binder = New DataFileBinder

        Try

            ' Reads only the first object in the file, the product that SaveData writes first, and
            ' hands it directly to the existing modG.Cabinet instead of to a staged copy.
            modG.Cabinet.Product(CType(bnr.Deserialize(fs), clProductData))

            Return True

        Catch ex As Exception

            If Not (fs Is Nothing) Then
                fs.Close()
                fs.Dispose()
            End If

            Return False

        Finally

            If Not (fs Is Nothing) Then
                fs.Close()
                fs.Dispose()
            End If

        End Try

    End Function

    Private Sub winInfo_Load(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
