Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblレセプト旧往療DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblレセプト旧往療Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column往療距離_基準 As Global.System.Data.DataColumn
        
        Private column往療回数_基準 As Global.System.Data.DataColumn
        
        Private column往療距離_加算1 As Global.System.Data.DataColumn
        
        Private column往療回数_加算1 As Global.System.Data.DataColumn
        
        Private column往療距離_加算2 As Global.System.Data.DataColumn
        
        Private column往療回数_加算2 As Global.System.Data.DataColumn
        
        Private column往療距離_加算3 As Global.System.Data.DataColumn
        
        Private column往療回数_加算3 As Global.System.Data.DataColumn
        
        Private column往療距離_加算4 As Global.System.Data.DataColumn
        
        Private column往療回数_加算4 As Global.System.Data.DataColumn
        
        Private column往療距離_加算5 As Global.System.Data.DataColumn
        
        Private column往療回数_加算5 As Global.System.Data.DataColumn
        
        Private column往療距離_加算6 As Global.System.Data.DataColumn
        
        Private column往療回数_加算6 As Global.System.Data.DataColumn
        
        Private column往療距離_加算7 As Global.System.Data.DataColumn
        
        Private column往療回数_加算7 As Global.System.Data.DataColumn
        
        Private column往療日1 As Global.System.Data.DataColumn
        
        Private column往療日2 As Global.System.Data.DataColumn
        
        Private column往療日3 As Global.System.Data.DataColumn
        
        Private column往療日4 As Global.System.Data.DataColumn
        
        Private column往療日5 As Global.System.Data.DataColumn
        
        Private column往療日6 As Global.System.Data.DataColumn
        
        Private column往療日7 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト旧往療RowChanging As tblレセプト旧往療RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト旧往療RowChanged As tblレセプト旧往療RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト旧往療RowDeleting As tblレセプト旧往療RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト旧往療RowDeleted As tblレセプト旧往療RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column往療距離_基準 = New Global.System.Data.DataColumn("往療距離_基準", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療距離_基準)
            Me.column往療回数_基準 = New Global.System.Data.DataColumn("往療回数_基準", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療回数_基準)
            Me.column往療距離_加算1 = New Global.System.Data.DataColumn("往療距離_加算1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療距離_加算1)
            Me.column往療回数_加算1 = New Global.System.Data.DataColumn("往療回数_加算1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療回数_加算1)
            Me.column往療距離_加算2 = New Global.System.Data.DataColumn("往療距離_加算2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療距離_加算2)
            Me.column往療回数_加算2 = New Global.System.Data.DataColumn("往療回数_加算2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療回数_加算2)
            Me.column往療距離_加算3 = New Global.System.Data.DataColumn("往療距離_加算3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療距離_加算3)
            Me.column往療回数_加算3 = New Global.System.Data.DataColumn("往療回数_加算3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療回数_加算3)
            Me.column往療距離_加算4 = New Global.System.Data.DataColumn("往療距離_加算4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療距離_加算4)
            Me.column往療回数_加算4 = New Global.System.Data.DataColumn("往療回数_加算4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療回数_加算4)
            Me.column往療距離_加算5 = New Global.System.Data.DataColumn("往療距離_加算5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療距離_加算5)
            Me.column往療回数_加算5 = New Global.System.Data.DataColumn("往療回数_加算5", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療回数_加算5)
            Me.column往療距離_加算6 = New Global.System.Data.DataColumn("往療距離_加算6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療距離_加算6)
            Me.column往療回数_加算6 = New Global.System.Data.DataColumn("往療回数_加算6", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療回数_加算6)
            Me.column往療距離_加算7 = New Global.System.Data.DataColumn("往療距離_加算7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療距離_加算7)
            Me.column往療回数_加算7 = New Global.System.Data.DataColumn("往療回数_加算7", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療回数_加算7)
            Me.column往療日1 = New Global.System.Data.DataColumn("往療日1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療日1)
            Me.column往療日2 = New Global.System.Data.DataColumn("往療日2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療日2)
            Me.column往療日3 = New Global.System.Data.DataColumn("往療日3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療日3)
            Me.column往療日4 = New Global.System.Data.DataColumn("往療日4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療日4)
            Me.column往療日5 = New Global.System.Data.DataColumn("往療日5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療日5)
            Me.column往療日6 = New Global.System.Data.DataColumn("往療日6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療日6)
            Me.column往療日7 = New Global.System.Data.DataColumn("往療日7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療日7)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint111", New Global.System.Data.DataColumn() {Me.column患者ID}, false))
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.Unique = true
            Me.column患者ID.MaxLength = 4
            Me.column往療距離_基準.DefaultValue = CType(0,Double)
            Me.column往療回数_基準.DefaultValue = CType(0,Short)
            Me.column往療距離_加算1.DefaultValue = CType(0,Double)
            Me.column往療回数_加算1.DefaultValue = CType(0,Short)
            Me.column往療距離_加算2.DefaultValue = CType(0,Double)
            Me.column往療回数_加算2.DefaultValue = CType(0,Short)
            Me.column往療距離_加算3.DefaultValue = CType(0,Double)
            Me.column往療回数_加算3.DefaultValue = CType(0,Short)
            Me.column往療距離_加算4.DefaultValue = CType(0,Double)
            Me.column往療回数_加算4.DefaultValue = CType(0,Short)
            Me.column往療距離_加算5.DefaultValue = CType(0,Double)
            Me.column往療回数_加算5.DefaultValue = CType(0,Short)
            Me.column往療距離_加算6.Caption = "往療距離_加算1"
            Me.column往療距離_加算6.DefaultValue = CType(0,Double)
            Me.column往療回数_加算6.Caption = "往療回数_加算1"
            Me.column往療回数_加算6.DefaultValue = CType(0,Short)
            Me.column往療距離_加算7.Caption = "往療距離_加算1"
            Me.column往療距離_加算7.DefaultValue = CType(0,Double)
            Me.column往療回数_加算7.Caption = "往療回数_加算1"
            Me.column往療回数_加算7.DefaultValue = CType(0,Short)
            Me.column往療日3.Caption = "往療日2"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtblレセプト旧往療Row() As tblレセプト旧往療Row
            Return CType(Me.NewRow,tblレセプト旧往療Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblレセプト旧往療Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblレセプト旧往療Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblレセプト旧往療RowChangedEvent) Is Nothing) Then
                RaiseEvent tblレセプト旧往療RowChanged(Me, New tblレセプト旧往療RowChangeEvent(CType(e.Row,tblレセプト旧往療Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblレセプト旧往療RowChangingEvent) Is Nothing) Then
                RaiseEvent tblレセプト旧往療RowChanging(Me, New tblレセプト旧往療RowChangeEvent(CType(e.Row,tblレセプト旧往療Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblレセプト旧往療RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblレセプト旧往療RowDeleted(Me, New tblレセプト旧往療RowChangeEvent(CType(e.Row,tblレセプト旧往療Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblレセプト旧往療RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblレセプト旧往療RowDeleting(Me, New tblレセプト旧往療RowChangeEvent(CType(e.Row,tblレセプト旧往療Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetblレセプト旧往療Row(ByVal row As tblレセプト旧往療Row)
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
            attribute2.FixedValue = "tblレセプト旧往療DataTable"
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
    Partial Public Class tbl領収書旧明細書DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl領収書旧明細書Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column施術合計額 As Global.System.Data.DataColumn
        
        Private column一部負担金 As Global.System.Data.DataColumn
        
        Private column前回交付年号 As Global.System.Data.DataColumn
        
        Private column前回交付年 As Global.System.Data.DataColumn
        
        Private column前回交付月 As Global.System.Data.DataColumn
        
        Private column施術報告書交付料 As Global.System.Data.DataColumn
        
        Private column往療単価_まで As Global.System.Data.DataColumn
        
        Private column往療回数_まで As Global.System.Data.DataColumn
        
        Private column往療金額_まで As Global.System.Data.DataColumn
        
        Private column往療単価_超 As Global.System.Data.DataColumn
        
        Private column往療回数_超 As Global.System.Data.DataColumn
        
        Private column往療金額_超 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ単価 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ回数躰幹 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ回数右上肢 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ回数左上肢 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ回数右下肢 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ回数左下肢 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ金額躰幹 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ金額右上肢 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ金額左上肢 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ金額右下肢 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ金額左下肢 As Global.System.Data.DataColumn
        
        Private column温罨単価 As Global.System.Data.DataColumn
        
        Private column温罨回数 As Global.System.Data.DataColumn
        
        Private column温罨金額 As Global.System.Data.DataColumn
        
        Private column温電単価 As Global.System.Data.DataColumn
        
        Private column温電回数 As Global.System.Data.DataColumn
        
        Private column温電金額 As Global.System.Data.DataColumn
        
        Private column変形徒手単価 As Global.System.Data.DataColumn
        
        Private column変形徒手肢数 As Global.System.Data.DataColumn
        
        Private column変形徒手回数 As Global.System.Data.DataColumn
        
        Private column変形徒手金額 As Global.System.Data.DataColumn
        
        Private column初検料FLG As Global.System.Data.DataColumn
        
        Private column初検料 As Global.System.Data.DataColumn
        
        Private column鍼単価 As Global.System.Data.DataColumn
        
        Private column鍼回数 As Global.System.Data.DataColumn
        
        Private column鍼金額 As Global.System.Data.DataColumn
        
        Private column灸単価 As Global.System.Data.DataColumn
        
        Private column灸回数 As Global.System.Data.DataColumn
        
        Private column灸金額 As Global.System.Data.DataColumn
        
        Private column鍼灸単価 As Global.System.Data.DataColumn
        
        Private column鍼灸回数 As Global.System.Data.DataColumn
        
        Private column鍼灸金額 As Global.System.Data.DataColumn
        
        Private column電気鍼FLG As Global.System.Data.DataColumn
        
        Private column電気温灸器FLG As Global.System.Data.DataColumn
        
        Private column電気光線器具FLG As Global.System.Data.DataColumn
        
        Private column電療単価 As Global.System.Data.DataColumn
        
        Private column電療回数 As Global.System.Data.DataColumn
        
        Private column電療金額 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl領収書旧明細書"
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
        Public ReadOnly Property 前回交付年号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column前回交付年号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 前回交付年Column() As Global.System.Data.DataColumn
            Get
                Return Me.column前回交付年
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 前回交付月Column() As Global.System.Data.DataColumn
            Get
                Return Me.column前回交付月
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
        Public ReadOnly Property 往療単価_までColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column往療単価_まで
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 往療回数_までColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column往療回数_まで
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 往療金額_までColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column往療金額_まで
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 往療単価_超Column() As Global.System.Data.DataColumn
            Get
                Return Me.column往療単価_超
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 往療回数_超Column() As Global.System.Data.DataColumn
            Get
                Return Me.column往療回数_超
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 往療金額_超Column() As Global.System.Data.DataColumn
            Get
                Return Me.column往療金額_超
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ﾏｯｻｰｼﾞ単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnﾏｯｻｰｼﾞ単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ﾏｯｻｰｼﾞ回数躰幹Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnﾏｯｻｰｼﾞ回数躰幹
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ﾏｯｻｰｼﾞ回数右上肢Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnﾏｯｻｰｼﾞ回数右上肢
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ﾏｯｻｰｼﾞ回数左上肢Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnﾏｯｻｰｼﾞ回数左上肢
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ﾏｯｻｰｼﾞ回数右下肢Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnﾏｯｻｰｼﾞ回数右下肢
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ﾏｯｻｰｼﾞ回数左下肢Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnﾏｯｻｰｼﾞ回数左下肢
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ﾏｯｻｰｼﾞ金額躰幹Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnﾏｯｻｰｼﾞ金額躰幹
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ﾏｯｻｰｼﾞ金額右上肢Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnﾏｯｻｰｼﾞ金額右上肢
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ﾏｯｻｰｼﾞ金額左上肢Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnﾏｯｻｰｼﾞ金額左上肢
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ﾏｯｻｰｼﾞ金額右下肢Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnﾏｯｻｰｼﾞ金額右下肢
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ﾏｯｻｰｼﾞ金額左下肢Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnﾏｯｻｰｼﾞ金額左下肢
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 温罨単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column温罨単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 温罨回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column温罨回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 温罨金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column温罨金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 温電単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column温電単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 温電回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column温電回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 温電金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column温電金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 変形徒手単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column変形徒手単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 変形徒手肢数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column変形徒手肢数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 変形徒手回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column変形徒手回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 変形徒手金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column変形徒手金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 初検料FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column初検料FLG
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
        Public ReadOnly Property 鍼単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column鍼単価
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl領収書旧明細書RowChanging As tbl領収書旧明細書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl領収書旧明細書RowChanged As tbl領収書旧明細書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl領収書旧明細書RowDeleting As tbl領収書旧明細書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl領収書旧明細書RowDeleted As tbl領収書旧明細書RowChangeEventHandler
        
    End Class
    
End Class
