' Testes de cada busca do Form1, contra o banco que src/BancoDeDados.sql cria.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test starts with a fresh
    ''' form.
    ''' </summary>
    Dim formulario As New Form1

    Public Sub New()
        ' Showing the form raises its Load event, which hides the result group checked by the
        ' first test.
        formulario.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        formulario.Dispose()
    End Sub

    Private Function NomesNaGrade() As String()
        ' Sorting the names keeps the assertions independent of the order in which rows come back;
        ' this only works when the grid holds a DataTable.
        Return (From linha As DataRow In CType(formulario.gdvResultado.DataSource, DataTable).Rows
                Select nome = CStr(linha("ContactName")) Order By nome).ToArray()
    End Function

    <Fact>
    Public Sub Form1_Load_EscondeOResultado()
        Assert.False(formulario.grpResultado.Visible)
    End Sub

    <Fact>
    Public Sub Procurar_MostraOContatoInformado()
        formulario.txtNomeContato.Text = "Marta Alves"
        formulario.btnLocalizar.PerformClick()

        Assert.Equal({"Marta Alves"}, NomesNaGrade())
        Assert.True(formulario.grpResultado.Visible)
        Assert.Equal("", formulario.txtNomeContato.Text)
    End Sub

    <Fact>
    Public Sub Procurar_RecusaCaixaVaziaOuUmEspacoMasNaoDoisEspacos()
        ' Empty text and a single space are both rejected with the error message, and the grid
        ' stays unbound.
        For Each texto In {"", " "}
            formulario.txtNomeContato.Text = texto
            formulario.btnLocalizar.PerformClick()
            Assert.Equal("Informe o nome do contato.", formulario.ErrorProvider1.GetError(formulario.txtNomeContato))
            Assert.Null(formulario.gdvResultado.DataSource)
        Next

        ' Two spaces pass validation and run a real search that matches nobody, so the grid shows
        ' an empty table.
        formulario.txtNomeContato.Text = "  "
        formulario.btnLocalizar.PerformClick()
        Assert.Empty(NomesNaGrade())
        Assert.True(formulario.grpResultado.Visible)
    End Sub

    <Fact>
    Public Sub LetraNomeContato_ListaQuemComecaAssim()
        ' No click is needed, because setting the text alone runs the prefix search.
        formulario.txtLetraNomeContato.Text = "Mar"

        Assert.Equal({"Marcos Lima", "Mariana Costa", "Marta Alves"}, NomesNaGrade())
        Assert.True(formulario.grpResultado.Visible)
    End Sub

    <Fact>
    Public Sub LetraNomeContato_RecusaEspacoEListaTodosComACaixaVazia()
        formulario.txtLetraNomeContato.Text = "M "
        Assert.Equal("Informe a letra do nome do contato.", formulario.ErrorProvider1.GetError(formulario.txtLetraNomeContato))
        Assert.Null(formulario.gdvResultado.DataSource)

        ' Clearing the box lists all five contacts in the test database.
        formulario.txtLetraNomeContato.Text = ""
        Assert.Equal(5, NomesNaGrade().Length)
    End Sub

    <Fact>
    Public Sub ContatoNome_MostraOContatoComApostrofo()
        formulario.txtContatoNome.Text = "Sean O'Brien"
        Assert.Equal({"Sean O'Brien"}, NomesNaGrade())
        Assert.True(formulario.grpResultado.Visible)

        formulario.txtContatoNome.Text = ""
        Assert.Equal("Informe o nome completo do contato.", formulario.ErrorProvider1.GetError(formulario.txtContatoNome))
    End Sub

    <Fact>
    Public Sub ContatoNome_LimparALetraRefazABuscaPorPrefixo()
        formulario.txtLetraNomeContato.Text = "Mar"
        ' Typing a full name clears the letter box, and that clearing runs the prefix search again
        ' with empty text, so the grid ends up with all five contacts.
        formulario.txtContatoNome.Text = "Joao Campos"

        Assert.Equal("", formulario.txtLetraNomeContato.Text)
        Assert.Equal(5, NomesNaGrade().Length)
    End Sub

    <Fact>
    Public Sub Button1_ListaTodosComoCustomer()
        formulario.Button1.PerformClick()

        ' This button binds a List(Of Customer) rather than a DataTable, so NomesNaGrade cannot
        ' read this grid.
        Dim clientes = CType(formulario.gdvResultado.DataSource, List(Of Customer))
        Assert.Equal(5, clientes.Count)
        Dim sean = clientes.Single(Function(c) c.CustomerID = "OBRIE")
        Assert.Equal({"Green Isle Foods", "Sean O'Brien", "Dublin", "Irlanda"}, {sean.CompanyName, sean.ContactName, sean.City, sean.Country})
        Assert.True(formulario.grpResultado.Visible)
    End Sub
End Class
