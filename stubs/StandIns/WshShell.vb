' Stand-in for the Windows Script Host shell object, which CreateObject("wscript.shell") finds
' through its ProgId. Run starts a program as the Windows shell does.
Imports System.Runtime.InteropServices

Namespace IWshRuntimeLibrary
    <ProgId("WScript.Shell")>
    Public Class WshShell
        ''' <summary>Starts the program that the command's first word names, with the rest as its arguments.</summary>
        Public Sub Run(command As String)
            Dim words = command.Split(New Char() {" "c}, 2)
            Process.Start(New ProcessStartInfo(words(0), If(words.Length > 1, words(1), "")) With {.UseShellExecute = False})
        End Sub
    End Class
End Namespace
