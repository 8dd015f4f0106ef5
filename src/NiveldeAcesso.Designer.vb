Option Strict Off
Option Explicit On

' Typed DataSet of the access levels offered by FrmUsuario.

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class NiveldeAcesso
    Inherits Global.System.Data.DataSet
    
    Private tableTbNivelAcesso As TbNivelAcessoDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "NiveldeAcesso"
        Me.tableTbNivelAcesso = New TbNivelAcessoDataTable()
        MyBase.Tables.Add(Me.tableTbNivelAcesso)
    End Sub
    
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TbNivelAcesso() As TbNivelAcessoDataTable
        Get
            Return Me.tableTbNivelAcesso
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TbNivelAcessoDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TbNivelAcesso")
            MyBase.Columns.Add(New Global.System.Data.DataColumn("DisplayNivel", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ValorNivel", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class

Namespace NiveldeAcessoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TbNivelAcessoTableAdapter
        Inherits Global.WelroRen.TableAdapterBase
        
        Protected Overrides Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand("SELECT DisplayNivel, ValorNivel FROM TbNivelAcesso", Me.Connection)
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As NiveldeAcesso.TbNivelAcessoDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
