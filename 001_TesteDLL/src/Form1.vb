''' <summary>
''' Test form in which each button creates a new Cubagem.cubagem in a Using block, calls one
''' operation (calibrate, calibration check, weight or dimensions) and shows the result in a label;
''' no instance is kept between clicks.
''' </summary>
Public Class Form1
    Private Sub btnCalibrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibrar.Click
        Using c As New Cubagem.cubagem
            ' A request that still fails after the library's retries is shown, not taken as made.
            Try
                c.calibrar()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End Using
    End Sub

    Private Sub btnEstaCalibrado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEstaCalibrado.Click
        Using c As New Cubagem.cubagem
            ' The returned value is converted to text implicitly for the label.
            lblCalibrado.Text = c.estaCalibrado
        End Using
    End Sub

    Private Sub btnPeso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPeso.Click
        Using c As New Cubagem.cubagem
            lblPeso.Text = c.requisitaPeso
        End Using
    End Sub

    Private Sub btnMedida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMedida.Click
        Dim med As Cubagem.cubagemMedida
        Using c As New Cubagem.cubagem
            med = c.requisitaMedidas()
        End Using
        ' med is read after c has been disposed.
        lblEhValido.Text = med.EhValido
        ' When the measurement is invalid, the dimension labels keep their previous values.
        If med.EhValido = True Then
            lblAltura.Text = med.Altura
            lblLargura.Text = med.Largura
            lblComprimento.Text = med.Comprimento
        End If
    End Sub
End Class
