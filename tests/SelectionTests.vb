''' <summary>
''' Tests that drive Form1 as a user would: pick a semester, group and teacher, answer the password
''' dialog, then pick a subject. Each test builds its own database from the Datos rows through
''' Ui.Abrir, and the helpers below chain in that order. A teacher choice leaves Form1 disabled
''' until the password dialog ends, so helpers that need subjects must answer it first. Assertions
''' check combos, text boxes and the grade grid against values traced from those rows.
''' </summary>
Public Class SelectionTests
    Friend Const Datos As String =
        "INSERT INTO Alumnos (Numero, [Nombre del Alumno], Semestre, Grupo) VALUES ('1', 'ANA', 'I SEMESTRE', '1A'), ('2', 'EVA', 'I SEMESTRE', '1A'), ('3', 'LUIS', 'III SEMESTRE', 'ADMINISTRACION III');" &
        "INSERT INTO [Maestros I Semestre] (Numero, Matricula, [Nombre del Alumno], Semestre, Grupo, Maestro, Materia, [PRIMER PARCIAL], [Asistencia 1], Turno) VALUES " &
        "('1', '101', 'ANA', 'I SEMESTRE', '1A', 'PEREZ', 'FISICA', '9', '18', 'MATUTINO'), ('2', '102', 'EVA', 'I SEMESTRE', '1A', 'PEREZ', 'FISICA', '7', '15', 'MATUTINO')," &
        "('3', '101', 'ANA', 'I SEMESTRE', '1A', 'PEREZ', 'QUIMICA', '', '', 'MATUTINO'), ('4', '201', 'OLGA', 'I SEMESTRE', '1B', 'SOTO', 'FISICA', '', '', 'VESPERTINO');" &
        "INSERT INTO [Maestros III Semestre] (Numero, [Nombre del Alumno], Semestre, Grupo, Maestro, Materia) VALUES ('1', 'LUIS', 'III SEMESTRE', 'ADMINISTRACION III', 'RUIZ', 'CONTABILIDAD');" &
        "INSERT INTO Asistencias (Grupo, Maestro, Materia, ASISTENCIA1, ASISTENCIA2, ASISTENCIA3, [Contraseña]) VALUES ('1A', 'PEREZ', 'FISICA', '20', '0', '0', 'clave'), ('1A', 'PEREZ', 'QUIMICA', '0', '0', '0', 'clave'), ('1B', 'SOTO', 'FISICA', '0', '0', '0', 'soto');"

    ''' <summary>The grid lists the teacher's students of the group, whatever the subject: PEREZ keeps one.</summary>
    Friend Const UnaMateria As String = "DELETE FROM [Maestros I Semestre] WHERE Materia = 'QUIMICA';"

    ''' <summary>
    ''' IndexOf gives -1 for text not in the list, which clears the selection and makes this return
    ''' False. Setting SelectedIndex raises SelectedIndexChanged only when the index changes, so it
    ''' runs the same handler as a user's pick.
    ''' </summary>
    Friend Shared Function Elegir(ByVal combo As ComboBox, ByVal texto As String) As Boolean
        combo.SelectedIndex = combo.Items.IndexOf(texto)
        Return combo.SelectedIndex >= 0
    End Function

    ''' <summary>Semester, group and teacher as a user picks them; the password dialog stays open.</summary>
    Friend Shared Function HastaElDocente(ByVal rows As String, ByVal grupo As String) As Form1
        ' The group comes before the teacher because the teacher list is filled per group. For 1B,
        ' the only row names SOTO.
        Dim forma As Form1 = Ui.Abrir(rows)
        Assert.True(Elegir(forma.cbo_GRUPO, grupo))
        Assert.True(Elegir(forma.cbo_Docente, "PEREZ"))
        Return forma
    End Function

    ''' <summary>
    ''' Acts on the project's default instance of Validar_Contraseña, the same one the tests read
    ''' lbl_intentos from and cancel.
    ''' </summary>
    Friend Shared Sub Contraseña(ByVal texto As String)
        CalificacionMaestros.My.MyProject.Forms.Validar_Contraseña.txt_Contraseña.Text = texto
        CalificacionMaestros.My.MyProject.Forms.Validar_Contraseña.btn_aceptar.PerformClick()
    End Sub

    ''' <summary>Semester I, group 1A, teacher PEREZ with the right password, and a subject.</summary>
    Friend Shared Function HastaLaMateria(ByVal rows As String, ByVal materia As String) As Form1
        Dim forma As Form1 = HastaElDocente(rows, "1A")
        ' "clave" is the password in the Asistencias rows for group 1A and PEREZ.
        Contraseña("clave")
        Assert.True(Elegir(forma.cbo_MATERIA, materia))
        Return forma
    End Function

    <Fact>
    Public Sub ASemesterListsItsGroupsAndFiltersTheTeacherTables()
        Dim forma As Form1 = Ui.Abrir(Datos & "UPDATE [Fecha Parciales] SET [Fecha Parcial 1] = '" & Ui.Hoy() & "' WHERE Num = '1';")
        Assert.True(Elegir(forma.cbo_SEMESTRE, "III SEMESTRE"))

        ' Four groups are expected although the rows name only ADMINISTRACION III, so this list
        ' does not come from the data.
        Assert.Equal({"ADMINISTRACION III", "ACUACULTURA III", "NAVEGACION III", "MECANICA III"}, forma.cbo_GRUPO.Items.Cast(Of String)())
        Assert.Equal("MATUTINO", forma.txt_Turno.Text)
        Assert.Equal("0", forma.Label16.Text)
        Assert.Equal("1", forma.Label17.Text)
    End Sub

    <Fact>
    Public Sub AGroupSetsItsCareerShiftAndTeachers()
        ' Group 1B has one teacher row (OLGA, SOTO, VESPERTINO), so the expected shift and the
        ' one-teacher list both come from it.
        Dim forma As Form1 = Ui.Abrir(Datos)
        Assert.True(Elegir(forma.cbo_GRUPO, "1B"))

        Assert.Equal("COMPONENTE BASICO", forma.txt_CARRERA.Text)
        Assert.Equal("VESPERTINO", forma.txt_Turno.Text)
        Assert.Equal({"SOTO"}, forma.cbo_Docente.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub TheTeachersPasswordListsTheSubjectsAfterAWrongOne()
        Dim forma As Form1 = HastaElDocente(Datos, "1A")
        ' Form1 is disabled while the password dialog is open.
        Assert.False(forma.Enabled)
        Contraseña("mala")
        Assert.False(forma.Enabled)
        Assert.Equal("Intento numero: 1", CalificacionMaestros.My.MyProject.Forms.Validar_Contraseña.lbl_intentos.Text)
        ' A wrong answer counts an attempt and leaves the subject list empty.
        Assert.Empty(forma.cbo_MATERIA.Items)

        Contraseña("clave")
        Assert.True(forma.Enabled)
        Assert.True(forma.cbo_MATERIA.Enabled)
        ' PEREZ teaches both subjects to 1A in Maestros I Semestre, so both are listed.
        Assert.Equal({"FISICA", "QUIMICA"}, forma.cbo_MATERIA.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub TheThirdWrongPasswordEndsTheDialogAndCancelarListsNothing()
        Dim forma As Form1 = HastaElDocente(Datos, "1A")
        Contraseña("mala")
        Contraseña("mala")
        ' The third answer is wrapped because a message box opens. Even the right password ends
        ' the dialog here, and the subject combo stays disabled and empty.
        Dim textos = Ui.ConModales(Sub() Contraseña("clave"))
        Assert.Equal({"haz excedido el numero de intentos, vuelve a intentar de nuevo"}, textos)
        Assert.True(forma.Enabled)
        Assert.False(forma.cbo_MATERIA.Enabled)
        Assert.Empty(forma.cbo_MATERIA.Items)

        ' Going through -1 forces an index change, so the teacher handler runs again and reopens
        ' the dialog for Cancelar.
        forma.cbo_Docente.SelectedIndex = -1
        forma.cbo_Docente.SelectedIndex = 0
        CalificacionMaestros.My.MyProject.Forms.Validar_Contraseña.btn_Cancelar.PerformClick()
        Assert.True(forma.Enabled)
        Assert.Empty(forma.cbo_MATERIA.Items)
    End Sub

    <Fact>
    Public Sub ASubjectFillsTheGradeGridWithItsStudentsAndSessions()
        ' UnaMateria drops the QUIMICA row, so ANA appears once. The grid then holds ANA and EVA
        ' from the 1A FISICA rows.
        Dim forma As Form1 = HastaLaMateria(Datos & UnaMateria & "UPDATE [Fecha Parciales] SET [Fecha Parcial 1] = '" & Ui.Hoy() & "' WHERE Num = '1';", "FISICA")
        Dim grid As DataGridView = forma.DGV_CALIFICACIONALUMNOS

        Assert.Equal(2, grid.Rows.Count)
        Assert.Equal("ANA", grid.Rows(0).Cells(3).Value)
        Assert.Equal("9", grid.Rows(0).Cells(4).Value)
        ' EVA's Asistencia 1 was stored as the text '15' but reads back as the Double 15.0. Cell 4
        ' holds her first-partial grade as text.
        Assert.Equal(15.0, grid.Rows(1).Cells(12).Value)
        ' The expected "20" is ASISTENCIA1 of the Asistencias row for 1A, PEREZ and FISICA.
        Assert.Equal("20", forma.txt_asistencia1.Text)
        Assert.True(forma.mn_Importar1.Enabled)
        Assert.True(forma.chk_Guardar.Visible)
    End Sub
End Class
