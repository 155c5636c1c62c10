''' <summary>
''' Searches a Customers table by contact name and shows the rows in gdvResultado. A button runs an
''' exact-name search, and two text boxes requery on every change: one with a prefix LIKE match and
''' one with an exact match read through a DataSet. Each search builds SQL into the shared strSql
''' field, doubling single quotes in the input, runs it through a new DAL, and writes the elapsed
''' milliseconds to Trace. Errors appear in a message box, and grpResultado stays hidden until a
''' search runs.
''' </summary>
Public Class Form1
    Dim strSql As String

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.grpResultado.Visible = False
    End Sub

    Private Sub btnLocalizar_Click(sender As Object, e As EventArgs) Handles btnLocalizar.Click
        ' Rejects only empty text or exactly one space, so input such as two spaces still reaches
        ' the query.
        If Me.txtNomeContato.Text = "" Or Me.txtNomeContato.Text = " " Then
            ErrorProvider1.SetError(Me.txtNomeContato, "Informe o nome do contato.")
            Exit Sub
        End If
        ErrorProvider1.SetError(Me.txtNomeContato, "")

        Try
            ' Doubling quotes keeps the input inside the literal: O'Brien becomes 'O''Brien'.
            strSql = "select * from Customers Where ContactName ='" & Me.txtNomeContato.Text.Replace("'", "''") & "'"
            Dim inicio As Date = Date.Now
            Dim dal As New DAL

            gdvResultado.DataSource = dal.getTabelaViaAdapter(strSql)
            ' The TimeSpan covers both the DAL call and the grid binding.
            Dim fim = Date.Now.Subtract(inicio)

            Trace.Write("Tempo gasto na consulta : " & fim.TotalMilliseconds.ToString)

            ' The input is cleared and the group shown only when the query succeeds.
            Me.txtNomeContato.Clear()
            Me.grpResultado.Visible = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtLetraNomeContato_TextChanged(sender As Object, e As EventArgs) Handles txtLetraNomeContato.TextChanged
        ' Empty text passes this check and produces LIKE '%', which matches every row with a
        ' non-null ContactName.
        If Me.txtLetraNomeContato.Text.Contains(" ") Then
            ErrorProvider1.SetError(Me.txtLetraNomeContato, "Informe a letra do nome do contato.")
            Exit Sub
        End If
        ErrorProvider1.SetError(Me.txtLetraNomeContato, "")

        Try
            strSql = "select * from Customers Where ContactName like '" & Me.txtLetraNomeContato.Text.Replace("'", "''") & "%'"
            Dim inicio As Date = Date.Now
            Dim dal As New DAL

            gdvResultado.DataSource = dal.getTabelaViaAdapter(strSql)
            Dim fim = Date.Now.Subtract(inicio)

            Trace.Write("Tempo gasto na consulta : " & fim.TotalMilliseconds.ToString)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Unlike the button search, the group is shown even after a failed query.
        Me.grpResultado.Visible = True
    End Sub

    Private Sub txtContatoNome_TextChanged(sender As Object, e As EventArgs) Handles txtContatoNome.TextChanged
        If Me.txtContatoNome.Text = "" Then
            ErrorProvider1.SetError(Me.txtContatoNome, "Informe o nome completo do contato.")
            Exit Sub
        End If
        ErrorProvider1.SetError(Me.txtContatoNome, "")

        Try
            strSql = "select * from Customers Where ContactName ='" & Me.txtContatoNome.Text.Replace("'", "''") & "'"
            Dim inicio As Date = Date.Now
            Dim dal As New DAL

            gdvResultado.DataSource = dal.getDataSet(strSql).Tables(0)
            Dim fim = Date.Now.Subtract(inicio)

            Trace.Write("Tempo gasto na consulta : " & fim.TotalMilliseconds.ToString)

            ' If the prefix box held text, clearing it fires that box's TextChanged handler, which
            ' then runs its own query with an empty prefix.
            Me.txtLetraNomeContato.Clear()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Me.grpResultado.Visible = True
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Dim dal As New DAL
        'Executando consulta via ORM 
        'Realizamos a consulta
        'Convertemos cada linha da tabela, para a entidade
        'Fazemos uma lista de Customer com os dados da tabela
        gdvResultado.DataSource = dal.getCustomers("Select * from Customers").ToList
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Dim dal As New DAL
        ' Binding the list lets the grid build its columns from the item properties.
        gdvResultado.DataSource = dal.getCustomers("Select * from Customers").ToList
        Me.grpResultado.Visible = True
    End Sub
End Class
