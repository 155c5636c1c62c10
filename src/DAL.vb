''' <summary>
''' Runs SQL text against the MySQL database named by the LocalizandoDados connection string,
''' returning a DataSet, its first table, or that table's rows mapped to Customer objects.
''' </summary>
Public Class DAL
    Dim strConexao As String = ConfigurationManager.ConnectionStrings("LocalizandoDados").ConnectionString

    Public Function getDataSet(strSql As String) As DataSet
        Dim ds As New DataSet
        ' The adapter opens and closes its own connection around Fill.
        Using adapter As New MySqlDataAdapter(strSql, strConexao)
            adapter.Fill(ds)
        End Using
        Return ds
    End Function

    Public Function getTabelaViaAdapter(strSql As String) As DataTable
        Return getDataSet(strSql).Tables(0)
    End Function

    ''' <summary>
    ''' The SQL runs when this is called, but each Customer is built only as the result is
    ''' enumerated, and a null column becomes Nothing.
    ''' </summary>
    Public Function getCustomers(strSql As String) As IEnumerable(Of Customer)
        'Convertemos cada linha da tabela, para a entidade
        Return From linha In getTabelaViaAdapter(strSql).AsEnumerable()
               Select New Customer With {
                   .CustomerID = linha.Field(Of String)("CustomerID"),
                   .CompanyName = linha.Field(Of String)("CompanyName"),
                   .ContactName = linha.Field(Of String)("ContactName"),
                   .City = linha.Field(Of String)("City"),
                   .Country = linha.Field(Of String)("Country")}
    End Function
End Class
