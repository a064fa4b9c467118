Imports System.Diagnostics
Imports System.IO

''' <summary>
''' A station folder made by the machine stand-in (stubs/maquina: database and cubagem.txt), with windir pointing
''' at it, as the library reads it.
''' </summary>
Public Class Estacao
    Public ReadOnly Pasta As String = Path.Combine(Path.GetTempPath(), "estacao-" & Guid.NewGuid().ToString("N"))

    Public Shared ReadOnly Property Raiz() As String
        Get
            Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
            Do Until Directory.Exists(Path.Combine(dir, "stubs"))
                dir = Path.GetDirectoryName(dir)
            Loop
            Return dir
        End Get
    End Property

    Public Sub New()
        Maquina("criar")
        Environment.SetEnvironmentVariable("windir", Pasta)
    End Sub

    ''' <summary>Runs maquina.sh: criar, peso PESO, medidas ALTURA LARGURA COMPRIMENTO, or calibrar.</summary>
    Public Sub Maquina(ByVal acao As String, ByVal ParamArray valores As String())
        Dim script As String = Path.Combine(Raiz, "stubs", "maquina", "maquina.sh")
        Using p As Process = Process.Start(New ProcessStartInfo("bash", String.Join(" ", script, acao, Pasta, String.Join(" ", valores))) With {.UseShellExecute = False})
            p.WaitForExit()
            Assert.Equal(0, p.ExitCode)
        End Using
    End Sub
End Class
