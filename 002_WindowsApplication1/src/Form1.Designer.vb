<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.cmbDesplegable3 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtEnunciado = New System.Windows.Forms.TextBox
        Me.PreguntasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRIDataSet = New WindowsApplication1.TRIDataSet
        Me.imgEnunciado = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtCorrecta = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.txtIncorrecta1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.txtIncorrecta2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.RadioButtonVigente = New System.Windows.Forms.RadioButton
        Me.RadioButtonDerogado = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtComentario = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmbDesplegable2 = New System.Windows.Forms.ComboBox
        Me.cmbDesplegable1 = New System.Windows.Forms.ComboBox
        Me.lstIzquierda = New System.Windows.Forms.ListBox
        Me.lstDerecha = New System.Windows.Forms.ListBox
        Me.btnAñadir = New System.Windows.Forms.Button
        Me.btnQuitar = New System.Windows.Forms.Button
        Me.btnNuevo = New System.Windows.Forms.Button
        Me.btnEditar = New System.Windows.Forms.Button
        Me.btnBorrar = New System.Windows.Forms.Button
        Me.btnSiguiente = New System.Windows.Forms.Button
        Me.btnPrevio = New System.Windows.Forms.Button
        Me.PreguntasTableAdapter = New WindowsApplication1.TRIDataSetTableAdapters.PreguntasTableAdapter
        Me.TableAdapterManager = New WindowsApplication1.TRIDataSetTableAdapters.TableAdapterManager
        Me.txtDificultad = New System.Windows.Forms.TextBox
        Me.txtDiscriminacion = New System.Windows.Forms.TextBox
        Me.btnBuscar = New System.Windows.Forms.Button
        Me.btnAceptarCambios = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.btnLimpiar = New System.Windows.Forms.Button
        Me.btnAgregarImagen1 = New System.Windows.Forms.Button
        Me.btnAgregarImagen2 = New System.Windows.Forms.Button
        Me.btnAgregarImagen3 = New System.Windows.Forms.Button
        Me.btnAgregarImagen4 = New System.Windows.Forms.Button
        Me.btnAceptarNuevoCampo = New System.Windows.Forms.Button
        CType(Me.PreguntasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRIDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgEnunciado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbDesplegable3
        '
        Me.cmbDesplegable3.FormattingEnabled = True
        Me.cmbDesplegable3.Location = New System.Drawing.Point(621, 26)
        Me.cmbDesplegable3.Name = "cmbDesplegable3"
        Me.cmbDesplegable3.Size = New System.Drawing.Size(158, 21)
        Me.cmbDesplegable3.Sorted = True
        Me.cmbDesplegable3.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Palabras Clave"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(83, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Enunciado"
        '
        'txtEnunciado
        '
        Me.txtEnunciado.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PreguntasBindingSource, "Enunciado", True))
        Me.txtEnunciado.Location = New System.Drawing.Point(159, 73)
        Me.txtEnunciado.Multiline = True
        Me.txtEnunciado.Name = "txtEnunciado"
        Me.txtEnunciado.Size = New System.Drawing.Size(424, 95)
        Me.txtEnunciado.TabIndex = 5
        '
        'PreguntasBindingSource
        '
        Me.PreguntasBindingSource.DataMember = "Preguntas"
        Me.PreguntasBindingSource.DataSource = Me.TRIDataSet
        '
        'TRIDataSet
        '
        Me.TRIDataSet.DataSetName = "TRIDataSet"
        Me.TRIDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'imgEnunciado
        '
        Me.imgEnunciado.Location = New System.Drawing.Point(621, 73)
        Me.imgEnunciado.Name = "imgEnunciado"
        Me.imgEnunciado.Size = New System.Drawing.Size(157, 94)
        Me.imgEnunciado.TabIndex = 6
        Me.imgEnunciado.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(41, 186)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Respuesta correcta"
        '
        'txtCorrecta
        '
        Me.txtCorrecta.Location = New System.Drawing.Point(159, 183)
        Me.txtCorrecta.Multiline = True
        Me.txtCorrecta.Name = "txtCorrecta"
        Me.txtCorrecta.Size = New System.Drawing.Size(424, 66)
        Me.txtCorrecta.TabIndex = 8
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(621, 186)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(156, 66)
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(621, 263)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(156, 66)
        Me.PictureBox3.TabIndex = 12
        Me.PictureBox3.TabStop = False
        '
        'txtIncorrecta1
        '
        Me.txtIncorrecta1.Location = New System.Drawing.Point(159, 263)
        Me.txtIncorrecta1.Multiline = True
        Me.txtIncorrecta1.Name = "txtIncorrecta1"
        Me.txtIncorrecta1.Size = New System.Drawing.Size(424, 66)
        Me.txtIncorrecta1.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(24, 266)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Respuesta incorrecta 1"
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(621, 344)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(156, 66)
        Me.PictureBox4.TabIndex = 15
        Me.PictureBox4.TabStop = False
        '
        'txtIncorrecta2
        '
        Me.txtIncorrecta2.Location = New System.Drawing.Point(159, 344)
        Me.txtIncorrecta2.Multiline = True
        Me.txtIncorrecta2.Name = "txtIncorrecta2"
        Me.txtIncorrecta2.Size = New System.Drawing.Size(424, 66)
        Me.txtIncorrecta2.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(24, 347)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Respuesta incorrecta 2"
        '
        'RadioButtonVigente
        '
        Me.RadioButtonVigente.AutoSize = True
        Me.RadioButtonVigente.Location = New System.Drawing.Point(355, 428)
        Me.RadioButtonVigente.Name = "RadioButtonVigente"
        Me.RadioButtonVigente.Size = New System.Drawing.Size(61, 17)
        Me.RadioButtonVigente.TabIndex = 16
        Me.RadioButtonVigente.TabStop = True
        Me.RadioButtonVigente.Text = "Vigente"
        Me.RadioButtonVigente.UseVisualStyleBackColor = True
        '
        'RadioButtonDerogado
        '
        Me.RadioButtonDerogado.AutoSize = True
        Me.RadioButtonDerogado.Location = New System.Drawing.Point(355, 451)
        Me.RadioButtonDerogado.Name = "RadioButtonDerogado"
        Me.RadioButtonDerogado.Size = New System.Drawing.Size(72, 17)
        Me.RadioButtonDerogado.TabIndex = 17
        Me.RadioButtonDerogado.TabStop = True
        Me.RadioButtonDerogado.Text = "Derogado"
        Me.RadioButtonDerogado.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(90, 601)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Dificultad"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(218, 601)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Discriminación"
        '
        'txtComentario
        '
        Me.txtComentario.Location = New System.Drawing.Point(157, 429)
        Me.txtComentario.Multiline = True
        Me.txtComentario.Name = "txtComentario"
        Me.txtComentario.Size = New System.Drawing.Size(192, 137)
        Me.txtComentario.TabIndex = 23
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(81, 437)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Comentario"
        '
        'cmbDesplegable2
        '
        Me.cmbDesplegable2.FormattingEnabled = True
        Me.cmbDesplegable2.Location = New System.Drawing.Point(372, 26)
        Me.cmbDesplegable2.Name = "cmbDesplegable2"
        Me.cmbDesplegable2.Size = New System.Drawing.Size(165, 21)
        Me.cmbDesplegable2.Sorted = True
        Me.cmbDesplegable2.TabIndex = 24
        '
        'cmbDesplegable1
        '
        Me.cmbDesplegable1.FormattingEnabled = True
        Me.cmbDesplegable1.Location = New System.Drawing.Point(127, 26)
        Me.cmbDesplegable1.Name = "cmbDesplegable1"
        Me.cmbDesplegable1.Size = New System.Drawing.Size(158, 21)
        Me.cmbDesplegable1.Sorted = True
        Me.cmbDesplegable1.TabIndex = 25
        '
        'lstIzquierda
        '
        Me.lstIzquierda.FormattingEnabled = True
        Me.lstIzquierda.Location = New System.Drawing.Point(451, 432)
        Me.lstIzquierda.Name = "lstIzquierda"
        Me.lstIzquierda.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstIzquierda.Size = New System.Drawing.Size(129, 186)
        Me.lstIzquierda.Sorted = True
        Me.lstIzquierda.TabIndex = 26
        '
        'lstDerecha
        '
        Me.lstDerecha.FormattingEnabled = True
        Me.lstDerecha.Location = New System.Drawing.Point(648, 432)
        Me.lstDerecha.Name = "lstDerecha"
        Me.lstDerecha.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstDerecha.Size = New System.Drawing.Size(129, 186)
        Me.lstDerecha.Sorted = True
        Me.lstDerecha.TabIndex = 27
        '
        'btnAñadir
        '
        Me.btnAñadir.Enabled = False
        Me.btnAñadir.Location = New System.Drawing.Point(588, 488)
        Me.btnAñadir.Name = "btnAñadir"
        Me.btnAñadir.Size = New System.Drawing.Size(56, 27)
        Me.btnAñadir.TabIndex = 28
        Me.btnAñadir.Text = ">>"
        Me.btnAñadir.UseVisualStyleBackColor = True
        '
        'btnQuitar
        '
        Me.btnQuitar.Enabled = False
        Me.btnQuitar.Location = New System.Drawing.Point(588, 539)
        Me.btnQuitar.Name = "btnQuitar"
        Me.btnQuitar.Size = New System.Drawing.Size(56, 27)
        Me.btnQuitar.TabIndex = 29
        Me.btnQuitar.Text = "<<"
        Me.btnQuitar.UseVisualStyleBackColor = True
        '
        'btnNuevo
        '
        Me.btnNuevo.Location = New System.Drawing.Point(210, 637)
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Size = New System.Drawing.Size(139, 45)
        Me.btnNuevo.TabIndex = 31
        Me.btnNuevo.Text = "Nuevo"
        Me.btnNuevo.UseVisualStyleBackColor = True
        '
        'btnEditar
        '
        Me.btnEditar.Location = New System.Drawing.Point(355, 637)
        Me.btnEditar.Name = "btnEditar"
        Me.btnEditar.Size = New System.Drawing.Size(139, 45)
        Me.btnEditar.TabIndex = 32
        Me.btnEditar.Text = "Editar"
        Me.btnEditar.UseVisualStyleBackColor = True
        '
        'btnBorrar
        '
        Me.btnBorrar.Location = New System.Drawing.Point(500, 637)
        Me.btnBorrar.Name = "btnBorrar"
        Me.btnBorrar.Size = New System.Drawing.Size(139, 45)
        Me.btnBorrar.TabIndex = 33
        Me.btnBorrar.Text = "Borrar"
        Me.btnBorrar.UseVisualStyleBackColor = True
        '
        'btnSiguiente
        '
        Me.btnSiguiente.Location = New System.Drawing.Point(648, 637)
        Me.btnSiguiente.Name = "btnSiguiente"
        Me.btnSiguiente.Size = New System.Drawing.Size(129, 45)
        Me.btnSiguiente.TabIndex = 34
        Me.btnSiguiente.Text = ">>"
        Me.btnSiguiente.UseVisualStyleBackColor = True
        '
        'btnPrevio
        '
        Me.btnPrevio.Location = New System.Drawing.Point(72, 637)
        Me.btnPrevio.Name = "btnPrevio"
        Me.btnPrevio.Size = New System.Drawing.Size(129, 45)
        Me.btnPrevio.TabIndex = 35
        Me.btnPrevio.Text = "<<"
        Me.btnPrevio.UseVisualStyleBackColor = True
        '
        'PreguntasTableAdapter
        '
        Me.PreguntasTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.PreguntasTableAdapter = Me.PreguntasTableAdapter
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.TRIDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'txtDificultad
        '
        Me.txtDificultad.Location = New System.Drawing.Point(156, 592)
        Me.txtDificultad.Name = "txtDificultad"
        Me.txtDificultad.Size = New System.Drawing.Size(45, 20)
        Me.txtDificultad.TabIndex = 36
        '
        'txtDiscriminacion
        '
        Me.txtDiscriminacion.Location = New System.Drawing.Point(305, 592)
        Me.txtDiscriminacion.Name = "txtDiscriminacion"
        Me.txtDiscriminacion.Size = New System.Drawing.Size(45, 20)
        Me.txtDiscriminacion.TabIndex = 37
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(820, 26)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(89, 20)
        Me.btnBuscar.TabIndex = 38
        Me.btnBuscar.Text = "Buscar"
        Me.btnBuscar.UseVisualStyleBackColor = True
        '
        'btnAceptarCambios
        '
        Me.btnAceptarCambios.Location = New System.Drawing.Point(820, 76)
        Me.btnAceptarCambios.Name = "btnAceptarCambios"
        Me.btnAceptarCambios.Size = New System.Drawing.Size(89, 20)
        Me.btnAceptarCambios.TabIndex = 39
        Me.btnAceptarCambios.Text = "Aceptar"
        Me.btnAceptarCambios.UseVisualStyleBackColor = True
        Me.btnAceptarCambios.Visible = False
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(820, 127)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(89, 20)
        Me.btnCancelar.TabIndex = 40
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        Me.btnCancelar.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(43, 114)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 32)
        Me.Button3.TabIndex = 41
        Me.Button3.Text = "Prueba"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Location = New System.Drawing.Point(941, 26)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(89, 20)
        Me.btnLimpiar.TabIndex = 42
        Me.btnLimpiar.Text = "Limpiar"
        Me.btnLimpiar.UseVisualStyleBackColor = True
        Me.btnLimpiar.Visible = False
        '
        'btnAgregarImagen1
        '
        Me.btnAgregarImagen1.Location = New System.Drawing.Point(820, 102)
        Me.btnAgregarImagen1.Name = "btnAgregarImagen1"
        Me.btnAgregarImagen1.Size = New System.Drawing.Size(210, 20)
        Me.btnAgregarImagen1.TabIndex = 43
        Me.btnAgregarImagen1.Text = "Agregar imagen"
        Me.btnAgregarImagen1.UseVisualStyleBackColor = True
        Me.btnAgregarImagen1.Visible = False
        '
        'btnAgregarImagen2
        '
        Me.btnAgregarImagen2.Location = New System.Drawing.Point(820, 202)
        Me.btnAgregarImagen2.Name = "btnAgregarImagen2"
        Me.btnAgregarImagen2.Size = New System.Drawing.Size(210, 20)
        Me.btnAgregarImagen2.TabIndex = 44
        Me.btnAgregarImagen2.Text = "Agregar imagen"
        Me.btnAgregarImagen2.UseVisualStyleBackColor = True
        Me.btnAgregarImagen2.Visible = False
        '
        'btnAgregarImagen3
        '
        Me.btnAgregarImagen3.Location = New System.Drawing.Point(820, 284)
        Me.btnAgregarImagen3.Name = "btnAgregarImagen3"
        Me.btnAgregarImagen3.Size = New System.Drawing.Size(210, 20)
        Me.btnAgregarImagen3.TabIndex = 45
        Me.btnAgregarImagen3.Text = "Agregar imagen"
        Me.btnAgregarImagen3.UseVisualStyleBackColor = True
        Me.btnAgregarImagen3.Visible = False
        '
        'btnAgregarImagen4
        '
        Me.btnAgregarImagen4.Location = New System.Drawing.Point(820, 363)
        Me.btnAgregarImagen4.Name = "btnAgregarImagen4"
        Me.btnAgregarImagen4.Size = New System.Drawing.Size(210, 20)
        Me.btnAgregarImagen4.TabIndex = 46
        Me.btnAgregarImagen4.Text = "Agregar imagen"
        Me.btnAgregarImagen4.UseVisualStyleBackColor = True
        Me.btnAgregarImagen4.Visible = False
        '
        'btnAceptarNuevoCampo
        '
        Me.btnAceptarNuevoCampo.Location = New System.Drawing.Point(820, 76)
        Me.btnAceptarNuevoCampo.Name = "btnAceptarNuevoCampo"
        Me.btnAceptarNuevoCampo.Size = New System.Drawing.Size(89, 20)
        Me.btnAceptarNuevoCampo.TabIndex = 47
        Me.btnAceptarNuevoCampo.Text = "Aceptar"
        Me.btnAceptarNuevoCampo.UseVisualStyleBackColor = True
        Me.btnAceptarNuevoCampo.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1058, 695)
        Me.Controls.Add(Me.btnAceptarNuevoCampo)
        Me.Controls.Add(Me.btnAgregarImagen4)
        Me.Controls.Add(Me.btnAgregarImagen3)
        Me.Controls.Add(Me.btnAgregarImagen2)
        Me.Controls.Add(Me.btnAgregarImagen1)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnAceptarCambios)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.txtDiscriminacion)
        Me.Controls.Add(Me.txtDificultad)
        Me.Controls.Add(Me.btnPrevio)
        Me.Controls.Add(Me.btnSiguiente)
        Me.Controls.Add(Me.btnBorrar)
        Me.Controls.Add(Me.btnEditar)
        Me.Controls.Add(Me.btnNuevo)
        Me.Controls.Add(Me.btnQuitar)
        Me.Controls.Add(Me.btnAñadir)
        Me.Controls.Add(Me.lstDerecha)
        Me.Controls.Add(Me.lstIzquierda)
        Me.Controls.Add(Me.cmbDesplegable1)
        Me.Controls.Add(Me.cmbDesplegable2)
        Me.Controls.Add(Me.txtComentario)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.RadioButtonDerogado)
        Me.Controls.Add(Me.RadioButtonVigente)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.txtIncorrecta2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.txtIncorrecta1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.txtCorrecta)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.imgEnunciado)
        Me.Controls.Add(Me.txtEnunciado)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbDesplegable3)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.PreguntasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRIDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgEnunciado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbDesplegable3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtEnunciado As System.Windows.Forms.TextBox
    Friend WithEvents imgEnunciado As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCorrecta As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents txtIncorrecta1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents txtIncorrecta2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonVigente As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDerogado As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtComentario As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbDesplegable2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDesplegable1 As System.Windows.Forms.ComboBox
    Friend WithEvents lstIzquierda As System.Windows.Forms.ListBox
    Friend WithEvents lstDerecha As System.Windows.Forms.ListBox
    Friend WithEvents btnAñadir As System.Windows.Forms.Button
    Friend WithEvents btnQuitar As System.Windows.Forms.Button
    Friend WithEvents btnNuevo As System.Windows.Forms.Button
    Friend WithEvents btnEditar As System.Windows.Forms.Button
    Friend WithEvents btnBorrar As System.Windows.Forms.Button
    Friend WithEvents btnSiguiente As System.Windows.Forms.Button
    Friend WithEvents btnPrevio As System.Windows.Forms.Button
    Friend WithEvents TRIDataSet As WindowsApplication1.TRIDataSet
    Friend WithEvents PreguntasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PreguntasTableAdapter As WindowsApplication1.TRIDataSetTableAdapters.PreguntasTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.TRIDataSetTableAdapters.TableAdapterManager
    Friend WithEvents txtDificultad As System.Windows.Forms.TextBox
    Friend WithEvents txtDiscriminacion As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents btnAceptarCambios As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btnLimpiar As System.Windows.Forms.Button
    Friend WithEvents btnAgregarImagen1 As System.Windows.Forms.Button
    Friend WithEvents btnAgregarImagen2 As System.Windows.Forms.Button
    Friend WithEvents btnAgregarImagen3 As System.Windows.Forms.Button
    Friend WithEvents btnAgregarImagen4 As System.Windows.Forms.Button
    Friend WithEvents btnAceptarNuevoCampo As System.Windows.Forms.Button

End Class
