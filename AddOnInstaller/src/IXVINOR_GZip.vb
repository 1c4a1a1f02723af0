Option Strict On
Imports System.Security.Cryptography
Imports System.IO
Imports System.IO.Compression
Imports System.Text
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary

Public Class IXVINOR_GZip

    Public Shared Function MD5(ByVal pStr As String, Optional ByVal pModeCompatible As Boolean = False) As String
        '===============================================================================
        ' Attention : Avec le mode compatible, le code DEV++ donne un résultat diffèrent
        ' si certains caractères spéciaux sont contenus dans la chaine pStr
        '===============================================================================
        Dim objMd5 As New MD5CryptoServiceProvider()
        Dim bSrc() As Byte
        Dim bMD5() As Byte
        If pModeCompatible Then
            Dim sbuilder As New StringBuilder()
            Dim b As Byte

            bSrc = System.Text.Encoding.Default.GetBytes(pStr)
            bMD5 = objMd5.ComputeHash(bSrc)
            objMd5.Clear()
            For Each b In bMD5
                If b > &HF Then
                    sbuilder.Append(Hex(b))
                Else
                    sbuilder.Append("0")
                    sbuilder.Append(Hex(b))
                End If
            Next
            '----------------------------------------------
            Return sbuilder.ToString.ToLower()
            '----------------------------------------------
        Else
            bSrc = System.Text.Encoding.UTF8.GetBytes(pStr)
            bMD5 = objMd5.ComputeHash(bSrc)
            objMd5.Clear()
            '----------------------------------------------
            Return Convert.ToBase64String(bMD5)
            '----------------------------------------------
        End If

    End Function

    Public Shared Sub FileCompress(ByVal NomFichierACompresser As String, ByVal NomFichierCompresse As String)
        Dim Compresser As GZipStream = Nothing
        Dim FichierACompresser As FileStream = Nothing
        Dim FichierCompresse As FileStream = Nothing

        Try
        'Ouverture du fichier à compresser
        FichierACompresser = New FileStream(NomFichierACompresser, FileMode.Open, FileAccess.Read, FileShare.Read)

        'Création d'un tableau de bytes ayant la taille du fichier à compresser
        Dim ByteFileData(Convert.ToInt32(FichierACompresser.Length) - 1) As Byte

        'Lecture des données du fichier à compresser
        FichierACompresser.Read(ByteFileData, 0, ByteFileData.Length)

        'Création du fichier compressé
        FichierCompresse = New FileStream(NomFichierCompresse, FileMode.CreateNew, FileAccess.Write, FileShare.Read)

        'Création du stream de compression
        Compresser = New GZipStream(FichierCompresse, CompressionMode.Compress)

        'Compression des données du fichier
        Compresser.Write(ByteFileData, 0, ByteFileData.Length)

        Finally
        'Fermeture de tous les fichiers ouverts
        If FichierACompresser IsNot Nothing Then FichierACompresser.Close()
        If Compresser IsNot Nothing Then Compresser.Close()
        If FichierCompresse IsNot Nothing Then FichierCompresse.Close()
        End Try
    End Sub

    Public Shared Sub FileDecompress(ByVal sArchiveFile As String, ByVal sDecompressedFile As String)
        ' 1. Ouverture de l'archive au format GZip
        Dim pDecompressionStream As GZipStream = Nothing
        Dim pArchiveStream As FileStream = Nothing
        Dim pDestinationStream As FileStream = Nothing
        Dim nBufferLen As Int32
        Dim aBuffer() As Byte

        Try
        pArchiveStream = New FileStream(sArchiveFile, FileMode.Open, FileAccess.Read, FileShare.Read)

        ' 2. Création du flux de décompression
        pDecompressionStream = New GZipStream(pArchiveStream, CompressionMode.Decompress)

        ' 3. Récupération de la taille du fichier GZip
        Dim oArchiveInfo As FileInfo = New FileInfo(sArchiveFile)

        'Création d'un tableau de longueur de buffer vingt fois celle du fichier Compressé (en octets)
        'on obtient ainsi la longueur maxi du fichier décompressé
        ReDim aBuffer(Convert.ToInt32(oArchiveInfo.Length) * 20)

        ' 4. Décompression du fichier dans le buffer
        nBufferLen = ReadAllBytesFromStream(pDecompressionStream, aBuffer)

        ' 5. Ecriture du Buffer décompressé vers le fichier décompressé
        pDestinationStream = New FileStream(sDecompressedFile, FileMode.CreateNew, FileAccess.Write, FileShare.Read)

        pDestinationStream.Write(aBuffer, 0, nBufferLen)

        Finally
        If pArchiveStream IsNot Nothing Then pArchiveStream.Close()
        If pDecompressionStream IsNot Nothing Then pDecompressionStream.Close()
        If pDestinationStream IsNot Nothing Then pDestinationStream.Close()
        End Try

    End Sub

    Public Shared Sub StrToGzFile(ByRef pStr As String, ByVal pDestinationFile As String, _
                                  Optional ByVal EncryptPassword As String = "")
        '------------------------------------------------------------------------------------------------------
        Dim aEncoder As New UnicodeEncoding
        Dim pBytes() As Byte
        pBytes = aEncoder.GetBytes(pStr)
        BytesToGzFile(pBytes, pDestinationFile, EncryptPassword)
        '------------------------------------------------------------------------------------------------------
    End Sub


    Public Shared Sub BytesToGzFile(ByRef pBytes() As Byte, ByVal pDestinationFile As String, _
                                    Optional ByVal EncryptPassword As String = "")

        Dim zipStream As GZipStream = Nothing
        Dim isoEncoder As System.Text.Encoding = System.Text.Encoding.GetEncoding("ISO-8859-1")
        Dim pCryptedBytes() As Byte = pBytes
        '----------------------------------------------------------------------------------------------------
        If EncryptPassword = "" Then
            Dim destinationFileStream As New FileStream(pDestinationFile, FileMode.Create, FileAccess.Write, FileShare.Read)
            zipStream = New GZipStream(destinationFileStream, CompressionMode.Compress)
            zipStream.Write(pCryptedBytes, 0, pCryptedBytes.Length)
            If zipStream IsNot Nothing Then zipStream.Close()
            If destinationFileStream IsNot Nothing Then destinationFileStream.Close()
        Else
            'Déclaration des variables
            Dim EncodedPassword As String = MD5("¨$" & EncryptPassword & "¤ ", False)
            Dim memoryStream As MemoryStream
            Dim cryptoTransform As ICryptoTransform
            Dim cryptoStream As CryptoStream
            Dim destinationFileStream As FileStream
            Dim encodedDESkey() As Byte
            Dim encodedDESinitVector() As Byte = {4, 8, 45, 54, 27, &HC0, 99, &H1C}
            memoryStream = New MemoryStream()

            ' Use zipStream to compress the data to the memory stream.
            zipStream = New GZipStream(memoryStream, CompressionMode.Compress)
            zipStream.Write(pCryptedBytes, 0, pCryptedBytes.Length)
            zipStream.Flush()
            zipStream.Close()

            ' Store the compressed data into our Byte array variable.
            pCryptedBytes = memoryStream.ToArray

            ' Store the  encrypt key & initialize vector into byte array
            encodedDESkey = isoEncoder.GetBytes(EncodedPassword)

            ' Create a new DES crypto object.
            Dim TripleDESCryptoService As New TripleDESCryptoServiceProvider()

            ' Encrypt the data
            cryptoTransform = TripleDESCryptoService.CreateEncryptor(encodedDESkey, encodedDESinitVector)

            ' Prepare the stream to where we will send the serialized data.
            destinationFileStream = New FileStream(pDestinationFile, FileMode.Create, FileAccess.Write, FileShare.Read)

            ' Attach a CryptoStream object to destFileStream and take advantage of the cryptoTransform functionality.
            cryptoStream = New CryptoStream(destinationFileStream, cryptoTransform, CryptoStreamMode.Write)

            ' Write the encrypted data to our destination file
            cryptoStream.Write(pCryptedBytes, 0, pCryptedBytes.Length)

            ' Send the order to flush.  See msdn.microsoft.com for more information on this method.
            cryptoStream.FlushFinalBlock()

            ' Close the stream and file objects
            destinationFileStream.Close()
            'Close the Crypto stream & file
            cryptoStream.Close()

            'Close the memory stream
            memoryStream.Close()
        End If
        '----------------------------------------------------------------------------------------------------
    End Sub

    Public Shared Function GzFileToBytes(ByVal pSourceFile As String, _
                                    Optional ByVal DecryptPassword As String = "") As Byte()

        Dim zipStream As GZipStream = Nothing
        Dim sourceFileInfo As IO.FileInfo
        Dim pBuffer() As Byte
        Dim sourceFileStream As FileStream = Nothing
        Dim isoEncoder As System.Text.Encoding = System.Text.Encoding.GetEncoding("ISO-8859-1")

        '----------------------------------------------------------------------------------------------------
        Try
            If DecryptPassword = "" Then
                'Here the given file is not encrypted.
                'Ouverture de l'archive au format GZip
                sourceFileStream = New FileStream(pSourceFile, FileMode.Open, FileAccess.Read, FileShare.Read)
                ' Création du flux de décompression
                zipStream = New GZipStream(sourceFileStream, CompressionMode.Decompress)
                'Création d'un tableau de longueur de buffer vingt fois celle du fichier Compressé (en octets)
                'on obtient ainsi la longueur maxi du fichier décompressé
                sourceFileInfo = New FileInfo(pSourceFile)
                ReDim pBuffer(Convert.ToInt32(sourceFileInfo.Length) * 20)

                'Décompression du  fichier dans le buffer
                ReadAllBytesFromStream(zipStream, pBuffer)
                If sourceFileStream IsNot Nothing Then sourceFileStream.Close()
                If zipStream IsNot Nothing Then zipStream.Close()

                GzFileToBytes = pBuffer
            Else
                'Here the given file is encrypted.
                'Déclaration des variables
                Dim EncodedPassword As String = MD5("¨$" & DecryptPassword & "¤ ", False)
                Dim decryptedFileStream As MemoryStream
                Dim cryptoTransform As ICryptoTransform
                Dim cryptoStream As CryptoStream
                Dim encodedDESkey() As Byte
                Dim encodedDESinitVector() As Byte = {4, 8, 45, 54, 27, &HC0, 99, &H1C}
                Dim cryptedBytes() As Byte

                ' Store the encoded key & initialize vector into byte array
                encodedDESkey = isoEncoder.GetBytes(EncodedPassword)

                ' Open the encrypted file into a FileStream object.
                sourceFileStream = New FileStream(pSourceFile, FileMode.Open, FileAccess.Read, FileShare.Read)

                ' Read the entire stream into a Byte array.
                ReDim cryptedBytes(CInt(sourceFileStream.Length))
                sourceFileStream.Read(cryptedBytes, 0, CInt(sourceFileStream.Length))

                ' Create a decryption object.
                Dim TripleDESCryptoService As New TripleDESCryptoServiceProvider()

                ' Create an ICryptoTransform that can decrypt the data.
                cryptoTransform = TripleDESCryptoService.CreateDecryptor(encodedDESkey, encodedDESinitVector)

                'import the crypted data into the memorystream
                decryptedFileStream = New MemoryStream()
                ' Create a CryptoStream through which we are going to be processing our data.
                cryptoStream = New CryptoStream(decryptedFileStream, cryptoTransform, CryptoStreamMode.Write)

                ' Write the requested number of Bytes (minus the Padding Bytes which get trimmed off in the last step = -1) 
                ' from the encrypted data domain, 
                ' to the memory domain for decrypting.
                cryptoStream.Write(cryptedBytes, 0, cryptedBytes.Length - 1)

                ' Flush the data through the CryptoStream into the MemoryStream.
                cryptoStream.FlushFinalBlock()

                ' Move our position to the beginning of the MemoryStream so we can read the 
                ' data from it.
                decryptedFileStream.Position = 0

                ' Decompress the ziped data from the memory stream
                zipStream = New GZipStream(decryptedFileStream, CompressionMode.Decompress)
                ReDim pBuffer(1)  'necessaire dans le cas ou il y a un seul fichier compressé pour initialiser pBuffer
                'hors l'appel de Read All bytes from stream ajuste la taille de pBuffer

                ' Decompress the data from the memorystream into the Buffer
                ReadAllBytesFromStream(zipStream, pBuffer)

                ' Close the crypto & memory streams
                cryptoStream.Close()
                ' Close the zip stream.
                zipStream.Close()
                ' Close the FileStream object.
                If sourceFileStream IsNot Nothing Then sourceFileStream.Close()
                'Return the decrypted data from the Buffer
                GzFileToBytes = pBuffer
            End If
            '------------------------------------------------------------------------------------------------------
        Catch ex As Exception
            If sourceFileStream IsNot Nothing Then sourceFileStream.Close()
            If zipStream IsNot Nothing Then zipStream.Close()
            Throw
        End Try

    End Function

    Public Shared Function GzFileToStr(ByVal pSourceFile As String, _
                                    Optional ByVal DecryptPassword As String = "") As String

        Dim aDecoder As New UnicodeEncoding
        Return aDecoder.GetString(GzFileToBytes(pSourceFile, DecryptPassword))

    End Function

    Friend Shared Function ReadAllBytesFromStream(ByVal stream As GZipStream, _
                                                  ByRef buffer() As Byte) As Int32
        Dim iBuff As Int32
        Dim i As Int32 = 0

        If buffer.Length < &H1000 Then
            Array.Resize(buffer, &H1000)
        End If

        Do While True
            iBuff = stream.Read(buffer, i, &H1000)
            If (iBuff = 0) Then
                Exit Do
            End If
            i += iBuff
            If (buffer.Length < (i + &H1000)) Then
                Array.Resize(buffer, 2 * buffer.Length)
            End If
        Loop

        Array.Resize(buffer, i)

        Return i
    End Function
End Class

'============================================================================
' Gère un ensemble de fichiers indépendants compressés en une unique archive 
' gzip
'============================================================================
Public Class IXVINOR_GZipMultiFiles
    <Serializable()> _
    Public Class File
        Public FileName As String
        Public Data() As Byte
    End Class
    Public Files As New Collection
    Public BasePath As String = ""


    ' Fonction se chargeant d'assembler les bons fichiers. Elle exclura les fichiers
    ' contenus dans le chemin ou y sera tolérant en inclusant tout de même un ..
    Public Sub AddFile(ByVal pFileName As String)
        Dim MyFileName As String
        Dim MyStartPath As String
        If pFileName.StartsWith(BasePath) Then
            MyFileName = pFileName.Substring(BasePath.Length)
            MyStartPath = pFileName
        Else
            MyFileName = pFileName
            MyStartPath = BasePath & pFileName
        End If
        Dim i As Integer = 1
        While i < Files.Count AndAlso CType(Files.Item(i), File).FileName <> MyFileName
            i += 1
        End While
        If i <= Files.Count AndAlso CType(Files.Item(i), File).FileName = MyFileName Then
            Return
        End If

        ' Encodage de 255 en localisation Francaise, renvoit  ÿ qui est codé sur 2 octets 
        ' alors que le bit le plus à gauche est perdu en ASCII car une octet maximum.
        ' Or la fonction de lecture nécessite un tableau byte. On passe donc par ICI
        ' un fichier pour éviter ce trim
        Dim afile As New File()
        afile.FileName = MyFileName
        Dim mystream As New FileStream(MyStartPath, FileMode.Open, FileAccess.Read, FileShare.Read)
        ReDim afile.Data(CInt(mystream.Length) - 1)
        mystream.Read(afile.Data, 0, CInt(mystream.Length))
        mystream.Close()
        Files.Add(afile)
    End Sub
    Public Sub ExportFile(ByVal pFileName As String, ByVal pDestination As String)
        Dim MyFileName As String
        If pFileName.StartsWith(BasePath) Then
            MyFileName = pFileName.Substring(BasePath.Length)
        Else
            MyFileName = pFileName
        End If
        Dim i As Integer = 1
        While i < Files.Count AndAlso CType(Files.Item(i), File).FileName <> MyFileName
            i += 1
        End While
        If i <= Files.Count AndAlso CType(Files.Item(i), File).FileName = MyFileName Then
            Dim MyStream As New FileStream(pDestination, FileMode.Create)
            MyStream.Write(CType(Files.Item(i), File).Data, 0, CType(Files.Item(i), File).Data.Length)
            MyStream.Close()
        Else
            Throw New System.Exception("Fichier " & pFileName & " introuvable dans l'archive IXVINOR_GZipMultiFiles")
        End If
    End Sub

    '----------------------------------------------------------------------------------------------
    'RECREE L'ARBORESCENCE COMPLETE DES DOSSIERS, SOUS DOSSIERS ET FICHIERS AU SEIN
    '  DU GZMULTIFICHIERS
    '----------------------------------------------------------------------------------------------
    Public Sub ExportAllFiles(ByVal pDestinationPath As String)
        '----------------------------------------------------------------------------------------------
        If My.Computer.FileSystem.DirectoryExists(pDestinationPath) = False Then _
        My.Computer.FileSystem.CreateDirectory(pDestinationPath)
        '----------------------------------------------------------------------------------------------
        Dim aFile As IXVINOR_GZipMultiFiles.File
        Dim aDestPath As String
        Dim aTargetFile As FileStream
        Dim aDestRoot As String = Path.GetFullPath(pDestinationPath & "\")
        '----------------------------------------------------------------------------------------------
        For Each aFile In Files   'ajout des sous dossiers et fichiers le composant
            'refus d'un fichier dont le nom (..\) sortirait du dossier destination
            If Not Path.GetFullPath(pDestinationPath & "\" & aFile.FileName).StartsWith(aDestRoot, StringComparison.Ordinal) Then _
                Throw New System.Exception("Fichier " & aFile.FileName & " hors du dossier destination " & pDestinationPath)
            If aFile.FileName.Contains("\") Then
                aDestPath = pDestinationPath & "\" & aFile.FileName.Substring _
                                            (0, aFile.FileName.LastIndexOf("\"))
                'ajout du sous dossier si inexistant dans le dossier destination
                If My.Computer.FileSystem.DirectoryExists(aDestPath) = False Then _
                                My.Computer.FileSystem.CreateDirectory(aDestPath)
            End If
            'ajout du fichier le composant
            aTargetFile = New FileStream(pDestinationPath & "\" & _
                                         aFile.FileName, _
                                         FileMode.Create)
            aTargetFile.Write(aFile.Data, 0, aFile.Data.Length)
            aTargetFile.Close()
        Next
        '----------------------------------------------------------------------------------------------
    End Sub

    Public Sub WriteToGz(ByVal pGzFileName As String, Optional ByVal EncryptPassword As String = "")
        ' Serialisation des Files dans le tableau de byte tGzFile()
        Dim MemStream As New MemoryStream()
        Dim MyFormater As New BinaryFormatter()
        MyFormater.Serialize(MemStream, Files)
        Dim tGzFile() As Byte = MemStream.GetBuffer()

        ' Compression du tableau de byte en format gz via un memorystream.
        Dim memoryStream As New MemoryStream
        Dim tGzFileComp As New GZipStream(memoryStream, CompressionMode.Compress)
        ' Put all data through gzip encoding
        tGzFileComp.Write(tGzFile, 0, tGzFile.Length)
        ' Close to flush the rest.
        tGzFileComp.Flush()
        tGzFileComp.Close()
        ' tGzFile contient le fichier compressé en GZIP
        tGzFile = memoryStream.ToArray()

        If EncryptPassword <> "" Then
            ' Begin the repetitive encryption code.
            Dim EncodedPassword As String = IXVINOR_GZip.MD5("¨$" & EncryptPassword & "¤ ", False)
            Dim cryptoTransform As ICryptoTransform
            Dim cryptoStream As CryptoStream
            Dim destFileStream As FileStream

            ' Store the encoded key & initialize vector into byte array
            Dim pKey() As Byte
            Dim pVect() As Byte = {4, 8, 45, 54, 27, &HC0, 99, &H1C}
            Dim MonEncoder As New UTF8Encoding
            pKey = MonEncoder.GetBytes(EncodedPassword)

            ' Create a new DES crypto object.
            Dim TripleDESCryptoService As New TripleDESCryptoServiceProvider()

            ' Encrypt the data
            cryptoTransform = TripleDESCryptoService.CreateEncryptor(pKey, pVect)

            ' Prepare the stream to where we will send the serialized data.
            destFileStream = New FileStream(pGzFileName, FileMode.Create, FileAccess.Write, FileShare.Read)

            ' Attach a CryptoStream object to destFileStream and take 
            ' advantage of the cryptoTransform functionality.
            cryptoStream = New CryptoStream(destFileStream, cryptoTransform, CryptoStreamMode.Write)

            ' Write serialized data to our destination file
            cryptoStream.Write(tGzFile, 0, tGzFile.Length)

            ' Send the order to flush.  See msdn.microsoft.com 
            ' for more information on this method.
            cryptoStream.FlushFinalBlock()

            'On ferme le fichier destinatinaire
            destFileStream.Close()
            ' Close the Crypto stream
            cryptoStream.Close()
            'Close the memory stream
            memoryStream.Close()
        Else
            ' Use a stream to write the data to a file.
            Dim destinationStream As New FileStream(pGzFileName, FileMode.Create)
            destinationStream.Write(tGzFile, 0, tGzFile.Length)
            destinationStream.Close()
        End If
    End Sub
    Public Sub ReadFromGz(ByVal pGzFileName As String, Optional ByVal DecryptPassword As String = "")
        ' Read content into Stream 
        Dim sourceFileStream As New FileStream(pGzFileName, FileMode.Open, FileAccess.Read, FileShare.Read)

        ' Decompression Stream
        Dim zipStream As GZipStream = Nothing
        Dim gzFile() As Byte
        Dim gzFileLength As Long

        ' Décompression du gzFile + copy dans un nouveau memoryStream
        Dim memoryStream As New MemoryStream()
        Try
        If DecryptPassword <> "" Then
            'Here the given file is encrypted.
            'Déclaration des variables
            Dim cryptoTransform As ICryptoTransform
            Dim decryptedFileStream As MemoryStream
            Dim cryptoStream As CryptoStream
            Dim EncodedPassword As String = IXVINOR_GZip.MD5("¨$" & DecryptPassword & "¤ ", False)
            Dim pKey() As Byte
            Dim pVect() As Byte = {4, 8, 45, 54, 27, &HC0, 99, &H1C}
            Dim MonEncoder As New UTF8Encoding

            ' Read the entire stream into a Byte array.
            ReDim gzFile(CInt(sourceFileStream.Length))
            sourceFileStream.Read(gzFile, 0, CInt(sourceFileStream.Length))

            ' Store the  encrypt key & initialize vector into byte array
            pKey = MonEncoder.GetBytes(EncodedPassword)

            ' Create a decryption object.
            Dim TripleDESCryptoService As New TripleDESCryptoServiceProvider()

            ' Create an ICryptoTransform that can decrypt the data.
            cryptoTransform = TripleDESCryptoService.CreateDecryptor(pKey, pVect)

            'import the crypted data into the memorystream
            decryptedFileStream = New MemoryStream()

            ' Create a CryptoStream through which we are going to be processing our data.
            cryptoStream = New CryptoStream(decryptedFileStream, cryptoTransform, CryptoStreamMode.Write)

            ' Write the requested number of Bytes (minus the Padding Bytes which get trimmed off in the last step = -1) 
            'from the encrypted data domain, 
            ' to the memory domain for decrypting.
            cryptoStream.Write(gzFile, 0, gzFile.Length - 1)

            ' Flush the data through the CryptoStream into the MemoryStream.
            cryptoStream.FlushFinalBlock()

            ' Move our position to the beginning of the MemoryStream so we can read the data from it.
            decryptedFileStream.Position = 0

            ' Decompress the ziped data from the memory stream
            zipStream = New GZipStream(decryptedFileStream, CompressionMode.Decompress)
            ReDim gzFile(gzFile.Length * 20)
            ' Décompression du fichier dans Buffer
            gzFileLength = IXVINOR_GZip.ReadAllBytesFromStream(zipStream, gzFile)

            ' Close the crypto stream.
            cryptoStream.Close()
            ' Close the zip stream.
            zipStream.Close()

        Else
            zipStream = New GZipStream(sourceFileStream, CompressionMode.Decompress)

            'Création d'un tableau de longueur de buffer vingt fois celle du fichier Compressé (en octets)
            'on obtient ainsi la longueur maxi du fichier décompressé 
            ReDim gzFile(CInt(sourceFileStream.Length * 20))

            ' Décompression du  fichier dans Buffer
            gzFileLength = IXVINOR_GZip.ReadAllBytesFromStream(zipStream, gzFile)

            ' Close the zip stream.
            zipStream.Close()
        End If

        Finally
        ' Close the FileStream object.
        sourceFileStream.Close()
        End Try
        'Ecriture du Buffer décompressé vers le MemoryStream
        memoryStream.Write(gzFile, 0, CInt(gzFileLength))

        Dim MyFormater As New BinaryFormatter
        MyFormater.Binder = New DeserialiseBinderAssemblyInvariant
        memoryStream.Position = 0
        Files = CType(MyFormater.Deserialize(memoryStream), Microsoft.VisualBasic.Collection)
    End Sub
    '----------------------------------------------------------
    'BINDER DE DESCRIPTION DE L'ASSEMBLY LUE DANS LE GZMULTIFICHIERS :
    '---------------------------------------------------------------------
    'Le nom du binder quel qu'il soit rafraichit le nom de l'assembly
    'Ca evite de toujours arreter le programme et lancer le Cleaning-Rebuilding
    'du projet pour reconstruire l'assembly...


    Public NotInheritable Class DeserialiseBinderAssemblyInvariant
        Inherits SerializationBinder
        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            Dim MyTypeToDeserialise As Type = Nothing
            'Get Assembly name compatible et retourne le type correspondant dans l'assembly de compilation 
            If typeName.ToUpper.Contains("IXVINOR_GZIPMULTIFILES") Then
                MyTypeToDeserialise = GetType(File)
            Else
                MyTypeToDeserialise = Type.GetType(String.Format("{0}, {1}", typeName, assemblyName))
                If MyTypeToDeserialise IsNot Nothing AndAlso Not IsArchiveType(MyTypeToDeserialise) Then
                    Throw New SerializationException("Type " & typeName & " non autorisé dans l'archive IXVINOR_GZipMultiFiles")
                End If
            End If
            Return MyTypeToDeserialise
        End Function

        ' Types pouvant figurer dans une archive : la collection, ses éléments et les données de culture
        Private Shared Function IsArchiveType(ByVal t As Type) As Boolean
            While t.IsArray
                t = t.GetElementType()
            End While
            If t Is GetType(File) OrElse t Is GetType(Microsoft.VisualBasic.Collection) Then Return True
            If t.IsPrimitive OrElse t Is GetType(String) OrElse t Is GetType(Object) Then Return True
            Return t.Assembly Is GetType(Object).Assembly AndAlso t.Namespace = "System.Globalization"
        End Function
    End Class
End Class
