<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TB_LISTAS = New System.Windows.Forms.TabControl()
        Me.T_Calificaciones = New System.Windows.Forms.TabPage()
        Me.DGV_CALIFICACIONALUMNOS = New System.Windows.Forms.DataGridView()
        Me.Num2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumControl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Alumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Parcial1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Asistencia1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Parcial2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Asistencia2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Parcial3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Asistencia3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PromedioGral = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AsistenciaGral = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tasistencias = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T_Alumnos = New System.Windows.Forms.TabPage()
        Me.AlumnosDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Turno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AlumnosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MtDataSet = New CalificacionMaestros.mtDataSet()
        Me.T_1SEMESTRE = New System.Windows.Forms.TabPage()
        Me.Maestros_I_SemestreDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Maestros_I_SemestreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_3SEMESTRE = New System.Windows.Forms.TabPage()
        Me.Maestros_III_SemestreDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Maestros_III_SemestreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_VSEMESTRE = New System.Windows.Forms.TabPage()
        Me.Maestros_V_SemestreDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Maestros_V_SemestreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TB_Combobox = New System.Windows.Forms.TabPage()
        Me.cbo_FiltroDocente2 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cbo_FiltroMateria2 = New System.Windows.Forms.ComboBox()
        Me.cbo_filtroMateria = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cbo_FiltroGrupo = New System.Windows.Forms.ComboBox()
        Me.cbo_FiltroDocente = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cbo_TurnoAV = New System.Windows.Forms.ComboBox()
        Me.cbo_PAsistenciaAV = New System.Windows.Forms.ComboBox()
        Me.cbo_PCalificacionAV = New System.Windows.Forms.ComboBox()
        Me.cbo_FTParcialAV = New System.Windows.Forms.ComboBox()
        Me.cbo_Asistencia3AV = New System.Windows.Forms.ComboBox()
        Me.cbo_TParcialAV = New System.Windows.Forms.ComboBox()
        Me.cbo_FSParcialAV = New System.Windows.Forms.ComboBox()
        Me.cbo_Asistencia2AV = New System.Windows.Forms.ComboBox()
        Me.cbo_SParcialAV = New System.Windows.Forms.ComboBox()
        Me.cbo_FPParcialAV = New System.Windows.Forms.ComboBox()
        Me.cbo_Asistencia1AV = New System.Windows.Forms.ComboBox()
        Me.cbo_PParcialAV = New System.Windows.Forms.ComboBox()
        Me.cbo_MateriaAV = New System.Windows.Forms.ComboBox()
        Me.cbo_MaestroAV = New System.Windows.Forms.ComboBox()
        Me.cbo_GrupoAV = New System.Windows.Forms.ComboBox()
        Me.cbo_SemestreAV = New System.Windows.Forms.ComboBox()
        Me.cbo_NomAlumnoAV = New System.Windows.Forms.ComboBox()
        Me.cbo_MatriculaAV = New System.Windows.Forms.ComboBox()
        Me.cbo_NumAV = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cbo_TurnoAI = New System.Windows.Forms.ComboBox()
        Me.cbo_PAsistenciaAI = New System.Windows.Forms.ComboBox()
        Me.cbo_PCalificacionAI = New System.Windows.Forms.ComboBox()
        Me.cbo_FTParcialAI = New System.Windows.Forms.ComboBox()
        Me.cbo_Asistencia3AI = New System.Windows.Forms.ComboBox()
        Me.cbo_TParcialAI = New System.Windows.Forms.ComboBox()
        Me.cbo_FSParcialAI = New System.Windows.Forms.ComboBox()
        Me.cbo_Asistencia2AI = New System.Windows.Forms.ComboBox()
        Me.cbo_SParcialAI = New System.Windows.Forms.ComboBox()
        Me.cbo_FPParcialAI = New System.Windows.Forms.ComboBox()
        Me.cbo_Asistencia1AI = New System.Windows.Forms.ComboBox()
        Me.cbo_PParcialAI = New System.Windows.Forms.ComboBox()
        Me.cbo_MateriaAI = New System.Windows.Forms.ComboBox()
        Me.cbo_MaestroAI = New System.Windows.Forms.ComboBox()
        Me.cbo_GrupoAI = New System.Windows.Forms.ComboBox()
        Me.cbo_SemestreAI = New System.Windows.Forms.ComboBox()
        Me.cbo_NomAlumnoAI = New System.Windows.Forms.ComboBox()
        Me.cbo_MatriculaAI = New System.Windows.Forms.ComboBox()
        Me.cbo_NumAI = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cbo_TurnoAIII = New System.Windows.Forms.ComboBox()
        Me.cbo_PAsistenciaAIII = New System.Windows.Forms.ComboBox()
        Me.cbo_PCalificacionAIII = New System.Windows.Forms.ComboBox()
        Me.cbo_FTParcialAIII = New System.Windows.Forms.ComboBox()
        Me.cbo_Asistencia3AIII = New System.Windows.Forms.ComboBox()
        Me.cbo_TParcialAIII = New System.Windows.Forms.ComboBox()
        Me.cbo_FSParcialAIII = New System.Windows.Forms.ComboBox()
        Me.cbo_Asistencia2AIII = New System.Windows.Forms.ComboBox()
        Me.cbo_SParcialAIII = New System.Windows.Forms.ComboBox()
        Me.cbo_FPParcialAIII = New System.Windows.Forms.ComboBox()
        Me.cbo_Asistencia1AIII = New System.Windows.Forms.ComboBox()
        Me.cbo_PParcialAIII = New System.Windows.Forms.ComboBox()
        Me.cbo_MateriaAIII = New System.Windows.Forms.ComboBox()
        Me.cbo_MaestroAIII = New System.Windows.Forms.ComboBox()
        Me.cbo_GrupoAIII = New System.Windows.Forms.ComboBox()
        Me.cbo_SemestreAIII = New System.Windows.Forms.ComboBox()
        Me.cbo_NomAlumnoAIII = New System.Windows.Forms.ComboBox()
        Me.cbo_MatriculaAIII = New System.Windows.Forms.ComboBox()
        Me.cbo_NumAIII = New System.Windows.Forms.ComboBox()
        Me.cbo_TurnoA = New System.Windows.Forms.ComboBox()
        Me.cbo_GrupoA = New System.Windows.Forms.ComboBox()
        Me.cbo_SemestreA = New System.Windows.Forms.ComboBox()
        Me.cbo_GeneracionA = New System.Windows.Forms.ComboBox()
        Me.cbo_NomAlumnoA = New System.Windows.Forms.ComboBox()
        Me.cbo_MatriculaA = New System.Windows.Forms.ComboBox()
        Me.cbo_NumA = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.F_Parciales = New System.Windows.Forms.TabPage()
        Me.Fecha_ParcialesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fecha_ParcialesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assist = New System.Windows.Forms.TabPage()
        Me.AsistenciasDataGridView = New System.Windows.Forms.DataGridView()
        Me.Grupo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Maestro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Materia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Contraseña = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Folio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AsistenciasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImpParcial1 = New System.Windows.Forms.TabPage()
        Me.DGV_Parcial1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImpParcial2 = New System.Windows.Forms.TabPage()
        Me.DGV_Parcial2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImpParcial3 = New System.Windows.Forms.TabPage()
        Me.DGV_Parcial3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbo_SEMESTRE = New System.Windows.Forms.ComboBox()
        Me.cbo_GRUPO = New System.Windows.Forms.ComboBox()
        Me.txt_CARRERA = New System.Windows.Forms.TextBox()
        Me.cbo_Docente = New System.Windows.Forms.ComboBox()
        Me.cbo_MATERIA = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txt_Turno = New System.Windows.Forms.TextBox()
        Me.lbl_Fecha = New System.Windows.Forms.Label()
        Me.txt_Parciales = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btn_ImpFormato = New System.Windows.Forms.Button()
        Me.lbl_Lineas = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.txt_asistencia3 = New System.Windows.Forms.TextBox()
        Me.txt_asistencia2 = New System.Windows.Forms.TextBox()
        Me.txt_asistencia1 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.chk_ExportarT = New System.Windows.Forms.CheckBox()
        Me.txt_AsistenciaGral = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.chk_Guardar = New System.Windows.Forms.CheckBox()
        Me.txt_MATERIA = New System.Windows.Forms.TextBox()
        Me.txt_Docente = New System.Windows.Forms.TextBox()
        Me.txt_GRUPO = New System.Windows.Forms.TextBox()
        Me.txt_AsistenciaGC = New System.Windows.Forms.TextBox()
        Me.txt_PromedioGC = New System.Windows.Forms.TextBox()
        Me.txt_ATParcialC = New System.Windows.Forms.TextBox()
        Me.txt_TParcialC = New System.Windows.Forms.TextBox()
        Me.txt_ASParcialC = New System.Windows.Forms.TextBox()
        Me.txt_SParcialC = New System.Windows.Forms.TextBox()
        Me.txt_APParcialC = New System.Windows.Forms.TextBox()
        Me.txt_PParcialC = New System.Windows.Forms.TextBox()
        Me.txt_NombreC = New System.Windows.Forms.TextBox()
        Me.txt_NControlC = New System.Windows.Forms.TextBox()
        Me.btn_Seleccionar = New System.Windows.Forms.Button()
        Me.btn_Exportar = New System.Windows.Forms.Button()
        Me.txt_NumC = New System.Windows.Forms.TextBox()
        Me.chk_Mostrar = New System.Windows.Forms.CheckBox()
        Me.btn_Guardar = New System.Windows.Forms.Button()
        Me.cbo_AsistenciaGC = New System.Windows.Forms.ComboBox()
        Me.cbo_PromedioGC = New System.Windows.Forms.ComboBox()
        Me.cbo_ATParcialC = New System.Windows.Forms.ComboBox()
        Me.cbo_TParcialC = New System.Windows.Forms.ComboBox()
        Me.cbo_ASParcialC = New System.Windows.Forms.ComboBox()
        Me.cbo_SParcialC = New System.Windows.Forms.ComboBox()
        Me.cbo_APParcialC = New System.Windows.Forms.ComboBox()
        Me.cbo_PParcialC = New System.Windows.Forms.ComboBox()
        Me.cbo_NombreC = New System.Windows.Forms.ComboBox()
        Me.cbo_NControlC = New System.Windows.Forms.ComboBox()
        Me.cbo_NumC = New System.Windows.Forms.ComboBox()
        Me.btn_CANCELAR = New System.Windows.Forms.Button()
        Me.btn_CargarCalificacion = New System.Windows.Forms.Button()
        Me.txt_CicloEscolar = New System.Windows.Forms.TextBox()
        Me.OpenFileTXT = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.txt_InformacionImp = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MN_Salir = New System.Windows.Forms.ToolStripMenuItem()
        Me.MN_import = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn_Importar1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn_Import_1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn_importar2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn_Import_2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn_importar3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn_importar1y2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn_importar1al3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MN_About = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn_fechas = New System.Windows.Forms.ToolStripMenuItem()
        Me.CambiarFechasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileTXT2 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog3 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileTXT3 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog4 = New System.Windows.Forms.SaveFileDialog()
        Me.TODOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlumnosTableAdapter = New CalificacionMaestros.mtDataSetTableAdapters.AlumnosTableAdapter()
        Me.TableAdapterManager = New CalificacionMaestros.mtDataSetTableAdapters.TableAdapterManager()
        Me.Maestros_I_SemestreTableAdapter = New CalificacionMaestros.mtDataSetTableAdapters.Maestros_I_SemestreTableAdapter()
        Me.Maestros_III_SemestreTableAdapter = New CalificacionMaestros.mtDataSetTableAdapters.Maestros_III_SemestreTableAdapter()
        Me.Maestros_V_SemestreTableAdapter = New CalificacionMaestros.mtDataSetTableAdapters.Maestros_V_SemestreTableAdapter()
        Me.Fecha_ParcialesTableAdapter = New CalificacionMaestros.mtDataSetTableAdapters.Fecha_ParcialesTableAdapter()
        Me.AsistenciasTableAdapter = New CalificacionMaestros.mtDataSetTableAdapters.AsistenciasTableAdapter()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.TB_LISTAS.SuspendLayout()
        Me.T_Calificaciones.SuspendLayout()
        CType(Me.DGV_CALIFICACIONALUMNOS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T_Alumnos.SuspendLayout()
        CType(Me.AlumnosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlumnosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MtDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T_1SEMESTRE.SuspendLayout()
        CType(Me.Maestros_I_SemestreDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maestros_I_SemestreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T_3SEMESTRE.SuspendLayout()
        CType(Me.Maestros_III_SemestreDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maestros_III_SemestreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T_VSEMESTRE.SuspendLayout()
        CType(Me.Maestros_V_SemestreDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maestros_V_SemestreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TB_Combobox.SuspendLayout()
        Me.F_Parciales.SuspendLayout()
        CType(Me.Fecha_ParcialesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_ParcialesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Assist.SuspendLayout()
        CType(Me.AsistenciasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AsistenciasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ImpParcial1.SuspendLayout()
        CType(Me.DGV_Parcial1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ImpParcial2.SuspendLayout()
        CType(Me.DGV_Parcial2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ImpParcial3.SuspendLayout()
        CType(Me.DGV_Parcial3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.TODOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TB_LISTAS
        '
        Me.TB_LISTAS.Controls.Add(Me.T_Calificaciones)
        Me.TB_LISTAS.Controls.Add(Me.T_Alumnos)
        Me.TB_LISTAS.Controls.Add(Me.T_1SEMESTRE)
        Me.TB_LISTAS.Controls.Add(Me.T_3SEMESTRE)
        Me.TB_LISTAS.Controls.Add(Me.T_VSEMESTRE)
        Me.TB_LISTAS.Controls.Add(Me.TB_Combobox)
        Me.TB_LISTAS.Controls.Add(Me.F_Parciales)
        Me.TB_LISTAS.Controls.Add(Me.Assist)
        Me.TB_LISTAS.Controls.Add(Me.ImpParcial1)
        Me.TB_LISTAS.Controls.Add(Me.ImpParcial2)
        Me.TB_LISTAS.Controls.Add(Me.ImpParcial3)
        Me.TB_LISTAS.Location = New System.Drawing.Point(11, 182)
        Me.TB_LISTAS.Name = "TB_LISTAS"
        Me.TB_LISTAS.SelectedIndex = 0
        Me.TB_LISTAS.Size = New System.Drawing.Size(955, 549)
        Me.TB_LISTAS.TabIndex = 17
        '
        'T_Calificaciones
        '
        Me.T_Calificaciones.Controls.Add(Me.DGV_CALIFICACIONALUMNOS)
        Me.T_Calificaciones.Location = New System.Drawing.Point(4, 22)
        Me.T_Calificaciones.Name = "T_Calificaciones"
        Me.T_Calificaciones.Padding = New System.Windows.Forms.Padding(3)
        Me.T_Calificaciones.Size = New System.Drawing.Size(947, 523)
        Me.T_Calificaciones.TabIndex = 0
        Me.T_Calificaciones.Text = "Calificaciones"
        Me.T_Calificaciones.UseVisualStyleBackColor = True
        '
        'DGV_CALIFICACIONALUMNOS
        '
        Me.DGV_CALIFICACIONALUMNOS.AllowUserToAddRows = False
        Me.DGV_CALIFICACIONALUMNOS.AllowUserToDeleteRows = False
        Me.DGV_CALIFICACIONALUMNOS.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_CALIFICACIONALUMNOS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_CALIFICACIONALUMNOS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Num2, Me.Num, Me.NumControl, Me.Alumno, Me.Parcial1, Me.Asistencia1, Me.Parcial2, Me.Asistencia2, Me.Parcial3, Me.Asistencia3, Me.PromedioGral, Me.AsistenciaGral, Me.Tasistencias})
        Me.DGV_CALIFICACIONALUMNOS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV_CALIFICACIONALUMNOS.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DGV_CALIFICACIONALUMNOS.Location = New System.Drawing.Point(3, 3)
        Me.DGV_CALIFICACIONALUMNOS.Name = "DGV_CALIFICACIONALUMNOS"
        Me.DGV_CALIFICACIONALUMNOS.RowHeadersVisible = False
        Me.DGV_CALIFICACIONALUMNOS.Size = New System.Drawing.Size(941, 517)
        Me.DGV_CALIFICACIONALUMNOS.TabIndex = 0
        '
        'Num2
        '
        Me.Num2.Frozen = True
        Me.Num2.HeaderText = "No."
        Me.Num2.MinimumWidth = 35
        Me.Num2.Name = "Num2"
        Me.Num2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Num2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Num2.Width = 35
        '
        'Num
        '
        Me.Num.Frozen = True
        Me.Num.HeaderText = "No."
        Me.Num.MinimumWidth = 35
        Me.Num.Name = "Num"
        Me.Num.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Num.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Num.Visible = False
        Me.Num.Width = 35
        '
        'NumControl
        '
        Me.NumControl.Frozen = True
        Me.NumControl.HeaderText = "Numero de Control"
        Me.NumControl.MaxInputLength = 14
        Me.NumControl.MinimumWidth = 100
        Me.NumControl.Name = "NumControl"
        Me.NumControl.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NumControl.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Alumno
        '
        Me.Alumno.Frozen = True
        Me.Alumno.HeaderText = "Nombre del Alumno"
        Me.Alumno.MinimumWidth = 250
        Me.Alumno.Name = "Alumno"
        Me.Alumno.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Alumno.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Alumno.Width = 250
        '
        'Parcial1
        '
        Me.Parcial1.Frozen = True
        Me.Parcial1.HeaderText = "Primer Parcial"
        Me.Parcial1.MaxInputLength = 3
        Me.Parcial1.MinimumWidth = 60
        Me.Parcial1.Name = "Parcial1"
        Me.Parcial1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Parcial1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Parcial1.Width = 60
        '
        'Asistencia1
        '
        Me.Asistencia1.Frozen = True
        Me.Asistencia1.HeaderText = "Asistencia Primer Parcial"
        Me.Asistencia1.MaxInputLength = 2
        Me.Asistencia1.MinimumWidth = 60
        Me.Asistencia1.Name = "Asistencia1"
        Me.Asistencia1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Asistencia1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Asistencia1.Width = 60
        '
        'Parcial2
        '
        Me.Parcial2.Frozen = True
        Me.Parcial2.HeaderText = "Segundo Parcial"
        Me.Parcial2.MaxInputLength = 3
        Me.Parcial2.MinimumWidth = 60
        Me.Parcial2.Name = "Parcial2"
        Me.Parcial2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Parcial2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Parcial2.Width = 60
        '
        'Asistencia2
        '
        Me.Asistencia2.Frozen = True
        Me.Asistencia2.HeaderText = "Asistencia Segundo Parcial"
        Me.Asistencia2.MaxInputLength = 2
        Me.Asistencia2.MinimumWidth = 60
        Me.Asistencia2.Name = "Asistencia2"
        Me.Asistencia2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Asistencia2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Asistencia2.Width = 60
        '
        'Parcial3
        '
        Me.Parcial3.Frozen = True
        Me.Parcial3.HeaderText = "Tercer Parcial"
        Me.Parcial3.MaxInputLength = 3
        Me.Parcial3.MinimumWidth = 60
        Me.Parcial3.Name = "Parcial3"
        Me.Parcial3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Parcial3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Parcial3.Width = 60
        '
        'Asistencia3
        '
        Me.Asistencia3.Frozen = True
        Me.Asistencia3.HeaderText = "Asistencia Tercer Parcial"
        Me.Asistencia3.MaxInputLength = 2
        Me.Asistencia3.MinimumWidth = 60
        Me.Asistencia3.Name = "Asistencia3"
        Me.Asistencia3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Asistencia3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Asistencia3.Width = 60
        '
        'PromedioGral
        '
        Me.PromedioGral.Frozen = True
        Me.PromedioGral.HeaderText = "Promedio General"
        Me.PromedioGral.MaxInputLength = 3
        Me.PromedioGral.MinimumWidth = 60
        Me.PromedioGral.Name = "PromedioGral"
        Me.PromedioGral.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PromedioGral.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PromedioGral.Width = 60
        '
        'AsistenciaGral
        '
        Me.AsistenciaGral.Frozen = True
        Me.AsistenciaGral.HeaderText = "% Asistencia General"
        Me.AsistenciaGral.MaxInputLength = 4
        Me.AsistenciaGral.MinimumWidth = 70
        Me.AsistenciaGral.Name = "AsistenciaGral"
        Me.AsistenciaGral.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AsistenciaGral.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AsistenciaGral.Width = 70
        '
        'Tasistencias
        '
        Me.Tasistencias.HeaderText = "Asistencias Totales"
        Me.Tasistencias.Name = "Tasistencias"
        Me.Tasistencias.ReadOnly = True
        '
        'T_Alumnos
        '
        Me.T_Alumnos.AutoScroll = True
        Me.T_Alumnos.Controls.Add(Me.AlumnosDataGridView)
        Me.T_Alumnos.Location = New System.Drawing.Point(4, 22)
        Me.T_Alumnos.Name = "T_Alumnos"
        Me.T_Alumnos.Padding = New System.Windows.Forms.Padding(3)
        Me.T_Alumnos.Size = New System.Drawing.Size(947, 523)
        Me.T_Alumnos.TabIndex = 1
        Me.T_Alumnos.Text = "TABLA ALUMNOS"
        Me.T_Alumnos.UseVisualStyleBackColor = True
        '
        'AlumnosDataGridView
        '
        Me.AlumnosDataGridView.AllowUserToAddRows = False
        Me.AlumnosDataGridView.AllowUserToDeleteRows = False
        Me.AlumnosDataGridView.AutoGenerateColumns = False
        Me.AlumnosDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AlumnosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Turno})
        Me.AlumnosDataGridView.DataSource = Me.AlumnosBindingSource
        Me.AlumnosDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AlumnosDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.AlumnosDataGridView.Name = "AlumnosDataGridView"
        Me.AlumnosDataGridView.ReadOnly = True
        Me.AlumnosDataGridView.RowHeadersVisible = False
        Me.AlumnosDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AlumnosDataGridView.Size = New System.Drawing.Size(941, 517)
        Me.AlumnosDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Numero"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Numero"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Matricula"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Matricula"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Nombre del Alumno"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nombre del Alumno"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Generacion"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Generacion"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Semestre"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Semestre"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Grupo"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Grupo"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'Turno
        '
        Me.Turno.DataPropertyName = "Turno"
        Me.Turno.HeaderText = "Turno"
        Me.Turno.Name = "Turno"
        Me.Turno.ReadOnly = True
        '
        'AlumnosBindingSource
        '
        Me.AlumnosBindingSource.DataMember = "Alumnos"
        Me.AlumnosBindingSource.DataSource = Me.MtDataSet
        '
        'MtDataSet
        '
        Me.MtDataSet.DataSetName = "mtDataSet"
        Me.MtDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_1SEMESTRE
        '
        Me.T_1SEMESTRE.Controls.Add(Me.Maestros_I_SemestreDataGridView)
        Me.T_1SEMESTRE.Location = New System.Drawing.Point(4, 22)
        Me.T_1SEMESTRE.Name = "T_1SEMESTRE"
        Me.T_1SEMESTRE.Size = New System.Drawing.Size(947, 523)
        Me.T_1SEMESTRE.TabIndex = 3
        Me.T_1SEMESTRE.Text = "TABLA MAESTROS I SEMESTRE"
        Me.T_1SEMESTRE.UseVisualStyleBackColor = True
        '
        'Maestros_I_SemestreDataGridView
        '
        Me.Maestros_I_SemestreDataGridView.AllowUserToAddRows = False
        Me.Maestros_I_SemestreDataGridView.AllowUserToDeleteRows = False
        Me.Maestros_I_SemestreDataGridView.AutoGenerateColumns = False
        Me.Maestros_I_SemestreDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Maestros_I_SemestreDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.Maestros_I_SemestreDataGridView.DataSource = Me.Maestros_I_SemestreBindingSource
        Me.Maestros_I_SemestreDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Maestros_I_SemestreDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Maestros_I_SemestreDataGridView.Name = "Maestros_I_SemestreDataGridView"
        Me.Maestros_I_SemestreDataGridView.ReadOnly = True
        Me.Maestros_I_SemestreDataGridView.RowHeadersVisible = False
        Me.Maestros_I_SemestreDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Maestros_I_SemestreDataGridView.Size = New System.Drawing.Size(947, 523)
        Me.Maestros_I_SemestreDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Numero"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Numero"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Matricula"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Matricula"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Nombre del Alumno"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Nombre del Alumno"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Semestre"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Semestre"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Grupo"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Grupo"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Maestro"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Maestro"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Materia"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Materia"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "PRIMER PARCIAL"
        Me.DataGridViewTextBoxColumn14.HeaderText = "PRIMER PARCIAL"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Asistencia 1"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Asistencia 1"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Fecha PRIMER PARCIAL"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Fecha PRIMER PARCIAL"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "SEGUNDO PARCIAL"
        Me.DataGridViewTextBoxColumn17.HeaderText = "SEGUNDO PARCIAL"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Asistencia 2"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Asistencia 2"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Fecha SEGUNDO PARCIAL"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Fecha SEGUNDO PARCIAL"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "TERCER PARCIAL"
        Me.DataGridViewTextBoxColumn20.HeaderText = "TERCER PARCIAL"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Asistencia 3"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Asistencia 3"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Fecha TERCER PARCIAL"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Fecha TERCER PARCIAL"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "PROMEDIO CALIFICACION"
        Me.DataGridViewTextBoxColumn23.HeaderText = "PROMEDIO CALIFICACION"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "PROMEDIO ASISTENCIAS"
        Me.DataGridViewTextBoxColumn24.HeaderText = "PROMEDIO ASISTENCIAS"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Turno"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Turno"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'Maestros_I_SemestreBindingSource
        '
        Me.Maestros_I_SemestreBindingSource.DataMember = "Maestros I Semestre"
        Me.Maestros_I_SemestreBindingSource.DataSource = Me.MtDataSet
        '
        'T_3SEMESTRE
        '
        Me.T_3SEMESTRE.Controls.Add(Me.Maestros_III_SemestreDataGridView)
        Me.T_3SEMESTRE.Location = New System.Drawing.Point(4, 22)
        Me.T_3SEMESTRE.Name = "T_3SEMESTRE"
        Me.T_3SEMESTRE.Size = New System.Drawing.Size(947, 523)
        Me.T_3SEMESTRE.TabIndex = 4
        Me.T_3SEMESTRE.Text = "TABLA MAESTROS III"
        Me.T_3SEMESTRE.UseVisualStyleBackColor = True
        '
        'Maestros_III_SemestreDataGridView
        '
        Me.Maestros_III_SemestreDataGridView.AllowUserToAddRows = False
        Me.Maestros_III_SemestreDataGridView.AllowUserToDeleteRows = False
        Me.Maestros_III_SemestreDataGridView.AutoGenerateColumns = False
        Me.Maestros_III_SemestreDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Maestros_III_SemestreDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44})
        Me.Maestros_III_SemestreDataGridView.DataSource = Me.Maestros_III_SemestreBindingSource
        Me.Maestros_III_SemestreDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Maestros_III_SemestreDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Maestros_III_SemestreDataGridView.Name = "Maestros_III_SemestreDataGridView"
        Me.Maestros_III_SemestreDataGridView.ReadOnly = True
        Me.Maestros_III_SemestreDataGridView.RowHeadersVisible = False
        Me.Maestros_III_SemestreDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Maestros_III_SemestreDataGridView.Size = New System.Drawing.Size(947, 523)
        Me.Maestros_III_SemestreDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Numero"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Numero"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Matricula"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Matricula"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Nombre del Alumno"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Nombre del Alumno"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Semestre"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Semestre"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Grupo"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Grupo"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Maestro"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Maestro"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Materia"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Materia"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "PRIMER PARCIAL"
        Me.DataGridViewTextBoxColumn33.HeaderText = "PRIMER PARCIAL"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Asistencia 1"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Asistencia 1"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Fecha PRIMER PARCIAL"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Fecha PRIMER PARCIAL"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "SEGUNDO PARCIAL"
        Me.DataGridViewTextBoxColumn36.HeaderText = "SEGUNDO PARCIAL"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Asistencia 2"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Asistencia 2"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Fecha SEGUNDO PARCIAL"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Fecha SEGUNDO PARCIAL"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "TERCER PARCIAL"
        Me.DataGridViewTextBoxColumn39.HeaderText = "TERCER PARCIAL"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Asistencia 3"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Asistencia 3"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Fecha TERCER PARCIAL"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Fecha TERCER PARCIAL"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "PROMEDIO CALIFICACION"
        Me.DataGridViewTextBoxColumn42.HeaderText = "PROMEDIO CALIFICACION"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "PROMEDIO ASISTENCIAS"
        Me.DataGridViewTextBoxColumn43.HeaderText = "PROMEDIO ASISTENCIAS"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "Turno"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Turno"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'Maestros_III_SemestreBindingSource
        '
        Me.Maestros_III_SemestreBindingSource.DataMember = "Maestros III Semestre"
        Me.Maestros_III_SemestreBindingSource.DataSource = Me.MtDataSet
        '
        'T_VSEMESTRE
        '
        Me.T_VSEMESTRE.AutoScroll = True
        Me.T_VSEMESTRE.Controls.Add(Me.Maestros_V_SemestreDataGridView)
        Me.T_VSEMESTRE.Location = New System.Drawing.Point(4, 22)
        Me.T_VSEMESTRE.Name = "T_VSEMESTRE"
        Me.T_VSEMESTRE.Size = New System.Drawing.Size(947, 523)
        Me.T_VSEMESTRE.TabIndex = 5
        Me.T_VSEMESTRE.Text = "TABLA MAESTROS V"
        Me.T_VSEMESTRE.UseVisualStyleBackColor = True
        '
        'Maestros_V_SemestreDataGridView
        '
        Me.Maestros_V_SemestreDataGridView.AllowUserToAddRows = False
        Me.Maestros_V_SemestreDataGridView.AllowUserToDeleteRows = False
        Me.Maestros_V_SemestreDataGridView.AutoGenerateColumns = False
        Me.Maestros_V_SemestreDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Maestros_V_SemestreDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63})
        Me.Maestros_V_SemestreDataGridView.DataSource = Me.Maestros_V_SemestreBindingSource
        Me.Maestros_V_SemestreDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Maestros_V_SemestreDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Maestros_V_SemestreDataGridView.Name = "Maestros_V_SemestreDataGridView"
        Me.Maestros_V_SemestreDataGridView.ReadOnly = True
        Me.Maestros_V_SemestreDataGridView.RowHeadersVisible = False
        Me.Maestros_V_SemestreDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Maestros_V_SemestreDataGridView.Size = New System.Drawing.Size(947, 523)
        Me.Maestros_V_SemestreDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "Numero"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Numero"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "Matricula"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Matricula"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "Nombre del Alumno"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Nombre del Alumno"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "Semestre"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Semestre"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "Grupo"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Grupo"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "Maestro"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Maestro"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "Materia"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Materia"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "PRIMER PARCIAL"
        Me.DataGridViewTextBoxColumn52.HeaderText = "PRIMER PARCIAL"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "Asistencia 1"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Asistencia 1"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "Fecha PRIMER PARCIAL"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Fecha PRIMER PARCIAL"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "SEGUNDO PARCIAL"
        Me.DataGridViewTextBoxColumn55.HeaderText = "SEGUNDO PARCIAL"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "Asistencia 2"
        Me.DataGridViewTextBoxColumn56.HeaderText = "Asistencia 2"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "Fecha SEGUNDO PARCIAL"
        Me.DataGridViewTextBoxColumn57.HeaderText = "Fecha SEGUNDO PARCIAL"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "TERCER PARCIAL"
        Me.DataGridViewTextBoxColumn58.HeaderText = "TERCER PARCIAL"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "Asistencia 3"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Asistencia 3"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "Fecha TERCER PARCIAL"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Fecha TERCER PARCIAL"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "PROMEDIO CALIFICACION"
        Me.DataGridViewTextBoxColumn61.HeaderText = "PROMEDIO CALIFICACION"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "PROMEDIO ASISTENCIAS"
        Me.DataGridViewTextBoxColumn62.HeaderText = "PROMEDIO ASISTENCIAS"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "Turno"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Turno"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        '
        'Maestros_V_SemestreBindingSource
        '
        Me.Maestros_V_SemestreBindingSource.DataMember = "Maestros V Semestre"
        Me.Maestros_V_SemestreBindingSource.DataSource = Me.MtDataSet
        '
        'TB_Combobox
        '
        Me.TB_Combobox.Controls.Add(Me.cbo_FiltroDocente2)
        Me.TB_Combobox.Controls.Add(Me.Label14)
        Me.TB_Combobox.Controls.Add(Me.cbo_FiltroMateria2)
        Me.TB_Combobox.Controls.Add(Me.cbo_filtroMateria)
        Me.TB_Combobox.Controls.Add(Me.Label13)
        Me.TB_Combobox.Controls.Add(Me.cbo_FiltroGrupo)
        Me.TB_Combobox.Controls.Add(Me.cbo_FiltroDocente)
        Me.TB_Combobox.Controls.Add(Me.Label12)
        Me.TB_Combobox.Controls.Add(Me.cbo_TurnoAV)
        Me.TB_Combobox.Controls.Add(Me.cbo_PAsistenciaAV)
        Me.TB_Combobox.Controls.Add(Me.cbo_PCalificacionAV)
        Me.TB_Combobox.Controls.Add(Me.cbo_FTParcialAV)
        Me.TB_Combobox.Controls.Add(Me.cbo_Asistencia3AV)
        Me.TB_Combobox.Controls.Add(Me.cbo_TParcialAV)
        Me.TB_Combobox.Controls.Add(Me.cbo_FSParcialAV)
        Me.TB_Combobox.Controls.Add(Me.cbo_Asistencia2AV)
        Me.TB_Combobox.Controls.Add(Me.cbo_SParcialAV)
        Me.TB_Combobox.Controls.Add(Me.cbo_FPParcialAV)
        Me.TB_Combobox.Controls.Add(Me.cbo_Asistencia1AV)
        Me.TB_Combobox.Controls.Add(Me.cbo_PParcialAV)
        Me.TB_Combobox.Controls.Add(Me.cbo_MateriaAV)
        Me.TB_Combobox.Controls.Add(Me.cbo_MaestroAV)
        Me.TB_Combobox.Controls.Add(Me.cbo_GrupoAV)
        Me.TB_Combobox.Controls.Add(Me.cbo_SemestreAV)
        Me.TB_Combobox.Controls.Add(Me.cbo_NomAlumnoAV)
        Me.TB_Combobox.Controls.Add(Me.cbo_MatriculaAV)
        Me.TB_Combobox.Controls.Add(Me.cbo_NumAV)
        Me.TB_Combobox.Controls.Add(Me.Label11)
        Me.TB_Combobox.Controls.Add(Me.cbo_TurnoAI)
        Me.TB_Combobox.Controls.Add(Me.cbo_PAsistenciaAI)
        Me.TB_Combobox.Controls.Add(Me.cbo_PCalificacionAI)
        Me.TB_Combobox.Controls.Add(Me.cbo_FTParcialAI)
        Me.TB_Combobox.Controls.Add(Me.cbo_Asistencia3AI)
        Me.TB_Combobox.Controls.Add(Me.cbo_TParcialAI)
        Me.TB_Combobox.Controls.Add(Me.cbo_FSParcialAI)
        Me.TB_Combobox.Controls.Add(Me.cbo_Asistencia2AI)
        Me.TB_Combobox.Controls.Add(Me.cbo_SParcialAI)
        Me.TB_Combobox.Controls.Add(Me.cbo_FPParcialAI)
        Me.TB_Combobox.Controls.Add(Me.cbo_Asistencia1AI)
        Me.TB_Combobox.Controls.Add(Me.cbo_PParcialAI)
        Me.TB_Combobox.Controls.Add(Me.cbo_MateriaAI)
        Me.TB_Combobox.Controls.Add(Me.cbo_MaestroAI)
        Me.TB_Combobox.Controls.Add(Me.cbo_GrupoAI)
        Me.TB_Combobox.Controls.Add(Me.cbo_SemestreAI)
        Me.TB_Combobox.Controls.Add(Me.cbo_NomAlumnoAI)
        Me.TB_Combobox.Controls.Add(Me.cbo_MatriculaAI)
        Me.TB_Combobox.Controls.Add(Me.cbo_NumAI)
        Me.TB_Combobox.Controls.Add(Me.Label10)
        Me.TB_Combobox.Controls.Add(Me.cbo_TurnoAIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_PAsistenciaAIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_PCalificacionAIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_FTParcialAIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_Asistencia3AIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_TParcialAIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_FSParcialAIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_Asistencia2AIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_SParcialAIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_FPParcialAIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_Asistencia1AIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_PParcialAIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_MateriaAIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_MaestroAIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_GrupoAIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_SemestreAIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_NomAlumnoAIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_MatriculaAIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_NumAIII)
        Me.TB_Combobox.Controls.Add(Me.cbo_TurnoA)
        Me.TB_Combobox.Controls.Add(Me.cbo_GrupoA)
        Me.TB_Combobox.Controls.Add(Me.cbo_SemestreA)
        Me.TB_Combobox.Controls.Add(Me.cbo_GeneracionA)
        Me.TB_Combobox.Controls.Add(Me.cbo_NomAlumnoA)
        Me.TB_Combobox.Controls.Add(Me.cbo_MatriculaA)
        Me.TB_Combobox.Controls.Add(Me.cbo_NumA)
        Me.TB_Combobox.Controls.Add(Me.Label9)
        Me.TB_Combobox.Location = New System.Drawing.Point(4, 22)
        Me.TB_Combobox.Name = "TB_Combobox"
        Me.TB_Combobox.Size = New System.Drawing.Size(947, 523)
        Me.TB_Combobox.TabIndex = 2
        Me.TB_Combobox.Text = "CBOS"
        Me.TB_Combobox.UseVisualStyleBackColor = True
        '
        'cbo_FiltroDocente2
        '
        Me.cbo_FiltroDocente2.FormattingEnabled = True
        Me.cbo_FiltroDocente2.Location = New System.Drawing.Point(599, 153)
        Me.cbo_FiltroDocente2.Name = "cbo_FiltroDocente2"
        Me.cbo_FiltroDocente2.Size = New System.Drawing.Size(121, 21)
        Me.cbo_FiltroDocente2.TabIndex = 74
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(596, 134)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 13)
        Me.Label14.TabIndex = 73
        Me.Label14.Text = "Filtro 2 Materias"
        '
        'cbo_FiltroMateria2
        '
        Me.cbo_FiltroMateria2.FormattingEnabled = True
        Me.cbo_FiltroMateria2.Location = New System.Drawing.Point(599, 180)
        Me.cbo_FiltroMateria2.Name = "cbo_FiltroMateria2"
        Me.cbo_FiltroMateria2.Size = New System.Drawing.Size(121, 21)
        Me.cbo_FiltroMateria2.TabIndex = 72
        '
        'cbo_filtroMateria
        '
        Me.cbo_filtroMateria.FormattingEnabled = True
        Me.cbo_filtroMateria.Location = New System.Drawing.Point(595, 99)
        Me.cbo_filtroMateria.Name = "cbo_filtroMateria"
        Me.cbo_filtroMateria.Size = New System.Drawing.Size(121, 21)
        Me.cbo_filtroMateria.TabIndex = 71
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(596, 15)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 13)
        Me.Label13.TabIndex = 70
        Me.Label13.Text = "Filtro Maestros y Grupos"
        '
        'cbo_FiltroGrupo
        '
        Me.cbo_FiltroGrupo.FormattingEnabled = True
        Me.cbo_FiltroGrupo.Location = New System.Drawing.Point(595, 72)
        Me.cbo_FiltroGrupo.Name = "cbo_FiltroGrupo"
        Me.cbo_FiltroGrupo.Size = New System.Drawing.Size(121, 21)
        Me.cbo_FiltroGrupo.TabIndex = 69
        '
        'cbo_FiltroDocente
        '
        Me.cbo_FiltroDocente.FormattingEnabled = True
        Me.cbo_FiltroDocente.Location = New System.Drawing.Point(595, 45)
        Me.cbo_FiltroDocente.Name = "cbo_FiltroDocente"
        Me.cbo_FiltroDocente.Size = New System.Drawing.Size(121, 21)
        Me.cbo_FiltroDocente.TabIndex = 68
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(483, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 13)
        Me.Label12.TabIndex = 67
        Me.Label12.Text = "Alumnos V"
        '
        'cbo_TurnoAV
        '
        Me.cbo_TurnoAV.FormattingEnabled = True
        Me.cbo_TurnoAV.Location = New System.Drawing.Point(456, 531)
        Me.cbo_TurnoAV.Name = "cbo_TurnoAV"
        Me.cbo_TurnoAV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_TurnoAV.TabIndex = 66
        '
        'cbo_PAsistenciaAV
        '
        Me.cbo_PAsistenciaAV.FormattingEnabled = True
        Me.cbo_PAsistenciaAV.Location = New System.Drawing.Point(456, 504)
        Me.cbo_PAsistenciaAV.Name = "cbo_PAsistenciaAV"
        Me.cbo_PAsistenciaAV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_PAsistenciaAV.TabIndex = 65
        '
        'cbo_PCalificacionAV
        '
        Me.cbo_PCalificacionAV.FormattingEnabled = True
        Me.cbo_PCalificacionAV.Location = New System.Drawing.Point(456, 477)
        Me.cbo_PCalificacionAV.Name = "cbo_PCalificacionAV"
        Me.cbo_PCalificacionAV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_PCalificacionAV.TabIndex = 64
        '
        'cbo_FTParcialAV
        '
        Me.cbo_FTParcialAV.FormattingEnabled = True
        Me.cbo_FTParcialAV.Location = New System.Drawing.Point(456, 450)
        Me.cbo_FTParcialAV.Name = "cbo_FTParcialAV"
        Me.cbo_FTParcialAV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_FTParcialAV.TabIndex = 63
        '
        'cbo_Asistencia3AV
        '
        Me.cbo_Asistencia3AV.FormattingEnabled = True
        Me.cbo_Asistencia3AV.Location = New System.Drawing.Point(456, 423)
        Me.cbo_Asistencia3AV.Name = "cbo_Asistencia3AV"
        Me.cbo_Asistencia3AV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_Asistencia3AV.TabIndex = 62
        '
        'cbo_TParcialAV
        '
        Me.cbo_TParcialAV.FormattingEnabled = True
        Me.cbo_TParcialAV.Location = New System.Drawing.Point(456, 396)
        Me.cbo_TParcialAV.Name = "cbo_TParcialAV"
        Me.cbo_TParcialAV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_TParcialAV.TabIndex = 61
        '
        'cbo_FSParcialAV
        '
        Me.cbo_FSParcialAV.FormattingEnabled = True
        Me.cbo_FSParcialAV.Location = New System.Drawing.Point(456, 369)
        Me.cbo_FSParcialAV.Name = "cbo_FSParcialAV"
        Me.cbo_FSParcialAV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_FSParcialAV.TabIndex = 60
        '
        'cbo_Asistencia2AV
        '
        Me.cbo_Asistencia2AV.FormattingEnabled = True
        Me.cbo_Asistencia2AV.Location = New System.Drawing.Point(456, 342)
        Me.cbo_Asistencia2AV.Name = "cbo_Asistencia2AV"
        Me.cbo_Asistencia2AV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_Asistencia2AV.TabIndex = 59
        '
        'cbo_SParcialAV
        '
        Me.cbo_SParcialAV.FormattingEnabled = True
        Me.cbo_SParcialAV.Location = New System.Drawing.Point(456, 315)
        Me.cbo_SParcialAV.Name = "cbo_SParcialAV"
        Me.cbo_SParcialAV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_SParcialAV.TabIndex = 58
        '
        'cbo_FPParcialAV
        '
        Me.cbo_FPParcialAV.FormattingEnabled = True
        Me.cbo_FPParcialAV.Location = New System.Drawing.Point(456, 288)
        Me.cbo_FPParcialAV.Name = "cbo_FPParcialAV"
        Me.cbo_FPParcialAV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_FPParcialAV.TabIndex = 57
        '
        'cbo_Asistencia1AV
        '
        Me.cbo_Asistencia1AV.FormattingEnabled = True
        Me.cbo_Asistencia1AV.Location = New System.Drawing.Point(456, 261)
        Me.cbo_Asistencia1AV.Name = "cbo_Asistencia1AV"
        Me.cbo_Asistencia1AV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_Asistencia1AV.TabIndex = 56
        '
        'cbo_PParcialAV
        '
        Me.cbo_PParcialAV.FormattingEnabled = True
        Me.cbo_PParcialAV.Location = New System.Drawing.Point(456, 234)
        Me.cbo_PParcialAV.Name = "cbo_PParcialAV"
        Me.cbo_PParcialAV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_PParcialAV.TabIndex = 55
        '
        'cbo_MateriaAV
        '
        Me.cbo_MateriaAV.FormattingEnabled = True
        Me.cbo_MateriaAV.Location = New System.Drawing.Point(456, 207)
        Me.cbo_MateriaAV.Name = "cbo_MateriaAV"
        Me.cbo_MateriaAV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_MateriaAV.TabIndex = 54
        '
        'cbo_MaestroAV
        '
        Me.cbo_MaestroAV.FormattingEnabled = True
        Me.cbo_MaestroAV.Location = New System.Drawing.Point(456, 180)
        Me.cbo_MaestroAV.Name = "cbo_MaestroAV"
        Me.cbo_MaestroAV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_MaestroAV.TabIndex = 53
        '
        'cbo_GrupoAV
        '
        Me.cbo_GrupoAV.FormattingEnabled = True
        Me.cbo_GrupoAV.Location = New System.Drawing.Point(456, 153)
        Me.cbo_GrupoAV.Name = "cbo_GrupoAV"
        Me.cbo_GrupoAV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_GrupoAV.TabIndex = 52
        '
        'cbo_SemestreAV
        '
        Me.cbo_SemestreAV.FormattingEnabled = True
        Me.cbo_SemestreAV.Location = New System.Drawing.Point(456, 126)
        Me.cbo_SemestreAV.Name = "cbo_SemestreAV"
        Me.cbo_SemestreAV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_SemestreAV.TabIndex = 51
        '
        'cbo_NomAlumnoAV
        '
        Me.cbo_NomAlumnoAV.FormattingEnabled = True
        Me.cbo_NomAlumnoAV.Location = New System.Drawing.Point(456, 99)
        Me.cbo_NomAlumnoAV.Name = "cbo_NomAlumnoAV"
        Me.cbo_NomAlumnoAV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_NomAlumnoAV.TabIndex = 50
        '
        'cbo_MatriculaAV
        '
        Me.cbo_MatriculaAV.FormattingEnabled = True
        Me.cbo_MatriculaAV.Location = New System.Drawing.Point(456, 72)
        Me.cbo_MatriculaAV.Name = "cbo_MatriculaAV"
        Me.cbo_MatriculaAV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_MatriculaAV.TabIndex = 49
        '
        'cbo_NumAV
        '
        Me.cbo_NumAV.FormattingEnabled = True
        Me.cbo_NumAV.Location = New System.Drawing.Point(456, 45)
        Me.cbo_NumAV.Name = "cbo_NumAV"
        Me.cbo_NumAV.Size = New System.Drawing.Size(121, 21)
        Me.cbo_NumAV.TabIndex = 48
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(200, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 47
        Me.Label11.Text = "Alumnos I"
        '
        'cbo_TurnoAI
        '
        Me.cbo_TurnoAI.FormattingEnabled = True
        Me.cbo_TurnoAI.Location = New System.Drawing.Point(173, 531)
        Me.cbo_TurnoAI.Name = "cbo_TurnoAI"
        Me.cbo_TurnoAI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_TurnoAI.TabIndex = 46
        '
        'cbo_PAsistenciaAI
        '
        Me.cbo_PAsistenciaAI.FormattingEnabled = True
        Me.cbo_PAsistenciaAI.Location = New System.Drawing.Point(173, 504)
        Me.cbo_PAsistenciaAI.Name = "cbo_PAsistenciaAI"
        Me.cbo_PAsistenciaAI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_PAsistenciaAI.TabIndex = 45
        '
        'cbo_PCalificacionAI
        '
        Me.cbo_PCalificacionAI.FormattingEnabled = True
        Me.cbo_PCalificacionAI.Location = New System.Drawing.Point(173, 477)
        Me.cbo_PCalificacionAI.Name = "cbo_PCalificacionAI"
        Me.cbo_PCalificacionAI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_PCalificacionAI.TabIndex = 44
        '
        'cbo_FTParcialAI
        '
        Me.cbo_FTParcialAI.FormattingEnabled = True
        Me.cbo_FTParcialAI.Location = New System.Drawing.Point(173, 450)
        Me.cbo_FTParcialAI.Name = "cbo_FTParcialAI"
        Me.cbo_FTParcialAI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_FTParcialAI.TabIndex = 43
        '
        'cbo_Asistencia3AI
        '
        Me.cbo_Asistencia3AI.FormattingEnabled = True
        Me.cbo_Asistencia3AI.Location = New System.Drawing.Point(173, 423)
        Me.cbo_Asistencia3AI.Name = "cbo_Asistencia3AI"
        Me.cbo_Asistencia3AI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_Asistencia3AI.TabIndex = 42
        '
        'cbo_TParcialAI
        '
        Me.cbo_TParcialAI.FormattingEnabled = True
        Me.cbo_TParcialAI.Location = New System.Drawing.Point(173, 396)
        Me.cbo_TParcialAI.Name = "cbo_TParcialAI"
        Me.cbo_TParcialAI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_TParcialAI.TabIndex = 41
        '
        'cbo_FSParcialAI
        '
        Me.cbo_FSParcialAI.FormattingEnabled = True
        Me.cbo_FSParcialAI.Location = New System.Drawing.Point(173, 369)
        Me.cbo_FSParcialAI.Name = "cbo_FSParcialAI"
        Me.cbo_FSParcialAI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_FSParcialAI.TabIndex = 40
        '
        'cbo_Asistencia2AI
        '
        Me.cbo_Asistencia2AI.FormattingEnabled = True
        Me.cbo_Asistencia2AI.Location = New System.Drawing.Point(173, 342)
        Me.cbo_Asistencia2AI.Name = "cbo_Asistencia2AI"
        Me.cbo_Asistencia2AI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_Asistencia2AI.TabIndex = 39
        '
        'cbo_SParcialAI
        '
        Me.cbo_SParcialAI.FormattingEnabled = True
        Me.cbo_SParcialAI.Location = New System.Drawing.Point(173, 315)
        Me.cbo_SParcialAI.Name = "cbo_SParcialAI"
        Me.cbo_SParcialAI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_SParcialAI.TabIndex = 38
        '
        'cbo_FPParcialAI
        '
        Me.cbo_FPParcialAI.FormattingEnabled = True
        Me.cbo_FPParcialAI.Location = New System.Drawing.Point(173, 288)
        Me.cbo_FPParcialAI.Name = "cbo_FPParcialAI"
        Me.cbo_FPParcialAI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_FPParcialAI.TabIndex = 37
        '
        'cbo_Asistencia1AI
        '
        Me.cbo_Asistencia1AI.FormattingEnabled = True
        Me.cbo_Asistencia1AI.Location = New System.Drawing.Point(173, 261)
        Me.cbo_Asistencia1AI.Name = "cbo_Asistencia1AI"
        Me.cbo_Asistencia1AI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_Asistencia1AI.TabIndex = 36
        '
        'cbo_PParcialAI
        '
        Me.cbo_PParcialAI.FormattingEnabled = True
        Me.cbo_PParcialAI.Location = New System.Drawing.Point(173, 234)
        Me.cbo_PParcialAI.Name = "cbo_PParcialAI"
        Me.cbo_PParcialAI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_PParcialAI.TabIndex = 35
        '
        'cbo_MateriaAI
        '
        Me.cbo_MateriaAI.FormattingEnabled = True
        Me.cbo_MateriaAI.Location = New System.Drawing.Point(173, 207)
        Me.cbo_MateriaAI.Name = "cbo_MateriaAI"
        Me.cbo_MateriaAI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_MateriaAI.TabIndex = 34
        '
        'cbo_MaestroAI
        '
        Me.cbo_MaestroAI.FormattingEnabled = True
        Me.cbo_MaestroAI.Location = New System.Drawing.Point(173, 180)
        Me.cbo_MaestroAI.Name = "cbo_MaestroAI"
        Me.cbo_MaestroAI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_MaestroAI.TabIndex = 33
        '
        'cbo_GrupoAI
        '
        Me.cbo_GrupoAI.FormattingEnabled = True
        Me.cbo_GrupoAI.Location = New System.Drawing.Point(173, 153)
        Me.cbo_GrupoAI.Name = "cbo_GrupoAI"
        Me.cbo_GrupoAI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_GrupoAI.TabIndex = 32
        '
        'cbo_SemestreAI
        '
        Me.cbo_SemestreAI.FormattingEnabled = True
        Me.cbo_SemestreAI.Location = New System.Drawing.Point(173, 126)
        Me.cbo_SemestreAI.Name = "cbo_SemestreAI"
        Me.cbo_SemestreAI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_SemestreAI.TabIndex = 31
        '
        'cbo_NomAlumnoAI
        '
        Me.cbo_NomAlumnoAI.FormattingEnabled = True
        Me.cbo_NomAlumnoAI.Location = New System.Drawing.Point(173, 99)
        Me.cbo_NomAlumnoAI.Name = "cbo_NomAlumnoAI"
        Me.cbo_NomAlumnoAI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_NomAlumnoAI.TabIndex = 30
        '
        'cbo_MatriculaAI
        '
        Me.cbo_MatriculaAI.FormattingEnabled = True
        Me.cbo_MatriculaAI.Location = New System.Drawing.Point(173, 72)
        Me.cbo_MatriculaAI.Name = "cbo_MatriculaAI"
        Me.cbo_MatriculaAI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_MatriculaAI.TabIndex = 29
        '
        'cbo_NumAI
        '
        Me.cbo_NumAI.FormattingEnabled = True
        Me.cbo_NumAI.Location = New System.Drawing.Point(173, 45)
        Me.cbo_NumAI.Name = "cbo_NumAI"
        Me.cbo_NumAI.Size = New System.Drawing.Size(121, 21)
        Me.cbo_NumAI.TabIndex = 28
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(348, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 13)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Alumnos III"
        '
        'cbo_TurnoAIII
        '
        Me.cbo_TurnoAIII.FormattingEnabled = True
        Me.cbo_TurnoAIII.Location = New System.Drawing.Point(321, 531)
        Me.cbo_TurnoAIII.Name = "cbo_TurnoAIII"
        Me.cbo_TurnoAIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_TurnoAIII.TabIndex = 26
        '
        'cbo_PAsistenciaAIII
        '
        Me.cbo_PAsistenciaAIII.FormattingEnabled = True
        Me.cbo_PAsistenciaAIII.Location = New System.Drawing.Point(321, 504)
        Me.cbo_PAsistenciaAIII.Name = "cbo_PAsistenciaAIII"
        Me.cbo_PAsistenciaAIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_PAsistenciaAIII.TabIndex = 25
        '
        'cbo_PCalificacionAIII
        '
        Me.cbo_PCalificacionAIII.FormattingEnabled = True
        Me.cbo_PCalificacionAIII.Location = New System.Drawing.Point(321, 477)
        Me.cbo_PCalificacionAIII.Name = "cbo_PCalificacionAIII"
        Me.cbo_PCalificacionAIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_PCalificacionAIII.TabIndex = 24
        '
        'cbo_FTParcialAIII
        '
        Me.cbo_FTParcialAIII.FormattingEnabled = True
        Me.cbo_FTParcialAIII.Location = New System.Drawing.Point(321, 450)
        Me.cbo_FTParcialAIII.Name = "cbo_FTParcialAIII"
        Me.cbo_FTParcialAIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_FTParcialAIII.TabIndex = 23
        '
        'cbo_Asistencia3AIII
        '
        Me.cbo_Asistencia3AIII.FormattingEnabled = True
        Me.cbo_Asistencia3AIII.Location = New System.Drawing.Point(321, 423)
        Me.cbo_Asistencia3AIII.Name = "cbo_Asistencia3AIII"
        Me.cbo_Asistencia3AIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_Asistencia3AIII.TabIndex = 22
        '
        'cbo_TParcialAIII
        '
        Me.cbo_TParcialAIII.FormattingEnabled = True
        Me.cbo_TParcialAIII.Location = New System.Drawing.Point(321, 396)
        Me.cbo_TParcialAIII.Name = "cbo_TParcialAIII"
        Me.cbo_TParcialAIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_TParcialAIII.TabIndex = 21
        '
        'cbo_FSParcialAIII
        '
        Me.cbo_FSParcialAIII.FormattingEnabled = True
        Me.cbo_FSParcialAIII.Location = New System.Drawing.Point(321, 369)
        Me.cbo_FSParcialAIII.Name = "cbo_FSParcialAIII"
        Me.cbo_FSParcialAIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_FSParcialAIII.TabIndex = 20
        '
        'cbo_Asistencia2AIII
        '
        Me.cbo_Asistencia2AIII.FormattingEnabled = True
        Me.cbo_Asistencia2AIII.Location = New System.Drawing.Point(321, 342)
        Me.cbo_Asistencia2AIII.Name = "cbo_Asistencia2AIII"
        Me.cbo_Asistencia2AIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_Asistencia2AIII.TabIndex = 19
        '
        'cbo_SParcialAIII
        '
        Me.cbo_SParcialAIII.FormattingEnabled = True
        Me.cbo_SParcialAIII.Location = New System.Drawing.Point(321, 315)
        Me.cbo_SParcialAIII.Name = "cbo_SParcialAIII"
        Me.cbo_SParcialAIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_SParcialAIII.TabIndex = 18
        '
        'cbo_FPParcialAIII
        '
        Me.cbo_FPParcialAIII.FormattingEnabled = True
        Me.cbo_FPParcialAIII.Location = New System.Drawing.Point(321, 288)
        Me.cbo_FPParcialAIII.Name = "cbo_FPParcialAIII"
        Me.cbo_FPParcialAIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_FPParcialAIII.TabIndex = 17
        '
        'cbo_Asistencia1AIII
        '
        Me.cbo_Asistencia1AIII.FormattingEnabled = True
        Me.cbo_Asistencia1AIII.Location = New System.Drawing.Point(321, 261)
        Me.cbo_Asistencia1AIII.Name = "cbo_Asistencia1AIII"
        Me.cbo_Asistencia1AIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_Asistencia1AIII.TabIndex = 16
        '
        'cbo_PParcialAIII
        '
        Me.cbo_PParcialAIII.FormattingEnabled = True
        Me.cbo_PParcialAIII.Location = New System.Drawing.Point(321, 234)
        Me.cbo_PParcialAIII.Name = "cbo_PParcialAIII"
        Me.cbo_PParcialAIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_PParcialAIII.TabIndex = 15
        '
        'cbo_MateriaAIII
        '
        Me.cbo_MateriaAIII.FormattingEnabled = True
        Me.cbo_MateriaAIII.Location = New System.Drawing.Point(321, 207)
        Me.cbo_MateriaAIII.Name = "cbo_MateriaAIII"
        Me.cbo_MateriaAIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_MateriaAIII.TabIndex = 14
        '
        'cbo_MaestroAIII
        '
        Me.cbo_MaestroAIII.FormattingEnabled = True
        Me.cbo_MaestroAIII.Location = New System.Drawing.Point(321, 180)
        Me.cbo_MaestroAIII.Name = "cbo_MaestroAIII"
        Me.cbo_MaestroAIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_MaestroAIII.TabIndex = 13
        '
        'cbo_GrupoAIII
        '
        Me.cbo_GrupoAIII.FormattingEnabled = True
        Me.cbo_GrupoAIII.Location = New System.Drawing.Point(321, 153)
        Me.cbo_GrupoAIII.Name = "cbo_GrupoAIII"
        Me.cbo_GrupoAIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_GrupoAIII.TabIndex = 12
        '
        'cbo_SemestreAIII
        '
        Me.cbo_SemestreAIII.FormattingEnabled = True
        Me.cbo_SemestreAIII.Location = New System.Drawing.Point(321, 126)
        Me.cbo_SemestreAIII.Name = "cbo_SemestreAIII"
        Me.cbo_SemestreAIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_SemestreAIII.TabIndex = 11
        '
        'cbo_NomAlumnoAIII
        '
        Me.cbo_NomAlumnoAIII.FormattingEnabled = True
        Me.cbo_NomAlumnoAIII.Location = New System.Drawing.Point(321, 99)
        Me.cbo_NomAlumnoAIII.Name = "cbo_NomAlumnoAIII"
        Me.cbo_NomAlumnoAIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_NomAlumnoAIII.TabIndex = 10
        '
        'cbo_MatriculaAIII
        '
        Me.cbo_MatriculaAIII.FormattingEnabled = True
        Me.cbo_MatriculaAIII.Location = New System.Drawing.Point(321, 72)
        Me.cbo_MatriculaAIII.Name = "cbo_MatriculaAIII"
        Me.cbo_MatriculaAIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_MatriculaAIII.TabIndex = 9
        '
        'cbo_NumAIII
        '
        Me.cbo_NumAIII.FormattingEnabled = True
        Me.cbo_NumAIII.Location = New System.Drawing.Point(321, 45)
        Me.cbo_NumAIII.Name = "cbo_NumAIII"
        Me.cbo_NumAIII.Size = New System.Drawing.Size(121, 21)
        Me.cbo_NumAIII.TabIndex = 8
        '
        'cbo_TurnoA
        '
        Me.cbo_TurnoA.FormattingEnabled = True
        Me.cbo_TurnoA.Location = New System.Drawing.Point(16, 207)
        Me.cbo_TurnoA.Name = "cbo_TurnoA"
        Me.cbo_TurnoA.Size = New System.Drawing.Size(121, 21)
        Me.cbo_TurnoA.TabIndex = 7
        '
        'cbo_GrupoA
        '
        Me.cbo_GrupoA.FormattingEnabled = True
        Me.cbo_GrupoA.Location = New System.Drawing.Point(16, 180)
        Me.cbo_GrupoA.Name = "cbo_GrupoA"
        Me.cbo_GrupoA.Size = New System.Drawing.Size(121, 21)
        Me.cbo_GrupoA.TabIndex = 6
        '
        'cbo_SemestreA
        '
        Me.cbo_SemestreA.FormattingEnabled = True
        Me.cbo_SemestreA.Location = New System.Drawing.Point(16, 153)
        Me.cbo_SemestreA.Name = "cbo_SemestreA"
        Me.cbo_SemestreA.Size = New System.Drawing.Size(121, 21)
        Me.cbo_SemestreA.TabIndex = 5
        '
        'cbo_GeneracionA
        '
        Me.cbo_GeneracionA.FormattingEnabled = True
        Me.cbo_GeneracionA.Location = New System.Drawing.Point(16, 126)
        Me.cbo_GeneracionA.Name = "cbo_GeneracionA"
        Me.cbo_GeneracionA.Size = New System.Drawing.Size(121, 21)
        Me.cbo_GeneracionA.TabIndex = 4
        '
        'cbo_NomAlumnoA
        '
        Me.cbo_NomAlumnoA.FormattingEnabled = True
        Me.cbo_NomAlumnoA.Location = New System.Drawing.Point(16, 99)
        Me.cbo_NomAlumnoA.Name = "cbo_NomAlumnoA"
        Me.cbo_NomAlumnoA.Size = New System.Drawing.Size(121, 21)
        Me.cbo_NomAlumnoA.TabIndex = 3
        '
        'cbo_MatriculaA
        '
        Me.cbo_MatriculaA.FormattingEnabled = True
        Me.cbo_MatriculaA.Location = New System.Drawing.Point(16, 72)
        Me.cbo_MatriculaA.Name = "cbo_MatriculaA"
        Me.cbo_MatriculaA.Size = New System.Drawing.Size(121, 21)
        Me.cbo_MatriculaA.TabIndex = 2
        '
        'cbo_NumA
        '
        Me.cbo_NumA.FormattingEnabled = True
        Me.cbo_NumA.Location = New System.Drawing.Point(16, 45)
        Me.cbo_NumA.Name = "cbo_NumA"
        Me.cbo_NumA.Size = New System.Drawing.Size(121, 21)
        Me.cbo_NumA.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(19, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Alumnos"
        '
        'F_Parciales
        '
        Me.F_Parciales.Controls.Add(Me.Fecha_ParcialesDataGridView)
        Me.F_Parciales.Location = New System.Drawing.Point(4, 22)
        Me.F_Parciales.Name = "F_Parciales"
        Me.F_Parciales.Size = New System.Drawing.Size(947, 523)
        Me.F_Parciales.TabIndex = 6
        Me.F_Parciales.Text = "Parciales"
        Me.F_Parciales.UseVisualStyleBackColor = True
        '
        'Fecha_ParcialesDataGridView
        '
        Me.Fecha_ParcialesDataGridView.AllowUserToAddRows = False
        Me.Fecha_ParcialesDataGridView.AllowUserToDeleteRows = False
        Me.Fecha_ParcialesDataGridView.AutoGenerateColumns = False
        Me.Fecha_ParcialesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Fecha_ParcialesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn71})
        Me.Fecha_ParcialesDataGridView.DataSource = Me.Fecha_ParcialesBindingSource
        Me.Fecha_ParcialesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Fecha_ParcialesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Fecha_ParcialesDataGridView.Name = "Fecha_ParcialesDataGridView"
        Me.Fecha_ParcialesDataGridView.ReadOnly = True
        Me.Fecha_ParcialesDataGridView.RowHeadersVisible = False
        Me.Fecha_ParcialesDataGridView.Size = New System.Drawing.Size(947, 523)
        Me.Fecha_ParcialesDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "Fecha Parcial 1"
        Me.DataGridViewTextBoxColumn64.HeaderText = "Fecha Parcial 1"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "Fecha Parcial 2"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Fecha Parcial 2"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "Fecha Parcial 3"
        Me.DataGridViewTextBoxColumn66.HeaderText = "Fecha Parcial 3"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "Num"
        Me.DataGridViewTextBoxColumn71.HeaderText = "Num"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        '
        'Fecha_ParcialesBindingSource
        '
        Me.Fecha_ParcialesBindingSource.DataMember = "Fecha Parciales"
        Me.Fecha_ParcialesBindingSource.DataSource = Me.MtDataSet
        '
        'Assist
        '
        Me.Assist.Controls.Add(Me.AsistenciasDataGridView)
        Me.Assist.Location = New System.Drawing.Point(4, 22)
        Me.Assist.Name = "Assist"
        Me.Assist.Padding = New System.Windows.Forms.Padding(3)
        Me.Assist.Size = New System.Drawing.Size(947, 523)
        Me.Assist.TabIndex = 7
        Me.Assist.Text = "Asistencias"
        Me.Assist.UseVisualStyleBackColor = True
        '
        'AsistenciasDataGridView
        '
        Me.AsistenciasDataGridView.AllowUserToAddRows = False
        Me.AsistenciasDataGridView.AllowUserToDeleteRows = False
        Me.AsistenciasDataGridView.AutoGenerateColumns = False
        Me.AsistenciasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AsistenciasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Grupo, Me.Maestro, Me.Materia, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.Contraseña, Me.Folio})
        Me.AsistenciasDataGridView.DataSource = Me.AsistenciasBindingSource
        Me.AsistenciasDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AsistenciasDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.AsistenciasDataGridView.Name = "AsistenciasDataGridView"
        Me.AsistenciasDataGridView.ReadOnly = True
        Me.AsistenciasDataGridView.Size = New System.Drawing.Size(941, 517)
        Me.AsistenciasDataGridView.TabIndex = 0
        '
        'Grupo
        '
        Me.Grupo.DataPropertyName = "Grupo"
        Me.Grupo.HeaderText = "Grupo"
        Me.Grupo.Name = "Grupo"
        Me.Grupo.ReadOnly = True
        '
        'Maestro
        '
        Me.Maestro.DataPropertyName = "Maestro"
        Me.Maestro.HeaderText = "Maestro"
        Me.Maestro.Name = "Maestro"
        Me.Maestro.ReadOnly = True
        '
        'Materia
        '
        Me.Materia.DataPropertyName = "Materia"
        Me.Materia.HeaderText = "Materia"
        Me.Materia.Name = "Materia"
        Me.Materia.ReadOnly = True
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "ASISTENCIA1"
        Me.DataGridViewTextBoxColumn67.HeaderText = "ASISTENCIA1"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "ASISTENCIA2"
        Me.DataGridViewTextBoxColumn68.HeaderText = "ASISTENCIA2"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "ASISTENCIA3"
        Me.DataGridViewTextBoxColumn69.HeaderText = "ASISTENCIA3"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        '
        'Contraseña
        '
        Me.Contraseña.DataPropertyName = "Contraseña"
        Me.Contraseña.HeaderText = "Contraseña"
        Me.Contraseña.Name = "Contraseña"
        Me.Contraseña.ReadOnly = True
        '
        'Folio
        '
        Me.Folio.DataPropertyName = "Folio"
        Me.Folio.HeaderText = "Folio"
        Me.Folio.Name = "Folio"
        Me.Folio.ReadOnly = True
        '
        'AsistenciasBindingSource
        '
        Me.AsistenciasBindingSource.DataMember = "Asistencias"
        Me.AsistenciasBindingSource.DataSource = Me.MtDataSet
        '
        'ImpParcial1
        '
        Me.ImpParcial1.Controls.Add(Me.DGV_Parcial1)
        Me.ImpParcial1.Location = New System.Drawing.Point(4, 22)
        Me.ImpParcial1.Name = "ImpParcial1"
        Me.ImpParcial1.Padding = New System.Windows.Forms.Padding(3)
        Me.ImpParcial1.Size = New System.Drawing.Size(947, 523)
        Me.ImpParcial1.TabIndex = 8
        Me.ImpParcial1.Text = "Primer Parcial"
        Me.ImpParcial1.UseVisualStyleBackColor = True
        '
        'DGV_Parcial1
        '
        Me.DGV_Parcial1.AllowUserToAddRows = False
        Me.DGV_Parcial1.AllowUserToDeleteRows = False
        Me.DGV_Parcial1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_Parcial1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Parcial1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82})
        Me.DGV_Parcial1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV_Parcial1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DGV_Parcial1.Location = New System.Drawing.Point(3, 3)
        Me.DGV_Parcial1.Name = "DGV_Parcial1"
        Me.DGV_Parcial1.RowHeadersVisible = False
        Me.DGV_Parcial1.Size = New System.Drawing.Size(941, 517)
        Me.DGV_Parcial1.TabIndex = 1
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.Frozen = True
        Me.DataGridViewTextBoxColumn70.HeaderText = "No."
        Me.DataGridViewTextBoxColumn70.MinimumWidth = 35
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn70.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn70.Width = 35
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.Frozen = True
        Me.DataGridViewTextBoxColumn72.HeaderText = "Numero de Control"
        Me.DataGridViewTextBoxColumn72.MaxInputLength = 14
        Me.DataGridViewTextBoxColumn72.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn72.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.Frozen = True
        Me.DataGridViewTextBoxColumn73.HeaderText = "Nombre del Alumno"
        Me.DataGridViewTextBoxColumn73.MinimumWidth = 250
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn73.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn73.Width = 250
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.Frozen = True
        Me.DataGridViewTextBoxColumn74.HeaderText = "Primer Parcial"
        Me.DataGridViewTextBoxColumn74.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn74.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn74.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn74.Width = 60
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.Frozen = True
        Me.DataGridViewTextBoxColumn75.HeaderText = "Asistencia Primer Parcial"
        Me.DataGridViewTextBoxColumn75.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn75.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn75.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn75.Width = 60
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.Frozen = True
        Me.DataGridViewTextBoxColumn80.HeaderText = "Promedio General"
        Me.DataGridViewTextBoxColumn80.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn80.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn80.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn80.Width = 60
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.Frozen = True
        Me.DataGridViewTextBoxColumn81.HeaderText = "% Asistencia General"
        Me.DataGridViewTextBoxColumn81.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn81.MinimumWidth = 70
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn81.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn81.Width = 70
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.HeaderText = "Asistencias Totales"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        '
        'ImpParcial2
        '
        Me.ImpParcial2.Controls.Add(Me.DGV_Parcial2)
        Me.ImpParcial2.Location = New System.Drawing.Point(4, 22)
        Me.ImpParcial2.Name = "ImpParcial2"
        Me.ImpParcial2.Padding = New System.Windows.Forms.Padding(3)
        Me.ImpParcial2.Size = New System.Drawing.Size(947, 523)
        Me.ImpParcial2.TabIndex = 9
        Me.ImpParcial2.Text = "Segundo Parcial"
        Me.ImpParcial2.UseVisualStyleBackColor = True
        '
        'DGV_Parcial2
        '
        Me.DGV_Parcial2.AllowUserToAddRows = False
        Me.DGV_Parcial2.AllowUserToDeleteRows = False
        Me.DGV_Parcial2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_Parcial2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Parcial2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91})
        Me.DGV_Parcial2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV_Parcial2.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DGV_Parcial2.Location = New System.Drawing.Point(3, 3)
        Me.DGV_Parcial2.Name = "DGV_Parcial2"
        Me.DGV_Parcial2.RowHeadersVisible = False
        Me.DGV_Parcial2.Size = New System.Drawing.Size(941, 517)
        Me.DGV_Parcial2.TabIndex = 1
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.Frozen = True
        Me.DataGridViewTextBoxColumn76.HeaderText = "No."
        Me.DataGridViewTextBoxColumn76.MinimumWidth = 35
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn76.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn76.Width = 35
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.Frozen = True
        Me.DataGridViewTextBoxColumn78.HeaderText = "Numero de Control"
        Me.DataGridViewTextBoxColumn78.MaxInputLength = 14
        Me.DataGridViewTextBoxColumn78.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn78.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.Frozen = True
        Me.DataGridViewTextBoxColumn79.HeaderText = "Nombre del Alumno"
        Me.DataGridViewTextBoxColumn79.MinimumWidth = 250
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn79.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn79.Width = 250
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.Frozen = True
        Me.DataGridViewTextBoxColumn83.HeaderText = "Primer Parcial"
        Me.DataGridViewTextBoxColumn83.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn83.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn83.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn83.Width = 60
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.Frozen = True
        Me.DataGridViewTextBoxColumn84.HeaderText = "Asistencia Primer Parcial"
        Me.DataGridViewTextBoxColumn84.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn84.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn84.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn84.Width = 60
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.Frozen = True
        Me.DataGridViewTextBoxColumn85.HeaderText = "Segundo Parcial"
        Me.DataGridViewTextBoxColumn85.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn85.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn85.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn85.Width = 60
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.Frozen = True
        Me.DataGridViewTextBoxColumn86.HeaderText = "Asistencia Segundo Parcial"
        Me.DataGridViewTextBoxColumn86.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn86.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn86.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn86.Width = 60
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.Frozen = True
        Me.DataGridViewTextBoxColumn89.HeaderText = "Promedio General"
        Me.DataGridViewTextBoxColumn89.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn89.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn89.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn89.Width = 60
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.Frozen = True
        Me.DataGridViewTextBoxColumn90.HeaderText = "% Asistencia General"
        Me.DataGridViewTextBoxColumn90.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn90.MinimumWidth = 70
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn90.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn90.Width = 70
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.HeaderText = "Asistencias Totales"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.ReadOnly = True
        '
        'ImpParcial3
        '
        Me.ImpParcial3.Controls.Add(Me.DGV_Parcial3)
        Me.ImpParcial3.Location = New System.Drawing.Point(4, 22)
        Me.ImpParcial3.Name = "ImpParcial3"
        Me.ImpParcial3.Padding = New System.Windows.Forms.Padding(3)
        Me.ImpParcial3.Size = New System.Drawing.Size(947, 523)
        Me.ImpParcial3.TabIndex = 10
        Me.ImpParcial3.Text = "Tercer Parcial"
        Me.ImpParcial3.UseVisualStyleBackColor = True
        '
        'DGV_Parcial3
        '
        Me.DGV_Parcial3.AllowUserToAddRows = False
        Me.DGV_Parcial3.AllowUserToDeleteRows = False
        Me.DGV_Parcial3.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_Parcial3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Parcial3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101})
        Me.DGV_Parcial3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV_Parcial3.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DGV_Parcial3.Location = New System.Drawing.Point(3, 3)
        Me.DGV_Parcial3.Name = "DGV_Parcial3"
        Me.DGV_Parcial3.RowHeadersVisible = False
        Me.DGV_Parcial3.Size = New System.Drawing.Size(941, 517)
        Me.DGV_Parcial3.TabIndex = 1
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.Frozen = True
        Me.DataGridViewTextBoxColumn77.HeaderText = "No."
        Me.DataGridViewTextBoxColumn77.MinimumWidth = 35
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn77.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn77.Width = 35
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.Frozen = True
        Me.DataGridViewTextBoxColumn88.HeaderText = "Numero de Control"
        Me.DataGridViewTextBoxColumn88.MaxInputLength = 14
        Me.DataGridViewTextBoxColumn88.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn88.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.Frozen = True
        Me.DataGridViewTextBoxColumn92.HeaderText = "Nombre del Alumno"
        Me.DataGridViewTextBoxColumn92.MinimumWidth = 250
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn92.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn92.Width = 250
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.Frozen = True
        Me.DataGridViewTextBoxColumn93.HeaderText = "Primer Parcial"
        Me.DataGridViewTextBoxColumn93.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn93.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn93.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn93.Width = 60
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.Frozen = True
        Me.DataGridViewTextBoxColumn94.HeaderText = "Asistencia Primer Parcial"
        Me.DataGridViewTextBoxColumn94.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn94.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn94.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn94.Width = 60
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.Frozen = True
        Me.DataGridViewTextBoxColumn95.HeaderText = "Segundo Parcial"
        Me.DataGridViewTextBoxColumn95.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn95.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn95.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn95.Width = 60
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.Frozen = True
        Me.DataGridViewTextBoxColumn96.HeaderText = "Asistencia Segundo Parcial"
        Me.DataGridViewTextBoxColumn96.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn96.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn96.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn96.Width = 60
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.Frozen = True
        Me.DataGridViewTextBoxColumn97.HeaderText = "Tercer Parcial"
        Me.DataGridViewTextBoxColumn97.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn97.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn97.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn97.Width = 60
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.Frozen = True
        Me.DataGridViewTextBoxColumn98.HeaderText = "Asistencia Tercer Parcial"
        Me.DataGridViewTextBoxColumn98.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn98.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn98.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn98.Width = 60
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.Frozen = True
        Me.DataGridViewTextBoxColumn99.HeaderText = "Promedio General"
        Me.DataGridViewTextBoxColumn99.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn99.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn99.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn99.Width = 60
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.Frozen = True
        Me.DataGridViewTextBoxColumn100.HeaderText = "% Asistencia General"
        Me.DataGridViewTextBoxColumn100.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn100.MinimumWidth = 70
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn100.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn100.Width = 70
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.HeaderText = "Asistencias Totales"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.ReadOnly = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(579, 133)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 20)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "PARCIAL:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(579, 98)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 20)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "TURNO:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(417, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 20)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "CARRERA:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(22, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 20)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "SEMESTRE:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(27, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 20)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "ASIGNATURA:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(27, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 20)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "GRUPO:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(417, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(156, 20)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "CICLO ESCOLAR:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(27, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 20)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "DOCENTE:"
        '
        'cbo_SEMESTRE
        '
        Me.cbo_SEMESTRE.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_SEMESTRE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_SEMESTRE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_SEMESTRE.Enabled = False
        Me.cbo_SEMESTRE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_SEMESTRE.FormattingEnabled = True
        Me.cbo_SEMESTRE.Location = New System.Drawing.Point(128, 29)
        Me.cbo_SEMESTRE.Name = "cbo_SEMESTRE"
        Me.cbo_SEMESTRE.Size = New System.Drawing.Size(283, 28)
        Me.cbo_SEMESTRE.TabIndex = 18
        '
        'cbo_GRUPO
        '
        Me.cbo_GRUPO.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_GRUPO.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_GRUPO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_GRUPO.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_GRUPO.FormattingEnabled = True
        Me.cbo_GRUPO.Location = New System.Drawing.Point(111, 63)
        Me.cbo_GRUPO.Name = "cbo_GRUPO"
        Me.cbo_GRUPO.Size = New System.Drawing.Size(300, 28)
        Me.cbo_GRUPO.TabIndex = 20
        '
        'txt_CARRERA
        '
        Me.txt_CARRERA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_CARRERA.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_CARRERA.Location = New System.Drawing.Point(524, 64)
        Me.txt_CARRERA.Name = "txt_CARRERA"
        Me.txt_CARRERA.ReadOnly = True
        Me.txt_CARRERA.Size = New System.Drawing.Size(499, 22)
        Me.txt_CARRERA.TabIndex = 21
        '
        'cbo_Docente
        '
        Me.cbo_Docente.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Docente.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_Docente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Docente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_Docente.FormattingEnabled = True
        Me.cbo_Docente.Location = New System.Drawing.Point(122, 95)
        Me.cbo_Docente.Name = "cbo_Docente"
        Me.cbo_Docente.Size = New System.Drawing.Size(451, 28)
        Me.cbo_Docente.TabIndex = 22
        '
        'cbo_MATERIA
        '
        Me.cbo_MATERIA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_MATERIA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbo_MATERIA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_MATERIA.Enabled = False
        Me.cbo_MATERIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_MATERIA.FormattingEnabled = True
        Me.cbo_MATERIA.Location = New System.Drawing.Point(153, 129)
        Me.cbo_MATERIA.Name = "cbo_MATERIA"
        Me.cbo_MATERIA.Size = New System.Drawing.Size(420, 28)
        Me.cbo_MATERIA.TabIndex = 23
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(953, 78)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Label15"
        Me.Label15.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(953, 99)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 13)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "Label16"
        Me.Label16.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(953, 120)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 13)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "Label17"
        Me.Label17.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(1018, 78)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 13)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "Label18"
        Me.Label18.Visible = False
        '
        'txt_Turno
        '
        Me.txt_Turno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Turno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Turno.Location = New System.Drawing.Point(660, 98)
        Me.txt_Turno.Name = "txt_Turno"
        Me.txt_Turno.ReadOnly = True
        Me.txt_Turno.Size = New System.Drawing.Size(235, 22)
        Me.txt_Turno.TabIndex = 28
        '
        'lbl_Fecha
        '
        Me.lbl_Fecha.AutoSize = True
        Me.lbl_Fecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Fecha.ForeColor = System.Drawing.Color.Navy
        Me.lbl_Fecha.Location = New System.Drawing.Point(27, 155)
        Me.lbl_Fecha.Name = "lbl_Fecha"
        Me.lbl_Fecha.Size = New System.Drawing.Size(83, 24)
        Me.lbl_Fecha.TabIndex = 29
        Me.lbl_Fecha.Text = "Label19"
        '
        'txt_Parciales
        '
        Me.txt_Parciales.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Parciales.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Parciales.Location = New System.Drawing.Point(675, 130)
        Me.txt_Parciales.Name = "txt_Parciales"
        Me.txt_Parciales.ReadOnly = True
        Me.txt_Parciales.Size = New System.Drawing.Size(235, 22)
        Me.txt_Parciales.TabIndex = 30
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.btn_ImpFormato)
        Me.GroupBox1.Controls.Add(Me.lbl_Lineas)
        Me.GroupBox1.Controls.Add(Me.ListBox2)
        Me.GroupBox1.Controls.Add(Me.txt_asistencia3)
        Me.GroupBox1.Controls.Add(Me.txt_asistencia2)
        Me.GroupBox1.Controls.Add(Me.txt_asistencia1)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.chk_ExportarT)
        Me.GroupBox1.Controls.Add(Me.txt_AsistenciaGral)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.chk_Guardar)
        Me.GroupBox1.Controls.Add(Me.txt_MATERIA)
        Me.GroupBox1.Controls.Add(Me.txt_Docente)
        Me.GroupBox1.Controls.Add(Me.txt_GRUPO)
        Me.GroupBox1.Controls.Add(Me.txt_AsistenciaGC)
        Me.GroupBox1.Controls.Add(Me.txt_PromedioGC)
        Me.GroupBox1.Controls.Add(Me.txt_ATParcialC)
        Me.GroupBox1.Controls.Add(Me.txt_TParcialC)
        Me.GroupBox1.Controls.Add(Me.txt_ASParcialC)
        Me.GroupBox1.Controls.Add(Me.txt_SParcialC)
        Me.GroupBox1.Controls.Add(Me.txt_APParcialC)
        Me.GroupBox1.Controls.Add(Me.txt_PParcialC)
        Me.GroupBox1.Controls.Add(Me.txt_NombreC)
        Me.GroupBox1.Controls.Add(Me.txt_NControlC)
        Me.GroupBox1.Controls.Add(Me.btn_Seleccionar)
        Me.GroupBox1.Controls.Add(Me.btn_Exportar)
        Me.GroupBox1.Controls.Add(Me.txt_NumC)
        Me.GroupBox1.Controls.Add(Me.chk_Mostrar)
        Me.GroupBox1.Controls.Add(Me.btn_Guardar)
        Me.GroupBox1.Controls.Add(Me.cbo_AsistenciaGC)
        Me.GroupBox1.Controls.Add(Me.cbo_PromedioGC)
        Me.GroupBox1.Controls.Add(Me.cbo_ATParcialC)
        Me.GroupBox1.Controls.Add(Me.cbo_TParcialC)
        Me.GroupBox1.Controls.Add(Me.cbo_ASParcialC)
        Me.GroupBox1.Controls.Add(Me.cbo_SParcialC)
        Me.GroupBox1.Controls.Add(Me.cbo_APParcialC)
        Me.GroupBox1.Controls.Add(Me.cbo_PParcialC)
        Me.GroupBox1.Controls.Add(Me.cbo_NombreC)
        Me.GroupBox1.Controls.Add(Me.cbo_NControlC)
        Me.GroupBox1.Controls.Add(Me.cbo_NumC)
        Me.GroupBox1.Controls.Add(Me.btn_CANCELAR)
        Me.GroupBox1.Controls.Add(Me.btn_CargarCalificacion)
        Me.GroupBox1.Controls.Add(Me.PictureBox5)
        Me.GroupBox1.Location = New System.Drawing.Point(977, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(285, 716)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(160, 409)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(98, 121)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 148
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(20, 408)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(120, 128)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 147
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(19, 536)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(254, 173)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 146
        Me.PictureBox1.TabStop = False
        '
        'btn_ImpFormato
        '
        Me.btn_ImpFormato.Enabled = False
        Me.btn_ImpFormato.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ImpFormato.Image = CType(resources.GetObject("btn_ImpFormato.Image"), System.Drawing.Image)
        Me.btn_ImpFormato.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_ImpFormato.Location = New System.Drawing.Point(19, 346)
        Me.btn_ImpFormato.Name = "btn_ImpFormato"
        Me.btn_ImpFormato.Size = New System.Drawing.Size(194, 37)
        Me.btn_ImpFormato.TabIndex = 145
        Me.btn_ImpFormato.Text = "Imprimir Formato"
        Me.btn_ImpFormato.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_ImpFormato.UseVisualStyleBackColor = True
        '
        'lbl_Lineas
        '
        Me.lbl_Lineas.AutoSize = True
        Me.lbl_Lineas.Location = New System.Drawing.Point(23, 647)
        Me.lbl_Lineas.Name = "lbl_Lineas"
        Me.lbl_Lineas.Size = New System.Drawing.Size(47, 13)
        Me.lbl_Lineas.TabIndex = 144
        Me.lbl_Lineas.Text = "0 Lineas"
        Me.lbl_Lineas.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(26, 497)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(96, 147)
        Me.ListBox2.TabIndex = 143
        Me.ListBox2.Visible = False
        '
        'txt_asistencia3
        '
        Me.txt_asistencia3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_asistencia3.Location = New System.Drawing.Point(194, 308)
        Me.txt_asistencia3.MaxLength = 2
        Me.txt_asistencia3.Name = "txt_asistencia3"
        Me.txt_asistencia3.ReadOnly = True
        Me.txt_asistencia3.Size = New System.Drawing.Size(50, 26)
        Me.txt_asistencia3.TabIndex = 21
        Me.txt_asistencia3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_asistencia3.Visible = False
        '
        'txt_asistencia2
        '
        Me.txt_asistencia2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_asistencia2.Location = New System.Drawing.Point(194, 279)
        Me.txt_asistencia2.MaxLength = 2
        Me.txt_asistencia2.Name = "txt_asistencia2"
        Me.txt_asistencia2.ReadOnly = True
        Me.txt_asistencia2.Size = New System.Drawing.Size(50, 26)
        Me.txt_asistencia2.TabIndex = 20
        Me.txt_asistencia2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_asistencia2.Visible = False
        '
        'txt_asistencia1
        '
        Me.txt_asistencia1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_asistencia1.Location = New System.Drawing.Point(194, 248)
        Me.txt_asistencia1.MaxLength = 2
        Me.txt_asistencia1.Name = "txt_asistencia1"
        Me.txt_asistencia1.ReadOnly = True
        Me.txt_asistencia1.Size = New System.Drawing.Size(50, 26)
        Me.txt_asistencia1.TabIndex = 19
        Me.txt_asistencia1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(22, 311)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(166, 20)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "Asistencia Parcial 3"
        Me.Label21.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(22, 282)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(166, 20)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "Asistencia Parcial 2"
        Me.Label20.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(22, 251)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(166, 20)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "Asistencia Parcial 1"
        '
        'chk_ExportarT
        '
        Me.chk_ExportarT.AutoSize = True
        Me.chk_ExportarT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_ExportarT.Location = New System.Drawing.Point(19, 191)
        Me.chk_ExportarT.Name = "chk_ExportarT"
        Me.chk_ExportarT.Size = New System.Drawing.Size(128, 24)
        Me.chk_ExportarT.TabIndex = 44
        Me.chk_ExportarT.Text = "Exportar Todo"
        Me.chk_ExportarT.UseVisualStyleBackColor = True
        Me.chk_ExportarT.Visible = False
        '
        'txt_AsistenciaGral
        '
        Me.txt_AsistenciaGral.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AsistenciaGral.Location = New System.Drawing.Point(194, 218)
        Me.txt_AsistenciaGral.Name = "txt_AsistenciaGral"
        Me.txt_AsistenciaGral.ReadOnly = True
        Me.txt_AsistenciaGral.Size = New System.Drawing.Size(50, 26)
        Me.txt_AsistenciaGral.TabIndex = 43
        Me.txt_AsistenciaGral.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(90, 218)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(98, 20)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "Asist. Gral."
        '
        'chk_Guardar
        '
        Me.chk_Guardar.AutoSize = True
        Me.chk_Guardar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Guardar.Location = New System.Drawing.Point(19, 98)
        Me.chk_Guardar.Name = "chk_Guardar"
        Me.chk_Guardar.Size = New System.Drawing.Size(87, 24)
        Me.chk_Guardar.TabIndex = 41
        Me.chk_Guardar.Text = "Guardar"
        Me.chk_Guardar.UseVisualStyleBackColor = True
        Me.chk_Guardar.Visible = False
        '
        'txt_MATERIA
        '
        Me.txt_MATERIA.Location = New System.Drawing.Point(146, 675)
        Me.txt_MATERIA.Name = "txt_MATERIA"
        Me.txt_MATERIA.Size = New System.Drawing.Size(119, 20)
        Me.txt_MATERIA.TabIndex = 40
        Me.txt_MATERIA.Visible = False
        '
        'txt_Docente
        '
        Me.txt_Docente.Location = New System.Drawing.Point(146, 649)
        Me.txt_Docente.Name = "txt_Docente"
        Me.txt_Docente.Size = New System.Drawing.Size(119, 20)
        Me.txt_Docente.TabIndex = 39
        Me.txt_Docente.Visible = False
        '
        'txt_GRUPO
        '
        Me.txt_GRUPO.Location = New System.Drawing.Point(146, 623)
        Me.txt_GRUPO.Name = "txt_GRUPO"
        Me.txt_GRUPO.Size = New System.Drawing.Size(119, 20)
        Me.txt_GRUPO.TabIndex = 38
        Me.txt_GRUPO.Visible = False
        '
        'txt_AsistenciaGC
        '
        Me.txt_AsistenciaGC.Location = New System.Drawing.Point(146, 599)
        Me.txt_AsistenciaGC.Name = "txt_AsistenciaGC"
        Me.txt_AsistenciaGC.Size = New System.Drawing.Size(119, 20)
        Me.txt_AsistenciaGC.TabIndex = 37
        Me.txt_AsistenciaGC.Visible = False
        '
        'txt_PromedioGC
        '
        Me.txt_PromedioGC.Location = New System.Drawing.Point(146, 574)
        Me.txt_PromedioGC.Name = "txt_PromedioGC"
        Me.txt_PromedioGC.Size = New System.Drawing.Size(119, 20)
        Me.txt_PromedioGC.TabIndex = 36
        Me.txt_PromedioGC.Visible = False
        '
        'txt_ATParcialC
        '
        Me.txt_ATParcialC.Location = New System.Drawing.Point(146, 549)
        Me.txt_ATParcialC.Name = "txt_ATParcialC"
        Me.txt_ATParcialC.Size = New System.Drawing.Size(119, 20)
        Me.txt_ATParcialC.TabIndex = 35
        Me.txt_ATParcialC.Visible = False
        '
        'txt_TParcialC
        '
        Me.txt_TParcialC.Location = New System.Drawing.Point(146, 522)
        Me.txt_TParcialC.Name = "txt_TParcialC"
        Me.txt_TParcialC.Size = New System.Drawing.Size(119, 20)
        Me.txt_TParcialC.TabIndex = 34
        Me.txt_TParcialC.Visible = False
        '
        'txt_ASParcialC
        '
        Me.txt_ASParcialC.Location = New System.Drawing.Point(146, 496)
        Me.txt_ASParcialC.Name = "txt_ASParcialC"
        Me.txt_ASParcialC.Size = New System.Drawing.Size(119, 20)
        Me.txt_ASParcialC.TabIndex = 33
        Me.txt_ASParcialC.Visible = False
        '
        'txt_SParcialC
        '
        Me.txt_SParcialC.Location = New System.Drawing.Point(145, 469)
        Me.txt_SParcialC.Name = "txt_SParcialC"
        Me.txt_SParcialC.Size = New System.Drawing.Size(119, 20)
        Me.txt_SParcialC.TabIndex = 32
        Me.txt_SParcialC.Visible = False
        '
        'txt_APParcialC
        '
        Me.txt_APParcialC.Location = New System.Drawing.Point(145, 441)
        Me.txt_APParcialC.Name = "txt_APParcialC"
        Me.txt_APParcialC.Size = New System.Drawing.Size(119, 20)
        Me.txt_APParcialC.TabIndex = 31
        Me.txt_APParcialC.Visible = False
        '
        'txt_PParcialC
        '
        Me.txt_PParcialC.Location = New System.Drawing.Point(145, 415)
        Me.txt_PParcialC.Name = "txt_PParcialC"
        Me.txt_PParcialC.Size = New System.Drawing.Size(119, 20)
        Me.txt_PParcialC.TabIndex = 30
        Me.txt_PParcialC.Visible = False
        '
        'txt_NombreC
        '
        Me.txt_NombreC.Location = New System.Drawing.Point(146, 388)
        Me.txt_NombreC.Name = "txt_NombreC"
        Me.txt_NombreC.Size = New System.Drawing.Size(119, 20)
        Me.txt_NombreC.TabIndex = 29
        Me.txt_NombreC.Visible = False
        '
        'txt_NControlC
        '
        Me.txt_NControlC.Location = New System.Drawing.Point(145, 364)
        Me.txt_NControlC.Name = "txt_NControlC"
        Me.txt_NControlC.Size = New System.Drawing.Size(119, 20)
        Me.txt_NControlC.TabIndex = 28
        Me.txt_NControlC.Visible = False
        '
        'btn_Seleccionar
        '
        Me.btn_Seleccionar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Seleccionar.Image = CType(resources.GetObject("btn_Seleccionar.Image"), System.Drawing.Image)
        Me.btn_Seleccionar.Location = New System.Drawing.Point(19, 271)
        Me.btn_Seleccionar.Name = "btn_Seleccionar"
        Me.btn_Seleccionar.Size = New System.Drawing.Size(52, 61)
        Me.btn_Seleccionar.TabIndex = 26
        Me.btn_Seleccionar.UseVisualStyleBackColor = True
        Me.btn_Seleccionar.Visible = False
        '
        'btn_Exportar
        '
        Me.btn_Exportar.Enabled = False
        Me.btn_Exportar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Exportar.Image = CType(resources.GetObject("btn_Exportar.Image"), System.Drawing.Image)
        Me.btn_Exportar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Exportar.Location = New System.Drawing.Point(19, 124)
        Me.btn_Exportar.Name = "btn_Exportar"
        Me.btn_Exportar.Size = New System.Drawing.Size(254, 61)
        Me.btn_Exportar.TabIndex = 23
        Me.btn_Exportar.Text = "Exportar"
        Me.btn_Exportar.UseVisualStyleBackColor = True
        '
        'txt_NumC
        '
        Me.txt_NumC.Location = New System.Drawing.Point(145, 338)
        Me.txt_NumC.Name = "txt_NumC"
        Me.txt_NumC.Size = New System.Drawing.Size(119, 20)
        Me.txt_NumC.TabIndex = 22
        Me.txt_NumC.Visible = False
        '
        'chk_Mostrar
        '
        Me.chk_Mostrar.AutoSize = True
        Me.chk_Mostrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Mostrar.Location = New System.Drawing.Point(155, 97)
        Me.chk_Mostrar.Name = "chk_Mostrar"
        Me.chk_Mostrar.Size = New System.Drawing.Size(130, 24)
        Me.chk_Mostrar.TabIndex = 14
        Me.chk_Mostrar.Text = "Mostrar Todos"
        Me.chk_Mostrar.UseVisualStyleBackColor = True
        Me.chk_Mostrar.Visible = False
        '
        'btn_Guardar
        '
        Me.btn_Guardar.Enabled = False
        Me.btn_Guardar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Guardar.Location = New System.Drawing.Point(19, 33)
        Me.btn_Guardar.Name = "btn_Guardar"
        Me.btn_Guardar.Size = New System.Drawing.Size(136, 61)
        Me.btn_Guardar.TabIndex = 13
        Me.btn_Guardar.Text = "Guardar"
        Me.btn_Guardar.UseVisualStyleBackColor = True
        '
        'cbo_AsistenciaGC
        '
        Me.cbo_AsistenciaGC.FormattingEnabled = True
        Me.cbo_AsistenciaGC.Location = New System.Drawing.Point(19, 605)
        Me.cbo_AsistenciaGC.Name = "cbo_AsistenciaGC"
        Me.cbo_AsistenciaGC.Size = New System.Drawing.Size(121, 21)
        Me.cbo_AsistenciaGC.TabIndex = 12
        Me.cbo_AsistenciaGC.Visible = False
        '
        'cbo_PromedioGC
        '
        Me.cbo_PromedioGC.FormattingEnabled = True
        Me.cbo_PromedioGC.Location = New System.Drawing.Point(19, 578)
        Me.cbo_PromedioGC.Name = "cbo_PromedioGC"
        Me.cbo_PromedioGC.Size = New System.Drawing.Size(121, 21)
        Me.cbo_PromedioGC.TabIndex = 11
        Me.cbo_PromedioGC.Visible = False
        '
        'cbo_ATParcialC
        '
        Me.cbo_ATParcialC.FormattingEnabled = True
        Me.cbo_ATParcialC.Location = New System.Drawing.Point(19, 551)
        Me.cbo_ATParcialC.Name = "cbo_ATParcialC"
        Me.cbo_ATParcialC.Size = New System.Drawing.Size(121, 21)
        Me.cbo_ATParcialC.TabIndex = 10
        Me.cbo_ATParcialC.Visible = False
        '
        'cbo_TParcialC
        '
        Me.cbo_TParcialC.FormattingEnabled = True
        Me.cbo_TParcialC.Location = New System.Drawing.Point(19, 524)
        Me.cbo_TParcialC.Name = "cbo_TParcialC"
        Me.cbo_TParcialC.Size = New System.Drawing.Size(121, 21)
        Me.cbo_TParcialC.TabIndex = 9
        Me.cbo_TParcialC.Visible = False
        '
        'cbo_ASParcialC
        '
        Me.cbo_ASParcialC.FormattingEnabled = True
        Me.cbo_ASParcialC.Location = New System.Drawing.Point(19, 497)
        Me.cbo_ASParcialC.Name = "cbo_ASParcialC"
        Me.cbo_ASParcialC.Size = New System.Drawing.Size(121, 21)
        Me.cbo_ASParcialC.TabIndex = 8
        Me.cbo_ASParcialC.Visible = False
        '
        'cbo_SParcialC
        '
        Me.cbo_SParcialC.FormattingEnabled = True
        Me.cbo_SParcialC.Location = New System.Drawing.Point(19, 470)
        Me.cbo_SParcialC.Name = "cbo_SParcialC"
        Me.cbo_SParcialC.Size = New System.Drawing.Size(121, 21)
        Me.cbo_SParcialC.TabIndex = 7
        Me.cbo_SParcialC.Visible = False
        '
        'cbo_APParcialC
        '
        Me.cbo_APParcialC.FormattingEnabled = True
        Me.cbo_APParcialC.Location = New System.Drawing.Point(19, 443)
        Me.cbo_APParcialC.Name = "cbo_APParcialC"
        Me.cbo_APParcialC.Size = New System.Drawing.Size(121, 21)
        Me.cbo_APParcialC.TabIndex = 6
        Me.cbo_APParcialC.Visible = False
        '
        'cbo_PParcialC
        '
        Me.cbo_PParcialC.BackColor = System.Drawing.Color.Chartreuse
        Me.cbo_PParcialC.FormattingEnabled = True
        Me.cbo_PParcialC.Location = New System.Drawing.Point(19, 416)
        Me.cbo_PParcialC.Name = "cbo_PParcialC"
        Me.cbo_PParcialC.Size = New System.Drawing.Size(121, 21)
        Me.cbo_PParcialC.TabIndex = 5
        Me.cbo_PParcialC.Visible = False
        '
        'cbo_NombreC
        '
        Me.cbo_NombreC.FormattingEnabled = True
        Me.cbo_NombreC.Location = New System.Drawing.Point(19, 389)
        Me.cbo_NombreC.Name = "cbo_NombreC"
        Me.cbo_NombreC.Size = New System.Drawing.Size(121, 21)
        Me.cbo_NombreC.TabIndex = 4
        Me.cbo_NombreC.Visible = False
        '
        'cbo_NControlC
        '
        Me.cbo_NControlC.FormattingEnabled = True
        Me.cbo_NControlC.Location = New System.Drawing.Point(19, 363)
        Me.cbo_NControlC.Name = "cbo_NControlC"
        Me.cbo_NControlC.Size = New System.Drawing.Size(121, 21)
        Me.cbo_NControlC.TabIndex = 3
        Me.cbo_NControlC.Visible = False
        '
        'cbo_NumC
        '
        Me.cbo_NumC.FormattingEnabled = True
        Me.cbo_NumC.Location = New System.Drawing.Point(19, 337)
        Me.cbo_NumC.Name = "cbo_NumC"
        Me.cbo_NumC.Size = New System.Drawing.Size(121, 21)
        Me.cbo_NumC.TabIndex = 2
        Me.cbo_NumC.Visible = False
        '
        'btn_CANCELAR
        '
        Me.btn_CANCELAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CANCELAR.Location = New System.Drawing.Point(160, 34)
        Me.btn_CANCELAR.Name = "btn_CANCELAR"
        Me.btn_CANCELAR.Size = New System.Drawing.Size(118, 61)
        Me.btn_CANCELAR.TabIndex = 1
        Me.btn_CANCELAR.Text = "Deshacer"
        Me.btn_CANCELAR.UseVisualStyleBackColor = True
        '
        'btn_CargarCalificacion
        '
        Me.btn_CargarCalificacion.Enabled = False
        Me.btn_CargarCalificacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CargarCalificacion.Location = New System.Drawing.Point(19, 34)
        Me.btn_CargarCalificacion.Name = "btn_CargarCalificacion"
        Me.btn_CargarCalificacion.Size = New System.Drawing.Size(57, 23)
        Me.btn_CargarCalificacion.TabIndex = 0
        Me.btn_CargarCalificacion.Text = "Cargar Calificación"
        Me.btn_CargarCalificacion.UseVisualStyleBackColor = True
        Me.btn_CargarCalificacion.Visible = False
        '
        'txt_CicloEscolar
        '
        Me.txt_CicloEscolar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_CicloEscolar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_CicloEscolar.Location = New System.Drawing.Point(579, 31)
        Me.txt_CicloEscolar.Name = "txt_CicloEscolar"
        Me.txt_CicloEscolar.ReadOnly = True
        Me.txt_CicloEscolar.Size = New System.Drawing.Size(353, 22)
        Me.txt_CicloEscolar.TabIndex = 32
        '
        'OpenFileTXT
        '
        Me.OpenFileTXT.DefaultExt = "*.imp"
        Me.OpenFileTXT.Filter = "Importar BradaDex|*.imp"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "*.imp"
        Me.SaveFileDialog1.Filter = "Importar BradaDex|*.imp"
        '
        'txt_InformacionImp
        '
        Me.txt_InformacionImp.Location = New System.Drawing.Point(128, 155)
        Me.txt_InformacionImp.Name = "txt_InformacionImp"
        Me.txt_InformacionImp.Size = New System.Drawing.Size(838, 20)
        Me.txt_InformacionImp.TabIndex = 38
        Me.txt_InformacionImp.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem, Me.MN_import, Me.MN_About, Me.CambiarFechasToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1262, 24)
        Me.MenuStrip1.TabIndex = 39
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArchivoToolStripMenuItem
        '
        Me.ArchivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MN_Salir})
        Me.ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        Me.ArchivoToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.ArchivoToolStripMenuItem.Text = "&Archivo"
        '
        'MN_Salir
        '
        Me.MN_Salir.Name = "MN_Salir"
        Me.MN_Salir.Size = New System.Drawing.Size(96, 22)
        Me.MN_Salir.Text = "&Salir"
        '
        'MN_import
        '
        Me.MN_import.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn_Importar1, Me.mn_Import_1, Me.mn_importar2, Me.mn_Import_2, Me.mn_importar3, Me.mn_importar1y2, Me.mn_importar1al3})
        Me.MN_import.Name = "MN_import"
        Me.MN_import.Size = New System.Drawing.Size(65, 20)
        Me.MN_import.Text = "Importar"
        '
        'mn_Importar1
        '
        Me.mn_Importar1.Name = "mn_Importar1"
        Me.mn_Importar1.Size = New System.Drawing.Size(167, 22)
        Me.mn_Importar1.Text = "Importar Parcial1"
        Me.mn_Importar1.Visible = False
        '
        'mn_Import_1
        '
        Me.mn_Import_1.Name = "mn_Import_1"
        Me.mn_Import_1.Size = New System.Drawing.Size(167, 22)
        Me.mn_Import_1.Text = "Importar Parcial 1"
        Me.mn_Import_1.Visible = False
        '
        'mn_importar2
        '
        Me.mn_importar2.Name = "mn_importar2"
        Me.mn_importar2.Size = New System.Drawing.Size(167, 22)
        Me.mn_importar2.Text = "Importar Parcial2"
        Me.mn_importar2.Visible = False
        '
        'mn_Import_2
        '
        Me.mn_Import_2.Name = "mn_Import_2"
        Me.mn_Import_2.Size = New System.Drawing.Size(167, 22)
        Me.mn_Import_2.Text = "Importar Parcial 2"
        Me.mn_Import_2.Visible = False
        '
        'mn_importar3
        '
        Me.mn_importar3.Name = "mn_importar3"
        Me.mn_importar3.Size = New System.Drawing.Size(167, 22)
        Me.mn_importar3.Text = "Importar Parcial3"
        Me.mn_importar3.Visible = False
        '
        'mn_importar1y2
        '
        Me.mn_importar1y2.Name = "mn_importar1y2"
        Me.mn_importar1y2.Size = New System.Drawing.Size(167, 22)
        Me.mn_importar1y2.Text = "Parcial 1 y 2"
        Me.mn_importar1y2.Visible = False
        '
        'mn_importar1al3
        '
        Me.mn_importar1al3.Name = "mn_importar1al3"
        Me.mn_importar1al3.Size = New System.Drawing.Size(167, 22)
        Me.mn_importar1al3.Text = "Parcial 1 al 3"
        Me.mn_importar1al3.Visible = False
        '
        'MN_About
        '
        Me.MN_About.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn_fechas})
        Me.MN_About.Name = "MN_About"
        Me.MN_About.Size = New System.Drawing.Size(77, 20)
        Me.MN_About.Text = "Acerca de.."
        '
        'mn_fechas
        '
        Me.mn_fechas.Name = "mn_fechas"
        Me.mn_fechas.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.F11), System.Windows.Forms.Keys)
        Me.mn_fechas.Size = New System.Drawing.Size(185, 22)
        Me.mn_fechas.Text = "Fechas"
        Me.mn_fechas.Visible = False
        '
        'CambiarFechasToolStripMenuItem
        '
        Me.CambiarFechasToolStripMenuItem.Name = "CambiarFechasToolStripMenuItem"
        Me.CambiarFechasToolStripMenuItem.Size = New System.Drawing.Size(103, 20)
        Me.CambiarFechasToolStripMenuItem.Text = "Cambiar Fechas"
        Me.CambiarFechasToolStripMenuItem.Visible = False
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.DefaultExt = "*.imp2"
        Me.SaveFileDialog2.Filter = "Importar BradaDex|*.imp2"
        '
        'OpenFileTXT2
        '
        Me.OpenFileTXT2.DefaultExt = "*.imp2"
        Me.OpenFileTXT2.Filter = "Importar BradaDex|*.imp2"
        '
        'SaveFileDialog3
        '
        Me.SaveFileDialog3.DefaultExt = "*.imp3"
        Me.SaveFileDialog3.Filter = "Importar BradaDex|*.imp3"
        '
        'OpenFileTXT3
        '
        Me.OpenFileTXT3.DefaultExt = "*.imp3"
        Me.OpenFileTXT3.Filter = "Importar BradaDex|*.imp3"
        '
        'SaveFileDialog4
        '
        Me.SaveFileDialog4.DefaultExt = "*.docx"
        Me.SaveFileDialog4.Filter = "Formato de Word 2007 - 2013|*.docx|Formato Word 97 - 2003|*.doc|Formato Texto|*.t" & _
            "xt"
        '
        'TODOSBindingSource
        '
        Me.TODOSBindingSource.DataMember = "TODOS"
        '
        'AlumnosTableAdapter
        '
        Me.AlumnosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AlumnosTableAdapter = Me.AlumnosTableAdapter
        Me.TableAdapterManager.AsistenciasTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Fecha_ParcialesTableAdapter = Nothing
        Me.TableAdapterManager.Maestros_I_SemestreTableAdapter = Nothing
        Me.TableAdapterManager.Maestros_III_SemestreTableAdapter = Nothing
        Me.TableAdapterManager.Maestros_V_SemestreTableAdapter = Nothing
        Me.TableAdapterManager.TODOSTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = CalificacionMaestros.mtDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Maestros_I_SemestreTableAdapter
        '
        Me.Maestros_I_SemestreTableAdapter.ClearBeforeFill = True
        '
        'Maestros_III_SemestreTableAdapter
        '
        Me.Maestros_III_SemestreTableAdapter.ClearBeforeFill = True
        '
        'Maestros_V_SemestreTableAdapter
        '
        Me.Maestros_V_SemestreTableAdapter.ClearBeforeFill = True
        '
        'Fecha_ParcialesTableAdapter
        '
        Me.Fecha_ParcialesTableAdapter.ClearBeforeFill = True
        '
        'AsistenciasTableAdapter
        '
        Me.AsistenciasTableAdapter.ClearBeforeFill = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.InitialImage = CType(resources.GetObject("PictureBox4.InitialImage"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(1036, 744)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(176, 210)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 149
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(206, 337)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(79, 57)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 150
        Me.PictureBox5.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1262, 741)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.txt_InformacionImp)
        Me.Controls.Add(Me.txt_CicloEscolar)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txt_Parciales)
        Me.Controls.Add(Me.lbl_Fecha)
        Me.Controls.Add(Me.txt_Turno)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cbo_MATERIA)
        Me.Controls.Add(Me.cbo_Docente)
        Me.Controls.Add(Me.txt_CARRERA)
        Me.Controls.Add(Me.cbo_GRUPO)
        Me.Controls.Add(Me.cbo_SEMESTRE)
        Me.Controls.Add(Me.TB_LISTAS)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(1278, 726)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Control Calificaciones Nuevo Modelo Educativo 2017"
        Me.TB_LISTAS.ResumeLayout(False)
        Me.T_Calificaciones.ResumeLayout(False)
        CType(Me.DGV_CALIFICACIONALUMNOS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T_Alumnos.ResumeLayout(False)
        CType(Me.AlumnosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlumnosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MtDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T_1SEMESTRE.ResumeLayout(False)
        CType(Me.Maestros_I_SemestreDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maestros_I_SemestreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T_3SEMESTRE.ResumeLayout(False)
        CType(Me.Maestros_III_SemestreDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maestros_III_SemestreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T_VSEMESTRE.ResumeLayout(False)
        CType(Me.Maestros_V_SemestreDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maestros_V_SemestreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TB_Combobox.ResumeLayout(False)
        Me.TB_Combobox.PerformLayout()
        Me.F_Parciales.ResumeLayout(False)
        CType(Me.Fecha_ParcialesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_ParcialesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Assist.ResumeLayout(False)
        CType(Me.AsistenciasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AsistenciasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ImpParcial1.ResumeLayout(False)
        CType(Me.DGV_Parcial1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ImpParcial2.ResumeLayout(False)
        CType(Me.DGV_Parcial2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ImpParcial3.ResumeLayout(False)
        CType(Me.DGV_Parcial3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.TODOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TB_LISTAS As System.Windows.Forms.TabControl
    Friend WithEvents T_Calificaciones As System.Windows.Forms.TabPage
    Friend WithEvents Num2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumControl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Alumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Parcial1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Asistencia1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Parcial2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Asistencia2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Parcial3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Asistencia3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PromedioGral As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AsistenciaGral As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tasistencias As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T_Alumnos As System.Windows.Forms.TabPage
    Friend WithEvents AlumnosDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Turno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AlumnosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MtDataSet As CalificacionMaestros.mtDataSet
    Friend WithEvents T_1SEMESTRE As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Maestros_I_SemestreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_3SEMESTRE As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Maestros_III_SemestreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_VSEMESTRE As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Maestros_V_SemestreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TB_Combobox As System.Windows.Forms.TabPage
    Friend WithEvents cbo_FiltroDocente2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cbo_FiltroMateria2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_filtroMateria As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cbo_FiltroGrupo As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FiltroDocente As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cbo_TurnoAV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_PAsistenciaAV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_PCalificacionAV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FTParcialAV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Asistencia3AV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_TParcialAV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FSParcialAV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Asistencia2AV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_SParcialAV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FPParcialAV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Asistencia1AV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_PParcialAV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_MateriaAV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_MaestroAV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_GrupoAV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_SemestreAV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_NomAlumnoAV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_MatriculaAV As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_NumAV As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cbo_TurnoAI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_PAsistenciaAI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_PCalificacionAI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FTParcialAI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Asistencia3AI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_TParcialAI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FSParcialAI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Asistencia2AI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_SParcialAI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FPParcialAI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Asistencia1AI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_PParcialAI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_MateriaAI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_MaestroAI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_GrupoAI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_SemestreAI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_NomAlumnoAI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_MatriculaAI As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_NumAI As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cbo_TurnoAIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_PAsistenciaAIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_PCalificacionAIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FTParcialAIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Asistencia3AIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_TParcialAIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FSParcialAIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Asistencia2AIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_SParcialAIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FPParcialAIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Asistencia1AIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_PParcialAIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_MateriaAIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_MaestroAIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_GrupoAIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_SemestreAIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_NomAlumnoAIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_MatriculaAIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_NumAIII As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_TurnoA As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_GrupoA As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_SemestreA As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_GeneracionA As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_NomAlumnoA As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_MatriculaA As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_NumA As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents F_Parciales As System.Windows.Forms.TabPage
    Friend WithEvents Fecha_ParcialesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fecha_ParcialesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Assist As System.Windows.Forms.TabPage
    Friend WithEvents AsistenciasDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Maestro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Contraseña As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Folio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AsistenciasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImpParcial1 As System.Windows.Forms.TabPage
    Friend WithEvents DGV_Parcial1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImpParcial2 As System.Windows.Forms.TabPage
    Friend WithEvents DGV_Parcial2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImpParcial3 As System.Windows.Forms.TabPage
    Friend WithEvents DGV_Parcial3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbo_SEMESTRE As System.Windows.Forms.ComboBox
    Friend WithEvents txt_CARRERA As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txt_Turno As System.Windows.Forms.TextBox
    Friend WithEvents txt_Parciales As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_ImpFormato As System.Windows.Forms.Button
    Friend WithEvents lbl_Lineas As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents txt_asistencia3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_asistencia2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_asistencia1 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents chk_ExportarT As System.Windows.Forms.CheckBox
    Friend WithEvents txt_AsistenciaGral As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents chk_Guardar As System.Windows.Forms.CheckBox
    Friend WithEvents txt_AsistenciaGC As System.Windows.Forms.TextBox
    Friend WithEvents txt_PromedioGC As System.Windows.Forms.TextBox
    Friend WithEvents txt_ATParcialC As System.Windows.Forms.TextBox
    Friend WithEvents txt_TParcialC As System.Windows.Forms.TextBox
    Friend WithEvents txt_ASParcialC As System.Windows.Forms.TextBox
    Friend WithEvents txt_SParcialC As System.Windows.Forms.TextBox
    Friend WithEvents txt_APParcialC As System.Windows.Forms.TextBox
    Friend WithEvents txt_PParcialC As System.Windows.Forms.TextBox
    Friend WithEvents txt_NombreC As System.Windows.Forms.TextBox
    Friend WithEvents txt_NControlC As System.Windows.Forms.TextBox
    Friend WithEvents btn_Seleccionar As System.Windows.Forms.Button
    Friend WithEvents btn_Exportar As System.Windows.Forms.Button
    Friend WithEvents txt_NumC As System.Windows.Forms.TextBox
    Friend WithEvents chk_Mostrar As System.Windows.Forms.CheckBox
    Friend WithEvents cbo_NombreC As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_NControlC As System.Windows.Forms.ComboBox
    Friend WithEvents btn_CANCELAR As System.Windows.Forms.Button
    Friend WithEvents btn_CargarCalificacion As System.Windows.Forms.Button
    Friend WithEvents txt_CicloEscolar As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents txt_InformacionImp As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ArchivoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MN_Salir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MN_import As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn_Importar1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn_Import_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn_importar2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn_Import_2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn_importar3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn_importar1y2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn_importar1al3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MN_About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn_fechas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CambiarFechasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileTXT2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog3 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileTXT3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog4 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TODOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AlumnosTableAdapter As CalificacionMaestros.mtDataSetTableAdapters.AlumnosTableAdapter
    Friend WithEvents TableAdapterManager As CalificacionMaestros.mtDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Maestros_I_SemestreTableAdapter As CalificacionMaestros.mtDataSetTableAdapters.Maestros_I_SemestreTableAdapter
    Friend WithEvents Maestros_III_SemestreTableAdapter As CalificacionMaestros.mtDataSetTableAdapters.Maestros_III_SemestreTableAdapter
    Friend WithEvents Maestros_V_SemestreTableAdapter As CalificacionMaestros.mtDataSetTableAdapters.Maestros_V_SemestreTableAdapter
    Friend WithEvents Fecha_ParcialesTableAdapter As CalificacionMaestros.mtDataSetTableAdapters.Fecha_ParcialesTableAdapter
    Friend WithEvents AsistenciasTableAdapter As CalificacionMaestros.mtDataSetTableAdapters.AsistenciasTableAdapter
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
End Class
