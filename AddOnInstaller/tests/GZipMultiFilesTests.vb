''' <summary>
''' Checks the archive class end to end inside its own temporary folder. Files are packed with
''' WriteToGz, read into a fresh instance with ReadFromGz, then written out with ExportAllFiles or
''' ExportFile, which rebuild subfolders under the destination. Entry names are taken relative to
''' BasePath. Each failure case must throw instead of writing: a name leaving the destination, a
''' wrong password, an unknown name, or a stream holding another serialized type.
''' </summary>
Public Class GZipMultiFilesTests
    Inherits TempFolderTest

    ''' <summary>
    ''' Builds src with a nested folder and a binary file holding 0, 255, LF and CR, then packs both
    ''' files under BasePath src\ into Root\pack.gz.
    ''' </summary>
    Private Function PackSource(ByVal password As String) As String
        Directory.CreateDirectory(Root & "\src\sub\deeper")
        IO.File.WriteAllText(Root & "\src\a.txt", "first")
        IO.File.WriteAllBytes(Root & "\src\sub\deeper\b.bin", New Byte() {0, 255, 10, 13})
        Dim archive As New IXVINOR_GZipMultiFiles()
        archive.BasePath = Root & "\src\"
        archive.AddFile(Root & "\src\a.txt")
        archive.AddFile(Root & "\src\sub\deeper\b.bin")
        archive.WriteToGz(Root & "\pack.gz", password)
        Return Root & "\pack.gz"
    End Function

    <Fact>
    Public Sub WriteToGz_ThenReadFromGz_ExportAllFiles_RebuildsTheTree()
        Dim archive As New IXVINOR_GZipMultiFiles()
        archive.ReadFromGz(PackSource(""))
        archive.ExportAllFiles(Root & "\dst")
        Assert.Equal("first", IO.File.ReadAllText(Root & "\dst\a.txt"))
        Assert.Equal(New Byte() {0, 255, 10, 13}, IO.File.ReadAllBytes(Root & "\dst\sub\deeper\b.bin"))
    End Sub

    <Fact>
    Public Sub ExportAllFiles_RefusesANameLeavingTheDestination()
        Directory.CreateDirectory(Root & "\src")
        IO.File.WriteAllText(Root & "\outside.txt", "above")
        Dim packer As New IXVINOR_GZipMultiFiles()
        packer.BasePath = Root & "\src\"
        ' The name climbs one level above BasePath, so against destination Root\out\dst it would
        ' land at Root\out\outside.txt, the file the last assert checks was never written.
        packer.AddFile("..\outside.txt")
        packer.WriteToGz(Root & "\pack.gz")
        Dim archive As New IXVINOR_GZipMultiFiles()
        archive.ReadFromGz(Root & "\pack.gz")
        Dim ex As Exception = Assert.Throws(Of Exception)(Sub() archive.ExportAllFiles(Root & "\out\dst"))
        Assert.Contains("..\outside.txt", ex.Message)
        Assert.False(IO.File.Exists(Root & "\out\outside.txt"))
    End Sub

    <Fact>
    Public Sub WriteToGz_WithPassword_ReadsBackOnlyWithThatPassword()
        Dim packed As String = PackSource("secret")
        Dim archive As New IXVINOR_GZipMultiFiles()
        archive.ReadFromGz(packed, "secret")
        archive.ExportAllFiles(Root & "\dst")
        Assert.Equal("first", IO.File.ReadAllText(Root & "\dst\a.txt"))
        Assert.Equal(New Byte() {0, 255, 10, 13}, IO.File.ReadAllBytes(Root & "\dst\sub\deeper\b.bin"))
        ' The same archive read with another password must fail with a cryptographic error rather
        ' than yield data.
        Assert.ThrowsAny(Of CryptographicException)(Sub() archive.ReadFromGz(packed, "wrong"))
    End Sub

    <Fact>
    Public Sub AddFile_AddsANameOnlyOnce_WithOrWithoutTheBasePath()
        IO.File.WriteAllText(Root & "\a.txt", "one")
        IO.File.WriteAllText(Root & "\b.txt", "two")
        Dim archive As New IXVINOR_GZipMultiFiles()
        archive.BasePath = Root & "\"
        archive.AddFile(Root & "\a.txt")
        archive.AddFile("b.txt")
        archive.AddFile("a.txt")
        archive.AddFile(Root & "\b.txt")
        ' Four calls give only two entries, because Root\a.txt and a.txt reduce to the same name
        ' relative to BasePath, and likewise for b.
        Assert.Equal(2, archive.Files.Count)
    End Sub

    <Fact>
    Public Sub ExportFile_WritesTheNamedFile_AndRaisesIntrouvableForAnUnknownName()
        Dim archive As New IXVINOR_GZipMultiFiles()
        archive.ReadFromGz(PackSource(""))
        ' BasePath is set after reading so that the full path passed to ExportFile reduces to the
        ' stored name a.txt.
        archive.BasePath = Root & "\src\"
        archive.ExportFile(Root & "\src\a.txt", Root & "\one.txt")
        Assert.Equal("first", IO.File.ReadAllText(Root & "\one.txt"))
        Dim ex As Exception = Assert.Throws(Of Exception)(Sub() archive.ExportFile("missing.txt", Root & "\none.txt"))
        Assert.Contains("introuvable", ex.Message)
    End Sub

    <Fact>
    Public Sub ReadFromGz_RefusesAnArchiveHoldingAnotherType()
        Dim foreign As New Collection()
        foreign.Add(New Version(1, 2))
        Using target As New FileStream(Root & "\foreign.gz", FileMode.Create), zip As New GZipStream(target, CompressionMode.Compress)
            Call New BinaryFormatter().Serialize(zip, foreign)
        End Using
        Dim archive As New IXVINOR_GZipMultiFiles()
        ' Reading must reject a collection holding a type other than the archive's entries, and
        ' the message names that type.
        Dim ex As Exception = Assert.Throws(Of SerializationException)(Sub() archive.ReadFromGz(Root & "\foreign.gz"))
        Assert.Contains("System.Version", ex.Message)
    End Sub
End Class
