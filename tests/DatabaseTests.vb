Imports CalificacionMaestros.mtDataSetTableAdapters

Public Class DatabaseTests
    <Fact>
    Public Sub AdaptersFillTheTypedTablesFromMtDat()
        ' Fecha Parciales is only updated here, so both of its rows counted below come from
        ' mt.sql. Every other table gets exactly one row.
        Db.Make("INSERT INTO Alumnos (Numero, [Nombre del Alumno], Grupo) VALUES ('1', 'ANA', '101');" &
                "INSERT INTO [Maestros I Semestre] ([Nombre del Alumno], Maestro, [PRIMER PARCIAL]) VALUES ('ANA', 'PEREZ', '9');" &
                "INSERT INTO [Maestros III Semestre] ([Nombre del Alumno], Maestro) VALUES ('LUIS', 'RUIZ');" &
                "INSERT INTO [Maestros V Semestre] ([Nombre del Alumno], Maestro) VALUES ('EVA', 'SOTO');" &
                "UPDATE [Fecha Parciales] SET [Fecha Parcial 1] = '01/02/2026' WHERE Num = '1';" &
                "INSERT INTO Asistencias (Grupo, Maestro, Materia, [Contraseña]) VALUES ('101', 'PEREZ', 'FISICA', 'clave');")
        Dim data As New mtDataSet()
        Dim alumnos As New AlumnosTableAdapter()
        alumnos.Fill(data.Alumnos)
        ' The second Fill of the same table must not add rows; the count of 1 below checks this.
        alumnos.Fill(data.Alumnos)
        ' Each adapter reaches mt.dat through |DataDirectory|, which Db.Make pointed at the test's
        ' folder.
        Call New Maestros_I_SemestreTableAdapter().Fill(data.Maestros_I_Semestre)
        Call New Maestros_III_SemestreTableAdapter().Fill(data.Maestros_III_Semestre)
        Call New Maestros_V_SemestreTableAdapter().Fill(data.Maestros_V_Semestre)
        Call New Fecha_ParcialesTableAdapter().Fill(data.Fecha_Parciales)
        Call New AsistenciasTableAdapter().Fill(data.Asistencias)

        Assert.Equal(1, data.Alumnos.Count)
        Assert.Equal("ANA", data.Alumnos(0)("Nombre del Alumno"))
        Assert.Equal("9", data.Maestros_I_Semestre(0)("PRIMER PARCIAL"))
        Assert.Equal("RUIZ", data.Maestros_III_Semestre(0)("Maestro"))
        Assert.Equal("SOTO", data.Maestros_V_Semestre(0)("Maestro"))
        Assert.Equal(2, data.Fecha_Parciales.Count)
        ' The row is picked by its Num key rather than by position. The date comes back as the
        ' same text that was written.
        Assert.Equal("01/02/2026", data.Fecha_Parciales.Select("Num = '1'")(0)("Fecha Parcial 1"))
        ' This also proves that the column name with ñ survives the round trip through the
        ' adapter.
        Assert.Equal("clave", data.Asistencias.Rows(0)("Contraseña"))
    End Sub
End Class
