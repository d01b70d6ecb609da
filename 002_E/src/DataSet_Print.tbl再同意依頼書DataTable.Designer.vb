Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl再同意依頼書DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl再同意依頼書Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 再同意年号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column再同意年号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 再同意年Column() As Global.System.Data.DataColumn
            Get
                Return Me.column再同意年
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 再同意月Column() As Global.System.Data.DataColumn
            Get
                Return Me.column再同意月
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 再同意日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column再同意日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 再同意補足Column() As Global.System.Data.DataColumn
            Get
                Return Me.column再同意補足
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 高診年号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column高診年号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 高診年Column() As Global.System.Data.DataColumn
            Get
                Return Me.column高診年
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 高診月Column() As Global.System.Data.DataColumn
            Get
                Return Me.column高診月
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 高診日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column高診日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 高診症状Column() As Global.System.Data.DataColumn
            Get
                Return Me.column高診症状
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 機関ｺｰﾄﾞColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column機関ｺｰﾄﾞ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術所名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術所名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術者名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術者名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 会員番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column会員番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術所郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術所郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術所住所Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術所住所
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術所電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術所電話番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術所FAX番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術所FAX番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As tbl再同意依頼書Row
            Get
                Return CType(Me.Rows(index),tbl再同意依頼書Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl再同意依頼書RowChanging As tbl再同意依頼書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl再同意依頼書RowChanged As tbl再同意依頼書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl再同意依頼書RowDeleting As tbl再同意依頼書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl再同意依頼書RowDeleted As tbl再同意依頼書RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl再同意依頼書Row(ByVal row As tbl再同意依頼書Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl再同意依頼書Row(ByVal 患者ID As String, ByVal 患者名 As String, ByVal 施術種別 As Short, ByVal 同意医師名 As String, ByVal 同意病院名 As String, ByVal 同意日 As String, ByVal 要加療期間 As String, ByVal 再同意年号 As String, ByVal 再同意年 As String, ByVal 再同意月 As String, ByVal 再同意日 As String, ByVal 再同意補足 As String, ByVal 高診年号 As String, ByVal 高診年 As String, ByVal 高診月 As String, ByVal 高診日 As String, ByVal 高診症状 As String, ByVal 機関ｺｰﾄﾞ As String, ByVal 施術所名 As String, ByVal 施術者名 As String, ByVal 会員番号 As String, ByVal 施術所郵便番号 As String, ByVal 施術所住所 As String, ByVal 施術所電話番号 As String, ByVal 施術所FAX番号 As String) As tbl再同意依頼書Row
            Dim rowtbl再同意依頼書Row As tbl再同意依頼書Row = CType(Me.NewRow,tbl再同意依頼書Row)
            Dim columnValuesArray() As Object = New Object() {患者ID, 患者名, 施術種別, 同意医師名, 同意病院名, 同意日, 要加療期間, 再同意年号, 再同意年, 再同意月, 再同意日, 再同意補足, 高診年号, 高診年, 高診月, 高診日, 高診症状, 機関ｺｰﾄﾞ, 施術所名, 施術者名, 会員番号, 施術所郵便番号, 施術所住所, 施術所電話番号, 施術所FAX番号}
            rowtbl再同意依頼書Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl再同意依頼書Row)
            Return rowtbl再同意依頼書Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy患者ID(ByVal 患者ID As String) As tbl再同意依頼書Row
            Return CType(Me.Rows.Find(New Object() {患者ID}),tbl再同意依頼書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl再同意依頼書DataTable = CType(MyBase.Clone,tbl再同意依頼書DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl再同意依頼書DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column患者ID = MyBase.Columns("患者ID")
            Me.column患者名 = MyBase.Columns("患者名")
            Me.column施術種別 = MyBase.Columns("施術種別")
            Me.column同意医師名 = MyBase.Columns("同意医師名")
            Me.column同意病院名 = MyBase.Columns("同意病院名")
            Me.column同意日 = MyBase.Columns("同意日")
            Me.column要加療期間 = MyBase.Columns("要加療期間")
            Me.column再同意年号 = MyBase.Columns("再同意年号")
            Me.column再同意年 = MyBase.Columns("再同意年")
            Me.column再同意月 = MyBase.Columns("再同意月")
            Me.column再同意日 = MyBase.Columns("再同意日")
            Me.column再同意補足 = MyBase.Columns("再同意補足")
            Me.column高診年号 = MyBase.Columns("高診年号")
            Me.column高診年 = MyBase.Columns("高診年")
            Me.column高診月 = MyBase.Columns("高診月")
            Me.column高診日 = MyBase.Columns("高診日")
            Me.column高診症状 = MyBase.Columns("高診症状")
            Me.column機関ｺｰﾄﾞ = MyBase.Columns("機関ｺｰﾄﾞ")
            Me.column施術所名 = MyBase.Columns("施術所名")
            Me.column施術者名 = MyBase.Columns("施術者名")
            Me.column会員番号 = MyBase.Columns("会員番号")
            Me.column施術所郵便番号 = MyBase.Columns("施術所郵便番号")
            Me.column施術所住所 = MyBase.Columns("施術所住所")
            Me.column施術所電話番号 = MyBase.Columns("施術所電話番号")
            Me.column施術所FAX番号 = MyBase.Columns("施術所FAX番号")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column患者名 = New Global.System.Data.DataColumn("患者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者名)
            Me.column施術種別 = New Global.System.Data.DataColumn("施術種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術種別)
            Me.column同意医師名 = New Global.System.Data.DataColumn("同意医師名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column同意医師名)
            Me.column同意病院名 = New Global.System.Data.DataColumn("同意病院名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column同意病院名)
            Me.column同意日 = New Global.System.Data.DataColumn("同意日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column同意日)
            Me.column要加療期間 = New Global.System.Data.DataColumn("要加療期間", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column要加療期間)
            Me.column再同意年号 = New Global.System.Data.DataColumn("再同意年号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column再同意年号)
            Me.column再同意年 = New Global.System.Data.DataColumn("再同意年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column再同意年)
            Me.column再同意月 = New Global.System.Data.DataColumn("再同意月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column再同意月)
            Me.column再同意日 = New Global.System.Data.DataColumn("再同意日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column再同意日)
            Me.column再同意補足 = New Global.System.Data.DataColumn("再同意補足", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column再同意補足)
            Me.column高診年号 = New Global.System.Data.DataColumn("高診年号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column高診年号)
            Me.column高診年 = New Global.System.Data.DataColumn("高診年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column高診年)
            Me.column高診月 = New Global.System.Data.DataColumn("高診月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column高診月)
            Me.column高診日 = New Global.System.Data.DataColumn("高診日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column高診日)
            Me.column高診症状 = New Global.System.Data.DataColumn("高診症状", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column高診症状)
            Me.column機関ｺｰﾄﾞ = New Global.System.Data.DataColumn("機関ｺｰﾄﾞ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column機関ｺｰﾄﾞ)
            Me.column施術所名 = New Global.System.Data.DataColumn("施術所名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術所名)
            Me.column施術者名 = New Global.System.Data.DataColumn("施術者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術者名)
            Me.column会員番号 = New Global.System.Data.DataColumn("会員番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column会員番号)
            Me.column施術所郵便番号 = New Global.System.Data.DataColumn("施術所郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術所郵便番号)
            Me.column施術所住所 = New Global.System.Data.DataColumn("施術所住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術所住所)
            Me.column施術所電話番号 = New Global.System.Data.DataColumn("施術所電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術所電話番号)
            Me.column施術所FAX番号 = New Global.System.Data.DataColumn("施術所FAX番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術所FAX番号)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column患者ID}, true))
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.Unique = true
            Me.column患者ID.MaxLength = 4
            Me.column患者名.MaxLength = 20
            Me.column施術種別.DefaultValue = CType(0S,Short)
            Me.column同意医師名.MaxLength = 20
            Me.column同意病院名.MaxLength = 80
            Me.column同意日.MaxLength = 20
            Me.column要加療期間.MaxLength = 20
            Me.column再同意年号.MaxLength = 4
            Me.column再同意年.MaxLength = 2
            Me.column再同意月.MaxLength = 2
            Me.column再同意日.MaxLength = 2
            Me.column高診年号.MaxLength = 4
            Me.column高診年.MaxLength = 2
            Me.column高診月.MaxLength = 2
            Me.column高診日.MaxLength = 2
            Me.column機関ｺｰﾄﾞ.MaxLength = 10
            Me.column施術所名.MaxLength = 60
            Me.column施術者名.MaxLength = 20
            Me.column会員番号.MaxLength = 10
            Me.column施術所郵便番号.MaxLength = 8
            Me.column施術所住所.MaxLength = 80
            Me.column施術所電話番号.MaxLength = 20
            Me.column施術所FAX番号.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl再同意依頼書Row() As tbl再同意依頼書Row
            Return CType(Me.NewRow,tbl再同意依頼書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl再同意依頼書Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl再同意依頼書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl再同意依頼書RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl再同意依頼書RowChanged(Me, New tbl再同意依頼書RowChangeEvent(CType(e.Row,tbl再同意依頼書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl再同意依頼書RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl再同意依頼書RowChanging(Me, New tbl再同意依頼書RowChangeEvent(CType(e.Row,tbl再同意依頼書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl再同意依頼書RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl再同意依頼書RowDeleted(Me, New tbl再同意依頼書RowChangeEvent(CType(e.Row,tbl再同意依頼書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl再同意依頼書RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl再同意依頼書RowDeleting(Me, New tbl再同意依頼書RowChangeEvent(CType(e.Row,tbl再同意依頼書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl再同意依頼書Row(ByVal row As tbl再同意依頼書Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet_Print = New DataSet_Print()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl再同意依頼書DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
