' Packs a folder into one archive, reads the archive back and rebuilds the folder elsewhere:
'   AddOnInstaller.Example <source folder> <archive> <destination folder> [password]
Module Program
    Sub Main(ByVal args() As String)
        Dim password As String = If(args.Length > 3, args(3), "")
        Dim packer As New IXVINOR_GZipMultiFiles()
        packer.BasePath = args(0).TrimEnd(Path.DirectorySeparatorChar).Replace(Path.DirectorySeparatorChar, "\"c) & "\"
        For Each name As String In Directory.GetFiles(args(0), "*", SearchOption.AllDirectories)
            packer.AddFile(name.Replace(Path.DirectorySeparatorChar, "\"c))
        Next
        packer.WriteToGz(args(1), password)

        Dim reader As New IXVINOR_GZipMultiFiles()
        reader.ReadFromGz(args(1), password)
        For Each packed As IXVINOR_GZipMultiFiles.File In reader.Files
            Console.WriteLine(packed.FileName)
        Next
        reader.ExportAllFiles(args(2))
    End Sub
End Module
