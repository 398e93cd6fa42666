Imports Mono.Data.Sqlite

Public Class ArranqueTests

    <Fact>
    Public Sub AlArrancarLosTresDesplegablesTienenTodasLasPalabrasClave()
        ' With no questions in TRI.mdb, all five keywords still fill each drop-down, so the list
        ' does not come from the question rows.
        CrearBaseDeDatos()
        Dim form As Form1 = AbrirForm1()

        ' The expected order is alphabetical.
        Dim esperadas As String() = {"Algebra", "Aritmetica", "Estadistica", "Geometria", "Probabilidad"}
        For Each combo As ComboBox In {form.cmbDesplegable1, form.cmbDesplegable2, form.cmbDesplegable3}
            Assert.Equal(esperadas, combo.Items.Cast(Of String)())
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub SinTRImdbFallaAlAbrir()
        CrearBaseDeDatos()
        ' OleDbConnection adds FailIfMissing=True, so opening a deleted TRI.mdb fails instead of
        ' quietly creating an empty file, as the last assertion checks.
        IO.File.Delete("TRI.mdb")

        ' Windows Forms hands an exception of Load on to Application.ThreadException.
        Dim fallo As Exception = Nothing
        ' The handler keeps the error from Load so it can be checked after the form closes, and it
        ' is removed again so that later tests are not affected.
        Dim recoger As Threading.ThreadExceptionEventHandler = Sub(emisor, e) fallo = e.Exception
        AddHandler Application.ThreadException, recoger
        AbrirForm1().Close()
        RemoveHandler Application.ThreadException, recoger

        Assert.IsType(Of SqliteException)(fallo)
        Assert.False(IO.File.Exists("TRI.mdb"))
    End Sub

End Class
