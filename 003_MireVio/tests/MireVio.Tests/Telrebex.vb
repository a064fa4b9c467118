Imports System.Diagnostics
Imports System.IO

''' <summary>
''' The TELREBEX stand-in (stubs/telrebex) on port 1433, which MireVio's default connection string reaches; its
''' rows live as long as the test class.
''' </summary>
Public Class Telrebex
    Implements IDisposable

    Private ReadOnly servidor As Process

    Public Sub New()
        Dim script As String = Path.Combine(Estacao.Raiz, "stubs", "telrebex", "telrebex.py")
        servidor = Process.Start(New ProcessStartInfo("python3", script & " 1433") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Assert.StartsWith("TELREBEX", servidor.StandardOutput.ReadLine())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        servidor.Kill()
        servidor.WaitForExit()
    End Sub
End Class
