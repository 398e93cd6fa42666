' A new question (Nuevo, >>, <<, Aceptar, Cancelar) and the Prueba button.
Public Class NuevaPreguntaTests
    Implements IDisposable

    ''' <summary>
    ''' Not ReadOnly, because some tests close the form and open a new one to read the saved data
    ''' back from TRI.mdb.
    ''' </summary>
    Private form As Form1

    Public Sub New()
        CrearBaseDeDatos({"P0", "Geometria"}, {"P1", "Algebra"})
        form = AbrirForm1()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    ''' <summary>
    ''' Each call adds to the current selection, so several words can be moved at once; a word that
    ''' is not in the list gives IndexOf -1, which SetSelected rejects.
    ''' </summary>
    Private Sub Seleccionar(ByVal lista As ListBox, ByVal ParamArray palabras As String())
        For Each palabra As String In palabras
            lista.SetSelected(lista.Items.IndexOf(palabra), True)
        Next
    End Sub

    <Fact>
    Public Sub AceptarGuardaLaPreguntaConSusPalabrasClaveYUnaBusquedaLaEncuentra()
        form.btnNuevo.PerformClick()
        ' Nuevo fills the left list with all five keywords in alphabetical order, and the right
        ' list starts empty.
        Assert.Equal({"Algebra", "Aritmetica", "Estadistica", "Geometria", "Probabilidad"}, form.lstIzquierda.Items.Cast(Of String)())
        Seleccionar(form.lstIzquierda, "Algebra", "Geometria", "Probabilidad")
        ' Añadir moves the selected words to the right list and Quitar moves them back;
        ' Probabilidad goes back to its sorted place in the left list.
        form.btnAñadir.PerformClick()
        Seleccionar(form.lstDerecha, "Probabilidad")
        form.btnQuitar.PerformClick()
        Assert.Equal({"Algebra", "Geometria"}, form.lstDerecha.Items.Cast(Of String)())
        Assert.Equal({"Aritmetica", "Estadistica", "Probabilidad"}, form.lstIzquierda.Items.Cast(Of String)())

        form.txtEnunciado.Text = "Nueva"
        form.txtCorrecta.Text = "Si"
        form.txtIncorrecta1.Text = "No"
        form.txtIncorrecta2.Text = "Nunca"
        form.txtComentario.Text = "Comentario"
        form.txtDificultad.Text = "4"
        form.txtDiscriminacion.Text = "5"
        ' Derogado is stored as 0, as the saved row below shows.
        form.RadioButtonDerogado.Checked = True
        Assert.Equal("New Record added to the Database", Mensaje(AddressOf form.btnAceptarNuevoCampo.PerformClick))

        ' The column name holds a slash, so it is quoted in the SQL.
        Dim filas As List(Of String) = LeerPreguntas("Enunciado, RespCorrecta, RespIncorrecta1, RespIncorrecta2, ""Vigente/Derogado"", Dificultad, Discriminación, Comentario, Keywords")
        Assert.Equal(3, filas.Count)
        ' The new question gets the next Id, and its keywords are stored comma-joined in the order
        ' of the right list: "Algebra,Geometria".
        Assert.Equal("Nueva|Si|No|Nunca|0|4|5|Comentario|Algebra,Geometria", filas(2))

        form.Close()
        ' A new form reads only what was written to the file; among the Geometria matches P0 comes
        ' first, so one Siguiente reaches the new question.
        form = AbrirForm1()
        form.cmbDesplegable1.SelectedItem = "Geometria"
        form.btnBuscar.PerformClick()
        form.btnSiguiente.PerformClick()
        Assert.Equal("Nueva", form.txtEnunciado.Text)
        Assert.True(form.RadioButtonDerogado.Checked)
    End Sub

    <Fact>
    Public Sub UnaPreguntaGuardadaSinEstadoSeMuestraSinNingunoMarcado()
        ' No status is chosen before saving.
        form.btnNuevo.PerformClick()
        Seleccionar(form.lstIzquierda, "Algebra")
        form.btnAñadir.PerformClick()
        form.txtEnunciado.Text = "Sin estado"
        form.txtDificultad.Text = "1"
        form.txtDiscriminacion.Text = "1"
        Mensaje(AddressOf form.btnAceptarNuevoCampo.PerformClick)

        form.Close()
        form = AbrirForm1()
        form.cmbDesplegable1.SelectedItem = "Algebra"
        form.btnBuscar.PerformClick()
        form.btnSiguiente.PerformClick()
        Assert.Equal("Sin estado", form.txtEnunciado.Text)
        ' After reloading, neither status button is checked.
        Assert.False(form.RadioButtonVigente.Checked Or form.RadioButtonDerogado.Checked)
    End Sub

    <Fact>
    Public Sub MoverSinPalabraSeleccionadaLoDice()
        form.btnNuevo.PerformClick()

        ' With nothing selected, each move button only shows a message, and both lists keep their
        ' contents.
        Assert.Equal("Seleccione una palabra clave para añadir a la lista", Mensaje(AddressOf form.btnAñadir.PerformClick))
        Assert.Equal("Seleccione una palabra clave para quitar de la lista", Mensaje(AddressOf form.btnQuitar.PerformClick))
        Assert.Equal(5, form.lstIzquierda.Items.Count)
        Assert.Empty(form.lstDerecha.Items)
    End Sub

    <Fact>
    Public Sub CancelarDejaElFormularioComoAntesDeNuevo()
        form.btnNuevo.PerformClick()
        Seleccionar(form.lstIzquierda, "Algebra")
        form.btnAñadir.PerformClick()
        form.txtEnunciado.Text = "A medias"

        ' Cancelar puts every control back to its state before Nuevo and saves nothing, so TRI.mdb
        ' still holds 2 rows.
        form.btnCancelar.PerformClick()

        Assert.Equal("", form.txtEnunciado.Text)
        Assert.Empty(form.lstIzquierda.Items)
        Assert.Empty(form.lstDerecha.Items)
        For Each habilitado As Control In {form.cmbDesplegable1, form.cmbDesplegable2, form.cmbDesplegable3, form.btnBuscar, form.btnLimpiar}
            Assert.True(habilitado.Enabled, habilitado.Name)
        Next
        For Each oculto As Control In {form.btnAgregarImagen1, form.btnAgregarImagen2, form.btnAgregarImagen3, form.btnAgregarImagen4, form.btnAceptarNuevoCampo, form.btnCancelar}
            Assert.False(oculto.Visible, oculto.Name)
        Next
        Assert.False(form.btnAñadir.Enabled)
        Assert.False(form.btnQuitar.Enabled)
        For Each visible As Control In {form.btnPrevio, form.btnNuevo, form.btnEditar, form.btnBorrar, form.btnSiguiente}
            Assert.True(visible.Visible, visible.Name)
        Next
        Assert.Equal(2, LeerPreguntas("Enunciado").Count)
    End Sub

    <Fact>
    Public Sub PruebaGuardaPruebaComoEnunciadoDeLaPrimeraPregunta()
        ' Button3 writes "Prueba" as the statement of the lowest-Id row; its keywords and the
        ' second row stay unchanged.
        form.Button3.PerformClick()

        Assert.Equal({"Prueba|Geometria", "P1|Algebra"}, LeerPreguntas("Enunciado, Keywords"))
    End Sub

End Class
