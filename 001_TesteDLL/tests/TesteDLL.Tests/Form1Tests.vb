''' <summary>TesteDLL's four buttons, clicked on Form1 as the program shows it.</summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Declared before form so its initializer runs first: the station folder exists and windir
    ''' points at it before Form1 is constructed.
    ''' </summary>
    Private ReadOnly estacao As New Estacao()
    Private ReadOnly form As New TesteDLL.Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub ButtonsShowTheLibraryAnswers()
        estacao.Maquina("peso", "12.5")
        estacao.Maquina("medidas", "10", "20", "30")

        form.btnPeso.PerformClick()
        form.btnMedida.PerformClick()
        form.btnEstaCalibrado.PerformClick()

        Assert.Equal("12.5", form.lblPeso.Text)
        Assert.Equal({"True", "10", "20", "30"}, {form.lblEhValido.Text, form.lblAltura.Text, form.lblLargura.Text, form.lblComprimento.Text})
        Assert.Equal("False", form.lblCalibrado.Text)

        form.btnCalibrar.PerformClick()
        estacao.Maquina("calibrar")
        form.btnEstaCalibrado.PerformClick()

        Assert.Equal("True", form.lblCalibrado.Text)
    End Sub

    <Fact>
    Public Sub AnInvalidReadingLeavesTheDimensionLabelsAsTheyWere()
        ' With no reading made, lblEhValido turns False while the preset 7 and the empty Largura
        ' stay as they were.
        form.lblAltura.Text = "7"

        form.btnMedida.PerformClick()

        Assert.Equal({"False", "7", ""}, {form.lblEhValido.Text, form.lblAltura.Text, form.lblLargura.Text})
    End Sub
End Class
