' Builds a teacher's grade grid from three semester grids, totals each student's attendance into
' the grid's last column, and writes grades and session counts to an OleDb database.
' LLENADO_POR_MATERIA fills DGV_CALIFICACIONALUMNOS first. One of the Llenado_Asistencias routines
' then turns attendance columns 5, 7 and 9 into the total in column 12, and Buscar_ValorAlto keeps
' each partial's session box at least as high as the best attendance. All SQL runs through the
' shared conexDK and commDK, so INICIARCONEXION must run before any command, and the save routines
' close the connection when they succeed. The values written for each student come from parallel
' combo box lists read at the same index as cbo_NumC.
Imports System.Data.Odbc
Imports System.Drawing.Color
Imports System.Drawing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every database routine here uses this connection. INICIARCONEXION creates it once and
    ''' reopens it when it is closed, and GUARDANDO_Calificaciones and the MODIFICANDO_ routines
    ''' close it after a successful run.
    ''' </summary>
    Public conexDK As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Every statement in this file runs through this one command object, and each statement
    ''' overwrites its CommandText, so two routines can't build statements on it at the same time.
    ''' </summary>
    Public commDK As System.Data.OleDb.OleDbCommand

    ''' <summary>
    ''' Every loop in this file uses this form-level index and sets it afresh. LLENADO_POR_MATERIA
    ''' also writes N + 1 as the row number.
    ''' </summary>
    Dim N As Integer
    ''' <summary>
    ''' Holds only the statement being built, just before it is put on commDK.
    ''' </summary>
    Dim SQL, Fecha As String

    ''' <summary>
    ''' Caption passed to every message box shown here.
    ''' </summary>
    Public TITULO As String

    ''' <summary>
    ''' Set by Validar_Contraseña when the teacher's password is right.
    ''' </summary>
    Public Usuario As Boolean
    Dim Verificacion As Boolean
    Dim Fil, TEXTOS2 As String

    ''' <summary>
    ''' Opens conexDK on mt.dat, again after a save has closed it, and makes commDK its text command.
    ''' </summary>
    Private Sub INICIARCONEXION()
        Try
            ' The connection object is built only on the first call, and later calls only reopen
            ' it. A change to My.Settings.mtConnectionString after that first call has no effect.
            If conexDK Is Nothing Then conexDK = New System.Data.OleDb.OleDbConnection(My.Settings.mtConnectionString)
            If conexDK.State = ConnectionState.Closed Then conexDK.Open()
            ' Each call makes a fresh command, which drops any text or parameters left on the
            ' previous one.
            commDK = New System.Data.OleDb.OleDbCommand
            commDK.Connection = conexDK
            commDK.CommandType = CommandType.Text
        Catch ex As Exception
            ' When Err.Number is 5, the message is shown and End stops the whole application. Any
            ' other failure only shows its description and returns, so conexDK may be left Nothing
            ' or closed for the caller.
            If Err.Number = 5 Then
                MsgBox("no se pudo encontrar el archivo de la base de datos")
                End
            Else
                MsgBox(Err.Description, MsgBoxStyle.Exclamation, TITULO)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' These are the source grids for LLENADO_POR_MATERIA, which copies only cells 0, 1, 2, 7, 8,
    ''' 10, 11, 13, 14, 16 and 17 from each row.
    ''' </summary>
    Friend WithEvents Maestros_I_SemestreDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Maestros_III_SemestreDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Maestros_V_SemestreDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_Fecha As System.Windows.Forms.Label
    ''' <summary>
    ''' Column layout: 0 is a row number, 1 to 11 are the copied cells in order, 5, 7 and 9 are read
    ''' as attendances for partials 1, 2 and 3, and 12 holds the attendance total.
    ''' </summary>
    Friend WithEvents DGV_CALIFICACIONALUMNOS As System.Windows.Forms.DataGridView
    Friend WithEvents cbo_AsistenciaGC As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_PromedioGC As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_ATParcialC As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_TParcialC As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_ASParcialC As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_SParcialC As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_APParcialC As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_PParcialC As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' cbo_NumC and the eight combo boxes above are read as parallel lists: item N of each belongs
    ''' to the same student. Every list therefore needs at least as many items as cbo_NumC.
    ''' </summary>
    Friend WithEvents cbo_NumC As System.Windows.Forms.ComboBox


    ''' <summary>
    ''' Rebuilds the grid from scratch, then colours column pairs 4–5, 6–7, 8–9 and 10–11, plus
    ''' column 12. Column 12 is left empty here for the attendance routines to fill.
    ''' </summary>
    Private Sub LLENADO_POR_MATERIA()
    
        'Llenado de los alumnos de un Maestro Correspondiente para el Semestre 
        'Primer Semestre Maestros
        DGV_CALIFICACIONALUMNOS.Rows.Clear()
        For N = 0 To Maestros_I_SemestreDataGridView.Rows.Count - 1
            ' Source cell 7 lands in column 4 and cell 8 in column 5, and so on, up to cell 17 in
            ' column 11.
            DGV_CALIFICACIONALUMNOS.Rows.Add(N + 1, Maestros_I_SemestreDataGridView.Rows(N).Cells(0).Value,
                                         Maestros_I_SemestreDataGridView.Rows(N).Cells(1).Value,
                                       Maestros_I_SemestreDataGridView.Rows(N).Cells(2).Value,
                                       Maestros_I_SemestreDataGridView.Rows(N).Cells(7).Value,
                                       Maestros_I_SemestreDataGridView.Rows(N).Cells(8).Value,
                                           Maestros_I_SemestreDataGridView.Rows(N).Cells(10).Value,
                                           Maestros_I_SemestreDataGridView.Rows(N).Cells(11).Value,
                                           Maestros_I_SemestreDataGridView.Rows(N).Cells(13).Value,
                                           Maestros_I_SemestreDataGridView.Rows(N).Cells(14).Value,
                                           Maestros_I_SemestreDataGridView.Rows(N).Cells(16).Value,
                                           Maestros_I_SemestreDataGridView.Rows(N).Cells(17).Value)
        Next
        For N = 0 To Maestros_III_SemestreDataGridView.Rows.Count - 1
            DGV_CALIFICACIONALUMNOS.Rows.Add(N + 1, Maestros_III_SemestreDataGridView.Rows(N).Cells(0).Value,
                                             Maestros_III_SemestreDataGridView.Rows(N).Cells(1).Value,
                                         Maestros_III_SemestreDataGridView.Rows(N).Cells(2).Value,
                                         Maestros_III_SemestreDataGridView.Rows(N).Cells(7).Value,
                                         Maestros_III_SemestreDataGridView.Rows(N).Cells(8).Value,
                                         Maestros_III_SemestreDataGridView.Rows(N).Cells(10).Value,
                                         Maestros_III_SemestreDataGridView.Rows(N).Cells(11).Value,
                                         Maestros_III_SemestreDataGridView.Rows(N).Cells(13).Value,
                                         Maestros_III_SemestreDataGridView.Rows(N).Cells(14).Value,
                                            Maestros_III_SemestreDataGridView.Rows(N).Cells(16).Value,
                                         Maestros_III_SemestreDataGridView.Rows(N).Cells(17).Value)

        Next
        For N = 0 To Maestros_V_SemestreDataGridView.Rows.Count - 1
            DGV_CALIFICACIONALUMNOS.Rows.Add(N + 1, Maestros_V_SemestreDataGridView.Rows(N).Cells(0).Value,
                                             Maestros_V_SemestreDataGridView.Rows(N).Cells(1).Value,
                                         Maestros_V_SemestreDataGridView.Rows(N).Cells(2).Value,
                                         Maestros_V_SemestreDataGridView.Rows(N).Cells(7).Value,
                                         Maestros_V_SemestreDataGridView.Rows(N).Cells(8).Value,
                                         Maestros_V_SemestreDataGridView.Rows(N).Cells(10).Value,
                                         Maestros_V_SemestreDataGridView.Rows(N).Cells(11).Value,
                                         Maestros_V_SemestreDataGridView.Rows(N).Cells(13).Value,
                                         Maestros_V_SemestreDataGridView.Rows(N).Cells(14).Value,
                                             Maestros_V_SemestreDataGridView.Rows(N).Cells(16).Value,
                                         Maestros_V_SemestreDataGridView.Rows(N).Cells(17).Value)
        Next

        DGV_CALIFICACIONALUMNOS.Columns(4).DefaultCellStyle.BackColor = Color.Aquamarine
        DGV_CALIFICACIONALUMNOS.Columns(5).DefaultCellStyle.BackColor = Color.Aquamarine
        DGV_CALIFICACIONALUMNOS.Columns(6).DefaultCellStyle.BackColor = Color.Coral
        DGV_CALIFICACIONALUMNOS.Columns(7).DefaultCellStyle.BackColor = Color.Coral
        DGV_CALIFICACIONALUMNOS.Columns(8).DefaultCellStyle.BackColor = Color.IndianRed
        DGV_CALIFICACIONALUMNOS.Columns(9).DefaultCellStyle.BackColor = Color.IndianRed
        DGV_CALIFICACIONALUMNOS.Columns(10).DefaultCellStyle.BackColor = Color.Navy
        DGV_CALIFICACIONALUMNOS.Columns(11).DefaultCellStyle.BackColor = Color.Navy
        DGV_CALIFICACIONALUMNOS.Columns(10).DefaultCellStyle.ForeColor = Color.White
        DGV_CALIFICACIONALUMNOS.Columns(11).DefaultCellStyle.ForeColor = Color.White
        DGV_CALIFICACIONALUMNOS.Columns(12).DefaultCellStyle.BackColor = Color.GreenYellow
    End Sub
    ''' <summary>
    ''' The grid needs at least one row, because row 0 is read before any loop. Example: row 0 holds
    ''' 4 in column 5, 3 in column 7 and nothing in column 9, so the second branch runs and row 0
    ''' gets 7. Every other row then gets column 5 plus column 7, even if its own column 9 is
    ''' filled. If row 0 has nothing in column 5, only column 9 is ever used, and if it has neither
    ''' 5 nor 9, no total changes.
    ''' </summary>
    Private Sub Llenado_AsistenciasIII_2()
        ' The first row decides which attendance cells are summed for every row.
        N = 0
        If DGV_CALIFICACIONALUMNOS.Rows(N).Cells(9).Value IsNot Nothing And DGV_CALIFICACIONALUMNOS.Rows(N).Cells(7).Value IsNot Nothing And DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value IsNot Nothing Then
            For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1
                DGV_CALIFICACIONALUMNOS.Rows(N).Cells(12).Value = CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value) + CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(7).Value) + CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(9).Value)
            Next
        ElseIf DGV_CALIFICACIONALUMNOS.Rows(N).Cells(7).Value IsNot Nothing And DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value IsNot Nothing Then
            For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1
                DGV_CALIFICACIONALUMNOS.Rows(N).Cells(12).Value = CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value) + CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(7).Value)
            Next
        ElseIf DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value IsNot Nothing Then
            For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1
                DGV_CALIFICACIONALUMNOS.Rows(N).Cells(12).Value = CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value)
            Next
        ElseIf DGV_CALIFICACIONALUMNOS.Rows(N).Cells(9).Value IsNot Nothing Then
            For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1
                DGV_CALIFICACIONALUMNOS.Rows(N).Cells(12).Value = CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(9).Value)
            Next
        End If

    End Sub
    ''' <summary>
    ''' Sums columns 5, 7 and 9 into column 12, with a blank (Nothing) cell converting to 0. The
    ''' first row whose cells CDbl can't convert ends the routine, so earlier rows are updated and
    ''' later rows keep their old totals.
    ''' </summary>
    Private Sub Llenado_AsistenciasIII()
        On Error GoTo salir
        For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1

            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(12).Value = CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value) + CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(7).Value) + CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(9).Value)
        Next
salir:
    End Sub
    ''' <summary>
    ''' First tries column 5 plus column 7 for every row. If any row fails to convert, control jumps
    ''' to ponert, which redoes all rows more leniently.
    ''' </summary>
    Private Sub Llenado_AsistenciasII()
        On Error GoTo ponert
        For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1

            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(12).Value = CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value) + CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(7).Value)
        Next

        Exit Sub
ponert:
        For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1
            ' A row with a second attendance gets it plus the first one, a blank first one
            ' counting as 0.
            If IsNumeric(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(7).Value) Then
                ' A row whose column 7 isn't numeric is skipped, so it keeps whatever total the
                ' first pass or an earlier run left in column 12.
                DGV_CALIFICACIONALUMNOS.Rows(N).Cells(12).Value = Val("" & DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value) + CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(7).Value)
            End If
        Next
       
    End Sub
    ''' <summary>
    ''' Copies column 5 into column 12 and stops without any message at the first row that can't be
    ''' converted.
    ''' </summary>
    Private Sub Llenado_AsistenciasI()
        'Llenado de Asistencias
        On Error GoTo ponert
        For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1
            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(12).Value = CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value)
        Next
ponert:

    End Sub
    ''' <summary>
    ''' Tries the sums 5+7+9, 7+9, 5+9, 5+7, 5, 7 and 9 in that order. One failing row sends every
    ''' row to the next sum, which rewrites column 12 from row 0. For example, a single row with
    ''' non-numeric text in column 5 makes the whole grid use 7+9.
    ''' </summary>
    Private Sub llenado_Asistencias1()
        'Llenado de las asistencias Correspondientes por alumno
        On Error GoTo L0
        For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1

            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(12).Value = CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value) + CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(7).Value) + CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(9).Value)
        Next
        Exit Sub
' On Error GoTo -1 clears the error in progress, so the next On Error GoTo can catch a later
' failure and send control to the next label.
L0:     On Error GoTo -1
        On Error GoTo L1
        For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1

            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(12).Value = CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(7).Value) + CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(9).Value)
        Next
        Exit Sub
L1:     On Error GoTo -1
        On Error GoTo L2
        For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1

            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(12).Value = CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value) + CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(9).Value)
        Next
        Exit Sub
L2:     On Error GoTo -1
        On Error GoTo L3
        For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1

            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(12).Value = CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value) + CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(7).Value)
        Next
        Exit Sub
L3:     On Error GoTo -1
        On Error GoTo L4
        For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1

            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(12).Value = CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value)
        Next
        Exit Sub
L4:     On Error GoTo -1
        On Error GoTo L5
        For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1

            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(12).Value = CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(7).Value)
        Next
        Exit Sub
L5:     On Error GoTo L5
        For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1

            DGV_CALIFICACIONALUMNOS.Rows(N).Cells(12).Value = CDbl(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(9).Value)
        Next
        Exit Sub
    End Sub
    ''' <summary>
    ''' Inserts one new row per student. The three date columns all take lbl_Fecha.Text, and every
    ''' value is sent as a quoted text literal.
    ''' </summary>
    Private Sub GUARDANDO_Calificaciones()
        'GUARDANDO CALIFICACIONES
        Try
            ' The loop count comes from cbo_NumC. If another list is shorter, the index error
            ' jumps to Catch after the earlier rows are already inserted, and the connection stays
            ' open.
            For N = 0 To cbo_NumC.Items.Count - 1
                SQL = "INSERT INTO [Maestros I Semestre] ([PRIMER PARCIAL], [Asistencia 1], [Fecha PRIMER PARCIAL], [SEGUNDO PARCIAL], [Asistencia 2], [Fecha SEGUNDO PARCIAL], [TERCER PARCIAL], [Asistencia 3], [Fecha TERCER PARCIAL], [PROMEDIO CALIFICACION], [PROMEDIO ASISTENCIAS]) VALUES ('" & TEXTO_SQL(cbo_PParcialC.Items(N)) & "','" & TEXTO_SQL(cbo_APParcialC.Items(N)) & "','" & TEXTO_SQL(lbl_Fecha.Text) & "','" & TEXTO_SQL(cbo_SParcialC.Items(N)) & "','" & TEXTO_SQL(cbo_ASParcialC.Items(N)) & "','" & TEXTO_SQL(lbl_Fecha.Text) & "','" & TEXTO_SQL(cbo_TParcialC.Items(N)) & "','" & TEXTO_SQL(cbo_ATParcialC.Items(N)) & "','" & TEXTO_SQL(lbl_Fecha.Text) & "','" & TEXTO_SQL(cbo_PromedioGC.Items(N)) & "','" & TEXTO_SQL(cbo_AsistenciaGC.Items(N)) & "')"
                commDK.CommandText = SQL
                commDK.ExecuteNonQuery()
            Next
            MsgBox("La Calificacion se ha Actualizado, debe Importar el Archivo para enviarlos al Departamento de SERVICIOS ESCOLARES", MsgBoxStyle.Information, TITULO)
            conexDK.Close()
        Catch ex As Exception
            MsgBox(Err.Description, vbExclamation, TITULO)
        End Try
    End Sub
    ''' <summary>
    ''' For the row whose Numero matches item N of cbo_NumC, updates the first partial's grade,
    ''' attendance and date, plus both averages.
    ''' </summary>
    Private Sub MODIFICANDO_Calificaciones_PARCIAL1()
        For N = 0 To cbo_NumC.Items.Count - 1
            SQL = "UPDATE [Maestros I Semestre] SET [PRIMER PARCIAL]='" & TEXTO_SQL(cbo_PParcialC.Items(N)) & "', [Asistencia 1] = '" & TEXTO_SQL(cbo_APParcialC.Items(N)) & "',[Fecha PRIMER PARCIAL]='" & TEXTO_SQL(lbl_Fecha.Text) & "',[PROMEDIO CALIFICACION]='" & TEXTO_SQL(cbo_PromedioGC.Items(N)) & "',[PROMEDIO ASISTENCIAS]='" & TEXTO_SQL(cbo_AsistenciaGC.Items(N)) & "'WHERE Numero='" & TEXTO_SQL(cbo_NumC.Items(N)) & "'"
            commDK.CommandText = SQL
            ' Each row has its own Try, so a failed row shows its message and the loop carries on
            ' with the next student.
            Try
                commDK.ExecuteNonQuery()
                ' The success message and the close happen only when the last row's update
                ' succeeds. If that update fails, the connection stays open.
                If N = cbo_NumC.Items.Count - 1 Then

                    MsgBox("Los Alumnos han sido Evaluados", MsgBoxStyle.Information, TITULO)
                    conexDK.Close()
                End If
            Catch ex As Exception
                MsgBox(Err.Description, vbExclamation, TITULO)
            End Try

        Next
    End Sub
    ''' <summary>
    ''' Follows the same per-row pattern as the first-partial update but writes the second-partial
    ''' columns. Both routines overwrite the two average columns.
    ''' </summary>
    Private Sub MODIFICANDO_Calificaciones_PARCIAL2()
        For N = 0 To cbo_NumC.Items.Count - 1
            SQL = "UPDATE [Maestros I Semestre] SET [SEGUNDO PARCIAL]='" & TEXTO_SQL(cbo_SParcialC.Items(N)) & "',[Asistencia 2]='" & TEXTO_SQL(cbo_ASParcialC.Items(N)) & "',[Fecha SEGUNDO PARCIAL]='" & TEXTO_SQL(lbl_Fecha.Text) & "',[PROMEDIO CALIFICACION]='" & TEXTO_SQL(cbo_PromedioGC.Items(N)) & "',[PROMEDIO ASISTENCIAS]='" & TEXTO_SQL(cbo_AsistenciaGC.Items(N)) & "'WHERE Numero='" & TEXTO_SQL(cbo_NumC.Items(N)) & "'"
            commDK.CommandText = SQL
            Try
                commDK.ExecuteNonQuery()
                If N = cbo_NumC.Items.Count - 1 Then

                    MsgBox("Los Alumnos han sido Evaluados", MsgBoxStyle.Information, TITULO)
                    conexDK.Close()
                End If
            Catch ex As Exception
                MsgBox(Err.Description, vbExclamation, TITULO)
            End Try
        Next
    End Sub
    ''' <summary>
    ''' A student can't have attended more sessions than were held: the highest attendance in the
    ''' partial's grid column raises its session box to it when the box holds less.
    ''' </summary>
    Private Sub Buscar_ValorAlto(ByVal Columna As Integer, ByVal Caja As TextBox)
        ' Alto starts at 0, so a grid with no rows, or only blank or negative values, never
        ' changes the box.
        Dim Alto As Double = 0
        For Fila = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1
            ' Blank cells become 0 through Val("" & ...). Example: values 3, 5 and blank give Alto
            ' 5.
            If Val("" & DGV_CALIFICACIONALUMNOS.Rows(Fila).Cells(Columna).Value) > Alto Then Alto = Val("" & DGV_CALIFICACIONALUMNOS.Rows(Fila).Cells(Columna).Value)
        Next
        ' Continuing the example, a box holding 4 becomes 5, and a box holding 6 is left as it is.
        If Val(Caja.Text) < Alto Then Caja.Text = Alto
    End Sub
    ''' <summary>
    ''' Partials 1, 2 and 3 map to grid columns 5, 7 and 9 and to boxes txt_asistencia1 to
    ''' txt_asistencia3.
    ''' </summary>
    Private Sub Buscar_ValorAltoParcial1()
        Buscar_ValorAlto(5, txt_asistencia1)
    End Sub
    Private Sub Buscar_ValorAltoParcial2()
        Buscar_ValorAlto(7, txt_asistencia2)
    End Sub
    Private Sub Buscar_ValorAltoParcial3()
        Buscar_ValorAlto(9, txt_asistencia3)
    End Sub
    ''' <summary>
    ''' Stores the partial's session count in the Asistencias row of the group, teacher and subject,
    ''' which Asistencias_por_Grupo reads back. commDK is left without parameters for the
    ''' MODIFICANDO_ routines that follow.
    ''' </summary>
    Private Sub TotalAsistencias(ByVal Columna As String, ByVal Caja As TextBox)
        ' Columna is pasted into the SQL text, so it must be a column name; the wrappers pass only
        ' ASISTENCIA1 to ASISTENCIA3.
        SQL = "UPDATE Asistencias SET " & Columna & "=? WHERE Grupo=? AND Maestro=? AND Materia=?"
        commDK.CommandText = SQL
        commDK.Parameters.Clear()
        ' OleDb binds ? placeholders by position and ignores these names, so the four adds must
        ' stay in the same order as the ? marks.
        commDK.Parameters.AddWithValue("@p1", Caja.Text)
        commDK.Parameters.AddWithValue("@p2", cbo_GRUPO.Text)
        commDK.Parameters.AddWithValue("@p3", cbo_Docente.Text)
        commDK.Parameters.AddWithValue("@p4", cbo_MATERIA.Text)
        Try
            commDK.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(Err.Description, vbExclamation, TITULO)
        End Try
        commDK.Parameters.Clear()
    End Sub
    ''' <summary>
    ''' Partials 1, 2 and 3 write the ASISTENCIA1, ASISTENCIA2 and ASISTENCIA3 columns from the
    ''' matching txt_asistencia box.
    ''' </summary>
    Private Sub TotalAsistenciasParcial1()
        TotalAsistencias("ASISTENCIA1", txt_asistencia1)
    End Sub
    Private Sub TotalAsistenciasParcial2()
        TotalAsistencias("ASISTENCIA2", txt_asistencia2)
    End Sub
    Private Sub TotalAsistenciasParcial3()
        TotalAsistencias("ASISTENCIA3", txt_asistencia3)
    End Sub
    ''' <summary>
    ''' Every value in the INSERT and UPDATE strings above passes through here. Example: 8'5 becomes
    ''' 8''5, which the quoted literal reads back as 8'5, and no other character is changed.
    ''' </summary>
    Private Function TEXTO_SQL(ByVal Valor As Object) As String
        'Duplica las comillas simples para usar el valor dentro de una cadena SQL
        Return Replace(CStr(Valor), "'", "''")
    End Function
End Class
