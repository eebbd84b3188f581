''' <summary>
''' Serializable data shapes for people. clCust holds contact details behind Get/Set pairs. clDBUSER
''' is a flat row made of an integer id, twelve numbered text fields and picture data held as a
''' string. DbUserList wraps a list of such rows together with a count. None of the three types does
''' anything beyond storing what callers assign.
''' </summary>
<Serializable()> _
Public NotInheritable Class clCust
    Private _Name As String
    Private _Address As String
    Private _City As String
    Private _State As String
    Private _Country As String
    Private _Email As String
    Private _PhoneNo As String

    Public Function GetName() As String
        Return _Name
    End Function
    Public Sub SetName(ByVal value As String)
        _Name = value
    End Sub

    Public Function GetAddress() As String
        Return _Address
    End Function
    Public Sub SetAddress(ByVal value As String)
        _Address = value
    End Sub

    Public Function GetCity() As String
        Return _City
    End Function
    Public Sub SetCity(ByVal value As String)
        _City = value
    End Sub

    Public Function GetState() As String
        Return _State
    End Function
    Public Sub SetState(ByVal value As String)
        _State = value
    End Sub

    Public Function GetCountry() As String
        Return _Country
    End Function
    Public Sub SetCountry(ByVal value As String)
        _Country = value
    End Sub

    Public Function GetEmail() As String
        Return _Email
    End Function
    Public Sub SetEmail(ByVal value As String)
        _Email = value
    End Sub

    Public Function GetPhoneNo() As String
        Return _PhoneNo
    End Function
    Public Sub SetPhoneNo(ByVal value As String)
        _PhoneNo = value
    End Sub
End Class

<Serializable()> _
Public Class clDBUSER
    Public Property id As Integer
    Public Property UserField1 As String
    Public Property UserField2 As String
    Public Property UserField3 As String
    Public Property UserField4 As String
    Public Property UserField5 As String
    Public Property UserField6 As String
    Public Property UserField7 As String
    Public Property UserField8 As String
    Public Property UserField9 As String
    Public Property UserField10 As String
    Public Property UserField11 As String
    Public Property UserField12 As String
    ''' <summary>
    ''' PictureData is typed String, so any image it carries must already be encoded as text by
    ''' whoever fills it.
    ''' </summary>
    Public Property PictureData As String
End Class

<Serializable()> _
Public Class DbUserList
    ''' <summary>
    ''' The class never creates this list, so it stays Nothing until assigned. ItemCount is set
    ''' separately, and nothing here keeps it equal to body.Count.
    ''' </summary>
    Public Property body As List(Of clDBUSER)
    Public Property ItemCount As Integer
End Class
