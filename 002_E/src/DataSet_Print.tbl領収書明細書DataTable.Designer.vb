Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl領収書明細書DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl領収書明細書Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl領収書明細書Row(ByVal row As tbl領収書明細書Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl領収書明細書Row( _
                    ByVal 患者ID As String,  _
                    ByVal 施術合計額 As Decimal,  _
                    ByVal 一部負担金 As Decimal,  _
                    ByVal 前回交付年号 As String,  _
                    ByVal 前回交付年 As String,  _
                    ByVal 前回交付月 As String,  _
                    ByVal 施術報告書交付料 As Decimal,  _
                    ByVal 特別地域加算回数 As Short,  _
                    ByVal 特別地域加算金額 As Decimal,  _
                    ByVal 往療回数 As Short,  _
                    ByVal 往療金額 As Decimal,  _
                    ByVal 施術料0回数 As Short,  _
                    ByVal 施術料0金額 As Decimal,  _
                    ByVal 施術料1回数 As Short,  _
                    ByVal 施術料1金額 As Decimal,  _
                    ByVal 施術料2回数 As Short,  _
                    ByVal 施術料2金額 As Decimal,  _
                    ByVal 施術料3回数 As Short,  _
                    ByVal 施術料3金額 As Decimal,  _
                    ByVal 施術料4回数 As Short,  _
                    ByVal 施術料4金額 As Decimal,  _
                    ByVal 温罨回数 As Short,  _
                    ByVal 温罨金額 As Decimal,  _
                    ByVal 温電回数 As Short,  _
                    ByVal 温電金額 As Decimal,  _
                    ByVal 変形徒手回数 As Short,  _
                    ByVal 変形徒手金額 As Decimal,  _
                    ByVal 初検料 As Decimal,  _
                    ByVal 電療回数 As Short,  _
                    ByVal 電療金額 As Decimal) As tbl領収書明細書Row
            Dim rowtbl領収書明細書Row As tbl領収書明細書Row = CType(Me.NewRow,tbl領収書明細書Row)
            Dim columnValuesArray() As Object = New Object() {患者ID, 施術合計額, 一部負担金, 前回交付年号, 前回交付年, 前回交付月, 施術報告書交付料, 特別地域加算回数, 特別地域加算金額, 往療回数, 往療金額, 施術料0回数, 施術料0金額, 施術料1回数, 施術料1金額, 施術料2回数, 施術料2金額, 施術料3回数, 施術料3金額, 施術料4回数, 施術料4金額, 温罨回数, 温罨金額, 温電回数, 温電金額, 変形徒手回数, 変形徒手金額, 初検料, 電療回数, 電療金額}
            rowtbl領収書明細書Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl領収書明細書Row)
            Return rowtbl領収書明細書Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl領収書明細書DataTable = CType(MyBase.Clone,tbl領収書明細書DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl領収書明細書DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column患者ID = MyBase.Columns("患者ID")
            Me.column施術合計額 = MyBase.Columns("施術合計額")
            Me.column一部負担金 = MyBase.Columns("一部負担金")
            Me.column前回交付年号 = MyBase.Columns("前回交付年号")
            Me.column前回交付年 = MyBase.Columns("前回交付年")
            Me.column前回交付月 = MyBase.Columns("前回交付月")
            Me.column施術報告書交付料 = MyBase.Columns("施術報告書交付料")
            Me.column特別地域加算回数 = MyBase.Columns("特別地域加算回数")
            Me.column特別地域加算金額 = MyBase.Columns("特別地域加算金額")
            Me.column往療回数 = MyBase.Columns("往療回数")
            Me.column往療金額 = MyBase.Columns("往療金額")
            Me.column施術料0回数 = MyBase.Columns("施術料0回数")
            Me.column施術料0金額 = MyBase.Columns("施術料0金額")
            Me.column施術料1回数 = MyBase.Columns("施術料1回数")
            Me.column施術料1金額 = MyBase.Columns("施術料1金額")
            Me.column施術料2回数 = MyBase.Columns("施術料2回数")
            Me.column施術料2金額 = MyBase.Columns("施術料2金額")
            Me.column施術料3回数 = MyBase.Columns("施術料3回数")
            Me.column施術料3金額 = MyBase.Columns("施術料3金額")
            Me.column施術料4回数 = MyBase.Columns("施術料4回数")
            Me.column施術料4金額 = MyBase.Columns("施術料4金額")
            Me.column温罨回数 = MyBase.Columns("温罨回数")
            Me.column温罨金額 = MyBase.Columns("温罨金額")
            Me.column温電回数 = MyBase.Columns("温電回数")
            Me.column温電金額 = MyBase.Columns("温電金額")
            Me.column変形徒手回数 = MyBase.Columns("変形徒手回数")
            Me.column変形徒手金額 = MyBase.Columns("変形徒手金額")
            Me.column初検料 = MyBase.Columns("初検料")
            Me.column電療回数 = MyBase.Columns("電療回数")
            Me.column電療金額 = MyBase.Columns("電療金額")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column施術合計額 = New Global.System.Data.DataColumn("施術合計額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術合計額)
            Me.column一部負担金 = New Global.System.Data.DataColumn("一部負担金", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column一部負担金)
            Me.column前回交付年号 = New Global.System.Data.DataColumn("前回交付年号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前回交付年号)
            Me.column前回交付年 = New Global.System.Data.DataColumn("前回交付年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前回交付年)
            Me.column前回交付月 = New Global.System.Data.DataColumn("前回交付月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前回交付月)
            Me.column施術報告書交付料 = New Global.System.Data.DataColumn("施術報告書交付料", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術報告書交付料)
            Me.column特別地域加算回数 = New Global.System.Data.DataColumn("特別地域加算回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特別地域加算回数)
            Me.column特別地域加算金額 = New Global.System.Data.DataColumn("特別地域加算金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特別地域加算金額)
            Me.column往療回数 = New Global.System.Data.DataColumn("往療回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療回数)
            Me.column往療金額 = New Global.System.Data.DataColumn("往療金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療金額)
            Me.column施術料0回数 = New Global.System.Data.DataColumn("施術料0回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料0回数)
            Me.column施術料0金額 = New Global.System.Data.DataColumn("施術料0金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料0金額)
            Me.column施術料1回数 = New Global.System.Data.DataColumn("施術料1回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料1回数)
            Me.column施術料1金額 = New Global.System.Data.DataColumn("施術料1金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料1金額)
            Me.column施術料2回数 = New Global.System.Data.DataColumn("施術料2回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料2回数)
            Me.column施術料2金額 = New Global.System.Data.DataColumn("施術料2金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料2金額)
            Me.column施術料3回数 = New Global.System.Data.DataColumn("施術料3回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料3回数)
            Me.column施術料3金額 = New Global.System.Data.DataColumn("施術料3金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料3金額)
            Me.column施術料4回数 = New Global.System.Data.DataColumn("施術料4回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料4回数)
            Me.column施術料4金額 = New Global.System.Data.DataColumn("施術料4金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料4金額)
            Me.column温罨回数 = New Global.System.Data.DataColumn("温罨回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温罨回数)
            Me.column温罨金額 = New Global.System.Data.DataColumn("温罨金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温罨金額)
            Me.column温電回数 = New Global.System.Data.DataColumn("温電回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温電回数)
            Me.column温電金額 = New Global.System.Data.DataColumn("温電金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温電金額)
            Me.column変形徒手回数 = New Global.System.Data.DataColumn("変形徒手回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手回数)
            Me.column変形徒手金額 = New Global.System.Data.DataColumn("変形徒手金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手金額)
            Me.column初検料 = New Global.System.Data.DataColumn("初検料", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初検料)
            Me.column電療回数 = New Global.System.Data.DataColumn("電療回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電療回数)
            Me.column電療金額 = New Global.System.Data.DataColumn("電療金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電療金額)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint111", New Global.System.Data.DataColumn() {Me.column患者ID}, false))
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.Unique = true
            Me.column患者ID.MaxLength = 4
            Me.column施術合計額.DefaultValue = CType(0D,Decimal)
            Me.column一部負担金.DefaultValue = CType(0D,Decimal)
            Me.column前回交付年号.MaxLength = 4
            Me.column前回交付年.MaxLength = 2
            Me.column前回交付月.MaxLength = 2
            Me.column施術報告書交付料.DefaultValue = CType(0D,Decimal)
            Me.column特別地域加算回数.DefaultValue = CType(0,Short)
            Me.column特別地域加算金額.DefaultValue = CType(0D,Decimal)
            Me.column往療回数.DefaultValue = CType(0,Short)
            Me.column往療金額.DefaultValue = CType(0D,Decimal)
            Me.column施術料0回数.DefaultValue = CType(0,Short)
            Me.column施術料0金額.DefaultValue = CType(0D,Decimal)
            Me.column施術料1回数.DefaultValue = CType(0,Short)
            Me.column施術料1金額.DefaultValue = CType(0D,Decimal)
            Me.column施術料2回数.DefaultValue = CType(0,Short)
            Me.column施術料2金額.DefaultValue = CType(0D,Decimal)
            Me.column施術料3回数.DefaultValue = CType(0,Short)
            Me.column施術料3金額.DefaultValue = CType(0D,Decimal)
            Me.column施術料4回数.DefaultValue = CType(0,Short)
            Me.column施術料4金額.DefaultValue = CType(0D,Decimal)
            Me.column温罨回数.DefaultValue = CType(0,Short)
            Me.column温罨金額.DefaultValue = CType(0D,Decimal)
            Me.column温電回数.DefaultValue = CType(0,Short)
            Me.column温電金額.DefaultValue = CType(0D,Decimal)
            Me.column変形徒手回数.DefaultValue = CType(0,Short)
            Me.column変形徒手金額.DefaultValue = CType(0D,Decimal)
            Me.column初検料.DefaultValue = CType(0D,Decimal)
            Me.column電療回数.DefaultValue = CType(0,Short)
            Me.column電療金額.DefaultValue = CType(0D,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl領収書明細書Row() As tbl領収書明細書Row
            Return CType(Me.NewRow,tbl領収書明細書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl領収書明細書Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl領収書明細書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl領収書明細書RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl領収書明細書RowChanged(Me, New tbl領収書明細書RowChangeEvent(CType(e.Row,tbl領収書明細書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl領収書明細書RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl領収書明細書RowChanging(Me, New tbl領収書明細書RowChangeEvent(CType(e.Row,tbl領収書明細書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl領収書明細書RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl領収書明細書RowDeleted(Me, New tbl領収書明細書RowChangeEvent(CType(e.Row,tbl領収書明細書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl領収書明細書RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl領収書明細書RowDeleting(Me, New tbl領収書明細書RowChangeEvent(CType(e.Row,tbl領収書明細書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl領収書明細書Row(ByVal row As tbl領収書明細書Row)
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
            attribute2.FixedValue = "tbl領収書明細書DataTable"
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
    Partial Public Class tbl領収書施術日DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl領収書施術日Row)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl領収書施術日"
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
        
    End Class
    
End Class
