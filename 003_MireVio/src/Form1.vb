' Runs a weighing-and-measuring station: the operator scans a badge number, then item barcodes,
' and each barcode triggers a weight and dimension read from the Cubagem library, a
' stored-procedure insert into SQL Server, and a grid reload of the rows for that barcode.
' Readings travel through the label controls: the request handlers write them to labels, and
' ArmazenarNoBanco parses them back into numbers as procedure parameters. When the procedure
' returns label text, it is written to a fixed file and a batch file is started with the returned
' port. A manual panel lets the operator type the readings instead; the shared manual flag marks
' those records and, while set, requires the device to report being calibrated. Each device call
' creates and disposes its own cubagem instance.
Imports System.Net
Imports System.IO
Imports System.Data.SqlClient
Imports Cubagem

Public Class Form1

    ''' <summary>
    ''' Number of records stored since the form loaded, shown in lblTotal; it grows after each
    ''' ArmazenarNoBanco call that returns without throwing.
    ''' </summary>
    Dim contador As Integer

    Dim manual As Boolean = False

    Private Sub btnCalibrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibrar.Click
        Using oCubagem As New Cubagem.cubagem
            ' A request that still fails after the library's retries is shown, not taken as made.
            Try
                oCubagem.calibrar()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End Using
    End Sub

    Private Sub btnEstaCalibrado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEstaCalibrado.Click
        Using oCubagem As New Cubagem.cubagem
            txtRetorno.Text = oCubagem.estaCalibrado()
        End Using
    End Sub

    ''' <summary>
    ''' The weight lands in lblPeso as text, and ArmazenarNoBanco later reads it back from there, so
    ''' the label is how the reading reaches the database call.
    ''' </summary>
    Private Sub btnPeso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPeso.Click
        Using oCubagem As New Cubagem.cubagem
            lblPeso.Text = oCubagem.requisitaPeso()
        End Using
    End Sub

    Private Sub btnMedida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMedida.Click
        Dim Medida As Cubagem.cubagemMedida
        Using oCubagem As New Cubagem.cubagem
            Medida = oCubagem.requisitaMedidas()
        End Using
        ' Dimensions are copied only when EhValido is true; otherwise the labels keep their
        ' previous text, which during a scan is the empty text set just before the request.
        lblEhValido.Text = Medida.EhValido
        If (Medida.EhValido) Then
            lblAltura.Text = Medida.Altura
            lblLargura.Text = Medida.Largura
            lblComprimento.Text = Medida.Comprimento
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        contador = 0

        Dim strHostName As String
        Dim strIPAddress As String
        Dim myHostEntry As IPHostEntry

        strHostName = Dns.GetHostName
        ' With three addresses the index below is Min(1, 2) = 1; with one it is Min(1, 0) = 0;
        ' with none it is -1 and GetValue throws.
        myHostEntry = Dns.GetHostEntry(strHostName)
        ' The host's second address, or its only one, is shown and later sent as @IP_Maquina_Cubagem.
        strIPAddress = myHostEntry.AddressList.GetValue(Math.Min(1, myHostEntry.AddressList.Length - 1)).ToString

        lblIP.Text = strIPAddress

        ' The resolved entry's HostName, not strHostName, is shown here and later sent as @Host.
        lblHost.Text = myHostEntry.HostName

        txtMatricula.Focus()
    End Sub
    ''' <summary>
    ''' Enter after the badge resets the volume count to 1 and moves to the barcode box; Handled
    ''' keeps the text box from processing the key further.
    ''' </summary>
    Private Sub txtMatricula_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMatricula.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            txtVolumes.Focus()
            txtVolumes.Text = "1"
            txtCodBarras.Focus()
        End If
    End Sub

    Private Sub Form1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Enter
    End Sub

    ''' <summary>
    ''' Enter on the barcode box runs the whole capture cycle; the checks below first decide whether
    ''' the scan is a barcode at all.
    ''' </summary>
    Private Sub txtCodBarras_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodBarras.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            lblPeso.Text = ""
            lblAltura.Text = ""
            lblComprimento.Text = ""
            lblLargura.Text = ""
            ' Scanning the badge number again into the barcode box ends the session: badge
            ' "123456" followed by barcode "123456" clears both boxes and returns focus to the
            ' badge box.
            If txtMatricula.Text = txtCodBarras.Text Then
                txtMatricula.Clear()
                txtCodBarras.Clear()
                txtMatricula.Focus()
                Return
            End If
            ' With no badge yet, a six-character scan is taken as the badge, so "123456" moves
            ' into txtMatricula, while "1234567" falls through to the badge check below and shows
            ' its message.
            If (txtMatricula.Text.Trim = "" And txtCodBarras.Text.Length = 6) Then
                txtMatricula.Text = txtCodBarras.Text
                txtCodBarras.Clear()
                txtCodBarras.Focus()
                Return
            End If
            If txtCodBarras.Text.Trim = "" Then
                MessageBox.Show("Informe o Código de Barras")
                txtCodBarras.Focus()
                Return
            End If
            If txtMatricula.Text.Trim = "" Then
                MessageBox.Show("Informe a Matrícula")
                txtCodBarras.Focus()
                Return
            End If
            lblObs.Text = ""
            ' Scanned readings are stored as non-manual, so the calibration check in
            ' ArmazenarNoBanco is skipped.
            manual = False
            Try
                ' The button handlers serve as the device calls; an exception from either skips
                ' the store and falls to the outer Catch, which shows zeros and a note instead.
                btnPeso_Click(sender, e)
                btnMedida_Click(sender, e)


                ' A storing failure is shown on its own and leaves the readings on screen; with an
                ' invalid measurement the dimension labels are still empty, so the numeric
                ' conversion in ArmazenarNoBanco throws and its message appears here.
                Try
                    ArmazenarNoBanco()
                    contador = contador + 1
                    lblTotal.Text = "Total: " & contador
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try


            Catch ex As Exception
                lblPeso.Text = "0"
                lblAltura.Text = "0"
                lblComprimento.Text = "0"
                lblLargura.Text = "0"
                lblObs.Text = "Não foi possível extrair o peso / cubagem da máquina"
            End Try
            ' Runs before the barcode box is cleared because the grid query filters by
            ' txtCodBarras.Text.
            CarregarGrid()

            txtVolumes.Text = "1"
            txtCodBarras.Clear()
            txtCodBarras.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Sends the current badge, barcode, volume count and on-screen readings to
    ''' Stored_Incluir_Maquina_Cubagem, then shows its message and, when it returns label text,
    ''' hands that text to Arquivo. The readings come from label text, so every caller must fill the
    ''' labels first.
    ''' </summary>
    Private Sub ArmazenarNoBanco()
        Dim Conexao As New SqlConnection
        Conexao.ConnectionString = My.Settings.TELREBEXConnectionString
        Dim Comando As New SqlCommand
        Comando.Connection = Conexao
        Comando.CommandType = CommandType.StoredProcedure
        Comando.CommandText = "Stored_Incluir_Maquina_Cubagem"

        Dim pm_matricula As SqlParameter
        Dim pm_codBar As SqlParameter
        Dim pm_peso As SqlParameter
        Dim pm_altura As SqlParameter
        Dim pm_comprimento As SqlParameter
        Dim pm_largura As SqlParameter
        Dim pm_volumes As SqlParameter
        Dim pm_isValid As SqlParameter
        Dim pm_retMsg As SqlParameter
        Dim pm_retCubagem As SqlParameter
        Dim pm_retEtiqueta As SqlParameter
        Dim pm_retPorta As SqlParameter
        Dim pm_tp_Manual As SqlParameter
        Dim pm_enderecoIP As SqlParameter
        Dim pm_host As SqlParameter

        ' An empty volume box counts as one volume, the same default the Leave handler sets.
        If (txtVolumes.Text = "") Then
            txtVolumes.Text = "1"
        End If

        Dim valido As Boolean = True

        ' For typed readings the device must report itself calibrated; otherwise a prompt is shown
        ' in txtRetorno and nothing is sent.
        If manual = True Then
            Using oCubagem As New Cubagem.cubagem
                If Not oCubagem.estaCalibrado() Then
                    txtRetorno.Text = "Favor calibrar equipamento!"
                    Exit Sub
                End If
            End Using
        End If

        pm_matricula = New SqlParameter("@matricula", txtMatricula.Text)
        pm_codBar = New SqlParameter("@codBar", txtCodBarras.Text)
        ' Conversions use the current culture's number format; text that does not parse, including
        ' an empty label, throws FormatException before the connection is opened.
        pm_peso = New SqlParameter("@peso", Convert.ToDouble(lblPeso.Text))
        pm_altura = New SqlParameter("@altura", Convert.ToDouble(lblAltura.Text))
        pm_comprimento = New SqlParameter("@comprimento", Convert.ToDouble(lblComprimento.Text))
        pm_largura = New SqlParameter("@largura", Convert.ToDouble(lblLargura.Text))
        pm_volumes = New SqlParameter("@volumes", Convert.ToInt32(txtVolumes.Text))
        pm_isValid = New SqlParameter("@isValid", valido)
        ' Output string parameters need an explicit Size for SqlClient to accept them; the message
        ' may be up to 255 characters, the label text 4000 and the port 1000.
        pm_retMsg = New SqlParameter("@retMsg", "")
        pm_retMsg.Direction = ParameterDirection.Output
        pm_retMsg.Size = 255

        pm_retCubagem = New SqlParameter("@retCubagem", Convert.ToDouble("0"))
        pm_retCubagem.Direction = ParameterDirection.Output

        pm_retEtiqueta = New SqlParameter("@retEtiqueta", "")
        pm_retEtiqueta.Direction = ParameterDirection.Output
        pm_retEtiqueta.Size = 4000

        pm_retPorta = New SqlParameter("@retPorta", "")
        pm_retPorta.Direction = ParameterDirection.Output
        pm_retPorta.Size = 1000

        pm_tp_Manual = New SqlParameter("@tp_Manual", manual)

        pm_enderecoIP = New SqlParameter("@IP_Maquina_Cubagem", lblIP.Text)
        pm_enderecoIP.Direction = ParameterDirection.Input
        pm_enderecoIP.Size = 20

        pm_host = New SqlParameter("@Host", lblHost.Text)
        pm_host.Direction = ParameterDirection.Input
        pm_host.Size = 100

        Comando.Parameters.Add(pm_matricula)
        Comando.Parameters.Add(pm_codBar)
        Comando.Parameters.Add(pm_peso)
        Comando.Parameters.Add(pm_altura)
        Comando.Parameters.Add(pm_comprimento)
        Comando.Parameters.Add(pm_largura)
        Comando.Parameters.Add(pm_volumes)
        Comando.Parameters.Add(pm_isValid)
        Comando.Parameters.Add(pm_retMsg)
        Comando.Parameters.Add(pm_retCubagem)
        Comando.Parameters.Add(pm_retEtiqueta)
        Comando.Parameters.Add(pm_retPorta)
        Comando.Parameters.Add(pm_tp_Manual)
        Comando.Parameters.Add(pm_enderecoIP)
        Comando.Parameters.Add(pm_host)


        Dim estadoAnterior As Data.ConnectionState
        Dim numLinhas As Integer

        ' The connection is newly created, so its state is Closed: it is opened here and closed
        ' again in the Finally even when the procedure throws.
        estadoAnterior = Conexao.State
        Try
            If (Conexao.State = Data.ConnectionState.Closed) Then
                Conexao.Open()
            End If
            numLinhas = Comando.ExecuteNonQuery
        Finally
            If (estadoAnterior = Data.ConnectionState.Closed) Then
                Conexao.Close()
            End If
        End Try

        ' Output values can be read only after ExecuteNonQuery returns; a DBNull message becomes
        ' empty text through ToString.
        txtRetorno.Text = Comando.Parameters("@retMsg").Value.ToString()

        ' Se houver uma etiqueta, gera um arquivo (Beta 10/01/2012)
        If Not Comando.Parameters("@retEtiqueta").Value.ToString() = "" Then
            Arquivo(Comando.Parameters("@retEtiqueta").Value.ToString(), Comando.Parameters("@retPorta").Value.ToString())
        End If

        Conexao.Close()

    End Sub

    ''' <summary>
    ''' Each call overwrites the label file, because FileMode.Create truncates it, and starts the
    ''' batch with the port as its argument without waiting, so printing runs alongside the form.
    ''' </summary>
    Private Sub Arquivo(ByVal etiqueta As String, ByVal porta As String)
        Dim src As FileStream = New FileStream("c:\MaquinaCubagem\Etiqueta.txt", FileMode.Create)
        Dim sw As StreamWriter = New StreamWriter(src)

        'Grava uma linha no arquivo    
        sw.Write(etiqueta)
        ' Closing the writer flushes the text and closes the stream, so the file is complete
        ' before the batch starts.
        sw.Close()

        ' Faz a execução do Batch para a impressão, na porta que o procedimento indicou
        Shell("C:\MaquinaCubagem\Etiqueta.bat " & porta, AppWinStyle.MinimizedFocus, False)
    End Sub

    ''' <summary>
    ''' Enter on the volume box goes straight to the barcode box.
    ''' </summary>
    Private Sub txtVolumes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVolumes.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            txtCodBarras.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the volume count from being left empty when focus moves away.
    ''' </summary>
    Private Sub txtVolumes_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVolumes.Leave
        If (txtVolumes.Text = "") Then
            txtVolumes.Text = "1"
        End If
    End Sub
    ''' <summary>
    ''' Loads the rows getMaquinaCubagem returns for the barcode currently in txtCodBarras into
    ''' GridCubagem, replacing its data source on each call.
    ''' </summary>
    Private Sub CarregarGrid()
        Dim Conexao As New SqlConnection
        Conexao.ConnectionString = My.Settings.TELREBEXConnectionString
        Dim Comando As New SqlCommand
        Comando.Connection = Conexao
        Comando.CommandType = CommandType.StoredProcedure
        Comando.CommandText = "getMaquinaCubagem"

        Dim pm_codBar As SqlParameter

        pm_codBar = New SqlParameter("@codBar", txtCodBarras.Text)

        Comando.Parameters.Add(pm_codBar)

        Dim estadoAnterior As Data.ConnectionState
        estadoAnterior = Conexao.State

        Try
            If (Conexao.State = Data.ConnectionState.Closed) Then
                Conexao.Open()
            End If
            'Aqui preenchemos o DataSet com o resultado da SP getMaquinaCubagem
            Dim da = New SqlDataAdapter(Comando)
            Dim Ds As New DataSet
            da.Fill(Ds, "Cubagens")
            GridCubagem.DataSource = Ds.Tables("Cubagens")
            GridCubagem.Refresh()
        Finally
            If (estadoAnterior = Data.ConnectionState.Closed) Then
                Conexao.Close()
            End If
        End Try

        Conexao.Close()
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

    End Sub

    ''' <summary>
    ''' While the panel is open the scan boxes are disabled, so their KeyPress cycle cannot run; the
    ''' badge is copied into the panel and never read back from there.
    ''' </summary>
    Private Sub btnManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManual.Click
        txtMatricula.Enabled = False
        txtCodBarras.Enabled = False
        btnManual.Enabled = False

        txtMatriculaManual.Text = ""
        txtCodBarrasManual.Text = ""
        txtPesoManual.Text = ""
        txtAlturaManual.Text = ""
        txtCompManual.Text = ""
        txtLarguraManual.Text = ""

        gbManual.Visible = True

        txtMatriculaManual.Text = txtMatricula.Text
        txtCodBarrasManual.Focus()
    End Sub

    ''' <summary>
    ''' Restores the scan state without storing anything.
    ''' </summary>
    Private Sub btnCancelarManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelarManual.Click
        txtMatricula.Enabled = True
        txtCodBarras.Enabled = True
        btnManual.Enabled = True

        gbManual.Visible = False

        txtMatriculaManual.Text = ""
        txtCodBarrasManual.Text = ""
        txtPesoManual.Text = ""
        txtAlturaManual.Text = ""
        txtCompManual.Text = ""
        txtLarguraManual.Text = ""

        txtCodBarras.Focus()
    End Sub

    ''' <summary>
    ''' Copies the typed values into the same labels the device path fills, so ArmazenarNoBanco
    ''' reads them the same way; only the barcode and the readings are taken, and the badge stays
    ''' the one in txtMatricula.
    ''' </summary>
    Private Sub btnOKManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOKManual.Click
        txtMatricula.Enabled = True
        txtCodBarras.Enabled = True
        btnManual.Enabled = True

        txtCodBarras.Text = txtCodBarrasManual.Text
        lblPeso.Text = txtPesoManual.Text
        lblAltura.Text = txtAlturaManual.Text
        lblComprimento.Text = txtCompManual.Text
        lblLargura.Text = txtLarguraManual.Text

        gbManual.Visible = False

        txtMatriculaManual.Text = ""
        txtCodBarrasManual.Text = ""
        txtPesoManual.Text = ""
        txtAlturaManual.Text = ""
        txtCompManual.Text = ""
        txtLarguraManual.Text = ""

        txtCodBarras.Focus()

        ' A scan sets the flag back to False before storing, so an early Return below does not
        ' carry it into the next scan.
        manual = True


        If txtCodBarras.Text.Trim = "" Then
            MessageBox.Show("Informe o Código de Barras")
            txtCodBarras.Focus()
            Return
        End If
        If txtMatricula.Text.Trim = "" Then
            MessageBox.Show("Informe a Matrícula")
            txtCodBarras.Focus()
            Return
        End If
        lblObs.Text = ""
        Try
            ArmazenarNoBanco()
            contador = contador + 1
            lblTotal.Text = "Total: " & contador
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        manual = False
        CarregarGrid()
        txtVolumes.Text = "1"
        txtCodBarras.Clear()
        txtCodBarras.Focus()
    End Sub

    ''' <summary>
    ''' Enter moves through the typed fields in this order: barcode, height, length, width, weight,
    ''' then the OK button.
    ''' </summary>
    Private Sub txtCodBarrasManual_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodBarrasManual.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            txtAlturaManual.Focus()
        End If
    End Sub

    Private Sub txtPesoManual_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPesoManual.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            btnOKManual.Focus()
        End If
    End Sub

    Private Sub txtAlturaManual_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAlturaManual.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            txtCompManual.Focus()
        End If

    End Sub

    Private Sub txtCompManual_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCompManual.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            txtLarguraManual.Focus()
        End If
    End Sub

    Private Sub txtLarguraManual_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLarguraManual.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            txtPesoManual.Focus()
        End If
    End Sub

    Private Sub txtVolumesManual_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub
End Class
