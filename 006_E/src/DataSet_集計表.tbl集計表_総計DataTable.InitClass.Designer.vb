Option Strict Off
Option Explicit On

Partial Public Class DataSet_集計表
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl集計表_総計DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl集計表_総計Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column件数 = New Global.System.Data.DataColumn("件数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column件数)
            Me.columnﾏｯｻｰｼﾞ回数 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ回数)
            Me.columnﾏｯｻｰｼﾞ金額 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ金額)
            Me.column変形徒手回数 = New Global.System.Data.DataColumn("変形徒手回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手回数)
            Me.column変形徒手金額 = New Global.System.Data.DataColumn("変形徒手金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手金額)
            Me.column温罨回数 = New Global.System.Data.DataColumn("温罨回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温罨回数)
            Me.column温罨金額 = New Global.System.Data.DataColumn("温罨金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温罨金額)
            Me.column温電回数 = New Global.System.Data.DataColumn("温電回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温電回数)
            Me.column温電金額 = New Global.System.Data.DataColumn("温電金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温電金額)
            Me.column鍼初回数 = New Global.System.Data.DataColumn("鍼初回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼初回数)
            Me.column鍼初金額 = New Global.System.Data.DataColumn("鍼初金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼初金額)
            Me.column鍼回数 = New Global.System.Data.DataColumn("鍼回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼回数)
            Me.column鍼金額 = New Global.System.Data.DataColumn("鍼金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼金額)
            Me.column灸初回数 = New Global.System.Data.DataColumn("灸初回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column灸初回数)
            Me.column灸初金額 = New Global.System.Data.DataColumn("灸初金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column灸初金額)
            Me.column灸回数 = New Global.System.Data.DataColumn("灸回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column灸回数)
            Me.column灸金額 = New Global.System.Data.DataColumn("灸金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column灸金額)
            Me.column鍼灸初回数 = New Global.System.Data.DataColumn("鍼灸初回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼灸初回数)
            Me.column鍼灸初金額 = New Global.System.Data.DataColumn("鍼灸初金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼灸初金額)
            Me.column鍼灸回数 = New Global.System.Data.DataColumn("鍼灸回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼灸回数)
            Me.column鍼灸金額 = New Global.System.Data.DataColumn("鍼灸金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼灸金額)
            Me.column電療回数 = New Global.System.Data.DataColumn("電療回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電療回数)
            Me.column電療金額 = New Global.System.Data.DataColumn("電療金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電療金額)
            Me.column労災_ﾏｯｻｰｼﾞ回数 = New Global.System.Data.DataColumn("労災_ﾏｯｻｰｼﾞ回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_ﾏｯｻｰｼﾞ回数)
            Me.column労災_ﾏｯｻｰｼﾞ金額 = New Global.System.Data.DataColumn("労災_ﾏｯｻｰｼﾞ金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_ﾏｯｻｰｼﾞ金額)
            Me.column労災_変形徒手単価 = New Global.System.Data.DataColumn("労災_変形徒手単価", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_変形徒手単価)
            Me.column労災_変形徒手金額 = New Global.System.Data.DataColumn("労災_変形徒手金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_変形徒手金額)
            Me.column労災_温罨回数 = New Global.System.Data.DataColumn("労災_温罨回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_温罨回数)
            Me.column労災_温罨金額 = New Global.System.Data.DataColumn("労災_温罨金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_温罨金額)
            Me.column労災_温電回数 = New Global.System.Data.DataColumn("労災_温電回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_温電回数)
            Me.column労災_温電金額 = New Global.System.Data.DataColumn("労災_温電金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_温電金額)
            Me.column労災_鍼初回数 = New Global.System.Data.DataColumn("労災_鍼初回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_鍼初回数)
            Me.column労災_鍼初金額 = New Global.System.Data.DataColumn("労災_鍼初金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_鍼初金額)
            Me.column労災_鍼回数 = New Global.System.Data.DataColumn("労災_鍼回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_鍼回数)
            Me.column労災_鍼金額 = New Global.System.Data.DataColumn("労災_鍼金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_鍼金額)
            Me.column労災_灸初回数 = New Global.System.Data.DataColumn("労災_灸初回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_灸初回数)
            Me.column労災_灸初金額 = New Global.System.Data.DataColumn("労災_灸初金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_灸初金額)
            Me.column労災_灸回数 = New Global.System.Data.DataColumn("労災_灸回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_灸回数)
            Me.column労災_灸金額 = New Global.System.Data.DataColumn("労災_灸金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_灸金額)
            Me.column労災_鍼灸初回数 = New Global.System.Data.DataColumn("労災_鍼灸初回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_鍼灸初回数)
            Me.column労災_鍼灸初金額 = New Global.System.Data.DataColumn("労災_鍼灸初金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_鍼灸初金額)
            Me.column労災_鍼灸回数 = New Global.System.Data.DataColumn("労災_鍼灸回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_鍼灸回数)
            Me.column労災_鍼灸金額 = New Global.System.Data.DataColumn("労災_鍼灸金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_鍼灸金額)
            Me.column労災_電療回数 = New Global.System.Data.DataColumn("労災_電療回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_電療回数)
            Me.column労災_電療金額 = New Global.System.Data.DataColumn("労災_電療金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_電療金額)
            Me.column特別地域回数 = New Global.System.Data.DataColumn("特別地域回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特別地域回数)
            Me.column特別地域金額 = New Global.System.Data.DataColumn("特別地域金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特別地域金額)
            Me.column往療回数 = New Global.System.Data.DataColumn("往療回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療回数)
            Me.column往療金額 = New Global.System.Data.DataColumn("往療金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療金額)
            Me.column施術報告書交付回数 = New Global.System.Data.DataColumn("施術報告書交付回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術報告書交付回数)
            Me.column施術報告書交付料 = New Global.System.Data.DataColumn("施術報告書交付料", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術報告書交付料)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column件数}, true))
            Me.column件数.AllowDBNull = false
            Me.column件数.Unique = true
            Me.column件数.DefaultValue = CType(0,Short)
            Me.columnﾏｯｻｰｼﾞ回数.DefaultValue = CType(0,Short)
            Me.columnﾏｯｻｰｼﾞ金額.DefaultValue = CType(0,Decimal)
            Me.column変形徒手回数.DefaultValue = CType(0,Short)
            Me.column変形徒手金額.DefaultValue = CType(0,Decimal)
            Me.column温罨回数.DefaultValue = CType(0,Short)
            Me.column温罨金額.DefaultValue = CType(0,Decimal)
            Me.column温電回数.DefaultValue = CType(0,Short)
            Me.column温電金額.DefaultValue = CType(0,Decimal)
            Me.column鍼初回数.DefaultValue = CType(0,Short)
            Me.column鍼初金額.DefaultValue = CType(0,Decimal)
            Me.column鍼回数.DefaultValue = CType(0,Short)
            Me.column鍼金額.DefaultValue = CType(0,Decimal)
            Me.column灸初回数.DefaultValue = CType(0,Short)
            Me.column灸初金額.DefaultValue = CType(0,Decimal)
            Me.column灸回数.DefaultValue = CType(0,Short)
            Me.column灸金額.DefaultValue = CType(0,Decimal)
            Me.column鍼灸初回数.DefaultValue = CType(0,Short)
            Me.column鍼灸初金額.DefaultValue = CType(0,Decimal)
            Me.column鍼灸回数.DefaultValue = CType(0,Short)
            Me.column鍼灸金額.DefaultValue = CType(0,Decimal)
            Me.column電療回数.DefaultValue = CType(0,Short)
            Me.column電療金額.DefaultValue = CType(0,Decimal)
            Me.column労災_ﾏｯｻｰｼﾞ回数.DefaultValue = CType(0,Short)
            Me.column労災_ﾏｯｻｰｼﾞ金額.DefaultValue = CType(0,Decimal)
            Me.column労災_変形徒手単価.DefaultValue = CType(0,Short)
            Me.column労災_変形徒手金額.DefaultValue = CType(0,Decimal)
            Me.column労災_温罨回数.DefaultValue = CType(0,Short)
            Me.column労災_温罨金額.DefaultValue = CType(0,Decimal)
            Me.column労災_温電回数.DefaultValue = CType(0,Short)
            Me.column労災_温電金額.DefaultValue = CType(0,Decimal)
            Me.column労災_鍼初回数.DefaultValue = CType(0,Short)
            Me.column労災_鍼初金額.DefaultValue = CType(0,Decimal)
            Me.column労災_鍼回数.DefaultValue = CType(0,Short)
            Me.column労災_鍼金額.DefaultValue = CType(0,Decimal)
            Me.column労災_灸初回数.DefaultValue = CType(0,Short)
            Me.column労災_灸初金額.DefaultValue = CType(0,Decimal)
            Me.column労災_灸回数.DefaultValue = CType(0,Short)
            Me.column労災_灸金額.DefaultValue = CType(0,Decimal)
            Me.column労災_鍼灸初回数.DefaultValue = CType(0,Short)
            Me.column労災_鍼灸初金額.DefaultValue = CType(0,Decimal)
            Me.column労災_鍼灸回数.DefaultValue = CType(0,Short)
            Me.column労災_鍼灸金額.DefaultValue = CType(0,Decimal)
            Me.column労災_電療回数.DefaultValue = CType(0,Short)
            Me.column労災_電療金額.DefaultValue = CType(0,Decimal)
            Me.column特別地域回数.DefaultValue = CType(0,Short)
            Me.column特別地域金額.DefaultValue = CType(0,Decimal)
            Me.column往療回数.DefaultValue = CType(0,Short)
            Me.column往療金額.DefaultValue = CType(0,Decimal)
            Me.column施術報告書交付回数.DefaultValue = CType(0,Short)
            Me.column施術報告書交付料.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl集計表_総計Row() As tbl集計表_総計Row
            Return CType(Me.NewRow,tbl集計表_総計Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl集計表_総計Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl集計表_総計Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl集計表_総計RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl集計表_総計RowChanged(Me, New tbl集計表_総計RowChangeEvent(CType(e.Row,tbl集計表_総計Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl集計表_総計RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl集計表_総計RowChanging(Me, New tbl集計表_総計RowChangeEvent(CType(e.Row,tbl集計表_総計Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl集計表_総計RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl集計表_総計RowDeleted(Me, New tbl集計表_総計RowChangeEvent(CType(e.Row,tbl集計表_総計Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl集計表_総計RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl集計表_総計RowDeleting(Me, New tbl集計表_総計RowChangeEvent(CType(e.Row,tbl集計表_総計Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl集計表_総計Row(ByVal row As tbl集計表_総計Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet_集計表 = New DataSet_集計表()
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
            attribute2.FixedValue = "tbl集計表_総計DataTable"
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
    Partial Public Class tbl集計表_支給申請書DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl集計表_支給申請書Row)
        
        Private column保険者番号 As Global.System.Data.DataColumn
        
        Private column保険者名 As Global.System.Data.DataColumn
        
        Private column機関ｺｰﾄﾞ As Global.System.Data.DataColumn
        
        Private column表別 As Global.System.Data.DataColumn
        
        Private column県番号 As Global.System.Data.DataColumn
        
        Private column国保組合FLG As Global.System.Data.DataColumn
        
        Private column法定FLG As Global.System.Data.DataColumn
        
        Private column負担割合 As Global.System.Data.DataColumn
        
        Private column区分 As Global.System.Data.DataColumn
        
        Private column件数 As Global.System.Data.DataColumn
        
        Private column施術金額 As Global.System.Data.DataColumn
        
        Private column請求金額 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl集計表_支給申請書"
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
        Public ReadOnly Property 保険者番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保険者番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 保険者名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保険者名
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
        Public ReadOnly Property 表別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 県番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column県番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 国保組合FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column国保組合FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 法定FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column法定FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 負担割合Column() As Global.System.Data.DataColumn
            Get
                Return Me.column負担割合
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 件数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column件数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 請求金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column請求金額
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl集計表_支給申請書Row
            Get
                Return CType(Me.Rows(index),tbl集計表_支給申請書Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表_支給申請書RowChanging As tbl集計表_支給申請書RowChangeEventHandler
        
    End Class
    
End Class
