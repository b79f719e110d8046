<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Configuracion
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Inf_General = New System.Windows.Forms.TabPage()
        Me.Import = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_asistencia_1 = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.Import.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Inf_General)
        Me.TabControl1.Controls.Add(Me.Import)
        Me.TabControl1.Location = New System.Drawing.Point(2, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(697, 582)
        Me.TabControl1.TabIndex = 0
        '
        'Inf_General
        '
        Me.Inf_General.Location = New System.Drawing.Point(4, 22)
        Me.Inf_General.Name = "Inf_General"
        Me.Inf_General.Padding = New System.Windows.Forms.Padding(3)
        Me.Inf_General.Size = New System.Drawing.Size(689, 556)
        Me.Inf_General.TabIndex = 0
        Me.Inf_General.Text = "Información General"
        Me.Inf_General.UseVisualStyleBackColor = True
        '
        'Import
        '
        Me.Import.Controls.Add(Me.txt_asistencia_1)
        Me.Import.Controls.Add(Me.Label1)
        Me.Import.Location = New System.Drawing.Point(4, 22)
        Me.Import.Name = "Import"
        Me.Import.Padding = New System.Windows.Forms.Padding(3)
        Me.Import.Size = New System.Drawing.Size(689, 556)
        Me.Import.TabIndex = 1
        Me.Import.Text = "Importar"
        Me.Import.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(203, 132)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(183, 37)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Asistencia:"
        '
        'txt_asistencia_1
        '
        Me.txt_asistencia_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_asistencia_1.Location = New System.Drawing.Point(303, 190)
        Me.txt_asistencia_1.MaxLength = 2
        Me.txt_asistencia_1.Name = "txt_asistencia_1"
        Me.txt_asistencia_1.Size = New System.Drawing.Size(100, 49)
        Me.txt_asistencia_1.TabIndex = 1
        '
        'Configuracion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(702, 589)
        Me.Controls.Add(Me.TabControl1)
        Me.MaximumSize = New System.Drawing.Size(718, 628)
        Me.MinimumSize = New System.Drawing.Size(718, 628)
        Me.Name = "Configuracion"
        Me.Text = "Configuración"
        Me.TabControl1.ResumeLayout(False)
        Me.Import.ResumeLayout(False)
        Me.Import.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Inf_General As System.Windows.Forms.TabPage
    Friend WithEvents Import As System.Windows.Forms.TabPage
    Friend WithEvents txt_asistencia_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
