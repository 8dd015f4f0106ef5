Option Strict Off
Option Explicit On

' Typed DataSet of the Localidades table, read by DataSet2TableAdapters.LocalidadesTableAdapter.

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Private tableLocalidades As LocalidadesDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DataSet2"
        Me.tableLocalidades = New LocalidadesDataTable()
        MyBase.Tables.Add(Me.tableLocalidades)
    End Sub
    
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Localidades() As LocalidadesDataTable
        Get
            Return Me.tableLocalidades
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class LocalidadesDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("Localidades")
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CHAVELOC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("NOMELOC", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CEPLOC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("UFLOC", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("TIPO", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SITUACAOLOC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CHVSUBORLOC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("DR_LOCAL", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("REOP_LOCAL", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("OPER_LOCAL", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class
