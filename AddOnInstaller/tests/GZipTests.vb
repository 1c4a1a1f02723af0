''' <summary>
''' Exercises the static helpers as round trips through files in a temporary folder: compress then
''' decompress a file, and write then read a string or byte array, each expected to return its input
''' unchanged. It also pins the hash output formats and checks that both file operations refuse to
''' overwrite an existing destination.
''' </summary>
Public Class GZipTests
    Inherits TempFolderTest

    <Fact>
    Public Sub MD5_IsBase64ByDefault_AndLowerHexInCompatibleMode()
        Assert.Equal("kAFQmDzST7DWlj99KOF/cg==", IXVINOR_GZip.MD5("abc"))
        ' In compatible mode the same digest comes out as 32 lowercase hex characters instead of
        ' Base64.
        Assert.Equal("900150983cd24fb0d6963f7d28e17f72", IXVINOR_GZip.MD5("abc", True))
    End Sub

    <Fact>
    Public Sub FileCompress_ThenFileDecompress_GivesTheFileBack()
        ' Repetitive content compresses far beyond 20 to 1, so the read buffer has to grow
        Dim content As String = New String("x"c, 300000) & "end"
        IO.File.WriteAllText(Root & "\plain.txt", content)
        IXVINOR_GZip.FileCompress(Root & "\plain.txt", Root & "\plain.gz")
        IXVINOR_GZip.FileDecompress(Root & "\plain.gz", Root & "\back.txt")
        Assert.Equal(content, IO.File.ReadAllText(Root & "\back.txt"))
    End Sub

    <Fact>
    Public Sub FileCompress_AndFileDecompress_RefuseAnExistingDestination()
        IO.File.WriteAllText(Root & "\plain.txt", "data")
        IO.File.WriteAllText(Root & "\taken", "")
        Assert.Throws(Of IOException)(Sub() IXVINOR_GZip.FileCompress(Root & "\plain.txt", Root & "\taken"))
        IXVINOR_GZip.FileCompress(Root & "\plain.txt", Root & "\plain.gz")
        Assert.Throws(Of IOException)(Sub() IXVINOR_GZip.FileDecompress(Root & "\plain.gz", Root & "\taken"))
        ' Neither failed call touched the existing file, which is still empty.
        Assert.Equal("", IO.File.ReadAllText(Root & "\taken"))
    End Sub

    <Fact>
    Public Sub StrToGzFile_ThenGzFileToStr_GivesTheStringBack()
        ' Accented letters, ÿ and the euro sign check that the text's encoding survives the round
        ' trip.
        Dim text As String = "Déjà vu ÿ €"
        IXVINOR_GZip.StrToGzFile(text, Root & "\text.gz")
        Assert.Equal(text, IXVINOR_GZip.GzFileToStr(Root & "\text.gz"))
    End Sub

    <Fact>
    Public Sub BytesToGzFile_WithPassword_ReadsBackOnlyWithThatPassword()
        Dim data As Byte() = {0, 1, 2, 255, 128, 7}
        IXVINOR_GZip.BytesToGzFile(data, Root & "\data.gz", "secret")
        Assert.Equal(data, IXVINOR_GZip.GzFileToBytes(Root & "\data.gz", "secret"))
        Assert.ThrowsAny(Of CryptographicException)(Function() IXVINOR_GZip.GzFileToBytes(Root & "\data.gz", "wrong"))
    End Sub
End Class
