''' <summary>
''' Asks for the password of the group and teacher chosen on Form1 and allows up to two checks. On
''' load it copies column 0, 1 and 6 of every row of Form1's AsistenciasDataGridView into cbo_gpo,
''' cbo_docente and cbo_contraseña, so index N of the three lists comes from the same row. The
''' Accept button and Enter in the password box run the same check. A match, or a third try,
''' re-enables Form1 and disposes this form. Cancel and closing also re-enable Form1, but with no
''' user, the subject list disabled and emptied, and the grades grid cleared.
''' </summary>
Public Class Validar_Contraseña
    ''' <summary>
    ''' N is the loop index shared by Load and the check. Intentos counts the checks made since
    ''' Load, whether they failed or not.
    ''' </summary>
    Dim N, Intentos As Integer
    Private Sub VERIFICACIONDELOSDOCENTES()
        Form1.Usuario = False

        ' Only the first two calls compare anything. Once Intentos is 2, the third call goes
        ' straight to the refusal below, whatever was typed.
        If Me.Intentos < 2 Then
            ' The bound uses cbo_gpo alone, which is safe because Load fills the three lists
            ' together, one item each per grid row.
            For N = 0 To Me.cbo_gpo.Items.Count - 1
                If lbl_docente.Text = cbo_docente.Items.Item(N) AndAlso _
                   lbl_Grupo.Text = cbo_gpo.Items.Item(N) AndAlso _
                   txt_Contraseña.Text = cbo_contraseña.Items.Item(N) Then
                    Form1.Usuario = True
                    Form1.Enabled = True
                    Form1.cbo_MATERIA.Enabled = True
                    Form1.USUARIOCORRECTO()
                    Me.Dispose()
                    Exit For
                End If
            Next
        Else
            MsgBox("haz excedido el numero de intentos, vuelve a intentar de nuevo", MsgBoxStyle.Information, Form1.TITULO)
            Form1.cbo_MATERIA.Enabled = False
            Form1.DGV_CALIFICACIONALUMNOS.Rows.Clear()
            Form1.Enabled = True
            Me.Dispose()
        End If
        ' This runs after both branches, even after Dispose. After a first failure Intentos is 1
        ' and the label reads "Intento numero: 1"; after the second it reads 0.
        Me.Intentos = Me.Intentos + 1
        Me.lbl_intentos.Text = "Intento numero: " & 2 - (Me.Intentos)
        Me.txt_Contraseña.Text = ""
    End Sub
    Private Sub Validar_Contraseña_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Form1.Enabled = True
        Form1.Usuario = False
        Form1.cbo_MATERIA.Enabled = False
        Form1.DGV_CALIFICACIONALUMNOS.Rows.Clear()
        Form1.cbo_MATERIA.Items.Clear()
        Form1.USUARIOCORRECTO()
    End Sub

    Private Sub Validar_Contraseña_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.lbl_Grupo.Text = Form1.cbo_GRUPO.Text
        Me.lbl_docente.Text = Form1.cbo_Docente.Text
        Form1.cbo_MATERIA.Text = ""
        Form1.AsistenciasBindingSource.Filter = ""
        Me.MaximizeBox = False
        ' The check compares column 0 with the group label, column 1 with the teacher label and
        ' column 6 with the typed password.
        For N = 0 To Form1.AsistenciasDataGridView.Rows.Count - 1
            cbo_gpo.Items.Add(Form1.AsistenciasDataGridView.Rows(N).Cells(0).Value)
            cbo_docente.Items.Add(Form1.AsistenciasDataGridView.Rows(N).Cells(1).Value)
            cbo_contraseña.Items.Add(Form1.AsistenciasDataGridView.Rows(N).Cells(6).Value)
        Next
        ' The count restarts at zero each time the form loads.
        Intentos = 0
    End Sub

    Private Sub btn_aceptar_Click(sender As System.Object, e As System.EventArgs) Handles btn_aceptar.Click
        VERIFICACIONDELOSDOCENTES()
    End Sub

    Private Sub txt_Contraseña_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Contraseña.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            VERIFICACIONDELOSDOCENTES()
        End If
    End Sub

    Private Sub btn_Cancelar_Click(sender As System.Object, e As System.EventArgs) Handles btn_Cancelar.Click
        Form1.Enabled = True
        Form1.Usuario = False
        Form1.cbo_MATERIA.Enabled = False
        Form1.DGV_CALIFICACIONALUMNOS.Rows.Clear()
        Form1.cbo_MATERIA.Items.Clear()
        Me.Dispose()
    End Sub
End Class
