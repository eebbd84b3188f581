' Defines serializable data classes for one machine's configuration, with no logic beyond
' accessors and four small methods on MachineConfig. MachineConfig is the root object: it points
' to a CaptureConfig, a ProcessFlags record, a list of regions, other profile objects, serial
' receiver settings and raw byte arrays read from files. ProcessFlags in turn points to three
' TextBlock objects, and ProductSpec holds a list of CalibrationEntry items. None of the classes
' declares a constructor, so reference members start as Nothing and value members start at their
' type's default until a caller assigns them. Nested objects and lists must be created by the
' caller before their members are used.
Imports System.Drawing.Imaging
Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Collections.Generic
Imports System.Runtime.InteropServices
Imports System.Runtime.Serialization.Formatters.Binary
Imports Microsoft.VisualBasic
Imports System.IO


''' <summary>
''' Serializable includes every instance field in runtime serialization, private backing fields such
''' as _ee1 and _jj1 among them. Binary formats record these fields by name, so renaming or removing
''' a field changes what older saved data can be read back into.
''' </summary>
<Serializable()> _
  Public NotInheritable Class MachineConfig
    ''' <summary>
    ''' Holds the picture that ImageToPng encodes; it is a serialized field like the others.
    ''' </summary>
    Private _image As Image
    Private _imageData() As Byte

    Public Property ActiveCamera As KeyRecord
        Get
            Return _ee1
        End Get
        Set(value As KeyRecord)
            _ee1 = value
        End Set
    End Property
    ''' <summary>
    ''' The backing field names bear no relation to their properties (_ee1 stores ActiveCamera), so
    ''' search by field name when tracing a value.
    ''' </summary>
    Private _ee1 As KeyRecord

    Public Property CaptureSettings As CaptureConfig
        Get
            Return _jj1
        End Get
        Set(value As CaptureConfig)
            _jj1 = value
        End Set
    End Property
    Private _jj1 As CaptureConfig

    ''' <summary>
    ''' Regions starts as Nothing, so a caller must assign a List before calling Add on it. The
    ''' getter returns the stored list itself, so changes made through it change this object.
    ''' </summary>
    Public Property Regions As List(Of BuildOptions)
        Get
            Return _aa1
        End Get
        Set(value As List(Of BuildOptions))
            _aa1 = value
        End Set
    End Property
    Private _aa1 As List(Of BuildOptions)

    ''' <summary>
    ''' The property named Calibration is typed CaptureSettings, while the property named
    ''' CaptureSettings is typed CaptureConfig, so check the type, not the name, when wiring values.
    ''' </summary>
    Public Property Calibration As CaptureSettings
        Get
            Return _cc1
        End Get
        Set(value As CaptureSettings)
            _cc1 = value
        End Set
    End Property
    Private _cc1 As CaptureSettings

    ''' <summary>
    ''' CaptureConfig has its own Lighting property. The two are separate references and only point
    ''' to the same object if a caller assigns the same instance to both.
    ''' </summary>
    Public Property Lighting As DeviceProfile
        Get
            Return _ff1
        End Get
        Set(value As DeviceProfile)
            _ff1 = value
        End Set
    End Property
    Private _ff1 As DeviceProfile

    Public Property Flags As ProcessFlags
        Get
            Return _hh1
        End Get
        Set(value As ProcessFlags)
            _hh1 = value
        End Set
    End Property
    Private _hh1 As ProcessFlags

    Public Property Title() As String
        Get
            Return _j
        End Get
        Set(value As String)
            _j = value
        End Set
    End Property
    Private _j As String

    ''' <summary>
    ''' The getter returns the stored array itself and not a copy, so writing into the returned
    ''' bytes alters this object's Thumbnail.
    ''' </summary>
    Public Property Thumbnail() As Byte()
        Get
            Return _k
        End Get
        Set(value As Byte())
            _k = value
        End Set
    End Property
    Private _k As Byte()

    Public Property Layout As LayoutInfo
        Get
            Return _LL
        End Get
        Set(value As LayoutInfo)
            _LL = value
        End Set
    End Property
    Private _LL As LayoutInfo

    ''' <summary>
    ''' Template and Snapshot follow the same rule as Thumbnail: the array handed to the setter is
    ''' kept, and the getter returns it as is.
    ''' </summary>
    Public Property Template As Byte()
        Get
            Return _n
        End Get
        Set(value As Byte())
            _n = value
        End Set
    End Property
    Private _n As Byte()

    Public Property Snapshot As Byte()
        Get
            Return _s
        End Get
        Set(value As Byte())
            Me._s = value
        End Set
    End Property
    Private _s As Byte()

    ''' <summary>
    ''' IsEnabled, IsCalibrated and IsInverted are plain flags that default to False, and nothing in
    ''' this class reads them.
    ''' </summary>
    Public Property IsEnabled As Boolean
        Get
            Return _ss
        End Get
        Set(value As Boolean)
            _ss = value
        End Set
    End Property
    Private _ss As Boolean

    Public Property IsCalibrated As Boolean
        Get
            Return _kk
        End Get
        Set(value As Boolean)
            _kk = value
        End Set
    End Property
    Private _kk As Boolean


    Public Property IsInverted As Boolean
        Get
            Return _pp
        End Get
        Set(value As Boolean)
            _pp = value
        End Set
    End Property
    Private _pp As Boolean

    Public Property Notes As String
        Get
            Return _RR
        End Get
        Set(value As String)
            _RR = value
        End Set
    End Property
    Private _RR As String


    '---------- receiver ----------
    Public Property PortName As String
        Get
            Return _PortName
        End Get
        Set(value As String)
            _PortName = value
        End Set
    End Property
    Private _PortName As String

    ''' <summary>
    ''' BaudRate and StopBits default to 0 and Parity to Nothing. Parity is free text and StopBits a
    ''' plain Integer, and no code here checks them against serial port values before they are
    ''' stored.
    ''' </summary>
    Public Property BaudRate As Integer
        Get
            Return _BaudRate
        End Get
        Set(value As Integer)
            _BaudRate = value
        End Set
    End Property
    Private _BaudRate As Integer

    Public Property Parity As String
        Get
            Return _Parity
        End Get
        Set(value As String)
            _Parity = value
        End Set
    End Property
    Private _Parity As String

    Public Property StopBits As Integer
        Get
            Return _StopBits
        End Get
        Set(value As Integer)
            _StopBits = value
        End Set
    End Property
    Private _StopBits As Integer

    Public Property OnlineFile As String
        Get
            Return _Onlinefile
        End Get
        Set(value As String)
            _Onlinefile = value
        End Set
    End Property
    Private _Onlinefile As String

    ''' <summary>
    ''' Delay defaults to 0.0, and this class gives it no unit or range.
    ''' </summary>
    Public Property Delay As Double
        Get
            Return _Delay
        End Get
        Set(value As Double)
            _Delay = value
        End Set
    End Property
    Private _Delay As Double

    ''' <summary>
    ''' Passes the path unchanged to SharedHelpers.ReadFileBytes and stores the result in Thumbnail,
    ''' replacing any earlier bytes. The result is always True, and anything ReadFileBytes throws
    ''' reaches the caller.
    ''' </summary>
    Public Function TryLoadCamera(ByVal path As String) As Boolean
      ' The loaded bytes go into Thumbnail, not ActiveCamera, whatever the method's name suggests.
      Me.Thumbnail = SharedHelpers.ReadFileBytes(path)
      Return True
    End Function
    ''' <summary>
    ''' Works like TryLoadCamera but replaces Template. The True result carries no information, so a
    ''' failed read shows up only as an exception.
    ''' </summary>
    Public Function TryLoadTemplate(ByVal path As String) As Boolean
      Me.Template = SharedHelpers.ReadFileBytes(path)
      Return True
    End Function
    ''' <summary>
    ''' Works like TryLoadCamera but replaces Snapshot, with the same always-True result.
    ''' </summary>
    Public Function TryLoadSnapshot(ByVal path As String) As Boolean
      Me.Snapshot = SharedHelpers.ReadFileBytes(path)
      Return True
    End Function


    ''' <summary>
    ''' Builds its result by encoding _image into an in-memory stream and copying that stream out as
    ''' a new array, so each call returns a fresh byte array.
    ''' </summary>
    Public Function ImageToPng() As Byte()
      Dim ms As New IO.MemoryStream

      ' The output is PNG whatever format the image was loaded from. If _image is Nothing, this
      ' call raises a NullReferenceException.
      _image.Save(ms, Imaging.ImageFormat.Png)


      ' ToArray copies the stream's whole contents no matter where the stream position is, so the
      ' position left after Save does not matter.
      Return ms.ToArray
    End Function
  End Class

  ''' <summary>
  ''' Groups eight independent Boolean options, three TextBlock references and a compact flag. The
  ''' Booleans default to False and the TextBlock members to Nothing.
  ''' </summary>
  <Serializable()> _
  Public NotInheritable Class ProcessFlags
    Public Property IsOptionA As Boolean
        Get
            Return _a
        End Get
        Set(value As Boolean)
            Me._a = value
        End Set
    End Property
    Private _a As Boolean

    Public Property IsOptionB As Boolean
        Get
            Return _b
        End Get
        Set(value As Boolean)
            _b = value
        End Set
    End Property
    Private _b As Boolean

    Public Property IsOptionC As Boolean
        Get
            Return _c
        End Get
        Set(value As Boolean)
            _c = value
        End Set
    End Property
    Private _c As Boolean

    Public Property IsOptionD As Boolean
        Get
            Return _d
        End Get
        Set(value As Boolean)
            _d = value
        End Set
    End Property
    Private _d As Boolean

    Public Property IsOptionE As Boolean
        Get
            Return _e
        End Get
        Set(value As Boolean)
            _e = value
        End Set
    End Property
    Private _e As Boolean

    Public Property IsOptionF As Boolean
        Get
            Return _f
        End Get
        Set(value As Boolean)
            _f = value
        End Set
    End Property
    Private _f As Boolean

    Public Property IsOptionG As Boolean
        Get
            Return _g
        End Get
        Set(value As Boolean)
            _g = value
        End Set
    End Property
    Private _g As Boolean

    Public Property IsOptionH As Boolean
        Get
            Return _h
        End Get
        Set(value As Boolean)
            _h = value
        End Set
    End Property
    Private _h As Boolean

    ''' <summary>
    ''' HeaderText, FooterText and CaptionText store references. If the same TextBlock is assigned
    ''' to two of them, or to two ProcessFlags objects, editing it changes all of them.
    ''' </summary>
    Public Property HeaderText As TextBlock
        Get
            Return _i
        End Get
        Set(value As TextBlock)
            _i = value
        End Set
    End Property
    Private _i As TextBlock

    Public Property FooterText As TextBlock
        Get
            Return _j
        End Get
        Set(value As TextBlock)
            _j = value
        End Set
    End Property
    Private _j As TextBlock

    Public Property CaptionText As TextBlock
        Get
            Return _k
        End Get
        Set(value As TextBlock)
            _k = value
        End Set
    End Property
    Private _k As TextBlock

    ''' <summary>
    ''' IsCompact is separate from the eight lettered options and defaults to False like them.
    ''' </summary>
    Public Property IsCompact As Boolean
        Get
            Return _co
        End Get
        Set(value As Boolean)
            _co = value
        End Set
    End Property
    Private _co As Boolean
  End Class

  ''' <summary>
  ''' Holds six independent strings, each Nothing until assigned. The class does not enforce any
  ''' order or uniqueness among them.
  ''' </summary>
  <Serializable()> _
Public NotInheritable Class LabelSet
    Public Property Label1 As String
        Get
            Return _a
        End Get
        Set(value As String)
            Me._a = value
        End Set
    End Property
    Private _a As String

    Public Property Label2() As String
        Get
            Return _b
        End Get
        Set(value As String)
            _b = value
        End Set
    End Property
    Private _b As String

    Public Property Label3() As String
        Get
            Return _c
        End Get
        Set(value As String)
            _c = value
        End Set
    End Property
    Private _c As String

    Public Property Label4() As String
        Get
            Return _d
        End Get
        Set(value As String)
            _d = value
        End Set
    End Property
    Private _d As String

    Public Property Label5() As String
        Get
            Return _e
        End Get
        Set(value As String)
            _e = value
        End Set
    End Property
    Private _e As String

    Public Property Label6() As String
        Get
            Return _f
        End Get
        Set(value As String)
            _f = value
        End Set
    End Property
    Private _f As String


    End Class

  ''' <summary>
  ''' Describes capture settings as free-form values. Strings such as Format, Codec, ExposureMode
  ''' and ResizeMode are stored unchecked, and none of the Boolean switches affects another.
  ''' </summary>
  <Serializable()> _
  Public NotInheritable Class CaptureConfig
    Public Property Lighting As DeviceProfile
        Get
            Return _a
        End Get
        Set(value As DeviceProfile)
            Me._a = value
        End Set
    End Property
    Private _a As DeviceProfile

    Public Property DeviceName As String
        Get
            Return _b
        End Get
        Set(value As String)
            _b = value
        End Set
    End Property
    Private _b As String

    ''' <summary>
    ''' Width and Height default to 0, and nothing here rejects zero or negative sizes.
    ''' </summary>
    Public Property Width As Integer
        Get
            Return _c
        End Get
        Set(value As Integer)
            _c = value
        End Set
    End Property
    Private _c As Integer

    Public Property Height As Integer
        Get
            Return _d
        End Get
        Set(value As Integer)
            _d = value
        End Set
    End Property
    Private _d As Integer

    Public Property Format As String
        Get
            Return _e
        End Get
        Set(value As String)
            _e = value
        End Set
    End Property
    Private _e As String

    Public Property Codec As String
        Get
            Return _f
        End Get
        Set(value As String)
            _f = value
        End Set
    End Property
    Private _f As String

    ''' <summary>
    ''' IsSimulated, IsExposureLocked, IsSharpened, IsZoomMode, IsZoomCapable, IsPreviewRunning and
    ''' IsBrightnessAuto are stored separately. Setting IsZoomMode does not require IsZoomCapable to
    ''' be True.
    ''' </summary>
    Public Property IsSimulated As Boolean
        Get
            Return _si
        End Get
        Set(value As Boolean)
            _si = value
        End Set
    End Property
    Private _si As Boolean

    Public Property IsExposureLocked As Boolean
        Get
            Return _se
        End Get
        Set(value As Boolean)
            _se = value
        End Set
    End Property
    Private _se As Boolean

    Public Property ExposureMode As String
        Get
            Return _sem
        End Get
        Set(value As String)
            _sem = value
        End Set
    End Property
    Private _sem As String

    Public Property IsSharpened() As Boolean
        Get
            Return _sp
        End Get
        Set(value As Boolean)
            _sp = value
        End Set
    End Property
    Private _sp As Boolean

    Public Property IsZoomMode As Boolean
        Get
            Return _szm
        End Get
        Set(value As Boolean)
            _szm = value
        End Set
    End Property
    Private _szm As Boolean

    Public Property IsZoomCapable As Boolean
        Get
            Return _szc
        End Get
        Set(value As Boolean)
            _szc = value
        End Set
    End Property
    Private _szc As Boolean

    Public Property ResizeMode As String
        Get
            Return _srm
        End Get
        Set(value As String)
            _srm = value
        End Set
    End Property
    Private _srm As String

    Public Property IsPreviewRunning As Boolean
        Get
            Return _spr
        End Get
        Set(value As Boolean)
            _spr = value
        End Set
    End Property
    Private _spr As Boolean

    Public Property IsBrightnessAuto As Boolean
        Get
            Return _br
        End Get
        Set(value As Boolean)
            _br = value
        End Set
    End Property
    Private _br As Boolean
  End Class

  ''' <summary>
  ''' Holds a product description built from name and text fields, Boolean switches, three nested
  ''' enums and a calibration list. The enums are declared inside the class, so outside code names
  ''' them as ProductSpec.enCamera and so on.
  ''' </summary>
  <Serializable()> _
  Public NotInheritable Class ProductSpec


    Public Property Name As String
        Get
            Return _aa
        End Get
        Set(value As String)
            _aa = value
        End Set
    End Property
    Private _aa As String


    Public Property Description As String
        Get
            Return _bb
        End Get
        Set(value As String)
            _bb = value
        End Set
    End Property
    Private _bb As String


    Public Property IsActive As Boolean
        Get
            Return _cc
        End Get
        Set(value As Boolean)
            _cc = value
        End Set
    End Property
    Private _cc As Boolean

    Public Property IsVisible As Boolean
        Get
            Return _dd
        End Get
        Set(value As Boolean)
            _dd = value
        End Set
    End Property
    Private _dd As Boolean


    Public Property IsLocked As Boolean
        Get
            Return _ee
        End Get
        Set(value As Boolean)
            _ee = value
        End Set
    End Property
    Private _ee As Boolean


    ''' <summary>
    ''' Each member has an explicit number, and serialized data keeps that number rather than the
    ''' member name. Renumbering or reordering members changes what older saved values mean.
    ''' </summary>
    Public Enum enCamera
      USB = 0
      Aver = 1
      AverEz = 2
      Logitech_C910 = 3
      Wat_USB2 = 4
      EZMaker7USB = 5
      EasyCapDC600 = 6
    End Enum
    ''' <summary>
    ''' An unassigned Camera reads as USB, because the field starts at 0.
    ''' </summary>
    Public Property Camera As enCamera
        Get
            Return _ff
        End Get
        Set(value As enCamera)
            _ff = value
        End Set
    End Property
    Private _ff As enCamera

    Public Enum enMachineType
      HyadraulicSingle = 0
      HyadraulicDouble = 1
      Servo = 2
    End Enum
    ''' <summary>
    ''' An unassigned Machine reads as HyadraulicSingle, the member numbered 0.
    ''' </summary>
    Public Property Machine As enMachineType
        Get
            Return _gg
        End Get
        Set(value As enMachineType)
            _gg = value
        End Set
    End Property
    Private _gg As enMachineType


    ''' <summary>
    ''' The stored numbers are positions, not the amounts the names suggest. Hundred is stored as 3,
    ''' not 100, and an unassigned Capacity reads as Ten.
    ''' </summary>
    Public Enum enCapacity
      Ten = 0
      Fourty = 1
      Sixty = 2
      Hundred = 3
    End Enum
    Public Property Capacity As enCapacity
        Get
            Return _hh
        End Get
        Set(value As enCapacity)
            _hh = value
        End Set
    End Property
    Private _hh As enCapacity


#Region "pages"
    ''' <summary>
    ''' The four flags in this region are independent. Setting IsDeprecated, for example, does not
    ''' clear IsSupported or set IsHidden.
    ''' </summary>
    Public Property IsCertified As Boolean
        Get
            Return _ii
        End Get
        Set(value As Boolean)
            _ii = value
        End Set
    End Property
    Private _ii As Boolean

    Public Property IsSupported As Boolean
        Get
            Return _jj
        End Get
        Set(value As Boolean)
            _jj = value
        End Set
    End Property
    Private _jj As Boolean

    Public Property IsDeprecated As Boolean
        Get
            Return _kk
        End Get
        Set(value As Boolean)
            _kk = value
        End Set
    End Property
    Private _kk As Boolean

    Public Property IsHidden As Boolean
        Get
            Return _ll
        End Get
        Set(value As Boolean)
            _ll = value
        End Set
    End Property
    Private _ll As Boolean
#End Region

    Public Property Note As String
        Get
            Return _mm
        End Get
        Set(value As String)
            _mm = value
        End Set
    End Property
    Private _mm As String

    ''' <summary>
    ''' Calibrations starts as Nothing, so a caller must create the list before adding entries. The
    ''' getter returns the live list.
    ''' </summary>
    Public Property Calibrations As List(Of CalibrationEntry)
        Get
            Return _nn
        End Get
        Set(value As List(Of CalibrationEntry))
            _nn = value
        End Set
    End Property
    Private _nn As List(Of CalibrationEntry)

    ''' <summary>
    ''' IsDefault is a flag on this one object, and nothing here keeps it unique across several
    ''' ProductSpec instances.
    ''' </summary>
    Public Property IsDefault As Boolean
        Get
            Return _oo
        End Get
        Set(value As Boolean)
            _oo = value
        End Set
    End Property
    Private _oo As Boolean

  End Class

  ''' <summary>
  ''' Holds the content and presentation of one piece of text as four independent strings. Style,
  ''' Font and Alignment are stored as names, not as drawing objects.
  ''' </summary>
  <Serializable()> _
  Public NotInheritable Class TextBlock
    Public Property Content As String
        Get
            Return _a
        End Get
        Set(value As String)
            Me._a = value
        End Set
    End Property
    Private _a As String

    Public Property Style() As String
        Get
            Return _b
        End Get
        Set(value As String)
            _b = value
        End Set
    End Property
    Private _b As String

    Public Property Font() As String
        Get
            Return _c
        End Get
        Set(value As String)
            _c = value
        End Set
    End Property
    Private _c As String

    Public Property Alignment() As String
        Get
            Return _d
        End Get
        Set(value As String)
            _d = value
        End Set
    End Property
    Private _d As String
  End Class

  ''' <summary>
  ''' Holds one named calibration: a pair of scale factors and the screen size they were taken at.
  ''' </summary>
  <Serializable()> _
  Public NotInheritable Class CalibrationEntry
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(value As String)
            _Name = value
        End Set
    End Property
    Private _Name As String

    ''' <summary>
    ''' CalFactorX and CalFactorY default to 0.0. Any code that divides by them must handle an unset
    ''' entry.
    ''' </summary>
    Public Property CalFactorX As Double
        Get
            Return _CalFactorX
        End Get
        Set(value As Double)
            _CalFactorX = value
        End Set
    End Property
    Private _CalFactorX As Double

    Public Property CalFactorY As Double
        Get
            Return _CalFactorY
        End Get
        Set(value As Double)
            _CalFactorY = value
        End Set
    End Property
    Private _CalFactorY As Double

    ''' <summary>
    ''' Size is a structure, so the getter returns a copy. Changing Width alone on the returned
    ''' value does not update the entry; assign a whole new Size instead. An unset ScreenSize is 0
    ''' by 0.
    ''' </summary>
    Public Property ScreenSize As Size
        Get
            Return _CalScreenSize
        End Get
        Set(value As Size)
            _CalScreenSize = value
        End Set
    End Property
    Private _CalScreenSize As Size
  End Class
