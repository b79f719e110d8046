''' <summary>
''' These tests check the grade backups: exporting the grid to a text file through Mono's save
''' dialog, importing it back through the open dialog, and the variants for one, two or three
''' partials. Each test starts from a fresh database at subject FISICA with today set as the date of
''' the partial under test. It saves once, then drives btn_Exportar or an import menu while
''' ConArchivo answers the file dialog. Grid cells are read by index: 4 and 5 hold grade and
''' attendance of partial 1, 6 and 7 of partial 2, 8 and 9 of partial 3, 10 the average and 11 the
''' attendance percentage.
''' </summary>
Public Class BackupTests
    ''' <summary>
    ''' Writes today as the date of partial columna in row 1 of Fecha Parciales, after any extra SQL
    ''' in mas. That date is what puts the form in that partial: for example, partial 2 gives the
    ''' "Exportar 1 y 2" label checked below.
    ''' </summary>
    Private Shared Function EnParcial(ByVal columna As Integer, Optional ByVal mas As String = "") As Form1
        Return SelectionTests.HastaLaMateria(SelectionTests.Datos & SelectionTests.UnaMateria & mas &
            "UPDATE [Fecha Parciales] SET [Fecha Parcial " & columna & "] = '" & Ui.Hoy() & "' WHERE Num = '1';", "FISICA")
    End Function

    Private Shared Sub Guardar(ByVal forma As Form1)
        ' The box is ticked before every click. A successful save is what enables btn_Exportar, as
        ' GradeTests checks.
        forma.chk_Guardar.Checked = True
        Ui.ConModales(Sub() forma.btn_Guardar.PerformClick())
    End Sub

    ''' <summary>Runs accion while archivo is typed into the file dialog that opens and its Save or Open button pressed.</summary>
    Private Shared Function ConArchivo(ByVal dialogo As FileDialog, ByVal archivo As String, ByVal accion As Action) As List(Of String)
        ' The handler sees every window ConModales meets and acts only on the dialog's own form.
        ' It leaves the other windows to ConModales, whose list is returned.
        Return Ui.ConModales(accion, Sub(ventana)
                                         ' "form" is a private field that Mono's CommonDialog
                                         ' declares.
                                         If ventana IsNot Campo(GetType(CommonDialog), dialogo, "form") Then Exit Sub
                                         ventana.DialogResult = DialogResult.None
                                         ' The file name is typed into the dialog's private combo
                                         ' box and then its Save or Open button is pressed, as a
                                         ' user would.
                                         CType(Campo(GetType(FileDialog), dialogo, "fileNameComboBox"), ComboBox).Text = archivo
                                         CType(Campo(GetType(FileDialog), dialogo, "openSaveButton"), Button).PerformClick()
                                     End Sub)
    End Function

    ''' <summary>A control of Mono's file dialog.</summary>
    Private Shared Function Campo(ByVal tipo As Type, ByVal dialogo As FileDialog, ByVal nombre As String) As Object
        ' GetField with NonPublic finds private fields only on the type that declares them. That
        ' is why callers pass CommonDialog for "form" and FileDialog for the controls. A name that
        ' is not found gives Nothing, and GetValue then throws.
        Return tipo.GetField(nombre, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialogo)
    End Function

    Private Shared Function Archivo(ByVal extension As String) As String
        ' Db.Make made the test's temporary folder current, so each backup lands beside that
        ' test's own mt.dat.
        Return Path.Combine(Directory.GetCurrentDirectory(), "respaldo" & extension)
    End Function

    Private Shared Function Celda(ByVal forma As Form1, ByVal fila As Integer, ByVal columna As Integer) As String
        Return CStr(forma.DGV_CALIFICACIONALUMNOS.Rows(fila).Cells(columna).Value)
    End Function

    Private Shared Sub Vaciar(ByVal forma As Form1, ParamArray columnas() As Integer)
        For Each fila As DataGridViewRow In forma.DGV_CALIFICACIONALUMNOS.Rows
            For Each columna In columnas
                ' Emptied cells prove that the values seen afterwards came from the import, not
                ' from the earlier load.
                fila.Cells(columna).Value = Nothing
            Next
        Next
    End Sub

    <Fact>
    Public Sub APartial1BackupIsExportedAndImportedBack()
        ' The file holds one quoted block with one value per line. The first value of each column
        ' starts with "-", and the block ends with group, teacher, subject and partial.
        Dim respaldo As String = """1" & vbCrLf & "2" & vbCrLf & "-101" & vbCrLf & "102" & vbCrLf & "-ANA" & vbCrLf & "EVA" & vbCrLf & "-9" & vbCrLf & "7" & vbCrLf & "-18" & vbCrLf & "15" & vbCrLf & "-1A-PEREZ-FISICA-PARCIAL 1"""
        Dim forma As Form1 = EnParcial(1)
        forma.txt_asistencia1.Text = "20"
        Guardar(forma)
        ConArchivo(forma.SaveFileDialog1, Archivo(".imp"), Sub() forma.btn_Exportar.PerformClick())
        ' The block is followed by a comma and a line break, which are trimmed before comparing.
        Assert.Equal(respaldo, File.ReadAllText(Archivo(".imp")).TrimEnd(","c, ControlChars.Cr, ControlChars.Lf))

        Guardar(forma)
        ' Grade, attendance, average and percentage are blanked for every student, so the import
        ' must restore all four.
        Vaciar(forma, 4, 5, 10, 11)
        Dim textos = ConArchivo(forma.OpenFileTXT, Archivo(".imp"), Sub() forma.mn_Importar1.PerformClick())
        Assert.Empty(textos)
        Assert.Equal("7", Celda(forma, 1, 4))
        Assert.Equal("15", Celda(forma, 1, 5))
        Assert.Equal("7", Celda(forma, 1, 10))
        ' EVA attended 15 of the 20 sessions typed above: 15 / 20 gives %75. With one partial, her
        ' average is her grade of 7.
        Assert.Equal("%75", Celda(forma, 1, 11))

        ' Exported after the import, each student is written once.
        ConArchivo(forma.SaveFileDialog1, Archivo("2.imp"), Sub() forma.btn_Exportar.PerformClick())
        Assert.Equal(respaldo, File.ReadAllText(Archivo("2.imp")).TrimEnd(","c, ControlChars.Cr, ControlChars.Lf))
    End Sub

    <Fact>
    Public Sub ACancelledExportWritesNothing()
        Dim forma As Form1 = EnParcial(1)
        Guardar(forma)
        ' This first export only makes the file exist; its contents are then replaced by a marker.
        ConArchivo(forma.SaveFileDialog1, Archivo(".imp"), Sub() forma.btn_Exportar.PerformClick())
        File.WriteAllText(Archivo(".imp"), "anterior")
        Guardar(forma)
        ' No handler answers the save dialog this time, so the export is cancelled. No message may
        ' appear, and the marker must survive.
        Assert.Empty(Ui.ConModales(Sub() forma.btn_Exportar.PerformClick()))
        Assert.Equal("anterior", File.ReadAllText(Archivo(".imp")))
    End Sub

    <Fact>
    Public Sub Exportar1y2AndParcial1y2SaveBothPartials()
        ' Every student gets 6 as the second-partial grade and 10 as the second attendance.
        Dim forma As Form1 = EnParcial(2, "UPDATE [Maestros I Semestre] SET [SEGUNDO PARCIAL] = '6', [Asistencia 2] = '10';")
        forma.txt_asistencia1.Text = "20"
        forma.txt_asistencia2.Text = "20"
        Guardar(forma)
        forma.chk_ExportarT.Checked = True
        ' Ticking chk_ExportarT in partial 2 relabels the button; the export then goes through
        ' SaveFileDialog2 and an .imp2 file.
        Assert.Equal("Exportar 1 y 2", forma.btn_Exportar.Text)
        ConArchivo(forma.SaveFileDialog2, Archivo(".imp2"), Sub() forma.btn_Exportar.PerformClick())
        Assert.EndsWith("-1A-PEREZ-FISICA-PARCIAL 2""", File.ReadAllText(Archivo(".imp2")).TrimEnd(","c, ControlChars.Cr, ControlChars.Lf))

        Vaciar(forma, 4, 5, 6, 7)
        ConArchivo(forma.OpenFileTXT2, Archivo(".imp2"), Sub() forma.mn_importar1y2.PerformClick())
        Assert.Equal("Guardar Parcial 1 y 2", forma.chk_Guardar.Text)
        Assert.Equal("9", Celda(forma, 0, 4))
        Assert.Equal("6", Celda(forma, 1, 6))
        ' EVA attended 15 + 10 of 20 + 20 sessions: 25 / 40 = 62.5%, shown rounded as %63.
        Assert.Equal("%63", Celda(forma, 1, 11))

        ' Both partial grades are emptied in the database, so the next save must write them again
        ' from the imported grid.
        Db.Value(Path.Combine(Directory.GetCurrentDirectory(), "mt.dat"), "UPDATE [Maestros I Semestre] SET [PRIMER PARCIAL] = '', [SEGUNDO PARCIAL] = ''")
        Guardar(forma)
        Dim mt As String = Path.Combine(Directory.GetCurrentDirectory(), "mt.dat")
        Assert.Equal("7", Db.Value(mt, "SELECT [PRIMER PARCIAL] FROM [Maestros I Semestre] WHERE Numero = '2'"))
        Assert.Equal("6", Db.Value(mt, "SELECT [SEGUNDO PARCIAL] FROM [Maestros I Semestre] WHERE Numero = '2'"))
        Assert.Equal("Guardar", forma.chk_Guardar.Text)

        ' A file that can't be written is reported.
        forma.chk_ExportarT.Checked = True
        ' Linux does not let a file be created under /proc, so the export fails and exactly one
        ' message is expected.
        Assert.Single(ConArchivo(forma.SaveFileDialog2, "/proc/respaldo.imp2", Sub() forma.btn_Exportar.PerformClick()))
    End Sub

    <Fact>
    Public Sub ExportarTodoAndParcial1al3GiveBackTheThreePartials()
        Dim forma As Form1 = EnParcial(3, "UPDATE [Maestros I Semestre] SET [SEGUNDO PARCIAL] = '8', [Asistencia 2] = '20', [TERCER PARCIAL] = '10', [Asistencia 3] = '19';")
        forma.txt_asistencia1.Text = "20"
        forma.txt_asistencia2.Text = "20"
        forma.txt_asistencia3.Text = "20"
        Guardar(forma)
        forma.chk_ExportarT.Checked = True
        Assert.Equal("Exportar Todo", forma.btn_Exportar.Text)
        ConArchivo(forma.SaveFileDialog3, Archivo(".imp3"), Sub() forma.btn_Exportar.PerformClick())

        Vaciar(forma, 4, 5, 6, 7, 8, 9)
        ConArchivo(forma.OpenFileTXT3, Archivo(".imp3"), Sub() forma.mn_importar1al3.PerformClick())
        Assert.Equal("Guardar Todo Parcial", forma.chk_Guardar.Text)
        Assert.Equal("10", Celda(forma, 0, 8))
        Assert.Equal("19", Celda(forma, 0, 9))
        ' ANA's grades of 9, 8 and 10 average 9.
        Assert.Equal("9", Celda(forma, 0, 10))
    End Sub

    <Fact>
    Public Sub SeleccionarWarnsOfAnotherClassesBackupAndDoesNotKeepIt()
        Dim forma As Form1 = EnParcial(1)
        ' The backup is for group 1B and teacher SOTO, not for the 1A and PEREZ selected on the
        ' form.
        File.WriteAllText(Archivo(".imp"), """1" & vbCrLf & "-101" & vbCrLf & "-ANA" & vbCrLf & "-5" & vbCrLf & "-10" & vbCrLf & "-1B-SOTO-FISICA-PARCIAL 1"",")
        Dim textos = ConArchivo(forma.OpenFileTXT, Archivo(".imp"), Sub() Ui.Pulsar(forma, "btn_Seleccionar"))

        Assert.Equal({"Esta copia de seguridad es del Maestros: SOTO del Grupo: 1B y la Materia: FISICA"}, textos)
        Assert.Equal("9", Celda(forma, 0, 4))
        ' Nothing from the foreign file is kept: the grid still shows ANA's 9, cbo_NumC is empty
        ' and saving stays off.
        Assert.Empty(forma.cbo_NumC.Items)
        Assert.False(forma.btn_Guardar.Enabled)

        ' Seleccionar again, cancelled: nothing of the earlier file comes back.
        Assert.Empty(Ui.ConModales(Sub() Ui.Pulsar(forma, "btn_Seleccionar")))
        Assert.Equal("9", Celda(forma, 0, 4))
    End Sub

    <Fact>
    Public Sub ImportarParcial1InPartial2LoadsTheFirstPartial()
        Dim forma As Form1 = EnParcial(2)
        File.WriteAllText(Archivo(".imp"), """1" & vbCrLf & "2" & vbCrLf & "-101" & vbCrLf & "102" & vbCrLf & "-ANA" & vbCrLf & "EVA" & vbCrLf & "-10" & vbCrLf & "6" & vbCrLf & "-25" & vbCrLf & "12" & vbCrLf & "-1A-PEREZ-FISICA-PARCIAL 1"",")
        forma.txt_asistencia1.Text = "20"
        ' The partial-1 import menu is used while the form is in partial 2.
        ConArchivo(forma.OpenFileTXT, Archivo(".imp"), Sub() forma.mn_Import_1.PerformClick())

        Assert.Equal("10", Celda(forma, 0, 4))
        Assert.Equal("6", Celda(forma, 1, 4))
        ' The attendance box takes 25 from the file, replacing the 20 typed before the import.
        Assert.Equal("25", forma.txt_asistencia1.Text)
    End Sub
End Class
