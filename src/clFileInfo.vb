''' <summary>
''' Describes one file to be placed on a machine. clFileDefault carries where the file goes and
''' under what name: a special-folder root, a folder, the original or alias name, a bitness value
''' and link flags. clFileInfo extends it with the file contents as bytes, an install path string
''' and a rank. Both classes are Serializable, which BinaryFormatter requires of every class in the
''' inheritance chain, so the inherited fields are stored with a clFileInfo.
''' </summary>
<Serializable()> _
Public Class clFileDefault
    ''' <summary>
    ''' The default SpecialFolder value is Desktop (0), so an unset path type refers to the desktop
    ''' rather than failing.
    ''' </summary>
    Private _PathType As Environment.SpecialFolder
    Private _PathRead As String
    Private _OriginalFileName As String
    Private _AliaseName As String
    Private _FolderName As String
    ''' <summary>
    ''' The flags are independent of each other: setting AutoName neither clears _AliaseName nor
    ''' changes any other field.
    ''' </summary>
    Private _AutoName As Boolean
    Private _isPrerequisite As Boolean
    Private _OSbit As modG.enBit
    Private _ShortCutLink As Boolean
    Private _ProgramLink As Boolean
    Private _ProgramTitle As String

    Public Function GetPathType() As Environment.SpecialFolder
        Return _PathType
    End Function
    Public Sub SetPathType(ByVal value As Environment.SpecialFolder)
        _PathType = value
    End Sub

    Public Function GetPathRead() As String
        Return _PathRead
    End Function
    Public Sub SetPathRead(ByVal value As String)
        _PathRead = value
    End Sub

    Public Function GetOriginalFileName() As String
        Return _OriginalFileName
    End Function
    Public Sub SetOriginalFileName(ByVal value As String)
        _OriginalFileName = value
    End Sub

    Public Function GetAliaseName() As String
        Return _AliaseName
    End Function
    Public Sub SetAliaseName(ByVal value As String)
        _AliaseName = value
    End Sub

    Public Function GetFolderName() As String
        Return _FolderName
    End Function
    Public Sub SetFolderName(ByVal value As String)
        _FolderName = value
    End Sub

    Public Function GetAutoName() As Boolean
        Return _AutoName
    End Function
    Public Sub SetAutoName(ByVal value As Boolean)
        _AutoName = value
    End Sub

    Public Function GetIsPrerequisite() As Boolean
        Return _isPrerequisite
    End Function
    Public Sub SetIsPrerequisite(ByVal value As Boolean)
        _isPrerequisite = value
    End Sub

    Public Function GetOsBit() As modG.enBit
        Return _OSbit
    End Function
    Public Sub SetOsBit(ByVal value As modG.enBit)
        _OSbit = value
    End Sub

    Public Function GetShortCutLink() As Boolean
        Return _ShortCutLink
    End Function
    Public Sub SetShortCutLink(ByVal value As Boolean)
        _ShortCutLink = value
    End Sub

    Public Function GetProgramLink() As Boolean
        Return _ProgramLink
    End Function
    Public Sub SetProgramLink(ByVal value As Boolean)
        _ProgramLink = value
    End Sub

    Public Function GetProgramTitle() As String
        Return _ProgramTitle
    End Function
    Public Sub SetProgramTitle(ByVal value As String)
        _ProgramTitle = value
    End Sub
End Class

<Serializable()> _
Public NotInheritable Class clFileInfo
    Inherits clFileDefault

    ''' <summary>
    ''' GetFileBytes returns the stored array itself, so a caller that edits it also changes this
    ''' object's contents.
    ''' </summary>
    Private _fileByte() As Byte
    Private _PathInstall As String
    ''' <summary>
    ''' Rank is an unchecked Integer; negatives and ties are kept as given, and any ordering by rank
    ''' is left to callers.
    ''' </summary>
    Private _rank As Integer

    Public Function GetFileBytes() As Byte()
        Return _fileByte
    End Function
    Public Sub SetFileBytes(ByVal value As Byte())
        _fileByte = value
    End Sub

    Public Function GetPathInstall() As String
        Return _PathInstall
    End Function
    Public Sub SetPathInstall(ByVal value As String)
        _PathInstall = value
    End Sub

    Public Function GetRank() As Integer
        Return _rank
    End Function
    Public Sub SetRank(ByVal value As Integer)
        _rank = value
    End Sub
End Class
