Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl領収書DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl領収書Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl領収書RowChanged As tbl領収書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl領収書RowDeleting As tbl領収書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl領収書RowDeleted As tbl領収書RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl領収書Row(ByVal row As tbl領収書Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl領収書Row(ByVal 患者ID As String, ByVal 施術期間_年号 As String, ByVal 施術期間_年 As String, ByVal 施術期間_月 As String, ByVal 施術期間_日自 As String, ByVal 施術期間_日至 As String, ByVal 施術日数 As Short, ByVal 施術合計額 As Decimal, ByVal 一部負担金 As Decimal, ByVal ﾏｯｻｰｼﾞ金額 As Decimal, ByVal 初検料 As Decimal, ByVal 鍼灸金額 As Decimal, ByVal 特別地域金額 As Decimal, ByVal 往療金額 As Decimal, ByVal 施術報告書交付料 As Decimal, ByVal 償還払FLG As Short, ByVal 保険外名称 As String, ByVal 保険外料金 As Decimal) As tbl領収書Row
            Dim rowtbl領収書Row As tbl領収書Row = CType(Me.NewRow,tbl領収書Row)
            Dim columnValuesArray() As Object = New Object() {患者ID, 施術期間_年号, 施術期間_年, 施術期間_月, 施術期間_日自, 施術期間_日至, 施術日数, 施術合計額, 一部負担金, ﾏｯｻｰｼﾞ金額, 初検料, 鍼灸金額, 特別地域金額, 往療金額, 施術報告書交付料, 償還払FLG, 保険外名称, 保険外料金}
            rowtbl領収書Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl領収書Row)
            Return rowtbl領収書Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl領収書DataTable = CType(MyBase.Clone,tbl領収書DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl領収書DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column患者ID = MyBase.Columns("患者ID")
            Me.column施術期間_年号 = MyBase.Columns("施術期間_年号")
            Me.column施術期間_年 = MyBase.Columns("施術期間_年")
            Me.column施術期間_月 = MyBase.Columns("施術期間_月")
            Me.column施術期間_日自 = MyBase.Columns("施術期間_日自")
            Me.column施術期間_日至 = MyBase.Columns("施術期間_日至")
            Me.column施術日数 = MyBase.Columns("施術日数")
            Me.column施術合計額 = MyBase.Columns("施術合計額")
            Me.column一部負担金 = MyBase.Columns("一部負担金")
            Me.columnﾏｯｻｰｼﾞ金額 = MyBase.Columns("ﾏｯｻｰｼﾞ金額")
            Me.column初検料 = MyBase.Columns("初検料")
            Me.column鍼灸金額 = MyBase.Columns("鍼灸金額")
            Me.column特別地域金額 = MyBase.Columns("特別地域金額")
            Me.column往療金額 = MyBase.Columns("往療金額")
            Me.column施術報告書交付料 = MyBase.Columns("施術報告書交付料")
            Me.column償還払FLG = MyBase.Columns("償還払FLG")
            Me.column保険外名称 = MyBase.Columns("保険外名称")
            Me.column保険外料金 = MyBase.Columns("保険外料金")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column施術期間_年号 = New Global.System.Data.DataColumn("施術期間_年号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術期間_年号)
            Me.column施術期間_年 = New Global.System.Data.DataColumn("施術期間_年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術期間_年)
            Me.column施術期間_月 = New Global.System.Data.DataColumn("施術期間_月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術期間_月)
            Me.column施術期間_日自 = New Global.System.Data.DataColumn("施術期間_日自", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術期間_日自)
            Me.column施術期間_日至 = New Global.System.Data.DataColumn("施術期間_日至", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術期間_日至)
            Me.column施術日数 = New Global.System.Data.DataColumn("施術日数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術日数)
            Me.column施術合計額 = New Global.System.Data.DataColumn("施術合計額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術合計額)
            Me.column一部負担金 = New Global.System.Data.DataColumn("一部負担金", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column一部負担金)
            Me.columnﾏｯｻｰｼﾞ金額 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ金額)
            Me.column初検料 = New Global.System.Data.DataColumn("初検料", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初検料)
            Me.column鍼灸金額 = New Global.System.Data.DataColumn("鍼灸金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼灸金額)
            Me.column特別地域金額 = New Global.System.Data.DataColumn("特別地域金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特別地域金額)
            Me.column往療金額 = New Global.System.Data.DataColumn("往療金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療金額)
            Me.column施術報告書交付料 = New Global.System.Data.DataColumn("施術報告書交付料", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術報告書交付料)
            Me.column償還払FLG = New Global.System.Data.DataColumn("償還払FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column償還払FLG)
            Me.column保険外名称 = New Global.System.Data.DataColumn("保険外名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険外名称)
            Me.column保険外料金 = New Global.System.Data.DataColumn("保険外料金", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険外料金)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint111", New Global.System.Data.DataColumn() {Me.column患者ID}, false))
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.Unique = true
            Me.column患者ID.MaxLength = 4
            Me.column施術期間_年号.MaxLength = 4
            Me.column施術期間_年.MaxLength = 2
            Me.column施術期間_月.MaxLength = 2
            Me.column施術期間_日自.MaxLength = 2
            Me.column施術期間_日至.MaxLength = 2
            Me.column施術日数.DefaultValue = CType(0,Short)
            Me.column施術合計額.DefaultValue = CType(0,Decimal)
            Me.column一部負担金.DefaultValue = CType(0,Decimal)
            Me.columnﾏｯｻｰｼﾞ金額.DefaultValue = CType(0,Decimal)
            Me.column初検料.DefaultValue = CType(0,Decimal)
            Me.column鍼灸金額.DefaultValue = CType(0,Decimal)
            Me.column特別地域金額.DefaultValue = CType(0,Decimal)
            Me.column往療金額.DefaultValue = CType(0,Decimal)
            Me.column施術報告書交付料.DefaultValue = CType(0,Decimal)
            Me.column償還払FLG.DefaultValue = CType(0,Short)
            Me.column保険外名称.MaxLength = 20
            Me.column保険外料金.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl領収書Row() As tbl領収書Row
            Return CType(Me.NewRow,tbl領収書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl領収書Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl領収書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl領収書RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl領収書RowChanged(Me, New tbl領収書RowChangeEvent(CType(e.Row,tbl領収書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl領収書RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl領収書RowChanging(Me, New tbl領収書RowChangeEvent(CType(e.Row,tbl領収書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl領収書RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl領収書RowDeleted(Me, New tbl領収書RowChangeEvent(CType(e.Row,tbl領収書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl領収書RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl領収書RowDeleting(Me, New tbl領収書RowChangeEvent(CType(e.Row,tbl領収書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl領収書Row(ByVal row As tbl領収書Row)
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
            attribute2.FixedValue = "tbl領収書DataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl施術報告書DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl施術報告書Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column患者名 As Global.System.Data.DataColumn
        
        Private columnﾌﾘｶﾞﾅ As Global.System.Data.DataColumn
        
        Private column生年月日_年号 As Global.System.Data.DataColumn
        
        Private column生年月日 As Global.System.Data.DataColumn
        
        Private column住所 As Global.System.Data.DataColumn
        
        Private column同意医師名 As Global.System.Data.DataColumn
        
        Private column同意病院名 As Global.System.Data.DataColumn
        
        Private column内容 As Global.System.Data.DataColumn
        
        Private column平均回数 As Global.System.Data.DataColumn
        
        Private column経過 As Global.System.Data.DataColumn
        
        Private column特記 As Global.System.Data.DataColumn
        
        Private column交付年号 As Global.System.Data.DataColumn
        
        Private column交付年 As Global.System.Data.DataColumn
        
        Private column交付月 As Global.System.Data.DataColumn
        
        Private column交付日 As Global.System.Data.DataColumn
        
        Private column機関ｺｰﾄﾞ As Global.System.Data.DataColumn
        
        Private column施術所名 As Global.System.Data.DataColumn
        
        Private column施術者名 As Global.System.Data.DataColumn
        
        Private column会員番号 As Global.System.Data.DataColumn
        
        Private column施術所郵便番号 As Global.System.Data.DataColumn
        
        Private column施術所住所 As Global.System.Data.DataColumn
        
        Private column施術所電話番号 As Global.System.Data.DataColumn
        
        Private column施術所FAX番号 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl施術報告書"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 患者IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column患者ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 患者名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column患者名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ﾌﾘｶﾞﾅColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnﾌﾘｶﾞﾅ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 生年月日_年号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column生年月日_年号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 生年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column生年月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 住所Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住所
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 同意医師名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column同意医師名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 同意病院名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column同意病院名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 内容Column() As Global.System.Data.DataColumn
            Get
                Return Me.column内容
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 平均回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column平均回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 経過Column() As Global.System.Data.DataColumn
            Get
                Return Me.column経過
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 特記Column() As Global.System.Data.DataColumn
            Get
                Return Me.column特記
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 交付年号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column交付年号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 交付年Column() As Global.System.Data.DataColumn
            Get
                Return Me.column交付年
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 交付月Column() As Global.System.Data.DataColumn
            Get
                Return Me.column交付月
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 交付日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column交付日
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
        
    End Class
    
End Class
