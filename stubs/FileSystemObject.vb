' Stand-in for Scripting.FileSystemObject, the COM class that writeKoords creates and that is not
' to be had here: only what writeKoords calls. CreateObject finds it by its ProgId.

Namespace Scripting

    <Runtime.InteropServices.ProgId("Scripting.FileSystemObject")> _
    Public Class FileSystemObject

        ''' <summary>
        ''' Creates the file for writing in UTF-8 without a byte order mark, as FileOpen reads it
        ''' in a UTF-8 locale; with overwrite False an existing file is an error.
        ''' </summary>
        Public Function CreateTextFile(ByVal fileName As String, ByVal overwrite As Boolean) As TextStream
            Dim mode As IO.FileMode = If(overwrite, IO.FileMode.Create, IO.FileMode.CreateNew)
            Return New TextStream(New IO.StreamWriter(New IO.FileStream(fileName, mode)))
        End Function

    End Class

    Public Class TextStream

        Private ReadOnly writer As IO.StreamWriter

        Public Sub New(ByVal writer As IO.StreamWriter)
            Me.writer = writer
        End Sub

        Public Sub WriteLine(ByVal text As String)
            writer.WriteLine(text)
        End Sub

        Public Sub Close()
            writer.Close()
        End Sub

    End Class

End Namespace
