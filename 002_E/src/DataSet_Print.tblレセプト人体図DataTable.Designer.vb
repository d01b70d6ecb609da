Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblレセプト人体図DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblレセプト人体図Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column前右腕 As Global.System.Data.DataColumn
        
        Private column前右足 As Global.System.Data.DataColumn
        
        Private column前体幹 As Global.System.Data.DataColumn
        
        Private column前左腕 As Global.System.Data.DataColumn
        
        Private column前左足 As Global.System.Data.DataColumn
        
        Private column後右肩 As Global.System.Data.DataColumn
        
        Private column後右腕 As Global.System.Data.DataColumn
        
        Private column後右足 As Global.System.Data.DataColumn
        
        Private column後首 As Global.System.Data.DataColumn
        
        Private column後体幹 As Global.System.Data.DataColumn
        
        Private column後腰 As Global.System.Data.DataColumn
        
        Private column後左肩 As Global.System.Data.DataColumn
        
        Private column後左腕 As Global.System.Data.DataColumn
        
        Private column後左足 As Global.System.Data.DataColumn
        
        Private column施術部位 As Global.System.Data.DataColumn
        
        Private column前右腕2 As Global.System.Data.DataColumn
        
        Private column前右足2 As Global.System.Data.DataColumn
        
        Private column前体幹2 As Global.System.Data.DataColumn
        
        Private column前左腕2 As Global.System.Data.DataColumn
        
        Private column前左足2 As Global.System.Data.DataColumn
        
        Private column後右肩2 As Global.System.Data.DataColumn
        
        Private column後右腕2 As Global.System.Data.DataColumn
        
        Private column後右足2 As Global.System.Data.DataColumn
        
        Private column後首2 As Global.System.Data.DataColumn
        
        Private column後体幹2 As Global.System.Data.DataColumn
        
        Private column後腰2 As Global.System.Data.DataColumn
        
        Private column後左肩2 As Global.System.Data.DataColumn
        
        Private column後左腕2 As Global.System.Data.DataColumn
        
        Private column後左足2 As Global.System.Data.DataColumn
        
        Private column施術部位2 As Global.System.Data.DataColumn
        
        Private column変右上肢 As Global.System.Data.DataColumn
        
        Private column変左上肢 As Global.System.Data.DataColumn
        
        Private column変右下肢 As Global.System.Data.DataColumn
        
        Private column変左下肢 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト人体図RowChanging As tblレセプト人体図RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト人体図RowChanged As tblレセプト人体図RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト人体図RowDeleting As tblレセプト人体図RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト人体図RowDeleted As tblレセプト人体図RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column前右腕 = New Global.System.Data.DataColumn("前右腕", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前右腕)
            Me.column前右足 = New Global.System.Data.DataColumn("前右足", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前右足)
            Me.column前体幹 = New Global.System.Data.DataColumn("前体幹", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前体幹)
            Me.column前左腕 = New Global.System.Data.DataColumn("前左腕", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前左腕)
            Me.column前左足 = New Global.System.Data.DataColumn("前左足", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前左足)
            Me.column後右肩 = New Global.System.Data.DataColumn("後右肩", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後右肩)
            Me.column後右腕 = New Global.System.Data.DataColumn("後右腕", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後右腕)
            Me.column後右足 = New Global.System.Data.DataColumn("後右足", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後右足)
            Me.column後首 = New Global.System.Data.DataColumn("後首", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後首)
            Me.column後体幹 = New Global.System.Data.DataColumn("後体幹", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後体幹)
            Me.column後腰 = New Global.System.Data.DataColumn("後腰", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後腰)
            Me.column後左肩 = New Global.System.Data.DataColumn("後左肩", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後左肩)
            Me.column後左腕 = New Global.System.Data.DataColumn("後左腕", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後左腕)
            Me.column後左足 = New Global.System.Data.DataColumn("後左足", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後左足)
            Me.column施術部位 = New Global.System.Data.DataColumn("施術部位", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術部位)
            Me.column前右腕2 = New Global.System.Data.DataColumn("前右腕2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前右腕2)
            Me.column前右足2 = New Global.System.Data.DataColumn("前右足2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前右足2)
            Me.column前体幹2 = New Global.System.Data.DataColumn("前体幹2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前体幹2)
            Me.column前左腕2 = New Global.System.Data.DataColumn("前左腕2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前左腕2)
            Me.column前左足2 = New Global.System.Data.DataColumn("前左足2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前左足2)
            Me.column後右肩2 = New Global.System.Data.DataColumn("後右肩2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後右肩2)
            Me.column後右腕2 = New Global.System.Data.DataColumn("後右腕2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後右腕2)
            Me.column後右足2 = New Global.System.Data.DataColumn("後右足2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後右足2)
            Me.column後首2 = New Global.System.Data.DataColumn("後首2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後首2)
            Me.column後体幹2 = New Global.System.Data.DataColumn("後体幹2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後体幹2)
            Me.column後腰2 = New Global.System.Data.DataColumn("後腰2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後腰2)
            Me.column後左肩2 = New Global.System.Data.DataColumn("後左肩2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後左肩2)
            Me.column後左腕2 = New Global.System.Data.DataColumn("後左腕2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後左腕2)
            Me.column後左足2 = New Global.System.Data.DataColumn("後左足2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後左足2)
            Me.column施術部位2 = New Global.System.Data.DataColumn("施術部位2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術部位2)
            Me.column変右上肢 = New Global.System.Data.DataColumn("変右上肢", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変右上肢)
            Me.column変左上肢 = New Global.System.Data.DataColumn("変左上肢", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変左上肢)
            Me.column変右下肢 = New Global.System.Data.DataColumn("変右下肢", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変右下肢)
            Me.column変左下肢 = New Global.System.Data.DataColumn("変左下肢", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変左下肢)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint111", New Global.System.Data.DataColumn() {Me.column患者ID}, false))
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.Unique = true
            Me.column患者ID.MaxLength = 4
            Me.column前右腕.DefaultValue = CType(0,Short)
            Me.column前右足.DefaultValue = CType(0,Short)
            Me.column前体幹.DefaultValue = CType(0,Short)
            Me.column前左腕.DefaultValue = CType(0,Short)
            Me.column前左足.DefaultValue = CType(0,Short)
            Me.column後右肩.DefaultValue = CType(0,Short)
            Me.column後右腕.DefaultValue = CType(0,Short)
            Me.column後右足.DefaultValue = CType(0,Short)
            Me.column後首.DefaultValue = CType(0,Short)
            Me.column後体幹.DefaultValue = CType(0,Short)
            Me.column後腰.DefaultValue = CType(0,Short)
            Me.column後左肩.DefaultValue = CType(0,Short)
            Me.column後左腕.DefaultValue = CType(0,Short)
            Me.column後左足.DefaultValue = CType(0,Short)
            Me.column前右腕2.Caption = "前右腕"
            Me.column前右腕2.DefaultValue = CType(0,Short)
            Me.column前右足2.Caption = "前右足"
            Me.column前右足2.DefaultValue = CType(0,Short)
            Me.column前体幹2.Caption = "前体幹"
            Me.column前体幹2.DefaultValue = CType(0,Short)
            Me.column前左腕2.Caption = "前左腕"
            Me.column前左腕2.DefaultValue = CType(0,Short)
            Me.column前左足2.Caption = "前左足"
            Me.column前左足2.DefaultValue = CType(0,Short)
            Me.column後右肩2.Caption = "後右肩"
            Me.column後右肩2.DefaultValue = CType(0,Short)
            Me.column後右腕2.Caption = "後右腕"
            Me.column後右腕2.DefaultValue = CType(0,Short)
            Me.column後右足2.Caption = "後右足"
            Me.column後右足2.DefaultValue = CType(0,Short)
            Me.column後首2.Caption = "後首"
            Me.column後首2.DefaultValue = CType(0,Short)
            Me.column後体幹2.Caption = "後体幹"
            Me.column後体幹2.DefaultValue = CType(0,Short)
            Me.column後腰2.Caption = "後腰"
            Me.column後腰2.DefaultValue = CType(0,Short)
            Me.column後左肩2.Caption = "後左肩"
            Me.column後左肩2.DefaultValue = CType(0,Short)
            Me.column後左腕2.Caption = "後左腕"
            Me.column後左腕2.DefaultValue = CType(0,Short)
            Me.column後左足2.Caption = "後左足"
            Me.column後左足2.DefaultValue = CType(0,Short)
            Me.column変右上肢.DefaultValue = CType(0,Short)
            Me.column変左上肢.DefaultValue = CType(0,Short)
            Me.column変右下肢.DefaultValue = CType(0,Short)
            Me.column変左下肢.DefaultValue = CType(0,Short)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtblレセプト人体図Row() As tblレセプト人体図Row
            Return CType(Me.NewRow,tblレセプト人体図Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblレセプト人体図Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblレセプト人体図Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblレセプト人体図RowChangedEvent) Is Nothing) Then
                RaiseEvent tblレセプト人体図RowChanged(Me, New tblレセプト人体図RowChangeEvent(CType(e.Row,tblレセプト人体図Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblレセプト人体図RowChangingEvent) Is Nothing) Then
                RaiseEvent tblレセプト人体図RowChanging(Me, New tblレセプト人体図RowChangeEvent(CType(e.Row,tblレセプト人体図Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblレセプト人体図RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblレセプト人体図RowDeleted(Me, New tblレセプト人体図RowChangeEvent(CType(e.Row,tblレセプト人体図Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblレセプト人体図RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblレセプト人体図RowDeleting(Me, New tblレセプト人体図RowChangeEvent(CType(e.Row,tblレセプト人体図Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetblレセプト人体図Row(ByVal row As tblレセプト人体図Row)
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
            attribute2.FixedValue = "tblレセプト人体図DataTable"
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
    Partial Public Class tbl施術往療明細DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl施術往療明細Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column行 As Global.System.Data.DataColumn
        
        Private column前患家名 As Global.System.Data.DataColumn
        
        Private column住所 As Global.System.Data.DataColumn
        
        Private column距離 As Global.System.Data.DataColumn
        
        Private column日1 As Global.System.Data.DataColumn
        
        Private column日2 As Global.System.Data.DataColumn
        
        Private column日3 As Global.System.Data.DataColumn
        
        Private column日4 As Global.System.Data.DataColumn
        
        Private column日5 As Global.System.Data.DataColumn
        
        Private column日6 As Global.System.Data.DataColumn
        
        Private column日7 As Global.System.Data.DataColumn
        
        Private column日8 As Global.System.Data.DataColumn
        
        Private column日9 As Global.System.Data.DataColumn
        
        Private column日10 As Global.System.Data.DataColumn
        
        Private column日11 As Global.System.Data.DataColumn
        
        Private column日12 As Global.System.Data.DataColumn
        
        Private column日13 As Global.System.Data.DataColumn
        
        Private column日14 As Global.System.Data.DataColumn
        
        Private column日15 As Global.System.Data.DataColumn
        
        Private column日16 As Global.System.Data.DataColumn
        
        Private column日17 As Global.System.Data.DataColumn
        
        Private column日18 As Global.System.Data.DataColumn
        
        Private column日19 As Global.System.Data.DataColumn
        
        Private column日20 As Global.System.Data.DataColumn
        
        Private column日21 As Global.System.Data.DataColumn
        
        Private column日22 As Global.System.Data.DataColumn
        
        Private column日23 As Global.System.Data.DataColumn
        
        Private column日24 As Global.System.Data.DataColumn
        
        Private column日25 As Global.System.Data.DataColumn
        
        Private column日26 As Global.System.Data.DataColumn
        
        Private column日27 As Global.System.Data.DataColumn
        
        Private column日28 As Global.System.Data.DataColumn
        
        Private column日29 As Global.System.Data.DataColumn
        
        Private column日30 As Global.System.Data.DataColumn
        
        Private column日31 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl施術往療明細"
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
        Public ReadOnly Property 前患家名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column前患家名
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
        Public ReadOnly Property 距離Column() As Global.System.Data.DataColumn
            Get
                Return Me.column距離
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日11Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日12Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日13Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日14Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日15Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日16Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日17Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日18Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日19Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日20Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日21Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日22Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日23Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日24Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日25Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日26Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日27Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日28Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日29Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日30Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日31Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日31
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl施術往療明細Row
            Get
                Return CType(Me.Rows(index),tbl施術往療明細Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl施術往療明細RowChanging As tbl施術往療明細RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl施術往療明細RowChanged As tbl施術往療明細RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl施術往療明細RowDeleting As tbl施術往療明細RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl施術往療明細RowDeleted As tbl施術往療明細RowChangeEventHandler
        
    End Class
    
End Class
