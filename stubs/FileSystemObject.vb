' Stands in for Windows' Scripting runtime (scrrun.dll), whose COM FileSystemObject the save
' handlers create with CreateObject("Scripting.FileSystemObject"). There is no COM here, so
' CreateObject finds this class by its ProgId. It holds only the member the program calls.
<System.Runtime.InteropServices.ProgId("Scripting.FileSystemObject")> _
Public Class FileSystemObject
    ''' <summary>
    ''' Opens FileName for writing (mode 2, the only one the program asks for), replacing what it
    ''' held. With create True a missing file is made; with False it has to exist.
    ''' </summary>
    Public Function OpenTextFile(ByVal FileName As String, ByVal IOMode As Integer, ByVal create As Boolean) As System.IO.StreamWriter
        Return New System.IO.StreamWriter(New System.IO.FileStream(FileName, If(create, System.IO.FileMode.Create, System.IO.FileMode.Truncate)))
    End Function
End Class
