' Code-behind for a Windows Forms school-records screen that reads student and per-semester grade
' data out of four data grids and turns it into picker lists and filtered views. LlenadoCBOS
' copies grid columns into parallel combo boxes. The filter routines then build distinct-value
' lists from those combos or grids by rescanning from the start after each addition.
' Especialidades and Carrera chain semester to group to career text, and the two Busqueda routines
' push one shared filter string, Fil, to all three grade binding sources before showing their
' visible row counts.
Imports System.Data.OleDb
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Copies each grid row into a set of parallel combo boxes, one combo per column, so item index
    ''' N in every combo of a set refers to grid row N. The student grid feeds seven combos from
    ''' columns 0 to 6; each grade grid feeds nineteen combos from columns 0 to 18.
    ''' </summary>
    Private Sub LlenadoCBOS()
        ' Any failing statement, such as an Add whose cell value is Nothing, is skipped and the
        ' loop carries on with the next statement instead of aborting the whole fill.
        On Error Resume Next
        cbo_NumA.Items.Clear()
        cbo_MatriculaA.Items.Clear()
        cbo_NomAlumnoA.Items.Clear()
        cbo_GeneracionA.Items.Clear()
        cbo_SemestreA.Items.Clear()
        cbo_GrupoA.Items.Clear()
        cbo_TurnoA.Items.Clear()
        ' Column order is positional: 0 number, 1 enrolment, 2 name, 3 generation, 4 semester, 5
        ' group, 6 shift. Reordering grid columns would silently swap combo contents.
        For N = 0 To AlumnosDataGridView.RowCount - 1
            cbo_NumA.Items.Add(AlumnosDataGridView.Rows(N).Cells(0).Value)
            cbo_MatriculaA.Items.Add(AlumnosDataGridView.Rows(N).Cells(1).Value)
            cbo_NomAlumnoA.Items.Add(AlumnosDataGridView.Rows(N).Cells(2).Value)
            cbo_GeneracionA.Items.Add(AlumnosDataGridView.Rows(N).Cells(3).Value)
            cbo_SemestreA.Items.Add(AlumnosDataGridView.Rows(N).Cells(4).Value)
            cbo_GrupoA.Items.Add(AlumnosDataGridView.Rows(N).Cells(5).Value)
            cbo_TurnoA.Items.Add(AlumnosDataGridView.Rows(N).Cells(6).Value)
        Next
        ' The total comes from the number combo's item count, not from the grid, so a row whose
        ' first cell failed to add is not counted.
        Label9.Text = "Alumnos en Total " & cbo_NumA.Items.Count
        ' The three grade grids share one 19-column layout, and column 6 is the subject column
        ' that the FILTRO_MATERIAS routines also read. The count labels are not in grid order:
        ' Label11 shows I, Label10 shows III and Label12 shows V.
        For N = 0 To Maestros_I_SemestreDataGridView.RowCount - 1
            cbo_NumAI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(0).Value)
            cbo_MatriculaAI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(1).Value)
            cbo_NomAlumnoAI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(2).Value)
            cbo_SemestreAI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(3).Value)
            cbo_GrupoAI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(4).Value)
            cbo_MaestroAI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(5).Value)
            cbo_MateriaAI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(6).Value)
            cbo_PParcialAI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(7).Value)
            cbo_Asistencia1AI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(8).Value)
            cbo_FPParcialAI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(9).Value)
            cbo_SParcialAI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(10).Value)
            cbo_Asistencia2AI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(11).Value)
            cbo_FSParcialAI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(12).Value)
            cbo_TParcialAI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(13).Value)
            cbo_Asistencia3AI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(14).Value)
            cbo_FTParcialAI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(15).Value)
            cbo_PCalificacionAI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(16).Value)
            cbo_PAsistenciaAI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(17).Value)
            cbo_TurnoAI.Items.Add(Maestros_I_SemestreDataGridView.Rows(N).Cells(18).Value)
        Next
        Label11.Text = "Alumnos en Total " & cbo_NumAI.Items.Count
        For N = 0 To Maestros_III_SemestreDataGridView.RowCount - 1
            cbo_NumAIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(0).Value)
            cbo_MatriculaAIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(1).Value)
            cbo_NomAlumnoAIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(2).Value)
            cbo_SemestreAIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(3).Value)
            cbo_GrupoAIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(4).Value)
            cbo_MaestroAIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(5).Value)
            cbo_MateriaAIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(6).Value)
            cbo_PParcialAIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(7).Value)
            cbo_Asistencia1AIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(8).Value)
            cbo_FPParcialAIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(9).Value)
            cbo_SParcialAIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(10).Value)
            cbo_Asistencia2AIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(11).Value)
            cbo_FSParcialAIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(12).Value)
            cbo_TParcialAIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(13).Value)
            cbo_Asistencia3AIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(14).Value)
            cbo_FTParcialAIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(15).Value)
            cbo_PCalificacionAIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(16).Value)
            cbo_PAsistenciaAIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(17).Value)
            cbo_TurnoAIII.Items.Add(Maestros_III_SemestreDataGridView.Rows(N).Cells(18).Value)
        Next
        Label10.Text = "Alumnos en Total " & cbo_NumAIII.Items.Count
        For N = 0 To Maestros_V_SemestreDataGridView.RowCount - 1
            cbo_NumAV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(0).Value)
            cbo_MatriculaAV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(1).Value)
            cbo_NomAlumnoAV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(2).Value)
            cbo_SemestreAV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(3).Value)
            cbo_GrupoAV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(4).Value)
            cbo_MaestroAV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(5).Value)
            cbo_MateriaAV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(6).Value)
            cbo_PParcialAV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(7).Value)
            cbo_Asistencia1AV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(8).Value)
            cbo_FPParcialAV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(9).Value)
            cbo_SParcialAV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(10).Value)
            cbo_Asistencia2AV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(11).Value)
            cbo_FSParcialAV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(12).Value)
            cbo_TParcialAV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(13).Value)
            cbo_Asistencia3AV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(14).Value)
            cbo_FTParcialAV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(15).Value)
            cbo_PCalificacionAV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(16).Value)
            cbo_PAsistenciaAV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(17).Value)
            cbo_TurnoAV.Items.Add(Maestros_V_SemestreDataGridView.Rows(N).Cells(18).Value)
        Next
        Label12.Text = "Alumnos en Total " & cbo_NumAV.Items.Count
    End Sub

    Private Sub FiltroSEMESTRE()
        On Error Resume Next
        cbo_SEMESTRE.Items.Clear()
        Dim X As Double
        Dim Y As Double
        Dim Xl As Double
        Dim Yl As Double
        Dim XXL As Double
        Dim YYL As Double
        Dim P As Boolean = True

' The target count is re-read here on every restart, so the inner bound YYL always covers the
' items added so far.
Comienzo:
        Xl = cbo_SemestreA.Items.Count
        XXL = Xl - 1
        Yl = cbo_SEMESTRE.Items.Count
        YYL = Yl - 1
        ' When the target is empty, YYL is -1, the inner loop never runs, and P keeps its initial
        ' True, so the first source value is always added.
        For X = 0 To XXL
            For Y = 0 To YYL
                ' Operands are Object, so this is a late-bound value comparison rather than a
                ' reference check.
                If cbo_SemestreA.Items.Item(X) = cbo_SEMESTRE.Items.Item(Y) Then
                    P = False
                    ' Setting the counter to the last index makes Next step past it, ending the
                    ' inner scan early with P left False. Without this, later non-matching items
                    ' would reset P to True and add a duplicate.
                    Y = YYL
                Else
                    P = True
                End If
            Next
            If P = True Then
                cbo_SEMESTRE.Items.Add(cbo_SemestreA.Items.Item(X))
                ' Jumping back recomputes both counts; continuing the For instead would compare
                ' against a stale YYL that omits the item just added.
                GoTo Comienzo
            End If
        Next
    End Sub

    ''' <summary>
    ''' Applies the same restart-scan de-duplication to teacher names, turning cbo_FiltroDocente
    ''' into the distinct list in cbo_Docente.
    ''' </summary>
    Private Sub FILTRO_DOCENTESISEMESTRE()
        On Error Resume Next
        'LEVANTANDO FILTRO DE MAESTROS PARTE I
        cbo_Docente.Items.Clear()
        Dim X As Double
        Dim Y As Double
        Dim Xl As Double
        Dim Yl As Double
        Dim XXL As Double
        Dim YYL As Double
        Dim P As Boolean = True
Comienzo:
        Xl = cbo_FiltroDocente.Items.Count
        XXL = Xl - 1
        Yl = cbo_Docente.Items.Count
        YYL = Yl - 1
        For X = 0 To XXL
            For Y = 0 To YYL
                If cbo_FiltroDocente.Items.Item(X) = cbo_Docente.Items.Item(Y) Then
                    P = False
                    Y = YYL
                Else
                    P = True
                End If
            Next
            If P = True Then
                cbo_Docente.Items.Add(cbo_FiltroDocente.Items.Item(X))
                GoTo Comienzo
            End If
        Next

    End Sub

    ''' <summary>
    ''' Adds the distinct subject values from column 6 of the I-semester grid to cbo_MATERIA. The
    ''' combo is not cleared first, so running this with the III and V versions merges subjects
    ''' across all three grids, skipping any already listed.
    ''' </summary>
    Private Sub FILTRO_MATERIAS_I()
        On Error Resume Next
        Dim X As Double
        Dim Y As Double
        Dim Xl As Double
        Dim Yl As Double
        Dim XXL As Double
        Dim YYL As Double
        Dim P As Boolean = True

Comienzo:
        Xl = Maestros_I_SemestreDataGridView.Rows.Count
        XXL = Xl - 1
        Yl = cbo_MATERIA.Items.Count
        YYL = Yl - 1
        For X = 0 To XXL
            For Y = 0 To YYL
                ' Compares the raw cell value, so a subject counts as a duplicate only when its
                ' stored value compares equal to a combo item.
                If Maestros_I_SemestreDataGridView.Rows(X).Cells(6).Value = cbo_MATERIA.Items.Item(Y) Then
                    P = False
                    Y = YYL
                Else
                    P = True
                End If
            Next
            If P = True Then
                cbo_MATERIA.Items.Add(Maestros_I_SemestreDataGridView.Rows(X).Cells(6).Value)
                GoTo Comienzo
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same merge as the I-semester routine, reading column 6 of the III-semester grid into
    ''' cbo_MATERIA.
    ''' </summary>
    Private Sub FILTRO_MATERIAS_III()
        On Error Resume Next
        Dim X As Double
        Dim Y As Double
        Dim Xl As Double
        Dim Yl As Double
        Dim XXL As Double
        Dim YYL As Double
        Dim P As Boolean = True

Comienzo:
        Xl = Maestros_III_SemestreDataGridView.Rows.Count
        XXL = Xl - 1
        Yl = cbo_MATERIA.Items.Count
        YYL = Yl - 1
        For X = 0 To XXL
            For Y = 0 To YYL
                If Maestros_III_SemestreDataGridView.Rows(X).Cells(6).Value = cbo_MATERIA.Items.Item(Y) Then
                    P = False
                    Y = YYL
                Else
                    P = True
                End If
            Next
            If P = True Then
                cbo_MATERIA.Items.Add(Maestros_III_SemestreDataGridView.Rows(X).Cells(6).Value)
                GoTo Comienzo
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same merge as the I-semester routine, reading column 6 of the V-semester grid into
    ''' cbo_MATERIA.
    ''' </summary>
    Private Sub FILTRO_MATERIAS_V()
        On Error Resume Next
        Dim X As Double
        Dim Y As Double
        Dim Xl As Double
        Dim Yl As Double
        Dim XXL As Double
        Dim YYL As Double
        Dim P As Boolean = True

Comienzo:
        Xl = Maestros_V_SemestreDataGridView.Rows.Count
        XXL = Xl - 1
        Yl = cbo_MATERIA.Items.Count
        YYL = Yl - 1
        For X = 0 To XXL
            For Y = 0 To YYL
                If Maestros_V_SemestreDataGridView.Rows(X).Cells(6).Value = cbo_MATERIA.Items.Item(Y) Then
                    P = False
                    Y = YYL
                Else
                    P = True
                End If
            Next
            If P = True Then
                cbo_MATERIA.Items.Add(Maestros_V_SemestreDataGridView.Rows(X).Cells(6).Value)
                GoTo Comienzo
            End If
        Next
    End Sub

    ''' <summary>
    ''' Replaces the group choices to match the exact semester text and clears any typed group.
    ''' Unrecognised text leaves the group list empty.
    ''' </summary>
    Private Sub Especialidades()
        cbo_GRUPO.Items.Clear()
        cbo_GRUPO.Text = ""
        If cbo_SEMESTRE.Text = "I SEMESTRE" Then
            cbo_GRUPO.Items.Add("1A")
            cbo_GRUPO.Items.Add("1B")
            cbo_GRUPO.Items.Add("1C")
            cbo_GRUPO.Items.Add("1D")
            cbo_GRUPO.Items.Add("MIXTO")
        ElseIf cbo_SEMESTRE.Text = "III SEMESTRE" Then
            cbo_GRUPO.Items.Add("ADMINISTRACION III")
            cbo_GRUPO.Items.Add("ACUACULTURA III")
            cbo_GRUPO.Items.Add("NAVEGACION III")
            cbo_GRUPO.Items.Add("MECANICA III")
            ' III, V and MIXTO also force the shift text, but I SEMESTRE leaves txt_Turno with
            ' whatever value it already had.
            txt_Turno.Text = "MATUTINO"
        ElseIf cbo_SEMESTRE.Text = "V SEMESTRE" Then
            cbo_GRUPO.Items.Add("ADMINISTRACION V")
            cbo_GRUPO.Items.Add("ACUACULTURA V")
            cbo_GRUPO.Items.Add("NAVEGACION V")
            cbo_GRUPO.Items.Add("MECANICA V")
            txt_Turno.Text = "MATUTINO"
        ElseIf cbo_SEMESTRE.Text = "MIXTO" Then
            cbo_GRUPO.Items.Add("MIXTO")
            txt_Turno.Text = "VESPERTINO"
        Else
            cbo_GRUPO.Items.Clear()
            cbo_GRUPO.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Maps the selected group to its career label with independent checks; at most one can match.
    ''' MIXTO or any unlisted group leaves txt_CARRERA unchanged rather than blanking it.
    ''' </summary>
    Private Sub Carrera()
        If cbo_GRUPO.Text = "1A" Then
            txt_CARRERA.Text = "COMPONENTE BASICO"
        End If
        If cbo_GRUPO.Text = "1B" Then
            txt_CARRERA.Text = "COMPONENTE BASICO"
        End If
        If cbo_GRUPO.Text = "1C" Then
            txt_CARRERA.Text = "COMPONENTE BASICO"
        End If
        If cbo_GRUPO.Text = "1D" Then
            txt_CARRERA.Text = "COMPONENTE BASICO"
        End If
        If cbo_GRUPO.Text = "ADMINISTRACION III" Then
            txt_CARRERA.Text = "TEC. EN ADMINISTRACION DE RECURSOS HUMANOS"
        End If
        If cbo_GRUPO.Text = "ADMINISTRACION V" Then
            txt_CARRERA.Text = "TEC. EN ADMINISTRACION DE RECURSOS HUMANOS"
        End If
        If cbo_GRUPO.Text = "ACUACULTURA III" Then
            txt_CARRERA.Text = "TEC. EN ACUACULTURA DE AGUAS MARITIMAS"
        End If
        If cbo_GRUPO.Text = "ACUACULTURA V" Then
            txt_CARRERA.Text = "TEC. EN ACUACULTURA DE AGUAS MARITIMAS"
        End If
        If cbo_GRUPO.Text = "NAVEGACION III" Then
            txt_CARRERA.Text = "TEC. EN NAVEGACION Y PESCA"
        End If
        If cbo_GRUPO.Text = "NAVEGACION V" Then
            txt_CARRERA.Text = "TEC. EN NAVEGACION Y PESCA"
        End If
        If cbo_GRUPO.Text = "MECANICA III" Then
            txt_CARRERA.Text = "TEC. EN MECANICA NAVAL"
        End If
        If cbo_GRUPO.Text = "MECANICA V" Then
            txt_CARRERA.Text = "TEC. EN MECANICA NAVAL"
        End If

    End Sub

    ''' <summary>
    ''' Replaces each semester item with its string form, so later code sees String items whatever
    ''' type the grid cells held.
    ''' </summary>
    Private Sub LlenandoAutocompletar()
        For N = 0 To cbo_SEMESTRE.Items.Count - 1
            cbo_SEMESTRE.Items(N) = cbo_SEMESTRE.Items(N).ToString
        Next
    End Sub

    'BUSQUEDA POR FILTROS'
    Private Sub Busqueda_Filtro_Semestres()
        ' Doubling single quotes keeps a typed apostrophe from ending the literal in the
        ' row-filter expression. LIKE without wildcards acts as an exact match, so V SEMESTRE
        ' gives Semestre LIKE 'V SEMESTRE'.
        Fil = "Semestre LIKE '" & cbo_SEMESTRE.Text.Replace("'", "''") & "'"
        ' One filter string is applied to all three sources, so each underlying table needs a
        ' Semestre column for the expression to evaluate.
        Maestros_I_SemestreBindingSource.Filter = Fil
        Maestros_III_SemestreBindingSource.Filter = Fil
        Maestros_V_SemestreBindingSource.Filter = Fil
        ' Counts are read after filtering, so each label reports that grid's visible rows for the
        ' chosen semester.
        Label16.Text = Maestros_I_SemestreDataGridView.Rows.Count
        Label17.Text = Maestros_III_SemestreDataGridView.Rows.Count
        Label18.Text = Maestros_V_SemestreDataGridView.Rows.Count
    End Sub

    Private Sub Busqueda_Filtro_DocenteYGrupo()
        ' Both conditions must hold, so a row shows only when teacher and group each match their
        ' combo text; both values get the same quote doubling.
        Fil = "Maestro LIKE '" & cbo_Docente.Text.Replace("'", "''") & "' And Grupo LIKE '" & cbo_GRUPO.Text.Replace("'", "''") & "'"
        Maestros_I_SemestreBindingSource.Filter = Fil
        Maestros_III_SemestreBindingSource.Filter = Fil
        Maestros_V_SemestreBindingSource.Filter = Fil
        ' Labels 16, 17 and 18 show the filtered row counts for the I, III and V grids.
        Label16.Text = Maestros_I_SemestreDataGridView.Rows.Count
        Label17.Text = Maestros_III_SemestreDataGridView.Rows.Count
        Label18.Text = Maestros_V_SemestreDataGridView.Rows.Count
    End Sub
End Class
