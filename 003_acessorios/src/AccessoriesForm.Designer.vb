Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AccessoriesForm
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(170, 45)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Iluninação"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 63)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(170, 45)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Cozinhas"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 114)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(170, 45)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Dormitórios"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 165)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(170, 45)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Banheiros"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(12, 216)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(170, 45)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Reval 1"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(188, 12)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(170, 45)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Reval 2"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(188, 63)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(170, 45)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Cadeiras"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(188, 114)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(170, 45)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Decoração 1"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(188, 165)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(170, 45)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "Decoração 2"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(188, 216)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(170, 45)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "Area de Serviço"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(364, 12)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(170, 45)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "Torneiras"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(364, 63)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(170, 45)
        Me.Button12.TabIndex = 11
        Me.Button12.Text = "Salas"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(364, 114)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(170, 45)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "Eletro-eletronicos"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(364, 165)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(170, 45)
        Me.Button14.TabIndex = 13
        Me.Button14.Text = "Torneados"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(364, 216)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(170, 45)
        Me.Button15.TabIndex = 14
        Me.Button15.Text = "Decorativos"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(188, 267)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(170, 45)
        Me.Button16.TabIndex = 15
        Me.Button16.Tag = ""
        Me.Button16.Text = "&SAIR"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'AccessoriesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(548, 322)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AccessoriesForm"
        Me.Text = "acessórios"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button

End Class
