<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class passo2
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
        Me.lblpasso2 = New System.Windows.Forms.Label
        Me.btnanterior2 = New System.Windows.Forms.Button
        Me.btnconcluir2 = New System.Windows.Forms.Button
        Me.btncancelar2 = New System.Windows.Forms.Button
        Me.lblso = New System.Windows.Forms.Label
        Me.btn32bits = New System.Windows.Forms.Button
        Me.btn64bits = New System.Windows.Forms.Button
        Me.lbllink = New System.Windows.Forms.Label
        Me.txtlink = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lblpasso2
        '
        Me.lblpasso2.AutoSize = True
        Me.lblpasso2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpasso2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.lblpasso2.Location = New System.Drawing.Point(40, 30)
        Me.lblpasso2.Name = "lblpasso2"
        Me.lblpasso2.Size = New System.Drawing.Size(195, 20)
        Me.lblpasso2.TabIndex = 3
        Me.lblpasso2.Text = "Escolha do Controlador"
        '
        'btnanterior2
        '
        Me.btnanterior2.BackColor = System.Drawing.Color.Transparent
        Me.btnanterior2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnanterior2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnanterior2.Location = New System.Drawing.Point(279, 302)
        Me.btnanterior2.Name = "btnanterior2"
        Me.btnanterior2.Size = New System.Drawing.Size(73, 27)
        Me.btnanterior2.TabIndex = 0
        Me.btnanterior2.Text = "<< Anterior"
        Me.btnanterior2.UseVisualStyleBackColor = False
        '
        'btnconcluir2
        '
        Me.btnconcluir2.BackColor = System.Drawing.Color.Transparent
        Me.btnconcluir2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnconcluir2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnconcluir2.Location = New System.Drawing.Point(365, 302)
        Me.btnconcluir2.Name = "btnconcluir2"
        Me.btnconcluir2.Size = New System.Drawing.Size(73, 27)
        Me.btnconcluir2.TabIndex = 1
        Me.btnconcluir2.Text = "Concluir"
        Me.btnconcluir2.UseVisualStyleBackColor = False
        '
        'btncancelar2
        '
        Me.btncancelar2.BackColor = System.Drawing.Color.Transparent
        Me.btncancelar2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btncancelar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncancelar2.Location = New System.Drawing.Point(451, 302)
        Me.btncancelar2.Name = "btncancelar2"
        Me.btncancelar2.Size = New System.Drawing.Size(73, 27)
        Me.btncancelar2.TabIndex = 2
        Me.btncancelar2.Text = "Cancelar"
        Me.btncancelar2.UseVisualStyleBackColor = False
        '
        'lblso
        '
        Me.lblso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblso.Location = New System.Drawing.Point(40, 82)
        Me.lblso.Name = "lblso"
        Me.lblso.Size = New System.Drawing.Size(484, 20)
        Me.lblso.TabIndex = 4
        Me.lblso.Text = "Sistema Operativo:"
        '
        'btn32bits
        '
        Me.btn32bits.BackColor = System.Drawing.Color.Transparent
        Me.btn32bits.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn32bits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn32bits.Location = New System.Drawing.Point(40, 122)
        Me.btn32bits.Name = "btn32bits"
        Me.btn32bits.Size = New System.Drawing.Size(73, 27)
        Me.btn32bits.TabIndex = 5
        Me.btn32bits.Text = "32 bits"
        Me.btn32bits.UseVisualStyleBackColor = False
        '
        'btn64bits
        '
        Me.btn64bits.BackColor = System.Drawing.Color.Transparent
        Me.btn64bits.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn64bits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn64bits.Location = New System.Drawing.Point(126, 122)
        Me.btn64bits.Name = "btn64bits"
        Me.btn64bits.Size = New System.Drawing.Size(73, 27)
        Me.btn64bits.TabIndex = 6
        Me.btn64bits.Text = "64 bits"
        Me.btn64bits.UseVisualStyleBackColor = False
        '
        'lbllink
        '
        Me.lbllink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllink.Location = New System.Drawing.Point(40, 174)
        Me.lbllink.Name = "lbllink"
        Me.lbllink.Size = New System.Drawing.Size(484, 20)
        Me.lbllink.TabIndex = 7
        Me.lbllink.Text = "Link de Download do Controlador:"
        '
        'txtlink
        '
        Me.txtlink.Location = New System.Drawing.Point(40, 199)
        Me.txtlink.Name = "txtlink"
        Me.txtlink.ReadOnly = True
        Me.txtlink.Size = New System.Drawing.Size(484, 20)
        Me.txtlink.TabIndex = 8
        '
        'passo2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.HighlightText
        Me.ClientSize = New System.Drawing.Size(544, 345)
        Me.Controls.Add(Me.lblpasso2)
        Me.Controls.Add(Me.btnanterior2)
        Me.Controls.Add(Me.btnconcluir2)
        Me.Controls.Add(Me.btncancelar2)
        Me.Controls.Add(Me.lblso)
        Me.Controls.Add(Me.btn32bits)
        Me.Controls.Add(Me.btn64bits)
        Me.Controls.Add(Me.lbllink)
        Me.Controls.Add(Me.txtlink)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "passo2"
        Me.Text = "Assistente de Configuração"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblpasso2 As System.Windows.Forms.Label
    Friend WithEvents btnanterior2 As System.Windows.Forms.Button
    Friend WithEvents btnconcluir2 As System.Windows.Forms.Button
    Friend WithEvents btncancelar2 As System.Windows.Forms.Button
    Friend WithEvents lblso As System.Windows.Forms.Label
    Friend WithEvents btn32bits As System.Windows.Forms.Button
    Friend WithEvents btn64bits As System.Windows.Forms.Button
    Friend WithEvents lbllink As System.Windows.Forms.Label
    Friend WithEvents txtlink As System.Windows.Forms.TextBox
End Class
