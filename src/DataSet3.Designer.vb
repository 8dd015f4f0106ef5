Option Strict Off
Option Explicit On

' Typed DataSet of tbCidade, the list behind a combo box of FrmEmpresa and FrmCliente.

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DataSet3
    Inherits Global.System.Data.DataSet
    
    Private tabletbCidade As tbCidadeDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DataSet3"
        Me.tabletbCidade = New tbCidadeDataTable()
        MyBase.Tables.Add(Me.tabletbCidade)
    End Sub
    
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tbCidade() As tbCidadeDataTable
        Get
            Return Me.tabletbCidade
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tbCidadeDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("tbCidade")
            MyBase.Columns.Add(New Global.System.Data.DataColumn("UF", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class

Namespace DataSet3TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class tbCidadeTableAdapter
        Inherits Global.WelroRen.TableAdapterBase
        
        Protected Overrides Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand("SELECT UF FROM tbCidade", Me.Connection)
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet3.tbCidadeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
