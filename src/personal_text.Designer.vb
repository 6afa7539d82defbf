<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class personal_text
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
        Me.GB2 = New System.Windows.Forms.GroupBox
        Me.opt3 = New System.Windows.Forms.RadioButton
        Me.opt2 = New System.Windows.Forms.RadioButton
        Me.opt1 = New System.Windows.Forms.RadioButton
        Me.btguardar = New System.Windows.Forms.Button
        Me.GB1 = New System.Windows.Forms.GroupBox
        Me.txtpersonal = New System.Windows.Forms.TextBox
        Me.btcerrar = New System.Windows.Forms.Button
        Me.GB2.SuspendLayout()
        Me.GB1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB2
        '
        Me.GB2.Controls.Add(Me.btcerrar)
        Me.GB2.Controls.Add(Me.opt3)
        Me.GB2.Controls.Add(Me.opt2)
        Me.GB2.Controls.Add(Me.opt1)
        Me.GB2.Controls.Add(Me.btguardar)
        Me.GB2.Enabled = False
        Me.GB2.Location = New System.Drawing.Point(12, 273)
        Me.GB2.Name = "GB2"
        Me.GB2.Size = New System.Drawing.Size(432, 127)
        Me.GB2.TabIndex = 7
        Me.GB2.TabStop = False
        Me.GB2.Text = "Puedes guardar hasta 3 textos personales, ¿En qué posición deseas guardarlo?"
        '
        'opt3
        '
        Me.opt3.AutoSize = True
        Me.opt3.Location = New System.Drawing.Point(28, 94)
        Me.opt3.Name = "opt3"
        Me.opt3.Size = New System.Drawing.Size(81, 17)
        Me.opt3.TabIndex = 9
        Me.opt3.TabStop = True
        Me.opt3.Text = "Personal 03"
        Me.opt3.UseVisualStyleBackColor = True
        '
        'opt2
        '
        Me.opt2.AutoSize = True
        Me.opt2.Location = New System.Drawing.Point(28, 62)
        Me.opt2.Name = "opt2"
        Me.opt2.Size = New System.Drawing.Size(81, 17)
        Me.opt2.TabIndex = 8
        Me.opt2.TabStop = True
        Me.opt2.Text = "Personal 02"
        Me.opt2.UseVisualStyleBackColor = True
        '
        'opt1
        '
        Me.opt1.AutoSize = True
        Me.opt1.Location = New System.Drawing.Point(28, 30)
        Me.opt1.Name = "opt1"
        Me.opt1.Size = New System.Drawing.Size(81, 17)
        Me.opt1.TabIndex = 7
        Me.opt1.TabStop = True
        Me.opt1.Text = "Personal 01"
        Me.opt1.UseVisualStyleBackColor = True
        '
        'btguardar
        '
        Me.btguardar.Location = New System.Drawing.Point(132, 30)
        Me.btguardar.Name = "btguardar"
        Me.btguardar.Size = New System.Drawing.Size(126, 81)
        Me.btguardar.TabIndex = 6
        Me.btguardar.Text = "Guardar"
        Me.btguardar.UseVisualStyleBackColor = True
        '
        'GB1
        '
        Me.GB1.Controls.Add(Me.txtpersonal)
        Me.GB1.Location = New System.Drawing.Point(12, 12)
        Me.GB1.Name = "GB1"
        Me.GB1.Size = New System.Drawing.Size(432, 255)
        Me.GB1.TabIndex = 8
        Me.GB1.TabStop = False
        Me.GB1.Text = "Pega tu texto aquí y guárdalo"
        '
        'txtpersonal
        '
        Me.txtpersonal.Location = New System.Drawing.Point(6, 19)
        Me.txtpersonal.Multiline = True
        Me.txtpersonal.Name = "txtpersonal"
        Me.txtpersonal.Size = New System.Drawing.Size(420, 230)
        Me.txtpersonal.TabIndex = 1
        '
        'btcerrar
        '
        Me.btcerrar.Location = New System.Drawing.Point(279, 30)
        Me.btcerrar.Name = "btcerrar"
        Me.btcerrar.Size = New System.Drawing.Size(126, 81)
        Me.btcerrar.TabIndex = 10
        Me.btcerrar.Text = "Cerrar"
        Me.btcerrar.UseVisualStyleBackColor = True
        '
        'personal_text
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(456, 411)
        Me.Controls.Add(Me.GB1)
        Me.Controls.Add(Me.GB2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "personal_text"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Textos personales"
        Me.GB2.ResumeLayout(False)
        Me.GB2.PerformLayout()
        Me.GB1.ResumeLayout(False)
        Me.GB1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GB2 As System.Windows.Forms.GroupBox
    Friend WithEvents btguardar As System.Windows.Forms.Button
    Friend WithEvents opt3 As System.Windows.Forms.RadioButton
    Friend WithEvents opt2 As System.Windows.Forms.RadioButton
    Friend WithEvents opt1 As System.Windows.Forms.RadioButton
    Friend WithEvents GB1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtpersonal As System.Windows.Forms.TextBox
    Friend WithEvents btcerrar As System.Windows.Forms.Button
End Class
