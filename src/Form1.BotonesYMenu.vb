Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "METODOS DE LOS BOTONES"

    Private Sub btn_Guardar_Click(sender As Object, e As EventArgs) Handles btn_Guardar.Click
        ' Any runtime error jumps to L2, which shows it and leaves the controls as they were, as
        ' the Verificacion exit below does.
        On Error GoTo L2
        'MODIFICANDOLA PARCIAL
        ' Llamada a la funcion
        Call limpiarTextbox()
        Call PREPARARGUARDAR()
        If chk_Guardar.Text = "Guardar" Then
            Call VERIFICADOR_CALIFICACIONES()

            ' A failed grade check returns before the reset at L1, so the save button and inputs
            ' stay as they were for correction.
            If Verificacion = False Then Exit Sub
            'Pregunta si es el Parcial 1
            If txt_Parciales.Text = "PARCIAL 1" Then

                ' Assigning 0 converts implicitly to "0". It also fires
                ' txt_asistencia1_TextChanged, which recomputes suma_calif before the totals are
                ' taken.
                If txt_asistencia1.Text = "" Then txt_asistencia1.Text = 0

                'Modificando los datos
                Call Buscar_ValorAltoParcial1()
                Call TotalAsistenciasParcial1()
                Call MODIFICANDO_Calificaciones_PARCIAL1()
                GoTo L0
                'Pregunta si es el Parcial 2
            ElseIf txt_Parciales.Text = "PARCIAL 2" Then

                If txt_asistencia2.Text = "" Then txt_asistencia2.Text = 0

                'Modificando los datos
                Call Buscar_ValorAltoParcial2()
                ' Saving period 2 recomputes and rewrites period 1 first, through the _1 variant,
                ' so both periods are stored on every save.
                Call TotalAsistenciasParcial1()
                Call MODIFICANDO_Calificaciones_PARCIAL1_1()
                Call TotalAsistenciasParcial2()
                Call MODIFICANDO_Calificaciones_PARCIAL2()
                GoTo L0
                'pregunta si es el Parcial 3
            ElseIf txt_Parciales.Text = "PARCIAL 3" Then

                If txt_asistencia3.Text = "" Then txt_asistencia3.Text = 0

                'Modificando los datos
                Call Buscar_ValorAltoParcial3()
                ' Period 3 rewrites periods 1 and 2 first, in order, before its own totals and
                ' data.
                Call TotalAsistenciasParcial1()
                Call MODIFICANDO_Calificaciones_PARCIAL1_1()
                Call TotalAsistenciasParcial2()
                Call MODIFICANDO_Calificaciones_PARCIAL2_1()
                Call TotalAsistenciasParcial3()
                Call MODIFICANDO_Calificaciones_PARCIAL3()
                GoTo L0

            End If
        End If
        ' This caption is set by the 1 y 2 import menu. The comparison is exact, so the literal
        ' must match mn_importar1y2_Click.
        If chk_Guardar.Text = "Guardar Parcial 1 y 2" Then
            Call VERIFICADOR_CALIFICACIONES1y2()
            'MODIFICANDO VARIOS PARCIALES
            If txt_Parciales.Text = "PARCIAL 2" Then
                'Verificar su asistencia de cada parcial
                If txt_asistencia2.Text = "" Then txt_asistencia2.Text = 0
                Call TotalAsistenciasParcial2()
                'Modificando los datos del parcial 1
                Call MODIFICANDO_Calificaciones_PARCIAL1y2()

            End If
        End If
        ' This caption is set by the 1 al 3 import menu and must match its literal exactly.
        If chk_Guardar.Text = "Guardar Todo Parcial" Then
            Call VERIFICADOR_CALIFICACIONES1al3()
            'MODIFICANDO VARIOS PARCIALES
            If txt_Parciales.Text = "PARCIAL 3" Then
                'Verificar su asistencia de cada parcial
                If txt_asistencia3.Text = "" Then txt_asistencia3.Text = 0
                Call TotalAsistenciasParcial3()
                'Modificando los datos del parcial 1
                Call MODIFICANDO_Calificaciones_PARCIAL1al3()

            End If
        End If
L0:
        'Actualizar Base de datos y los Dataset
        Me.Maestros_V_SemestreTableAdapter.Fill(Me.MtDataSet.Maestros_V_Semestre)
        Me.Maestros_III_SemestreTableAdapter.Fill(Me.MtDataSet.Maestros_III_Semestre)
        Me.Maestros_I_SemestreTableAdapter.Fill(Me.MtDataSet.Maestros_I_Semestre)
        Me.AsistenciasTableAdapter.Fill(Me.MtDataSet.Asistencias)
        'Llenar conexiones
        Call INICIARCONEXION()
        'Llenar el datagridview
        Call LLENADO_POR_MATERIA()
        'Llenado de totales 
        Label15.Text = AlumnosDataGridView.Rows.Count
        Label16.Text = Maestros_I_SemestreDataGridView.Rows.Count
        Label17.Text = Maestros_III_SemestreDataGridView.Rows.Count
        Label18.Text = Maestros_V_SemestreDataGridView.Rows.Count
        'Colocar normal
L1:
        ' This is reached after a save. It locks the inputs, unchecks the save box and returns the
        ' save mode to "Guardar", so a multi-period mode lasts for one save only.
        btn_Guardar.Enabled = False
        chk_Guardar.CheckState = CheckState.Unchecked
        chk_Guardar.Text = "Guardar"
        ' Export and print become available only after a save.
        btn_Exportar.Enabled = True
        btn_ImpFormato.Enabled = True
        TB_LISTAS.Enabled = False
        txt_asistencia1.Enabled = False
        txt_asistencia2.Enabled = False
        txt_asistencia3.Enabled = False
        ' CARGARRRR
        If txt_Parciales.Text = "PARCIAL 3" Then
            ' Attendance for the current period is reloaded after the inputs are locked.
            Call Llenado_AsistenciasIII()
        End If

        If txt_Parciales.Text = "PARCIAL 2" Then
            Call Llenado_AsistenciasII()
        End If
        If txt_Parciales.Text = "PARCIAL 1" Then
            Call Llenado_AsistenciasI()
        End If
        ' Colocar termino

        Call ValidarParcial1y2()
        Exit Sub
L2:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, TITULO)
    End Sub

    Private Sub chk_Mostrar_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Mostrar.CheckedChanged
        'Verificar el estado de la seleccion
        If chk_Mostrar.CheckState = CheckState.Checked Then
            'Llamar a la funcion
            Call Mostrar_Columnas()
        Else
            'llamar la funcion
            Call Ocultar_Columnas()
        End If
    End Sub

    ''' <summary>
    ''' Clearing the attendance boxes fires their TextChanged handlers, which turn "" back into "0".
    ''' The boxes therefore end at 0, not empty.
    ''' </summary>
    Private Sub cbo_MATERIA_TextChanged(sender As Object, e As EventArgs) Handles cbo_MATERIA.TextChanged
        'Verificando si la materia esta vacioa
        If cbo_MATERIA.Text = "" Then
            'Vaciar los textbox
            txt_asistencia1.Text = ""
            txt_asistencia2.Text = ""
            txt_asistencia3.Text = ""
            btn_CargarCalificacion.Enabled = False
        Else
            btn_CargarCalificacion.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Cancel returns to the editing state: lists and attendance boxes are re-enabled, and export
    ''' stays off until the next save.
    ''' </summary>
    Private Sub btn_CANCELAR_Click(sender As Object, e As EventArgs) Handles btn_CANCELAR.Click
        'Llenado
        Call LLENADO_POR_MATERIA()

        'Verificar si su parcial esta en el 3
        If txt_Parciales.Text = "PARCIAL 3" Then Call Llenado_AsistenciasIII()
        'verificar su asistencia del parcial 2
        If txt_Parciales.Text = "PARCIAL 2" Then Call Llenado_AsistenciasII()
        If txt_Parciales.Text = "PARCIAL 1" Then Call Llenado_AsistenciasI()
        'Colocaciones 
        TB_LISTAS.Enabled = True
        btn_Exportar.Enabled = False
        chk_ExportarT.Visible = False
        txt_asistencia1.Enabled = True
        txt_asistencia2.Enabled = True
        txt_asistencia3.Enabled = True
    End Sub

    Private Sub btn_Exportar_Click(sender As Object, e As EventArgs) Handles btn_Exportar.Click
        ' The EXPORTAR routines append to the column boxes, which an import may have filled.
        Call limpiarTextbox()
        Call PREPARARGUARDAR()

        ' Unchecked exports only the current period. Each export is followed by the matching
        ' GUARDAR call.
        If chk_ExportarT.CheckState = CheckState.Unchecked Then
            If txt_Parciales.Text = "PARCIAL 1" Then
                Call EXPORTAR_DATOS1Parcial()
                Call GUARDAR_DATOS1Parcial()
            ElseIf txt_Parciales.Text = "PARCIAL 2" Then
                Call EXPORTAR_DATOS2Parciales()
                Call GUARDAR_DATOS2Parciales()
            ElseIf txt_Parciales.Text = "PARCIAL 3" Then
                Call EXPORTAR_DATOS3Parciales()
                Call GUARDAR_DATOS3Parciales()
            End If

        ElseIf chk_ExportarT.CheckState = CheckState.Checked And chk_ExportarT.Text = "Exportar 1 y 2" Then
            If txt_Parciales.Text = "PARCIAL 2" Then
                Call EXPORTAR_DATOS2Parciales()
                Call GUARDAR_DATOS1y2Parciales()
            End If
            'EXPORTANDO LOS PARCIALES 1 2 Y 3
        ElseIf chk_ExportarT.CheckState = CheckState.Checked And chk_ExportarT.Text = "Exportar Todo" Then
            If txt_Parciales.Text = "PARCIAL 3" Then
                Call EXPORTAR_DATOS3Parciales()
                Call GUARDAR_DATOS1al3Parciales()
            Else

            End If
        Else


        End If
L0:
        ' Export is disabled again after running, so the data must be saved before the next
        ' export.
        btn_Exportar.Enabled = False
        chk_ExportarT.Enabled = False
        chk_ExportarT.Checked = False

        TB_LISTAS.Enabled = True
        txt_asistencia1.Enabled = True
        txt_asistencia2.Enabled = True
        txt_asistencia3.Enabled = True
    End Sub

    Private Sub btn_Seleccionar_Click(sender As Object, e As EventArgs) Handles btn_Seleccionar.Click
        ' An error during import jumps to the backup check at L0 instead of stopping.
        On Error GoTo L0
        'Borrar el contenido del textbox
        Call limpiarTextbox()

        'Seleccionar archivo
        Call Buscar_Datos()

        'IMPORTAR LOS DATOS
        If Me.txt_Parciales.Text = "PARCIAL 1" Then
            'Llamar a la funcion
            Call DATOS_IMPORTAR1Parcial()
            'CALCULAR PROMEDIOS
            Call PromedioGeneralCalificacion1ParcialImp()
            'CARGAR DATAGRIDVIEW
            Call CARGAR_DATAGRIDVIEW()
        ElseIf Me.txt_Parciales.Text = "PARCIAL 2" Then
            Call DATOS_IMPORTAR2Parciales()
            Call PromedioGeneralCalificacion2PARCIALImp()
            Call CARGAR_DATAGRIDVIEW2()
        ElseIf Me.txt_Parciales.Text = "PARCIAL 3" Then
            Call DATOS_IMPORTAR3Parciales()
            Call PromedioGeneralCalificacion3PARCIALImp()
            Call CARGAR_DATAGRIDVIEW3()
        ElseIf Me.txt_Parciales.Text = "NO DISPONIBLE" Then
            ' "NO DISPONIBLE" leaves before the backup check. Any other unmatched period falls
            ' through to it.
            Exit Sub
        End If

L0:
        Dim Mensaje As String
        ' When a file was chosen but its group, teacher or subject differs from the current
        ' selection, it is another class's backup. The grid is refilled, a warning is shown and
        ' the boxes are cleared. A full match returns with the import kept.
        If OpenFileTXT.FileName <> "" Then
            If cbo_GRUPO.Text = txt_GRUPO.Text And cbo_Docente.Text = txt_Docente.Text And cbo_MATERIA.Text = txt_MATERIA.Text Then
                Exit Sub
            End If
            btn_Guardar.Enabled = False
            'Llenado del datagridview antes de pasar a la siguiente seleccion
            Call LLENADO_POR_MATERIA()

            Mensaje = "Esta copia de seguridad es del Maestros: " + txt_Docente.Text +
                " del Grupo: " + txt_GRUPO.Text +
                " y la Materia: " + txt_MATERIA.Text
            MsgBox(Mensaje, vbExclamation, TITULO)
            Call limpiarTextbox()
        End If
    End Sub

    Private Sub chk_Guardar_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Guardar.CheckedChanged
        If chk_Guardar.CheckState = CheckState.Checked Then
            btn_Guardar.Enabled = True
        Else
            btn_Guardar.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Every edit is forced into 0–100. Empty becomes 0, and setting Text re-enters this handler
    ''' once with "0", which passes.
    ''' </summary>
    Private Sub txt_asistencia1_TextChanged(sender As Object, e As EventArgs) Handles txt_asistencia1.TextChanged
        On Error GoTo L0
        'Verificar si el textbox esta vacio
        If txt_asistencia1.Text = "" Then
            txt_asistencia1.Text = 0
            txt_asistencia1.SelectAll()
        End If
        ' With implicit conversion the text is compared as a number, so "95.5" passes and "150"
        ' fails. Non-numeric text raises an error that On Error sends to L0 inside the Else,
        ' giving the same reset and message.
        If txt_asistencia1.Text >= 0 And txt_asistencia1.Text <= 100 Then
        Else
L0:
            txt_asistencia1.Text = 0
            MsgBox("El valor debe ser numerico", vbExclamation, TITULO)
            txt_asistencia1.SelectAll()
        End If
        'Sumar calificaciones 
        Call suma_calif()
    End Sub

    Private Sub txt_asistencia2_TextChanged(sender As Object, e As EventArgs) Handles txt_asistencia2.TextChanged
        On Error GoTo L0
        'Verificar si el textbox esta vacio
        If txt_asistencia2.Text = "" Then
            txt_asistencia2.Text = 0
            txt_asistencia2.SelectAll()
        End If
        If txt_asistencia2.Text >= 0 And txt_asistencia2.Text <= 100 Then
        Else
L0:
            txt_asistencia2.Text = 0
            MsgBox("El valor debe ser numerico", vbExclamation, TITULO)
            txt_asistencia2.SelectAll()
        End If
        'Sumar calificaciones 
        Call suma_calif()
    End Sub

    Private Sub txt_asistencia3_TextChanged(sender As Object, e As EventArgs) Handles txt_asistencia3.TextChanged
        On Error GoTo L0
        'Verificar si el textbox esta vacio
        If txt_asistencia3.Text = "" Then
            txt_asistencia3.Text = 0
            txt_asistencia3.SelectAll()
        End If
        If txt_asistencia3.Text >= 0 And txt_asistencia3.Text <= 100 Then
        Else
L0:
            txt_asistencia3.Text = 0
            MsgBox("El valor debe ser numerico", vbExclamation, TITULO)
            txt_asistencia3.SelectAll()
        End If
        'Sumar calificaciones 
        Call suma_calif()
    End Sub
#End Region

#Region "MENU STRIP"
    Private Sub mn_Importar1_Click(sender As Object, e As EventArgs) Handles mn_Importar1.Click
        On Error GoTo L0
        'Colocar el el cursos en el primer elemeto de la columna 
        DGV_CALIFICACIONALUMNOS.CurrentCell = DGV_CALIFICACIONALUMNOS.Rows.Item(0).Cells(0)

        Call limpiarTextbox()
        Call Buscar_Datos()

        'IMPORTAR LOS DATOS
        Call DATOS_IMPORTAR1Parcial()
        ' Averages and the grid are loaded only when textParciales equals the period shown in
        ' txt_Parciales.
        If textParciales = txt_Parciales.Text Then
            'CALCULAR PROMEDIOS
            Call PromedioGeneralCalificacion1ParcialImp()
            'CARGAR DATAGRIDVIEW
            Call CARGAR_DATAGRIDVIEW()
        End If
L0:
        Dim Mensaje As String
        If OpenFileTXT.FileName <> "" Then
            If cbo_GRUPO.Text = txt_GRUPO.Text And cbo_Docente.Text = txt_Docente.Text And cbo_MATERIA.Text = txt_MATERIA.Text Then
                Exit Sub
            End If
            btn_Guardar.Enabled = False
            'Llenado del datagridview antes de pasar a la siguiente seleccion
            Call LLENADO_POR_MATERIA()

            Mensaje = "Esta copia de seguridad es del Maestros: " + txt_Docente.Text +
                " del Grupo: " + txt_GRUPO.Text +
                " y la Materia: " + txt_MATERIA.Text
            MsgBox(Mensaje, vbExclamation, TITULO)
            Call limpiarTextbox()
        End If
    End Sub

    Private Sub mn_importar2_Click(sender As Object, e As EventArgs) Handles mn_importar2.Click
        On Error GoTo L0
        'Colocar el el cursos en el primer elemeto de la columna 
        DGV_CALIFICACIONALUMNOS.CurrentCell = DGV_CALIFICACIONALUMNOS.Rows.Item(0).Cells(0)
        Call limpiarTextbox()
        Call Buscar_Datos()

        'IMPORTAR LOS DATOS
        Call DATOS_IMPORTAR2Parciales()
        If textParciales = txt_Parciales.Text Then
            'CALCULAR PROMEDIOS
            Call PromedioGeneralCalificacion2PARCIALImp()
            'CARGAR DATAGRIDVIEW
            Call CARGAR_DATAGRIDVIEW2()
            ' Importing period 2 puts the save back into single-period mode.
            chk_Guardar.Text = "Guardar"

        End If
L0:
        Dim Mensaje As String
        If OpenFileTXT.FileName <> "" Then
            If cbo_GRUPO.Text = txt_GRUPO.Text And cbo_Docente.Text = txt_Docente.Text And cbo_MATERIA.Text = txt_MATERIA.Text Then
                Exit Sub
            End If
            btn_Guardar.Enabled = False
            'Llenado del datagridview antes de pasar a la siguiente seleccion
            Call LLENADO_POR_MATERIA()

            Mensaje = "Esta copia de seguridad es del Maestros: " + txt_Docente.Text +
                " del Grupo: " + txt_GRUPO.Text +
                " y la Materia: " + txt_MATERIA.Text
            MsgBox(Mensaje, vbExclamation, TITULO)

            Call limpiarTextbox()
        End If
    End Sub

    Private Sub mn_importar3_Click(sender As Object, e As EventArgs) Handles mn_importar3.Click
        On Error GoTo L0
        'Colocar el el cursos en el primer elemeto de la columna 
        DGV_CALIFICACIONALUMNOS.CurrentCell = DGV_CALIFICACIONALUMNOS.Rows.Item(0).Cells(0)

        Call limpiarTextbox()
        Call Buscar_Datos()

        'IMPORTAR LOS DATOS
        Call DATOS_IMPORTAR3Parciales()
        If textParciales = txt_Parciales.Text Then
            'CALCULAR PROMEDIOS
            Call PromedioGeneralCalificacion3PARCIALImp()
            'CARGAR DATAGRIDVIEW
            Call CARGAR_DATAGRIDVIEW3()
        End If
L0:
        Dim Mensaje As String
        If OpenFileTXT.FileName <> "" Then
            If cbo_GRUPO.Text = txt_GRUPO.Text And cbo_Docente.Text = txt_Docente.Text And cbo_MATERIA.Text = txt_MATERIA.Text Then
                Exit Sub
            End If

            btn_Guardar.Enabled = False
            'Llenado del datagridview antes de pasar a la siguiente seleccion
            Call LLENADO_POR_MATERIA()

            Mensaje = "Esta copia de seguridad es del Maestros: " + txt_Docente.Text +
                " del Grupo: " + txt_GRUPO.Text +
                " y la Materia: " + txt_MATERIA.Text
            MsgBox(Mensaje, vbExclamation, TITULO)
            Call limpiarTextbox()
        End If
    End Sub

    Private Sub chk_ExportarT_CheckedChanged(sender As Object, e As EventArgs) Handles chk_ExportarT.CheckedChanged
        If chk_ExportarT.Text = "Exportar Todo" And chk_ExportarT.CheckState = CheckState.Checked Then
            btn_Exportar.Text = "Exportar Todo"
            'Evaluando con el segundo chk
        ElseIf chk_ExportarT.Text = "Exportar 1 y 2" And chk_ExportarT.CheckState = CheckState.Checked Then
            btn_Exportar.Text = "Exportar 1 y 2"
        Else
            btn_Exportar.Text = "Exportar"
        End If
    End Sub

    Private Sub mn_importar1y2_Click(sender As Object, e As EventArgs) Handles mn_importar1y2.Click
        On Error GoTo L0
        'Colocar el el cursos en el primer elemeto de la columna 
        DGV_CALIFICACIONALUMNOS.CurrentCell = DGV_CALIFICACIONALUMNOS.Rows.Item(0).Cells(0)
        Call limpiarTextbox()
        ' The 1 y 2 import uses Buscar_Datos1y2 and OpenFileTXT2, so the backup check below
        ' reads OpenFileTXT2.
        Call Buscar_Datos1y2()
        'IMPORTAR LOS DATOS
        Call DATOS_IMPORTAR1y2Parciales()
        If textParciales = txt_Parciales.Text Then
            'CALCULAR PROMEDIOS
            Call PromedioGeneralCalificacion1y2PARCIALImp()
            'CARGAR DATAGRIDVIEW
            Call CARGAR_DATAGRIDVIEW1y2()
            ' This caption selects the combined save branch in btn_Guardar_Click.
            chk_Guardar.Text = "Guardar Parcial 1 y 2"
        End If
L0:
        Dim Mensaje As String
        If OpenFileTXT2.FileName <> "" Then
            If cbo_GRUPO.Text = txt_GRUPO.Text And cbo_Docente.Text = txt_Docente.Text And cbo_MATERIA.Text = txt_MATERIA.Text Then
                Exit Sub
            End If
            btn_Guardar.Enabled = False
            'Llenado del datagridview antes de pasar a la siguiente seleccion
            Call LLENADO_POR_MATERIA()
            Mensaje = "Esta copia de seguridad es del Maestros: " + txt_Docente.Text +
                " del Grupo: " + txt_GRUPO.Text +
                " y la Materia: " + txt_MATERIA.Text
            MsgBox(Mensaje, vbExclamation, TITULO)
            Call limpiarTextbox()
        End If
    End Sub

    Private Sub mn_importar1al3_Click(sender As Object, e As EventArgs) Handles mn_importar1al3.Click
        On Error GoTo L0
        'Colocar el el cursos en el primer elemeto de la columna 
        DGV_CALIFICACIONALUMNOS.CurrentCell = DGV_CALIFICACIONALUMNOS.Rows.Item(0).Cells(0)
        Call limpiarTextbox()
        Call Buscar_Datos1al3()
        'IMPORTAR LOS DATOS
        Call DATOS_IMPORTAR1al3Parciales()
        If textParciales = txt_Parciales.Text Then
            'CALCULAR PROMEDIOS
            Call PromedioGeneralCalificacion1al3PARCIALImp()
            'CARGAR DATAGRIDVIEW
            Call CARGAR_DATAGRIDVIEW1al3()
            ' This caption selects the periods 1 to 3 branch in btn_Guardar_Click.
            chk_Guardar.Text = "Guardar Todo Parcial"
        End If
L0:
        Dim Mensaje As String
        If OpenFileTXT3.FileName <> "" Then
            If cbo_GRUPO.Text = txt_GRUPO.Text And cbo_Docente.Text = txt_Docente.Text And cbo_MATERIA.Text = txt_MATERIA.Text Then
                Exit Sub
            End If
            btn_Guardar.Enabled = False
            'Llenado del datagridview antes de pasar a la siguiente seleccion
            Call LLENADO_POR_MATERIA()
            Mensaje = "Esta copia de seguridad es del Maestros: " + txt_Docente.Text +
                " del Grupo: " + txt_GRUPO.Text +
                " y la Materia: " + txt_MATERIA.Text
            MsgBox(Mensaje, vbExclamation, TITULO)
            Call limpiarTextbox()
        End If
    End Sub

    Private Sub MN_About_Click(sender As Object, e As EventArgs) Handles MN_About.Click
        Acerca_de.Show()
    End Sub

    ''' <summary>
    ''' End terminates the process at once, without raising the forms' closing events.
    ''' </summary>
    Private Sub MN_Salir_Click(sender As Object, e As EventArgs) Handles MN_Salir.Click
        End
    End Sub

    Private Sub btn_ImpFormato_Click(sender As Object, e As EventArgs) Handles btn_ImpFormato.Click
        'Condicionando 
        If txt_Parciales.Text = "PARCIAL 1" Then
            'Llamando la función
            Call LlenarTablaParcial1()
            'Llamar funcion
            Call LlenandoTextboxResumido()
            ' The table and summary boxes are filled before printing because the print uses them.
            Call Imprimir_1Parcial()
            ' Printing is disabled after one print until the next save enables it again.
            btn_ImpFormato.Enabled = False
        ElseIf txt_Parciales.Text = "PARCIAL 2" Then

            Call LlenarTablaParcial2()
            'Llamar funcion
            Call LlenandoTextboxResumido2()
            Call Imprimir_2Parcial()
            btn_ImpFormato.Enabled = False
        ElseIf txt_Parciales.Text = "PARCIAL 3" Then

            Call LlenarTablaParcial3()
            'Llamar funcion
            Call LlenandoTextboxResumido3()
            Call Imprimir_3Parcial()
            btn_ImpFormato.Enabled = False
        Else

        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        'abrir enlace
        Try
            ' Process.Start with a URL opens it in the default browser. Any failure is ignored
            ' without a message.
            System.Diagnostics.Process.Start("http://escuela.example/")
        Catch
            Exit Sub

        End Try
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        'abrir enlace
        Try
            System.Diagnostics.Process.Start("https://www.gob.mx/nuevomodeloeducativo")
        Catch
            Exit Sub
        End Try
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        'abrir enlace
        Try
            System.Diagnostics.Process.Start("http://desarrollador.example/")
        Catch
            Exit Sub
        End Try
    End Sub

    Private Sub mn_fechas_Click(sender As Object, e As EventArgs) Handles mn_fechas.Click
        Fechas_Calificacion.Show()
        ' The date form is shown before this form closes.
        Me.Close()
    End Sub

    Private Sub CambiarFechasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CambiarFechasToolStripMenuItem.Click
        Fechas_Calificacion.Show()
        Me.Close()
    End Sub
#End Region

End Class
