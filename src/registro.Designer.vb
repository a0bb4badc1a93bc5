<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class registro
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(registro))
        Me.email = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.nserie = New System.Windows.Forms.TextBox()
        Me.nmaquina = New System.Windows.Forms.TextBox()
        Me.registradoa = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.anmaquina = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.version = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'email
        '
        Me.email.Location = New System.Drawing.Point(99, 304)
        Me.email.Name = "email"
        Me.email.Size = New System.Drawing.Size(293, 20)
        Me.email.TabIndex = 143
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.DarkRed
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(98, 288)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(297, 15)
        Me.Label5.TabIndex = 142
        Me.Label5.Text = "Email:"
        '
        'nserie
        '
        Me.nserie.Location = New System.Drawing.Point(99, 433)
        Me.nserie.Name = "nserie"
        Me.nserie.Size = New System.Drawing.Size(294, 20)
        Me.nserie.TabIndex = 141
        '
        'nmaquina
        '
        Me.nmaquina.Location = New System.Drawing.Point(99, 390)
        Me.nmaquina.Name = "nmaquina"
        Me.nmaquina.Size = New System.Drawing.Size(294, 20)
        Me.nmaquina.TabIndex = 140
        '
        'registradoa
        '
        Me.registradoa.Location = New System.Drawing.Point(99, 347)
        Me.registradoa.Name = "registradoa"
        Me.registradoa.Size = New System.Drawing.Size(293, 20)
        Me.registradoa.TabIndex = 139
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.DarkRed
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(98, 417)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(296, 15)
        Me.Label6.TabIndex = 138
        Me.Label6.Text = "Numero de Serie"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.DarkRed
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(98, 374)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(297, 15)
        Me.Label7.TabIndex = 137
        Me.Label7.Text = "Numero de Maquina"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.DarkRed
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(97, 331)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(297, 15)
        Me.Label11.TabIndex = 136
        Me.Label11.Text = "Registrado a:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(177, 114)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(237, 55)
        Me.Label8.TabIndex = 132
        Me.Label8.Text = "CALRAZO-Ges"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(213, 169)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(161, 13)
        Me.Label10.TabIndex = 131
        Me.Label10.Text = "Gestion de Lectores CALRAZO13Mv2"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(99, 477)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(70, 35)
        Me.Button3.TabIndex = 130
        Me.Button3.Text = "Version de Prueba"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'anmaquina
        '
        Me.anmaquina.AutoSize = True
        Me.anmaquina.Location = New System.Drawing.Point(109, 188)
        Me.anmaquina.Name = "anmaquina"
        Me.anmaquina.Size = New System.Drawing.Size(39, 13)
        Me.anmaquina.TabIndex = 129
        Me.anmaquina.Text = "Label8"
        Me.anmaquina.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(322, 477)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(70, 35)
        Me.Button2.TabIndex = 128
        Me.Button2.Text = "Salir"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(216, 477)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 35)
        Me.Button1.TabIndex = 127
        Me.Button1.Text = "Activar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(92, 521)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(300, 12)
        Me.Label4.TabIndex = 126
        Me.Label4.Text = "Todos los Derechos Registrados por VelneNix Biometria  ©  2008 - 2017"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(154, 242)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 26)
        Me.Label3.TabIndex = 125
        Me.Label3.Text = "     Es preciso ponerse en contacto con " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VelneNix para obtener el numero de Serie"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(141, 227)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(222, 15)
        Me.Label2.TabIndex = 124
        Me.Label2.Text = "CALRAZO-Ges aun no ha sido Activado"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(116, 123)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 123
        Me.Label9.Text = "Label9"
        Me.Label9.Visible = False
        '
        'version
        '
        Me.version.AutoSize = True
        Me.version.BackColor = System.Drawing.Color.Transparent
        Me.version.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.version.Location = New System.Drawing.Point(302, 185)
        Me.version.Name = "version"
        Me.version.Size = New System.Drawing.Size(42, 13)
        Me.version.TabIndex = 122
        Me.version.Text = "Version"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(254, 185)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 121
        Me.Label1.Text = "Version"
        '
        'registro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(426, 556)
        Me.Controls.Add(Me.email)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.nserie)
        Me.Controls.Add(Me.nmaquina)
        Me.Controls.Add(Me.registradoa)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.anmaquina)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.version)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "registro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "registro"
        Me.TransparencyKey = System.Drawing.Color.DimGray
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents email As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents nserie As System.Windows.Forms.TextBox
    Friend WithEvents nmaquina As System.Windows.Forms.TextBox
    Friend WithEvents registradoa As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents anmaquina As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents version As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
