Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

' Runs Form1 as the program does, on its own TRI.mdb made from TRI.sql in a temporary folder.
Friend Module Programa

    ' Makes TRI.mdb in a new temporary folder, which becomes the current one, with these
    ' questions: each is its statement, its keywords and, where given, its status (else 1).
    Friend Sub CrearBaseDeDatos(ByVal ParamArray preguntas As String()())
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(carpeta)
        Dim esquema As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TRI.sql"))
        Environment.CurrentDirectory = carpeta
        Using con As New SqliteConnection("Data Source=TRI.mdb")
            con.Open()
            Using crear As New SqliteCommand(esquema, con)
                crear.ExecuteNonQuery()
            End Using
            For Each pregunta As String() In preguntas
                Using insertar As New SqliteCommand("INSERT INTO Preguntas (Enunciado, RespCorrecta, RespIncorrecta1, RespIncorrecta2, ""Vigente/Derogado"", Dificultad, Discriminación, Comentario, Keywords) VALUES (@enunciado, @correcta, 'No', 'Tampoco', @estado, 2, 3, @comentario, @keywords)", con)
                    insertar.Parameters.AddWithValue("@enunciado", pregunta(0))
                    insertar.Parameters.AddWithValue("@correcta", "Respuesta de " & pregunta(0))
                    insertar.Parameters.AddWithValue("@comentario", "Comentario de " & pregunta(0))
                    insertar.Parameters.AddWithValue("@keywords", pregunta(1))
                    insertar.Parameters.AddWithValue("@estado", If(pregunta.Length > 2, pregunta(2), "1"))
                    insertar.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Friend Function AbrirForm1() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ' The rows of TRI.mdb, read back from the file, each with its values joined by "|".
    Friend Function LeerPreguntas(ByVal columnas As String) As List(Of String)
        Dim filas As New List(Of String)
        Using con As New SqliteConnection("Data Source=TRI.mdb")
            con.Open()
            Using leer As New SqliteCommand("SELECT " & columnas & " FROM Preguntas ORDER BY Id", con)
                Using lector As SqliteDataReader = leer.ExecuteReader()
                    While lector.Read()
                        Dim valores As New List(Of String)
                        For i As Integer = 0 To lector.FieldCount - 1
                            valores.Add(Convert.ToString(lector.GetValue(i)))
                        Next
                        filas.Add(String.Join("|", valores))
                    End While
                End Using
            End Using
        End Using
        Return filas
    End Function

    ' Does accion and gives back the text of the message box that it opens, closing it; Nothing
    ' when it opens none. The Windows Forms timer ticks inside the message box's modal loop.
    Friend Function Mensaje(ByVal accion As Action) As String
        Dim texto As String = Nothing
        Dim reloj As New Timer() With {.Interval = 50}
        AddHandler reloj.Tick,
            Sub()
                For Each abierto As Form In Application.OpenForms
                    Dim campo As FieldInfo = abierto.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If campo IsNot Nothing Then
                        reloj.Stop()
                        texto = CStr(campo.GetValue(abierto))
                        abierto.Close()
                        Exit For
                    End If
                Next
            End Sub
        reloj.Start()
        accion()
        reloj.Stop()
        reloj.Dispose()
        Return texto
    End Function

End Module
