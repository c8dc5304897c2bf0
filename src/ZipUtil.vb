Imports System.IO
Imports System.IO.Compression

Public Class ZipUtil

    '//Função para zipar os arquivos
    Public Sub CompressFile(ByVal sourceFile As String, ByVal destinationFile As String)
        If Not File.Exists(sourceFile) Then
            Throw New FileNotFoundException()
        End If

        ' create the filestreams
        Dim sourceStream As FileStream = Nothing
        Dim destinationStream As FileStream = Nothing
        Dim compressedStream As GZipStream = Nothing
        Dim uncompressedBytes As Byte() = Nothing

        Dim current As Integer

        Try
            ' Open the source file.
            sourceStream = New FileStream(sourceFile, FileMode.Open, FileAccess.Read, FileShare.Read)
            ' Read the source stream into the byte array.
            ReDim uncompressedBytes( _
                CType(sourceStream.Length, Integer) - 1)
            current = sourceStream.Read( _
                uncompressedBytes, 0, uncompressedBytes.Length)
            ' Open the destination stream and create compressedstream
            destinationStream = New FileStream( _
                destinationFile, FileMode.Create, FileAccess.Write)
            compressedStream = New GZipStream( _
                destinationStream, CompressionMode.Compress, True)
            ' Write bytes to compressedStream (compressed).
            compressedStream.Write( _
                uncompressedBytes, 0, uncompressedBytes.Length)

        Catch myException As ApplicationException
            MessageBox.Show(myException.Message, _
                "An Error occured during compression", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' close all the streams
            If Not (sourceStream Is Nothing) Then
                sourceStream.Close()
            End If
            If Not (compressedStream Is Nothing) Then
                compressedStream.Close()
            End If
            If Not (destinationStream Is Nothing) Then
                destinationStream.Close()
            End If
        End Try

    End Sub

    '//Função para deszipar arquivos
    Public Sub DecompressFile(ByVal sourceFile As String, ByVal destinationFile As String)
        If Not File.Exists(sourceFile) Then
            Throw New FileNotFoundException()
        End If
        ' create the filestreams
        Dim compressedStream As FileStream = Nothing
        Dim destinationStream As FileStream = Nothing
        Dim decompressStream As GZipStream = Nothing
        ' buffer to hold uncompressed bytes
        Dim byteBuffer As Byte() = Nothing

        Try
            ' get the bytes to be decompressed from the source stream
            compressedStream = New FileStream(sourceFile, _
                FileMode.Open)

            ' create a GZipStream object around the compressed 
            ' bytes in the source stream
            decompressStream = New GZipStream(compressedStream, _
                CompressionMode.Decompress, True)

            ' inside the source stream is a 32 bit integer at the 
            ' end that tells us the length of the uncompressed bytes 
            ' create a buffer to read this value
            Dim lengthBuffer As Byte() = New Byte(4) {}

            ' this is the origin position 4 bytes before the end 
            Dim uncompressedLengthPosition As Integer = _
                CType(compressedStream.Length, Integer) - 4

            ' seek forward to the uncompressed length position
            compressedStream.Position = _
                uncompressedLengthPosition

            ' read the integer from the stream and set to the buffer
            compressedStream.Read(lengthBuffer, 0, 4)

            ' reset the stream position
            compressedStream.Position = 0

            ' get the uncompressed length from the buffer
            Dim uncompressedLength As Integer = _
                BitConverter.ToInt32(lengthBuffer, 0)

            ' create the requisite buffer of the specified uncompressed length
            byteBuffer = New Byte(uncompressedLength + 100) {}
            Dim offset As Integer = 0
            Dim totaltRead As Integer = 0

            ' keep reading from the decompression stream until have all the bytes
            Do While True
                Dim actuallyRead As Integer = decompressStream.Read(byteBuffer, _
                    offset, 100)
                If actuallyRead = 0 Then
                    Exit Do
                End If
                offset += actuallyRead
                totaltRead += actuallyRead
            Loop

            ' create a file stream and write the byte buffer to it
            destinationStream = New FileStream(destinationFile, _
                FileMode.Create)
            destinationStream.Write(byteBuffer, 0, totaltRead)
            destinationStream.Flush()
        Catch myException As ApplicationException
            MessageBox.Show(myException.Message, _
                "An Error occured during compression", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' close all the streams
            If Not (compressedStream Is Nothing) Then
                compressedStream.Close()
            End If
            If Not (decompressStream Is Nothing) Then
                decompressStream.Close()
            End If
            If Not (destinationStream Is Nothing) Then
                destinationStream.Close()
            End If
        End Try
    End Sub

End Class
