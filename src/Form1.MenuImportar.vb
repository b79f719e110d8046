' Two menu handlers import grades for the first or second partial. Each selects the grid's first
' cell, clears the text boxes, looks up data and runs the matching import routine. If
' textParciales then names the expected partial, the handler recalculates averages, reloads the
' grid and finds the highest value. Both handlers then compare the backup's group, teacher and
' subject against the combo selections, and they warn the user if these differ. A picture box
' opens a web page.
Imports System.Data.OleDb
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read right after the import call; any value other than the expected partial label skips the
    ''' recalculation.
    ''' </summary>
    Public textParciales As String

    Friend WithEvents cbo_GRUPO As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Docente As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_MATERIA As System.Windows.Forms.ComboBox
    Friend WithEvents btn_Guardar As System.Windows.Forms.Button
    Friend WithEvents OpenFileTXT As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' These three boxes are compared with the matching combo boxes to decide whether the loaded
    ''' backup belongs to the current selection.
    ''' </summary>
    Friend WithEvents txt_MATERIA As System.Windows.Forms.TextBox
    Friend WithEvents txt_Docente As System.Windows.Forms.TextBox
    Friend WithEvents txt_GRUPO As System.Windows.Forms.TextBox
    Friend WithEvents Grupo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Materia As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Sub mn_Import_1_Click(sender As System.Object, e As System.EventArgs) Handles mn_Import_1.Click
        ' Any error, including an empty grid at Rows(0), jumps to AVISO, which skips the
        ' recalculation and shows the error.
        On Error GoTo AVISO
        Me.DGV_CALIFICACIONALUMNOS.CurrentCell = Me.DGV_CALIFICACIONALUMNOS.Rows(0).Cells(0)
        limpiarTextbox()
        Buscar_Datos()
        DATOS_IMPORTAR1Parcial()

        ' For example, a "PARCIAL 2" value from this menu skips straight to the ownership check.
        If textParciales = "PARCIAL 1" Then
            PromedioGeneralCalificacion1ParcialImp()
            CARGAR_DATAGRIDVIEW()
            Buscar_ValorAltoParcial1()
            GoTo SALIR
AVISO:
            MsgBox(Err.Description, MsgBoxStyle.Exclamation, TITULO)
' AVISO and SALIR sit inside the If so the error path still reaches the backup-owner check.
SALIR:
        End If
        ' An empty FileName means no file was chosen, so there is nothing to check.
        If Me.OpenFileTXT.FileName <> "" Then
            ' All three pairs must match to leave silently; a different teacher alone is enough to
            ' trigger the warning.
            If Me.cbo_GRUPO.Text = Me.txt_GRUPO.Text And Me.cbo_Docente.Text = Me.txt_Docente.Text And Me.cbo_MATERIA.Text = Me.txt_MATERIA.Text Then
                Exit Sub
            End If
            ' Nothing in these handlers re-enables Guardar.
            Me.btn_Guardar.Enabled = False
            LLENADO_POR_MATERIA()
            MsgBox("Esta copia de seguridad es del Maestros: " + Me.txt_Docente.Text + " del Grupo: " + Me.txt_GRUPO.Text + " y la Materia: " + Me.txt_MATERIA.Text, MsgBoxStyle.Exclamation, TITULO)
            limpiarTextbox()
        End If
    End Sub

    Private Sub mn_Import_2_Click(sender As System.Object, e As System.EventArgs) Handles mn_Import_2.Click
        On Error GoTo AVISO
        Me.DGV_CALIFICACIONALUMNOS.CurrentCell = Me.DGV_CALIFICACIONALUMNOS.Rows(0).Cells(0)
        limpiarTextbox()
        Buscar_Datos()
        DATOS_IMPORTAR2Parciales()

        ' Mirrors the first-partial handler, but for the second partial.
        If textParciales = "PARCIAL 2" Then
            PromedioGeneralCalificacion2PARCIALImp()
            CARGAR_DATAGRIDVIEW2()
            Buscar_ValorAltoParcial2()
            GoTo SALIR
AVISO:
            MsgBox(Err.Description, MsgBoxStyle.Exclamation, TITULO)
SALIR:
        End If
        If Me.OpenFileTXT.FileName <> "" Then
            If Me.cbo_GRUPO.Text = Me.txt_GRUPO.Text And Me.cbo_Docente.Text = Me.txt_Docente.Text And Me.cbo_MATERIA.Text = Me.txt_MATERIA.Text Then
                Exit Sub
            End If
            Me.btn_Guardar.Enabled = False
            LLENADO_POR_MATERIA()
            MsgBox("Esta copia de seguridad es del Maestros: " + Me.txt_Docente.Text + " del Grupo: " + Me.txt_GRUPO.Text + " y la Materia: " + Me.txt_MATERIA.Text, MsgBoxStyle.Exclamation, TITULO)
            limpiarTextbox()
        End If
    End Sub

    Private Sub PictureBox5_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox5.Click
        Try
            ' The empty Catch silently ignores any failure to start the browser.
            System.Diagnostics.Process.Start("http://www.taller.example/")
        Catch
        End Try
    End Sub


End Class
