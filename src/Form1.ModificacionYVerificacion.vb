' Writes each student's partial grades, attendance and averages into the "Maestros I Semestre"
' table, and prepares and checks the grade grid before saving. Each parallel combo-box item list
' works as one column, and index N in all of them refers to the same student, whose key is
' cbo_NumC.Items(N). Every other list must hold at least as many items as cbo_NumC. The update
' routines send one UPDATE per student through the shared commDK command. The verifier routines
' check the lists for blanks, call the averaging routines, and only then enable btn_Guardar. The
' text in txt_Parciales picks both which grid columns are editable and which checks run.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the third partial for every student, together with both overall averages.
    ''' </summary>
    Private Sub MODIFICANDO_Calificaciones_PARCIAL3()

        For N = 0 To cbo_NumC.Items.Count - 1


            ' Every value is passed through SqlTexto, so quotes in the data are escaped. The WHERE
            ' clause keys each row on the student number at the same index N.
            SQL = "UPDATE [Maestros I Semestre] SET [TERCER PARCIAL]='" & SqlTexto(cbo_TParcialC.Items.Item(N)) & "',[Asistencia 3]='" & SqlTexto(cbo_ATParcialC.Items.Item(N)) & "',[Fecha TERCER PARCIAL]='" & SqlTexto(lbl_Fecha.Text) & "',[PROMEDIO CALIFICACION]='" & SqlTexto(cbo_PromedioGC.Items.Item(N)) & "',[PROMEDIO ASISTENCIAS]='" & SqlTexto(cbo_AsistenciaGC.Items.Item(N)) & "'WHERE Numero='" & SqlTexto(cbo_NumC.Items(N)) & "'"

            commDK.CommandText = SQL
            Try
                commDK.ExecuteNonQuery()
                ' The success message and the closing of conexDK happen only if the last student's
                ' update succeeds. If the last update throws, the connection is not closed here.
                If N = cbo_NumC.Items.Count - 1 Then
                    MsgBox("Los Alumnos han sido Evaluados", MsgBoxStyle.Information, TITULO)
                    conexDK.Close()
                End If
            Catch ex As Exception
                ' A failed row shows its error and the loop goes on with the next student, so
                ' earlier rows stay saved even when a later one fails.
                MsgBox(Err.Description, MsgBoxStyle.Exclamation, TITULO)
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Saves the first partial and the averages with the same per-row pattern as the third-partial
    ''' routine. It does not show a success message and does not close conexDK.
    ''' </summary>
    Private Sub MODIFICANDO_Calificaciones_PARCIAL1_1()

        For N = 0 To cbo_NumC.Items.Count - 1

            SQL = "UPDATE [Maestros I Semestre] SET [PRIMER PARCIAL]='" & SqlTexto(cbo_PParcialC.Items.Item(N)) & "', [Asistencia 1] = '" & SqlTexto(cbo_APParcialC.Items.Item(N)) & "',[Fecha PRIMER PARCIAL]='" & SqlTexto(lbl_Fecha.Text) & "',[PROMEDIO CALIFICACION]='" & SqlTexto(cbo_PromedioGC.Items.Item(N)) & "',[PROMEDIO ASISTENCIAS]='" & SqlTexto(cbo_AsistenciaGC.Items.Item(N)) & "'WHERE Numero='" & SqlTexto(cbo_NumC.Items(N)) & "'"

            commDK.CommandText = SQL
            Try
                commDK.ExecuteNonQuery()
                If N = cbo_NumC.Items.Count - 1 Then


                End If
            Catch ex As Exception
                MsgBox(Err.Description, MsgBoxStyle.Exclamation, TITULO)
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Second-partial version of the same pattern. Like the first-partial version, it does not show
    ''' a message and leaves conexDK open.
    ''' </summary>
    Private Sub MODIFICANDO_Calificaciones_PARCIAL2_1()

        For N = 0 To cbo_NumC.Items.Count - 1

            SQL = "UPDATE [Maestros I Semestre] SET [SEGUNDO PARCIAL]='" & SqlTexto(cbo_SParcialC.Items.Item(N)) & "',[Asistencia 2]='" & SqlTexto(cbo_ASParcialC.Items.Item(N)) & "',[Fecha SEGUNDO PARCIAL]='" & SqlTexto(lbl_Fecha.Text) & "',[PROMEDIO CALIFICACION]='" & SqlTexto(cbo_PromedioGC.Items.Item(N)) & "',[PROMEDIO ASISTENCIAS]='" & SqlTexto(cbo_AsistenciaGC.Items.Item(N)) & "'WHERE Numero='" & SqlTexto(cbo_NumC.Items(N)) & "'"

            commDK.CommandText = SQL
            Try
                commDK.ExecuteNonQuery()
                If N = cbo_NumC.Items.Count - 1 Then


                End If
            Catch ex As Exception
                MsgBox(Err.Description, MsgBoxStyle.Exclamation, TITULO)
            End Try
        Next


    End Sub
    ''' <summary>
    ''' Writes the first and second partials in one statement per student, then shows the message
    ''' and closes the connection after the last row.
    ''' </summary>
    Private Sub MODIFICANDO_Calificaciones_PARCIAL1y2()

        For N = 0 To cbo_NumC.Items.Count - 1


            ' Both partial date columns get the same lbl_Fecha text, and every student in the
            ' batch gets that same date.
            SQL = "UPDATE [Maestros I Semestre] SET [PRIMER PARCIAL]='" & SqlTexto(cbo_PParcialC.Items.Item(N)) & "', [Asistencia 1] = '" & SqlTexto(cbo_APParcialC.Items.Item(N)) & "',[Fecha PRIMER PARCIAL]='" & SqlTexto(lbl_Fecha.Text) & "',[SEGUNDO PARCIAL]='" & SqlTexto(cbo_SParcialC.Items.Item(N)) & "',[Asistencia 2]='" & SqlTexto(cbo_ASParcialC.Items.Item(N)) & "',[Fecha SEGUNDO PARCIAL]='" & SqlTexto(lbl_Fecha.Text) & "',[PROMEDIO CALIFICACION]='" & SqlTexto(cbo_PromedioGC.Items.Item(N)) & "',[PROMEDIO ASISTENCIAS]='" & SqlTexto(cbo_AsistenciaGC.Items.Item(N)) & "'WHERE Numero='" & SqlTexto(cbo_NumC.Items(N)) & "'"

            commDK.CommandText = SQL
            Try
                commDK.ExecuteNonQuery()
                If N = cbo_NumC.Items.Count - 1 Then
                    MsgBox("Los Alumnos han sido Evaluados", MsgBoxStyle.Information, TITULO)
                    conexDK.Close()
                End If
            Catch ex As Exception
                MsgBox(Err.Description, MsgBoxStyle.Exclamation, TITULO)
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Writes all three partials per student in a single UPDATE. The last-row handling is the same
    ''' as in the third-partial routine.
    ''' </summary>
    Private Sub MODIFICANDO_Calificaciones_PARCIAL1al3()

        For N = 0 To cbo_NumC.Items.Count - 1


            SQL = "UPDATE [Maestros I Semestre] SET [PRIMER PARCIAL]='" & SqlTexto(cbo_PParcialC.Items.Item(N)) & "', [Asistencia 1] = '" & SqlTexto(cbo_APParcialC.Items.Item(N)) & "',[Fecha PRIMER PARCIAL]='" & SqlTexto(lbl_Fecha.Text) & "',[SEGUNDO PARCIAL]='" & SqlTexto(cbo_SParcialC.Items.Item(N)) & "',[Asistencia 2]='" & SqlTexto(cbo_ASParcialC.Items.Item(N)) & "',[Fecha SEGUNDO PARCIAL]='" & SqlTexto(lbl_Fecha.Text) & "',[TERCER PARCIAL]='" & SqlTexto(cbo_TParcialC.Items.Item(N)) & "',[Asistencia 3]='" & SqlTexto(cbo_ATParcialC.Items.Item(N)) & "',[Fecha TERCER PARCIAL]='" & SqlTexto(lbl_Fecha.Text) & "',[PROMEDIO CALIFICACION]='" & SqlTexto(cbo_PromedioGC.Items.Item(N)) & "',[PROMEDIO ASISTENCIAS]='" & SqlTexto(cbo_AsistenciaGC.Items.Item(N)) & "'WHERE Numero='" & SqlTexto(cbo_NumC.Items(N)) & "'"

            commDK.CommandText = SQL
            Try
                commDK.ExecuteNonQuery()
                If N = cbo_NumC.Items.Count - 1 Then
                    MsgBox("Los Alumnos han sido Evaluados", MsgBoxStyle.Information, TITULO)
                    conexDK.Close()
                End If
            Catch ex As Exception
                MsgBox(Err.Description, MsgBoxStyle.Exclamation, TITULO)
            End Try
        Next

    End Sub
    ''' <summary>
    ''' Columns 4–5, 6–7 and 8–9 hold grade and attendance for partials 1, 2 and 3. The routine
    ''' hides later partials and locks earlier ones. For example, "PARCIAL 2" locks 4–5, hides 8–9
    ''' and leaves 6–7 editable. The grid must have at least 12 columns, or the indexing throws.
    ''' </summary>
    Private Sub Ocultar_Columnas()
        If txt_Parciales.Text = "PARCIAL 1" Then
            DGV_CALIFICACIONALUMNOS.Columns(6).Visible = False
            DGV_CALIFICACIONALUMNOS.Columns(7).Visible = False
            DGV_CALIFICACIONALUMNOS.Columns(8).Visible = False
            DGV_CALIFICACIONALUMNOS.Columns(9).Visible = False
            DGV_CALIFICACIONALUMNOS.Columns(6).ReadOnly = True
            DGV_CALIFICACIONALUMNOS.Columns(7).ReadOnly = True
            DGV_CALIFICACIONALUMNOS.Columns(8).ReadOnly = True
            DGV_CALIFICACIONALUMNOS.Columns(9).ReadOnly = True

        End If
        If txt_Parciales.Text = "PARCIAL 2" Then
            DGV_CALIFICACIONALUMNOS.Columns(4).ReadOnly = True
            DGV_CALIFICACIONALUMNOS.Columns(5).ReadOnly = True
            DGV_CALIFICACIONALUMNOS.Columns(8).Visible = False
            DGV_CALIFICACIONALUMNOS.Columns(9).Visible = False
            Label20.Visible = True
            txt_asistencia2.Visible = True

        End If
        If txt_Parciales.Text = "PARCIAL 3" Then
            DGV_CALIFICACIONALUMNOS.Columns(4).ReadOnly = True
            DGV_CALIFICACIONALUMNOS.Columns(5).ReadOnly = True
            DGV_CALIFICACIONALUMNOS.Columns(6).ReadOnly = True
            DGV_CALIFICACIONALUMNOS.Columns(7).ReadOnly = True
            Label20.Visible = True
            txt_asistencia2.Visible = True
            Label21.Visible = True
            txt_asistencia3.Visible = True

        End If
        ' With "NO DISPONIBLE", every grade column is hidden and locked, so nothing in the grid
        ' can be edited.
        If txt_Parciales.Text = "NO DISPONIBLE" Then
            DGV_CALIFICACIONALUMNOS.Columns(4).ReadOnly = True
            DGV_CALIFICACIONALUMNOS.Columns(5).ReadOnly = True
            DGV_CALIFICACIONALUMNOS.Columns(6).ReadOnly = True
            DGV_CALIFICACIONALUMNOS.Columns(7).ReadOnly = True
            DGV_CALIFICACIONALUMNOS.Columns(8).ReadOnly = True
            DGV_CALIFICACIONALUMNOS.Columns(9).ReadOnly = True

            DGV_CALIFICACIONALUMNOS.Columns(4).Visible = False
            DGV_CALIFICACIONALUMNOS.Columns(5).Visible = False
            DGV_CALIFICACIONALUMNOS.Columns(6).Visible = False
            DGV_CALIFICACIONALUMNOS.Columns(7).Visible = False
            DGV_CALIFICACIONALUMNOS.Columns(8).Visible = False
            DGV_CALIFICACIONALUMNOS.Columns(9).Visible = False
            Label19.Visible = False
            txt_asistencia1.Visible = False

        End If
        ' Columns 0–3, 10 and 11 are locked whatever the partial. Nothing here clears ReadOnly
        ' again once it has been set.
        DGV_CALIFICACIONALUMNOS.Columns(0).ReadOnly = True
        DGV_CALIFICACIONALUMNOS.Columns(1).ReadOnly = True
        DGV_CALIFICACIONALUMNOS.Columns(2).ReadOnly = True
        DGV_CALIFICACIONALUMNOS.Columns(3).ReadOnly = True
        DGV_CALIFICACIONALUMNOS.Columns(10).ReadOnly = True
        DGV_CALIFICACIONALUMNOS.Columns(11).ReadOnly = True

        DGV_CALIFICACIONALUMNOS.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_CALIFICACIONALUMNOS.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_CALIFICACIONALUMNOS.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_CALIFICACIONALUMNOS.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_CALIFICACIONALUMNOS.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_CALIFICACIONALUMNOS.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_CALIFICACIONALUMNOS.Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_CALIFICACIONALUMNOS.Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

    End Sub
    ''' <summary>
    ''' Concatenating with "" turns Nothing into an empty string. Doubling each apostrophe keeps the
    ''' value inside its SQL literal, for example O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As Object) As String
        Return ("" & valor).Replace("'", "''")
    End Function
    ''' <summary>
    ''' Makes grade columns 4–9 visible again. It leaves their ReadOnly flags and the attendance
    ''' labels and boxes as they were.
    ''' </summary>
    Private Sub Mostrar_Columnas()


        DGV_CALIFICACIONALUMNOS.Columns(4).Visible = True
        DGV_CALIFICACIONALUMNOS.Columns(5).Visible = True
        DGV_CALIFICACIONALUMNOS.Columns(6).Visible = True
        DGV_CALIFICACIONALUMNOS.Columns(7).Visible = True
        DGV_CALIFICACIONALUMNOS.Columns(8).Visible = True
        DGV_CALIFICACIONALUMNOS.Columns(9).Visible = True

    End Sub
    ''' <summary>
    ''' Requires grade and attendance for the current partial in every row before computing
    ''' averages. It sets Verificacion to True and enables btn_Guardar only on the Ver path. On
    ''' Error Resume Next suppresses any error raised while reading the lists.
    ''' </summary>
    Private Sub VERIFICADOR_CALIFICACIONES()
        On Error Resume Next
        btn_Guardar.Enabled = False
        Verificacion = False
        If txt_Parciales.Text = "PARCIAL 1" Then
            For N = 0 To cbo_NumC.Items.Count - 1
                If cbo_PParcialC.Items.Item(N) = "" Or cbo_APParcialC.Items.Item(N) = "" Then
                    btn_Guardar.Enabled = False
                    GoTo Fals
                End If
            Next
            PromedioGeneralCalificacion1PARCIAL()
            GoTo Ver

        ElseIf txt_Parciales.Text = "PARCIAL 2" Then
            For N = 0 To cbo_NumC.Items.Count - 1
                If cbo_SParcialC.Items.Item(N) = "" Or cbo_ASParcialC.Items.Item(N) = "" Then
                    btn_Guardar.Enabled = False
                    GoTo Fals
                End If
            Next
            PromedioGeneralCalificacion2PARCIAL()
            GoTo Ver


        ElseIf txt_Parciales.Text = "PARCIAL 3" Then
            For N = 0 To cbo_NumC.Items.Count - 1
                If cbo_TParcialC.Items.Item(N) = "" Or cbo_ATParcialC.Items.Item(N) = "" Then
                    btn_Guardar.Enabled = False
                    GoTo Fals
                End If
            Next

            PromedioGeneralCalificacion3PARCIAL()
            GoTo Ver


        End If
' Any txt_Parciales value other than the three partials, such as "NO DISPONIBLE", also falls
' through to this label and shows the missing-fields message.
Fals:
        MsgBox("Faltan Campos para llenar, verifique y vuelva a intentarlo", MsgBoxStyle.Information, TITULO)
        Verificacion = False
        Exit Sub
Ver:

        btn_Guardar.Enabled = True
        Verificacion = True

    End Sub
    ''' <summary>
    ''' Checks that every row has both first and second partial grades and attendance. It acts only
    ''' when the partial is "PARCIAL 2", and any other value shows the missing-fields message.
    ''' Unlike VERIFICADOR_CALIFICACIONES, it never sets Verificacion.
    ''' </summary>
    Private Sub VERIFICADOR_CALIFICACIONES1y2()
        On Error Resume Next
        btn_Guardar.Enabled = False

        If txt_Parciales.Text = "PARCIAL 2" Then
            For N = 0 To cbo_NumC.Items.Count - 1
                If cbo_SParcialC.Items.Item(N) = "" Or cbo_ASParcialC.Items.Item(N) = "" Or cbo_APParcialC.Items.Item(N) = "" Or cbo_PParcialC.Items.Item(N) = "" Then
                    btn_Guardar.Enabled = False
                    GoTo Fals
                End If
            Next
            PromedioGeneralCalificacion2PARCIAL()
            GoTo Ver


        End If
Fals:
        MsgBox("Faltan Campos para llenar, verifique y vuelva a intentarlo", MsgBoxStyle.Information, TITULO)
        Exit Sub
Ver:

        btn_Guardar.Enabled = True


    End Sub
    ''' <summary>
    ''' Same check as above, extended to all three partials. It runs only for "PARCIAL 3", and
    ''' Verificacion is left unchanged.
    ''' </summary>
    Private Sub VERIFICADOR_CALIFICACIONES1al3()
        On Error Resume Next
        btn_Guardar.Enabled = False

        If txt_Parciales.Text = "PARCIAL 3" Then
            For N = 0 To cbo_NumC.Items.Count - 1
                If cbo_SParcialC.Items.Item(N) = "" Or cbo_ASParcialC.Items.Item(N) = "" Or cbo_APParcialC.Items.Item(N) = "" Or cbo_PParcialC.Items.Item(N) = "" Or cbo_TParcialC.Items.Item(N) = "" Or cbo_ATParcialC.Items.Item(N) = "" Then
                    btn_Guardar.Enabled = False
                    GoTo Fals
                End If
            Next
            PromedioGeneralCalificacion3PARCIAL()
            GoTo Ver


        End If
Fals:
        MsgBox("Faltan Campos para llenar, verifique y vuelva a intentarlo", MsgBoxStyle.Information, TITULO)
        Exit Sub
Ver:

        btn_Guardar.Enabled = True


    End Sub

    ''' <summary>
    ''' Scans the parallel teacher, group, subject and shift lists for entries whose group equals
    ''' cbo_GRUPO.Text. It appends the teacher, group and subject of each match to the filter
    ''' combos. The filter lists are not cleared first, so repeated calls add duplicates.
    ''' </summary>
    Private Sub DOCENTES_POR_GRUPO_I_SEMESTRE()
        For N = 0 To cbo_MaestroAI.Items.Count - 1

            If cbo_GRUPO.Text = cbo_GrupoAI.Items(N) Then

                cbo_FiltroDocente.Items.Add(cbo_MaestroAI.Items(N))
                cbo_FiltroGrupo.Items.Add(cbo_GrupoAI.Items(N))
                cbo_filtroMateria.Items.Add(cbo_MateriaAI.Items(N))
                ' Each match overwrites txt_Turno, so the shift shown is the one from the last
                ' matching entry.
                txt_Turno.Text = cbo_TurnoAI.Items(N)
            End If


        Next
    End Sub

End Class
