' Lets a user edit the three partial-exam dates stored in two rows of the Fecha Parciales table,
' once a password typed at a prompt is accepted. Load fills the typed dataset, opens the shared
' connection and copies both rows into six text boxes. Guardar writes each group back with a
' parameterized UPDATE keyed by Num. Cancelar, a wrong password and a successful save all return
' to Form1.
Imports System.Data.OleDb

Public Class Fechas_Calificacion
    ''' <summary>
    ''' The Data Source is a relative path, so mt.dat is looked up from the process's current
    ''' directory.
    ''' </summary>
    Public conexDK As New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=mt.dat")
    Public commDK As New OleDbCommand
    Public ReadrDK As OleDbDataReader

    Dim SQL As String
    Private Sub INICIARCONEXION()
        Try
            conexDK.Open()
            commDK.Connection = conexDK
            commDK.CommandType = CommandType.Text
        Catch ex As Exception
            ' Error number 5 ends the whole application at once; any other error is only shown,
            ' and the command then has no open connection.
            If Err.Number = 5 Then
                MsgBox("no se pudo encontrar el archivo de la base de datos")
                End
            Else
                MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Control Calificaciones Pelnenia Zalvovo")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Returns whether the update ran; a failed one has shown its error.
    ''' </summary>
    Private Function MODIFICANDO_Fechas() As Boolean
        ' OleDb binds the ? placeholders by position and ignores the @p names, so the three
        ' AddWithValue calls must stay in column order; each value goes in as the box's text.
        SQL = "UPDATE [Fecha Parciales] SET [Fecha Parcial 1]=?, [Fecha Parcial 2]=?, [Fecha Parcial 3] = ? WHERE Num='1'"
        commDK.CommandText = SQL
        ' Clearing is required because commDK is shared and would otherwise still hold the
        ' previous call's parameters.
        commDK.Parameters.Clear()
        commDK.Parameters.AddWithValue("@p1", Me.txt_FParcial1.Text)
        commDK.Parameters.AddWithValue("@p2", Me.txt_FParcial2.Text)
        commDK.Parameters.AddWithValue("@p3", Me.txt_FParcial3.Text)
        Try
            commDK.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Control Calificaciones Pelnenia Zalvovo")
            Return False
        End Try
    End Function

    Private Function MODIFICANDO_Fechas2() As Boolean
        SQL = "UPDATE [Fecha Parciales] SET [Fecha Parcial 1]=?, [Fecha Parcial 2]=?, [Fecha Parcial 3] = ? WHERE Num='2'"
        commDK.CommandText = SQL
        commDK.Parameters.Clear()
        commDK.Parameters.AddWithValue("@p1", Me.txt_FParcial1_2.Text)
        commDK.Parameters.AddWithValue("@p2", Me.txt_FParcial2_1.Text)
        commDK.Parameters.AddWithValue("@p3", Me.txt_FParcial3_1.Text)
        Try
            commDK.ExecuteNonQuery()
            ' A successful save leaves the connection closed here, which is why btn_Guardar calls
            ' INICIARCONEXION afterwards; on failure it stays open.
            conexDK.Close()
            Return True
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Control Calificaciones Pelnenia Zalvovo")
            Return False
        End Try
    End Function


    Private Sub txt_Password_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Password.KeyPress

        ' Only the Enter key checks the password; other keys just type into the box.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            ' A match reveals the date editor in GroupBox1 and hides the prompt; any other text
            ' returns to Form1 and closes this form.
            If txt_Password.Text = "PASSWORD_PLACEHOLDER" Then
                GroupBox1.Visible = True
                Label1.Visible = False
                txt_Password.Visible = False
            Else
                MsgBox("Contraseña Erronea", vbCritical, "Control Calificaciones Pelnenia Zalvovo")
                GroupBox1.Visible = False
                Label1.Visible = True
                txt_Password.Visible = True
                Form1.Show()
                Me.Close()
            End If

        End If
    End Sub

    Private Sub btn_Guardar_Click(sender As System.Object, e As System.EventArgs) Handles btn_Guardar.Click
        ' A failed update keeps the form open with the dates as typed.
        If Not MODIFICANDO_Fechas() OrElse Not MODIFICANDO_Fechas2() Then Exit Sub
        INICIARCONEXION()
        MsgBox("Se ha Guardado las Nuevas Fechas", vbInformation, "Control Calificaciones Pelnenia Zalvovo")
        Form1.Show()
        Me.Close()
    End Sub

    Private Sub btn_Cancelar_Click(sender As System.Object, e As System.EventArgs) Handles btn_Cancelar.Click
        ' Nothing is written before Guardar, so leaving here discards any edits.
        Form1.Show()
        Me.Close()

    End Sub

    Private Sub Fechas_Calificacion_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The connection opened at load, or again after Guardar, is released with the form.
        conexDK.Close()
    End Sub

    Private Sub Fechas_Calificacion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fill loads the rows through the table adapter rather than conexDK, which INICIARCONEXION
        ' opens next for the later UPDATEs.
        Me.Fecha_ParcialesTableAdapter.Fill(Me.MtDataSet.Fecha_Parciales)
        INICIARCONEXION()

        ' The table needs at least two rows; row 0 fills the first group's boxes and row 1 the
        ' second, in column order Parcial 1, 2, 3. It is read rather than the hidden grid, which
        ' Mono leaves without rows during the load. A blank date reads as empty text.
        txt_FParcial1.Text = "" & MtDataSet.Fecha_Parciales(0).Item(0)
        txt_FParcial2.Text = "" & MtDataSet.Fecha_Parciales(0).Item(1)
        txt_FParcial3.Text = "" & MtDataSet.Fecha_Parciales(0).Item(2)
        txt_FParcial1_2.Text = "" & MtDataSet.Fecha_Parciales(1).Item(0)
        txt_FParcial2_1.Text = "" & MtDataSet.Fecha_Parciales(1).Item(1)
        txt_FParcial3_1.Text = "" & MtDataSet.Fecha_Parciales(1).Item(2)
    End Sub
End Class
