''' <summary>
''' Navigation buttons move the shared position indice (first sets it to 0, previous and next step
''' it by one) and then call exibirDados, while the exit button closes the form only after a yes/no
''' confirmation.
''' </summary>
Public Class frmCadastro
    Public indice As Int32

    Public Sub exibirDados()

    End Sub

    Public Sub btnPrimeiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrimeiro.Click
        indice = 0
        exibirDados()
    End Sub

    Public Sub btnAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnterior.Click
        ' No bound is applied, so from 0 the position becomes -1.
        indice = indice - 1
        exibirDados()
    End Sub

    Public Sub btnProximo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProximo.Click
        indice = indice + 1
        exibirDados()
    End Sub

    Public Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click
        ' Answering No leaves the form open.
        If MsgBox("Deseja encerrar o sistema ?", MsgBoxStyle.YesNo, "Encerrar o sistema") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
