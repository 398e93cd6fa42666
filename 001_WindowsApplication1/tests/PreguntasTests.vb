' The typed question table of TRIDataSet.
Public Class PreguntasTests

    ''' <summary>
    ''' xUnit makes a new instance of the class for each test, so every test starts from its own
    ''' empty table.
    ''' </summary>
    Private ReadOnly preguntas As TRIDataSet.PreguntasDataTable = New TRIDataSet().Preguntas

    ''' <summary>
    ''' Every value except the statement is fixed, so a test can add the same statement twice, or
    ''' Nothing, and see how the table reacts.
    ''' </summary>
    Private Function Agregar(ByVal enunciado As String) As TRIDataSet.PreguntasRow
        Return preguntas.AddPreguntasRow(enunciado, Nothing, "Si", Nothing, "No", Nothing, "Nunca", Nothing, True, 2, 3, "Comentario", "Algebra,Geometria")
    End Function

    <Fact>
    Public Sub AgregaBuscaPorEnunciadoYQuita()
        Agregar("Primera")
        Agregar("Segunda")

        Dim encontrada As TRIDataSet.PreguntasRow = preguntas.FindByEnunciado("Primera")
        Assert.Equal("Si", encontrada.RespCorrecta)
        Assert.Equal("Algebra,Geometria", encontrada.Keywords)
        ' The True passed by Agregar comes back as a Boolean through _Vigente_Derogado.
        Assert.True(encontrada._Vigente_Derogado)
        Assert.Equal(3, encontrada.Discriminación)

        preguntas.RemovePreguntasRow(preguntas.FindByEnunciado("Segunda"))
        Assert.Equal(1, preguntas.Count)
        ' Once its row is removed, looking up the statement returns Nothing instead of throwing.
        Assert.Null(preguntas.FindByEnunciado("Segunda"))
    End Sub

    <Fact>
    Public Sub ElEnunciadoEsUnicoYObligatorio()
        Agregar("Primera")

        ' The statement is both unique and required: a repeated statement throws
        ' ConstraintException, and Nothing throws NoNullAllowedException.
        Assert.Throws(Of Data.ConstraintException)(Sub() Agregar("Primera"))
        Assert.Throws(Of Data.NoNullAllowedException)(Sub() Agregar(Nothing))
    End Sub

    <Fact>
    Public Sub LeerUnValorNuloLanzaStrongTypingException()
        Dim pregunta As TRIDataSet.PreguntasRow = Agregar("Primera")

        ' Agregar leaves the statement's image null, so the typed property throws and callers must
        ' check IsImagen_EnunciadoNull first.
        Assert.True(pregunta.IsImagen_EnunciadoNull())
        Assert.Throws(Of Data.StrongTypingException)(Function() pregunta.Imagen_Enunciado)
    End Sub

End Class
