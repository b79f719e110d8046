''' <summary>
''' These tests check btn_ImpFormato, which writes the saved grades of group 1A in FISICA either as
''' a Word table or as tab-separated text, as the two tests show for .docx and .txt. Imprimir saves
''' partial 1 with 20 sessions first. It then answers SaveFileDialog4 by setting its FileName and
''' returns the path that was written.
''' </summary>
Public Class PrintTests
    Private Shared Function Imprimir(ByVal extension As String) As String
        Dim forma As Form1 = SelectionTests.HastaLaMateria(SelectionTests.Datos & SelectionTests.UnaMateria &
            "UPDATE [Fecha Parciales] SET [Fecha Parcial 1] = '" & Ui.Hoy() & "' WHERE Num = '1';", "FISICA")
        forma.txt_asistencia1.Text = "20"
        forma.chk_Guardar.Checked = True
        Ui.ConModales(Sub() forma.btn_Guardar.PerformClick())
        Dim archivo As String = Path.Combine(Directory.GetCurrentDirectory(), "formato" & extension)
        ' The handler sets the file name on whichever window opens. After printing, the button
        ' must be disabled.
        Ui.ConModales(Sub() forma.btn_ImpFormato.PerformClick(), Sub(ventana) forma.SaveFileDialog4.FileName = archivo)
        Assert.False(forma.btn_ImpFormato.Enabled)
        Return archivo
    End Function

    <Fact>
    Public Sub ImprimirFormatoWritesAWordTableOfTheStudents()
        Using paquete = System.IO.Packaging.Package.Open(Imprimir(".docx"), FileMode.Open, FileAccess.Read)
            ' The main document part is reached through the package's officeDocument relationship,
            ' as the Open Packaging Conventions define.
            Dim parte = paquete.GetPart(paquete.GetRelationshipsByType("http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument").First().TargetUri)
            Dim documento = System.Xml.Linq.XDocument.Load(parte.GetStream())
            Dim w As System.Xml.Linq.XNamespace = "http://schemas.openxmlformats.org/wordprocessingml/2006/main"
            Dim filas = documento.Descendants(w + "tr").Select(Function(tr) tr.Descendants(w + "t").Select(Function(t) t.Value).ToList()).ToList()

            Assert.Contains("Grupo: 1A", documento.Descendants(w + "p").Select(Function(p) p.Value))
            ' There are three rows: a header and one row each for ANA and EVA, with eight cells
            ' per row.
            Assert.Equal(3, filas.Count)
            Assert.Equal(8, filas(0).Count)
            ' ANA: number, group, name, grade 9, attendance 18, average 9, %90 (18 of 20
            ' sessions), then her total attendance of 18.
            Assert.Equal({"1", "101", "ANA", "9", "18", "9", "%90", "18"}, filas(1))
            Assert.Equal("EVA", filas(2)(2))
        End Using
    End Sub

    <Fact>
    Public Sub ImprimirFormatoWritesTabSeparatedText()
        Dim lineas = File.ReadAllLines(Imprimir(".txt"))

        Assert.Equal("Materia: FISICA", lineas(5))
        ' The last line is EVA's row: 7 and 15 give an average of 7 and %75 (15 of 20).
        Assert.Equal("2" & vbTab & "102" & vbTab & "EVA" & vbTab & "7" & vbTab & "15" & vbTab & "7" & vbTab & "%75" & vbTab & "15", lineas.Last())
    End Sub
End Class
