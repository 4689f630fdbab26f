' Stand-in for the Windows Script Host's WScript.Shell object, which has no COM server off
' Windows: CreateObject("WScript.Shell") finds this class by its ProgId. Only what Form2 and
' Form3 call is here; Save writes the shortcut as a plain-text internet shortcut.
<System.Runtime.InteropServices.ProgId("WScript.Shell")>
Public Class WshShell
    Public Function CreateShortcut(ByVal PathLink As String) As WshShortcut
        Return New WshShortcut(PathLink)
    End Function
End Class

Public Class WshShortcut
    Private ReadOnly PathLink As String
    Public TargetPath As String
    Public IconLocation As String

    Public Sub New(ByVal PathLink As String)
        Me.PathLink = PathLink
    End Sub

    Public Sub Save()
        Dim Text As String = "[InternetShortcut]" & vbCrLf & "URL=" & TargetPath & vbCrLf
        If IconLocation <> Nothing Then Text &= "IconFile=" & IconLocation & vbCrLf
        IO.File.WriteAllText(PathLink, Text)
    End Sub
End Class
