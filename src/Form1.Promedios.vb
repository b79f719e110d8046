' Builds the teacher, group and subject filter lists for the selected group from per-semester
' parallel lists. It also computes per-student grade averages and attendance percentages, reads
' attendance totals from a filtered grid, and copies the results into the grades grid and into
' export text boxes. Combo-box item lists act as parallel arrays: index N in cbo_NumC,
' cbo_PParcialC, cbo_APParcialC and their siblings refers to the same student. The average
' routines divide by the totals that Asistencias_por_Grupo writes into the txt_asistencia boxes.
' The CARGAR routines copy what the average routines produced, so data flows in that order.
Imports System.Drawing.Imaging
Imports System.Data.OleDb
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    '______________________________________________________
    '________________________DOCENTES_____________________
    '______________________________________________________
    Private Sub DOCENTES_POR_GRUPO_III_SEMESTRE()
        '-------------------(III)---------------------
        For N = 0 To cbo_MaestroAIII.Items.Count - 1
            ' The loop length comes from the teacher list, so the group and subject lists must
            ' hold at least as many items. Each matching index appends one teacher, group and
            ' subject triple, which keeps the three filter lists aligned by index.
            If cbo_GRUPO.Text = cbo_GrupoAIII.Items.Item(N) Then
                cbo_FiltroDocente.Items.Add(cbo_MaestroAIII.Items.Item(N))
                cbo_FiltroGrupo.Items.Add(cbo_GrupoAIII.Items.Item(N))
                cbo_filtroMateria.Items.Add(cbo_MateriaAIII.Items.Item(N))
            End If
        Next
    End Sub
    Private Sub DOCENTES_POR_GRUPO_V_SEMESTRE()
        '-------------------(V)---------------------
        For N = 0 To cbo_MaestroAV.Items.Count - 1
            ' This is the same scan over the semester V lists. Nothing is cleared here, so matches
            ' add to whatever the filter lists already hold.
            If cbo_GRUPO.Text = cbo_GrupoAV.Items.Item(N) Then
                cbo_FiltroDocente.Items.Add(cbo_MaestroAV.Items.Item(N))
                cbo_FiltroGrupo.Items.Add(cbo_GrupoAV.Items.Item(N))
                cbo_filtroMateria.Items.Add(cbo_MateriaAV.Items.Item(N))
            End If
        Next
    End Sub
    Private Sub MATERIAS_POR_MAESTRO_I()
        ' Both second-level lists are cleared first, so repeated calls rebuild them for the
        ' current teacher rather than accumulating.
        cbo_FiltroMateria2.Items.Clear()
        cbo_FiltroDocente2.Items.Clear()
        '-------------------(I)---------------------
        For N = 0 To cbo_filtroMateria.Items.Count - 1
            ' cbo_FiltroDocente and cbo_filtroMateria are filled together for the group, so index
            ' N names the teacher of subject N.
            If cbo_Docente.Text = cbo_FiltroDocente.Items.Item(N) Then
                ' The teacher is added alongside each subject so cbo_FiltroMateria2 and
                ' cbo_FiltroDocente2 stay the same length and aligned.
                cbo_FiltroMateria2.Items.Add(cbo_filtroMateria.Items.Item(N))
                cbo_FiltroDocente2.Items.Add(cbo_FiltroDocente.Items.Item(N))
            End If
        Next
    End Sub
    '______________________________________________________
    '________________OBTENIENDO LISTA______________________
    '______________________________________________________
    Private Sub SELECCION_LISTAS()
        ' The three parallel lists are cleared here, and the semester routines only add to them.
        cbo_FiltroDocente.Items.Clear()
        cbo_FiltroGrupo.Items.Clear()
        cbo_filtroMateria.Items.Clear()
        ' ENCONTRAR turns False once a semester's group names match, and that skips the checks for
        ' later semesters, so at most one DOCENTES_POR_GRUPO routine runs per call.
        Dim ENCONTRAR As Boolean = True
        If cbo_GRUPO.Text = "1A" Or cbo_GRUPO.Text = "1B" Or cbo_GRUPO.Text = "1C" Or cbo_GRUPO.Text = "1D" Or cbo_GRUPO.Text = "MIXTO" Then
            DOCENTES_POR_GRUPO_I_SEMESTRE()
            ENCONTRAR = False
        End If
        FILTRO_DOCENTESISEMESTRE()
        If ENCONTRAR = False Then
        Else
            If cbo_GRUPO.Text = "ADMINISTRACION III" Or cbo_GRUPO.Text = "NAVEGACION III" Or cbo_GRUPO.Text = "MECANICA III" Or cbo_GRUPO.Text = "ACUACULTURA III" Then
                DOCENTES_POR_GRUPO_III_SEMESTRE()
                ENCONTRAR = False
            End If
            FILTRO_DOCENTESISEMESTRE()
            If ENCONTRAR = False Then
            Else
                If cbo_GRUPO.Text = "ADMINISTRACION V" Or cbo_GRUPO.Text = "NAVEGACION V" Or cbo_GRUPO.Text = "MECANICA V" Or cbo_GRUPO.Text = "ACUACULTURA V" Then
                    DOCENTES_POR_GRUPO_V_SEMESTRE()
                End If
                FILTRO_DOCENTESISEMESTRE()
            End If
        End If
        ' Shows how many teacher rows ended up in the filter list for the selected group.
        Label13.Text = "Filtro de Docentes " & cbo_FiltroDocente.Items.Count
        ENCONTRAR = True
    End Sub
    ''' <summary>
    ''' Overwrites existing items of cbo_PromedioGC and cbo_AsistenciaGC in place, so both lists
    ''' must already hold at least as many items as cbo_NumC, or the indexed assignment throws.
    ''' </summary>
    Private Sub PromedioGeneralCalificacion1PARCIAL()
        Dim resultado As Double = 0
        Dim AsistenciaRT As Double = 0
        For N = 0 To cbo_NumC.Items.Count - 1
            resultado = CDbl(cbo_PParcialC.Items.Item(N)) / 1
            ' The "##" format rounds to a whole number and shows nothing at all for a zero
            ' average.
            cbo_PromedioGC.Items.Item(N) = Format(resultado, "##")
            ' The divisor is the text of txt_asistencia1 converted implicitly to Double, so an
            ' empty or non-numeric box throws, while 0 gives infinity or NaN rather than an error.
            ' Example: 17 attended out of 20 gives 0.85, which the percent format shows as %85.
            AsistenciaRT = CDbl(cbo_APParcialC.Items.Item(N)) / txt_asistencia1.Text
            cbo_AsistenciaGC.Items.Item(N) = Format(AsistenciaRT, "%##")
        Next
    End Sub
    Private Sub PromedioGeneralCalificacion2PARCIAL()
        Dim resultado As Double = 0
        Dim AsistenciaRT As Double = 0
        Dim Numeral As Integer = 0
        ' Numeral is an Integer, so the Double sum of the two totals is rounded to a whole number
        ' on assignment.
        Numeral = CDbl(txt_asistencia1.Text) + CDbl(txt_asistencia2.Text)
        For N = 0 To cbo_NumC.Items.Count - 1
            ' Example: grades 80 and 90 give 85, and attendance of 18 and 16 over totals of 20 and
            ' 20 gives 34/40 = 0.85, shown as %85.
            resultado = (CDbl(cbo_PParcialC.Items.Item(N)) + CDbl(cbo_SParcialC.Items.Item(N))) / 2
            cbo_PromedioGC.Items.Item(N) = Format(resultado, "##")
            AsistenciaRT = (CDbl(cbo_APParcialC.Items.Item(N)) + CDbl(cbo_ASParcialC.Items.Item(N))) / Numeral
            cbo_AsistenciaGC.Items.Item(N) = Format(AsistenciaRT, "%##")
        Next
    End Sub
    Private Sub PromedioGeneralCalificacion3PARCIAL()
        Dim resultado As Double = 0
        Dim AsistenciaRT As Double = 0
        Dim Numeral As Integer = 0
        Numeral = CDbl(txt_asistencia1.Text) + CDbl(txt_asistencia2.Text) + CDbl(txt_asistencia3.Text)
        For N = 0 To cbo_NumC.Items.Count - 1
            ' Example: grades 80, 85 and 91 give 256/3 ≈ 85.33, which is formatted as 85.
            resultado = (CDbl(cbo_PParcialC.Items.Item(N)) + CDbl(cbo_SParcialC.Items.Item(N)) + CDbl(cbo_TParcialC.Items.Item(N))) / 3
            cbo_PromedioGC.Items.Item(N) = Format(resultado, "##")
            AsistenciaRT = (CDbl(cbo_APParcialC.Items.Item(N)) + CDbl(cbo_ASParcialC.Items.Item(N)) + CDbl(cbo_ATParcialC.Items.Item(N))) / Numeral
            cbo_AsistenciaGC.Items.Item(N) = Format(AsistenciaRT, "%##")
        Next
    End Sub

    '__PROMEDIOS_POR_DATA_GRID
    Private Sub PromedioGeneralCalificacion1ParcialImp()
        ' Unlike the routines above, the Imp routines append with Items.Add and add each value to
        ' the text boxes after a line break. The text therefore starts with an empty line, and
        ' since nothing is cleared here, each call adds another full set of rows.
        Dim resultado As Double = 0
        Dim AsistenciaRT As Double = 0
        For N = 0 To cbo_NumC.Items.Count - 1
            resultado = CDbl(cbo_PParcialC.Items.Item(N)) / 1
            cbo_PromedioGC.Items.Add(Format(resultado, "##"))
            txt_PromedioGC.Text = txt_PromedioGC.Text & vbNewLine & Format(resultado, "##")
            AsistenciaRT = CDbl(cbo_APParcialC.Items.Item(N)) / txt_asistencia1.Text
            cbo_AsistenciaGC.Items.Add(Format(AsistenciaRT, "%##"))
            txt_AsistenciaGC.Text = txt_AsistenciaGC.Text & vbNewLine & Format(AsistenciaRT, "%##")
        Next
    End Sub
    Private Sub PromedioGeneralCalificacion2PARCIALImp()
        Dim resultado As Double = 0
        Dim AsistenciaRT As Double = 0
        For N = 0 To cbo_NumC.Items.Count - 1
            ' Uses only the second partial's grade and attendance, divided by the second partial's
            ' total in txt_asistencia2.
            resultado = CDbl(cbo_SParcialC.Items.Item(N)) / 1
            cbo_PromedioGC.Items.Add(Format(resultado, "##"))
            txt_PromedioGC.Text = txt_PromedioGC.Text & vbNewLine & Format(resultado, "##")
            AsistenciaRT = CDbl(cbo_ASParcialC.Items.Item(N)) / txt_asistencia2.Text
            cbo_AsistenciaGC.Items.Add(Format(AsistenciaRT, "%##"))
            txt_AsistenciaGC.Text = txt_AsistenciaGC.Text & vbNewLine & Format(AsistenciaRT, "%##")
        Next
    End Sub
    Private Sub PromedioGeneralCalificacion3PARCIALImp()
        Dim resultado As Double = 0
        Dim AsistenciaRT As Double = 0
        For N = 0 To cbo_NumC.Items.Count - 1
            ' Uses only the third partial's grade and attendance, divided by txt_asistencia3.
            resultado = CDbl(cbo_TParcialC.Items.Item(N)) / 1
            cbo_PromedioGC.Items.Add(Format(resultado, "##"))
            txt_PromedioGC.Text = txt_PromedioGC.Text & vbNewLine & Format(resultado, "##")
            AsistenciaRT = CDbl(cbo_ATParcialC.Items.Item(N)) / txt_asistencia3.Text
            cbo_AsistenciaGC.Items.Add(Format(AsistenciaRT, "%##"))
            txt_AsistenciaGC.Text = txt_AsistenciaGC.Text & vbNewLine & Format(AsistenciaRT, "%##")
        Next
    End Sub
    Private Sub PromedioGeneralCalificacion1y2PARCIALImp()
        Dim resultado As Double = 0
        Dim AsistenciaRT As Double = 0
        For N = 0 To cbo_NumC.Items.Count - 1
            resultado = (CDbl(cbo_PParcialC.Items.Item(N)) + CDbl(cbo_SParcialC.Items.Item(N))) / 2
            cbo_PromedioGC.Items.Add(Format(resultado, "##"))
            txt_PromedioGC.Text = txt_PromedioGC.Text & vbNewLine & Format(resultado, "##")
            ' The divisor is txt_AsistenciaGral rather than the sum of the per-partial boxes, so
            ' that box must hold the combined total for the partials being averaged.
            AsistenciaRT = (CDbl(cbo_APParcialC.Items.Item(N)) + CDbl(cbo_ASParcialC.Items.Item(N))) / txt_AsistenciaGral.Text
            cbo_AsistenciaGC.Items.Add(Format(AsistenciaRT, "%##"))
            txt_AsistenciaGC.Text = txt_AsistenciaGC.Text & vbNewLine & Format(AsistenciaRT, "%##")
        Next
    End Sub
    Private Sub PromedioGeneralCalificacion1al3PARCIALImp()
        Dim resultado As Double = 0
        Dim AsistenciaRT As Double = 0
        For N = 0 To cbo_NumC.Items.Count - 1
            resultado = (CDbl(cbo_PParcialC.Items.Item(N)) + CDbl(cbo_SParcialC.Items.Item(N)) + CDbl(cbo_TParcialC.Items.Item(N))) / 3
            cbo_PromedioGC.Items.Add(Format(resultado, "##"))
            txt_PromedioGC.Text = txt_PromedioGC.Text & vbNewLine & Format(resultado, "##")
            ' Same divisor rule as the two-partial version: txt_AsistenciaGral must hold the total
            ' over all three partials.
            AsistenciaRT = (CDbl(cbo_APParcialC.Items.Item(N)) + CDbl(cbo_ASParcialC.Items.Item(N)) + CDbl(cbo_ATParcialC.Items.Item(N))) / txt_AsistenciaGral.Text
            cbo_AsistenciaGC.Items.Add(Format(AsistenciaRT, "%##"))
            txt_AsistenciaGC.Text = txt_AsistenciaGC.Text & vbNewLine & Format(AsistenciaRT, "%##")
        Next
    End Sub
    '________________________
    'Asitencias
    '________________________
    Private Sub Asistencias_por_Grupo()
        ' Single quotes in the selected texts are doubled so they stay inside the quoted literals
        ' of the filter expression. Without wildcard characters LIKE acts as an equality test, but
        ' a * or % inside the texts would act as a wildcard.
        Fil = "Maestro LIKE '" & cbo_Docente.Text.Replace("'", "''") & "' And Grupo LIKE '" & cbo_GRUPO.Text.Replace("'", "''") & "' And Materia LIKE '" & cbo_MATERIA.Text.Replace("'", "''") & "'"
        AsistenciasBindingSource.Filter = Fil
        ' Reads the three per-partial totals from columns 3 to 5 of the grid's first row, which
        ' relies on the filter leaving a row to read. These boxes become the divisors used by the
        ' average routines.
        txt_asistencia1.Text = CDbl(AsistenciasDataGridView.Rows(0).Cells(3).Value)
        txt_asistencia2.Text = CDbl(AsistenciasDataGridView.Rows(0).Cells(4).Value)
        txt_asistencia3.Text = CDbl(AsistenciasDataGridView.Rows(0).Cells(5).Value)
    End Sub
    '______________________________
    'CARGAR POR DataGridView
    '_________________________-
    Private Sub CARGAR_DATAGRIDVIEW()
        ' The loop bound is the average list's count, so the grid needs at least that many rows.
        ' Columns 4 and 5 hold the first partial's grade and attendance, and columns 10 and 11
        ' hold the average and attendance percentage.
        For N = 0 To cbo_PromedioGC.Items.Count - 1
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(4).Value = cbo_PParcialC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value = cbo_APParcialC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(10).Value = cbo_PromedioGC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(11).Value = cbo_AsistenciaGC.Items.Item(N)
        Next
    End Sub
    Private Sub CARGAR_DATAGRIDVIEW2()
        For N = 0 To cbo_PromedioGC.Items.Count - 1
            ' Columns 6 and 7 take the second partial, and columns 4, 5, 8 and 9 keep their
            ' current values.
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(6).Value = cbo_SParcialC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(7).Value = cbo_ASParcialC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(10).Value = cbo_PromedioGC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(11).Value = cbo_AsistenciaGC.Items.Item(N)
        Next
    End Sub
    Private Sub CARGAR_DATAGRIDVIEW3()
        For N = 0 To cbo_PromedioGC.Items.Count - 1
            ' Columns 8 and 9 take the third partial, and columns 4 to 7 keep their current
            ' values.
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(8).Value = cbo_TParcialC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(9).Value = cbo_ATParcialC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(10).Value = cbo_PromedioGC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(11).Value = cbo_AsistenciaGC.Items.Item(N)
        Next
    End Sub
    Private Sub CARGAR_DATAGRIDVIEW1y2()
        For N = 0 To cbo_PromedioGC.Items.Count - 1
            ' Writes the first two partials plus the average columns, leaving columns 8 and 9
            ' untouched.
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(4).Value = cbo_PParcialC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value = cbo_APParcialC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(6).Value = cbo_SParcialC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(7).Value = cbo_ASParcialC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(10).Value = cbo_PromedioGC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(11).Value = cbo_AsistenciaGC.Items.Item(N)
        Next
    End Sub
    Private Sub CARGAR_DATAGRIDVIEW1al3()
        For N = 0 To cbo_PromedioGC.Items.Count - 1
            ' Writes all three partials and both average columns, filling columns 4 to 11 for each
            ' student.
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(4).Value = cbo_PParcialC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value = cbo_APParcialC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(6).Value = cbo_SParcialC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(7).Value = cbo_ASParcialC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(8).Value = cbo_TParcialC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(9).Value = cbo_ATParcialC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(10).Value = cbo_PromedioGC.Items.Item(N)
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(11).Value = cbo_AsistenciaGC.Items.Item(N)
        Next
    End Sub

    '____________________________________________________________
    '___________________EXPORTAR_DATOS__________________________
    '____________________________________________________________
    '_________1PARCIAL
    Private Sub EXPORTAR_DATOS1Parcial()
        ' Only txt_InformacionImp is cleared. The column boxes below are appended to, each value
        ' followed by a line break, so every call adds one line per student to each box.
        txt_InformacionImp.Text = ""
        For N = 0 To cbo_NumC.Items.Count - 1
            txt_NumC.Text = txt_NumC.Text & cbo_NumC.Items.Item(N) & vbNewLine
            txt_NControlC.Text = txt_NControlC.Text & cbo_NControlC.Items.Item(N) & vbNewLine
            txt_NombreC.Text = txt_NombreC.Text & cbo_NombreC.Items.Item(N) & vbNewLine
            txt_PParcialC.Text = txt_PParcialC.Text & cbo_PParcialC.Items.Item(N) & vbNewLine
            txt_APParcialC.Text = txt_APParcialC.Text & cbo_APParcialC.Items.Item(N) & vbNewLine
        Next
        ' The header boxes are replaced, not appended, with the current group, teacher and
        ' subject.
        txt_GRUPO.Text = cbo_GRUPO.Text
        txt_Docente.Text = cbo_Docente.Text
        txt_MATERIA.Text = cbo_MATERIA.Text
    End Sub
    '2 Parciales
    Private Sub EXPORTAR_DATOS2Parciales()
        ' Same export as the one-partial version, with the second partial's grade and attendance
        ' columns added.
        txt_InformacionImp.Text = ""
        For N = 0 To cbo_NumC.Items.Count - 1
            txt_NumC.Text = txt_NumC.Text & cbo_NumC.Items.Item(N) & vbNewLine
            txt_NControlC.Text = txt_NControlC.Text & cbo_NControlC.Items.Item(N) & vbNewLine
            txt_NombreC.Text = txt_NombreC.Text & cbo_NombreC.Items.Item(N) & vbNewLine
            txt_PParcialC.Text = txt_PParcialC.Text & cbo_PParcialC.Items.Item(N) & vbNewLine
            txt_APParcialC.Text = txt_APParcialC.Text & cbo_APParcialC.Items.Item(N) & vbNewLine
            txt_SParcialC.Text = txt_SParcialC.Text & cbo_SParcialC.Items.Item(N) & vbNewLine
            txt_ASParcialC.Text = txt_ASParcialC.Text & cbo_ASParcialC.Items.Item(N) & vbNewLine
        Next
        txt_GRUPO.Text = cbo_GRUPO.Text
        txt_Docente.Text = cbo_Docente.Text
        txt_MATERIA.Text = cbo_MATERIA.Text
    End Sub

End Class
