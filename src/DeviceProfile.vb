''' <summary>
''' Serializable bundle of settings for one device: how it connects, its process type, screen
''' orientation, key type, expiry period and limit, plus serial, label, description and token
''' strings and a LabelSet. Every field is private and exposed through a matching Get/Set pair that
''' assigns and returns without checks, so callers own any validation and nothing here ties one
''' field to another.
''' </summary>
<Serializable()> _
Public NotInheritable Class DeviceProfile
    ''' <summary>
    ''' Values are pinned explicitly, so a serialized profile keeps its meaning if members are
    ''' reordered; None (0) is also what a new instance holds until SetConnection is called.
    ''' </summary>
    Public Enum connMac
        None = 0
        Serial = 1
        Bluetooth = 2
        WiFi = 3
    End Enum
    Public Enum DevProcess
        Computer = 0
        ComputerWithTouch = 1
    End Enum
    Public Enum ScrOrient
        LandScape = 0
        Portrait = 1
    End Enum
    Public Enum DevKey
        USB = 0
        Aver = 1
        AverEz = 2
        Logitech_C910 = 3
    End Enum

    ''' <summary>
    ''' Never is 0, so a freshly created profile reports no expiry until SetExpiry assigns Monthly
    ''' or Yearly.
    ''' </summary>
    Public Enum enExpiry
        Never = 0
        Monthly = 1
        Yearly = 2
    End Enum

    Private _connection As connMac
    Private _processType As DevProcess
    Private _orientation As ScrOrient
    Private _key As DevKey
    ''' <summary>
    ''' These string fields start as Nothing rather than empty strings until their setters run, so
    ''' readers must allow for Nothing.
    ''' </summary>
    Private _serial As String
    Private _label As String
    Private _info As LabelSet
    Private _expiry As enExpiry
    ''' <summary>
    ''' No range check: zero or negative values pass through SetLimit unchanged, and nothing here
    ''' relates the limit to _expiry.
    ''' </summary>
    Private _limit As Integer
    Private _description As String
    Private _token As String

    Public Function GetConnection() As connMac
        Return _connection
    End Function
    Public Sub SetConnection(ByVal value As connMac)
        _connection = value
    End Sub

    Public Function GetProcessType() As DevProcess
        Return _processType
    End Function
    Public Sub SetProcessType(ByVal value As DevProcess)
        _processType = value
    End Sub

    Public Function GetOrientation() As ScrOrient
        Return _orientation
    End Function
    Public Sub SetOrientation(ByVal value As ScrOrient)
        _orientation = value
    End Sub

    Public Function GetKey() As DevKey
        Return _key
    End Function
    Public Sub SetKey(ByVal value As DevKey)
        _key = value
    End Sub

    Public Function GetSerial() As String
        Return _serial
    End Function
    Public Sub SetSerial(ByVal value As String)
        _serial = value
    End Sub

    Public Function GetLabel() As String
        Return _label
    End Function
    Public Sub SetLabel(ByVal value As String)
        _label = value
    End Sub

    Public Function GetInfo() As LabelSet
        Return _info
    End Function
    Public Sub SetInfo(ByVal value As LabelSet)
        _info = value
    End Sub

    Public Function GetExpiry() As enExpiry
        Return _expiry
    End Function
    Public Sub SetExpiry(ByVal value As enExpiry)
        _expiry = value
    End Sub

    Public Function GetLimit() As Integer
        Return _limit
    End Function
    Public Sub SetLimit(ByVal value As Integer)
        _limit = value
    End Sub

    Public Function GetDescription() As String
        Return _description
    End Function
    Public Sub SetDescription(ByVal value As String)
        _description = value
    End Sub

    Public Function GetToken() As String
        Return _token
    End Function
    Public Sub SetToken(ByVal value As String)
        _token = value
    End Sub
End Class
