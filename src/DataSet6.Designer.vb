Option Strict Off
Option Explicit On

' Typed DataSet of tbTipoLogradouro, the list behind a combo box of FrmEmpresa and FrmCliente.

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DataSet6
    Inherits Global.System.Data.DataSet
    
    Private tabletbTipoLogradouro As tbTipoLogradouroDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DataSet6"
        Me.tabletbTipoLogradouro = New tbTipoLogradouroDataTable()
        MyBase.Tables.Add(Me.tabletbTipoLogradouro)
    End Sub
    
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tbTipoLogradouro() As tbTipoLogradouroDataTable
        Get
            Return Me.tabletbTipoLogradouro
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tbTipoLogradouroDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("tbTipoLogradouro")
            MyBase.Columns.Add(New Global.System.Data.DataColumn("descTipoLogradouro", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class

Namespace DataSet6TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class tbTipoLogradouroTableAdapter
        Inherits Global.WelroRen.TableAdapterBase
        
        Protected Overrides Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand("SELECT descTipoLogradouro FROM tbTipoLogradouro", Me.Connection)
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet6.tbTipoLogradouroDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
