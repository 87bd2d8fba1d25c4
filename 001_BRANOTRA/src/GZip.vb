' Compresses a file with GZip into a file beside it, and decompresses such a file into a sibling
' with a .bak extension. Both shared functions take a path and an overwrite flag and return the
' path they wrote. If the target already exists and overwriting is off, each returns an empty
' string and writes nothing. Any exception is rethrown to the caller.
Imports System
Imports System.IO
Imports System.IO.Compression
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.Checksums
Imports ICSharpCode.SharpZipLib.Core

Public Class GZip

  Public Shared Function ComprimeArchivo(ByVal Fichero As String, ByVal Sobreescribir As Boolean) As String
    ' The output keeps the source's directory and base name, but its content is a raw GZip stream
    ' rather than a zip archive, so it must be read with GZip, as DescomprimeArchivo does.
    Dim FicheroGzip As String = Path.GetDirectoryName(Fichero) & "\" & Path.GetFileNameWithoutExtension(Fichero) & ".zip"
    Try
      If File.Exists(FicheroGzip) Then
        If Sobreescribir Then
          File.Delete(FicheroGzip)
        Else
          Return String.Empty
        End If
      End If
      Dim sourceFile As FileStream = New FileStream(Fichero, FileMode.Open, FileAccess.Read, FileShare.Read)
      ' VB array bounds are inclusive, so this buffer holds Length+1 bytes. Only the count
      ' actually read is written below, so the spare byte never reaches the output. An empty
      ' source gives a GZip file with no compressed data.
      Dim donearray(sourceFile.Length) As Byte
      Dim numBytesRead As Long
      Try
        numBytesRead = sourceFile.Read(donearray, 0, donearray.Length)
      Finally
        sourceFile.Close()
      End Try

      Dim newFile As FileStream = New FileStream(FicheroGzip, FileMode.Create, FileAccess.Write)
      Try
        ' leaveOpen is True, so closing zipStream writes the GZip footer but leaves newFile open
        ' for the flush and close that follow.
        Dim zipStream As GZipStream = New GZipStream(newFile, CompressionMode.Compress, True)
        Try
          zipStream.Write(donearray, 0, CInt(numBytesRead))
        Finally
          zipStream.Close()
        End Try
        newFile.Flush()
      Finally
        newFile.Close()
      End Try

      Return FicheroGzip
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function DescomprimeArchivo(ByVal Fichero As String, ByVal Sobreescribir As Boolean) As String
    Try
      Dim newFile As String = Path.GetDirectoryName(Fichero) & "\" & Path.GetFileNameWithoutExtension(Fichero) & ".bak"

      If File.Exists(newFile) Then
        If Sobreescribir Then
          File.Delete(newFile)
        Else
          Return String.Empty
        End If
      End If

      Dim inStream As FileStream = New FileStream(Fichero, FileMode.Open, FileAccess.Read, FileShare.Read)
      Dim zipStream As GZipStream = New GZipStream(inStream, CompressionMode.Decompress)

      ' This first pass decompresses the whole stream in 100-byte chunks only to count the
      ' uncompressed length, because a GZipStream cannot report that length in advance.
      Dim totalSize As Long = 0
      Dim fileSize As Long = 0
      Dim tempBytes(100) As Byte

      Do
        Dim byteCount As Long

        byteCount = zipStream.Read(tempBytes, 0, 100)

        If byteCount = 0 Then
          Exit Do
        End If

        totalSize += byteCount
        fileSize += byteCount
      Loop

      Dim Datos(CInt(fileSize)) As Byte

      ' Closing the GZipStream also closes inStream, since leaveOpen was not set. The file is then
      ' reopened for a second pass that fills Datos. CInt throws OverflowException once the output
      ' exceeds Integer.MaxValue bytes.
      zipStream.Close()
      inStream = New FileStream(Fichero, FileMode.Open, FileAccess.Read, FileShare.Read)
      zipStream = New GZipStream(inStream, CompressionMode.Decompress)

      Dim numBytesRead As Long = 0
      Do While numBytesRead < fileSize
        Dim leidos As Integer = zipStream.Read(Datos, CInt(numBytesRead), CInt(fileSize - numBytesRead))
        If leidos = 0 Then
          Exit Do
        End If
        numBytesRead += leidos
      Loop

      zipStream.Close()

      Dim outStream As FileStream = New FileStream(newFile, FileMode.Create, FileAccess.Write)

      outStream.Write(Datos, 0, CInt(fileSize))
      outStream.Flush()
      outStream.Close()

      Return newFile
    Catch ex As Exception
      Throw ex
    End Try
  End Function
End Class
