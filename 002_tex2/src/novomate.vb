''' <summary>
''' Lets the user pick a kind of material. Each kind button first calls its routine on materiais and
''' then calls criamaterial, which closes this form and calls materiais.abrecriamate. The floor
''' button instead closes this form and calls materiais.abrepiso. Cancel only closes.
''' </summary>
Public Class novomate

    Private Sub btn_plastico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_plastico.Click
        ' The material routine is called before criamaterial, so whatever it produces already
        ' exists when abrecriamate runs. Every kind button below keeps this order.
        materiais.novoplastico()
        criamaterial()
    End Sub

    Private Sub btn_metal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_metal.Click
        materiais.novometal()
        criamaterial()
    End Sub

    Private Sub btn_cor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cor.Click
        materiais.novacor()
        criamaterial()
    End Sub

    Private Sub btn_granito_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_granito.Click
        materiais.novogranito()
        criamaterial()
    End Sub

    Private Sub btn_madeira_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_madeira.Click
        materiais.novamadeira()
        criamaterial()
    End Sub

    Private Sub btn_azulejo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_azulejo.Click
        materiais.novoazulejo()
        criamaterial()
    End Sub

    Private Sub btn_parede_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_parede.Click
        materiais.novaparede()
        criamaterial()
    End Sub

    Private Sub btn_tecido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_tecido.Click
        materiais.novotecido()
        criamaterial()
    End Sub

    Private Sub btn_vidro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_vidro.Click
        materiais.novovidro()
        criamaterial()
    End Sub

    Private Sub btn_piso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_piso.Click
        ' Skips criamaterial and calls no material routine. The floor kind is picked in the piso
        ' form, which then does the same criamaterial hand-off.
        Me.Close()
        materiais.abrepiso()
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
