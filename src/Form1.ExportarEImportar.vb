' Moves a group's grade data between the form's grid, its combo and text boxes, saved files and a
' printable format. To save, PREPARARGUARDAR copies grid cells 1 to 11 of each row into one combo
' list per column. EXPORTAR_DATOS3Parciales then joins each list into a multi-line text box, and a
' GUARDAR_DATOS routine writes those boxes as one hyphen-separated record. Each step reads what
' the one before left, so they run in that order. To load, a Buscar_Datos routine reads a file
' into txt_InformacionImp and a DATOS_IMPORTAR routine splits it back into the boxes and lists,
' while the Imprimir routines write a partial's grid format as a Word document or tab-separated
' text.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the per-column lists into one text box per column, each item followed by CrLf, so a
    ''' GUARDAR routine can write a whole column as one field. Every list is read at each index of
    ''' cbo_NumC, so each of them needs at least as many items as cbo_NumC, which PREPARARGUARDAR
    ''' gives by filling them row by row.
    ''' </summary>
    Private Sub EXPORTAR_DATOS3Parciales()
        txt_InformacionImp.Text = ""
        ' Appends to whatever the column boxes already hold, since only txt_InformacionImp is
        ' emptied above. Example: items "1" and "2" add "1" CrLf "2" CrLf.
        For N = 0 To (cbo_NumC.Items.Count - 1)
            txt_NumC.Text = txt_NumC.Text & cbo_NumC.Items(N) & vbCrLf
            txt_NControlC.Text = txt_NControlC.Text & cbo_NControlC.Items(N) & vbCrLf
            txt_NombreC.Text = txt_NombreC.Text & cbo_NombreC.Items(N) & vbCrLf
            txt_PParcialC.Text = txt_PParcialC.Text & cbo_PParcialC.Items(N) & vbCrLf
            txt_APParcialC.Text = txt_APParcialC.Text & cbo_APParcialC.Items(N) & vbCrLf
            txt_SParcialC.Text = txt_SParcialC.Text & cbo_SParcialC.Items(N) & vbCrLf
            txt_ASParcialC.Text = txt_ASParcialC.Text & cbo_ASParcialC.Items(N) & vbCrLf
            txt_TParcialC.Text = txt_TParcialC.Text & cbo_TParcialC.Items(N) & vbCrLf
            txt_ATParcialC.Text = txt_ATParcialC.Text & cbo_ATParcialC.Items(N) & vbCrLf

        Next
        ' Group, teacher and subject are single values, taken from each combo's current text
        ' rather than from its list.
        txt_GRUPO.Text = cbo_GRUPO.Text
        txt_Docente.Text = cbo_Docente.Text
        txt_MATERIA.Text = cbo_MATERIA.Text
    End Sub

    ''' <summary>
    ''' Writes the student columns and the first partial's two columns as one record, with fields
    ''' joined by hyphens and ending in the label PARCIAL 1. Write wraps the whole string in quotes,
    ''' and Buscar_Datos strips them again. OpenMode.Output replaces the content of an existing
    ''' file, and file number 1 is fixed, so no other file may be open on it.
    ''' </summary>
    Private Sub GUARDAR_DATOS1Parcial()
        ' A cancelled dialog writes nothing. An error from FileOpen or Write jumps to the end
        ' label, which closes the file and shows the error.
        On Error GoTo TERMINARGUARDAR1
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
        ' Field positions are 0 NumC, 1 NControlC, 2 NombreC, 3 PParcialC, 4 APParcialC, 5 GRUPO,
        ' 6 Docente, 7 MATERIA and 8 the label, which are the indexes DATOS_IMPORTAR1Parcial reads
        ' back.
        Write(1, txt_NumC.Text + "-" + txt_NControlC.Text + "-" + txt_NombreC.Text + "-" + txt_PParcialC.Text + "-" + txt_APParcialC.Text + "-" + txt_GRUPO.Text + "-" + txt_Docente.Text + "-" + txt_MATERIA.Text + "-PARCIAL 1")
        FileClose(1)
        Exit Sub
TERMINARGUARDAR1:
        FileClose(1)
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, TITULO)
    End Sub

    ''' <summary>
    ''' Same flow as GUARDAR_DATOS1Parcial, with the second partial's boxes at positions 3 and 4 and
    ''' the label PARCIAL 2. DATOS_IMPORTAR2Parciales reads this layout back with the same indexes.
    ''' </summary>
    Private Sub GUARDAR_DATOS2Parciales()
        On Error GoTo TERMINARGUARDAR1
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
        Write(1, txt_NumC.Text + "-" + txt_NControlC.Text + "-" + txt_NombreC.Text + "-" + txt_SParcialC.Text + "-" + txt_ASParcialC.Text + "-" + txt_GRUPO.Text + "-" + txt_Docente.Text + "-" + txt_MATERIA.Text + "-PARCIAL 2")
        FileClose(1)
        Exit Sub
TERMINARGUARDAR1:
        FileClose(1)
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, TITULO)
    End Sub

    ''' <summary>
    ''' Same flow again, with the third partial's boxes at positions 3 and 4 and the label PARCIAL
    ''' 3, the layout DATOS_IMPORTAR3Parciales reads.
    ''' </summary>
    Private Sub GUARDAR_DATOS3Parciales()
        On Error GoTo TERMINARGUARDAR1
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
        Write(1, txt_NumC.Text + "-" + txt_NControlC.Text + "-" + txt_NombreC.Text + "-" + txt_TParcialC.Text + "-" + txt_ATParcialC.Text + "-" + txt_GRUPO.Text + "-" + txt_Docente.Text + "-" + txt_MATERIA.Text + "-PARCIAL 3")
        FileClose(1)
        Exit Sub
TERMINARGUARDAR1:
        FileClose(1)
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, TITULO)
    End Sub

    ''' <summary>
    ''' Rebuilds the eleven column lists from the grid. Each row's cells 1 to 11 go into the list
    ''' for that column and cell 0 is not read, so index N in every list is grid row N.
    ''' </summary>
    Private Sub PREPARARGUARDAR()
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
        ' Set after the clears, so from here on a failing cell index or Add is skipped and
        ' execution goes on with the next statement.
        On Error Resume Next
        For N = 0 To DGV_CALIFICACIONALUMNOS.Rows.Count - 1
            'Cargamos las columnas de los datos del alumno 
            cbo_NumC.Items.Add(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(1).Value)
            cbo_NControlC.Items.Add(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(2).Value)
            cbo_NombreC.Items.Add(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(3).Value)
            'Datos Parciales 1
            cbo_PParcialC.Items.Add(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(4).Value)
            cbo_APParcialC.Items.Add(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(5).Value)
            'Datos Parciales 2
            cbo_SParcialC.Items.Add(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(6).Value)
            cbo_ASParcialC.Items.Add(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(7).Value)
            'Datos Parciales 3
            cbo_TParcialC.Items.Add(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(8).Value)
            cbo_ATParcialC.Items.Add(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(9).Value)
            'Datos Parciales Generales
            cbo_PromedioGC.Items.Add(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(10).Value)
            cbo_AsistenciaGC.Items.Add(DGV_CALIFICACIONALUMNOS.Rows(N).Cells(11).Value)

        Next
    End Sub
    ''' <summary>
    ''' Loads a saved record for a DATOS_IMPORTAR routine by reading the chosen file into
    ''' txt_InformacionImp and stripping the characters around the record. A read error shows a
    ''' message box and leaves the box empty, because the text is assigned only after ReadToEnd
    ''' succeeds.
    ''' </summary>
    Private Sub Buscar_Datos()
        ' Cleared first so a cancelled dialog leaves the name and the text empty, and the read
        ' and the trim below are skipped.
        OpenFileTXT.FileName = ""
        txt_InformacionImp.Text = ""
        'Mostramos y Accedemos a Buscar archivos 
        OpenFileTXT.ShowDialog()
        If (OpenFileTXT.FileName <> "") Then
            Try
                Dim buscador As StreamReader
                buscador = File.OpenText(OpenFileTXT.FileName)

                ' The whole file goes into one text box, each CrLf reduced to the Cr that the import
                ' routines split it on.
                txt_InformacionImp.Text = buscador.ReadToEnd.Replace(vbLf, "")
                buscador.Close()
                'Pasamos el contenido a TextBox

            Catch ex As Exception
                MsgBox("Lectura de archivo fallida. Las razones son las siguientes" + ex.ToString, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, TITULO)
            Finally

            End Try
        End If

        Dim Lon As Integer
        ' After a cancel the box is empty, so nothing is trimmed.
        Lon = Len(Me.txt_InformacionImp.Text)

        'Ordenar contenido del TextBox
        If Lon >= 3 Then
            ' Keeps characters 2 to Lon-2, dropping the first character (the quote Write opens the
            ' string with) and the last two. Example: Lon 12 keeps the 9 characters starting at
            ' the second. The Lon >= 3 test keeps the length argument from going negative.
            txt_InformacionImp.Text = Mid(txt_InformacionImp.Text, 2, Lon - 3)
        End If


    End Sub
    ''' <summary>
    ''' Same as Buscar_Datos but through OpenFileTXT2. The emptied name, the Cr-only text and the
    ''' trim work the same way, so a cancelled pick leaves txt_InformacionImp empty.
    ''' </summary>
    Private Sub Buscar_Datos1y2()
        OpenFileTXT2.FileName = ""
        txt_InformacionImp.Text = ""
        'Mostramos y Accedemos a Buscar archivos 
        OpenFileTXT2.ShowDialog()
        If (OpenFileTXT2.FileName <> "") Then
            Try
                Dim buscador As StreamReader
                buscador = File.OpenText(OpenFileTXT2.FileName)

                txt_InformacionImp.Text = buscador.ReadToEnd.Replace(vbLf, "")
                buscador.Close()
                'Pasamos el contenido a TextBox

            Catch ex As Exception
                MsgBox("Lectura de archivo fallida. Las razones son las siguientes" + ex.ToString, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, TITULO)
            Finally

            End Try
        End If

        Dim Lon As Integer
        Lon = Len(Me.txt_InformacionImp.Text)

        'Ordenar contenido del TextBox
        If Lon >= 3 Then
            ' Drops the first character and the last two, as in Buscar_Datos.
            txt_InformacionImp.Text = Mid(txt_InformacionImp.Text, 2, Lon - 3)
        End If


    End Sub
    ''' <summary>
    ''' Third copy of the loader, differing from Buscar_Datos only in using OpenFileTXT3.
    ''' </summary>
    Private Sub Buscar_Datos1al3()
        OpenFileTXT3.FileName = ""
        txt_InformacionImp.Text = ""
        'Mostramos y Accedemos a Buscar archivos 
        OpenFileTXT3.ShowDialog()
        If (OpenFileTXT3.FileName <> "") Then
            Try
                Dim buscador As StreamReader
                buscador = File.OpenText(OpenFileTXT3.FileName)

                txt_InformacionImp.Text = buscador.ReadToEnd.Replace(vbLf, "")
                buscador.Close()
                'Pasamos el contenido a TextBox

            Catch ex As Exception
                MsgBox("Lectura de archivo fallida. Las razones son las siguientes" + ex.ToString, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, TITULO)
            Finally

            End Try
        End If
        Dim Lon As Integer
        Lon = Len(Me.txt_InformacionImp.Text)

        'Ordenar contenido del TextBox
        If Lon >= 3 Then
            ' Example: a 5-character text keeps only characters 2 and 3.
            txt_InformacionImp.Text = Mid(txt_InformacionImp.Text, 2, Lon - 3)
        End If


    End Sub

    ''' <summary>
    ''' Splits the record in txt_InformacionImp on hyphens and puts each field back by position: 0
    ''' to 4 into the student and first-partial boxes, 5 to 7 into group, teacher and subject, and 8
    ''' into textParciales. Each column box then becomes a list again by splitting on Cr.
    ''' </summary>
    Private Sub DATOS_IMPORTAR1Parcial()
        ' With Resume Next, a record with fewer than nine fields does not stop the routine. Each
        ' failing Campos index is skipped, so the boxes for the missing fields stay as cleared
        ' below.
        On Error Resume Next
        Dim Campos() As String
        ' Fields are found only by position, so a hyphen inside a name or other value would move
        ' every later field one place along.
        Campos = txt_InformacionImp.Text.Split("-"c)


        txt_NumC.Text = ""
        txt_NControlC.Text = ""
        txt_NombreC.Text = ""
        txt_PParcialC.Text = ""
        txt_APParcialC.Text = ""

        ' The general average and attendance boxes are emptied but get no field from the record.
        txt_PromedioGC.Text = ""
        txt_AsistenciaGC.Text = ""

        txt_GRUPO.Text = ""
        txt_Docente.Text = ""
        txt_MATERIA.Text = ""
        textParciales = ""

        txt_NumC.Text = Campos(0)
        txt_NControlC.Text = Campos(1)
        txt_NombreC.Text = Campos(2)
        txt_PParcialC.Text = Campos(3)
        txt_APParcialC.Text = Campos(4)

        txt_GRUPO.Text = Campos(5)
        txt_Docente.Text = Campos(6)
        txt_MATERIA.Text = Campos(7)
        textParciales = Campos(8)

        ' Split on Cr: "a" Cr "b" Cr gives "a", "b" and "". Items are appended to whatever the lists
        ' already hold.
        cbo_NumC.Items.AddRange(txt_NumC.Text.Split(ControlChars.Cr))
        cbo_NControlC.Items.AddRange(txt_NControlC.Text.Split(ControlChars.Cr))
        cbo_NombreC.Items.AddRange(txt_NombreC.Text.Split(ControlChars.Cr))
        cbo_PParcialC.Items.AddRange(txt_PParcialC.Text.Split(ControlChars.Cr))
        cbo_APParcialC.Items.AddRange(txt_APParcialC.Text.Split(ControlChars.Cr))

        ' Drops the empty last item left by the trailing Cr of each saved column. The boxes keep
        ' their text with the Cr separators.
        cbo_NumC.Items.RemoveAt(cbo_NumC.Items.Count - 1)
        cbo_NControlC.Items.RemoveAt(cbo_NControlC.Items.Count - 1)
        cbo_NombreC.Items.RemoveAt(cbo_NombreC.Items.Count - 1)
        cbo_PParcialC.Items.RemoveAt(cbo_PParcialC.Items.Count - 1)
        cbo_APParcialC.Items.RemoveAt(cbo_APParcialC.Items.Count - 1)
    End Sub
    ''' <summary>
    ''' Same as DATOS_IMPORTAR1Parcial, but fields 3 and 4 go to the second partial's boxes and
    ''' lists, matching what GUARDAR_DATOS2Parciales writes.
    ''' </summary>
    Private Sub DATOS_IMPORTAR2Parciales()
        On Error Resume Next
        Dim Campos() As String
        Campos = txt_InformacionImp.Text.Split("-"c)


        txt_NumC.Text = ""
        txt_NControlC.Text = ""
        txt_NombreC.Text = ""
        txt_SParcialC.Text = ""
        txt_ASParcialC.Text = ""

        txt_PromedioGC.Text = ""
        txt_AsistenciaGC.Text = ""

        txt_GRUPO.Text = ""
        txt_Docente.Text = ""
        txt_MATERIA.Text = ""
        textParciales = ""

        txt_NumC.Text = Campos(0)
        txt_NControlC.Text = Campos(1)
        txt_NombreC.Text = Campos(2)
        txt_SParcialC.Text = Campos(3)
        txt_ASParcialC.Text = Campos(4)

        txt_GRUPO.Text = Campos(5)
        txt_Docente.Text = Campos(6)
        txt_MATERIA.Text = Campos(7)
        textParciales = Campos(8)

        cbo_NumC.Items.AddRange(txt_NumC.Text.Split(ControlChars.Cr))
        cbo_NControlC.Items.AddRange(txt_NControlC.Text.Split(ControlChars.Cr))
        cbo_NombreC.Items.AddRange(txt_NombreC.Text.Split(ControlChars.Cr))
        cbo_SParcialC.Items.AddRange(txt_SParcialC.Text.Split(ControlChars.Cr))
        cbo_ASParcialC.Items.AddRange(txt_ASParcialC.Text.Split(ControlChars.Cr))

        cbo_NumC.Items.RemoveAt(cbo_NumC.Items.Count - 1)
        cbo_NControlC.Items.RemoveAt(cbo_NControlC.Items.Count - 1)
        cbo_NombreC.Items.RemoveAt(cbo_NombreC.Items.Count - 1)
        cbo_SParcialC.Items.RemoveAt(cbo_SParcialC.Items.Count - 1)
        cbo_ASParcialC.Items.RemoveAt(cbo_ASParcialC.Items.Count - 1)
    End Sub
    ''' <summary>
    ''' Same again, with fields 3 and 4 going to the third partial's boxes and lists, matching
    ''' GUARDAR_DATOS3Parciales.
    ''' </summary>
    Private Sub DATOS_IMPORTAR3Parciales()
        On Error Resume Next
        Dim Campos() As String
        Campos = txt_InformacionImp.Text.Split("-"c)


        txt_NumC.Text = ""
        txt_NControlC.Text = ""
        txt_NombreC.Text = ""
        txt_TParcialC.Text = ""
        txt_ATParcialC.Text = ""

        txt_PromedioGC.Text = ""
        txt_AsistenciaGC.Text = ""

        txt_GRUPO.Text = ""
        txt_Docente.Text = ""
        txt_MATERIA.Text = ""
        textParciales = ""

        txt_NumC.Text = Campos(0)
        txt_NControlC.Text = Campos(1)
        txt_NombreC.Text = Campos(2)
        txt_TParcialC.Text = Campos(3)
        txt_ATParcialC.Text = Campos(4)

        txt_GRUPO.Text = Campos(5)
        txt_Docente.Text = Campos(6)
        txt_MATERIA.Text = Campos(7)
        textParciales = Campos(8)

        cbo_NumC.Items.AddRange(txt_NumC.Text.Split(ControlChars.Cr))
        cbo_NControlC.Items.AddRange(txt_NControlC.Text.Split(ControlChars.Cr))
        cbo_NombreC.Items.AddRange(txt_NombreC.Text.Split(ControlChars.Cr))
        cbo_TParcialC.Items.AddRange(txt_TParcialC.Text.Split(ControlChars.Cr))
        cbo_ATParcialC.Items.AddRange(txt_ATParcialC.Text.Split(ControlChars.Cr))

        cbo_NumC.Items.RemoveAt(cbo_NumC.Items.Count - 1)
        cbo_NControlC.Items.RemoveAt(cbo_NControlC.Items.Count - 1)
        cbo_NombreC.Items.RemoveAt(cbo_NombreC.Items.Count - 1)
        cbo_TParcialC.Items.RemoveAt(cbo_TParcialC.Items.Count - 1)
        cbo_ATParcialC.Items.RemoveAt(cbo_ATParcialC.Items.Count - 1)
    End Sub
    ''' <summary>
    ''' Reads an eleven-field layout: 0 to 2 are the student columns, 3 and 4 the first partial, 5
    ''' and 6 the second, 7 to 9 group, teacher and subject, and 10 the label. The extra pair moves
    ''' group, teacher and subject two places on from the single-partial layout.
    ''' </summary>
    Private Sub DATOS_IMPORTAR1y2Parciales()
        On Error Resume Next
        Dim Campos() As String
        Campos = txt_InformacionImp.Text.Split("-"c)


        txt_NumC.Text = ""
        txt_NControlC.Text = ""
        txt_NombreC.Text = ""
        txt_PParcialC.Text = ""
        txt_APParcialC.Text = ""
        txt_SParcialC.Text = ""
        txt_ASParcialC.Text = ""
        txt_PromedioGC.Text = ""
        txt_AsistenciaGC.Text = ""

        txt_GRUPO.Text = ""
        txt_Docente.Text = ""
        txt_MATERIA.Text = ""
        textParciales = ""

        txt_NumC.Text = Campos(0)
        txt_NControlC.Text = Campos(1)
        txt_NombreC.Text = Campos(2)
        txt_PParcialC.Text = Campos(3)
        txt_APParcialC.Text = Campos(4)

        txt_SParcialC.Text = Campos(5)
        txt_ASParcialC.Text = Campos(6)

        txt_GRUPO.Text = Campos(7)
        txt_Docente.Text = Campos(8)
        txt_MATERIA.Text = Campos(9)
        textParciales = Campos(10)

        cbo_NumC.Items.AddRange(txt_NumC.Text.Split(ControlChars.Cr))
        cbo_NControlC.Items.AddRange(txt_NControlC.Text.Split(ControlChars.Cr))
        cbo_NombreC.Items.AddRange(txt_NombreC.Text.Split(ControlChars.Cr))
        cbo_PParcialC.Items.AddRange(txt_PParcialC.Text.Split(ControlChars.Cr))
        cbo_APParcialC.Items.AddRange(txt_APParcialC.Text.Split(ControlChars.Cr))
        cbo_SParcialC.Items.AddRange(txt_SParcialC.Text.Split(ControlChars.Cr))
        cbo_ASParcialC.Items.AddRange(txt_ASParcialC.Text.Split(ControlChars.Cr))

        cbo_NumC.Items.RemoveAt(cbo_NumC.Items.Count - 1)
        cbo_NControlC.Items.RemoveAt(cbo_NControlC.Items.Count - 1)
        cbo_NombreC.Items.RemoveAt(cbo_NombreC.Items.Count - 1)
        cbo_PParcialC.Items.RemoveAt(cbo_PParcialC.Items.Count - 1)
        cbo_APParcialC.Items.RemoveAt(cbo_APParcialC.Items.Count - 1)
        cbo_SParcialC.Items.RemoveAt(cbo_SParcialC.Items.Count - 1)
        cbo_ASParcialC.Items.RemoveAt(cbo_ASParcialC.Items.Count - 1)
    End Sub
    ''' <summary>
    ''' Reads a thirteen-field layout: the third partial's pair sits at 7 and 8, group, teacher and
    ''' subject at 9 to 11, and the label at 12. With Resume Next, a shorter record fills only the
    ''' boxes up to its last field.
    ''' </summary>
    Private Sub DATOS_IMPORTAR1al3Parciales()
        On Error Resume Next
        Dim Campos() As String
        Campos = txt_InformacionImp.Text.Split("-"c)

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
        textParciales = ""

        txt_NumC.Text = Campos(0)
        txt_NControlC.Text = Campos(1)
        txt_NombreC.Text = Campos(2)
        txt_PParcialC.Text = Campos(3)
        txt_APParcialC.Text = Campos(4)

        txt_SParcialC.Text = Campos(5)
        txt_ASParcialC.Text = Campos(6)
        txt_TParcialC.Text = Campos(7)
        txt_ATParcialC.Text = Campos(8)

        txt_GRUPO.Text = Campos(9)
        txt_Docente.Text = Campos(10)
        txt_MATERIA.Text = Campos(11)
        textParciales = Campos(12)

        cbo_NumC.Items.AddRange(txt_NumC.Text.Split(ControlChars.Cr))
        cbo_NControlC.Items.AddRange(txt_NControlC.Text.Split(ControlChars.Cr))
        cbo_NombreC.Items.AddRange(txt_NombreC.Text.Split(ControlChars.Cr))
        cbo_PParcialC.Items.AddRange(txt_PParcialC.Text.Split(ControlChars.Cr))
        cbo_APParcialC.Items.AddRange(txt_APParcialC.Text.Split(ControlChars.Cr))
        cbo_SParcialC.Items.AddRange(txt_SParcialC.Text.Split(ControlChars.Cr))
        cbo_ASParcialC.Items.AddRange(txt_ASParcialC.Text.Split(ControlChars.Cr))
        cbo_TParcialC.Items.AddRange(txt_TParcialC.Text.Split(ControlChars.Cr))
        cbo_ATParcialC.Items.AddRange(txt_ATParcialC.Text.Split(ControlChars.Cr))

        ' Nine lists are trimmed, one for each list filled above; the general average and
        ' attendance lists are left untouched.
        cbo_NumC.Items.RemoveAt(cbo_NumC.Items.Count - 1)
        cbo_NControlC.Items.RemoveAt(cbo_NControlC.Items.Count - 1)
        cbo_NombreC.Items.RemoveAt(cbo_NombreC.Items.Count - 1)
        cbo_PParcialC.Items.RemoveAt(cbo_PParcialC.Items.Count - 1)
        cbo_APParcialC.Items.RemoveAt(cbo_APParcialC.Items.Count - 1)
        cbo_SParcialC.Items.RemoveAt(cbo_SParcialC.Items.Count - 1)
        cbo_ASParcialC.Items.RemoveAt(cbo_ASParcialC.Items.Count - 1)
        cbo_TParcialC.Items.RemoveAt(cbo_TParcialC.Items.Count - 1)
        cbo_ATParcialC.Items.RemoveAt(cbo_ATParcialC.Items.Count - 1)
    End Sub
    ''' <summary>
    ''' Each Imprimir routine only picks the partial's grid. That grid supplies the header row,
    ''' while the student rows come from ListBox2 inside Imprimir_Formato.
    ''' </summary>
    Private Sub Imprimir_1Parcial()
        Imprimir_Formato(DGV_Parcial1)
    End Sub
    Private Sub Imprimir_2Parcial()
        Imprimir_Formato(DGV_Parcial2)
    End Sub
    Private Sub Imprimir_3Parcial()
        Imprimir_Formato(DGV_Parcial3)
    End Sub
    ''' <summary>
    ''' Writes the partial's grade format to the file chosen in SaveFileDialog4: the heading, the
    ''' header texts of the partial's grid and one row per student from ListBox2, which holds the
    ''' grid's cells row by row. A .docx gets a Word document; .doc and .txt get tab-separated text.
    ''' </summary>
    Private Sub Imprimir_Formato(ByVal Tabla As DataGridView)
        ' FileName is emptied so that a cancelled dialog shows up as an empty name and nothing is
        ' written.
        SaveFileDialog4.FileName = ""
        SaveFileDialog4.ShowDialog()
        If SaveFileDialog4.FileName = "" Then Exit Sub
        ' Seven heading lines, the last joining the partial's text with the date label.
        Dim Encabezado() As String = {"Ciclo Escolar: " & txt_CicloEscolar.Text, "Semestre: " & cbo_SEMESTRE.Text, "Grupo: " & cbo_GRUPO.Text, "Carrera: " & txt_CARRERA.Text, "Docente: " & cbo_Docente.Text, "Materia: " & cbo_MATERIA.Text, txt_Parciales.Text & "   Fecha: " & lbl_Fecha.Text}
        Dim Columnas As Integer = Tabla.Columns.Count
        Dim Filas As New List(Of String())
        ' The first row holds the grid's header texts, one per column.
        Dim Celdas(Columnas - 1) As String
        For Columna = 0 To Columnas - 1
            Celdas(Columna) = Tabla.Columns(Columna).HeaderText
        Next
        Filas.Add(Celdas)
        ' ListBox2 is read in steps of the column count, one step per row. Example: 3 columns and
        ' 7 items give rows starting at items 0, 3 and 6, and the last row fills only its first
        ' cell while the other two stay Nothing.
        For Elemento = 0 To ListBox2.Items.Count - 1 Step Columnas
            ' A new array per row is needed because Filas keeps a reference to each array.
            ' Refilling the same one would make every row repeat the last.
            ReDim Celdas(Columnas - 1)
            For Columna = 0 To Columnas - 1
                If Elemento + Columna < ListBox2.Items.Count Then Celdas(Columna) = ListBox2.Items(Elemento + Columna)
            Next
            Filas.Add(Celdas)
        Next
        ' LCase makes the test case-insensitive, so .DOCX also goes to the Word writer and every
        ' other extension gets text.
        If LCase(Path.GetExtension(SaveFileDialog4.FileName)) = ".docx" Then
            Escribir_Docx(SaveFileDialog4.FileName, Encabezado, Filas)
        Else
            ' The text layout puts the heading lines first, then each row's cells joined by tabs;
            ' String.Join writes a Nothing cell as an empty string.
            Dim Lineas As New List(Of String)(Encabezado)
            For Each Fila In Filas
                Lineas.Add(String.Join(vbTab, Fila))
            Next
            ' WriteAllLines replaces an existing file and ends each line with a newline.
            File.WriteAllLines(SaveFileDialog4.FileName, Lineas)
        End If
    End Sub
    ''' <summary>
    ''' A WordprocessingML package: one paragraph per heading line, then a bordered table.
    ''' </summary>
    Private Sub Escribir_Docx(ByVal Archivo As String, ByVal Encabezado() As String, ByVal Filas As List(Of String()))
        ' Every element and the border attribute are written in this namespace, so the writer puts
        ' them all under the w prefix declared on the root element.
        Const W As String = "http://schemas.openxmlformats.org/wordprocessingml/2006/main"
        ' FileMode.Create replaces an existing file. The package writes its own content-types
        ' entry when it is closed.
        Using Paquete As System.IO.Packaging.Package = System.IO.Packaging.Package.Open(Archivo, FileMode.Create)
            Dim Parte As System.IO.Packaging.PackagePart = Paquete.CreatePart(New Uri("/word/document.xml", UriKind.Relative), "application/vnd.openxmlformats-officedocument.wordprocessingml.document.main+xml")
            ' Ending this Using flushes the XML into the part. It also closes the tbl, body and
            ' document elements still open after the row loop.
            Using Escritor As System.Xml.XmlWriter = System.Xml.XmlWriter.Create(Parte.GetStream(FileMode.Create))
                Escritor.WriteStartElement("w", "document", W)
                Escritor.WriteStartElement("body", W)
                For Each Linea In Encabezado
                    Escritor.WriteStartElement("p", W)
                    Escritor.WriteStartElement("r", W)
                    Escritor.WriteElementString("t", W, Linea)
                    Escritor.WriteEndElement()
                    Escritor.WriteEndElement()
                Next
                Escritor.WriteStartElement("tbl", W)
                ' Table properties must come before the first row, so tblPr is written and closed
                ' before any tr.
                Escritor.WriteStartElement("tblPr", W)
                Escritor.WriteStartElement("tblBorders", W)
                ' Six border sides, each a single line; insideH and insideV draw the lines between
                ' rows and between cells.
                For Each Borde In {"top", "left", "bottom", "right", "insideH", "insideV"}
                    Escritor.WriteStartElement(Borde, W)
                    Escritor.WriteAttributeString("val", W, "single")
                    Escritor.WriteEndElement()
                Next
                Escritor.WriteEndElement()
                Escritor.WriteEndElement()
                For Each Fila In Filas
                    Escritor.WriteStartElement("tr", W)
                    For Each Celda In Fila
                        ' Each cell holds a paragraph with one run, since a table cell must
                        ' contain at least one paragraph.
                        Escritor.WriteStartElement("tc", W)
                        Escritor.WriteStartElement("p", W)
                        Escritor.WriteStartElement("r", W)
                        Escritor.WriteElementString("t", W, Celda)
                        Escritor.WriteEndElement()
                        Escritor.WriteEndElement()
                        Escritor.WriteEndElement()
                    Next
                    Escritor.WriteEndElement()
                Next
            End Using
            ' Relating the part from the package root with the officeDocument type is how a reader
            ' finds the main document; without this relationship the package has no entry point.
            Paquete.CreateRelationship(Parte.Uri, System.IO.Packaging.TargetMode.Internal, "http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument")
        End Using
    End Sub
End Class
