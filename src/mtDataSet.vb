Option Strict Off
Option Explicit On

Partial Public Class mtDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TODOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TODOSRow)
        
        ''' <summary>
        ''' Holds the Numero column. InitClass creates it and InitVars binds it again by name, so it
        ''' must keep pointing at a column in this table's own collection after cloning or
        ''' deserialization.
        ''' </summary>
        Private columnNumero As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Matricula is the second column, and so the second value in the array that AddTODOSRow
        ''' assigns by position.
        ''' </summary>
        Private columnMatricula As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The field name uses underscores, but the column itself is named "Nombre del Alumno" with
        ''' spaces, and every lookup by name needs the spaced form.
        ''' </summary>
        Private columnNombre_del_Alumno As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Generacion is the fourth column in ordinal order and the fourth argument of AddTODOSRow.
        ''' </summary>
        Private columnGeneracion As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Semestre is held as text like every other column of this table, so a value such as "3"
        ''' is a string and not a number.
        ''' </summary>
        Private columnSemestre As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Asistencias also has a column named Grupo, but the two DataColumn objects are separate,
        ''' and each belongs only to its own table.
        ''' </summary>
        Private columnGrupo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Maestro is the seventh of the twelve positions that AddTODOSRow fills.
        ''' </summary>
        Private columnMaestro As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Materia is the eighth column in the order that InitClass adds them.
        ''' </summary>
        Private columnMateria As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Because Calificacion is a String column, it accepts any text up to 255 characters, not
        ''' only numeric grades.
        ''' </summary>
        Private columnCalificacion As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Asistencia is the tenth column, and it takes the tenth value of the AddTODOSRow array.
        ''' </summary>
        Private columnAsistencia As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' No date parsing happens for Fecha, so whatever text is given is stored exactly as it was
        ''' given.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Turno is the last of the twelve columns and the last item in the AddTODOSRow value
        ''' array.
        ''' </summary>
        Private columnTurno As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass runs, so the table already carries its final name
            ' when the columns are added.
            Me.TableName = "TODOS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, but creates no columns and never
        ''' calls InitVars. The typed column fields therefore stay Nothing until InitVars is called
        ''' on this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever the dataset's values are, unlike the
            ' three settings checked above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Rebuilds the table from serialized data instead of running InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' InitVars finds the columns that the base constructor restored from info. InitClass
            ' is not called, because those columns already exist.
            Me.InitVars
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TODOSRowChanging As TODOSRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a change has been applied to the row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TODOSRowChanged As TODOSRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row still holds its current values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TODOSRowDeleting As TODOSRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row has been marked as deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TODOSRowDeleted As TODOSRowChangeEventHandler
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call, then returns it so the caller can keep
        ''' working with it. If ItemArray or Rows.Add throws, no row is added and nothing is
        ''' returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTODOSRow(ByVal Numero As String, ByVal Matricula As String, ByVal Nombre_del_Alumno As String, ByVal Generacion As String, ByVal Semestre As String, ByVal Grupo As String, ByVal Maestro As String, ByVal Materia As String, ByVal Calificacion As String, ByVal Asistencia As String, ByVal Fecha As String, ByVal Turno As String) As TODOSRow
            Dim rowTODOSRow As TODOSRow = CType(Me.NewRow,TODOSRow)
            ' The values are assigned by position through ItemArray. Their order must match the
            ' order in which InitClass adds the columns: Numero first and Turno last.
            Dim columnValuesArray() As Object = New Object() {Numero, Matricula, Nombre_del_Alumno, Generacion, Semestre, Grupo, Maestro, Materia, Calificacion, Asistencia, Fecha, Turno}
            rowTODOSRow.ItemArray = columnValuesArray
            ' Rows.Add raises the RowChanging and RowChanged events with the Add action. A value
            ' longer than 255 characters is rejected by its column before the row enters the
            ' table.
            Me.Rows.Add(rowTODOSRow)
            ' The returned row is already attached, so later edits to it raise the table's change
            ' events.
            Return rowTODOSRow
        End Function
        
        ''' <summary>
        ''' Copies the structure of the table, meaning its columns and settings, but not its rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars rebinds the column fields of the copy by name. The typed column properties
            ' then refer to the copy's own columns rather than staying unset.
            Dim cln As TODOSDataTable = CType(MyBase.Clone,TODOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when it needs a new table of the same type, as in Clone.
            ' Returning the typed class is what keeps the cast in Clone valid.
            Return New TODOSDataTable()
        End Function
        
        ''' <summary>
        ''' Called after Clone and after deserialization, when the columns already exist and only
        ''' the fields need to be set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by their exact names, including the spaces in "Nombre del
            ' Alumno". These names must stay in step with InitClass, because an unknown name gives
            ' Nothing.
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnMatricula = MyBase.Columns("Matricula")
            Me.columnNombre_del_Alumno = MyBase.Columns("Nombre del Alumno")
            Me.columnGeneracion = MyBase.Columns("Generacion")
            Me.columnSemestre = MyBase.Columns("Semestre")
            Me.columnGrupo = MyBase.Columns("Grupo")
            Me.columnMaestro = MyBase.Columns("Maestro")
            Me.columnMateria = MyBase.Columns("Materia")
            Me.columnCalificacion = MyBase.Columns("Calificacion")
            Me.columnAsistencia = MyBase.Columns("Asistencia")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTurno = MyBase.Columns("Turno")
        End Sub
        
        ''' <summary>
        ''' Runs once, from the public constructor. The order of the Add calls fixes each column's
        ''' ordinal, from 0 for Numero to 11 for Turno.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Every column is a String, including Fecha and Calificacion. Dates and grades are
            ' therefore stored and compared as text, so "10" sorts before "9".
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' MappingType.Element makes XML serialization write this column as a child element of
            ' the row, not as an attribute.
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnMatricula = New Global.System.Data.DataColumn("Matricula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricula)
            ' When written as XML, the spaces in this column name are encoded by XmlConvert, so
            ' the element appears as Nombre_x0020_del_x0020_Alumno.
            Me.columnNombre_del_Alumno = New Global.System.Data.DataColumn("Nombre del Alumno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_del_Alumno)
            Me.columnGeneracion = New Global.System.Data.DataColumn("Generacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneracion)
            Me.columnSemestre = New Global.System.Data.DataColumn("Semestre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSemestre)
            Me.columnGrupo = New Global.System.Data.DataColumn("Grupo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo)
            Me.columnMaestro = New Global.System.Data.DataColumn("Maestro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaestro)
            Me.columnMateria = New Global.System.Data.DataColumn("Materia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMateria)
            Me.columnCalificacion = New Global.System.Data.DataColumn("Calificacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalificacion)
            Me.columnAsistencia = New Global.System.Data.DataColumn("Asistencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsistencia)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' At this point the table has twelve columns, one for each value that AddTODOSRow
            ' supplies. Setting ItemArray with more values than there are columns throws.
            MyBase.Columns.Add(Me.columnTurno)
            ' Each column accepts at most 255 characters. A longer value is refused when it is
            ' assigned.
            Me.columnNumero.MaxLength = 255
            Me.columnMatricula.MaxLength = 255
            Me.columnNombre_del_Alumno.MaxLength = 255
            Me.columnGeneracion.MaxLength = 255
            Me.columnSemestre.MaxLength = 255
            Me.columnGrupo.MaxLength = 255
            Me.columnMaestro.MaxLength = 255
            Me.columnMateria.MaxLength = 255
            Me.columnCalificacion.MaxLength = 255
            Me.columnAsistencia.MaxLength = 255
            Me.columnFecha.MaxLength = 255
            Me.columnTurno.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Use this when columns are to be set one at a time before the row is added, instead of
        ''' passing all twelve values to AddTODOSRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTODOSRow() As TODOSRow
            ' The new row is detached and only appears in the table once it is passed to Rows.Add.
            Return CType(Me.NewRow,TODOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TODOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TODOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handling runs first and the typed event is raised after it, so typed
            ' handlers see the change once it has been applied.
            MyBase.OnRowChanged(e)
            RaiseEvent TODOSRowChanged(Me, New TODOSRowChangeEvent(CType(e.Row,TODOSRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' e.Action tells handlers what kind of change this is, for example Add, Change, Delete,
        ''' Commit or Rollback.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' This runs before the change is applied. An exception thrown by a handler stops the
            ' change.
            RaiseEvent TODOSRowChanging(Me, New TODOSRowChangeEvent(CType(e.Row,TODOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' By this point the row is in the Deleted state, and reading its current values
            ' throws.
            RaiseEvent TODOSRowDeleted(Me, New TODOSRowChangeEvent(CType(e.Row,TODOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TODOSRowDeleting(Me, New TODOSRowChangeEvent(CType(e.Row,TODOSRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove throws if the row is Nothing or belongs to another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTODOSRow(ByVal row As TODOSRow)
            ' Rows.Remove takes the row out of the collection outright. Unlike Delete, it leaves
            ' nothing that RejectChanges could restore.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns the complex type and may also add the whole dataset schema to xs. Calling it
        ''' twice with the same set adds that schema only once, because the second call finds a
        ''' byte-identical copy and returns early.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' This builds the XML schema type used when the table is serialized. The type has an
            ' open content model and two fixed attributes that name the dataset namespace and the
            ' table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            ' The sequence holds the two wildcards added below, in this order: schema elements
            ' first, then diffgram elements.
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new mtDataSet is built on every call only to read its Namespace and its
            ' serializable schema. No data from any existing dataset is used.
            Dim ds As mtDataSet = New mtDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, so an
            ' inline schema may come before the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how System.Xml.Schema represents an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matching elements where a schema for them is known, and
            ' otherwise accepts them without validation.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' carries the row data and row states. MaxOccurs is left at its default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace is taken from a fresh mtDataSet, so it always matches the
            ' dataset this table belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This literal has to match the class name. Renaming the class without updating this
            ' string makes the schema name a different type.
            attribute2.FixedValue = "TODOSDataTable"
            type.Attributes.Add(attribute2)
            ' The sequence becomes the type's content model, and its Items order is the element
            ' order the schema requires.
            type.Particle = sequence
            ' This is the schema of the whole dataset, not just this table, and it is what gets
            ' added to xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when the set already holds a schema for the same target
            ' namespace. Otherwise the dataset schema is added at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1. Each candidate with the same
                    ' namespace is then written into s2 and compared with it byte for byte.
                    dsSchema.Write(s1)
                    ' Schemas(namespace) returns every schema in the set with that target
                    ' namespace, so the loop may compare several candidates.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each candidate is written. Without it,
                        ' every candidate would be appended after the previous ones, and the
                        ' length check below would never line up.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot be identical, so the byte
                        ' loop is skipped for them.
                        If (s1.Length = s2.Length) Then
                            ' Both positions are reset because Write leaves each stream positioned
                            ' at its end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, and the loop has no body
                            ' because the condition does all the work. The lengths are already
                            ' equal, so both streams end together.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has been read to its end, the schema already in the set is
                            ' taken to be this one. The type is returned without adding a second
                            ' copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace is absent from the set or when no candidate
            ' matched byte for byte.
            xs.Add(dsSchema)
            ' The same complex type object is returned on both paths. The only difference between
            ' them is whether xs has gained the dataset schema.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Fecha_ParcialesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Fecha_ParcialesRow)
        
        ''' <summary>
        ''' This is the column "Fecha Parcial 1". The field and column names differ only in
        ''' underscores versus spaces.
        ''' </summary>
        Private columnFecha_Parcial_1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This is the column "Fecha Parcial 2", the second value in the positional order that
        ''' AddFecha_ParcialesRow uses.
        ''' </summary>
        Private columnFecha_Parcial_2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This is the column "Fecha Parcial 3", the third positional value.
        ''' </summary>
        Private columnFecha_Parcial_3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Num is the last of the four columns, and the last argument of the four-argument
        ''' AddFecha_ParcialesRow.
        ''' </summary>
        Private columnNum As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name contains a space, so lookups by name must use "Fecha Parciales"
            ' exactly.
            Me.TableName = "Fecha Parciales"
            ' Columns are created between BeginInit and EndInit, so the table is not treated as
            ' complete until all four exist.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' This copies the settings of an existing table. The table must belong to a DataSet,
            ' because the checks below read table.DataSet.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset. Otherwise this table keeps following the dataset's values.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string form, so two different culture objects
            ' with the same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' These two settings are taken from the source table unconditionally, with no
            ' comparison against the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the typed fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the field bound by InitClass or InitVars. On a table built with the Friend copy
        ''' constructor, it is Nothing until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fecha_Parcial_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Parcial_1
            End Get
        End Property
        
        ''' <summary>
        ''' Binding works the same way as for Fecha_Parcial_1Column: the value is Nothing until
        ''' InitClass or InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fecha_Parcial_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Parcial_2
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the third date column under the same binding rule as the other column
        ''' properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fecha_Parcial_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Parcial_3
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Num column, which holds text even though its values may look numeric.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked as deleted that AcceptChanges has not
        ''' yet removed. For example, three rows with one deleted still give 3 until AcceptChanges
        ''' runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' This is the Default property, so table(0) returns the first row already typed as
        ''' Fecha_ParcialesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Fecha_ParcialesRow
            Get
                ' An index outside 0 to Count minus 1 throws instead of returning Nothing.
                Return CType(Me.Rows(index),Fecha_ParcialesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is applied, with this table as sender.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Fecha_ParcialesRowChanging As Fecha_ParcialesRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a change has been applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Fecha_ParcialesRowChanged As Fecha_ParcialesRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row's values can still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Fecha_ParcialesRowDeleting As Fecha_ParcialesRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row is in the Deleted state.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Fecha_ParcialesRowDeleted As Fecha_ParcialesRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewFecha_ParcialesRow once its columns have been set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFecha_ParcialesRow(ByVal row As Fecha_ParcialesRow)
            ' The row must have been created by this table and not yet added. A row that already
            ' belongs to a table is refused.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from four strings, adds it and returns it. If any value exceeds 255
        ''' characters, the call throws and no row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFecha_ParcialesRow(ByVal Fecha_Parcial_1 As String, ByVal Fecha_Parcial_2 As String, ByVal Fecha_Parcial_3 As String, ByVal Num As String) As Fecha_ParcialesRow
            ' The cast relies on NewRowFromBuilder returning a Fecha_ParcialesRow.
            Dim rowFecha_ParcialesRow As Fecha_ParcialesRow = CType(Me.NewRow,Fecha_ParcialesRow)
            ' Positional order is the three exam dates first and Num last, matching the order in
            ' InitClass.
            Dim columnValuesArray() As Object = New Object() {Fecha_Parcial_1, Fecha_Parcial_2, Fecha_Parcial_3, Num}
            ' Four values for four columns. An array with more values than the table has columns
            ' makes ItemArray throw before any row is added.
            rowFecha_ParcialesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFecha_ParcialesRow)
            Return rowFecha_ParcialesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the columns but not the rows. The cast holds because
            ' CreateInstance supplies a Fecha_ParcialesDataTable.
            Dim cln As Fecha_ParcialesDataTable = CType(MyBase.Clone,Fecha_ParcialesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone depends on this returning a Fecha_ParcialesDataTable for its cast to succeed.
            Return New Fecha_ParcialesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The names include spaces and must match the ones used in InitClass exactly.
            Me.columnFecha_Parcial_1 = MyBase.Columns("Fecha Parcial 1")
            Me.columnFecha_Parcial_2 = MyBase.Columns("Fecha Parcial 2")
            Me.columnFecha_Parcial_3 = MyBase.Columns("Fecha Parcial 3")
            Me.columnNum = MyBase.Columns("Num")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Add calls sets the column ordinals 0 to 3, and the value array in
            ' AddFecha_ParcialesRow follows that order.
            Me.columnFecha_Parcial_1 = New Global.System.Data.DataColumn("Fecha Parcial 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Parcial_1)
            Me.columnFecha_Parcial_2 = New Global.System.Data.DataColumn("Fecha Parcial 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Parcial_2)
            Me.columnFecha_Parcial_3 = New Global.System.Data.DataColumn("Fecha Parcial 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Parcial_3)
            ' Num is stored as text, so sorting on it is textual: "10" comes before "2".
            Me.columnNum = New Global.System.Data.DataColumn("Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum)
            ' All four columns accept at most 255 characters.
            Me.columnFecha_Parcial_1.MaxLength = 255
            Me.columnFecha_Parcial_2.MaxLength = 255
            Me.columnFecha_Parcial_3.MaxLength = 255
            Me.columnNum.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFecha_ParcialesRow() As Fecha_ParcialesRow
            ' The returned row is detached until it is passed to AddFecha_ParcialesRow or
            ' Rows.Add.
            Return CType(Me.NewRow,Fecha_ParcialesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row that this table creates through NewRow is built here, so casts to
            ' Fecha_ParcialesRow elsewhere in this class hold.
            Return New Fecha_ParcialesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Lets the base class create arrays of the typed row, for example for the result of
            ' Select.
            Return GetType(Fecha_ParcialesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base class handles the change first, and only then is the typed event raised.
            MyBase.OnRowChanged(e)
            ' RaiseEvent does nothing when no handler is attached, so the override costs little
            ' when nothing listens.
            RaiseEvent Fecha_ParcialesRowChanged(Me, New Fecha_ParcialesRowChangeEvent(CType(e.Row,Fecha_ParcialesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Typed handlers run after the base OnRowChanging, and before the change is applied to
            ' the row.
            MyBase.OnRowChanging(e)
            RaiseEvent Fecha_ParcialesRowChanging(Me, New Fecha_ParcialesRowChangeEvent(CType(e.Row,Fecha_ParcialesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Handlers receive the row already in the Deleted state, so only its original values
            ' remain readable.
            MyBase.OnRowDeleted(e)
            RaiseEvent Fecha_ParcialesRowDeleted(Me, New Fecha_ParcialesRowChangeEvent(CType(e.Row,Fecha_ParcialesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row has not yet been marked as deleted at this point, so handlers can still read
            ' its current values.
            MyBase.OnRowDeleting(e)
            RaiseEvent Fecha_ParcialesRowDeleting(Me, New Fecha_ParcialesRowChangeEvent(CType(e.Row,Fecha_ParcialesRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removing a row this way acts like Delete followed by AcceptChanges for that row. The
        ''' deleting and deleted events still fire, and then the row leaves Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFecha_ParcialesRow(ByVal row As Fecha_ParcialesRow)
            ' This removes the row outright instead of marking it as deleted.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class AsistenciasDataTable
        Inherits Global.System.Data.TypedTableBase(Of AsistenciasRow)
        
        ''' <summary>
        ''' Holds the Grupo column, the first of the eight columns that InitClass adds to this
        ''' table.
        ''' </summary>
        Private columnGrupo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds the Maestro column, the second in ordinal order.
        ''' </summary>
        Private columnMaestro As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds the Materia column, the third in ordinal order.
        ''' </summary>
        Private columnMateria As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ASISTENCIA1 to ASISTENCIA3 are three separate String columns, each limited to 255
        ''' characters.
        ''' </summary>
        Private columnASISTENCIA1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This is the second of the three ASISTENCIA columns, at ordinal 4.
        ''' </summary>
        Private columnASISTENCIA2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This is the third of the three ASISTENCIA columns, at ordinal 5.
        ''' </summary>
        Private columnASISTENCIA3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The column name contains the letter ñ, so InitVars has to look it up with exactly that
        ''' character.
        ''' </summary>
        Private columnContraseña As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Folio is the last of the eight columns, at ordinal 7.
        ''' </summary>
        Private columnFolio As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table named Asistencias, with its eight columns created between
        ''' BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Asistencias"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table, which must belong to a DataSet. It adds no
        ''' columns and leaves every column field Nothing until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they match the dataset's
            ' values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Restores the table from serialized data, after which InitVars binds the eight fields to
        ''' the restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns an empty copy with the same columns, and with the fields bound again to the
        ''' copy's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AsistenciasDataTable = CType(MyBase.Clone,AsistenciasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies the new instance that the base Clone fills, which keeps the cast in Clone
        ''' valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AsistenciasDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up all eight columns by name. A name missing from the collection leaves its field
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGrupo = MyBase.Columns("Grupo")
            Me.columnMaestro = MyBase.Columns("Maestro")
            Me.columnMateria = MyBase.Columns("Materia")
            Me.columnASISTENCIA1 = MyBase.Columns("ASISTENCIA1")
            Me.columnASISTENCIA2 = MyBase.Columns("ASISTENCIA2")
            Me.columnASISTENCIA3 = MyBase.Columns("ASISTENCIA3")
            Me.columnContraseña = MyBase.Columns("Contraseña")
            Me.columnFolio = MyBase.Columns("Folio")
        End Sub
        
        ''' <summary>
        ''' Adds eight String columns in this order: Grupo, Maestro, Materia, the three ASISTENCIA
        ''' columns, Contraseña and Folio. That order fixes their ordinals from 0 to 7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGrupo = New Global.System.Data.DataColumn("Grupo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo)
            Me.columnMaestro = New Global.System.Data.DataColumn("Maestro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaestro)
            Me.columnMateria = New Global.System.Data.DataColumn("Materia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMateria)
            Me.columnASISTENCIA1 = New Global.System.Data.DataColumn("ASISTENCIA1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASISTENCIA1)
            Me.columnASISTENCIA2 = New Global.System.Data.DataColumn("ASISTENCIA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASISTENCIA2)
            Me.columnASISTENCIA3 = New Global.System.Data.DataColumn("ASISTENCIA3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASISTENCIA3)
            Me.columnContraseña = New Global.System.Data.DataColumn("Contraseña", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContraseña)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            ' Each column is capped at 255 characters, the same limit used in the other two
            ' tables.
            Me.columnGrupo.MaxLength = 255
            Me.columnMaestro.MaxLength = 255
            Me.columnMateria.MaxLength = 255
            Me.columnASISTENCIA1.MaxLength = 255
            Me.columnASISTENCIA2.MaxLength = 255
            Me.columnASISTENCIA3.MaxLength = 255
            Me.columnContraseña.MaxLength = 255
            Me.columnFolio.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Every AsistenciasRow is built here, because DataTable routes its row creation through
        ''' this factory.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AsistenciasRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports AsistenciasRow as the row type, so arrays of rows created by the base class use
        ''' the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AsistenciasRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TODOSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' A typed reference to the owning table, set once in the constructor.
        ''' </summary>
        Private tableTODOS As TODOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTODOS = CType(Me.Table,TODOSDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Fecha_ParcialesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' A typed reference to the Fecha Parciales table that created this row.
        ''' </summary>
        Private tableFecha_Parciales As Fecha_ParcialesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is set by the base constructor, and the cast holds because
            ' Fecha_ParcialesDataTable is the only shown creator of this row type.
            Me.tableFecha_Parciales = CType(Me.Table,Fecha_ParcialesDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AsistenciasRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' A typed reference to the Asistencias table that owns this row.
        ''' </summary>
        Private tableAsistencias As AsistenciasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast reads the owning table, which was set by MyBase.New from the builder that
            ' AsistenciasDataTable passed in.
            Me.tableAsistencias = CType(Me.Table,AsistenciasDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AlumnosRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event refers to, stored exactly as it was passed in.
        ''' </summary>
        Private eventRow As AlumnosRow
        
        ''' <summary>
        ''' Records what happened to the row, as a DataRowAction value such as Add, Change or
        ''' Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action without any checks, so a row of Nothing is kept as it is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AlumnosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Maestros_I_SemestreRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The Maestros_I_Semestre row carried by this event object.
        ''' </summary>
        Private eventRow As Maestros_I_SemestreRow
        
        ''' <summary>
        ''' The DataRowAction that describes the change to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Copies both arguments into the private fields and does nothing else.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Maestros_I_SemestreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Maestros_III_SemestreRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The Maestros_III_Semestre row carried by this event object.
        ''' </summary>
        Private eventRow As Maestros_III_SemestreRow
        
        ''' <summary>
        ''' The DataRowAction that describes the change to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Copies both arguments into the private fields without validating them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Maestros_III_SemestreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Maestros_V_SemestreRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The Maestros_V_Semestre row carried by this event object.
        ''' </summary>
        Private eventRow As Maestros_V_SemestreRow
        
        ''' <summary>
        ''' The DataRowAction that describes the change to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Copies both arguments into the private fields without validating them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Maestros_V_SemestreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TODOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TODOSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TODOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Fecha_ParcialesRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' For events raised by Fecha_ParcialesDataTable, this is the base event's row, cast to
        ''' Fecha_ParcialesRow.
        ''' </summary>
        Private eventRow As Fecha_ParcialesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built fresh each time one of the four Fecha_Parciales row events is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Fecha_ParcialesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler signature for Alumnos row events: the sender, plus the typed event object that
    ''' carries the row and the action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AlumnosRowChangeEventHandler(ByVal sender As Object, ByVal e As AlumnosRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for Maestros_I_Semestre row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Maestros_I_SemestreRowChangeEventHandler(ByVal sender As Object, ByVal e As Maestros_I_SemestreRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for Maestros_III_Semestre row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Maestros_III_SemestreRowChangeEventHandler(ByVal sender As Object, ByVal e As Maestros_III_SemestreRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for Maestros_V_Semestre row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Maestros_V_SemestreRowChangeEventHandler(ByVal sender As Object, ByVal e As Maestros_V_SemestreRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TODOSRowChangeEventHandler(ByVal sender As Object, ByVal e As TODOSRowChangeEvent)
    
    ''' <summary>
    ''' Fecha_ParcialesDataTable raises its four row events through this delegate, passing itself as
    ''' sender.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Fecha_ParcialesRowChangeEventHandler(ByVal sender As Object, ByVal e As Fecha_ParcialesRowChangeEvent)
    
End Class
