Option Strict Off
Option Explicit On

'''<summary>
'''The data of the 発行一覧表 report: one row per patient of Q_連続印刷（発行一覧表）.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DataSet_連続印刷
    Inherits Global.System.Data.DataSet
    
    Private tabletbl発行一覧表 As Global.System.Data.DataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property tbl発行一覧表() As Global.System.Data.DataTable
        Get
            Return Me.tabletbl発行一覧表
        End Get
    End Property
    
    'The columns in the order of the values the 発行一覧表 button adds.
    Private Sub InitClass()
        Me.DataSetName = "DataSet_連続印刷"
        Me.tabletbl発行一覧表 = New Global.System.Data.DataTable("tbl発行一覧表")
        With Me.tabletbl発行一覧表.Columns
            .Add(New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            .Add(New Global.System.Data.DataColumn("患者名", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            .Add(New Global.System.Data.DataColumn("ﾌﾘｶﾞﾅ", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            .Add(New Global.System.Data.DataColumn("施術種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element))
            .Add(New Global.System.Data.DataColumn("法定FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            .Add(New Global.System.Data.DataColumn("都道府県番号", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            .Add(New Global.System.Data.DataColumn("保険種別ｺｰﾄﾞ", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            .Add(New Global.System.Data.DataColumn("保険種別名", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            .Add(New Global.System.Data.DataColumn("保険者番号", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            .Add(New Global.System.Data.DataColumn("続柄", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            .Add(New Global.System.Data.DataColumn("まる福", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            .Add(New Global.System.Data.DataColumn("施術日数", GetType(Short), Nothing, Global.System.Data.MappingType.Element))
        End With
        MyBase.Tables.Add(Me.tabletbl発行一覧表)
    End Sub
End Class
