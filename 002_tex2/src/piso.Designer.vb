<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class piso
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
        Me.btn_pisoCeramico = New System.Windows.Forms.Button
        Me.btn_pisoMadeira = New System.Windows.Forms.Button
        Me.btn_cancelar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btn_pisoCeramico
        '
        Me.btn_pisoCeramico.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_pisoCeramico.Image = My.Resources.Resources.btn_pisoCeramico
        Me.btn_pisoCeramico.Location = New System.Drawing.Point(12, 12)
        Me.btn_pisoCeramico.Name = "btn_pisoCeramico"
        Me.btn_pisoCeramico.Size = New System.Drawing.Size(133, 44)
        Me.btn_pisoCeramico.TabIndex = 0
        Me.btn_pisoCeramico.Text = "Piso cerâmico"
        Me.btn_pisoCeramico.UseVisualStyleBackColor = True
        '
        'btn_pisoMadeira
        '
        Me.btn_pisoMadeira.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_pisoMadeira.Image = My.Resources.Resources.btn_pisoMadeira
        Me.btn_pisoMadeira.Location = New System.Drawing.Point(151, 12)
        Me.btn_pisoMadeira.Name = "btn_pisoMadeira"
        Me.btn_pisoMadeira.Size = New System.Drawing.Size(133, 44)
        Me.btn_pisoMadeira.TabIndex = 1
        Me.btn_pisoMadeira.Text = "Piso de madeira"
        Me.btn_pisoMadeira.UseVisualStyleBackColor = True
        '
        'btn_cancelar
        '
        Me.btn_cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_cancelar.Image = My.Resources.Resources.btn_cancelar
        Me.btn_cancelar.Location = New System.Drawing.Point(290, 12)
        Me.btn_cancelar.Name = "btn_cancelar"
        Me.btn_cancelar.Size = New System.Drawing.Size(133, 44)
        Me.btn_cancelar.TabIndex = 2
        Me.btn_cancelar.Text = "Cancelar"
        Me.btn_cancelar.UseVisualStyleBackColor = True
        '
        'piso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(429, 62)
        Me.Controls.Add(Me.btn_cancelar)
        Me.Controls.Add(Me.btn_pisoMadeira)
        Me.Controls.Add(Me.btn_pisoCeramico)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "piso"
        Me.Text = "Piso"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_pisoCeramico As System.Windows.Forms.Button
    Friend WithEvents btn_pisoMadeira As System.Windows.Forms.Button
    Friend WithEvents btn_cancelar As System.Windows.Forms.Button
End Class
