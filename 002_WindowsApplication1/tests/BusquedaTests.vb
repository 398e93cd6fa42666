' Search by keywords and paging (Buscar, >>, <<, Limpiar).
Public Class BusquedaTests
    Implements IDisposable

    ''' <summary>
    ''' The constructor opens a new form over fresh data for each test, and Dispose closes it.
    ''' </summary>
    Private ReadOnly form As Form1

    Public Sub New()
        ' Ids follow the insertion order P0 to P3, which is the order in which matches are shown;
        ' every question gets status 1 except P1, which gets 0.
        CrearBaseDeDatos({"P0", "Geometria"}, {"P1", "Geometria,Algebra", "0"},
                         {"P2", "Algebra,Geometria,Aritmetica"}, {"P3", "Algebra"})
        form = AbrirForm1()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    ''' <summary>
    ''' Returns the text of the message box that the search opens, or Nothing when it opens none.
    ''' </summary>
    Private Function Buscar() As String
        Return Mensaje(AddressOf form.btnBuscar.PerformClick)
    End Function

    <Fact>
    Public Sub UnaPalabraClaveMuestraLaPrimeraYPasaHastaLosDosExtremos()
        ' A keyword chosen in the first drop-down is taken out of the other two, so the same word
        ' cannot be picked twice.
        form.cmbDesplegable1.SelectedItem = "Geometria"
        Assert.DoesNotContain("Geometria", form.cmbDesplegable2.Items.Cast(Of String)())
        Assert.DoesNotContain("Geometria", form.cmbDesplegable3.Items.Cast(Of String)())

        ' P0 is the first Geometria match; its answers, comment and numbers are the ones
        ' CrearBaseDeDatos writes: "Respuesta de P0", then the fixed "No", "Tampoco", 2 and 3.
        Assert.Null(Buscar())
        Assert.Equal({"P0", "Respuesta de P0", "No", "Tampoco", "Comentario de P0", "2", "3"},
                     {form.txtEnunciado.Text, form.txtCorrecta.Text, form.txtIncorrecta1.Text, form.txtIncorrecta2.Text,
                      form.txtComentario.Text, form.txtDificultad.Text, form.txtDiscriminacion.Text})
        Assert.True(form.RadioButtonVigente.Checked)

        ' Geometria matches P0, P1 and P2 in Id order, while P3 has only Algebra; P1's status of 0
        ' shows as Derogado.
        Assert.Null(Mensaje(AddressOf form.btnSiguiente.PerformClick))
        Assert.Equal("P1", form.txtEnunciado.Text)
        Assert.True(form.RadioButtonDerogado.Checked)
        Assert.Null(Mensaje(AddressOf form.btnSiguiente.PerformClick))
        Assert.Equal("P2", form.txtEnunciado.Text)
        ' Stepping past the last match gives a message and leaves P2 on screen.
        Assert.Equal("No hay más preguntas", Mensaje(AddressOf form.btnSiguiente.PerformClick))
        Assert.Equal("P2", form.txtEnunciado.Text)

        form.btnPrevio.PerformClick()
        form.btnPrevio.PerformClick()
        Assert.Equal("P0", form.txtEnunciado.Text)
        ' Stepping back from the first match gives a different message.
        Assert.Equal("Desplázate a la derecha", Mensaje(AddressOf form.btnPrevio.PerformClick))
    End Sub

    <Fact>
    Public Sub DosPalabrasClaveMuestranLasPreguntasQueTienenAmbas()
        form.cmbDesplegable1.SelectedItem = "Geometria"
        ' Keywords are combined with AND: P0 lacks Algebra and P3 lacks Geometria, so only P1 and
        ' P2 match.
        form.cmbDesplegable2.SelectedItem = "Algebra"

        Assert.Null(Buscar())
        Assert.Equal("P1", form.txtEnunciado.Text)
        form.btnSiguiente.PerformClick()
        Assert.Equal("P2", form.txtEnunciado.Text)
        Assert.Equal("No hay más preguntas", Mensaje(AddressOf form.btnSiguiente.PerformClick))
        form.btnPrevio.PerformClick()
        Assert.Equal("P1", form.txtEnunciado.Text)
    End Sub

    <Fact>
    Public Sub TresPalabrasClaveMuestranLaPreguntaQueTieneLasTres()
        form.cmbDesplegable1.SelectedItem = "Geometria"
        form.cmbDesplegable2.SelectedItem = "Algebra"
        ' P2 is the only question that has all three words.
        form.cmbDesplegable3.SelectedItem = "Aritmetica"

        Assert.Null(Buscar())
        Assert.Equal("P2", form.txtEnunciado.Text)
        Assert.Equal("No hay más preguntas", Mensaje(AddressOf form.btnSiguiente.PerformClick))
    End Sub

    <Fact>
    Public Sub LaSegundaPalabraQueVaJustoAntesDeLaPrimeraSeQueda()
        ' Algebra sorts just before Aritmetica; the test checks that picking it second does not
        ' disturb the first choice, and that the third drop-down offers only the three remaining
        ' words.
        form.cmbDesplegable1.SelectedItem = "Aritmetica"
        form.cmbDesplegable2.SelectedItem = "Algebra"

        Assert.Equal("Aritmetica", form.cmbDesplegable1.SelectedItem)
        Assert.Equal("Algebra", form.cmbDesplegable2.SelectedItem)
        Assert.Equal("Aritmetica", form.cmbDesplegable1.Text)
        Assert.Equal({"Estadistica", "Geometria", "Probabilidad"}, form.cmbDesplegable3.Items.Cast(Of String)())
        Assert.Null(Buscar())
        Assert.Equal("P2", form.txtEnunciado.Text)
        Assert.Equal("No hay más preguntas", Mensaje(AddressOf form.btnSiguiente.PerformClick))
    End Sub

    <Fact>
    Public Sub SinPalabraClaveLoDice()
        ' With no keyword chosen, the search only shows a message, and the statement box stays
        ' empty.
        Assert.Equal("Ninguna palabra clave seleccionada", Buscar())
        Assert.Equal("", form.txtEnunciado.Text)
    End Sub

    <Fact>
    Public Sub UnaPalabraSinPreguntasTrasOtraBusquedaNoMuestraNinguna()
        form.cmbDesplegable1.SelectedItem = "Geometria"
        Buscar()
        ' The statement box is cleared by hand so that the final empty check depends only on the
        ' second search.
        form.btnLimpiar.PerformClick()
        form.txtEnunciado.Clear()
        ' Probabilidad is in the lists, but no question has it.
        form.cmbDesplegable1.SelectedItem = "Probabilidad"

        Assert.Equal("No se han encontrado coincidencias", Buscar())
        Assert.Equal("", form.txtEnunciado.Text)
    End Sub

    <Fact>
    Public Sub LimpiarQuitaLasPalabrasElegidasYHabilitaLosDesplegables()
        form.cmbDesplegable1.SelectedItem = "Geometria"
        form.cmbDesplegable2.SelectedItem = "Algebra"

        ' Limpiar clears the choice in all three drop-downs and leaves each of them enabled.
        form.btnLimpiar.PerformClick()

        For Each combo As ComboBox In {form.cmbDesplegable1, form.cmbDesplegable2, form.cmbDesplegable3}
            Assert.Null(combo.SelectedItem)
            Assert.True(combo.Enabled)
        Next
    End Sub

End Class

' Two and three keywords that no question, or only the first one, holds together.
Public Class BusquedaSinPreguntasComunesTests
    Implements IDisposable

    Private ReadOnly form As Form1

    Public Sub New()
        ' P0 has three of the keywords and P1 has only Aritmetica, so no question shares
        ' Aritmetica with another word.
        CrearBaseDeDatos({"P0", "Algebra,Estadistica,Geometria"}, {"P1", "Aritmetica"})
        form = AbrirForm1()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    ''' <summary>
    ''' Fills the drop-downs in order with the words given; more than three would index past the
    ''' array.
    ''' </summary>
    Private Function Buscar(ByVal ParamArray palabras As String()) As String
        Dim combos As ComboBox() = {form.cmbDesplegable1, form.cmbDesplegable2, form.cmbDesplegable3}
        For k As Integer = 0 To palabras.Length - 1
            combos(k).SelectedItem = palabras(k)
        Next
        Return Mensaje(AddressOf form.btnBuscar.PerformClick)
    End Function

    <Fact>
    Public Sub DosOTresPalabrasSinPreguntaComunLoDicenYNoMuestranNinguna()
        ' No question has both Algebra and Aritmetica, so no statement is shown.
        Assert.Equal("No se han encontrado coincidencias", Buscar("Algebra", "Aritmetica"))
        Assert.Equal("", form.txtEnunciado.Text)

        ' Adding a third keyword after a search that found nothing still finds nothing.
        form.cmbDesplegable3.SelectedItem = "Geometria"
        Assert.Equal("No se han encontrado coincidencias", Mensaje(AddressOf form.btnBuscar.PerformClick))
        Assert.Equal("", form.txtEnunciado.Text)
    End Sub

    <Fact>
    Public Sub DosPalabrasQueSoloTieneLaPrimeraLaMuestranUnaVez()
        ' P0 has both words, and Siguiente confirms that it is listed once, not once per keyword.
        Assert.Null(Buscar("Estadistica", "Geometria"))
        Assert.Equal("P0", form.txtEnunciado.Text)
        Assert.Equal("No hay más preguntas", Mensaje(AddressOf form.btnSiguiente.PerformClick))
    End Sub

    <Fact>
    Public Sub TresPalabrasQueSoloTieneLaPrimeraLaMuestranUnaVez()
        ' The same holds with three keywords: P0, which has all of them, is shown once.
        Assert.Null(Buscar("Algebra", "Estadistica", "Geometria"))
        Assert.Equal("P0", form.txtEnunciado.Text)
        Assert.Equal("No hay más preguntas", Mensaje(AddressOf form.btnSiguiente.PerformClick))
    End Sub

End Class
