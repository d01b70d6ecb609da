Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblレセプト往療DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblレセプト往療Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column往療距離 As Global.System.Data.DataColumn
        
        Private column往療単価 As Global.System.Data.DataColumn
        
        Private column往療回数 As Global.System.Data.DataColumn
        
        Private column往療金額 As Global.System.Data.DataColumn
        
        Private column往療距離_加算 As Global.System.Data.DataColumn
        
        Private column往療単価_加算 As Global.System.Data.DataColumn
        
        Private column往療回数_加算 As Global.System.Data.DataColumn
        
        Private column往療金額_加算 As Global.System.Data.DataColumn
        
        Private column特別地域単価 As Global.System.Data.DataColumn
        
        Private column特別地域回数 As Global.System.Data.DataColumn
        
        Private column特別地域金額 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト往療RowDeleting As tblレセプト往療RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト往療RowDeleted As tblレセプト往療RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtblレセプト往療Row(ByVal row As tblレセプト往療Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtblレセプト往療Row(ByVal 患者ID As String, ByVal 往療距離 As Double, ByVal 往療単価 As Decimal, ByVal 往療回数 As Short, ByVal 往療金額 As Decimal, ByVal 往療距離_加算 As Double, ByVal 往療単価_加算 As Decimal, ByVal 往療回数_加算 As Short, ByVal 往療金額_加算 As Decimal, ByVal 特別地域単価 As Decimal, ByVal 特別地域回数 As Short, ByVal 特別地域金額 As Decimal) As tblレセプト往療Row
            Dim rowtblレセプト往療Row As tblレセプト往療Row = CType(Me.NewRow,tblレセプト往療Row)
            Dim columnValuesArray() As Object = New Object() {患者ID, 往療距離, 往療単価, 往療回数, 往療金額, 往療距離_加算, 往療単価_加算, 往療回数_加算, 往療金額_加算, 特別地域単価, 特別地域回数, 特別地域金額}
            rowtblレセプト往療Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblレセプト往療Row)
            Return rowtblレセプト往療Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblレセプト往療DataTable = CType(MyBase.Clone,tblレセプト往療DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblレセプト往療DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column患者ID = MyBase.Columns("患者ID")
            Me.column往療距離 = MyBase.Columns("往療距離")
            Me.column往療単価 = MyBase.Columns("往療単価")
            Me.column往療回数 = MyBase.Columns("往療回数")
            Me.column往療金額 = MyBase.Columns("往療金額")
            Me.column往療距離_加算 = MyBase.Columns("往療距離_加算")
            Me.column往療単価_加算 = MyBase.Columns("往療単価_加算")
            Me.column往療回数_加算 = MyBase.Columns("往療回数_加算")
            Me.column往療金額_加算 = MyBase.Columns("往療金額_加算")
            Me.column特別地域単価 = MyBase.Columns("特別地域単価")
            Me.column特別地域回数 = MyBase.Columns("特別地域回数")
            Me.column特別地域金額 = MyBase.Columns("特別地域金額")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column往療距離 = New Global.System.Data.DataColumn("往療距離", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療距離)
            Me.column往療単価 = New Global.System.Data.DataColumn("往療単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療単価)
            Me.column往療回数 = New Global.System.Data.DataColumn("往療回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療回数)
            Me.column往療金額 = New Global.System.Data.DataColumn("往療金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療金額)
            Me.column往療距離_加算 = New Global.System.Data.DataColumn("往療距離_加算", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療距離_加算)
            Me.column往療単価_加算 = New Global.System.Data.DataColumn("往療単価_加算", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療単価_加算)
            Me.column往療回数_加算 = New Global.System.Data.DataColumn("往療回数_加算", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療回数_加算)
            Me.column往療金額_加算 = New Global.System.Data.DataColumn("往療金額_加算", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療金額_加算)
            Me.column特別地域単価 = New Global.System.Data.DataColumn("特別地域単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特別地域単価)
            Me.column特別地域回数 = New Global.System.Data.DataColumn("特別地域回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特別地域回数)
            Me.column特別地域金額 = New Global.System.Data.DataColumn("特別地域金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特別地域金額)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint111", New Global.System.Data.DataColumn() {Me.column患者ID}, false))
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.Unique = true
            Me.column患者ID.MaxLength = 4
            Me.column往療距離.DefaultValue = CType(0,Double)
            Me.column往療単価.DefaultValue = CType(0,Decimal)
            Me.column往療回数.DefaultValue = CType(0,Short)
            Me.column往療金額.DefaultValue = CType(0,Decimal)
            Me.column往療距離_加算.DefaultValue = CType(0,Double)
            Me.column往療単価_加算.DefaultValue = CType(0,Decimal)
            Me.column往療回数_加算.DefaultValue = CType(0,Short)
            Me.column往療金額_加算.DefaultValue = CType(0,Decimal)
            Me.column特別地域単価.DefaultValue = CType(0,Decimal)
            Me.column特別地域回数.DefaultValue = CType(0,Short)
            Me.column特別地域金額.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtblレセプト往療Row() As tblレセプト往療Row
            Return CType(Me.NewRow,tblレセプト往療Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblレセプト往療Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblレセプト往療Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblレセプト往療RowChangedEvent) Is Nothing) Then
                RaiseEvent tblレセプト往療RowChanged(Me, New tblレセプト往療RowChangeEvent(CType(e.Row,tblレセプト往療Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblレセプト往療RowChangingEvent) Is Nothing) Then
                RaiseEvent tblレセプト往療RowChanging(Me, New tblレセプト往療RowChangeEvent(CType(e.Row,tblレセプト往療Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblレセプト往療RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblレセプト往療RowDeleted(Me, New tblレセプト往療RowChangeEvent(CType(e.Row,tblレセプト往療Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblレセプト往療RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblレセプト往療RowDeleting(Me, New tblレセプト往療RowChangeEvent(CType(e.Row,tblレセプト往療Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetblレセプト往療Row(ByVal row As tblレセプト往療Row)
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
            attribute2.FixedValue = "tblレセプト往療DataTable"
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
    Partial Public Class tbl施術明細DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl施術明細Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column行 As Global.System.Data.DataColumn
        
        Private column月度 As Global.System.Data.DataColumn
        
        Private column日 As Global.System.Data.DataColumn
        
        Private column初検料 As Global.System.Data.DataColumn
        
        Private column料金1 As Global.System.Data.DataColumn
        
        Private column料金2 As Global.System.Data.DataColumn
        
        Private column料金3 As Global.System.Data.DataColumn
        
        Private column料金4 As Global.System.Data.DataColumn
        
        Private column小計金額 As Global.System.Data.DataColumn
        
        Private column往療名 As Global.System.Data.DataColumn
        
        Private column往療住所 As Global.System.Data.DataColumn
        
        Private column往療距離 As Global.System.Data.DataColumn
        
        Private column往療料金 As Global.System.Data.DataColumn
        
        Private column特別地域料金 As Global.System.Data.DataColumn
        
        Private column訪問FLG As Global.System.Data.DataColumn
        
        Private column施術者番号 As Global.System.Data.DataColumn
        
        Private column施術報告書交付料 As Global.System.Data.DataColumn
        
        Private column合計金額 As Global.System.Data.DataColumn
        
        Private column領収金額 As Global.System.Data.DataColumn
        
        Private columnまる福負担額 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl施術明細"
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
        Public ReadOnly Property 行Column() As Global.System.Data.DataColumn
            Get
                Return Me.column行
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 月度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column月度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日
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
        Public ReadOnly Property 料金1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column料金1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 料金2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column料金2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 料金3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column料金3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 料金4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column料金4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 小計金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column小計金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 往療名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column往療名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 往療住所Column() As Global.System.Data.DataColumn
            Get
                Return Me.column往療住所
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 往療距離Column() As Global.System.Data.DataColumn
            Get
                Return Me.column往療距離
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 往療料金Column() As Global.System.Data.DataColumn
            Get
                Return Me.column往療料金
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 特別地域料金Column() As Global.System.Data.DataColumn
            Get
                Return Me.column特別地域料金
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 訪問FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column訪問FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術者番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術者番号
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
        Public ReadOnly Property 合計金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column合計金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 領収金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column領収金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property まる福負担額Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnまる福負担額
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl施術明細Row
            Get
                Return CType(Me.Rows(index),tbl施術明細Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl施術明細RowChanging As tbl施術明細RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl施術明細RowChanged As tbl施術明細RowChangeEventHandler
        
    End Class
    
End Class
