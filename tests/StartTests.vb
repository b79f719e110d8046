''' <summary>
''' Tests of what Form1 shows as soon as it loads. It works out today's partial from the Fecha
''' Parciales rows and sets the import menus and export text to match. It also fills the school
''' cycle, the semester list and the labels compared with counts from the Alumnos rows.
''' </summary>
Public Class StartTests
    ''' <summary>
    ''' There are three students, two of them in I SEMESTRE, and only III SEMESTRE has a different
    ''' teacher table.
    ''' </summary>
    Private Const Alumnos As String =
        "INSERT INTO Alumnos (Numero, [Nombre del Alumno], Semestre, Grupo) VALUES ('1', 'ANA', 'I SEMESTRE', '1A'), ('2', 'LUIS', 'III SEMESTRE', 'ADMINISTRACION III'), ('3', 'EVA', 'I SEMESTRE', '1B');" &
        "INSERT INTO [Maestros I Semestre] (Numero, [Nombre del Alumno], Semestre, Grupo, Maestro, Materia) VALUES ('1', 'ANA', 'I SEMESTRE', '1A', 'PEREZ', 'FISICA'), ('2', 'EVA', 'I SEMESTRE', '1B', 'PEREZ', 'FISICA');" &
        "INSERT INTO [Maestros III Semestre] (Numero, [Nombre del Alumno], Semestre, Grupo, Maestro, Materia) VALUES ('1', 'LUIS', 'III SEMESTRE', 'ADMINISTRACION III', 'RUIZ', 'CONTABILIDAD');"

    <Fact>
    Public Sub TheStartShowsTodaysPartialTheCountsAndTheSemesters()
        ' Only row Num 2 has today's date, so partial 2 is the one expected.
        Dim forma As Form1 = Ui.Abrir(Alumnos & "UPDATE [Fecha Parciales] SET [Fecha Parcial 2] = NULL WHERE Num = '1';" &
                                      "UPDATE [Fecha Parciales] SET [Fecha Parcial 2] = '" & Ui.Hoy() & "' WHERE Num = '2';")

        Assert.Equal(Ui.Hoy(), forma.lbl_Fecha.Text)
        ' With the year Y, the expected text is "Y - Y+1".
        Assert.Equal(Date.Now.Year & " - " & (Date.Now.Year + 1), forma.txt_CicloEscolar.Text)
        Assert.Equal("PARCIAL 2", forma.txt_Parciales.Text)
        Assert.True(forma.mn_importar2.Available)
        Assert.True(forma.mn_importar1y2.Available)
        Assert.False(forma.mn_Importar1.Available)
        Assert.Equal("Exportar 1 y 2", forma.chk_ExportarT.Text)
        Assert.Equal({"I SEMESTRE", "III SEMESTRE"}, forma.cbo_SEMESTRE.Items.Cast(Of String)())
        Assert.Equal("I SEMESTRE", forma.cbo_SEMESTRE.Text)
        Assert.Equal("3", forma.Label15.Text)
        Assert.Equal("2", forma.Label16.Text)
        Assert.Equal("0", forma.Label17.Text)
    End Sub

    <Fact>
    Public Sub WithoutAnExamDateOfTodayThePartialIsNotAvailable()
        ' Setting every Fecha Parcial 1 to a date that is never today leaves no partial for today.
        Dim forma As Form1 = Ui.Abrir(Alumnos & "UPDATE [Fecha Parciales] SET [Fecha Parcial 1] = '01/01/2001';")

        Assert.Equal("NO DISPONIBLE", forma.txt_Parciales.Text)
        Assert.False(forma.mn_Importar1.Available)
        ' Column 4 holds the first-partial grade in the grade grid and is hidden here.
        Assert.False(forma.DGV_CALIFICACIONALUMNOS.Columns(4).Visible)
    End Sub
End Class
