Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl施術往療明細DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl施術往療明細Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl施術往療明細Row(ByVal row As tbl施術往療明細Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl施術往療明細Row( _
                    ByVal 患者ID As String,  _
                    ByVal 行 As Short,  _
                    ByVal 前患家名 As String,  _
                    ByVal 住所 As String,  _
                    ByVal 距離 As Double,  _
                    ByVal 日1 As String,  _
                    ByVal 日2 As String,  _
                    ByVal 日3 As String,  _
                    ByVal 日4 As String,  _
                    ByVal 日5 As String,  _
                    ByVal 日6 As String,  _
                    ByVal 日7 As String,  _
                    ByVal 日8 As String,  _
                    ByVal 日9 As String,  _
                    ByVal 日10 As String,  _
                    ByVal 日11 As String,  _
                    ByVal 日12 As String,  _
                    ByVal 日13 As String,  _
                    ByVal 日14 As String,  _
                    ByVal 日15 As String,  _
                    ByVal 日16 As String,  _
                    ByVal 日17 As String,  _
                    ByVal 日18 As String,  _
                    ByVal 日19 As String,  _
                    ByVal 日20 As String,  _
                    ByVal 日21 As String,  _
                    ByVal 日22 As String,  _
                    ByVal 日23 As String,  _
                    ByVal 日24 As String,  _
                    ByVal 日25 As String,  _
                    ByVal 日26 As String,  _
                    ByVal 日27 As String,  _
                    ByVal 日28 As String,  _
                    ByVal 日29 As String,  _
                    ByVal 日30 As String,  _
                    ByVal 日31 As String) As tbl施術往療明細Row
            Dim rowtbl施術往療明細Row As tbl施術往療明細Row = CType(Me.NewRow,tbl施術往療明細Row)
            Dim columnValuesArray() As Object = New Object() {患者ID, 行, 前患家名, 住所, 距離, 日1, 日2, 日3, 日4, 日5, 日6, 日7, 日8, 日9, 日10, 日11, 日12, 日13, 日14, 日15, 日16, 日17, 日18, 日19, 日20, 日21, 日22, 日23, 日24, 日25, 日26, 日27, 日28, 日29, 日30, 日31}
            rowtbl施術往療明細Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl施術往療明細Row)
            Return rowtbl施術往療明細Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy行患者ID(ByVal 行 As Short, ByVal 患者ID As String) As tbl施術往療明細Row
            Return CType(Me.Rows.Find(New Object() {行, 患者ID}),tbl施術往療明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl施術往療明細DataTable = CType(MyBase.Clone,tbl施術往療明細DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl施術往療明細DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column患者ID = MyBase.Columns("患者ID")
            Me.column行 = MyBase.Columns("行")
            Me.column前患家名 = MyBase.Columns("前患家名")
            Me.column住所 = MyBase.Columns("住所")
            Me.column距離 = MyBase.Columns("距離")
            Me.column日1 = MyBase.Columns("日1")
            Me.column日2 = MyBase.Columns("日2")
            Me.column日3 = MyBase.Columns("日3")
            Me.column日4 = MyBase.Columns("日4")
            Me.column日5 = MyBase.Columns("日5")
            Me.column日6 = MyBase.Columns("日6")
            Me.column日7 = MyBase.Columns("日7")
            Me.column日8 = MyBase.Columns("日8")
            Me.column日9 = MyBase.Columns("日9")
            Me.column日10 = MyBase.Columns("日10")
            Me.column日11 = MyBase.Columns("日11")
            Me.column日12 = MyBase.Columns("日12")
            Me.column日13 = MyBase.Columns("日13")
            Me.column日14 = MyBase.Columns("日14")
            Me.column日15 = MyBase.Columns("日15")
            Me.column日16 = MyBase.Columns("日16")
            Me.column日17 = MyBase.Columns("日17")
            Me.column日18 = MyBase.Columns("日18")
            Me.column日19 = MyBase.Columns("日19")
            Me.column日20 = MyBase.Columns("日20")
            Me.column日21 = MyBase.Columns("日21")
            Me.column日22 = MyBase.Columns("日22")
            Me.column日23 = MyBase.Columns("日23")
            Me.column日24 = MyBase.Columns("日24")
            Me.column日25 = MyBase.Columns("日25")
            Me.column日26 = MyBase.Columns("日26")
            Me.column日27 = MyBase.Columns("日27")
            Me.column日28 = MyBase.Columns("日28")
            Me.column日29 = MyBase.Columns("日29")
            Me.column日30 = MyBase.Columns("日30")
            Me.column日31 = MyBase.Columns("日31")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column行 = New Global.System.Data.DataColumn("行", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column行)
            Me.column前患家名 = New Global.System.Data.DataColumn("前患家名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前患家名)
            Me.column住所 = New Global.System.Data.DataColumn("住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住所)
            Me.column距離 = New Global.System.Data.DataColumn("距離", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column距離)
            Me.column日1 = New Global.System.Data.DataColumn("日1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日1)
            Me.column日2 = New Global.System.Data.DataColumn("日2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日2)
            Me.column日3 = New Global.System.Data.DataColumn("日3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日3)
            Me.column日4 = New Global.System.Data.DataColumn("日4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日4)
            Me.column日5 = New Global.System.Data.DataColumn("日5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日5)
            Me.column日6 = New Global.System.Data.DataColumn("日6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日6)
            Me.column日7 = New Global.System.Data.DataColumn("日7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日7)
            Me.column日8 = New Global.System.Data.DataColumn("日8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日8)
            Me.column日9 = New Global.System.Data.DataColumn("日9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日9)
            Me.column日10 = New Global.System.Data.DataColumn("日10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日10)
            Me.column日11 = New Global.System.Data.DataColumn("日11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日11)
            Me.column日12 = New Global.System.Data.DataColumn("日12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日12)
            Me.column日13 = New Global.System.Data.DataColumn("日13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日13)
            Me.column日14 = New Global.System.Data.DataColumn("日14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日14)
            Me.column日15 = New Global.System.Data.DataColumn("日15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日15)
            Me.column日16 = New Global.System.Data.DataColumn("日16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日16)
            Me.column日17 = New Global.System.Data.DataColumn("日17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日17)
            Me.column日18 = New Global.System.Data.DataColumn("日18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日18)
            Me.column日19 = New Global.System.Data.DataColumn("日19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日19)
            Me.column日20 = New Global.System.Data.DataColumn("日20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日20)
            Me.column日21 = New Global.System.Data.DataColumn("日21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日21)
            Me.column日22 = New Global.System.Data.DataColumn("日22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日22)
            Me.column日23 = New Global.System.Data.DataColumn("日23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日23)
            Me.column日24 = New Global.System.Data.DataColumn("日24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日24)
            Me.column日25 = New Global.System.Data.DataColumn("日25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日25)
            Me.column日26 = New Global.System.Data.DataColumn("日26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日26)
            Me.column日27 = New Global.System.Data.DataColumn("日27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日27)
            Me.column日28 = New Global.System.Data.DataColumn("日28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日28)
            Me.column日29 = New Global.System.Data.DataColumn("日29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日29)
            Me.column日30 = New Global.System.Data.DataColumn("日30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日30)
            Me.column日31 = New Global.System.Data.DataColumn("日31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日31)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column行, Me.column患者ID}, true))
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.MaxLength = 4
            Me.column行.AllowDBNull = false
            Me.column行.DefaultValue = CType(0,Short)
            Me.column前患家名.MaxLength = 20
            Me.column距離.DefaultValue = CType(0,Double)
            Me.column日1.Caption = "日"
            Me.column日1.MaxLength = 2
            Me.column日2.Caption = "日"
            Me.column日2.MaxLength = 2
            Me.column日3.Caption = "日"
            Me.column日3.MaxLength = 2
            Me.column日4.Caption = "日"
            Me.column日4.MaxLength = 2
            Me.column日5.Caption = "日"
            Me.column日5.MaxLength = 2
            Me.column日6.Caption = "日"
            Me.column日6.MaxLength = 2
            Me.column日7.Caption = "日"
            Me.column日7.MaxLength = 2
            Me.column日8.Caption = "日"
            Me.column日8.MaxLength = 2
            Me.column日9.Caption = "日"
            Me.column日9.MaxLength = 2
            Me.column日10.Caption = "日"
            Me.column日10.MaxLength = 2
            Me.column日11.Caption = "日"
            Me.column日11.MaxLength = 2
            Me.column日12.Caption = "日"
            Me.column日12.MaxLength = 2
            Me.column日13.Caption = "日"
            Me.column日13.MaxLength = 2
            Me.column日14.Caption = "日"
            Me.column日14.MaxLength = 2
            Me.column日15.Caption = "日"
            Me.column日15.MaxLength = 2
            Me.column日16.Caption = "日"
            Me.column日16.MaxLength = 2
            Me.column日17.Caption = "日"
            Me.column日17.MaxLength = 2
            Me.column日18.Caption = "日"
            Me.column日18.MaxLength = 2
            Me.column日19.Caption = "日"
            Me.column日19.MaxLength = 2
            Me.column日20.Caption = "日"
            Me.column日20.MaxLength = 2
            Me.column日21.Caption = "日"
            Me.column日21.MaxLength = 2
            Me.column日22.Caption = "日"
            Me.column日22.MaxLength = 2
            Me.column日23.Caption = "日"
            Me.column日23.MaxLength = 2
            Me.column日24.Caption = "日"
            Me.column日24.MaxLength = 2
            Me.column日25.Caption = "日"
            Me.column日25.MaxLength = 2
            Me.column日26.Caption = "日"
            Me.column日26.MaxLength = 2
            Me.column日27.Caption = "日"
            Me.column日27.MaxLength = 2
            Me.column日28.Caption = "日"
            Me.column日28.MaxLength = 2
            Me.column日29.Caption = "日"
            Me.column日29.MaxLength = 2
            Me.column日30.Caption = "日"
            Me.column日30.MaxLength = 2
            Me.column日31.Caption = "日"
            Me.column日31.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl施術往療明細Row() As tbl施術往療明細Row
            Return CType(Me.NewRow,tbl施術往療明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl施術往療明細Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl施術往療明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl施術往療明細RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl施術往療明細RowChanged(Me, New tbl施術往療明細RowChangeEvent(CType(e.Row,tbl施術往療明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl施術往療明細RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl施術往療明細RowChanging(Me, New tbl施術往療明細RowChangeEvent(CType(e.Row,tbl施術往療明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl施術往療明細RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl施術往療明細RowDeleted(Me, New tbl施術往療明細RowChangeEvent(CType(e.Row,tbl施術往療明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl施術往療明細RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl施術往療明細RowDeleting(Me, New tbl施術往療明細RowChangeEvent(CType(e.Row,tbl施術往療明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl施術往療明細Row(ByVal row As tbl施術往療明細Row)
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
            attribute2.FixedValue = "tbl施術往療明細DataTable"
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
    Partial Public Class tblデータ入力用シートDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblデータ入力用シートRow)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column1 As Global.System.Data.DataColumn
        
        Private column2 As Global.System.Data.DataColumn
        
        Private column3 As Global.System.Data.DataColumn
        
        Private column4 As Global.System.Data.DataColumn
        
        Private column5 As Global.System.Data.DataColumn
        
        Private column6 As Global.System.Data.DataColumn
        
        Private column7 As Global.System.Data.DataColumn
        
        Private column8 As Global.System.Data.DataColumn
        
        Private column9 As Global.System.Data.DataColumn
        
        Private column10 As Global.System.Data.DataColumn
        
        Private column11 As Global.System.Data.DataColumn
        
        Private column12 As Global.System.Data.DataColumn
        
        Private column13 As Global.System.Data.DataColumn
        
        Private column14 As Global.System.Data.DataColumn
        
        Private column15 As Global.System.Data.DataColumn
        
        Private column16 As Global.System.Data.DataColumn
        
        Private column17 As Global.System.Data.DataColumn
        
        Private column18 As Global.System.Data.DataColumn
        
        Private column19 As Global.System.Data.DataColumn
        
        Private column20 As Global.System.Data.DataColumn
        
        Private column21 As Global.System.Data.DataColumn
        
        Private column22 As Global.System.Data.DataColumn
        
        Private column23 As Global.System.Data.DataColumn
        
        Private column24 As Global.System.Data.DataColumn
        
        Private column25 As Global.System.Data.DataColumn
        
        Private column26 As Global.System.Data.DataColumn
        
        Private column27 As Global.System.Data.DataColumn
        
        Private column28 As Global.System.Data.DataColumn
        
        Private column29 As Global.System.Data.DataColumn
        
        Private column30 As Global.System.Data.DataColumn
        
        Private column31 As Global.System.Data.DataColumn
        
        Private column32 As Global.System.Data.DataColumn
        
        Private column33 As Global.System.Data.DataColumn
        
        Private column34 As Global.System.Data.DataColumn
        
        Private column35 As Global.System.Data.DataColumn
        
        Private column36 As Global.System.Data.DataColumn
        
        Private column37 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblデータ入力用シート"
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
        
    End Class
    
End Class
