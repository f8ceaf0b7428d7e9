' Stand-in for the Windows Script Runtime's Scripting.FileSystemObject, the COM object that Form1.vb
' asks CreateObject for. Mono has no COM, so CreateObject makes this class by its ProgId instead. It
' holds only the members that Form1.vb calls, and they work on the real file system, relative to the
' current directory.
Namespace Global.Scripting
    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject
        ''' <summary>Creates the file, replacing one of the same name, and opens it for writing.</summary>
        Public Function CreateTextFile(FileName As String) As TextStream
            Return New TextStream(New StreamWriter(FileName, False))
        End Function

        ''' <summary>Deletes the file, and raises an error when no such file exists.</summary>
        Public Sub DeleteFile(FileSpec As String)
            If Not File.Exists(FileSpec) Then Throw New FileNotFoundException("File not found", FileSpec)
            File.Delete(FileSpec)
        End Sub
    End Class

    Public Class TextStream
        Private ReadOnly writer As StreamWriter

        Friend Sub New(writer As StreamWriter)
            Me.writer = writer
            writer.NewLine = vbCrLf
        End Sub

        Public Sub WriteLine(Text As String)
            writer.WriteLine(Text)
        End Sub

        ''' <summary>Flushes what was written and releases the file.</summary>
        Public Sub Close()
            writer.Close()
        End Sub
    End Class
End Namespace
