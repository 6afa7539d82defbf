<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
    Inherits System.Windows.Forms.Form

    'Form invalida a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblnombre = New System.Windows.Forms.Label()
        Me.lblautor = New System.Windows.Forms.Label()
        Me.btcerrar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblnombre
        '
        Me.lblnombre.AutoSize = True
        Me.lblnombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnombre.Location = New System.Drawing.Point(12, 20)
        Me.lblnombre.Name = "lblnombre"
        Me.lblnombre.Size = New System.Drawing.Size(200, 24)
        Me.lblnombre.TabIndex = 0
        '
        'lblautor
        '
        Me.lblautor.AutoSize = True
        Me.lblautor.Location = New System.Drawing.Point(14, 60)
        Me.lblautor.Name = "lblautor"
        Me.lblautor.Size = New System.Drawing.Size(100, 13)
        Me.lblautor.TabIndex = 1
        '
        'btcerrar
        '
        Me.btcerrar.Location = New System.Drawing.Point(227, 90)
        Me.btcerrar.Name = "btcerrar"
        Me.btcerrar.Size = New System.Drawing.Size(95, 30)
        Me.btcerrar.TabIndex = 2
        Me.btcerrar.Text = "Cerrar"
        Me.btcerrar.UseVisualStyleBackColor = True
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 132)
        Me.Controls.Add(Me.btcerrar)
        Me.Controls.Add(Me.lblautor)
        Me.Controls.Add(Me.lblnombre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Acerca de..."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblnombre As System.Windows.Forms.Label
    Friend WithEvents lblautor As System.Windows.Forms.Label
    Friend WithEvents btcerrar As System.Windows.Forms.Button
End Class
