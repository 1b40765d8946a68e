' Stand-in for the Windows COM component Scripting.FileSystemObject, which Mono does not have.
' CreateObject("Scripting.FileSystemObject") finds this class by its ProgId. It holds only the
' members that lese_csv calls and reads the real file as text in the system's encoding.
Imports System.IO
Imports System.Runtime.InteropServices

<ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject

    Public Function FileExists(ByVal path As String) As Boolean
        Return File.Exists(path)
    End Function

    Public Function OpenTextFile(ByVal path As String) As TextStream
        Return New TextStream(New StreamReader(path, System.Text.Encoding.Default))
    End Function
End Class

Public Class TextStream
    Private ReadOnly reader As StreamReader

    Friend Sub New(ByVal reader As StreamReader)
        Me.reader = reader
    End Sub

    Public Function ReadAll() As String
        Return reader.ReadToEnd()
    End Function

    Public Sub Close()
        reader.Close()
    End Sub
End Class
