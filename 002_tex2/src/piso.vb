''' <summary>
''' Floor sub-chooser reached from novomate's floor button. Each floor button calls its materiais
''' routine and then criamaterial, which closes this form and calls materiais.abrecriamate, the same
''' hand-off novomate uses. Cancel only closes.
''' </summary>
Public Class piso

    Private Sub btn_pisoCeramico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_pisoCeramico.Click
        materiais.novopisoceramico()
        criamaterial()
    End Sub

    Private Sub btn_pisoMadeira_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_pisoMadeira.Click
        materiais.novopisomadeirado()
        criamaterial()
    End Sub

    Private Sub btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancelar.Click
        Me.Close()
    End Sub

    ' Once its LISP routine has made the material, criamate takes its texture.
    Private Sub criamaterial()
        Me.Close()
        materiais.abrecriamate()
    End Sub

End Class
