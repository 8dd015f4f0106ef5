Option Strict Off
Option Explicit On

' Typed DataSet of the chart of accounts. Configuracoes.Consultas fills it as WelroRenTbPlanodeContas; its TableName
' is TbPlanodeContas, the DataMember in FrmContasPagasPeriodo. Its adapters namespace is spelt
' DsPalnodeContasTableAdapters, as the form names it.

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DsPlanoContas
    Inherits Global.System.Data.DataSet
    
    Private tableWelroRenTbPlanodeContas As WelroRenTbPlanodeContasDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DsPlanoContas"
        Me.tableWelroRenTbPlanodeContas = New WelroRenTbPlanodeContasDataTable()
        MyBase.Tables.Add(Me.tableWelroRenTbPlanodeContas)
    End Sub
    
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property WelroRenTbPlanodeContas() As WelroRenTbPlanodeContasDataTable
        Get
            Return Me.tableWelroRenTbPlanodeContas
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class WelroRenTbPlanodeContasDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TbPlanodeContas")
            Dim columnIdNumero As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("IdNumero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            columnIdNumero.AutoIncrement = true
            columnIdNumero.AutoIncrementSeed = -1
            columnIdNumero.AutoIncrementStep = -1
            columnIdNumero.AllowDBNull = false
            columnIdNumero.ReadOnly = true
            columnIdNumero.Unique = true
            MyBase.Columns.Add(columnIdNumero)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PlanodeContas", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class

Namespace DsPalnodeContasTableAdapters
    
    ' FrmContasPagasPeriodo creates this adapter and sets ClearBeforeFill, but never fills through it.
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TbPlanodeContasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
    End Class
End Namespace
