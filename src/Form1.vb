' Maintains categories as a record-at-a-time editor: the form fills an in-memory categories table,
' and the index indice picks which row the three text boxes show. Each navigation handler ends by
' calling exibirDados, which clamps indice into the table's range before displaying. Setting
' indice to the row count marks a new record, so the save inserts instead of updating. Save and
' delete both refill the whole table afterwards so it matches the database.
Imports System.ComponentModel

Public Class Form1
    Inherits evroNor.frmCadastro

    'Variaveis
    Dim Categorias As New Categorias.CategoriesDataTable
    ''' <summary>
    ''' Fills the table with every category and shows the first row; any exception is shown in a
    ''' message box, leaving the freshly created table empty.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim taCategorias As New CategoriasTableAdapters.CategoriesTableAdapter
        Try
            Categorias = New Categorias.CategoriesDataTable
            'Preenche tabela
            taCategorias.Fill(Categorias)
            taCategorias.Dispose()
            indice = 0
            exibirDados()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clamps indice to 0..Count-1 before reading, so with 8 rows an index of 9 becomes 7 and -1
    ''' becomes 0. With an empty table Count-1 is -1, indice ends at -1, and the failed row read is
    ''' reported by the catch.
    ''' </summary>
    Public Shadows Sub exibirDados()
        'Public para acessar form de fora
        'Trata extremos de navegação
        If indice < 0 Then
            indice = 0
        End If
        If indice > Categorias.Count - 1 Then
            indice = Categorias.Count - 1
        End If
        'Exibe dados nas caixas
        Try
            txtCategoriaID.Text = Categorias(indice).CategoryID
            txtCategoriaNome.Text = Categorias(indice).CategoryName
            txtCategoriaDescricao.Text = Categorias(indice).Description
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnPrimeiro_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrimeiro.Click
        'Herdado - implementa somente o que for diferente
        exibirDados()
    End Sub
    Private Sub btnProximo_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProximo.Click
        'Herdado - implementa somente o que for diferente
        exibirDados()
    End Sub
    Private Sub btnAnterior_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnterior.Click
        'Herdado - implementa somente o que for diferente
        exibirDados()
    End Sub
    ''' <summary>
    ''' Sets the last-row index before displaying; with 5 rows indice becomes 4.
    ''' </summary>
    Private Sub btnUltimo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUltimo.Click
        'Herdado - implementa somente o que for diferente
        indice = Categorias.Count - 1
        exibirDados()
    End Sub

    ''' <summary>
    ''' Count is one past the last row, the value the save handler reads as a new record;
    ''' exibirDados is not called here because it would clamp the index back.
    ''' </summary>
    Private Sub btnNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovo.Click
        indice = Categorias.Count
        limpaCampos()
        txtCategoriaNome.Focus()
    End Sub

    ''' <summary>
    ''' Blanks each control in GroupBox1 whose type name contains TextBox; InStr returns a position,
    ''' and any nonzero position counts as True.
    ''' </summary>
    Public Sub limpaCampos()
        'Limpa campos
        For Each ctl As Control In Me.GroupBox1.Controls
            If InStr(ctl.GetType.ToString, "TextBox") Then
                ctl.Text = ""
            End If
        Next
    End Sub

    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        Dim taCategorias As New CategoriasTableAdapters.CategoriesTableAdapter
        Try
            ' An index equal to Count means the new-record button set up an insert; Insert
            ' receives only the name and description, with no ID.
            If indice = Categorias.Count Then
                taCategorias.Insert(txtCategoriaNome.Text.Trim, txtCategoriaDescricao.Text.Trim)
            Else
                Categorias(indice).CategoryName = txtCategoriaNome.Text.Trim
                Categorias(indice).Description = txtCategoriaDescricao.Text.Trim
                taCategorias.Update(Categorias(indice))
            End If
            ' Clearing first means the table holds exactly what the database returns after the
            ' change.
            Categorias.Clear() ' disconnected recordset
            taCategorias.Fill(Categorias)
            taCategorias.Dispose()
            ' After an insert, indice equals the old count, which becomes the last position once
            ' the refilled table holds one more row.
            exibirDados()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcluir.Click
        If MsgBox("Confirma exclusão deste registro ?", MsgBoxStyle.YesNo, "Excluir registro") = MsgBoxResult.Yes Then
            Try
                Dim taCategorias As New CategoriasTableAdapters.CategoriesTableAdapter
                ' The delete matches the row as it was read, whatever the boxes hold now.
                taCategorias.Delete(Categorias(indice).CategoryID, Categorias(indice).CategoryName)
                Categorias.Clear()
                taCategorias.Fill(Categorias)
                taCategorias.Dispose()
                ' Steps back to the previous row; deleting row 0 gives -1, which exibirDados
                ' clamps back to 0.
                indice -= 1
                exibirDados()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtCategoriaNome_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCategoriaNome.Validating
        ' Cancel keeps focus here until text is typed. Spaces alone fail too, as the save trims them.
        If txtCategoriaNome.Text.Trim = "" Then
            Me.trataErro.SetError(sender, "Digite o nome da categoria")
            e.Cancel = True
        Else
            Me.trataErro.SetError(sender, "")
        End If

    End Sub

    Private Sub txtCategoriaDescricao_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCategoriaDescricao.Validating
        ' The description follows the same required-text rule as the name.
        If txtCategoriaDescricao.Text.Trim = "" Then
            Me.trataErro.SetError(sender, "Digite a descrição da categoria")
            e.Cancel = True
        Else
            Me.trataErro.SetError(sender, "")
        End If
    End Sub
End Class
