Option Strict Off
Option Explicit On

' Typed DataSet of the customers for the reports FrmRelatorioClienteNome and RelatorioClienteData.

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DataSet16
    Inherits Global.System.Data.DataSet
    
    Private tableTbCliente As TbClienteDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DataSet16"
        Me.tableTbCliente = New TbClienteDataTable()
        MyBase.Tables.Add(Me.tableTbCliente)
    End Sub
    
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TbCliente() As TbClienteDataTable
        Get
            Return Me.tableTbCliente
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TbClienteDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TbCliente")
            Dim columnIdNumero As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("IdNumero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            columnIdNumero.AutoIncrement = true
            columnIdNumero.AutoIncrementSeed = -1
            columnIdNumero.AutoIncrementStep = -1
            columnIdNumero.AllowDBNull = false
            columnIdNumero.ReadOnly = true
            columnIdNumero.Unique = true
            MyBase.Columns.Add(columnIdNumero)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("rg", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("datanascimento", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("endereco", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("bairro", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("cidade", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("uf", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("telefone1", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("telefone2", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("cep", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class

Namespace DataSet16TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TbClienteTableAdapter
        Inherits Global.WelroRen.TableAdapterBase
        
        Protected Overrides Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand("SELECT IdNumero, cpf, rg, nome, datanascimento, endereco, bairro, cidade, uf, telefone1, telefone2, email, obs, cep FROM TbCliente", Me.Connection)
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand("SELECT IdNumero, cpf, rg, nome, datanascimento, endereco, bairro, cidade, uf, telefone1, telefone2, email, obs, cep FROM TbCliente WHERE (nome LIKE @Nome + '%')", Me.Connection)
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nome", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nome", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand("SELECT IdNumero, cpf, rg, nome, datanascimento, endereco, bairro, cidade, uf, telefone1, telefone2, email, obs, cep FROM TbCliente WHERE (datanascimento = @DataNascimento)", Me.Connection)
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataNascimento", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "datanascimento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet16.TbClienteDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function FillByPorNome(ByVal dataTable As DataSet16.TbClienteDataTable, ByVal Nome As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Nome Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Nome,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function FillByPorData(ByVal dataTable As DataSet16.TbClienteDataTable, ByVal DataNascimento As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (DataNascimento Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DataNascimento,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
