Imports System.IO.Compression
Imports System.IO

''' <summary>
''' Helpers built on GZipStream from System.IO.Compression; they produce and read single-file gzip
''' data.
''' </summary>
Public Class ZipUtil

    Public Sub CompressFile(ByVal sourceFile As String, ByVal destinationFile As String)
        ' make sure the source file is there
        If System.IO.File.Exists(sourceFile) = False Then
            Throw New FileNotFoundException()
        End If
        ' create the byte array for the source data
        Dim data() As Byte = Nothing
        ' create storage for the compressed version of the file.
        Dim outFile As FileStream = Nothing
        Dim cSource As FileStream = Nothing
        Dim outStream As GZipStream = Nothing
        Try
            ' store the source file contents in the byte array
            cSource = New FileStream(sourceFile, FileMode.Open, FileAccess.Read, FileShare.Read)
            ' The whole source is read into one array. CInt of the length must fit in an Integer,
            ' so lengths above Integer.MaxValue raise OverflowException.
            data = New Byte(CInt(cSource.Length) - 1) {}
            Dim counter As Integer = cSource.Read(data, 0, data.Length)
            ' Create the GZipStream to write out the compressed file
            outFile = New FileStream(destinationFile, FileMode.Create, FileAccess.Write)
            ' Create the compression stream
            outStream = New GZipStream(outFile, CompressionMode.Compress, True)
            ' Now write out each of the bytes
            outStream.Write(data, 0, data.Length)
        Catch ex As ApplicationException
            ' Only ApplicationException is caught here; IO and access errors propagate to the
            ' caller after the streams are closed.
            System.Windows.Forms.MessageBox.Show(ex.Message, "An Error occured during compression", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand)
        Finally
            ' make sure we close our file
            If Not cSource Is Nothing Then
                cSource.Close()
            End If
            ' The compression stream closes before outFile so the final gzip block and trailer
            ' reach the file while it is still open.
            If Not outStream Is Nothing Then
                outStream.Close()
            End If
            If Not outFile Is Nothing Then
                outFile.Close()
            End If
        End Try
    End Sub

    Public Sub DecompressFile(ByVal sourceFile As String, ByVal destinationFile As String)
        ' make sure the source file is there
        If System.IO.File.Exists(sourceFile) = False Then
            Throw New FileNotFoundException()
        End If
        Dim sourceStream As FileStream = Nothing
        Dim destinationStream As FileStream = Nothing
        Dim decompressionStream As GZipStream = Nothing
        Dim data() As Byte = Nothing
        Try
            ' create the necessary streams
            sourceStream = New FileStream(sourceFile, FileMode.Open)
            decompressionStream = New GZipStream(sourceStream, CompressionMode.Decompress, True)
            data = New Byte(4) {}
            ' The last four bytes of a gzip file hold the uncompressed length, little-endian. For
            ' example, trailer bytes 10 00 00 00 give 16.
            Dim size As Int32 = CInt(sourceStream.Length) - 4
            ' seek to the end of the file where the size is
            sourceStream.Position = size
            ' read the size
            sourceStream.Read(data, 0, 4)
            ' Rewind so the GZipStream starts reading at the gzip header.
            sourceStream.Position = 0
            Dim originalSize As Int32 = BitConverter.ToInt32(data, 0)
            ' create a temp array to store the decompressed
            ' version of the file
            data = New Byte(originalSize + 100) {}
            Dim at = 0
            Dim total = 0
            While True
                ' read the decompressed bytes
                Dim numRead As Int32 = decompressionStream.Read(data, at, 100)
                ' end of source reached
                If numRead = 0 Then
                    Exit While
                End If
                ' add addition bytes to the total
                at = at + numRead
                total = total + numRead
            End While
            ' create a new File Stream to write the file out
            destinationStream = New FileStream(destinationFile, FileMode.Create)
            ' finally write the file
            destinationStream.Write(data, 0, total)
            destinationStream.Flush()
        Catch ex As ApplicationException
            System.Windows.Forms.MessageBox.Show(ex.Message, "An Error occured during compression", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand)
        Finally
            ' ensure that all of the streams are closed
            If Not sourceStream Is Nothing Then
                sourceStream.Close()
            End If
            If Not decompressionStream Is Nothing Then
                decompressionStream.Close()
            End If
            If Not destinationStream Is Nothing Then
                destinationStream.Close()
            End If
        End Try
    End Sub
End Class
