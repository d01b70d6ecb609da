Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl往療内訳表DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl往療内訳表Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column行 As Global.System.Data.DataColumn
        
        Private column患者名 As Global.System.Data.DataColumn
        
        Private columnﾌﾘｶﾞﾅ As Global.System.Data.DataColumn
        
        Private column法定FLG As Global.System.Data.DataColumn
        
        Private column県番号 As Global.System.Data.DataColumn
        
        Private column保険者番号 As Global.System.Data.DataColumn
        
        Private column被保険者住所 As Global.System.Data.DataColumn
        
        Private column往療理由ｺｰﾄﾞ1 As Global.System.Data.DataColumn
        
        Private column往療理由ｺｰﾄﾞ2 As Global.System.Data.DataColumn
        
        Private column往療理由ｺｰﾄﾞ3 As Global.System.Data.DataColumn
        
        Private column往療理由その他 As Global.System.Data.DataColumn
        
        Private column保健所登録区分 As Global.System.Data.DataColumn
        
        Private column往療日 As Global.System.Data.DataColumn
        
        Private column同一建物 As Global.System.Data.DataColumn
        
        Private column施術者名 As Global.System.Data.DataColumn
        
        Private column往療の起点 As Global.System.Data.DataColumn
        
        Private column施術した場所 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl往療内訳表RowDeleting As tbl往療内訳表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl往療内訳表RowDeleted As tbl往療内訳表RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl往療内訳表Row(ByVal row As tbl往療内訳表Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl往療内訳表Row(ByVal 患者ID As String, ByVal 行 As Short, ByVal 患者名 As String, ByVal ﾌﾘｶﾞﾅ As String, ByVal 法定FLG As Short, ByVal 県番号 As String, ByVal 保険者番号 As String, ByVal 被保険者住所 As String, ByVal 往療理由ｺｰﾄﾞ1 As Short, ByVal 往療理由ｺｰﾄﾞ2 As Short, ByVal 往療理由ｺｰﾄﾞ3 As Short, ByVal 往療理由その他 As String, ByVal 保健所登録区分 As Short, ByVal 往療日 As String, ByVal 同一建物 As String, ByVal 施術者名 As String, ByVal 往療の起点 As String, ByVal 施術した場所 As String) As tbl往療内訳表Row
            Dim rowtbl往療内訳表Row As tbl往療内訳表Row = CType(Me.NewRow,tbl往療内訳表Row)
            Dim columnValuesArray() As Object = New Object() {患者ID, 行, 患者名, ﾌﾘｶﾞﾅ, 法定FLG, 県番号, 保険者番号, 被保険者住所, 往療理由ｺｰﾄﾞ1, 往療理由ｺｰﾄﾞ2, 往療理由ｺｰﾄﾞ3, 往療理由その他, 保健所登録区分, 往療日, 同一建物, 施術者名, 往療の起点, 施術した場所}
            rowtbl往療内訳表Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl往療内訳表Row)
            Return rowtbl往療内訳表Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl往療内訳表DataTable = CType(MyBase.Clone,tbl往療内訳表DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl往療内訳表DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column患者ID = MyBase.Columns("患者ID")
            Me.column行 = MyBase.Columns("行")
            Me.column患者名 = MyBase.Columns("患者名")
            Me.columnﾌﾘｶﾞﾅ = MyBase.Columns("ﾌﾘｶﾞﾅ")
            Me.column法定FLG = MyBase.Columns("法定FLG")
            Me.column県番号 = MyBase.Columns("県番号")
            Me.column保険者番号 = MyBase.Columns("保険者番号")
            Me.column被保険者住所 = MyBase.Columns("被保険者住所")
            Me.column往療理由ｺｰﾄﾞ1 = MyBase.Columns("往療理由ｺｰﾄﾞ1")
            Me.column往療理由ｺｰﾄﾞ2 = MyBase.Columns("往療理由ｺｰﾄﾞ2")
            Me.column往療理由ｺｰﾄﾞ3 = MyBase.Columns("往療理由ｺｰﾄﾞ3")
            Me.column往療理由その他 = MyBase.Columns("往療理由その他")
            Me.column保健所登録区分 = MyBase.Columns("保健所登録区分")
            Me.column往療日 = MyBase.Columns("往療日")
            Me.column同一建物 = MyBase.Columns("同一建物")
            Me.column施術者名 = MyBase.Columns("施術者名")
            Me.column往療の起点 = MyBase.Columns("往療の起点")
            Me.column施術した場所 = MyBase.Columns("施術した場所")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column行 = New Global.System.Data.DataColumn("行", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column行)
            Me.column患者名 = New Global.System.Data.DataColumn("患者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者名)
            Me.columnﾌﾘｶﾞﾅ = New Global.System.Data.DataColumn("ﾌﾘｶﾞﾅ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾌﾘｶﾞﾅ)
            Me.column法定FLG = New Global.System.Data.DataColumn("法定FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column法定FLG)
            Me.column県番号 = New Global.System.Data.DataColumn("県番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column県番号)
            Me.column保険者番号 = New Global.System.Data.DataColumn("保険者番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険者番号)
            Me.column被保険者住所 = New Global.System.Data.DataColumn("被保険者住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者住所)
            Me.column往療理由ｺｰﾄﾞ1 = New Global.System.Data.DataColumn("往療理由ｺｰﾄﾞ1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療理由ｺｰﾄﾞ1)
            Me.column往療理由ｺｰﾄﾞ2 = New Global.System.Data.DataColumn("往療理由ｺｰﾄﾞ2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療理由ｺｰﾄﾞ2)
            Me.column往療理由ｺｰﾄﾞ3 = New Global.System.Data.DataColumn("往療理由ｺｰﾄﾞ3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療理由ｺｰﾄﾞ3)
            Me.column往療理由その他 = New Global.System.Data.DataColumn("往療理由その他", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療理由その他)
            Me.column保健所登録区分 = New Global.System.Data.DataColumn("保健所登録区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保健所登録区分)
            Me.column往療日 = New Global.System.Data.DataColumn("往療日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療日)
            Me.column同一建物 = New Global.System.Data.DataColumn("同一建物", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column同一建物)
            Me.column施術者名 = New Global.System.Data.DataColumn("施術者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術者名)
            Me.column往療の起点 = New Global.System.Data.DataColumn("往療の起点", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療の起点)
            Me.column施術した場所 = New Global.System.Data.DataColumn("施術した場所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術した場所)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("tbl往療内訳表Key1", New Global.System.Data.DataColumn() {Me.column患者ID, Me.column行}, false))
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.MaxLength = 4
            Me.column行.DefaultValue = CType(0,Short)
            Me.column患者名.MaxLength = 20
            Me.columnﾌﾘｶﾞﾅ.MaxLength = 20
            Me.column法定FLG.DefaultValue = CType(0,Short)
            Me.column県番号.MaxLength = 2
            Me.column保険者番号.MaxLength = 10
            Me.column被保険者住所.MaxLength = 80
            Me.column往療理由ｺｰﾄﾞ1.Caption = "往療理由ｺｰﾄﾞ"
            Me.column往療理由ｺｰﾄﾞ1.DefaultValue = CType(0,Short)
            Me.column往療理由ｺｰﾄﾞ2.Caption = "往療理由ｺｰﾄﾞ"
            Me.column往療理由ｺｰﾄﾞ2.DefaultValue = CType(0,Short)
            Me.column往療理由ｺｰﾄﾞ3.Caption = "往療理由ｺｰﾄﾞ"
            Me.column往療理由ｺｰﾄﾞ3.DefaultValue = CType(0,Short)
            Me.column往療理由その他.MaxLength = 40
            Me.column保健所登録区分.DefaultValue = CType(0,Short)
            Me.column往療日.Caption = "往療日1"
            Me.column同一建物.MaxLength = 2
            Me.column施術者名.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl往療内訳表Row() As tbl往療内訳表Row
            Return CType(Me.NewRow,tbl往療内訳表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl往療内訳表Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl往療内訳表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl往療内訳表RowChanged(Me, New tbl往療内訳表RowChangeEvent(CType(e.Row,tbl往療内訳表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl往療内訳表RowChanging(Me, New tbl往療内訳表RowChangeEvent(CType(e.Row,tbl往療内訳表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl往療内訳表RowDeleted(Me, New tbl往療内訳表RowChangeEvent(CType(e.Row,tbl往療内訳表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl往療内訳表RowDeleting(Me, New tbl往療内訳表RowChangeEvent(CType(e.Row,tbl往療内訳表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl往療内訳表Row(ByVal row As tbl往療内訳表Row)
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
            attribute2.FixedValue = "tbl往療内訳表DataTable"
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
    Partial Public Class tbl領収書DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl領収書Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column施術期間_年号 As Global.System.Data.DataColumn
        
        Private column施術期間_年 As Global.System.Data.DataColumn
        
        Private column施術期間_月 As Global.System.Data.DataColumn
        
        Private column施術期間_日自 As Global.System.Data.DataColumn
        
        Private column施術期間_日至 As Global.System.Data.DataColumn
        
        Private column施術日数 As Global.System.Data.DataColumn
        
        Private column施術合計額 As Global.System.Data.DataColumn
        
        Private column一部負担金 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ金額 As Global.System.Data.DataColumn
        
        Private column初検料 As Global.System.Data.DataColumn
        
        Private column鍼灸金額 As Global.System.Data.DataColumn
        
        Private column特別地域金額 As Global.System.Data.DataColumn
        
        Private column往療金額 As Global.System.Data.DataColumn
        
        Private column施術報告書交付料 As Global.System.Data.DataColumn
        
        Private column償還払FLG As Global.System.Data.DataColumn
        
        Private column保険外名称 As Global.System.Data.DataColumn
        
        Private column保険外料金 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl領収書"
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
        Public ReadOnly Property 施術期間_年号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術期間_年号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術期間_年Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術期間_年
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術期間_月Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術期間_月
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術期間_日自Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術期間_日自
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術期間_日至Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術期間_日至
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術日数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術合計額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術合計額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 一部負担金Column() As Global.System.Data.DataColumn
            Get
                Return Me.column一部負担金
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ﾏｯｻｰｼﾞ金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnﾏｯｻｰｼﾞ金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 初検料Column() As Global.System.Data.DataColumn
            Get
                Return Me.column初検料
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 鍼灸金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column鍼灸金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 特別地域金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column特別地域金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 往療金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column往療金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術報告書交付料Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術報告書交付料
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 償還払FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column償還払FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 保険外名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保険外名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 保険外料金Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保険外料金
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl領収書Row
            Get
                Return CType(Me.Rows(index),tbl領収書Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl領収書RowChanging As tbl領収書RowChangeEventHandler
        
    End Class
    
End Class
