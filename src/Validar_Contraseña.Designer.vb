<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Validar_Contraseña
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
        Me.lbl_docente = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_Grupo = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_Contraseña = New System.Windows.Forms.TextBox()
        Me.btn_aceptar = New System.Windows.Forms.Button()
        Me.btn_Cancelar = New System.Windows.Forms.Button()
        Me.cbo_gpo = New System.Windows.Forms.ComboBox()
        Me.cbo_docente = New System.Windows.Forms.ComboBox()
        Me.cbo_contraseña = New System.Windows.Forms.ComboBox()
        Me.lbl_intentos = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl_docente
        '
        Me.lbl_docente.AutoSize = True
        Me.lbl_docente.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_docente.Location = New System.Drawing.Point(90, 131)
        Me.lbl_docente.Name = "lbl_docente"
        Me.lbl_docente.Size = New System.Drawing.Size(139, 33)
        Me.lbl_docente.TabIndex = 0
        Me.lbl_docente.Text = "Docente."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(92, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(210, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Nombre del Docente:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(92, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Grupo:"
        '
        'lbl_Grupo
        '
        Me.lbl_Grupo.AutoSize = True
        Me.lbl_Grupo.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Grupo.Location = New System.Drawing.Point(90, 72)
        Me.lbl_Grupo.Name = "lbl_Grupo"
        Me.lbl_Grupo.Size = New System.Drawing.Size(82, 33)
        Me.lbl_Grupo.TabIndex = 5
        Me.lbl_Grupo.Text = "Gpo."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(92, 164)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(122, 24)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Contraseña:"
        '
        'txt_Contraseña
        '
        Me.txt_Contraseña.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Contraseña.ForeColor = System.Drawing.Color.Maroon
        Me.txt_Contraseña.Location = New System.Drawing.Point(91, 191)
        Me.txt_Contraseña.Name = "txt_Contraseña"
        Me.txt_Contraseña.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txt_Contraseña.Size = New System.Drawing.Size(635, 29)
        Me.txt_Contraseña.TabIndex = 8
        '
        'btn_aceptar
        '
        Me.btn_aceptar.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_aceptar.Location = New System.Drawing.Point(91, 240)
        Me.btn_aceptar.Name = "btn_aceptar"
        Me.btn_aceptar.Size = New System.Drawing.Size(278, 53)
        Me.btn_aceptar.TabIndex = 9
        Me.btn_aceptar.Text = "Aceptar"
        Me.btn_aceptar.UseVisualStyleBackColor = True
        '
        'btn_Cancelar
        '
        Me.btn_Cancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cancelar.Location = New System.Drawing.Point(443, 240)
        Me.btn_Cancelar.Name = "btn_Cancelar"
        Me.btn_Cancelar.Size = New System.Drawing.Size(278, 53)
        Me.btn_Cancelar.TabIndex = 10
        Me.btn_Cancelar.Text = "Cancelar"
        Me.btn_Cancelar.UseVisualStyleBackColor = True
        '
        'cbo_gpo
        '
        Me.cbo_gpo.FormattingEnabled = True
        Me.cbo_gpo.Location = New System.Drawing.Point(91, 323)
        Me.cbo_gpo.Name = "cbo_gpo"
        Me.cbo_gpo.Size = New System.Drawing.Size(121, 21)
        Me.cbo_gpo.TabIndex = 11
        Me.cbo_gpo.Visible = False
        '
        'cbo_docente
        '
        Me.cbo_docente.FormattingEnabled = True
        Me.cbo_docente.Location = New System.Drawing.Point(91, 350)
        Me.cbo_docente.Name = "cbo_docente"
        Me.cbo_docente.Size = New System.Drawing.Size(121, 21)
        Me.cbo_docente.TabIndex = 12
        Me.cbo_docente.Visible = False
        '
        'cbo_contraseña
        '
        Me.cbo_contraseña.FormattingEnabled = True
        Me.cbo_contraseña.Location = New System.Drawing.Point(93, 377)
        Me.cbo_contraseña.Name = "cbo_contraseña"
        Me.cbo_contraseña.Size = New System.Drawing.Size(121, 21)
        Me.cbo_contraseña.TabIndex = 13
        Me.cbo_contraseña.Visible = False
        '
        'lbl_intentos
        '
        Me.lbl_intentos.AutoSize = True
        Me.lbl_intentos.Location = New System.Drawing.Point(93, 224)
        Me.lbl_intentos.Name = "lbl_intentos"
        Me.lbl_intentos.Size = New System.Drawing.Size(0, 13)
        Me.lbl_intentos.TabIndex = 14
        '
        'Validar_Contraseña
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(836, 484)
        Me.Controls.Add(Me.lbl_intentos)
        Me.Controls.Add(Me.cbo_contraseña)
        Me.Controls.Add(Me.cbo_docente)
        Me.Controls.Add(Me.cbo_gpo)
        Me.Controls.Add(Me.btn_Cancelar)
        Me.Controls.Add(Me.btn_aceptar)
        Me.Controls.Add(Me.txt_Contraseña)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbl_Grupo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_docente)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximumSize = New System.Drawing.Size(836, 484)
        Me.MinimumSize = New System.Drawing.Size(836, 484)
        Me.Name = "Validar_Contraseña"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Validar Contraseña"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_docente As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Grupo As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_Contraseña As System.Windows.Forms.TextBox
    Friend WithEvents btn_aceptar As System.Windows.Forms.Button
    Friend WithEvents btn_Cancelar As System.Windows.Forms.Button
    Friend WithEvents cbo_gpo As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_docente As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_contraseña As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_intentos As System.Windows.Forms.Label
End Class
