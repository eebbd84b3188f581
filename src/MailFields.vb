''' <summary>
''' Holds the parts of a mail message as independent string properties. Each is a plain get and set
''' over its own private field, with no validation, trimming or defaults, so a field that was never
''' set reads back as Nothing. Nothing in the class formats or sends a message: callers fill and
''' read the fields in any order. Footer is kept apart from Body, so any joining of the two is left
''' to whoever reads them.
''' </summary>
Public Class MailFields
    Private strSubject As String
    Private strRecipient As String
    Private strSender As String
    Private strBody As String
    Private strAttachment As String
    Private strFileName As String
    Private strFooter As String

    Public Property Subject() As String
        Get
            Return strSubject
        End Get
        Set(ByVal value As String)
            strSubject = value
        End Set
    End Property

    Public Property Recipient() As String
        Get
            Return strRecipient
        End Get
        Set(ByVal value As String)
            strRecipient = value
        End Set
    End Property

    Public Property Sender() As String
        Get
            Return strSender
        End Get
        Set(ByVal value As String)
            strSender = value
        End Set
    End Property

    Public Property Body() As String
        Get
            Return strBody
        End Get
        Set(ByVal value As String)
            strBody = value
        End Set
    End Property

    ''' <summary>
    ''' Attachment and FileName are stored separately, and setting one never changes the other.
    ''' </summary>
    Public Property Attachment() As String
        Get
            Return strAttachment
        End Get
        Set(ByVal value As String)
            strAttachment = value
        End Set
    End Property

    Public Property FileName() As String
        Get
            Return strFileName
        End Get
        Set(ByVal value As String)
            strFileName = value
        End Set
    End Property

    Public Property Footer() As String
        Get
            Return strFooter
        End Get
        Set(ByVal value As String)
            strFooter = value
        End Set
    End Property
End Class
