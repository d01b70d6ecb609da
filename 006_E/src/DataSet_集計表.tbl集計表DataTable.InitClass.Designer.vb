Partial Public Class DataSet_集計表
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl集計表DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl集計表Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column月度 = New Global.System.Data.DataColumn("月度", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column月度)
            Me.column集計月度 = New Global.System.Data.DataColumn("集計月度", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column集計月度)
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column患者名 = New Global.System.Data.DataColumn("患者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者名)
            Me.columnﾌﾘｶﾞﾅ = New Global.System.Data.DataColumn("ﾌﾘｶﾞﾅ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾌﾘｶﾞﾅ)
            Me.column施術種別 = New Global.System.Data.DataColumn("施術種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術種別)
            Me.column保険種別ｺｰﾄﾞ = New Global.System.Data.DataColumn("保険種別ｺｰﾄﾞ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険種別ｺｰﾄﾞ)
            Me.column保険種別名 = New Global.System.Data.DataColumn("保険種別名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険種別名)
            Me.column法定FLG = New Global.System.Data.DataColumn("法定FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column法定FLG)
            Me.column本人家族FLG = New Global.System.Data.DataColumn("本人家族FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column本人家族FLG)
            Me.column負担割合 = New Global.System.Data.DataColumn("負担割合", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column負担割合)
            Me.column国保組合FLG = New Global.System.Data.DataColumn("国保組合FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column国保組合FLG)
            Me.column年齢FLG = New Global.System.Data.DataColumn("年齢FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年齢FLG)
            Me.column料金FLG = New Global.System.Data.DataColumn("料金FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column料金FLG)
            Me.columnまる福種別 = New Global.System.Data.DataColumn("まる福種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福種別)
            Me.columnまる福公費負担者番号 = New Global.System.Data.DataColumn("まる福公費負担者番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福公費負担者番号)
            Me.columnまる福受給者番号 = New Global.System.Data.DataColumn("まる福受給者番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福受給者番号)
            Me.columnまる福自己負担 = New Global.System.Data.DataColumn("まる福自己負担", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福自己負担)
            Me.columnまる福自己負担額 = New Global.System.Data.DataColumn("まる福自己負担額", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福自己負担額)
            Me.column保険者番号 = New Global.System.Data.DataColumn("保険者番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険者番号)
            Me.column保険者名 = New Global.System.Data.DataColumn("保険者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険者名)
            Me.column被保険者証記号 = New Global.System.Data.DataColumn("被保険者証記号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者証記号)
            Me.column被保険者証番号 = New Global.System.Data.DataColumn("被保険者証番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者証番号)
            Me.column被保険者名 = New Global.System.Data.DataColumn("被保険者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者名)
            Me.column家族名 = New Global.System.Data.DataColumn("家族名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column家族名)
            Me.column転帰 = New Global.System.Data.DataColumn("転帰", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column転帰)
            Me.column初療年月日 = New Global.System.Data.DataColumn("初療年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初療年月日)
            Me.columnﾏｯｻｰｼﾞ部位数 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ部位数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ部位数)
            Me.columnﾏｯｻｰｼﾞ部位数2 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ部位数2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ部位数2)
            Me.column変形徒手肢数 = New Global.System.Data.DataColumn("変形徒手肢数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手肢数)
            Me.column鍼灸施術内容 = New Global.System.Data.DataColumn("鍼灸施術内容", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼灸施術内容)
            Me.column温罨法等 = New Global.System.Data.DataColumn("温罨法等", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温罨法等)
            Me._column鍼灸_電気針_ = New Global.System.Data.DataColumn("鍼灸（電気針）", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column鍼灸_電気針_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column鍼灸_電気針_")
            Me._column鍼灸_電気針_.ExtendedProperties.Add("Generator_UserColumnName", "鍼灸（電気針）")
            MyBase.Columns.Add(Me._column鍼灸_電気針_)
            Me._column鍼灸_電気温灸器_ = New Global.System.Data.DataColumn("鍼灸（電気温灸器）", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column鍼灸_電気温灸器_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column鍼灸_電気温灸器_")
            Me._column鍼灸_電気温灸器_.ExtendedProperties.Add("Generator_UserColumnName", "鍼灸（電気温灸器）")
            MyBase.Columns.Add(Me._column鍼灸_電気温灸器_)
            Me._column鍼灸_電気光線器具_ = New Global.System.Data.DataColumn("鍼灸（電気光線器具）", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column鍼灸_電気光線器具_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column鍼灸_電気光線器具_")
            Me._column鍼灸_電気光線器具_.ExtendedProperties.Add("Generator_UserColumnName", "鍼灸（電気光線器具）")
            MyBase.Columns.Add(Me._column鍼灸_電気光線器具_)
            Me.column往療種別 = New Global.System.Data.DataColumn("往療種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療種別)
            Me.column訪問区分 = New Global.System.Data.DataColumn("訪問区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訪問区分)
            Me.column保険種別_料金FLG = New Global.System.Data.DataColumn("保険種別_料金FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険種別_料金FLG)
            Me.column保険種別_料金端数処理 = New Global.System.Data.DataColumn("保険種別_料金端数処理", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険種別_料金端数処理)
            Me.column請求先番号 = New Global.System.Data.DataColumn("請求先番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column請求先番号)
            Me.column請求先名 = New Global.System.Data.DataColumn("請求先名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column請求先名)
            Me.column施術所距離 = New Global.System.Data.DataColumn("施術所距離", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術所距離)
            Me.column施術所特別地域FLG = New Global.System.Data.DataColumn("施術所特別地域FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術所特別地域FLG)
            Me.column県番号 = New Global.System.Data.DataColumn("県番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column県番号)
            Me.column返戻FLG = New Global.System.Data.DataColumn("返戻FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column返戻FLG)
            Me.column初療FLG = New Global.System.Data.DataColumn("初療FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初療FLG)
            Me.column請求回数 = New Global.System.Data.DataColumn("請求回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column請求回数)
            Me.column施術日数 = New Global.System.Data.DataColumn("施術日数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術日数)
            Me.column往療日数 = New Global.System.Data.DataColumn("往療日数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療日数)
            Me.column施術金額 = New Global.System.Data.DataColumn("施術金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術金額)
            Me.column往療金額 = New Global.System.Data.DataColumn("往療金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療金額)
            Me.column特別地域回数 = New Global.System.Data.DataColumn("特別地域回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特別地域回数)
            Me.column特別地域金額 = New Global.System.Data.DataColumn("特別地域金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特別地域金額)
            Me.column施術報告書交付日 = New Global.System.Data.DataColumn("施術報告書交付日", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術報告書交付日)
            Me.column施術報告書交付料 = New Global.System.Data.DataColumn("施術報告書交付料", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術報告書交付料)
            Me.column施術合計額 = New Global.System.Data.DataColumn("施術合計額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術合計額)
            Me.column一部負担金 = New Global.System.Data.DataColumn("一部負担金", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column一部負担金)
            Me.columnまる福負担額 = New Global.System.Data.DataColumn("まる福負担額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福負担額)
            Me.column自己負担額 = New Global.System.Data.DataColumn("自己負担額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自己負担額)
            Me.column往療距離 = New Global.System.Data.DataColumn("往療距離", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療距離)
            Me.column初検料FLG = New Global.System.Data.DataColumn("初検料FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初検料FLG)
            Me.column総括票FLG = New Global.System.Data.DataColumn("総括票FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column総括票FLG)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column月度, Me.column患者ID}, true))
            Me.column月度.AllowDBNull = false
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.MaxLength = 4
            Me.column患者名.MaxLength = 20
            Me.columnﾌﾘｶﾞﾅ.MaxLength = 20
            Me.column施術種別.DefaultValue = CType(0,Short)
            Me.column保険種別ｺｰﾄﾞ.DefaultValue = CType(0,Short)
            Me.column保険種別名.MaxLength = 10
            Me.column法定FLG.DefaultValue = CType(0,Short)
            Me.column本人家族FLG.DefaultValue = CType(0,Short)
            Me.column負担割合.DefaultValue = CType(0,Short)
            Me.column国保組合FLG.DefaultValue = CType(0,Short)
            Me.column年齢FLG.DefaultValue = CType(0,Short)
            Me.column料金FLG.DefaultValue = CType(0,Short)
            Me.columnまる福種別.DefaultValue = CType(0,Short)
            Me.columnまる福公費負担者番号.MaxLength = 8
            Me.columnまる福受給者番号.MaxLength = 11
            Me.columnまる福自己負担.DefaultValue = CType(0,Short)
            Me.columnまる福自己負担額.DefaultValue = CType(0,Short)
            Me.column保険者番号.MaxLength = 10
            Me.column保険者名.MaxLength = 50
            Me.column被保険者証記号.MaxLength = 10
            Me.column被保険者証番号.MaxLength = 20
            Me.column被保険者名.MaxLength = 20
            Me.column家族名.MaxLength = 20
            Me.column転帰.DefaultValue = CType(0,Short)
            Me.column初療年月日.MaxLength = 10
            Me.columnﾏｯｻｰｼﾞ部位数.DefaultValue = CType(0,Short)
            Me.columnﾏｯｻｰｼﾞ部位数2.DefaultValue = CType(0,Short)
            Me.column変形徒手肢数.DefaultValue = CType(0,Short)
            Me.column鍼灸施術内容.DefaultValue = CType(0,Short)
            Me.column温罨法等.DefaultValue = CType(0,Short)
            Me._column鍼灸_電気針_.DefaultValue = CType(0,Short)
            Me._column鍼灸_電気温灸器_.DefaultValue = CType(0,Short)
            Me._column鍼灸_電気光線器具_.DefaultValue = CType(0,Short)
            Me.column往療種別.DefaultValue = CType(0,Short)
            Me.column訪問区分.MaxLength = 10
            Me.column保険種別_料金FLG.DefaultValue = CType(0,Short)
            Me.column保険種別_料金端数処理.DefaultValue = CType(0,Short)
            Me.column請求先番号.MaxLength = 10
            Me.column施術所距離.DefaultValue = CType(0,Double)
            Me.column施術所特別地域FLG.DefaultValue = CType(0,Short)
            Me.column県番号.MaxLength = 2
            Me.column返戻FLG.DefaultValue = CType(0,Short)
            Me.column初療FLG.DefaultValue = CType(0,Short)
            Me.column請求回数.DefaultValue = CType(0,Short)
            Me.column施術日数.DefaultValue = CType(0,Short)
            Me.column往療日数.DefaultValue = CType(0,Short)
            Me.column施術金額.DefaultValue = CType(0,Decimal)
            Me.column往療金額.DefaultValue = CType(0,Decimal)
            Me.column特別地域回数.DefaultValue = CType(0,Short)
            Me.column特別地域金額.DefaultValue = CType(0,Decimal)
            Me.column施術報告書交付日.DefaultValue = CType(0,Short)
            Me.column施術報告書交付料.DefaultValue = CType(0,Decimal)
            Me.column施術合計額.DefaultValue = CType(0,Decimal)
            Me.column一部負担金.DefaultValue = CType(0,Decimal)
            Me.columnまる福負担額.DefaultValue = CType(0,Decimal)
            Me.column自己負担額.DefaultValue = CType(0,Decimal)
            Me.column往療距離.DefaultValue = CType(0,Double)
            Me.column初検料FLG.DefaultValue = CType(0,Short)
            Me.column総括票FLG.DefaultValue = CType(0,Short)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl集計表Row() As tbl集計表Row
            Return CType(Me.NewRow,tbl集計表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl集計表Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl集計表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl集計表RowChanged(Me, New tbl集計表RowChangeEvent(CType(e.Row,tbl集計表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl集計表RowChanging(Me, New tbl集計表RowChangeEvent(CType(e.Row,tbl集計表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl集計表RowDeleted(Me, New tbl集計表RowChangeEvent(CType(e.Row,tbl集計表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl集計表RowDeleting(Me, New tbl集計表RowChangeEvent(CType(e.Row,tbl集計表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl集計表Row(ByVal row As tbl集計表Row)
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
            attribute2.FixedValue = "tbl集計表DataTable"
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
    Partial Public Class tbl集計表_日別DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl集計表_日別Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column日 As Global.System.Data.DataColumn
        
        Private column初療FLG As Global.System.Data.DataColumn
        
        Private column施術金額 As Global.System.Data.DataColumn
        
        Private column特別地域金額 As Global.System.Data.DataColumn
        
        Private column往療金額 As Global.System.Data.DataColumn
        
        Private column施術報告書交付料 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl集計表_日別"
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
        Public ReadOnly Property 日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 初療FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column初療FLG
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl集計表_日別Row
            Get
                Return CType(Me.Rows(index),tbl集計表_日別Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表_日別RowChanging As tbl集計表_日別RowChangeEventHandler
        
    End Class
    
End Class
