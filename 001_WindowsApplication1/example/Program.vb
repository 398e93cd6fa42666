' Example of the library: the typed question table of TRIDataSet.
Module Program

    Sub Main()
        ' The table comes from a new, empty TRIDataSet, so these rows exist only in memory and no
        ' database file is read or written.
        Dim preguntas As TRIDataSet.PreguntasDataTable = New TRIDataSet().Preguntas

        ' The statement comes first and the comma-separated keywords come last, and each Nothing
        ' leaves its cell null.
        preguntas.AddPreguntasRow("¿Cuánto es 2 + 2?", Nothing, "4", Nothing, "3", Nothing, "5", Nothing, True, 1, 1, "Suma", "Aritmetica")
        preguntas.AddPreguntasRow("¿Cuántos lados tiene un triángulo?", Nothing, "3", Nothing, "4", Nothing, "2", Nothing, True, 1, 1, "Polígonos", "Geometria")

        Dim encontrada As TRIDataSet.PreguntasRow = preguntas.FindByEnunciado("¿Cuánto es 2 + 2?")
        Console.WriteLine("Encontrada: " & encontrada.Enunciado & " Respuesta correcta: " & encontrada.RespCorrecta)

        ' FindByEnunciado looks rows up by their statement, so after this removal only the first
        ' question is left and Count prints 1.
        preguntas.RemovePreguntasRow(preguntas.FindByEnunciado("¿Cuántos lados tiene un triángulo?"))
        Console.WriteLine("Preguntas que quedan: " & preguntas.Count)
    End Sub

End Module
