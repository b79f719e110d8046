<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fechas_Calificacion
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fechas_Calificacion))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_Password = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btn_Guardar = New System.Windows.Forms.Button()
        Me.Fecha_ParcialesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fecha_ParcialesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MtDataSet = New CalificacionMaestros.mtDataSet()
        Me.txt_FParcial3 = New System.Windows.Forms.TextBox()
        Me.txt_FParcial2 = New System.Windows.Forms.TextBox()
        Me.txt_FParcial1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btn_Cancelar = New System.Windows.Forms.Button()
        Me.Fecha_ParcialesTableAdapter = New CalificacionMaestros.mtDataSetTableAdapters.Fecha_ParcialesTableAdapter()
        Me.TableAdapterManager = New CalificacionMaestros.mtDataSetTableAdapters.TableAdapterManager()
        Me.txt_FParcial1_2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_FParcial2_1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_FParcial3_1 = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Fecha_ParcialesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_ParcialesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MtDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(283, 184)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Password"
        '
        'txt_Password
        '
        Me.txt_Password.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Password.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txt_Password.Location = New System.Drawing.Point(155, 223)
        Me.txt_Password.Name = "txt_Password"
        Me.txt_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txt_Password.Size = New System.Drawing.Size(372, 29)
        Me.txt_Password.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt_FParcial3_1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txt_FParcial2_1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txt_FParcial1_2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.btn_Guardar)
        Me.GroupBox1.Controls.Add(Me.Fecha_ParcialesDataGridView)
        Me.GroupBox1.Controls.Add(Me.txt_FParcial3)
        Me.GroupBox1.Controls.Add(Me.txt_FParcial2)
        Me.GroupBox1.Controls.Add(Me.txt_FParcial1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.btn_Cancelar)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(644, 406)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fechas para Examenes"
        Me.GroupBox1.Visible = False
        '
        'btn_Guardar
        '
        Me.btn_Guardar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Guardar.Location = New System.Drawing.Point(113, 307)
        Me.btn_Guardar.Name = "btn_Guardar"
        Me.btn_Guardar.Size = New System.Drawing.Size(199, 49)
        Me.btn_Guardar.TabIndex = 6
        Me.btn_Guardar.Text = "Guardar"
        Me.btn_Guardar.UseVisualStyleBackColor = True
        '
        'Fecha_ParcialesDataGridView
        '
        Me.Fecha_ParcialesDataGridView.AutoGenerateColumns = False
        Me.Fecha_ParcialesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Fecha_ParcialesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.Fecha_ParcialesDataGridView.DataSource = Me.Fecha_ParcialesBindingSource
        Me.Fecha_ParcialesDataGridView.Location = New System.Drawing.Point(6, 180)
        Me.Fecha_ParcialesDataGridView.Name = "Fecha_ParcialesDataGridView"
        Me.Fecha_ParcialesDataGridView.Size = New System.Drawing.Size(134, 220)
        Me.Fecha_ParcialesDataGridView.TabIndex = 13
        Me.Fecha_ParcialesDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Fecha Parcial 1"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Fecha Parcial 1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Fecha Parcial 2"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Fecha Parcial 2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Fecha Parcial 3"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Fecha Parcial 3"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Num"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Num"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'Fecha_ParcialesBindingSource
        '
        Me.Fecha_ParcialesBindingSource.DataMember = "Fecha Parciales"
        Me.Fecha_ParcialesBindingSource.DataSource = Me.MtDataSet
        '
        'MtDataSet
        '
        Me.MtDataSet.DataSetName = "mtDataSet"
        Me.MtDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txt_FParcial3
        '
        Me.txt_FParcial3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_FParcial3.Location = New System.Drawing.Point(258, 215)
        Me.txt_FParcial3.Name = "txt_FParcial3"
        Me.txt_FParcial3.Size = New System.Drawing.Size(316, 35)
        Me.txt_FParcial3.TabIndex = 13
        '
        'txt_FParcial2
        '
        Me.txt_FParcial2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_FParcial2.Location = New System.Drawing.Point(258, 126)
        Me.txt_FParcial2.Name = "txt_FParcial2"
        Me.txt_FParcial2.Size = New System.Drawing.Size(316, 35)
        Me.txt_FParcial2.TabIndex = 12
        '
        'txt_FParcial1
        '
        Me.txt_FParcial1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_FParcial1.Location = New System.Drawing.Point(258, 41)
        Me.txt_FParcial1.Name = "txt_FParcial1"
        Me.txt_FParcial1.Size = New System.Drawing.Size(316, 35)
        Me.txt_FParcial1.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(49, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(203, 29)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "F. Parcial 1 de 1"
        '
        'btn_Cancelar
        '
        Me.btn_Cancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cancelar.Location = New System.Drawing.Point(331, 307)
        Me.btn_Cancelar.Name = "btn_Cancelar"
        Me.btn_Cancelar.Size = New System.Drawing.Size(199, 49)
        Me.btn_Cancelar.TabIndex = 7
        Me.btn_Cancelar.Text = "Cancelar"
        Me.btn_Cancelar.UseVisualStyleBackColor = True
        '
        'Fecha_ParcialesTableAdapter
        '
        Me.Fecha_ParcialesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AlumnosTableAdapter = Nothing
        Me.TableAdapterManager.AsistenciasTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Fecha_ParcialesTableAdapter = Me.Fecha_ParcialesTableAdapter
        Me.TableAdapterManager.Maestros_I_SemestreTableAdapter = Nothing
        Me.TableAdapterManager.Maestros_III_SemestreTableAdapter = Nothing
        Me.TableAdapterManager.Maestros_V_SemestreTableAdapter = Nothing
        Me.TableAdapterManager.TODOSTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = CalificacionMaestros.mtDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'txt_FParcial1_2
        '
        Me.txt_FParcial1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_FParcial1_2.Location = New System.Drawing.Point(258, 85)
        Me.txt_FParcial1_2.Name = "txt_FParcial1_2"
        Me.txt_FParcial1_2.Size = New System.Drawing.Size(316, 35)
        Me.txt_FParcial1_2.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(49, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(203, 29)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "F. Parcial 1 de 2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(49, 173)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(203, 29)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "F. Parcial 2 de 2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(49, 129)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(203, 29)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "F. Parcial 2 de 1"
        '
        'txt_FParcial2_1
        '
        Me.txt_FParcial2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_FParcial2_1.Location = New System.Drawing.Point(258, 170)
        Me.txt_FParcial2_1.Name = "txt_FParcial2_1"
        Me.txt_FParcial2_1.Size = New System.Drawing.Size(316, 35)
        Me.txt_FParcial2_1.TabIndex = 18
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(49, 259)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(203, 29)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "F. Parcial 3 de 2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(49, 215)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(203, 29)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "F. Parcial 3 de 1"
        '
        'txt_FParcial3_1
        '
        Me.txt_FParcial3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_FParcial3_1.Location = New System.Drawing.Point(258, 256)
        Me.txt_FParcial3_1.Name = "txt_FParcial3_1"
        Me.txt_FParcial3_1.Size = New System.Drawing.Size(316, 35)
        Me.txt_FParcial3_1.TabIndex = 21
        '
        'Fechas_Calificacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(667, 494)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txt_Password)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(683, 533)
        Me.MinimumSize = New System.Drawing.Size(683, 533)
        Me.Name = "Fechas_Calificacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fechas Calificacion"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Fecha_ParcialesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_ParcialesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MtDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_Password As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Cancelar As System.Windows.Forms.Button
    Friend WithEvents btn_Guardar As System.Windows.Forms.Button
    Friend WithEvents txt_FParcial3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_FParcial2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_FParcial1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MtDataSet As CalificacionMaestros.mtDataSet
    Friend WithEvents Fecha_ParcialesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fecha_ParcialesTableAdapter As CalificacionMaestros.mtDataSetTableAdapters.Fecha_ParcialesTableAdapter
    Friend WithEvents TableAdapterManager As CalificacionMaestros.mtDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Fecha_ParcialesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt_FParcial3_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_FParcial2_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_FParcial1_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
