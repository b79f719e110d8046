' Loads the grade tables at startup, decides from today's date which term ("parcial") is open, and
' chains the semester, group, teacher and subject combo boxes so each pick clears everything below
' it. Picking a subject fills the grade grid, loads that term's attendance and turns on that
' term's import menus. The LlenarTablaParcial routines copy columns of DGV_CALIFICACIONALUMNOS
' into per-term grids, and the LlenandoTextboxResumido routines flatten those grids into ListBox2.
' The Validar routines scan matching cbo_* item lists to decide whether chk_ExportarT is enabled,
' and the GUARDAR routines write the txt_* values as one dash-joined record.
Imports System.Data.OleDb
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Empties every txt_* field and the item lists of the cbo_* columns that the Validar routines
    ''' read by index. cbo_GRUPO, cbo_Docente and cbo_MATERIA keep their items; only the matching
    ''' text boxes are cleared.
    ''' </summary>
    Private Sub limpiarTextbox()
        txt_NumC.Text = ""
        txt_NControlC.Text = ""
        txt_NombreC.Text = ""
        txt_PParcialC.Text = ""
        txt_APParcialC.Text = ""
        txt_SParcialC.Text = ""
        txt_ASParcialC.Text = ""
        txt_TParcialC.Text = ""
        txt_ATParcialC.Text = ""
        txt_PromedioGC.Text = ""
        txt_AsistenciaGC.Text = ""
        txt_GRUPO.Text = ""
        txt_Docente.Text = ""
        txt_MATERIA.Text = ""
        cbo_NumC.Items.Clear()
        cbo_NControlC.Items.Clear()
        cbo_NombreC.Items.Clear()
        cbo_PParcialC.Items.Clear()
        cbo_APParcialC.Items.Clear()
        cbo_SParcialC.Items.Clear()
        cbo_ASParcialC.Items.Clear()
        cbo_TParcialC.Items.Clear()
        cbo_ATParcialC.Items.Clear()
        cbo_PromedioGC.Items.Clear()
        cbo_AsistenciaGC.Items.Clear()
    End Sub


    ''' <summary>
    ''' Acts on the shared Usuario flag. When it is True, it clears the grid and the subject list,
    ''' filters by teacher and group, and rebuilds the subjects from the I, III and V semester
    ''' filters. When it is False, it only shows the password message.
    ''' </summary>
    Sub USUARIOCORRECTO()
        If Usuario = True Then

            DGV_CALIFICACIONALUMNOS.Rows.Clear()
            cbo_MATERIA.Items.Clear()
            cbo_MATERIA.Text = ""

            Busqueda_Filtro_DocenteYGrupo()
            ' Clears the subject list a second time, after the teacher-and-group filter, so the
            ' three FILTRO_MATERIAS calls start from an empty list.
            cbo_MATERIA.Items.Clear()

            FILTRO_MATERIAS_I()
            FILTRO_MATERIAS_III()
            FILTRO_MATERIAS_V()
            btn_Guardar.Enabled = False
        Else
            MsgBox("La Contraseña es Incorrecta", MsgBoxStyle.Exclamation, TITULO)
        End If
    End Sub

    ''' <summary>
    ''' Adds only the visible attendance boxes, and the three-box case is tested first. With boxes 1
    ''' and 2 visible, box 3 hidden and values 12 and 10, the total is 22. If box 1 is hidden,
    ''' nothing is written. Under On Error Resume Next, a box that CDbl cannot convert skips the
    ''' whole assignment, so the total keeps its earlier value.
    ''' </summary>
    Private Sub suma_calif()
        On Error Resume Next
        If txt_asistencia1.Visible = True And txt_asistencia2.Visible = True And txt_asistencia3.Visible = True Then
            ''''''''''''''=suma asistencia
            txt_AsistenciaGral.Text = CDbl(txt_asistencia1.Text) + CDbl(txt_asistencia2.Text) + CDbl(txt_asistencia3.Text)

        ElseIf txt_asistencia1.Visible = True And txt_asistencia2.Visible = True Then
            txt_AsistenciaGral.Text = CDbl(txt_asistencia1.Text) + CDbl(txt_asistencia2.Text)
        ElseIf txt_asistencia1.Visible = True Then
            txt_AsistenciaGral.Text = CDbl(txt_asistencia1.Text)
        End If

    End Sub


    ''' <summary>
    ''' Counts blank entries in the first- and second-term grade and attendance lists, reading every
    ''' list at each index of cbo_NumC. The lists must therefore be parallel and at least as long as
    ''' cbo_NumC. For 30 students with one missing second-term grade, VALIDADOR is 1 and export
    ''' stays off. With no students the loop never runs, so export turns on.
    ''' </summary>
    Private Sub ValidarParcial1y2()
        On Error GoTo e

        Dim VALIDADOR As Integer = 0
        For N = 0 To cbo_NumC.Items.Count - 1

            If cbo_PParcialC.Items.Item(N) <> "" Then
            Else
                VALIDADOR = VALIDADOR + 1
            End If
            If cbo_APParcialC.Items.Item(N) <> "" Then
            Else
                VALIDADOR = VALIDADOR + 1
            End If
            If cbo_SParcialC.Items.Item(N) <> "" Then
            Else
                VALIDADOR = VALIDADOR + 1
            End If
            If cbo_ASParcialC.Items.Item(N) <> "" Then
            Else
                VALIDADOR = VALIDADOR + 1
            End If

        Next
        If VALIDADOR = 0 Then
            chk_ExportarT.Enabled = True
        Else
' Errors land on this label inside the Else branch, so any failure while reading the lists also
' leaves export disabled.
e:
            chk_ExportarT.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Writes a single record: the number, control number, name, the two terms' grades and
    ''' attendances, group, teacher and subject, joined with "-" and ending in "-PARCIAL 2". Write
    ''' puts the whole string in quotes.
    ''' </summary>
    Private Sub GUARDAR_DATOS1y2Parciales()
        On Error GoTo e
        ' A cancelled dialog writes nothing. An error from FileOpen or Write jumps to e, which
        ' closes the file and shows the error.
        If SaveFileDialog2.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' OpenMode.Output creates the file or replaces what it held. File number 1 is also used by
        ' the three-term save, so the two saves must not be open at the same time.
        FileOpen(1, SaveFileDialog2.FileName, OpenMode.Output)
        Write(1, txt_NumC.Text & "-" & txt_NControlC.Text & "-" & txt_NombreC.Text & "-" & txt_PParcialC.Text & "-" & txt_APParcialC.Text & "-" & txt_SParcialC.Text & "-" & txt_ASParcialC.Text & "-" & txt_GRUPO.Text & "-" & txt_Docente.Text & "-" & txt_MATERIA.Text & "-PARCIAL 2")
        FileClose(1)
        Exit Sub
e:
        FileClose(1)
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, TITULO)
    End Sub

    Private Sub ValidarParcial1al3()
        On Error GoTo e

        Dim VALIDADOR As Integer = 0
        For N = 0 To cbo_NumC.Items.Count - 1

            If cbo_PParcialC.Items.Item(N) <> "" Then
            Else
                VALIDADOR = VALIDADOR + 1
            End If
            If cbo_APParcialC.Items.Item(N) <> "" Then
            Else
                VALIDADOR = VALIDADOR + 1
            End If
            If cbo_SParcialC.Items.Item(N) <> "" Then
            Else
                VALIDADOR = VALIDADOR + 1
            End If
            If cbo_ASParcialC.Items.Item(N) <> "" Then
            Else
                VALIDADOR = VALIDADOR + 1
            End If
            If cbo_TParcialC.Items.Item(N) <> "" Then
            Else
                VALIDADOR = VALIDADOR + 1
            End If
            If cbo_ATParcialC.Items.Item(N) <> "" Then
            Else
                VALIDADOR = VALIDADOR + 1
            End If

        Next
        If VALIDADOR = 0 Then
            chk_ExportarT.Enabled = True
        Else
e:
            chk_ExportarT.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Works like the two-term save, with the third-term grade and attendance placed before the
    ''' group and the record ending in "-PARCIAL 3". Cancelling the dialog writes nothing, and an
    ''' error closes file 1 and shows the message.
    ''' </summary>
    Private Sub GUARDAR_DATOS1al3Parciales()
        On Error GoTo e
        If SaveFileDialog3.ShowDialog() <> DialogResult.OK Then Exit Sub
        FileOpen(1, SaveFileDialog3.FileName, OpenMode.Output)
        Write(1, txt_NumC.Text & "-" & txt_NControlC.Text & "-" & txt_NombreC.Text & "-" & txt_PParcialC.Text & "-" & txt_APParcialC.Text & "-" & txt_SParcialC.Text & "-" & txt_ASParcialC.Text & "-" & txt_TParcialC.Text & "-" & txt_ATParcialC.Text & "-" & txt_GRUPO.Text & "-" & txt_Docente.Text & "-" & txt_MATERIA.Text & "-PARCIAL 3")
        FileClose(1)
        Exit Sub
e:
        FileClose(1)
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, TITULO)
    End Sub

    ''' <summary>
    ''' Flattens DGV_Parcial1 row by row, one ListBox2 item per cell. With 30 rows of the 8 values
    ''' that LlenarTablaParcial1 adds, the list holds 240 items and the label shows "240 Lineas".
    ''' </summary>
    Private Sub LlenandoTextboxResumido()

        ListBox2.Items.Clear()
        For N = 0 To DGV_Parcial1.Rows.Count - 1
            On Error Resume Next
            For N2 = 0 To DGV_Parcial1.Rows.Item(N).Cells.Count - 1

                ' Resetting before each read matters because of On Error Resume Next: a read that
                ' fails leaves TEXTOS2 as "". The cell still adds one item, so every later cell
                ' keeps its position.
                TEXTOS2 = ""
                TEXTOS2 = (DGV_Parcial1.Rows.Item(N).Cells.Item(N2).Value)
                ' A blank cell adds an empty item rather than being skipped, so the item count
                ' always equals rows times cells.
                If (TEXTOS2 = "") Then
                    ListBox2.Items.Add("")
                Else
                    ListBox2.Items.Add(TEXTOS2)
                End If
            Next
        Next
        lbl_Lineas.Text = ListBox2.Items.Count & " Lineas"
    End Sub
    ''' <summary>
    ''' Flattens DGV_Parcial2 the same way; that grid gets 10 values per row from
    ''' LlenarTablaParcial2.
    ''' </summary>
    Private Sub LlenandoTextboxResumido2()

        ListBox2.Items.Clear()
        For N = 0 To DGV_Parcial2.Rows.Count - 1
            On Error Resume Next
            For N2 = 0 To DGV_Parcial2.Rows.Item(N).Cells.Count - 1

                TEXTOS2 = ""
                TEXTOS2 = (DGV_Parcial2.Rows.Item(N).Cells.Item(N2).Value)
                If (TEXTOS2 = "") Then
                    ListBox2.Items.Add("")
                Else
                    ListBox2.Items.Add(TEXTOS2)
                End If
            Next
        Next
        lbl_Lineas.Text = ListBox2.Items.Count & " Lineas"
    End Sub
    ''' <summary>
    ''' Flattens DGV_Parcial3 the same way; that grid gets 12 values per row from
    ''' LlenarTablaParcial3.
    ''' </summary>
    Private Sub LlenandoTextboxResumido3()

        ListBox2.Items.Clear()
        For N = 0 To DGV_Parcial3.Rows.Count - 1
            On Error Resume Next
            For N2 = 0 To DGV_Parcial3.Rows.Item(N).Cells.Count - 1

                TEXTOS2 = ""
                TEXTOS2 = (DGV_Parcial3.Rows.Item(N).Cells.Item(N2).Value)
                If (TEXTOS2 = "") Then
                    ListBox2.Items.Add("")
                Else
                    ListBox2.Items.Add(TEXTOS2)
                End If
            Next
        Next
        lbl_Lineas.Text = ListBox2.Items.Count & " Lineas"
    End Sub

    ''' <summary>
    ''' Rebuilds DGV_Parcial1 from the main grade grid, copying source columns 0, 2 to 5 and 10 to
    ''' 12 in that order. Source column 1 is never copied to any per-term grid.
    ''' </summary>
    Private Sub LlenarTablaParcial1()

        DGV_Parcial1.Rows.Clear()

        For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1

            DGV_Parcial1.Rows.Add(New Object() {DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(0).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(2).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(3).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(4).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(5).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(10).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(11).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(12).Value})
        Next
    End Sub
    ''' <summary>
    ''' Copies the same columns as term 1, with source columns 6 and 7 added before column 10.
    ''' </summary>
    Private Sub LlenarTablaParcial2()

        DGV_Parcial2.Rows.Clear()
        For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1

            DGV_Parcial2.Rows.Add(New Object() {DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(0).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(2).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(3).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(4).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(5).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(6).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(7).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(10).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(11).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(12).Value})
        Next
    End Sub
    ''' <summary>
    ''' Copies source columns 6 through 9 in addition, so every column except 1 is copied in its
    ''' original order.
    ''' </summary>
    Private Sub LlenarTablaParcial3()

        DGV_Parcial3.Rows.Clear()
        For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1

            DGV_Parcial3.Rows.Add(New Object() {DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(0).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(2).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(3).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(4).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(5).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(6).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(7).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(8).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(9).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(10).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(11).Value, _
            DGV_CALIFICACIONALUMNOS.Rows.Item(N).Cells.Item(12).Value})
        Next
    End Sub

    ''' <summary>
    ''' Fills the dataset tables before anything else. The row-count labels further down read the
    ''' bound grids, and the date check reads Fecha_ParcialesDataGridView, so both need the data
    ''' already loaded.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AsistenciasTableAdapter.Fill(Me.MtDataSet.Asistencias)
        Me.Fecha_ParcialesTableAdapter.Fill(Me.MtDataSet.Fecha_Parciales)
        Me.Maestros_V_SemestreTableAdapter.Fill(Me.MtDataSet.Maestros_V_Semestre)
        Me.Maestros_III_SemestreTableAdapter.Fill(Me.MtDataSet.Maestros_III_Semestre)
        Me.Maestros_I_SemestreTableAdapter.Fill(Me.MtDataSet.Maestros_I_Semestre)
        Me.AlumnosTableAdapter.Fill(Me.MtDataSet.Alumnos)
        TITULO = "Marco Ruiz Control Calificaciones"

        INICIARCONEXION()
        LlenadoCBOS()
        FiltroSEMESTRE()
        LlenandoAutocompletar()
        Label15.Text = AlumnosDataGridView.Rows.Count
        Label16.Text = Maestros_I_SemestreDataGridView.Rows.Count
        Label17.Text = Maestros_III_SemestreDataGridView.Rows.Count
        Label18.Text = Maestros_V_SemestreDataGridView.Rows.Count
        ' The quoted slashes make the separator "/" under any culture. The term check compares
        ' this text to the stored dates as plain strings, so both must use the same format.
        lbl_Fecha.Text = UCase(Date.Now.ToString("dd'/'MM'/'yyyy"))
        Fecha = UCase(Date.Now.ToString("yyyy"))
        ' Fecha + 1 adds numerically, so the school-year box shows the current year, " - ", then
        ' the next year.
        txt_CicloEscolar.Text = Fecha & " - " & Fecha + 1

        ' Today's date is checked against column 0 (Parcial 1), then column 1 and column 2 of
        ' Fecha_Parciales. The first match jumps to siguiente4, so an earlier term wins if a date
        ' appears twice. A blank cell reads as empty text. An error while reading a row jumps to
        ' the next label and skips the rest of that column.
        On Error GoTo Siguiente
        For N = 0 To Fecha_ParcialesDataGridView.Rows.Count - 1
            If "" & Fecha_ParcialesDataGridView.Rows.Item(N).Cells.Item(0).Value = lbl_Fecha.Text Then
                txt_Parciales.Text = "PARCIAL 1"
                ' Each term's menus are shown but disabled here. cbo_MATERIA_SelectedIndexChanged
                ' enables them once a non-empty subject is chosen.
                mn_Importar1.Visible = True
                mn_Importar1.Enabled = False
                GoTo siguiente4
            End If
        Next
Siguiente:
        On Error GoTo siguiente2

        '''''''''''''''4 de marzo de 2014 2 20 AM
        For N = 0 To Fecha_ParcialesDataGridView.Rows.Count - 1
            If "" & Fecha_ParcialesDataGridView.Rows.Item(N).Cells.Item(1).Value = lbl_Fecha.Text Then
                txt_Parciales.Text = "PARCIAL 2"
                mn_importar2.Visible = True
                mn_importar2.Enabled = False
                mn_importar1y2.Visible = True
                mn_importar1y2.Enabled = False
                mn_Import_1.Visible = True
                mn_Import_1.Enabled = False
                chk_ExportarT.Visible = True
                chk_ExportarT.Enabled = False
                chk_ExportarT.Text = "Exportar 1 y 2"
                GoTo siguiente4
            End If
        Next
siguiente2:
        On Error GoTo siguiente3
        For N = 0 To Fecha_ParcialesDataGridView.Rows.Count - 1
            If "" & Fecha_ParcialesDataGridView.Rows.Item(N).Cells.Item(2).Value = lbl_Fecha.Text Then
                txt_Parciales.Text = "PARCIAL 3"
                mn_importar3.Visible = True
                mn_importar3.Enabled = False
                mn_importar1al3.Visible = True
                mn_importar1al3.Enabled = False
                mn_Import_1.Visible = True
                mn_Import_1.Enabled = False
                mn_Import_2.Visible = True
                mn_Import_2.Enabled = False
                chk_ExportarT.Visible = True
                chk_ExportarT.Enabled = False
                chk_ExportarT.Text = "Exportar Todo"
                GoTo siguiente4
            End If
        Next
siguiente3:
        ' Reached when no column holds today's date, or when reading the third column fails. With
        ' this text, none of the term branches in the subject handler run.
        txt_Parciales.Text = "NO DISPONIBLE"
siguiente4:

        Ocultar_Columnas()

        ' Setting Parent to Nothing takes these controls off the form. The objects remain, so
        ' grids such as Fecha_ParcialesDataGridView can still be read by this code.
        T_Alumnos.Parent = Nothing
        T_1SEMESTRE.Parent = Nothing
        T_3SEMESTRE.Parent = Nothing
        T_VSEMESTRE.Parent = Nothing
        TB_Combobox.Parent = Nothing
        F_Parciales.Parent = Nothing
        ImpParcial1.Parent = Nothing
        ImpParcial2.Parent = Nothing
        ImpParcial3.Parent = Nothing
        Assist.Parent = Nothing
        Me.WindowState = FormWindowState.Maximized


        '''''''''''''''''''''''''asistencia
        txt_asistencia1.BackColor = Color.Aquamarine
        txt_asistencia2.BackColor = Color.Coral
        txt_asistencia3.BackColor = Color.IndianRed
        ' If this changes the index, it raises cbo_SEMESTRE_SelectedIndexChanged, which runs the
        ' semester filter for the first entry.
        cbo_SEMESTRE.SelectedIndex = 0
        Me.AutoScroll = True
    End Sub

    ''' <summary>
    ''' Keeps fixed margins from the form's size. At 1366 by 768, TB_LISTAS becomes 1021 by 533 and
    ''' GroupBox1 becomes 371 by 676.
    ''' </summary>
    Private Sub Form1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize


        TB_LISTAS.Width = (Me.Width - 345)
        TB_LISTAS.Height = (Me.Height - 235)
        GroupBox1.Width = (Me.Width - 995)
        GroupBox1.Height = (Me.Height - 92)
    End Sub

    ''' <summary>
    ''' Resets the whole chain under the semester: it clears the grid and the group, teacher and
    ''' subject lists, locks subject, export and cancel, and zeroes the three attendance boxes. Only
    ''' then are Especialidades and the semester filter run.
    ''' </summary>
    Private Sub cbo_SEMESTRE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_SEMESTRE.SelectedIndexChanged
        '    'CODIGO PARA SELECCIONAR SOLO UN SEMESTRE
        DGV_CALIFICACIONALUMNOS.Rows.Clear()
        cbo_GRUPO.Items.Clear()
        cbo_Docente.Items.Clear()
        cbo_MATERIA.Items.Clear()
        cbo_MATERIA.Text = ""

        cbo_MATERIA.Enabled = False
        btn_Exportar.Enabled = False
        btn_CANCELAR.Enabled = False
        chk_Guardar.Visible = False

        cbo_Docente.Text = ""
        Especialidades()

        '''''''''''''''''''''''''''''''asistencia
        txt_asistencia1.Text = 0
        txt_asistencia2.Text = 0
        txt_asistencia3.Text = 0
        Busqueda_Filtro_Semestres()

        btn_Guardar.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs the same reset one level down. The semester is kept, the subject list and teacher text
    ''' are cleared, and Carrera runs before SELECCION_LISTAS.
    ''' </summary>
    Private Sub cbo_GRUPO_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_GRUPO.SelectedIndexChanged
        DGV_CALIFICACIONALUMNOS.Rows.Clear()
        cbo_MATERIA.Items.Clear()
        cbo_MATERIA.Text = ""

        cbo_MATERIA.Enabled = False
        btn_Exportar.Enabled = False
        chk_Guardar.Visible = False
        cbo_Docente.Text = ""
        '''''''''''''''''''''''''''''''asistencia
        txt_asistencia1.Text = 0
        txt_asistencia2.Text = 0
        txt_asistencia3.Text = 0

        Carrera()

        SELECCION_LISTAS()
        btn_Guardar.Enabled = False
        btn_CANCELAR.Enabled = False


    End Sub

    ''' <summary>
    ''' Disables the whole form and opens Validar_Contraseña with Show, so this handler returns at
    ''' once. Nothing here re-enables the form or sets the Usuario flag that USUARIOCORRECTO checks.
    ''' </summary>
    Private Sub cbo_Docente_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_Docente.SelectedIndexChanged
        Me.Enabled = False
        btn_Exportar.Enabled = False
        btn_CANCELAR.Enabled = False
        chk_Guardar.Visible = False
        '    '''''''''''''''''''''''''''''''asistencia
        txt_asistencia1.Text = 0
        txt_asistencia2.Text = 0
        txt_asistencia3.Text = 0

        Validar_Contraseña.Show()
    End Sub

    ''' <summary>
    ''' Branches on the term text set in Form1_Load. Only the open term's attendance box becomes
    ''' editable, and its menus turn on only when a subject is named. In "PARCIAL 2" with a subject
    ''' chosen, mn_importar2, mn_importar1y2 and mn_Import_1 are enabled.
    ''' </summary>
    Private Sub cbo_MATERIA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_MATERIA.SelectedIndexChanged
        LLENADO_POR_MATERIA()

        If txt_Parciales.Text = "PARCIAL 3" Then
            '''''''''''''''''''''''''asistencia
            Llenado_AsistenciasIII()
            txt_asistencia3.ReadOnly = False

            If Not cbo_MATERIA.Text = "" Then
                mn_importar3.Enabled = True
                mn_importar1al3.Enabled = True
                mn_Import_1.Enabled = True
                mn_Import_2.Enabled = True
            Else
                mn_importar3.Enabled = False
                mn_importar1al3.Enabled = False
                mn_Import_1.Enabled = False
                mn_Import_2.Enabled = False
            End If
        End If
        If txt_Parciales.Text = "PARCIAL 2" Then
            '''''''''''''''''''''''''asistencia
            Llenado_AsistenciasII()
            txt_asistencia2.ReadOnly = False

            If Not cbo_MATERIA.Text = "" Then
                mn_importar2.Enabled = True
                mn_importar1y2.Enabled = True
                mn_Import_1.Enabled = True
            Else
                mn_importar2.Enabled = False
                mn_importar1y2.Enabled = False
                mn_Import_1.Enabled = False
            End If
        End If

        If txt_Parciales.Text = "PARCIAL 1" Then
            '''''''''''''''''''''''''asistencia
            Llenado_AsistenciasI()
            txt_asistencia1.ReadOnly = False

            If Not cbo_MATERIA.Text = "" Then
                mn_Importar1.Enabled = True
            Else
                mn_Importar1.Enabled = False
            End If
        End If

        ' Runs for every term, including "NO DISPONIBLE", where none of the branches above ran.
        ' After this, saving stays off while the save checkbox and cancel become available.
        Asistencias_por_Grupo()
        btn_Guardar.Enabled = False
        chk_Guardar.Visible = True
        btn_CANCELAR.Enabled = True

    End Sub

    Private Sub btn_CargarCalificacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CargarCalificacion.Click
        PREPARARGUARDAR()
        VERIFICADOR_CALIFICACIONES()

    End Sub

End Class
