<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class novomate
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
        Me.btn_plastico = New System.Windows.Forms.Button
        Me.btn_metal = New System.Windows.Forms.Button
        Me.btn_cor = New System.Windows.Forms.Button
        Me.btn_granito = New System.Windows.Forms.Button
        Me.btn_madeira = New System.Windows.Forms.Button
        Me.btn_azulejo = New System.Windows.Forms.Button
        Me.btn_parede = New System.Windows.Forms.Button
        Me.btn_tecido = New System.Windows.Forms.Button
        Me.btn_vidro = New System.Windows.Forms.Button
        Me.btn_piso = New System.Windows.Forms.Button
        Me.btn_cancelar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btn_plastico
        '
        Me.btn_plastico.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_plastico.Image = My.Resources.Resources.btn_plastico
        Me.btn_plastico.Location = New System.Drawing.Point(12, 12)
        Me.btn_plastico.Name = "btn_plastico"
        Me.btn_plastico.Size = New System.Drawing.Size(133, 44)
        Me.btn_plastico.TabIndex = 0
        Me.btn_plastico.Text = "Plástico"
        Me.btn_plastico.UseVisualStyleBackColor = True
        '
        'btn_metal
        '
        Me.btn_metal.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_metal.Image = My.Resources.Resources.btn_metal
        Me.btn_metal.Location = New System.Drawing.Point(151, 12)
        Me.btn_metal.Name = "btn_metal"
        Me.btn_metal.Size = New System.Drawing.Size(133, 44)
        Me.btn_metal.TabIndex = 1
        Me.btn_metal.Text = "Metal"
        Me.btn_metal.UseVisualStyleBackColor = True
        '
        'btn_cor
        '
        Me.btn_cor.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_cor.Image = My.Resources.Resources.btn_cor
        Me.btn_cor.Location = New System.Drawing.Point(290, 12)
        Me.btn_cor.Name = "btn_cor"
        Me.btn_cor.Size = New System.Drawing.Size(133, 44)
        Me.btn_cor.TabIndex = 2
        Me.btn_cor.Text = "Cor"
        Me.btn_cor.UseVisualStyleBackColor = True
        '
        'btn_granito
        '
        Me.btn_granito.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_granito.Image = My.Resources.Resources.btn_granito
        Me.btn_granito.Location = New System.Drawing.Point(12, 62)
        Me.btn_granito.Name = "btn_granito"
        Me.btn_granito.Size = New System.Drawing.Size(133, 44)
        Me.btn_granito.TabIndex = 3
        Me.btn_granito.Text = "Granito"
        Me.btn_granito.UseVisualStyleBackColor = True
        '
        'btn_madeira
        '
        Me.btn_madeira.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_madeira.Image = My.Resources.Resources.btn_madeira
        Me.btn_madeira.Location = New System.Drawing.Point(151, 62)
        Me.btn_madeira.Name = "btn_madeira"
        Me.btn_madeira.Size = New System.Drawing.Size(133, 44)
        Me.btn_madeira.TabIndex = 4
        Me.btn_madeira.Text = "Madeira"
        Me.btn_madeira.UseVisualStyleBackColor = True
        '
        'btn_azulejo
        '
        Me.btn_azulejo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_azulejo.Image = My.Resources.Resources.btn_azulejo
        Me.btn_azulejo.Location = New System.Drawing.Point(290, 62)
        Me.btn_azulejo.Name = "btn_azulejo"
        Me.btn_azulejo.Size = New System.Drawing.Size(133, 44)
        Me.btn_azulejo.TabIndex = 5
        Me.btn_azulejo.Text = "Azulejo"
        Me.btn_azulejo.UseVisualStyleBackColor = True
        '
        'btn_parede
        '
        Me.btn_parede.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_parede.Image = My.Resources.Resources.btn_parede
        Me.btn_parede.Location = New System.Drawing.Point(12, 112)
        Me.btn_parede.Name = "btn_parede"
        Me.btn_parede.Size = New System.Drawing.Size(133, 44)
        Me.btn_parede.TabIndex = 6
        Me.btn_parede.Text = "Parede"
        Me.btn_parede.UseVisualStyleBackColor = True
        '
        'btn_tecido
        '
        Me.btn_tecido.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_tecido.Image = My.Resources.Resources.btn_tecido
        Me.btn_tecido.Location = New System.Drawing.Point(151, 112)
        Me.btn_tecido.Name = "btn_tecido"
        Me.btn_tecido.Size = New System.Drawing.Size(133, 44)
        Me.btn_tecido.TabIndex = 7
        Me.btn_tecido.Text = "Tecido"
        Me.btn_tecido.UseVisualStyleBackColor = True
        '
        'btn_vidro
        '
        Me.btn_vidro.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_vidro.Image = My.Resources.Resources.btn_vidro
        Me.btn_vidro.Location = New System.Drawing.Point(290, 112)
        Me.btn_vidro.Name = "btn_vidro"
        Me.btn_vidro.Size = New System.Drawing.Size(133, 44)
        Me.btn_vidro.TabIndex = 8
        Me.btn_vidro.Text = "Vidro"
        Me.btn_vidro.UseVisualStyleBackColor = True
        '
        'btn_piso
        '
        Me.btn_piso.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_piso.Image = My.Resources.Resources.btn_piso
        Me.btn_piso.Location = New System.Drawing.Point(12, 162)
        Me.btn_piso.Name = "btn_piso"
        Me.btn_piso.Size = New System.Drawing.Size(133, 44)
        Me.btn_piso.TabIndex = 9
        Me.btn_piso.Text = "Piso"
        Me.btn_piso.UseVisualStyleBackColor = True
        '
        'btn_cancelar
        '
        Me.btn_cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_cancelar.Image = My.Resources.Resources.btn_cancelar
        Me.btn_cancelar.Location = New System.Drawing.Point(151, 162)
        Me.btn_cancelar.Name = "btn_cancelar"
        Me.btn_cancelar.Size = New System.Drawing.Size(133, 44)
        Me.btn_cancelar.TabIndex = 10
        Me.btn_cancelar.Text = "Cancelar"
        Me.btn_cancelar.UseVisualStyleBackColor = True
        '
        'novomate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(429, 212)
        Me.Controls.Add(Me.btn_cancelar)
        Me.Controls.Add(Me.btn_piso)
        Me.Controls.Add(Me.btn_vidro)
        Me.Controls.Add(Me.btn_tecido)
        Me.Controls.Add(Me.btn_parede)
        Me.Controls.Add(Me.btn_azulejo)
        Me.Controls.Add(Me.btn_madeira)
        Me.Controls.Add(Me.btn_granito)
        Me.Controls.Add(Me.btn_cor)
        Me.Controls.Add(Me.btn_metal)
        Me.Controls.Add(Me.btn_plastico)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "novomate"
        Me.Text = "Novo material"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_plastico As System.Windows.Forms.Button
    Friend WithEvents btn_metal As System.Windows.Forms.Button
    Friend WithEvents btn_cor As System.Windows.Forms.Button
    Friend WithEvents btn_granito As System.Windows.Forms.Button
    Friend WithEvents btn_madeira As System.Windows.Forms.Button
    Friend WithEvents btn_azulejo As System.Windows.Forms.Button
    Friend WithEvents btn_parede As System.Windows.Forms.Button
    Friend WithEvents btn_tecido As System.Windows.Forms.Button
    Friend WithEvents btn_vidro As System.Windows.Forms.Button
    Friend WithEvents btn_piso As System.Windows.Forms.Button
    Friend WithEvents btn_cancelar As System.Windows.Forms.Button
End Class
