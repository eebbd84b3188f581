Imports System.IO

Public Class DataTests
    ''' <summary>
    ''' Each test instance gets its own folder named by a new GUID, so files from earlier runs or
    ''' other tests never collide.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "machines-tests-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(folder)
        Home()
    End Sub

    Private Function NewPanel() As DataPanel
        Return Run(Function() New DataPanel)
    End Function

    <Fact>
    Public Sub CabinetFileKeepsProductAndFiles()
        Dim product As New clProductData
        product.SetHeading("Lab tools")
        Dim item As New clFileInfo
        item.SetFileBytes({1, 2, 3})
        item.SetOsBit(modG.enBit.Bit64)
        ' modG.Cabinet is shared module state, so this test sets it directly instead of passing it
        ' to the panel.
        modG.Cabinet.Product(product)
        modG.Cabinet.Files(New List(Of clFileInfo) From {item})
        Dim file As String = Path.Combine(folder, "cabinet.bin")
        Dim panel As DataPanel = NewPanel()
        Assert.True(panel.SaveData(file))
        ' Replacing the cabinet with an empty one means the asserts after it can pass only if
        ' LoadData refilled it from the file.
        modG.Cabinet = New CabinetInfo
        Assert.True(panel.LoadData(file))
        Assert.Equal("Lab tools", modG.Cabinet.Product().GetHeading())
        Assert.Equal({CByte(1), CByte(2), CByte(3)}, modG.Cabinet.Files().Single().GetFileBytes())
        Assert.Equal(modG.enBit.Bit64, modG.Cabinet.Files().Single().GetOsBit())
        ' Clearing just the product checks that LoadProductData restores the heading by itself.
        modG.Cabinet.Product(New clProductData)
        Assert.True(panel.LoadProductData(file))
        Assert.Equal("Lab tools", modG.Cabinet.Product().GetHeading())
    End Sub

    <Fact>
    Public Sub CabinetFileThatIsMissingOrBrokenGivesFalse()
        Dim panel As DataPanel = NewPanel()
        ' A file that does not exist must give False from both loaders rather than throwing.
        Assert.False(panel.LoadData(Path.Combine(folder, "none.bin")))
        Assert.False(panel.LoadProductData(Path.Combine(folder, "none.bin")))
        Dim broken As String = Path.Combine(folder, "broken.bin")
        File.WriteAllText(broken, "not a cabinet")
        Assert.False(panel.LoadData(broken))
        ' ForeignRecord comes from the test assembly, not the program's; Built staying False shows
        ' the read stopped before the record was deserialized, since its OnDeserialized method
        ' would set the flag.
        Assert.False(panel.LoadData(Foreign()))
        Assert.False(ForeignRecord.Built)
    End Sub

    ''' <summary>
    ''' A file that holds a type of another assembly, which a data file never holds.
    ''' </summary>
    Private Function Foreign() As String
        ' Written with a plain BinaryFormatter, so the file names ForeignRecord's own type and
        ' assembly; FileMode.Create rewrites it on each call.
        Dim file As String = Path.Combine(folder, "foreign.bin")
        Using stream As New FileStream(file, FileMode.Create)
            Call New Runtime.Serialization.Formatters.Binary.BinaryFormatter().Serialize(stream, New ForeignRecord)
        End Using
        Return file
    End Function

    <Fact>
    Public Sub NameListSavesAndLoadsAndAMissingFileKeepsTheItems()
        Dim saved As New clNameIDList With {.filename = Path.Combine(folder, "names.bin")}
        Dim lab As New clNameID
        lab.SetName("North Lab")
        lab.SetId(12)
        saved.GetItems().Add(lab)
        saved.Save()
        ' A second list that only shares the file name shows the item came from disk, not from the
        ' saved object.
        Dim loaded As New clNameIDList With {.filename = saved.filename}
        Assert.True(loaded.Load())
        Assert.Equal("North Lab/12", loaded.GetItems().Select(Function(n) n.GetName() & "/" & n.GetId()).Single())
        loaded.filename = Path.Combine(folder, "none.bin")
        Assert.False(loaded.Load())
        loaded.filename = Foreign()
        Assert.False(loaded.Load())
        Assert.False(ForeignRecord.Built)
        ' After the missing and foreign files both fail, the one loaded item is still there, so a
        ' failed Load leaves the list as it was.
        Assert.Equal(1, loaded.GetItems().Count)
    End Sub

    <Fact>
    Public Sub ImagesLoadFromFilesAndTheLastBytesAreKept()
        Dim png As String = Path.Combine(folder, "picture.png")
        Using picture As New Bitmap(3, 2)
            picture.Save(png, Imaging.ImageFormat.Png)
        End Using
        Dim record As New ImageRecord
        Assert.True(record.LoadImage(png))
        Assert.Equal(New Size(3, 2), record.GetImage().Size)
        Assert.Equal(File.ReadAllBytes(png), record.GetBitImage())
        ' The same bytes must also land in image.bin beside the program, the single file
        ' SaveBytesToFile writes, so LoadImage is expected to pass its bytes there.
        Assert.Equal(File.ReadAllBytes(png), File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "image.bin")))
        Dim config As New MachineConfig
        ' And rather than AndAlso runs all three loaders even when one of them returns False.
        Assert.True(config.TryLoadCamera(png) And config.TryLoadTemplate(png) And config.TryLoadSnapshot(png))
        Assert.Equal(File.ReadAllBytes(png), config.Thumbnail)
        Assert.Equal(config.Thumbnail, config.Template)
        Assert.Equal(config.Thumbnail, config.Snapshot)
        ' A missing file makes TryLoadCamera throw FileNotFoundException instead of returning
        ' False.
        Assert.Throws(Of FileNotFoundException)(Function() config.TryLoadCamera(Path.Combine(folder, "none.png")))
        Assert.Throws(Of NullReferenceException)(Function() config.ImageToPng())
    End Sub
End Class

''' <summary>
''' Its OnDeserialized method sets the shared Built flag, so a test can tell whether any loader
''' built an instance from a file.
''' </summary>
<Serializable()>
Public Class ForeignRecord
    Public Shared Built As Boolean

    <Runtime.Serialization.OnDeserialized()>
    Private Sub Deserialized(ByVal context As Runtime.Serialization.StreamingContext)
        Built = True
    End Sub
End Class
