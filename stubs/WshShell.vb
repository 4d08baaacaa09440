' Stand-in for the Windows Script Host shell that CreateObject("Wscript.Shell") makes on Windows.
' run writes the command to standard output and hands it to the desktop.
Imports System.Runtime.InteropServices

Namespace Global.IWshRuntimeLibrary

    <ProgId("Wscript.Shell")>
    Public Class WshShell

        Public Sub run(ByVal command As String)
            Console.WriteLine(command)
            Diagnostics.Process.Start(command)
        End Sub

    End Class

End Namespace
