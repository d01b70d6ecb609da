Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl施術明細DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl施術明細Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl施術明細RowDeleting As tbl施術明細RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl施術明細RowDeleted As tbl施術明細RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl施術明細Row(ByVal row As tbl施術明細Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl施術明細Row(ByVal 患者ID As String, ByVal 行 As Short, ByVal 月度 As String, ByVal 日 As Short, ByVal 初検料 As Decimal, ByVal 料金1 As Decimal, ByVal 料金2 As Decimal, ByVal 料金3 As Decimal, ByVal 料金4 As Decimal, ByVal 小計金額 As Decimal, ByVal 往療名 As String, ByVal 往療住所 As String, ByVal 往療距離 As Double, ByVal 往療料金 As Decimal, ByVal 特別地域料金 As Decimal, ByVal 訪問FLG As Short, ByVal 施術者番号 As Short, ByVal 施術報告書交付料 As Decimal, ByVal 合計金額 As Decimal, ByVal 領収金額 As Decimal, ByVal まる福負担額 As Decimal) As tbl施術明細Row
            Dim rowtbl施術明細Row As tbl施術明細Row = CType(Me.NewRow,tbl施術明細Row)
            Dim columnValuesArray() As Object = New Object() {患者ID, 行, 月度, 日, 初検料, 料金1, 料金2, 料金3, 料金4, 小計金額, 往療名, 往療住所, 往療距離, 往療料金, 特別地域料金, 訪問FLG, 施術者番号, 施術報告書交付料, 合計金額, 領収金額, まる福負担額}
            rowtbl施術明細Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl施術明細Row)
            Return rowtbl施術明細Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy行患者ID(ByVal 行 As Short, ByVal 患者ID As String) As tbl施術明細Row
            Return CType(Me.Rows.Find(New Object() {行, 患者ID}),tbl施術明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl施術明細DataTable = CType(MyBase.Clone,tbl施術明細DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl施術明細DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column患者ID = MyBase.Columns("患者ID")
            Me.column行 = MyBase.Columns("行")
            Me.column月度 = MyBase.Columns("月度")
            Me.column日 = MyBase.Columns("日")
            Me.column初検料 = MyBase.Columns("初検料")
            Me.column料金1 = MyBase.Columns("料金1")
            Me.column料金2 = MyBase.Columns("料金2")
            Me.column料金3 = MyBase.Columns("料金3")
            Me.column料金4 = MyBase.Columns("料金4")
            Me.column小計金額 = MyBase.Columns("小計金額")
            Me.column往療名 = MyBase.Columns("往療名")
            Me.column往療住所 = MyBase.Columns("往療住所")
            Me.column往療距離 = MyBase.Columns("往療距離")
            Me.column往療料金 = MyBase.Columns("往療料金")
            Me.column特別地域料金 = MyBase.Columns("特別地域料金")
            Me.column訪問FLG = MyBase.Columns("訪問FLG")
            Me.column施術者番号 = MyBase.Columns("施術者番号")
            Me.column施術報告書交付料 = MyBase.Columns("施術報告書交付料")
            Me.column合計金額 = MyBase.Columns("合計金額")
            Me.column領収金額 = MyBase.Columns("領収金額")
            Me.columnまる福負担額 = MyBase.Columns("まる福負担額")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column行 = New Global.System.Data.DataColumn("行", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column行)
            Me.column月度 = New Global.System.Data.DataColumn("月度", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column月度)
            Me.column日 = New Global.System.Data.DataColumn("日", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日)
            Me.column初検料 = New Global.System.Data.DataColumn("初検料", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初検料)
            Me.column料金1 = New Global.System.Data.DataColumn("料金1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column料金1)
            Me.column料金2 = New Global.System.Data.DataColumn("料金2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column料金2)
            Me.column料金3 = New Global.System.Data.DataColumn("料金3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column料金3)
            Me.column料金4 = New Global.System.Data.DataColumn("料金4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column料金4)
            Me.column小計金額 = New Global.System.Data.DataColumn("小計金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小計金額)
            Me.column往療名 = New Global.System.Data.DataColumn("往療名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療名)
            Me.column往療住所 = New Global.System.Data.DataColumn("往療住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療住所)
            Me.column往療距離 = New Global.System.Data.DataColumn("往療距離", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療距離)
            Me.column往療料金 = New Global.System.Data.DataColumn("往療料金", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療料金)
            Me.column特別地域料金 = New Global.System.Data.DataColumn("特別地域料金", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特別地域料金)
            Me.column訪問FLG = New Global.System.Data.DataColumn("訪問FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訪問FLG)
            Me.column施術者番号 = New Global.System.Data.DataColumn("施術者番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術者番号)
            Me.column施術報告書交付料 = New Global.System.Data.DataColumn("施術報告書交付料", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術報告書交付料)
            Me.column合計金額 = New Global.System.Data.DataColumn("合計金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column合計金額)
            Me.column領収金額 = New Global.System.Data.DataColumn("領収金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column領収金額)
            Me.columnまる福負担額 = New Global.System.Data.DataColumn("まる福負担額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福負担額)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column行, Me.column患者ID}, true))
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.MaxLength = 4
            Me.column行.AllowDBNull = false
            Me.column行.DefaultValue = CType(0,Short)
            Me.column月度.MaxLength = 6
            Me.column日.DefaultValue = CType(0,Short)
            Me.column初検料.DefaultValue = CType(0,Decimal)
            Me.column料金1.DefaultValue = CType(0,Decimal)
            Me.column料金2.DefaultValue = CType(0,Decimal)
            Me.column料金3.DefaultValue = CType(0,Decimal)
            Me.column料金4.DefaultValue = CType(0,Decimal)
            Me.column小計金額.DefaultValue = CType(0,Decimal)
            Me.column往療名.MaxLength = 20
            Me.column往療距離.DefaultValue = CType(0,Double)
            Me.column往療料金.DefaultValue = CType(0,Decimal)
            Me.column特別地域料金.DefaultValue = CType(0,Decimal)
            Me.column訪問FLG.DefaultValue = CType(0,Short)
            Me.column施術者番号.DefaultValue = CType(0,Short)
            Me.column施術報告書交付料.DefaultValue = CType(0,Decimal)
            Me.column合計金額.DefaultValue = CType(0,Decimal)
            Me.column領収金額.DefaultValue = CType(0,Decimal)
            Me.columnまる福負担額.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl施術明細Row() As tbl施術明細Row
            Return CType(Me.NewRow,tbl施術明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl施術明細Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl施術明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl施術明細RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl施術明細RowChanged(Me, New tbl施術明細RowChangeEvent(CType(e.Row,tbl施術明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl施術明細RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl施術明細RowChanging(Me, New tbl施術明細RowChangeEvent(CType(e.Row,tbl施術明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl施術明細RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl施術明細RowDeleted(Me, New tbl施術明細RowChangeEvent(CType(e.Row,tbl施術明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl施術明細RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl施術明細RowDeleting(Me, New tbl施術明細RowChangeEvent(CType(e.Row,tbl施術明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl施術明細Row(ByVal row As tbl施術明細Row)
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
            attribute2.FixedValue = "tbl施術明細DataTable"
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
    Partial Public Class tblレセプト患者DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblレセプト患者Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column患者名 As Global.System.Data.DataColumn
        
        Private columnﾌﾘｶﾞﾅ As Global.System.Data.DataColumn
        
        Private column施術種別 As Global.System.Data.DataColumn
        
        Private column性別 As Global.System.Data.DataColumn
        
        Private column生年月日_年号 As Global.System.Data.DataColumn
        
        Private column生年月日_年号名 As Global.System.Data.DataColumn
        
        Private column生年月日_年 As Global.System.Data.DataColumn
        
        Private column生年月日_月 As Global.System.Data.DataColumn
        
        Private column生年月日_日 As Global.System.Data.DataColumn
        
        Private column生年月日 As Global.System.Data.DataColumn
        
        Private column続柄名 As Global.System.Data.DataColumn
        
        Private column世帯主でない本人 As Global.System.Data.DataColumn
        
        Private column保険種別ｺｰﾄﾞ As Global.System.Data.DataColumn
        
        Private column保険種別 As Global.System.Data.DataColumn
        
        Private column保険略名 As Global.System.Data.DataColumn
        
        Private column法定FLG As Global.System.Data.DataColumn
        
        Private column負担割合 As Global.System.Data.DataColumn
        
        Private column被保険者_家族 As Global.System.Data.DataColumn
        
        Private column本人_家族_高齢 As Global.System.Data.DataColumn
        
        Private column往療理由 As Global.System.Data.DataColumn
        
        Private column保険者番号 As Global.System.Data.DataColumn
        
        Private column保険者名 As Global.System.Data.DataColumn
        
        Private _column保険者名_空白_ As Global.System.Data.DataColumn
        
        Private column保険者所在地 As Global.System.Data.DataColumn
        
        Private column被保険者証記号 As Global.System.Data.DataColumn
        
        Private column被保険者証番号 As Global.System.Data.DataColumn
        
        Private column被保険者名 As Global.System.Data.DataColumn
        
        Private column被保険者ﾌﾘｶﾞﾅ As Global.System.Data.DataColumn
        
        Private column被保険者生年月日_年号 As Global.System.Data.DataColumn
        
        Private column被保険者生年月日_年号名 As Global.System.Data.DataColumn
        
        Private column被保険者生年月日 As Global.System.Data.DataColumn
        
        Private column被保険者性別 As Global.System.Data.DataColumn
        
        Private column被保険者郵便番号 As Global.System.Data.DataColumn
        
        Private column被保険者住所 As Global.System.Data.DataColumn
        
        Private column被保険者住所ﾌﾘｶﾞﾅ As Global.System.Data.DataColumn
        
        Private column被保険者電話番号 As Global.System.Data.DataColumn
        
        Private column事業所の名称 As Global.System.Data.DataColumn
        
        Private column事業所の所在地 As Global.System.Data.DataColumn
        
        Private column資格取得年月日 As Global.System.Data.DataColumn
        
        Private columnまる福種別 As Global.System.Data.DataColumn
        
        Private columnまる福種別名 As Global.System.Data.DataColumn
        
        Private columnまる福自己負担 As Global.System.Data.DataColumn
        
        Private columnまる福自己負担額 As Global.System.Data.DataColumn
        
        Private columnまる福償還払FLG As Global.System.Data.DataColumn
        
        Private columnまる福公費負担者番号 As Global.System.Data.DataColumn
        
        Private columnまる福市町村名 As Global.System.Data.DataColumn
        
        Private columnまる福受給者番号 As Global.System.Data.DataColumn
        
        Private column施術証明年号 As Global.System.Data.DataColumn
        
        Private column施術証明年 As Global.System.Data.DataColumn
        
        Private column施術証明月 As Global.System.Data.DataColumn
        
        Private column施術証明日 As Global.System.Data.DataColumn
        
        Private column申請年号 As Global.System.Data.DataColumn
        
        Private column申請年 As Global.System.Data.DataColumn
        
        Private column申請月 As Global.System.Data.DataColumn
        
        Private column申請日 As Global.System.Data.DataColumn
        
        Private column委任年号 As Global.System.Data.DataColumn
        
        Private column委任年 As Global.System.Data.DataColumn
        
        Private column委任月 As Global.System.Data.DataColumn
        
        Private column委任日 As Global.System.Data.DataColumn
        
        Private column申請郵便番号 As Global.System.Data.DataColumn
        
        Private column申請住所 As Global.System.Data.DataColumn
        
        Private column申請氏名 As Global.System.Data.DataColumn
        
        Private column申請電話番号 As Global.System.Data.DataColumn
        
        Private column委任住所 As Global.System.Data.DataColumn
        
        Private column委任氏名 As Global.System.Data.DataColumn
        
        Private column患者郵便番号 As Global.System.Data.DataColumn
        
        Private column患者住所 As Global.System.Data.DataColumn
        
        Private column患者電話番号 As Global.System.Data.DataColumn
        
        Private column代理人名 As Global.System.Data.DataColumn
        
        Private column代理人郵便番号 As Global.System.Data.DataColumn
        
        Private column代理人住所 As Global.System.Data.DataColumn
        
        Private column機関ｺｰﾄﾞ As Global.System.Data.DataColumn
        
        Private column施術所名 As Global.System.Data.DataColumn
        
        Private column施術者名 As Global.System.Data.DataColumn
        
        Private column登録記号番号 As Global.System.Data.DataColumn
        
        Private column施術者番号 As Global.System.Data.DataColumn
        
        Private column施術所郵便番号 As Global.System.Data.DataColumn
        
        Private column施術所住所 As Global.System.Data.DataColumn
        
        Private column施術所電話番号 As Global.System.Data.DataColumn
        
        Private column施術所FAX番号 As Global.System.Data.DataColumn
        
        Private column保健所登録区分 As Global.System.Data.DataColumn
        
        Private column預金種別 As Global.System.Data.DataColumn
        
        Private column金融機関名 As Global.System.Data.DataColumn
        
        Private column金融機関種別 As Global.System.Data.DataColumn
        
        Private column支店名 As Global.System.Data.DataColumn
        
        Private column支店種別 As Global.System.Data.DataColumn
        
        Private column口座番号 As Global.System.Data.DataColumn
        
        Private column口座名義人 As Global.System.Data.DataColumn
        
        Private column口座名義人ﾌﾘｶﾞﾅ As Global.System.Data.DataColumn
        
        Private column福_預金種別 As Global.System.Data.DataColumn
        
        Private column福_金融機関名 As Global.System.Data.DataColumn
        
        Private column福_金融機関種別 As Global.System.Data.DataColumn
        
        Private column福_支店名 As Global.System.Data.DataColumn
        
        Private column福_支店種別 As Global.System.Data.DataColumn
        
        Private column福_口座番号 As Global.System.Data.DataColumn
        
        Private column福_口座名義人 As Global.System.Data.DataColumn
        
        Private column福_口座名義人ﾌﾘｶﾞﾅ As Global.System.Data.DataColumn
        
        Private column福_申請氏名 As Global.System.Data.DataColumn
        
        Private column福_委任年号 As Global.System.Data.DataColumn
        
        Private column福_委任年 As Global.System.Data.DataColumn
        
        Private column福_委任月 As Global.System.Data.DataColumn
        
        Private column福_委任日 As Global.System.Data.DataColumn
        
        Private column福_委任郵便番号 As Global.System.Data.DataColumn
        
        Private column福_委任住所 As Global.System.Data.DataColumn
        
        Private column福_委任氏名 As Global.System.Data.DataColumn
        
        Private column福_委任電話番号 As Global.System.Data.DataColumn
        
        Private column福_代理人名 As Global.System.Data.DataColumn
        
        Private column福_代理人住所 As Global.System.Data.DataColumn
        
        Private column県番号 As Global.System.Data.DataColumn
        
        Private column印刷FLG As Global.System.Data.DataColumn
        
        Private columnﾚｾ代理人FLG As Global.System.Data.DataColumn
        
        Private column申請欄氏名FLG As Global.System.Data.DataColumn
        
        Private column委任欄氏名FLG As Global.System.Data.DataColumn
        
        Private column施術欄氏名FLG As Global.System.Data.DataColumn
        
        Private columnまる福申請欄氏名FLG As Global.System.Data.DataColumn
        
        Private columnまる福委任欄氏名FLG As Global.System.Data.DataColumn
        
        Private columnまる福施術欄氏名FLG As Global.System.Data.DataColumn
        
        Private column往療種別 As Global.System.Data.DataColumn
        
        Private column往療理由ｺｰﾄﾞ1 As Global.System.Data.DataColumn
        
        Private column往療理由ｺｰﾄﾞ2 As Global.System.Data.DataColumn
        
        Private column往療理由ｺｰﾄﾞ3 As Global.System.Data.DataColumn
        
        Private column要介護度 As Global.System.Data.DataColumn
        
        Private column施術終了FLG As Global.System.Data.DataColumn
        
        Private column会社名1 As Global.System.Data.DataColumn
        
        Private column会社名2 As Global.System.Data.DataColumn
        
        Private column印刷順 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblレセプト患者"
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
        Public ReadOnly Property 施術種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 性別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column性別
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
        Public ReadOnly Property 生年月日_年号名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column生年月日_年号名
            End Get
        End Property
        
    End Class
    
End Class
