Module Ui
    ''' <summary>
    ''' Makes mt.dat with the test's rows and shows a new default instance of Form1 on it, as the
    ''' program's start does; boxes that open during the load are closed.
    ''' </summary>
    Function Abrir(ByVal rows As String) As Form1
        Db.Make(rows)
        CalificacionMaestros.My.MyProject.Forms.Form1 = Nothing
        Dim forma As Form1 = CalificacionMaestros.My.MyProject.Forms.Form1
        ConModales(Sub() forma.Show())
        Return forma
    End Function

    ''' <summary>
    ''' Runs accion while a timer closes every modal window (MsgBox, ShowDialog) that opens, first
    ''' handing it to alAbrir when given; one that alAbrir gave a DialogResult ends with it. Returns
    ''' the text of each message box that was closed.
    ''' </summary>
    Function ConModales(ByVal accion As Action, Optional ByVal alAbrir As Action(Of Form) = Nothing) As List(Of String)
        Dim textos As New List(Of String)
        Dim reloj As New Timer With {.Interval = 100}
        AddHandler reloj.Tick,
            Sub()
                For Each ventana As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If ventana.Modal Then
                        If alAbrir IsNot Nothing Then alAbrir(ventana)
                        Dim campo = ventana.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        If campo IsNot Nothing Then textos.Add(CStr(campo.GetValue(ventana)))
                        If alAbrir Is Nothing OrElse ventana.DialogResult = DialogResult.None Then ventana.Close()
                    End If
                Next
            End Sub
        reloj.Start()
        Try
            accion()
            Application.DoEvents()
        Finally
            reloj.Stop()
            reloj.Dispose()
        End Try
        Return textos
    End Function

    ''' <summary>Runs the Click handler of a button that the design keeps hidden (PerformClick needs it visible).</summary>
    Sub Pulsar(ByVal forma As Form, ByVal boton As String)
        forma.GetType().GetMethod(boton & "_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(forma, {Nothing, EventArgs.Empty})
    End Sub

    ''' <summary>Today's date as Form1 writes it in lbl_Fecha.</summary>
    Function Hoy() As String
        Return Date.Now.ToString("dd'/'MM'/'yyyy")
    End Function
End Module
