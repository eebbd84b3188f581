Imports System
Imports System.Collections.Generic
Imports System.Diagnostics.CodeAnalysis
Imports System.IO
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Runtime.InteropServices
Imports System.Runtime.CompilerServices
Imports System.Threading

Partial Friend Module AssemblyLoader

    <DllImport("kernel32.dll", EntryPoint:="MoveFileEx")> _
    Private Function MoveFileEx(ByVal existingFileName As String, ByVal newFileName As String, ByVal moveFlags As Integer) As Boolean
    End Function

    <StructLayout(LayoutKind.Sequential)> _
    Partial Private Structure AssemblyNameInfo

        Public Version As System.Version

        Public Name As String
        Public Culture As String
        Public PublicKeyToken As String

        Public Sub New(ByVal fullName As String)
            Me.Version = New System.Version
            Me.Name = String.Empty
            Me.Culture = Nothing
            Me.PublicKeyToken = Nothing

            For Each part As String In fullName.Split(","c)
                Dim item As String = part.Trim()

                If item.StartsWith("Version=", StringComparison.Ordinal) Then
                    Me.Version = New System.Version(item.Substring("Version=".Length))
                ElseIf item.StartsWith("Culture=", StringComparison.Ordinal) Then
                    Me.Culture = item.Substring("Culture=".Length)
                    If Me.Culture = "neutral" Then
                        Me.Culture = Nothing
                    End If

                ElseIf item.StartsWith("PublicKeyToken=", StringComparison.Ordinal) Then
                    Me.PublicKeyToken = item.Substring("PublicKeyToken=".Length)
                    If Me.PublicKeyToken = "null" Then
                        Me.PublicKeyToken = Nothing
                    End If
                Else

                    Me.Name = item
                End If

            Next

        End Sub
    End Structure

    Private Class AssemblyCache


        Friend Shared ReadOnly Assemblies As _
            New Dictionary(Of String, Assembly)(StringComparer.Ordinal)

    End Class

    Friend Sub RegisterAssemblyResolver()


        AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf ResolveAssembly

    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)> _
    Private Function ResolveAssembly(ByVal sender As Object, ByVal args As ResolveEventArgs) As Assembly

        '
        ' Get the name of the assembly, this is what our embedded resources use as identifiers.
        '
        Dim requested As New AssemblyNameInfo(args.Name)



        Dim requestedName As String = requested.GetFullName(False)
        Dim encodedName As String = Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(requestedName))
        '
        ' Next, figure out which embedded resource, if any, the requested assembly maps to.
        '
        Dim resourceMap As String = My.Resources.EmbeddedAssemblies


        Dim entries() As String = resourceMap.Split(","c)


        Dim useTempFile As Boolean = False
        Dim resourceName As String = Nothing
        Dim fileName As String = Nothing

        For entryIndex As Integer = 0 To entries.Length - 1 Step 3


            If entries(entryIndex).Equals(encodedName, StringComparison.Ordinal) Then

                resourceName = entries(entryIndex + 1)
                fileName = entries(entryIndex + 2)

                Dim separator As Integer = resourceName.IndexOf("|"c)

                If separator >= 0 Then
                    Dim options As String = resourceName.Substring(0, separator)
                    resourceName = resourceName.Substring(separator + 1)

                    useTempFile = options.IndexOf("c"c) <> -1


                End If

                Exit For

            End If

        Next


        If resourceName Is Nothing Then
            Return Nothing

        End If


        Dim cache As Dictionary(Of String, Assembly) = AssemblyCache.Assemblies

        Dim loaded As Assembly

        Monitor.Enter(cache)

        Try


            If Not cache.TryGetValue(resourceName, loaded) Then
                '
                ' Read the embedded resource into an array of bytes (program image).
                '
                Dim resourceStream As Stream = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(resourceName)

                If resourceStream Is Nothing Then
                    Return Nothing

                End If

                Dim imageLength As Integer = CInt(resourceStream.Length)
                Dim image(imageLength - 1) As Byte

                resourceStream.Read(image, 0, imageLength)

                resourceStream.Dispose()
                imageLength = image.Length

                '
                ' Decode the filename from its UTF8 base-64 representation to the original unicode name.
                '


                Dim nameBytes() As Byte = Convert.FromBase64String(fileName)
                fileName = System.Text.Encoding.UTF8.GetString(nameBytes, 0, nameBytes.Length)

                '
                ' First, attempt to load the assembly without creating a temporary file.
                '

                If useTempFile = False Then


                    Try

                        loaded = Assembly.Load(image)

                    Catch LoadEx As System.IO.FileLoadException
                        '
                        ' Could not load byte array because of access denied or similar failure. Try temp file.
                        '
                        useTempFile = True

                    Catch BadEx As System.BadImageFormatException


                        useTempFile = True
                    End Try
                End If

                If useTempFile Then

                    Try


                        Dim tempFolder As String = Path.Combine(Path.GetTempPath(), resourceName)
                        ' Create temp directory if it does not exist.
                        Directory.CreateDirectory(tempFolder)
                        Dim tempFile As String = Path.Combine(tempFolder, fileName)
                        ' Create temp file (in temp dir) if it does not exist.
                        '

                        If Not File.Exists(tempFile) Then
                            Dim fileStream As Stream = File.Create(tempFile)
                            fileStream.Write(image, 0, imageLength)

                            fileStream.Dispose()
                            Try

                                ' Delete the file and its folder at the next restart.
                                MoveFileEx(tempFile, Nothing, 4)
                                MoveFileEx(tempFolder, Nothing, 4)
                            Catch
                                ' Scheduling the deletion failed; the files stay in the temp folder.
                            End Try

                        End If


                        ' Load assembly.
                        loaded = Assembly.LoadFrom(tempFile)

                    Catch
                        ' Temp file failed: Keep going; Maybe the assembly is not managed.
                    End Try
                End If

                ' Save the assembly loaded into our list; a failed load is tried again next time.
                If loaded IsNot Nothing Then cache.Add(resourceName, loaded)

            End If


        Finally
            Monitor.Exit(cache)
        End Try

        Return loaded
    End Function


End Module
