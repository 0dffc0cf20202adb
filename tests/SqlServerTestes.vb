Imports System.Data
Imports System.Data.SqlClient
Imports LORRAVIA

''' <summary>The SQL Server stand-in's rules, through System.Data.SqlClient as the program uses it.</summary>
Public Class SqlServerTestes

    <Fact>
    Public Sub StandIn_TiposParametrosBitErrosContagensETransaccoes()
        ' The connection goes to the company database, and the whole scenario runs on this one
        ' connection.
        Using c = Ligacao(Empresa)
            ' The table is dropped if left from an earlier run and recreated, so counts below
            ' start from zero. The dbo prefix is accepted in the drop.
            Call New SqlCommand("drop table if exists dbo.teste_regras; create table teste_regras (id serial, n integer, f float, d timestamp, b boolean, t varchar(10))", c).ExecuteNonQuery()

            ' Text parameters for number, date and bit columns, 1/0 for bit, N'' and dbo.
            Dim insere As New SqlCommand("insert into dbo.teste_regras (n, f, d, b, t) values (@n, @f, @d, @b, N'um')", c)
            ' Every value except @f is passed as text. "7" goes into an integer, "1" into a
            ' boolean, and the month-first date is read as 15 March (checked below).
            insere.Parameters.AddWithValue("@n", "7")
            insere.Parameters.AddWithValue("@f", 2.5)
            insere.Parameters.AddWithValue("@d", "03-15-2024 14:05:09")
            insere.Parameters.AddWithValue("@b", "1")
            Assert.Equal(1, insere.ExecuteNonQuery())
            ' Literal 0 goes into the boolean column and '0' into the varchar. The row leaves f
            ' and d unset.
            Assert.Equal(1, New SqlCommand("insert into teste_regras (n, b, t) values (8, 0, '0')", c).ExecuteNonQuery())
            ' Both rows have n of 7 or 8, so both match n >= 7 and the affected count is 2.
            Assert.Equal(2, New SqlCommand("update teste_regras set b = 1 where n >= 7", c).ExecuteNonQuery())

            ' Two statements in one command give two result sets, read in turn with NextResult.
            Using r = New SqlCommand("select n, f, d, b, t, id from teste_regras where n = 7; select count(*) as quantos from teste_regras", c).ExecuteReader()
                Assert.True(r.Read())
                Assert.Equal(7, r("n"))
                ' The column is looked up as "F" though created as f: names are matched regardless
                ' of case.
                Assert.Equal(2.5, r("F"))
                Assert.Equal(New DateTime(2024, 3, 15, 14, 5, 9), r("d"))
                Assert.Equal(True, r("b"))
                Assert.Equal("um", r("t"))
                ' Ordinal 5 is id because the select lists it last, not where the table defines
                ' it.
                Assert.Equal("id", r.GetName(5))
                Assert.True(r.NextResult())
                Assert.True(r.Read())
                Assert.Equal(2L, Convert.ToInt64(r("quantos")))
            End Using

            Dim nulos As New DataTable
            ' Fill types the float column as Double even for this row. Its date is DBNull because
            ' the second insert never set d.
            Call New SqlDataAdapter("select f, d from teste_regras where n = 8", c).Fill(nulos)
            Assert.Equal(GetType(Double), nulos.Columns("f").DataType)
            Assert.True(IsDBNull(nulos.Rows(0)("d")))

            ' An unknown table raises SqlException, and the message names the table.
            Dim erro = Assert.Throws(Of SqlException)(Sub() Call New SqlCommand("select * from nao_existe", c).ExecuteReader())
            Assert.Contains("nao_existe", erro.Message)

            ' Transactions are plain commands. After ROLLBACK the delete is undone and both rows
            ' remain; after COMMIT only row n = 8 is gone, leaving one.
            Call New SqlCommand("BEGIN TRANSACTION", c).ExecuteNonQuery()
            Call New SqlCommand("delete from teste_regras", c).ExecuteNonQuery()
            Call New SqlCommand("ROLLBACK", c).ExecuteNonQuery()
            Assert.Equal(2L, Convert.ToInt64(New SqlCommand("select count(*) from teste_regras", c).ExecuteScalar()))
            Call New SqlCommand("BEGIN TRANSACTION", c).ExecuteNonQuery()
            Call New SqlCommand("delete from teste_regras where n = 8", c).ExecuteNonQuery()
            Call New SqlCommand("COMMIT", c).ExecuteNonQuery()
            Assert.Equal(1L, Convert.ToInt64(New SqlCommand("select count(*) from teste_regras", c).ExecuteScalar()))
            Call New SqlCommand("drop table teste_regras", c).ExecuteNonQuery()
        End Using
        ' Opening a connection to a database that does not exist throws SqlException as well.
        Assert.Throws(Of SqlException)(Sub() Ligacao("BASE_QUE_NAO_EXISTE"))
    End Sub

    <Fact>
    Public Sub ValoresPorDefeito_PreenchidosDaVista()
        Configura()
        ' One defaults row is set for module REC, with 5, 'GR', 3 and 'Armazém' in column order.
        Executa(Empresa, "delete from USR_LorraVia_ValoresPorDefeitoNoModulo; insert into USR_LorraVia_ValoresPorDefeitoNoModulo values ('REC', 5, 'GR', 3, 'Armazém')")
        Dim documento, departamento As Integer
        Dim abreviatura As String = "", descricao As String = ""
        ' The method returns its results through the ByRef arguments, filled from the REC row.
        Call New obj_ValoresFormulario().ProcuraValoresDefeiroNoModulo("REC", documento, departamento, abreviatura, descricao)
        Assert.Equal({5, 3}, {documento, departamento})
        Assert.Equal({"GR", "Armazém"}, {abreviatura, descricao})
    End Sub

End Class
