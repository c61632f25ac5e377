''' <summary>
''' Stand-in for the FileSystemObject of Windows' scripting runtime, which Mono lacks. Mono's
''' CreateObject("Scripting.FileSystemObject") creates this class through its ProgId. It holds
''' only what Form1 calls.
''' </summary>
<System.Runtime.InteropServices.ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject

    Public Function FileExists(ByVal FileSpec As String) As Boolean
        Return System.IO.File.Exists(FileSpec)
    End Function

    ''' <summary>
    ''' Overwrites an existing destination, as the scripting runtime does by default.
    ''' </summary>
    Public Sub CopyFile(ByVal Source As String, ByVal Destination As String)
        System.IO.File.Copy(Source, Destination, True)
    End Sub
End Class
