Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Reflection

''' <summary>
''' MireVio's Form1 as the program shows it, with a station made by the machine stand-in and the TELREBEX stand-in
''' running. Every flow that stores records a reading first: none may end in a modal message box.
''' </summary>
Public Class Form1Tests
    Implements IClassFixture(Of Telrebex), IDisposable

    ''' <summary>
    ''' Initialized before form, so windir already names the station folder when Form1 is
    ''' constructed, and the constructor can use Pasta.
    ''' </summary>
    Private ReadOnly estacao As New Estacao()
    Private ReadOnly form As New MireVio.Form1()

    ''' <summary>
    ''' The Telrebex fixture is started once for the class before any test, so its rows are shared
    ''' by these tests.
    ''' </summary>
    Public Sub New(ByVal servidor As Telrebex)
        ' The station's working folder, with the label printer stand-in where the program runs it.
        Directory.SetCurrentDirectory(estacao.Pasta)
        Using instalar As Process = Process.Start("sh", Path.Combine(Estacao.Raiz, "stubs", "impressora", "instalar.sh") & " " & estacao.Pasta)
            instalar.WaitForExit()
        End Using
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>Types the text and presses Enter in the box, as a scanner does.</summary>
    Private Shared Sub Escanear(ByVal caixa As TextBox, ByVal texto As String)
        caixa.Text = texto
        ' OnKeyPress is protected on Control, so it is reached by reflection; ChrW(13) is the
        ' carriage return of Enter, which ends a scan.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(caixa, {New KeyPressEventArgs(ChrW(13))})
    End Sub

    ''' <summary>The grid's rows, without seq and dt_inclusao.</summary>
    Private Function Grade() As String()
        ' Both columns are left out so the expected strings do not depend on them; each row
        ' becomes its remaining cell values joined by semicolons, in column order.
        Dim fora = {form.SeqDataGridViewTextBoxColumn, form.DtinclusaoDataGridViewTextBoxColumn}
        Return (From linha As DataGridViewRow In form.GridCubagem.Rows
                Select String.Join(";", From celula As DataGridViewCell In linha.Cells Where Not fora.Contains(celula.OwningColumn) Select celula.Value)).ToArray()
    End Function

    ''' <summary>Runs ip, inside the network stand-in, and gives its output.</summary>
    Private Shared Function Ip(ByVal argumentos As String) As String
        Using p As Process = Process.Start(New ProcessStartInfo("ip", argumentos) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim saida As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Assert.Equal(0, p.ExitCode)
            Return saida
        End Using
    End Function

    <Fact>
    Public Sub LoadShowsTheHostNameAndItsSecondAddressOrItsOnlyOne()
        Dim entrada As IPHostEntry = Dns.GetHostEntry(Dns.GetHostName())

        Assert.Equal(entrada.HostName, form.lblHost.Text)
        ' AddressList(1) requires the host to have at least two addresses; the form is expected to
        ' show the second one.
        Assert.Equal(entrada.AddressList(1).ToString(), form.lblIP.Text)

        ' "3: cub123b    inet 192.168.77.3/24 ...": the second address is taken off its interface while another
        ' window loads.
        Dim campos As String() = Ip("-o addr show to " & entrada.AddressList(1).ToString()).Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim segundo As String = campos(3) & " dev " & campos(1)
        Ip("addr del " & segundo)
        Try
            Using outro As New MireVio.Form1()
                outro.Show()
                Assert.Equal(entrada.AddressList(0).ToString(), outro.lblIP.Text)
            End Using
        Finally
            ' Restored in Finally so a failed assertion does not leave the host without its second
            ' address for later tests.
            Ip("addr add " & segundo)
        End Try
    End Sub

    <Fact>
    Public Sub ABarcodeScanStoresTheMachineReadingAndListsIt()
        estacao.Maquina("peso", "12.5")
        estacao.Maquina("medidas", "10", "20", "30")

        Escanear(form.txtMatricula, "123456")
        Escanear(form.txtCodBarras, "VOL-1")

        ' The message lists altura x comprimento x largura, so medidas 10 20 30 reads 10 x 30 x
        ' 20.
        Assert.Equal("Volume VOL-1 gravado: peso 12.5, 10 x 30 x 20", form.txtRetorno.Text)
        Assert.Equal("Total: 1", form.lblTotal.Text)
        ' After the three dimensions come 1 and 6000, which is 10 x 30 x 20.
        Assert.Equal({"123456;VOL-1;12.5;10;30;20;1;6000;Volume VOL-1 gravado: peso 12.5, 10 x 30 x 20"}, Grade())
        Assert.Equal("", form.txtCodBarras.Text)
    End Sub

    <Fact>
    Public Sub TheLabelTheServerAnswersIsWrittenAndPrinted()
        estacao.Maquina("peso", "2")
        estacao.Maquina("medidas", "1", "2", "3")

        Escanear(form.txtMatricula, "654321")
        Escanear(form.txtCodBarras, "VOL-ETIQUETA")

        Dim etiqueta As String = File.ReadAllText("c:\MaquinaCubagem\Etiqueta.txt")
        Assert.Contains("Codigo de barras: VOL-ETIQUETA", etiqueta)
        ' Printing finishes apart from the click, so the file is polled every 50 ms for up to ten
        ' seconds; on timeout the read below fails.
        Dim limite As Date = Date.Now.AddSeconds(10)
        Do Until File.Exists("etiquetas-impressas.txt") OrElse Date.Now > limite
            Threading.Thread.Sleep(50)
        Loop
        ' The printed file must hold the label text followed by a single line feed.
        Assert.Equal(etiqueta & vbLf, File.ReadAllText("etiquetas-impressas.txt"))
    End Sub

    <Fact>
    Public Sub ASixCharacterScanBecomesTheMatriculaAndScanningItAgainClearsBoth()
        Escanear(form.txtCodBarras, "112233")

        Assert.Equal({"112233", ""}, {form.txtMatricula.Text, form.txtCodBarras.Text})

        ' Scanning the same six characters while they are the matricula clears it instead of
        ' storing a volume.
        Escanear(form.txtCodBarras, "112233")

        Assert.Equal({"", ""}, {form.txtMatricula.Text, form.txtCodBarras.Text})
    End Sub

    <Fact>
    Public Sub ManualOkStoresTheTypedValuesOnlyOnceTheMachineIsCalibrated()
        estacao.Maquina("peso", "1")
        form.txtMatricula.Text = "777777"
        ' Each attempt reopens the manual panel and retypes every field, so the second run does
        ' not rely on what the first left behind.
        Dim manual = Sub()
                         form.btnManual.PerformClick()
                         form.txtCodBarrasManual.Text = "VOL-MANUAL"
                         form.txtPesoManual.Text = "4"
                         form.txtAlturaManual.Text = "2"
                         form.txtCompManual.Text = "3"
                         form.txtLarguraManual.Text = "5"
                         form.btnOKManual.PerformClick()
                     End Sub

        manual()

        Assert.Equal("Favor calibrar equipamento!", form.txtRetorno.Text)
        Assert.Empty(Grade())

        form.btnCalibrar.PerformClick()
        estacao.Maquina("calibrar")
        manual()

        Assert.Equal("Volume VOL-MANUAL gravado: peso 4, 2 x 3 x 5", form.txtRetorno.Text)
        ' The manual fields give altura 2, comp 3, largura 5, and 2 x 3 x 5 = 30 follows the 1.
        Assert.Equal({"777777;VOL-MANUAL;4;2;3;5;1;30;Volume VOL-MANUAL gravado: peso 4, 2 x 3 x 5"}, Grade())
    End Sub

    <Fact>
    Public Sub CancelarClosesTheManualPanel()
        form.btnManual.PerformClick()
        Assert.True(form.gbManual.Visible)

        form.btnCancelarManual.PerformClick()

        Assert.False(form.gbManual.Visible)
        Assert.True(form.txtCodBarras.Enabled And form.btnManual.Enabled)
    End Sub

    <Fact>
    Public Sub MachineButtonsShowTheLibraryAnswers()
        estacao.Maquina("peso", "8.5")
        estacao.Maquina("medidas", "4", "5", "6")

        form.btnPeso.PerformClick()
        form.btnMedida.PerformClick()
        form.btnEstaCalibrado.PerformClick()

        ' Here the calibration check answers in txtRetorno, last in the array, not in a label.
        Assert.Equal({"8.5", "True", "4", "5", "6", "False"}, {form.lblPeso.Text, form.lblEhValido.Text, form.lblAltura.Text, form.lblLargura.Text, form.lblComprimento.Text, form.txtRetorno.Text})

        form.btnCalibrar.PerformClick()
        estacao.Maquina("calibrar")
        form.btnEstaCalibrado.PerformClick()

        Assert.Equal("True", form.txtRetorno.Text)
    End Sub
End Class
