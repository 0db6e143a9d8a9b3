Imports System.IO
Imports System.IO.Compression

''' <summary>
''' Compresses one file into a backup (.FMB) and back, with the framework's GZip streams.
''' </summary>
Module modZip

    Public Enum ZCompressLevels
        Z_NO_COMPRESSION = 0
        Z_BEST_SPEED = 1
        Z_BEST_COMPRESSION = 9
        Z_DEFAULT_COMPRESSION = -1
    End Enum

    ''' <summary>Compresses SourceFile into ZipFileName: 0 when done, 9 for a file error, 1 for another error.</summary>
    Public Function ZipFile(ByVal SourceFile As String, ByVal ZipFileName As String, ByVal Level As ZCompressLevels) As Integer
        Dim compression As CompressionLevel = CompressionLevel.Optimal
        If Level = ZCompressLevels.Z_NO_COMPRESSION Then compression = CompressionLevel.NoCompression
        If Level = ZCompressLevels.Z_BEST_SPEED Then compression = CompressionLevel.Fastest
        Try
            Using source As FileStream = File.OpenRead(SourceFile), target As FileStream = File.Create(ZipFileName), zip As New GZipStream(target, compression)
                source.CopyTo(zip)
            End Using
            Return 0
        Catch ex As IOException
            Return 9
        Catch ex As UnauthorizedAccessException
            Return 9
        Catch ex As Exception
            Return 1
        End Try
    End Function

    ''' <summary>Writes the file that ZipFileName holds to TargetFile; throws when it cannot.</summary>
    Public Sub UnZipFile(ByVal ZipFileName As String, ByVal TargetFile As String)
        Dim temp As String = TargetFile & ".restore"
        Using source As FileStream = File.OpenRead(ZipFileName), zip As New GZipStream(source, CompressionMode.Decompress), target As FileStream = File.Create(temp)
            zip.CopyTo(target)
        End Using
        File.Copy(temp, TargetFile, True)
        File.Delete(temp)
    End Sub
End Module
