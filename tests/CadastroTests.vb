Imports System.Reflection

''' <summary>
''' The start and the exit, through the program's own MyApplication and frmCadastro.
''' </summary>
Public Class CadastroTests
    ''' <summary>
    ''' ResetDatabase reruns northwnd.sql and points the connection setting back at the configured
    ''' database, so each test starts from the same eight categories.
    ''' </summary>
    Public Sub New()
        ResetDatabase()
    End Sub

    <Fact>
    Public Sub StartOpensForm1WithTheFirstCategory()
        Dim app As New evroNor.My.MyApplication
        ' OnCreateMainForm is not public, so it is called through reflection. It runs before
        ' MainForm is read, so the test goes through the program's own start-up path.
        GetType(evroNor.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim form As evroNor.Form1 = OpenForm(GetType(evroNor.My.MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app))
        Assert.Equal("Cadastro", form.Text)
        Assert.Equal("1", form.txtCategoriaID.Text)
        Assert.Equal("Beverages", form.txtCategoriaNome.Text)
        Assert.Equal("Soft drinks, coffees, teas, beers, and ales", form.txtCategoriaDescricao.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SairAsksAndClosesOnlyOnYes()
        Dim form = OpenForm()
        ' Answer presses No on the prompt and returns its one text, so the form must stay open.
        Assert.Equal({"Deseja encerrar o sistema ?"}, Click(form, "btnSair", "No"))
        Assert.False(form.IsDisposed)
        Click(form, "btnSair", "Yes")
        Assert.True(form.IsDisposed)
    End Sub
End Class
