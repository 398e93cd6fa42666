' Loads the question and keyword tables from an Access database into one DataSet, then lets the
' user pick up to three keywords in combo boxes and browse the questions whose comma-separated
' keyword column holds all of them. A search runs one scan per combo, each collecting matching row
' positions. Unir3Arrays then merges and sorts these; with two or three picks it keeps only the
' rows repeated once per pick. The chosen result array, the position m and the row index inc are
' shared fields that the next and previous buttons keep walking. A separate entry mode, entered by
' btnNuevo and left by btnCancelar, builds a new question from the text boxes and a list of moved
' keywords and writes it back through the same adapter.
Option Explicit On
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient


Public Class Form1
    ''' <summary>
    ''' Shared by both loads. Each Fill runs between an explicit Open and Close, and the later
    ''' da.Update calls find it closed, which a DataAdapter handles by opening and closing it
    ''' itself.
    ''' </summary>
    Public con As New OleDb.OleDbConnection
    Public dbProvider As String
    Public dbSource As String
    ''' <summary>
    ''' Holds the Preguntas and Keywords tables for the form's lifetime. Searches and navigation
    ''' read only this copy, and the result arrays store row positions in its Preguntas table, so a
    ''' row added here is searchable at once.
    ''' </summary>
    Public ds As New DataSet
    ''' <summary>
    ''' Built on SELECT * FROM Preguntas. The command builders in Button3_Click and
    ''' btnAceptarNuevoCampo_Click derive its write commands from that query.
    ''' </summary>
    Public da As OleDb.OleDbDataAdapter
    Public da2 As OleDb.OleDbDataAdapter
    Public sql, sql2 As String
    Public MaxRows As Integer
    Public MaxKeywords As Integer
    Public Keywords As String
    Public i, j As Integer
    Public aryKeywords() As String
    Public Coincidencias() As String
    ''' <summary>
    ''' contador1 to contador3 count the keyword tokens that matched each combo in the last search.
    ''' NavigateRecords reads them to tell an empty result from a non-empty one.
    ''' </summary>
    Public contador1 As Integer = 0
    Public contador2 As Integer = 0
    Public contador3 As Integer = 0
    Public comparar As Boolean
    ''' <summary>
    ''' Position in the result array being browsed; it is -1 until the first search sets it to 0.
    ''' </summary>
    Public m As Integer = -1
    ''' <summary>
    ''' Coincidencias1 to Coincidencias3 hold, as strings, the Preguntas row positions whose keyword
    ''' column contains the pick of combo 1, 2 or 3, followed by one empty slot.
    ''' </summary>
    Public Coincidencias1() As String
    Public Coincidencias2() As String
    Public Coincidencias3() As String
    Public CoincidenciasAuxiliar() As String
    ''' <summary>
    ''' Number of combos holding a pick at the last search. Minus one, it selects the result array
    ''' in NavigateRecords, btnSiguiente_Click and btnPrevio_Click; at 0 none of their cases runs.
    ''' </summary>
    Public repeticiones As Integer
    ''' <summary>
    ''' Rows tagged with both picks when two combos are set, then one empty slot.
    ''' </summary>
    Public Filas() As String
    ''' <summary>
    ''' Rows tagged with all three picks, then one empty slot.
    ''' </summary>
    Public TresCombos() As String
    Public newArray() As String
    ''' <summary>
    ''' Every match of the three combos, sorted in place by Ordenar, then one empty slot. It is
    ''' browsed directly when only one combo is set.
    ''' </summary>
    Public newerArray() As String
    Public ArrayOrdenado() As String
    Private ListBoxKeywords As String
    ' Set while a combo's handler removes its keyword from the other two. Under Mono, removing an
    ' item that sits before a combo's pick raises that combo's SelectedIndexChanged on the item
    ' before its pick, which the handlers must not act on, and leaves that item's text shown, so
    ' the handlers then show each combo's own pick again.
    Private QuitandoPalabras As Boolean
    ''' <summary>
    ''' Preguntas row position shown by NavigateRecordsContinuacion. An empty slot read into it
    ''' becomes 0.
    ''' </summary>
    Public inc As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        dbProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        dbSource = "Data Source = C:\Users\Usuario\Desktop\Proyecto\AddressBook\TRI.mdb"
        con.ConnectionString = dbProvider & dbSource
        con.Open()
        sql = "SELECT * FROM Preguntas"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "Preguntas")
        con.Close()

        dbProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
        dbSource = "Data Source = C:\Users\Usuario\Desktop\Proyecto\AddressBook\TRI.mdb"
        con.ConnectionString = dbProvider & dbSource
        con.Open()
        sql2 = "SELECT * FROM Keywords"
        da2 = New OleDb.OleDbDataAdapter(sql2, con)
        da2.Fill(ds, "Keywords")
        con.Close()

        ' Both tables must be filled first: RellenarDesplegables reads Keywords, and every search
        ' reads both.
        RellenarDesplegables()

    End Sub

    ''' <summary>
    ''' Adds column 0 of every Keywords row to each combo. The search later compares these values
    ''' with split question keywords through Object.Equals, which for two strings compares their
    ''' text.
    ''' </summary>
    Private Sub RellenarDesplegables()
        Dim i As Integer

        For i = 0 To ds.Tables("Keywords").Rows.Count - 1
            cmbDesplegable1.Items.Add(ds.Tables("Keywords").Rows(i)(0))
            cmbDesplegable2.Items.Add(ds.Tables("Keywords").Rows(i)(0))
            cmbDesplegable3.Items.Add(ds.Tables("Keywords").Rows(i)(0))

        Next
    End Sub
    Public Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        PrimerDesplegable()
        SegundoDesplegable()
        TercerDesplegable()
        Unir3Arrays()

    End Sub

    ''' <summary>
    ''' Scans every Preguntas row and splits column 13 at each comma. For each token equal to the
    ''' pick of combo 1, it appends the row position to Coincidencias1 and counts it in contador1.
    ''' </summary>
    Private Sub PrimerDesplegable()
        ReDim Coincidencias1(0)
        contador1 = 0

        MaxRows = ds.Tables("Preguntas").Rows.Count
        MaxKeywords = ds.Tables("Keywords").Rows.Count
        Dim i, j As Integer

        For i = 0 To MaxRows - 1
            ReDim aryKeywords(MaxKeywords)
            Keywords = ds.Tables("Preguntas").Rows(i)(13)
            ' Split keeps spaces, so a token matches only if it is stored with no space beside the
            ' comma, as btnAceptarNuevoCampo_Click writes it. Example: "a,b" yields a and b, but
            ' "a, b" yields a and " b".
            aryKeywords = Keywords.Split(",")

            For j = 0 To UBound(aryKeywords)

                ' With no pick, SelectedItem is Nothing, and Object.Equals of a split token and
                ' Nothing is False, so an empty combo adds no matches.
                comparar = Object.Equals(aryKeywords(j), cmbDesplegable1.SelectedItem)
                If comparar = True Then

                    ' Writes into the empty last slot and then grows the array by one, so the
                    ' array always ends in an empty slot. A row tagged twice with the same keyword
                    ' is added twice.
                    Coincidencias1(UBound(Coincidencias1)) = i
                    ReDim Preserve Coincidencias1(UBound(Coincidencias1) + 1)

                    contador1 = contador1 + 1

                End If

            Next
        Next

    End Sub

    ''' <summary>
    ''' Same scan as PrimerDesplegable for combo 2, filling Coincidencias2 and contador2.
    ''' </summary>
    Private Sub SegundoDesplegable()
        ReDim Coincidencias2(0)
        contador2 = 0

        MaxRows = ds.Tables("Preguntas").Rows.Count
        MaxKeywords = ds.Tables("Keywords").Rows.Count
        Dim i, j As Integer

        For i = 0 To MaxRows - 1
            ReDim aryKeywords(MaxKeywords)
            Keywords = ds.Tables("Preguntas").Rows(i)(13)
            aryKeywords = Keywords.Split(",")

            For j = 0 To UBound(aryKeywords)

                comparar = Object.Equals(aryKeywords(j), cmbDesplegable2.SelectedItem)


                If comparar = True Then
                    Coincidencias2(UBound(Coincidencias2)) = i
                    ReDim Preserve Coincidencias2(UBound(Coincidencias2) + 1)

                    contador2 = contador2 + 1

                End If

            Next j
        Next i

    End Sub

    ''' <summary>
    ''' Same scan as PrimerDesplegable for combo 3, filling Coincidencias3 and contador3.
    ''' </summary>
    Private Sub TercerDesplegable()
        ReDim Coincidencias3(0)
        contador3 = 0

        MaxRows = ds.Tables("Preguntas").Rows.Count
        MaxKeywords = ds.Tables("Keywords").Rows.Count
        Dim i, j As Integer

        For i = 0 To MaxRows - 1
            ReDim aryKeywords(MaxKeywords)
            Keywords = ds.Tables("Preguntas").Rows(i)(13)
            aryKeywords = Keywords.Split(",")

            For j = 0 To UBound(aryKeywords)

                comparar = Object.Equals(aryKeywords(j), cmbDesplegable3.SelectedItem)

                If comparar = True Then
                    Coincidencias3(UBound(Coincidencias3)) = i
                    ReDim Preserve Coincidencias3(UBound(Coincidencias3) + 1)

                    contador3 = contador3 + 1

                End If

            Next j
        Next i

    End Sub

    Private Sub Unir3Arrays()

        ' The length is L1 + L2 - 1, because Coincidencias2 is copied over the empty last slot of
        ' Coincidencias1. Example: {3,7,empty} and {7,empty} give {3,7,7,empty}.
        ReDim newArray(Coincidencias1.Length - 1 + Coincidencias2.Length - 1)

        Coincidencias1.CopyTo(newArray, 0)

        Coincidencias2.CopyTo(newArray, Coincidencias1.Length - 1)

        ' Same join with Coincidencias3, so newerArray holds every match followed by exactly one
        ' empty slot.
        ReDim newerArray(newArray.Length - 1 + Coincidencias3.Length - 1)

        newArray.CopyTo(newerArray, 0)

        Coincidencias3.CopyTo(newerArray, newArray.Length - 1)

        ReDim ArrayOrdenado(UBound(newerArray))

        ' Ordenar sorts the array it is given and returns that same array. So newerArray itself
        ' ends up sorted, with equal row positions side by side, and ArrayOrdenado refers to it.
        ArrayOrdenado = Ordenar(newerArray, True)

        repeticiones = 0

        If cmbDesplegable1.SelectedItem Is Nothing = False Then
            repeticiones = repeticiones + 1
        End If

        If cmbDesplegable2.SelectedItem Is Nothing = False Then
            repeticiones = repeticiones + 1
        End If

        If cmbDesplegable3.SelectedItem Is Nothing = False Then
            repeticiones = repeticiones + 1
        End If


        Select Case repeticiones
            Case Is = 0
                MsgBox("Ninguna palabra clave seleccionada")

            Case Is = 1

                ' With one pick, the merged list is browsed as it is. When that list is empty, inc
                ' becomes 0 and NavigateRecords reports no match from the counters.
                m = 0
                inc = newerArray(m)

                lstIzquierda.Items.Clear()

                RellenarListBox()

                NavigateRecords()

            Case Is = 2

                Dim i, j As Integer

                ReDim Filas(0)


                j = 1


                ' A row tagged with both keywords appears once per keyword, so after sorting its
                ' index occurs twice in a row. Each equal adjacent pair records that row once in
                ' Filas. The scan stops before the trailing empty slot, since Nothing minus "0" is 0.
                For i = 0 To UBound(ArrayOrdenado) - 2

                    If ArrayOrdenado(j) - ArrayOrdenado(i) = 0 Then

                        Filas(UBound(Filas)) = ArrayOrdenado(i)

                        ReDim Preserve Filas(UBound(Filas) + 1)

                    End If

                    j = j + 1

                Next

                'visualizar tabla

                m = 0
                ' With no common row, Filas(0) is the empty slot and inc becomes 0.
                ' NavigateRecords then catches the empty Filas before anything is shown.
                inc = Filas(m)

                lstIzquierda.Items.Clear()

                RellenarListBox()

                NavigateRecords()


            Case Is = 3


                ReDim TresCombos(0)


                Dim i, j As Integer

                j = 1

                For i = 0 To UBound(ArrayOrdenado) - 3
                    ' On an equal pair, i and j move on one more step so the next test checks for
                    ' a third copy, which is never the trailing empty slot. Only rows tagged with
                    ' all three keywords reach TresCombos.
                    If ArrayOrdenado(j) - ArrayOrdenado(i) = 0 Then

                        ' Changing i inside a For is allowed in Visual Basic, and Next still adds
                        ' one. Example: for {2,2,2,5,empty}, i=0 and j=1 match and step to 1 and
                        ' 2, which match again, so 2 is recorded. j then becomes 3 and Next makes
                        ' i 2, which ends the loop.
                        i = i + 1
                        j = j + 1

                        If ArrayOrdenado(j) - ArrayOrdenado(i) = 0 Then

                            TresCombos(UBound(TresCombos)) = ArrayOrdenado(i)

                            ReDim Preserve TresCombos(UBound(TresCombos) + 1)

                        End If

                    End If

                    j = j + 1

                Next


                m = 0
                inc = TresCombos(m)

                lstIzquierda.Items.Clear()

                RellenarListBox()

                NavigateRecords()


        End Select

        ' Re-enables the combos that the pick handlers disabled. This happens only after
        ' NavigateRecords above has read their Enabled state.
        cmbDesplegable1.Enabled = True

        cmbDesplegable2.Enabled = True

        cmbDesplegable3.Enabled = True

    End Sub

    ''' <summary>
    ''' Decides from the counters, the combos' Enabled state and the result arrays whether there is
    ''' a row to show. It then either reports no match or calls NavigateRecordsContinuacion for row
    ''' inc.
    ''' </summary>
    Private Sub NavigateRecords()

        Select Case repeticiones - 1

            Case 0

                If contador1 = 0 And contador2 = 0 And contador3 = 0 Then

                    MsgBox("No se han encontrado coincidencias")

                Else

                    NavigateRecordsContinuacion()

                End If


            Case 1

                If contador1 = 0 And contador2 = 0 And contador3 = 0 Then

                    MsgBox("No se han encontrado coincidencias")

                ElseIf cmbDesplegable1.Enabled = False And contador1 = 0 Then

                    MsgBox("No se han encontrado coincidencias")

                ElseIf cmbDesplegable2.Enabled = False And contador2 = 0 Then

                    MsgBox("No se han encontrado coincidencias")

                ElseIf cmbDesplegable3.Enabled = False And contador3 = 0 Then

                    MsgBox("No se han encontrado coincidencias")

                ElseIf UBound(Filas) = 0 Then

                    ' Each keyword has questions, but none has both.
                    MsgBox("No se han encontrado coincidencias")

                Else

                    NavigateRecordsContinuacion()

                End If

            Case 2

                If cmbDesplegable1.Enabled = False And contador1 = 0 Then

                    MsgBox("No se han encontrado coincidencias")

                ElseIf cmbDesplegable2.Enabled = False And contador2 = 0 Then

                    MsgBox("No se han encontrado coincidencias")

                ElseIf cmbDesplegable3.Enabled = False And contador3 = 0 Then

                    MsgBox("No se han encontrado coincidencias")

                ElseIf UBound(TresCombos) = 0 Then

                    MsgBox("No se han encontrado coincidencias")

                Else

                    NavigateRecordsContinuacion()

                End If
        End Select

    End Sub

    Private Sub NavigateRecordsContinuacion()

        ' Reads the same column positions btnAceptarNuevoCampo_Click writes: 1, 3, 5 and 7 for the
        ' statement and answers, and 10 to 12 for difficulty, discrimination and comment.
        txtEnunciado.Text = ds.Tables("Preguntas").Rows(inc)(1)
        txtCorrecta.Text = ds.Tables("Preguntas").Rows(inc)(3)
        txtIncorrecta1.Text = ds.Tables("Preguntas").Rows(inc)(5)
        txtIncorrecta2.Text = ds.Tables("Preguntas").Rows(inc)(7)
        txtComentario.Text = ds.Tables("Preguntas").Rows(inc)(12)
        txtDificultad.Text = ds.Tables("Preguntas").Rows(inc)(10)
        txtDiscriminacion.Text = ds.Tables("Preguntas").Rows(inc)(11)


        ' Status 1 selects Vigente; any other value selects Derogado. A question saved with
        ' neither option checked has no status and shows neither.
        If IsDBNull(ds.Tables("Preguntas").Rows(inc)(9)) Then

            RadioButtonVigente.Checked = False
            RadioButtonDerogado.Checked = False

        ElseIf ds.Tables("Preguntas").Rows(inc)(9) = 1 Then

            RadioButtonVigente.Checked = True

        Else

            RadioButtonDerogado.Checked = True

        End If

    End Sub

    ''' <summary>
    ''' Appends every keyword to lstIzquierda without clearing it. Callers clear the list first,
    ''' either directly or through BorrarCampos.
    ''' </summary>
    Private Sub RellenarListBox()
        Dim i As Integer

        For i = 0 To ds.Tables("Keywords").Rows.Count - 1

            lstIzquierda.Items.Add(ds.Tables("Keywords").Rows(i)(0))

        Next
    End Sub

    ''' <summary>
    ''' Empties every entry control and both keyword lists, leaving lstIzquierda for the caller to
    ''' refill.
    ''' </summary>
    Private Sub BorrarCampos()

        txtEnunciado.Clear()
        txtCorrecta.Clear()
        txtIncorrecta1.Clear()
        txtIncorrecta2.Clear()
        txtComentario.Clear()
        txtDificultad.Clear()
        txtDiscriminacion.Clear()


        imgEnunciado.Image = Nothing

        RadioButtonVigente.Checked = False
        RadioButtonDerogado.Checked = False

        lstIzquierda.Items.Clear()
        lstDerecha.Items.Clear()

    End Sub


    ''' <summary>
    ''' Moves m one step forward in the result array that matches the number of picks, then shows
    ''' that row and rebuilds the keyword list.
    ''' </summary>
    Public Sub btnSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSiguiente.Click

        Select Case repeticiones - 1

            Case Is = 0

                ' The last slot is always empty, so m stops at UBound - 1. Example: {3,7,empty}
                ' has UBound 2. From m = 0 it moves to 1 and shows row 7; from 1 it reports no
                ' more questions.
                If m < UBound(newerArray) - 1 Then

                    m = m + 1
                    inc = newerArray(m)

                    NavigateRecords()


                    lstIzquierda.Items.Clear()
                    RellenarListBox()


                Else

                    MsgBox("No hay más preguntas")

                End If

            Case Is = 1

                If m < UBound(Filas) - 1 Then

                    m = m + 1
                    inc = Filas(m)

                    NavigateRecords()


                    lstIzquierda.Items.Clear()
                    RellenarListBox()

                Else

                    MsgBox("No hay más preguntas")

                End If

            Case Is = 2

                If m < UBound(TresCombos) - 1 Then

                    m = m + 1
                    inc = TresCombos(m)

                    NavigateRecords()


                    lstIzquierda.Items.Clear()
                    RellenarListBox()

                Else

                    MsgBox("No hay más preguntas")

                End If

        End Select


    End Sub


    ''' <summary>
    ''' Steps m back toward 0 in the same array btnSiguiente_Click walks. At 0 it stays put and
    ''' shows a message.
    ''' </summary>
    Private Sub btnPrevio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevio.Click

        Select Case repeticiones - 1

            Case Is = 0

                If m > 0 Then

                    m = m - 1
                    inc = newerArray(m)

                    NavigateRecords()


                    lstIzquierda.Items.Clear()
                    RellenarListBox()


                Else

                    MsgBox("Desplázate a la derecha")

                End If


            Case Is = 1

                If m > 0 Then

                    m = m - 1
                    inc = Filas(m)

                    NavigateRecords()


                    lstIzquierda.Items.Clear()
                    RellenarListBox()

                Else

                    MsgBox("Desplázate a la derecha")

                End If

            Case Is = 2

                If m > 0 Then

                    m = m - 1
                    inc = TresCombos(m)

                    NavigateRecords()


                    lstIzquierda.Items.Clear()
                    RellenarListBox()

                Else

                    MsgBox("Desplázate a la derecha")

                End If

        End Select

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Creating the command builder attaches it to da, so Update can generate the UPDATE from
        ' the SELECT * query. For that, the table's primary key must be among the selected
        ' columns.
        Dim builder As New OleDb.OleDbCommandBuilder(da)

        ' Changes column 1 of the first loaded row in memory. da.Update then writes every pending
        ' change in the table, not only this one.
        ds.Tables("Preguntas").Rows(0).Item(1) = "Prueba"

        da.Update(ds, "Preguntas")

    End Sub

    ''' <summary>
    ''' Bubble sort, ascending or descending by Ascendente, swapping in place. It covers every
    ''' element except the last, because every caller's array ends in an empty slot. Example: UBound
    ''' 3 sorts positions 0 to 2, with passes comparing up to positions 1 and 2, then 0 and 1.
    ''' </summary>
    Private Function Ordenar(ByVal numeros As Object, ByVal Ascendente As Boolean)
        Dim i As Integer
        Dim j As Integer
        Dim Temp As Integer

        i = UBound(numeros) - 1

        Do While i > 0
            j = 0
            Do While j < i

                If Ascendente Then
                    If numeros(j) > numeros(j + 1) Then
                        Temp = numeros(j)
                        numeros(j) = numeros(j + 1)
                        numeros(j + 1) = Temp
                    End If
                Else
                    If numeros(j) < numeros(j + 1) Then
                        Temp = numeros(j)
                        numeros(j) = numeros(j + 1)
                        numeros(j + 1) = Temp
                    End If
                End If

                j = j + 1
            Loop
            i = i - 1
        Loop

        Return numeros

    End Function

    Private Sub cmbDesplegable1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDesplegable1.SelectedIndexChanged


        ' Takes the new pick out of the other two combos so it cannot be picked twice. Combo 1
        ' then stays locked until btnLimpiar_Click or the next search enables it, and btnLimpiar
        ' becomes visible.
        If QuitandoPalabras Then Exit Sub
        QuitandoPalabras = True
        cmbDesplegable2.Items.Remove(cmbDesplegable1.SelectedItem)

        cmbDesplegable3.Items.Remove(cmbDesplegable1.SelectedItem)
        If cmbDesplegable2.SelectedItem Is Nothing = False Then cmbDesplegable2.Text = cmbDesplegable2.SelectedItem
        If cmbDesplegable3.SelectedItem Is Nothing = False Then cmbDesplegable3.Text = cmbDesplegable3.SelectedItem
        QuitandoPalabras = False

        cmbDesplegable1.Enabled = False

        btnLimpiar.Visible = True

    End Sub

    Private Sub cmbDesplegable2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDesplegable2.SelectedIndexChanged


        ' Same as the combo 1 handler, for combo 2's pick.
        If QuitandoPalabras Then Exit Sub
        QuitandoPalabras = True
        cmbDesplegable1.Items.Remove(cmbDesplegable2.SelectedItem)

        cmbDesplegable3.Items.Remove(cmbDesplegable2.SelectedItem)
        If cmbDesplegable1.SelectedItem Is Nothing = False Then cmbDesplegable1.Text = cmbDesplegable1.SelectedItem
        If cmbDesplegable3.SelectedItem Is Nothing = False Then cmbDesplegable3.Text = cmbDesplegable3.SelectedItem
        QuitandoPalabras = False

        cmbDesplegable2.Enabled = False

    End Sub

    Private Sub cmbDesplegable3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDesplegable3.SelectedIndexChanged

        ' Same as the combo 1 handler, for combo 3's pick.
        If QuitandoPalabras Then Exit Sub
        QuitandoPalabras = True
        cmbDesplegable1.Items.Remove(cmbDesplegable3.SelectedItem)

        cmbDesplegable2.Items.Remove(cmbDesplegable3.SelectedItem)
        If cmbDesplegable1.SelectedItem Is Nothing = False Then cmbDesplegable1.Text = cmbDesplegable1.SelectedItem
        If cmbDesplegable2.SelectedItem Is Nothing = False Then cmbDesplegable2.Text = cmbDesplegable2.SelectedItem
        QuitandoPalabras = False

        cmbDesplegable3.Enabled = False


    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        ' Clearing a pick can raise the combo's SelectedIndexChanged, whose handler disables the
        ' combo. So each combo is enabled again only after its pick is cleared.
        cmbDesplegable1.SelectedItem = Nothing
        cmbDesplegable1.Enabled = True
        cmbDesplegable2.SelectedItem = Nothing
        cmbDesplegable2.Enabled = True
        cmbDesplegable3.SelectedItem = Nothing
        cmbDesplegable3.Enabled = True
        ' The picks took their keywords out of the other combos; all of them go back.
        cmbDesplegable1.Items.Clear()
        cmbDesplegable2.Items.Clear()
        cmbDesplegable3.Items.Clear()
        RellenarDesplegables()
    End Sub

    ''' <summary>
    ''' Switches to entry mode: it clears the form, offers every keyword in lstIzquierda, locks the
    ''' search and navigation controls and shows the entry buttons. btnCancelar_Click reverses each
    ''' of these settings.
    ''' </summary>
    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        BorrarCampos()
        RellenarListBox()

        cmbDesplegable1.Enabled = False
        cmbDesplegable2.Enabled = False
        cmbDesplegable3.Enabled = False
        btnBuscar.Enabled = False
        btnLimpiar.Enabled = False


        btnAgregarImagen1.Visible = True
        btnAgregarImagen2.Visible = True
        btnAgregarImagen3.Visible = True
        btnAgregarImagen4.Visible = True
        btnAceptarNuevoCampo.Visible = True

        btnCancelar.Visible = True

        btnAñadir.Enabled = True
        btnQuitar.Enabled = True

        btnPrevio.Visible = False
        btnNuevo.Visible = False
        btnEditar.Visible = False
        btnBorrar.Visible = False
        btnSiguiente.Visible = False

    End Sub

    Private Sub btnAceptarNuevoCampo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptarNuevoCampo.Click


        ' The builder gives da the INSERT it needs for the new row. Column 0 is left unset, and
        ' columns 2, 4, 6 and 8 get fixed text.
        Dim builder As New OleDb.OleDbCommandBuilder(da)


        Dim NuevarRow As DataRow = ds.Tables("Preguntas").NewRow()

        NuevarRow(1) = txtEnunciado.Text
        NuevarRow(2) = "Prueba"
        NuevarRow(3) = txtCorrecta.Text
        NuevarRow(4) = "Prueba"
        NuevarRow(5) = txtIncorrecta1.Text
        NuevarRow(6) = "Prueba"
        NuevarRow(7) = txtIncorrecta2.Text
        NuevarRow(8) = "Prueba"


        ' Vigente stores 1 and Derogado stores 0, the values NavigateRecordsContinuacion reads
        ' back. With neither checked, column 9 stays null.
        If RadioButtonVigente.Checked = True Then

            NuevarRow(9) = 1

        End If

        If RadioButtonDerogado.Checked = True Then

            NuevarRow(9) = 0

        End If


        NuevarRow(10) = txtDificultad.Text
        NuevarRow(11) = txtDiscriminacion.Text
        NuevarRow(12) = txtComentario.Text

        ' Sized Count - 1, so an empty lstDerecha gives an empty array, and Join then returns an
        ' empty string.
        Dim ArregloListBoxKeywords(lstDerecha.Items.Count - 1) As String
        Dim i As Integer

        For i = 0 To lstDerecha.Items.Count - 1
            ArregloListBoxKeywords(i) = lstDerecha.Items(i)

        Next

        ' Joined with a bare comma, which is the format the search splits on.
        ListBoxKeywords = String.Join(",", ArregloListBoxKeywords)

        NuevarRow(13) = ListBoxKeywords

        ' Adding the row to the in-memory table first makes it visible to searches without a
        ' reload. Update then sends it as an INSERT.
        ds.Tables("Preguntas").Rows.Add(NuevarRow)

        da.Update(ds, "Preguntas")

        MsgBox("New Record added to the Database")


    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        ' Leaves entry mode without saving; BorrarCampos discards the entered text and both
        ' keyword lists.
        BorrarCampos()

        cmbDesplegable1.Enabled = True
        cmbDesplegable2.Enabled = True
        cmbDesplegable3.Enabled = True
        btnBuscar.Enabled = True
        btnLimpiar.Enabled = True


        btnAgregarImagen1.Visible = False
        btnAgregarImagen2.Visible = False
        btnAgregarImagen3.Visible = False
        btnAgregarImagen4.Visible = False
        btnAceptarNuevoCampo.Visible = False

        btnCancelar.Visible = False

        btnAñadir.Enabled = False
        btnQuitar.Enabled = False

        btnPrevio.Visible = True
        btnNuevo.Visible = True
        btnEditar.Visible = True
        btnBorrar.Visible = True
        btnSiguiente.Visible = True

    End Sub


    Private Sub btnAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAñadir.Click
        If lstIzquierda.SelectedItems.Count = 0 Then
            MsgBox("Seleccione una palabra clave para añadir a la lista")
        Else
            Dim i As Integer
            ' Every selection is copied before any is removed, because removing items shrinks
            ' SelectedItems.
            For i = 0 To lstIzquierda.SelectedItems.Count - 1
                lstDerecha.Items.Add(lstIzquierda.SelectedItems(i))
            Next

            ' Removing an item also drops it from SelectedItems, so the removal walks from the
            ' end. Going forward would shift the remaining selections onto indexes already passed.
            For i = lstIzquierda.SelectedItems.Count - 1 To 0 Step -1
                lstIzquierda.Items.Remove(lstIzquierda.SelectedItems(i))
            Next

            lstDerecha.Refresh()
            lstIzquierda.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Mirror of btnAñadir_Click, moving the selected keywords from lstDerecha back to lstIzquierda
    ''' in the same copy-then-remove order.
    ''' </summary>
    Private Sub btnQuitar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitar.Click
        If lstDerecha.SelectedItems.Count = 0 Then
            MsgBox("Seleccione una palabra clave para quitar de la lista")
        Else
            Dim i As Integer
            For i = 0 To lstDerecha.SelectedItems.Count - 1
                lstIzquierda.Items.Add(lstDerecha.SelectedItems(i))
            Next

            For i = lstDerecha.SelectedItems.Count - 1 To 0 Step -1
                lstDerecha.Items.Remove(lstDerecha.SelectedItems(i))
            Next

            lstDerecha.Refresh()
            lstIzquierda.Refresh()
        End If

    End Sub

End Class
