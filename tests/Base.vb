Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports LORRAVIA

''' <summary>
''' The settings and databases the tests run on: the SQL Server stand-in on this machine, its
''' login, the system database and the company database that the start command creates.
''' </summary>
Module Base

    Public Const Empresa As String = "LORRAVIA"

    ''' <summary>Stores the settings as the settings panel does, with no earlier ones.</summary>
    Public Sub Configura(Optional ByVal senhaSql As String = "lorravia")
        Registry.CurrentUser.DeleteSubKeyTree("Software\CybeZo", False)
        Dim registo As New Obj_RstRegistry
        registo.NovaBase("localhost", Empresa, "2026", "26", "", "lorravia", senhaSql, "1234", "560", "FabrikamSistema", "manager", "", "PDF")
        Class_RstGlobais.LerRegistry()
    End Sub

    Public Function Ligacao(ByVal base As String) As SqlConnection
        Dim c As New SqlConnection("Data Source=localhost;Initial Catalog=" & base & ";User ID=lorravia;Password=lorravia")
        c.Open()
        Return c
    End Function

    Public Function Consulta(ByVal base As String, ByVal sql As String) As Object
        Using c = Ligacao(base)
            Return New SqlCommand(sql, c).ExecuteScalar()
        End Using
    End Function

    Public Function Executa(ByVal base As String, ByVal sql As String) As Integer
        Using c = Ligacao(base)
            Return New SqlCommand(sql, c).ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>Logs in through the login window, as a user does; the main window when it opens.</summary>
    Public Function Entra(ByVal ecra As Ecra, ByVal utilizador As String, ByVal senha As String) As FormRst0Principal
        Dim login As New FormRst0Login
        login.Show()
        login.UsernameTextBox.Text = utilizador
        login.PasswordTextBox.Text = senha
        login.OK.PerformClick()
        Ecra.Espera(100)
        Return Application.OpenForms.OfType(Of FormRst0Principal).FirstOrDefault()
    End Function

    ''' <summary>Connects the program's ERP company (Module2.oCompany) as the main window does.</summary>
    Public Function LigaErp() As SAPbobsCOM.Company
        Module2.oCompany = New SAPbobsCOM.CompanyClass With {.Server = "localhost", .CompanyDB = Empresa, .DbUserName = "lorravia", .DbPassword = "lorravia"}
        Assert.Equal(0, Module2.oCompany.Connect())
        Return Module2.oCompany
    End Function

    ''' <summary>A grid's rows, without the new-row line.</summary>
    Public Function Linhas(ByVal grelha As DataGridView) As List(Of DataGridViewRow)
        Return grelha.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList()
    End Function

    Public Function Botoes(ByVal painel As Control) As List(Of Button)
        Return painel.Controls.OfType(Of Button).ToList()
    End Function

    ''' <summary>
    ''' A released production order added through the ERP stand-in, with a line per component
    ''' (item, warehouse, base quantity); its key.
    ''' </summary>
    Public Function OrdemDeProducao(ByVal artigo As String, ByVal armazem As String, ByVal quantidade As Double, ByVal ParamArray componentes As Object()()) As String
        Dim erp = LigaErp()
        Dim o As SAPbobsCOM.ProductionOrders = erp.GetBusinessObject(SAPbobsCOM.BoObjectTypes.oProductionOrders)
        o.ItemNo = artigo
        o.Warehouse = armazem
        o.PlannedQuantity = quantidade
        o.ProductionOrderStatus = SAPbobsCOM.BoProductionOrderStatusEnum.boposReleased
        For i = 0 To componentes.Length - 1
            If i > 0 Then o.Lines.Add()
            o.Lines.ItemNo = componentes(i)(0)
            o.Lines.Warehouse = componentes(i)(1)
            o.Lines.BaseQuantity = componentes(i)(2)
        Next
        Assert.Equal(0, o.Add())
        Dim chave As String = ""
        erp.GetNewObjectCode(chave)
        Return chave
    End Function

    Public Function Corre(ByVal programa As String, ByVal argumentos As String) As String
        Dim p = Process.Start(New ProcessStartInfo(programa, argumentos) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim saida = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return saida
    End Function

End Module
