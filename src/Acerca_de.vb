''' <summary>
''' Disposes the form whenever it loses activation, so it closes once focus moves away; clicking the
''' link label starts a fixed URL and ignores any launch error.
''' </summary>
Public Class Acerca_de

    Private Sub Acerca_de_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Dispose()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            Process.Start("http://www.tallerejemplo.example/")
        Catch
        End Try

    End Sub
End Class
