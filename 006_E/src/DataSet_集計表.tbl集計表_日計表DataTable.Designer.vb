Option Strict Off
Option Explicit On

Partial Public Class DataSet_集計表
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl集計表_日計表DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl集計表_日計表Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表_日計表RowDeleting As tbl集計表_日計表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表_日計表RowDeleted As tbl集計表_日計表RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl集計表_日計表Row(ByVal row As tbl集計表_日計表Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl集計表_日計表Row(ByVal 日 As Short, ByVal IndexNo As Short, ByVal 患者名 As String, ByVal 保険種別ｺｰﾄﾞ As Short, ByVal 保険種別名 As String, ByVal 給付割合 As String, ByVal 保険金額 As Decimal, ByVal 保険外金額 As Decimal, ByVal 合計金額 As Decimal, ByVal 備考 As String, ByVal ｸﾞﾙｰﾌﾟ化 As Short) As tbl集計表_日計表Row
            Dim row0 As tbl集計表_日計表Row = CType(Me.NewRow,tbl集計表_日計表Row)
            Dim columnValuesArray() As Object = New Object() {日, IndexNo, 患者名, 保険種別ｺｰﾄﾞ, 保険種別名, 給付割合, 保険金額, 保険外金額, 合計金額, 備考, ｸﾞﾙｰﾌﾟ化}
            row0.ItemArray = columnValuesArray
            Me.Rows.Add(row0)
            Return row0
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIndexNo日(ByVal IndexNo As Short, ByVal 日 As Short) As tbl集計表_日計表Row
            Return CType(Me.Rows.Find(New Object() {IndexNo, 日}),tbl集計表_日計表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl集計表_日計表DataTable = CType(MyBase.Clone,tbl集計表_日計表DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl集計表_日計表DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column日 = MyBase.Columns("日")
            Me.columnIndexNo = MyBase.Columns("IndexNo")
            Me.column患者名 = MyBase.Columns("患者名")
            Me.column保険種別ｺｰﾄﾞ = MyBase.Columns("保険種別ｺｰﾄﾞ")
            Me.column保険種別名 = MyBase.Columns("保険種別名")
            Me.column給付割合 = MyBase.Columns("給付割合")
            Me.column保険金額 = MyBase.Columns("保険金額")
            Me.column保険外金額 = MyBase.Columns("保険外金額")
            Me.column合計金額 = MyBase.Columns("合計金額")
            Me.column備考 = MyBase.Columns("備考")
            Me.columnｸﾞﾙｰﾌﾟ化 = MyBase.Columns("ｸﾞﾙｰﾌﾟ化")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column日 = New Global.System.Data.DataColumn("日", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日)
            Me.columnIndexNo = New Global.System.Data.DataColumn("IndexNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndexNo)
            Me.column患者名 = New Global.System.Data.DataColumn("患者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者名)
            Me.column保険種別ｺｰﾄﾞ = New Global.System.Data.DataColumn("保険種別ｺｰﾄﾞ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険種別ｺｰﾄﾞ)
            Me.column保険種別名 = New Global.System.Data.DataColumn("保険種別名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険種別名)
            Me.column給付割合 = New Global.System.Data.DataColumn("給付割合", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column給付割合)
            Me.column保険金額 = New Global.System.Data.DataColumn("保険金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険金額)
            Me.column保険外金額 = New Global.System.Data.DataColumn("保険外金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険外金額)
            Me.column合計金額 = New Global.System.Data.DataColumn("合計金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column合計金額)
            Me.column備考 = New Global.System.Data.DataColumn("備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考)
            Me.columnｸﾞﾙｰﾌﾟ化 = New Global.System.Data.DataColumn("ｸﾞﾙｰﾌﾟ化", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnｸﾞﾙｰﾌﾟ化)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndexNo, Me.column日}, true))
            Me.column日.AllowDBNull = false
            Me.column日.DefaultValue = CType(0,Short)
            Me.columnIndexNo.AllowDBNull = false
            Me.columnIndexNo.DefaultValue = CType(0,Short)
            Me.column患者名.MaxLength = 20
            Me.column保険種別ｺｰﾄﾞ.DefaultValue = CType(0,Short)
            Me.column保険種別名.MaxLength = 10
            Me.column給付割合.MaxLength = 2
            Me.column保険金額.DefaultValue = CType(0D,Decimal)
            Me.column保険外金額.DefaultValue = CType(0D,Decimal)
            Me.column合計金額.DefaultValue = CType(0D,Decimal)
            Me.column備考.MaxLength = 30
            Me.columnｸﾞﾙｰﾌﾟ化.DefaultValue = CType(0,Short)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl集計表_日計表Row() As tbl集計表_日計表Row
            Return CType(Me.NewRow,tbl集計表_日計表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl集計表_日計表Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl集計表_日計表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl集計表_日計表RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl集計表_日計表RowChanged(Me, New tbl集計表_日計表RowChangeEvent(CType(e.Row,tbl集計表_日計表Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl集計表_日計表RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl集計表_日計表RowChanging(Me, New tbl集計表_日計表RowChangeEvent(CType(e.Row,tbl集計表_日計表Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl集計表_日計表RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl集計表_日計表RowDeleted(Me, New tbl集計表_日計表RowChangeEvent(CType(e.Row,tbl集計表_日計表Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl集計表_日計表RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl集計表_日計表RowDeleting(Me, New tbl集計表_日計表RowChangeEvent(CType(e.Row,tbl集計表_日計表Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl集計表_日計表Row(ByVal row As tbl集計表_日計表Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet_集計表 = New DataSet_集計表
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl集計表_日計表DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl集計表Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl集計表 As tbl集計表DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl集計表 = CType(Me.Table,tbl集計表DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 月度() As Date
            Get
                Return CType(Me(Me.tabletbl集計表.月度Column),Date)
            End Get
            Set
                Me(Me.tabletbl集計表.月度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 集計月度() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.集計月度Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '集計月度' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.集計月度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者ID() As String
            Get
                Return CType(Me(Me.tabletbl集計表.患者IDColumn),String)
            End Get
            Set
                Me(Me.tabletbl集計表.患者IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.患者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '患者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.患者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾌﾘｶﾞﾅ() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.ﾌﾘｶﾞﾅColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 'ﾌﾘｶﾞﾅ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.ﾌﾘｶﾞﾅColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術種別() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.施術種別Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '施術種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.施術種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保険種別ｺｰﾄﾞ() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.保険種別ｺｰﾄﾞColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '保険種別ｺｰﾄﾞ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.保険種別ｺｰﾄﾞColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保険種別名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.保険種別名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '保険種別名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.保険種別名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 法定FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.法定FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '法定FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.法定FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 本人家族FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.本人家族FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '本人家族FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.本人家族FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 負担割合() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.負担割合Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '負担割合' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.負担割合Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 国保組合FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.国保組合FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '国保組合FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.国保組合FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 年齢FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.年齢FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '年齢FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.年齢FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 料金FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.料金FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '料金FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.料金FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福種別() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.まる福種別Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 'まる福種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.まる福種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福公費負担者番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.まる福公費負担者番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 'まる福公費負担者番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.まる福公費負担者番号Column) = value
            End Set
        End Property
        
    End Class
    
End Class
