Option Strict Off
Option Explicit On

' Typed DataSet read by its WelroRenTbMensalistaTableAdapter and filled by Configuracoes.Relatorios; the column
' order is the one FrmProdutosVendidosMensalistas reads by index.

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DsProdutosVendidosMensalistas
    Inherits Global.System.Data.DataSet
    
    Private tableWelroRenTbMensalista As WelroRenTbMensalistaDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DsProdutosVendidosMensalistas"
        Me.tableWelroRenTbMensalista = New WelroRenTbMensalistaDataTable()
        MyBase.Tables.Add(Me.tableWelroRenTbMensalista)
    End Sub
    
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property WelroRenTbMensalista() As WelroRenTbMensalistaDataTable
        Get
            Return Me.tableWelroRenTbMensalista
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class WelroRenTbMensalistaDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("WelroRenTbMensalista")
            Dim columnIdNumero As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("IdNumero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            columnIdNumero.AutoIncrement = true
            columnIdNumero.AutoIncrementSeed = -1
            columnIdNumero.AutoIncrementStep = -1
            columnIdNumero.AllowDBNull = false
            columnIdNumero.ReadOnly = true
            columnIdNumero.Unique = true
            MyBase.Columns.Add(columnIdNumero)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("data", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("produto", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("quantidade", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("valor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CodigoBarras", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Empresa", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class
