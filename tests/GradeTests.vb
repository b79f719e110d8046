''' <summary>
''' These tests check grade entry on Form1. They cover Cargar computing the averages, saving partial
''' 1, 2 or 3 to mt.dat, refusing an empty grade, and the Cancelar, Mostrar and session-count boxes.
''' Each test starts a fresh database through SelectionTests.HastaLaMateria, with EnParcial putting
''' today as the date of the partial to work in. Guardar ticks chk_Guardar, clicks btn_Guardar and
''' returns the texts ConModales collects. Fila and Sesiones read single values back from mt.dat: a
''' student row of Maestros I Semestre by Numero, and the 1A, PEREZ, FISICA row of Asistencias.
''' </summary>
Public Class GradeTests
    Private Shared Function EnParcial(ByVal columna As Integer) As String
        Return SelectionTests.Datos & SelectionTests.UnaMateria &
            "UPDATE [Fecha Parciales] SET [Fecha Parcial " & columna & "] = '" & Ui.Hoy() & "' WHERE Num = '1';"
    End Function

    Private Shared Function Guardar(ByVal forma As Form1) As List(Of String)
        forma.chk_Guardar.Checked = True
        Return Ui.ConModales(Sub() forma.btn_Guardar.PerformClick())
    End Function

    Private Shared Function Fila(ByVal numero As String, ByVal columna As String) As Object
        ' The current folder is the test's own, so this always reads the database that test made.
        Return Db.Value(Path.Combine(Directory.GetCurrentDirectory(), "mt.dat"), "SELECT [" & columna & "] FROM [Maestros I Semestre] WHERE Numero = '" & numero & "'")
    End Function

    Private Shared Function Sesiones(ByVal columna As String) As Object
        Return Db.Value(Path.Combine(Directory.GetCurrentDirectory(), "mt.dat"), "SELECT " & columna & " FROM Asistencias WHERE Grupo = '1A' AND Maestro = 'PEREZ' AND Materia = 'FISICA'")
    End Function

    <Fact>
    Public Sub CargarComputesTheAveragesAndEnablesSaving()
        Dim forma As Form1 = SelectionTests.HastaLaMateria(EnParcial(1), "FISICA")
        ' Row 1 is EVA. Her grade and attendance are changed before Cargar so that her averages
        ' differ from ANA's.
        forma.DGV_CALIFICACIONALUMNOS.Rows(1).Cells(4).Value = "8"
        forma.DGV_CALIFICACIONALUMNOS.Rows(1).Cells(5).Value = "16"
        Ui.ConModales(Sub() Ui.Pulsar(forma, "btn_CargarCalificacion"))

        Assert.Equal({"9", "8"}, forma.cbo_PromedioGC.Items.Cast(Of String)())
        ' The percentages put ANA's 18 and EVA's 16 against 20 sessions: 18 / 20 gives %90 and 16
        ' / 20 gives %80.
        Assert.Equal({"%90", "%80"}, forma.cbo_AsistenciaGC.Items.Cast(Of String)())
        Assert.True(forma.btn_Guardar.Enabled)
    End Sub

    <Fact>
    Public Sub GuardarInPartial1WritesTheGradesTheSessionsAndReloads()
        Dim forma As Form1 = SelectionTests.HastaLaMateria(EnParcial(1), "FISICA")
        forma.DGV_CALIFICACIONALUMNOS.Rows(1).Cells(4).Value = "8"
        forma.DGV_CALIFICACIONALUMNOS.Rows(1).Cells(5).Value = "16"
        forma.txt_asistencia1.Text = "17"
        Dim textos = Guardar(forma)

        Assert.Equal({"Los Alumnos han sido Evaluados"}, textos)
        Assert.Equal("8", Fila("2", "PRIMER PARCIAL"))
        Assert.Equal("16", Fila("2", "Asistencia 1"))
        Assert.Equal(Ui.Hoy(), Fila("2", "Fecha PRIMER PARCIAL"))
        ' With only partial 1 graded, EVA's average is her single grade of 8.
        Assert.Equal("8", Fila("2", "PROMEDIO CALIFICACION"))
        Assert.Equal("18", Sesiones("ASISTENCIA1"))
        ' After saving, the grid is reloaded from the database and shows the value just written.
        Assert.Equal("8", forma.DGV_CALIFICACIONALUMNOS.Rows(1).Cells(4).Value)
        Assert.True(forma.btn_Exportar.Enabled)
        Assert.False(forma.btn_Guardar.Enabled)
    End Sub

    <Fact>
    Public Sub AMissingGradeIsReportedAndNothingIsSaved()
        Dim forma As Form1 = SelectionTests.HastaLaMateria(EnParcial(1), "FISICA")
        forma.DGV_CALIFICACIONALUMNOS.Rows(1).Cells(4).Value = ""
        Dim textos = Guardar(forma)

        Assert.Equal({"Faltan Campos para llenar, verifique y vuelva a intentarlo"}, textos)
        ' The refused save leaves EVA's earlier grade of 7 in the database.
        Assert.Equal("7", Fila("2", "PRIMER PARCIAL"))
        Assert.False(forma.btn_Guardar.Enabled)

        ' A database error while saving is shown, and export stays off.
        forma.DGV_CALIFICACIONALUMNOS.Rows(1).Cells(4).Value = "8"
        ' Dropping this table makes the next save fail, which must keep export disabled.
        Db.Value(Path.Combine(Directory.GetCurrentDirectory(), "mt.dat"), "DROP TABLE [Maestros V Semestre]")
        forma.chk_Guardar.Checked = False
        textos = Guardar(forma)
        Assert.Equal(2, textos.Count)
        Assert.False(forma.btn_Exportar.Enabled)
    End Sub

    <Fact>
    Public Sub GuardarInPartial2WritesPartial1AgainAndPartial2()
        Dim forma As Form1 = SelectionTests.HastaLaMateria(EnParcial(2) & "UPDATE [Maestros I Semestre] SET [Asistencia 2] = '10' WHERE Numero = '2';", "FISICA")
        ' ANA has no second attendance yet; EVA's total is still summed.
        Assert.Equal(25.0, forma.DGV_CALIFICACIONALUMNOS.Rows(1).Cells(12).Value)
        forma.DGV_CALIFICACIONALUMNOS.Rows(0).Cells(6).Value = "10"
        forma.DGV_CALIFICACIONALUMNOS.Rows(0).Cells(7).Value = "20"
        forma.DGV_CALIFICACIONALUMNOS.Rows(1).Cells(6).Value = "6"
        forma.DGV_CALIFICACIONALUMNOS.Rows(1).Cells(7).Value = "10"
        forma.txt_asistencia2.Text = "20"
        Guardar(forma)

        ' ANA row 1 now holds 10 in partial 2 with 20 attendance. Saving in partial 2 also stamps
        ' the first partial's date again.
        Assert.Equal("10", Fila("1", "SEGUNDO PARCIAL"))
        Assert.Equal("20", Fila("1", "Asistencia 2"))
        Assert.Equal(Ui.Hoy(), Fila("1", "Fecha PRIMER PARCIAL"))
        Assert.Equal(Ui.Hoy(), Fila("1", "Fecha SEGUNDO PARCIAL"))
        ' ANA's 9 and 10 average 9.5, stored as 10.
        Assert.Equal("10", Fila("1", "PROMEDIO CALIFICACION"))
        ' ANA's attendance is 18 + 20 over 20 + 20 sessions: 38 / 40 gives %95. The same 38
        ' appears as her total in cell 12.
        Assert.Equal("%95", Fila("1", "PROMEDIO ASISTENCIAS"))
        Assert.Equal("20", Sesiones("ASISTENCIA2"))
        Assert.Equal(38.0, forma.DGV_CALIFICACIONALUMNOS.Rows(0).Cells(12).Value)
    End Sub

    <Fact>
    Public Sub GuardarInPartial3WritesTheThreePartials()
        Dim forma As Form1 = SelectionTests.HastaLaMateria(EnParcial(3) & "UPDATE [Maestros I Semestre] SET [SEGUNDO PARCIAL] = '8', [Asistencia 2] = '20';", "FISICA")
        forma.DGV_CALIFICACIONALUMNOS.Rows(0).Cells(8).Value = "10"
        forma.DGV_CALIFICACIONALUMNOS.Rows(0).Cells(9).Value = "20"
        forma.DGV_CALIFICACIONALUMNOS.Rows(1).Cells(8).Value = "9"
        forma.DGV_CALIFICACIONALUMNOS.Rows(1).Cells(9).Value = "20"
        forma.txt_asistencia2.Text = "20"
        forma.txt_asistencia3.Text = "20"
        Guardar(forma)

        Assert.Equal("10", Fila("1", "TERCER PARCIAL"))
        Assert.Equal(Ui.Hoy(), Fila("1", "Fecha SEGUNDO PARCIAL"))
        Assert.Equal(Ui.Hoy(), Fila("1", "Fecha TERCER PARCIAL"))
        ' ANA's grades of 9, 8 and 10 average 9.
        Assert.Equal("9", Fila("1", "PROMEDIO CALIFICACION"))
        Assert.Equal("20", Sesiones("ASISTENCIA3"))
    End Sub

    <Fact>
    Public Sub CancelarMostrarAndTheSessionBoxes()
        Dim forma As Form1 = SelectionTests.HastaLaMateria(EnParcial(1), "FISICA")
        forma.DGV_CALIFICACIONALUMNOS.Rows(0).Cells(4).Value = "5"
        ' Cancelar reloads the grid, so the unsaved 5 gives way to the stored 9.
        forma.btn_CANCELAR.PerformClick()
        Assert.Equal("9", forma.DGV_CALIFICACIONALUMNOS.Rows(0).Cells(4).Value)

        ' Mostrar toggles the visibility of column 8, the third partial's grade.
        forma.chk_Mostrar.Checked = True
        Assert.True(forma.DGV_CALIFICACIONALUMNOS.Columns(8).Visible)
        forma.chk_Mostrar.Checked = False
        Assert.False(forma.DGV_CALIFICACIONALUMNOS.Columns(8).Visible)

        ' An out-of-range or non-numeric session count is reported and the box falls back to 0. An
        ' empty box also becomes 0.
        Assert.Equal({"El valor debe ser numerico"}, Ui.ConModales(Sub() forma.txt_asistencia1.Text = "150"))
        Assert.Equal("0", forma.txt_asistencia1.Text)
        Assert.Equal({"El valor debe ser numerico"}, Ui.ConModales(Sub() forma.txt_asistencia1.Text = "x"))
        forma.txt_asistencia1.Text = ""
        Assert.Equal("0", forma.txt_asistencia1.Text)
        forma.txt_asistencia1.Text = "25"
        ' In partial 1 the overall session box follows the first partial's count, so typing 25
        ' shows 25 there.
        Assert.Equal("25", forma.txt_AsistenciaGral.Text)
    End Sub
End Class
