''' <summary>
''' The category jobs of Form1 against the Categories table, laid anew for each test.
''' </summary>
Public Class CategoriasTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each Fact and disposes it afterwards, so every test gets its
    ''' own Form1 over freshly laid rows.
    ''' </summary>
    Private ReadOnly form As evroNor.Form1

    Public Sub New()
        ' The reset comes before OpenForm so that the form's Load reads the eight seeded
        ' categories, with Beverages first.
        ResetDatabase()
        form = OpenForm()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        ' The reset after the test also restores the connection setting, which
        ' UnreachableDatabaseOrEmptyTableIsShownAtStart points at port 1.
        ResetDatabase()
    End Sub

    <Fact>
    Public Sub NavigationStaysInsideTheTable()
        ' Anterior on the first row and Proximo on the last must both leave the position
        ' unchanged.
        Click(form, "btnAnterior")
        Assert.Equal("Beverages", form.txtCategoriaNome.Text)
        Click(form, "btnProximo")
        Assert.Equal("Condiments", form.txtCategoriaNome.Text)
        Click(form, "btnUltimo")
        Click(form, "btnProximo")
        Assert.Equal("8", form.txtCategoriaID.Text)
        Assert.Equal("Seafood", form.txtCategoriaNome.Text)
        Click(form, "btnAnterior")
        Assert.Equal("Produce", form.txtCategoriaNome.Text)
        Click(form, "btnPrimeiro")
        Assert.Equal("Beverages", form.txtCategoriaNome.Text)
    End Sub

    <Fact>
    Public Sub NovoThenSalvarInsertsAndShowsTheNewCategory()
        Click(form, "btnNovo")
        ' Concatenating the three boxes checks in one assert that all of them were cleared.
        Assert.Equal("", form.txtCategoriaID.Text & form.txtCategoriaNome.Text & form.txtCategoriaDescricao.Text)
        Assert.True(form.txtCategoriaNome.Focused)
        form.txtCategoriaNome.Text = "Snacks"
        form.txtCategoriaDescricao.Text = "Chips and nuts"
        Click(form, "btnSalvar")
        Assert.Equal("9", form.txtCategoriaID.Text)
        Assert.Equal("Snacks", form.txtCategoriaNome.Text)
        Assert.Equal("Chips and nuts", form.txtCategoriaDescricao.Text)
        ' Names orders by CategoryID, so Last is the row with the highest id, which is the
        ' inserted one.
        Assert.Equal("Snacks", Names().Last())
    End Sub

    <Fact>
    Public Sub SalvarWritesTheTrimmedEditAndKeepsItsPlace()
        Click(form, "btnProximo")
        ' The padding checks that Salvar trims both fields, both in the boxes and in the stored
        ' row.
        form.txtCategoriaNome.Text = "  Sauces  "
        form.txtCategoriaDescricao.Text = " Sweet sauces "
        Click(form, "btnSalvar")
        Assert.Equal("2", form.txtCategoriaID.Text)
        Assert.Equal("Sauces", form.txtCategoriaNome.Text)
        Assert.Equal("Sweet sauces", form.txtCategoriaDescricao.Text)
        ' Index 1 is the second row by CategoryID, the one being edited.
        Assert.Equal("Sauces", Names()(1))
    End Sub

    <Fact>
    Public Sub ExcluirAsksAndDeletesOnlyOnYes()
        Click(form, "btnProximo")
        Click(form, "btnProximo")
        ' Two Proximo clicks reach the third row, Confections. Answering No must leave all eight
        ' rows.
        Assert.Equal({"Confirma exclusão deste registro ?"}, Click(form, "btnExcluir", "No"))
        Assert.Equal(8, Names().Count)
        Assert.Equal("Confections", form.txtCategoriaNome.Text)
        ' The typed name does not decide which row is deleted. Confections still goes, and the
        ' form then shows Condiments, the row before it.
        form.txtCategoriaNome.Text = "Sweets"
        Click(form, "btnExcluir", "Yes")
        Assert.DoesNotContain("Confections", Names())
        Assert.Equal("Condiments", form.txtCategoriaNome.Text)
    End Sub

    <Fact>
    Public Sub EmptyNameOrDescriptionShowsTheErrorAndKeepsTheFocus()
        ' Moving focus from one box to the other runs the left box's validation. The test expects
        ' the error to be set and the focus to stay put.
        form.txtCategoriaNome.Focus()
        form.txtCategoriaNome.Text = ""
        form.txtCategoriaDescricao.Focus()
        Assert.Equal("Digite o nome da categoria", form.trataErro.GetError(form.txtCategoriaNome))
        Assert.True(form.txtCategoriaNome.Focused)
        form.txtCategoriaNome.Text = "Drinks"
        form.txtCategoriaDescricao.Focus()
        Assert.Equal("", form.trataErro.GetError(form.txtCategoriaNome))
        form.txtCategoriaDescricao.Text = ""
        form.txtCategoriaNome.Focus()
        Assert.Equal("Digite a descrição da categoria", form.trataErro.GetError(form.txtCategoriaDescricao))
        Assert.True(form.txtCategoriaDescricao.Focused)
    End Sub

    <Fact>
    Public Sub NameOverFifteenCharactersIsShownAndNotWritten()
        ' This name has twenty characters. Click collects the single message Salvar shows, and the
        ' stored first name must stay Beverages.
        form.txtCategoriaNome.Text = "Beverages and drinks"
        Dim shown = Click(form, "btnSalvar")
        Assert.Contains("MaxLength", shown.Single())
        Assert.Equal("Beverages", Names()(0))
    End Sub

    <Fact>
    Public Sub UnreachableDatabaseOrEmptyTableIsShownAtStart()
        ' Nothing listens on port 1, so opening the form must show exactly one message.
        evroNor.My.MySettings.Default("NORTHWNDConnectionString") = "Host=localhost;Port=1;Database=northwnd"
        Dim shown As New List(Of String)
        OpenForm(shown:=shown).Dispose()
        Assert.Single(shown)
        ' The extra SQL runs after the script in the same command, so the table is laid and then
        ' emptied.
        ResetDatabase("DELETE FROM Categories;")
        shown.Clear()
        Dim empty As evroNor.Form1 = OpenForm(shown:=shown)
        Assert.Contains("-1", shown.Single())
        Assert.Equal("", empty.txtCategoriaNome.Text)
        empty.Dispose()
    End Sub
End Class
