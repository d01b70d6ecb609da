Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl施術報告書DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl施術報告書Row)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl施術報告書Row
            Get
                Return CType(Me.Rows(index),tbl施術報告書Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl施術報告書RowChanging As tbl施術報告書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl施術報告書RowChanged As tbl施術報告書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl施術報告書RowDeleting As tbl施術報告書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl施術報告書RowDeleted As tbl施術報告書RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl施術報告書Row(ByVal row As tbl施術報告書Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl施術報告書Row(ByVal 患者ID As String, ByVal 患者名 As String, ByVal ﾌﾘｶﾞﾅ As String, ByVal 生年月日_年号 As Short, ByVal 生年月日 As String, ByVal 住所 As String, ByVal 同意医師名 As String, ByVal 同意病院名 As String, ByVal 内容 As String, ByVal 平均回数 As String, ByVal 経過 As String, ByVal 特記 As String, ByVal 交付年号 As String, ByVal 交付年 As String, ByVal 交付月 As String, ByVal 交付日 As String, ByVal 機関ｺｰﾄﾞ As String, ByVal 施術所名 As String, ByVal 施術者名 As String, ByVal 会員番号 As String, ByVal 施術所郵便番号 As String, ByVal 施術所住所 As String, ByVal 施術所電話番号 As String, ByVal 施術所FAX番号 As String) As tbl施術報告書Row
            Dim rowtbl施術報告書Row As tbl施術報告書Row = CType(Me.NewRow,tbl施術報告書Row)
            Dim columnValuesArray() As Object = New Object() {患者ID, 患者名, ﾌﾘｶﾞﾅ, 生年月日_年号, 生年月日, 住所, 同意医師名, 同意病院名, 内容, 平均回数, 経過, 特記, 交付年号, 交付年, 交付月, 交付日, 機関ｺｰﾄﾞ, 施術所名, 施術者名, 会員番号, 施術所郵便番号, 施術所住所, 施術所電話番号, 施術所FAX番号}
            rowtbl施術報告書Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl施術報告書Row)
            Return rowtbl施術報告書Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy患者ID(ByVal 患者ID As String) As tbl施術報告書Row
            Return CType(Me.Rows.Find(New Object() {患者ID}),tbl施術報告書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl施術報告書DataTable = CType(MyBase.Clone,tbl施術報告書DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl施術報告書DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column患者ID = MyBase.Columns("患者ID")
            Me.column患者名 = MyBase.Columns("患者名")
            Me.columnﾌﾘｶﾞﾅ = MyBase.Columns("ﾌﾘｶﾞﾅ")
            Me.column生年月日_年号 = MyBase.Columns("生年月日_年号")
            Me.column生年月日 = MyBase.Columns("生年月日")
            Me.column住所 = MyBase.Columns("住所")
            Me.column同意医師名 = MyBase.Columns("同意医師名")
            Me.column同意病院名 = MyBase.Columns("同意病院名")
            Me.column内容 = MyBase.Columns("内容")
            Me.column平均回数 = MyBase.Columns("平均回数")
            Me.column経過 = MyBase.Columns("経過")
            Me.column特記 = MyBase.Columns("特記")
            Me.column交付年号 = MyBase.Columns("交付年号")
            Me.column交付年 = MyBase.Columns("交付年")
            Me.column交付月 = MyBase.Columns("交付月")
            Me.column交付日 = MyBase.Columns("交付日")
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
            Me.columnﾌﾘｶﾞﾅ = New Global.System.Data.DataColumn("ﾌﾘｶﾞﾅ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾌﾘｶﾞﾅ)
            Me.column生年月日_年号 = New Global.System.Data.DataColumn("生年月日_年号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生年月日_年号)
            Me.column生年月日 = New Global.System.Data.DataColumn("生年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生年月日)
            Me.column住所 = New Global.System.Data.DataColumn("住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住所)
            Me.column同意医師名 = New Global.System.Data.DataColumn("同意医師名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column同意医師名)
            Me.column同意病院名 = New Global.System.Data.DataColumn("同意病院名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column同意病院名)
            Me.column内容 = New Global.System.Data.DataColumn("内容", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column内容)
            Me.column平均回数 = New Global.System.Data.DataColumn("平均回数", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column平均回数)
            Me.column経過 = New Global.System.Data.DataColumn("経過", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column経過)
            Me.column特記 = New Global.System.Data.DataColumn("特記", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特記)
            Me.column交付年号 = New Global.System.Data.DataColumn("交付年号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column交付年号)
            Me.column交付年 = New Global.System.Data.DataColumn("交付年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column交付年)
            Me.column交付月 = New Global.System.Data.DataColumn("交付月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column交付月)
            Me.column交付日 = New Global.System.Data.DataColumn("交付日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column交付日)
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
            Me.columnﾌﾘｶﾞﾅ.MaxLength = 20
            Me.column生年月日_年号.DefaultValue = CType(0,Short)
            Me.column生年月日.MaxLength = 20
            Me.column住所.MaxLength = 80
            Me.column同意医師名.MaxLength = 20
            Me.column同意病院名.MaxLength = 80
            Me.column平均回数.MaxLength = 2
            Me.column特記.MaxLength = 180
            Me.column交付年号.MaxLength = 4
            Me.column交付年.MaxLength = 2
            Me.column交付月.MaxLength = 2
            Me.column交付日.MaxLength = 2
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
        Public Function Newtbl施術報告書Row() As tbl施術報告書Row
            Return CType(Me.NewRow,tbl施術報告書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl施術報告書Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl施術報告書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl施術報告書RowChanged(Me, New tbl施術報告書RowChangeEvent(CType(e.Row,tbl施術報告書Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl施術報告書RowChanging(Me, New tbl施術報告書RowChangeEvent(CType(e.Row,tbl施術報告書Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl施術報告書RowDeleted(Me, New tbl施術報告書RowChangeEvent(CType(e.Row,tbl施術報告書Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl施術報告書RowDeleting(Me, New tbl施術報告書RowChangeEvent(CType(e.Row,tbl施術報告書Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl施術報告書Row(ByVal row As tbl施術報告書Row)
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
            attribute2.FixedValue = "tbl施術報告書DataTable"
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
    Partial Public Class tbl再同意依頼書DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl再同意依頼書Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column患者名 As Global.System.Data.DataColumn
        
        Private column施術種別 As Global.System.Data.DataColumn
        
        Private column同意医師名 As Global.System.Data.DataColumn
        
        Private column同意病院名 As Global.System.Data.DataColumn
        
        Private column同意日 As Global.System.Data.DataColumn
        
        Private column要加療期間 As Global.System.Data.DataColumn
        
        Private column再同意年号 As Global.System.Data.DataColumn
        
        Private column再同意年 As Global.System.Data.DataColumn
        
        Private column再同意月 As Global.System.Data.DataColumn
        
        Private column再同意日 As Global.System.Data.DataColumn
        
        Private column再同意補足 As Global.System.Data.DataColumn
        
        Private column高診年号 As Global.System.Data.DataColumn
        
        Private column高診年 As Global.System.Data.DataColumn
        
        Private column高診月 As Global.System.Data.DataColumn
        
        Private column高診日 As Global.System.Data.DataColumn
        
        Private column高診症状 As Global.System.Data.DataColumn
        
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
            Me.TableName = "tbl再同意依頼書"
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
        Public ReadOnly Property 施術種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術種別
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
        Public ReadOnly Property 同意日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column同意日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 要加療期間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column要加療期間
            End Get
        End Property
        
    End Class
    
End Class
