''' <summary>
''' These tests check Fechas_Calificacion, the password-guarded dialog that Form1's mn_fechas opens
''' to edit the partial dates, and the About box. AbrirFechas builds a database where row 1 of Fecha
''' Parciales has three dates and row 2 has no third one. It clears the shared default instance so a
''' new dialog is made, and expects Form1 to be disposed once the dialog opens. Contraseña types
''' into txt_Password and calls the form's private KeyPress handler with Return, collecting the
''' messages through Ui.ConModales. A right password reveals GroupBox1 and lets btn_Guardar write
''' the dates; a wrong one closes the dialog and shows Form1 again.
''' </summary>
Public Class DatesTests
    Private Shared Function AbrirFechas() As Fechas_Calificacion
        Dim forma As Form1 = Ui.Abrir(SelectionTests.Datos & "UPDATE [Fecha Parciales] SET [Fecha Parcial 1] = '01/02/2026', [Fecha Parcial 2] = '01/03/2026', [Fecha Parcial 3] = '01/04/2026' WHERE Num = '1';" &
                                         "UPDATE [Fecha Parciales] SET [Fecha Parcial 3] = NULL WHERE Num = '2';")
        ' Default instances are shared between tests, so a leftover dialog is cleared before the
        ' menu creates this one.
        CalificacionMaestros.My.MyProject.Forms.Fechas_Calificacion = Nothing
        forma.mn_fechas.PerformClick()
        Assert.True(forma.IsDisposed)
        Return CalificacionMaestros.My.MyProject.Forms.Fechas_Calificacion
    End Function

    Private Shared Function Contraseña(ByVal fechas As Fechas_Calificacion, ByVal texto As String) As List(Of String)
        fechas.txt_Password.Text = texto
        Dim tecla = GetType(Fechas_Calificacion).GetMethod("txt_Password_KeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' The handler is called directly through reflection, with ChrW(Keys.Return) as the Enter
        ' character it checks for.
        Return Ui.ConModales(Sub() tecla.Invoke(fechas, {fechas.txt_Password, New KeyPressEventArgs(ChrW(Keys.Return))}))
    End Function

    <Fact>
    Public Sub SavedDatesReachMtDatAndSetThePartialOfTheFormShownAgain()
        Dim fechas As Fechas_Calificacion = AbrirFechas()
        Assert.Equal("01/03/2026", fechas.txt_FParcial2.Text)
        Contraseña(fechas, "PASSWORD_PLACEHOLDER")
        Assert.True(fechas.GroupBox1.Visible)

        fechas.txt_FParcial3.Text = Ui.Hoy()
        ' This box is the first-partial date of row 2, as the read of Num '2' below shows.
        fechas.txt_FParcial1_2.Text = "05/05/2026"
        ' A failed update is shown and keeps the dialog open.
        Dim mt As String = Path.Combine(Directory.GetCurrentDirectory(), "mt.dat")
        ' Renaming the table makes the save fail; it is renamed back before the second try.
        Db.Value(mt, "ALTER TABLE [Fecha Parciales] RENAME TO Fechas")
        Assert.DoesNotContain("Se ha Guardado las Nuevas Fechas", Ui.ConModales(Sub() fechas.btn_Guardar.PerformClick()))
        Assert.False(fechas.IsDisposed)
        Db.Value(mt, "ALTER TABLE Fechas RENAME TO [Fecha Parciales]")
        Dim textos = Ui.ConModales(Sub() fechas.btn_Guardar.PerformClick())

        Assert.Equal({"Se ha Guardado las Nuevas Fechas"}, textos)
        Assert.Equal(Ui.Hoy(), Db.Value(mt, "SELECT [Fecha Parcial 3] FROM [Fecha Parciales] WHERE Num = '1'"))
        Assert.Equal("05/05/2026", Db.Value(mt, "SELECT [Fecha Parcial 1] FROM [Fecha Parciales] WHERE Num = '2'"))
        Assert.True(fechas.IsDisposed)
        ' Today was saved as the third date of row 1, and Form1, shown again after the save,
        ' reports that partial.
        Assert.Equal("PARCIAL 3", CalificacionMaestros.My.MyProject.Forms.Form1.txt_Parciales.Text)
    End Sub

    <Fact>
    Public Sub AWrongPasswordShowsForm1AgainAndClosesTheDialog()
        Dim fechas As Fechas_Calificacion = AbrirFechas()
        Dim textos = Contraseña(fechas, "otra")

        Assert.Equal({"Contraseña Erronea"}, textos)
        Assert.True(fechas.IsDisposed)
        Assert.True(CalificacionMaestros.My.MyProject.Forms.Form1.Visible)
        Assert.Equal("NO DISPONIBLE", CalificacionMaestros.My.MyProject.Forms.Form1.txt_Parciales.Text)
    End Sub

    <Fact>
    Public Sub AcercaDeOpensWithItsText()
        Dim forma As Form1 = Ui.Abrir(SelectionTests.Datos)
        CalificacionMaestros.My.MyProject.Forms.Acerca_de = Nothing
        ' The instance is reset first so the menu creates and shows a new About form.
        forma.MN_About.PerformClick()

        Assert.True(CalificacionMaestros.My.MyProject.Forms.Acerca_de.Visible)
        Assert.Equal("Control de Calificaciones para Maestros", CalificacionMaestros.My.MyProject.Forms.Acerca_de.Label1.Text)
        ' It is closed here so that no visible About form carries over to another test.
        CalificacionMaestros.My.MyProject.Forms.Acerca_de.Close()
    End Sub
End Class
