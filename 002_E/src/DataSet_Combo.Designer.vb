Option Strict Off
Option Explicit On

'''<summary>
'''The lists the sheets' combo boxes are bound to (code and name of each entry).
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DataSet_Combo
    Inherits Global.System.Data.DataSet
    
    Private tabletbl生年年号 As Global.System.Data.DataTable
    
    Private tabletbl被生年年号 As Global.System.Data.DataTable
    
    Private tabletbl保険種別 As Global.System.Data.DataTable
    
    Private tabletbl鍼灸施術 As Global.System.Data.DataTable
    
    Private tabletblまる福 As Global.System.Data.DataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property tbl生年年号() As Global.System.Data.DataTable
        Get
            Return Me.tabletbl生年年号
        End Get
    End Property
    
    Public ReadOnly Property tbl被生年年号() As Global.System.Data.DataTable
        Get
            Return Me.tabletbl被生年年号
        End Get
    End Property
    
    Public ReadOnly Property tbl保険種別() As Global.System.Data.DataTable
        Get
            Return Me.tabletbl保険種別
        End Get
    End Property
    
    Public ReadOnly Property tbl鍼灸施術() As Global.System.Data.DataTable
        Get
            Return Me.tabletbl鍼灸施術
        End Get
    End Property
    
    Public ReadOnly Property tblまる福() As Global.System.Data.DataTable
        Get
            Return Me.tabletblまる福
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "DataSet_Combo"
        Me.tabletbl生年年号 = Me.InitTable("tbl生年年号", "年号ｺｰﾄﾞ", "年号名")
        Me.tabletbl被生年年号 = Me.InitTable("tbl被生年年号", "年号ｺｰﾄﾞ", "年号名")
        Me.tabletbl保険種別 = Me.InitTable("tbl保険種別", "保険種別ｺｰﾄﾞ", "保険種別名")
        Me.tabletbl鍼灸施術 = Me.InitTable("tbl鍼灸施術", "鍼灸施術ｺｰﾄﾞ", "鍼灸施術名")
        Me.tabletblまる福 = Me.InitTable("tblまる福", "種別ｺｰﾄﾞ", "種別名")
    End Sub
    
    'A code column (smallint in the masters) and a name column, in the order the sheets add them.
    Private Function InitTable(ByVal tableName As String, ByVal codeColumn As String, ByVal nameColumn As String) As Global.System.Data.DataTable
        Dim table As Global.System.Data.DataTable = New Global.System.Data.DataTable(tableName)
        table.Columns.Add(New Global.System.Data.DataColumn(codeColumn, GetType(Short), Nothing, Global.System.Data.MappingType.Element))
        table.Columns.Add(New Global.System.Data.DataColumn(nameColumn, GetType(String), Nothing, Global.System.Data.MappingType.Element))
        MyBase.Tables.Add(table)
        Return table
    End Function
End Class
