Option Strict Off
Option Explicit On

Partial Public Class mtDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Maestros_I_SemestreRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSEGUNDO_PARCIALNull() As Boolean
            Return Me.IsNull(Me.tableMaestros_I_Semestre.SEGUNDO_PARCIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSEGUNDO_PARCIALNull()
            Me(Me.tableMaestros_I_Semestre.SEGUNDO_PARCIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAsistencia_2Null() As Boolean
            Return Me.IsNull(Me.tableMaestros_I_Semestre.Asistencia_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAsistencia_2Null()
            Me(Me.tableMaestros_I_Semestre.Asistencia_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFecha_SEGUNDO_PARCIALNull() As Boolean
            Return Me.IsNull(Me.tableMaestros_I_Semestre.Fecha_SEGUNDO_PARCIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFecha_SEGUNDO_PARCIALNull()
            Me(Me.tableMaestros_I_Semestre.Fecha_SEGUNDO_PARCIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTERCER_PARCIALNull() As Boolean
            Return Me.IsNull(Me.tableMaestros_I_Semestre.TERCER_PARCIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTERCER_PARCIALNull()
            Me(Me.tableMaestros_I_Semestre.TERCER_PARCIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAsistencia_3Null() As Boolean
            Return Me.IsNull(Me.tableMaestros_I_Semestre.Asistencia_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAsistencia_3Null()
            Me(Me.tableMaestros_I_Semestre.Asistencia_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFecha_TERCER_PARCIALNull() As Boolean
            Return Me.IsNull(Me.tableMaestros_I_Semestre.Fecha_TERCER_PARCIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFecha_TERCER_PARCIALNull()
            Me(Me.tableMaestros_I_Semestre.Fecha_TERCER_PARCIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPROMEDIO_CALIFICACIONNull() As Boolean
            Return Me.IsNull(Me.tableMaestros_I_Semestre.PROMEDIO_CALIFICACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPROMEDIO_CALIFICACIONNull()
            Me(Me.tableMaestros_I_Semestre.PROMEDIO_CALIFICACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPROMEDIO_ASISTENCIASNull() As Boolean
            Return Me.IsNull(Me.tableMaestros_I_Semestre.PROMEDIO_ASISTENCIASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPROMEDIO_ASISTENCIASNull()
            Me(Me.tableMaestros_I_Semestre.PROMEDIO_ASISTENCIASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTurnoNull() As Boolean
            Return Me.IsNull(Me.tableMaestros_I_Semestre.TurnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTurnoNull()
            Me(Me.tableMaestros_I_Semestre.TurnoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Maestros_III_SemestreRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaestros_III_Semestre As Maestros_III_SemestreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaestros_III_Semestre = CType(Me.Table,Maestros_III_SemestreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Numero() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.NumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Numero' de la tabla 'Maestros III Semestre' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.NumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Matricula() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.MatriculaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Matricula' de la tabla 'Maestros III Semestre' es DBNul"& _
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.MatriculaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nombre_del_Alumno() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.Nombre_del_AlumnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre del Alumno' de la tabla 'Maestros III Semestre'"& _
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.Nombre_del_AlumnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Semestre() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.SemestreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Semestre' de la tabla 'Maestros III Semestre' es DBNul"& _
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.SemestreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Grupo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.GrupoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Grupo' de la tabla 'Maestros III Semestre' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.GrupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Maestro() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.MaestroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Maestro' de la tabla 'Maestros III Semestre' es DBNull"& _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.MaestroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Materia() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.MateriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Materia' de la tabla 'Maestros III Semestre' es DBNull"& _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.MateriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRIMER_PARCIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.PRIMER_PARCIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PRIMER PARCIAL' de la tabla 'Maestros III Semestre' es "& _
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.PRIMER_PARCIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Asistencia_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.Asistencia_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Asistencia 1' de la tabla 'Maestros III Semestre' es DB"& _
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.Asistencia_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fecha_PRIMER_PARCIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.Fecha_PRIMER_PARCIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha PRIMER PARCIAL' de la tabla 'Maestros III Semestr"& _
                            "e' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.Fecha_PRIMER_PARCIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SEGUNDO_PARCIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.SEGUNDO_PARCIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SEGUNDO PARCIAL' de la tabla 'Maestros III Semestre' es "& _
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.SEGUNDO_PARCIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Asistencia_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.Asistencia_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Asistencia 2' de la tabla 'Maestros III Semestre' es DB"& _
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.Asistencia_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fecha_SEGUNDO_PARCIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.Fecha_SEGUNDO_PARCIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha SEGUNDO PARCIAL' de la tabla 'Maestros III Semestr"& _
                            "e' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.Fecha_SEGUNDO_PARCIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TERCER_PARCIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.TERCER_PARCIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TERCER PARCIAL' de la tabla 'Maestros III Semestre' es D"& _
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.TERCER_PARCIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Asistencia_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.Asistencia_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Asistencia 3' de la tabla 'Maestros III Semestre' es DB"& _
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.Asistencia_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fecha_TERCER_PARCIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.Fecha_TERCER_PARCIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha TERCER PARCIAL' de la tabla 'Maestros III Semestr"& _
                            "e' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.Fecha_TERCER_PARCIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROMEDIO_CALIFICACION() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.PROMEDIO_CALIFICACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PROMEDIO CALIFICACION' de la tabla 'Maestros III Semestr"& _
                            "e' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.PROMEDIO_CALIFICACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROMEDIO_ASISTENCIAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.PROMEDIO_ASISTENCIASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PROMEDIO ASISTENCIAS' de la tabla 'Maestros III Semestre"& _
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.PROMEDIO_ASISTENCIASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Turno() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaestros_III_Semestre.TurnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Turno' de la tabla 'Maestros III Semestre' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaestros_III_Semestre.TurnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableMaestros_III_Semestre.NumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumeroNull()
            Me(Me.tableMaestros_III_Semestre.NumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMatriculaNull() As Boolean
            Return Me.IsNull(Me.tableMaestros_III_Semestre.MatriculaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMatriculaNull()
            Me(Me.tableMaestros_III_Semestre.MatriculaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNombre_del_AlumnoNull() As Boolean
            Return Me.IsNull(Me.tableMaestros_III_Semestre.Nombre_del_AlumnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNombre_del_AlumnoNull()
            Me(Me.tableMaestros_III_Semestre.Nombre_del_AlumnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSemestreNull() As Boolean
            Return Me.IsNull(Me.tableMaestros_III_Semestre.SemestreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSemestreNull()
            Me(Me.tableMaestros_III_Semestre.SemestreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGrupoNull() As Boolean
            Return Me.IsNull(Me.tableMaestros_III_Semestre.GrupoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGrupoNull()
            Me(Me.tableMaestros_III_Semestre.GrupoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaestroNull() As Boolean
            Return Me.IsNull(Me.tableMaestros_III_Semestre.MaestroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaestroNull()
            Me(Me.tableMaestros_III_Semestre.MaestroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMateriaNull() As Boolean
            Return Me.IsNull(Me.tableMaestros_III_Semestre.MateriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMateriaNull()
            Me(Me.tableMaestros_III_Semestre.MateriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRIMER_PARCIALNull() As Boolean
            Return Me.IsNull(Me.tableMaestros_III_Semestre.PRIMER_PARCIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRIMER_PARCIALNull()
            Me(Me.tableMaestros_III_Semestre.PRIMER_PARCIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAsistencia_1Null() As Boolean
            Return Me.IsNull(Me.tableMaestros_III_Semestre.Asistencia_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAsistencia_1Null()
            Me(Me.tableMaestros_III_Semestre.Asistencia_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFecha_PRIMER_PARCIALNull() As Boolean
            Return Me.IsNull(Me.tableMaestros_III_Semestre.Fecha_PRIMER_PARCIALColumn)
        End Function
        
    End Class
    
End Class
