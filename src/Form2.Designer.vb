<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificato in Progettazione Windows Form.  
    'Non modificarlo nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RADSfondo2 = New System.Windows.Forms.RadioButton
        Me.RADSfondo1 = New System.Windows.Forms.RadioButton
        Me.LBLPareti = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.LBLSfondo = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.RADBack3 = New System.Windows.Forms.RadioButton
        Me.RADBack2 = New System.Windows.Forms.RadioButton
        Me.RADBack1 = New System.Windows.Forms.RadioButton
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RADSfondo2)
        Me.Panel1.Controls.Add(Me.RADSfondo1)
        Me.Panel1.Location = New System.Drawing.Point(9, 103)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(180, 44)
        Me.Panel1.TabIndex = 0
        '
        'RADSfondo2
        '
        Me.RADSfondo2.AutoSize = True
        Me.RADSfondo2.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RADSfondo2.Location = New System.Drawing.Point(85, 14)
        Me.RADSfondo2.Name = "RADSfondo2"
        Me.RADSfondo2.Size = New System.Drawing.Size(91, 19)
        Me.RADSfondo2.TabIndex = 1
        Me.RADSfondo2.TabStop = True
        Me.RADSfondo2.Text = "Senza muri"
        Me.RADSfondo2.UseVisualStyleBackColor = True
        '
        'RADSfondo1
        '
        Me.RADSfondo1.AutoSize = True
        Me.RADSfondo1.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RADSfondo1.Location = New System.Drawing.Point(3, 14)
        Me.RADSfondo1.Name = "RADSfondo1"
        Me.RADSfondo1.Size = New System.Drawing.Size(81, 19)
        Me.RADSfondo1.TabIndex = 0
        Me.RADSfondo1.TabStop = True
        Me.RADSfondo1.Text = "Con Muro"
        Me.RADSfondo1.UseVisualStyleBackColor = True
        '
        'LBLPareti
        '
        Me.LBLPareti.AutoSize = True
        Me.LBLPareti.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLPareti.Location = New System.Drawing.Point(9, 84)
        Me.LBLPareti.Name = "LBLPareti"
        Me.LBLPareti.Size = New System.Drawing.Size(56, 16)
        Me.LBLPareti.TabIndex = 1
        Me.LBLPareti.Text = "Pareti:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(9, 168)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(77, 28)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LBLSfondo
        '
        Me.LBLSfondo.AutoSize = True
        Me.LBLSfondo.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLSfondo.Location = New System.Drawing.Point(9, 9)
        Me.LBLSfondo.Name = "LBLSfondo"
        Me.LBLSfondo.Size = New System.Drawing.Size(63, 16)
        Me.LBLSfondo.TabIndex = 4
        Me.LBLSfondo.Text = "Sfondo:"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RADBack3)
        Me.Panel2.Controls.Add(Me.RADBack2)
        Me.Panel2.Controls.Add(Me.RADBack1)
        Me.Panel2.Location = New System.Drawing.Point(9, 28)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(247, 44)
        Me.Panel2.TabIndex = 3
        '
        'RADBack3
        '
        Me.RADBack3.AutoSize = True
        Me.RADBack3.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RADBack3.Location = New System.Drawing.Point(167, 14)
        Me.RADBack3.Name = "RADBack3"
        Me.RADBack3.Size = New System.Drawing.Size(79, 19)
        Me.RADBack3.TabIndex = 5
        Me.RADBack3.TabStop = True
        Me.RADBack3.Text = "Labirinto"
        Me.RADBack3.UseVisualStyleBackColor = True
        '
        'RADBack2
        '
        Me.RADBack2.AutoSize = True
        Me.RADBack2.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RADBack2.Location = New System.Drawing.Point(85, 14)
        Me.RADBack2.Name = "RADBack2"
        Me.RADBack2.Size = New System.Drawing.Size(62, 19)
        Me.RADBack2.TabIndex = 1
        Me.RADBack2.TabStop = True
        Me.RADBack2.Text = "Fiume"
        Me.RADBack2.UseVisualStyleBackColor = True
        '
        'RADBack1
        '
        Me.RADBack1.AutoSize = True
        Me.RADBack1.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RADBack1.Location = New System.Drawing.Point(3, 14)
        Me.RADBack1.Name = "RADBack1"
        Me.RADBack1.Size = New System.Drawing.Size(56, 19)
        Me.RADBack1.TabIndex = 0
        Me.RADBack1.TabStop = True
        Me.RADBack1.Text = "Prato"
        Me.RADBack1.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(262, 208)
        Me.Controls.Add(Me.LBLSfondo)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LBLPareti)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form2"
        Me.Text = "Opzioni"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RADSfondo1 As System.Windows.Forms.RadioButton
    Friend WithEvents LBLPareti As System.Windows.Forms.Label
    Friend WithEvents RADSfondo2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LBLSfondo As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RADBack3 As System.Windows.Forms.RadioButton
    Friend WithEvents RADBack2 As System.Windows.Forms.RadioButton
    Friend WithEvents RADBack1 As System.Windows.Forms.RadioButton
End Class
