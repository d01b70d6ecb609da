Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl領収書旧明細書DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl領収書旧明細書Row)
        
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
            Me.column往療単価_まで = New Global.System.Data.DataColumn("往療単価_まで", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療単価_まで)
            Me.column往療回数_まで = New Global.System.Data.DataColumn("往療回数_まで", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療回数_まで)
            Me.column往療金額_まで = New Global.System.Data.DataColumn("往療金額_まで", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療金額_まで)
            Me.column往療単価_超 = New Global.System.Data.DataColumn("往療単価_超", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療単価_超)
            Me.column往療回数_超 = New Global.System.Data.DataColumn("往療回数_超", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療回数_超)
            Me.column往療金額_超 = New Global.System.Data.DataColumn("往療金額_超", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療金額_超)
            Me.columnﾏｯｻｰｼﾞ単価 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ単価)
            Me.columnﾏｯｻｰｼﾞ回数躰幹 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ回数躰幹", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ回数躰幹)
            Me.columnﾏｯｻｰｼﾞ回数右上肢 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ回数右上肢", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ回数右上肢)
            Me.columnﾏｯｻｰｼﾞ回数左上肢 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ回数左上肢", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ回数左上肢)
            Me.columnﾏｯｻｰｼﾞ回数右下肢 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ回数右下肢", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ回数右下肢)
            Me.columnﾏｯｻｰｼﾞ回数左下肢 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ回数左下肢", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ回数左下肢)
            Me.columnﾏｯｻｰｼﾞ金額躰幹 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ金額躰幹", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ金額躰幹)
            Me.columnﾏｯｻｰｼﾞ金額右上肢 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ金額右上肢", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ金額右上肢)
            Me.columnﾏｯｻｰｼﾞ金額左上肢 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ金額左上肢", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ金額左上肢)
            Me.columnﾏｯｻｰｼﾞ金額右下肢 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ金額右下肢", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ金額右下肢)
            Me.columnﾏｯｻｰｼﾞ金額左下肢 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ金額左下肢", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ金額左下肢)
            Me.column温罨単価 = New Global.System.Data.DataColumn("温罨単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温罨単価)
            Me.column温罨回数 = New Global.System.Data.DataColumn("温罨回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温罨回数)
            Me.column温罨金額 = New Global.System.Data.DataColumn("温罨金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温罨金額)
            Me.column温電単価 = New Global.System.Data.DataColumn("温電単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温電単価)
            Me.column温電回数 = New Global.System.Data.DataColumn("温電回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温電回数)
            Me.column温電金額 = New Global.System.Data.DataColumn("温電金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温電金額)
            Me.column変形徒手単価 = New Global.System.Data.DataColumn("変形徒手単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手単価)
            Me.column変形徒手肢数 = New Global.System.Data.DataColumn("変形徒手肢数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手肢数)
            Me.column変形徒手回数 = New Global.System.Data.DataColumn("変形徒手回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手回数)
            Me.column変形徒手金額 = New Global.System.Data.DataColumn("変形徒手金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手金額)
            Me.column初検料FLG = New Global.System.Data.DataColumn("初検料FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初検料FLG)
            Me.column初検料 = New Global.System.Data.DataColumn("初検料", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初検料)
            Me.column鍼単価 = New Global.System.Data.DataColumn("鍼単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼単価)
            Me.column鍼回数 = New Global.System.Data.DataColumn("鍼回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼回数)
            Me.column鍼金額 = New Global.System.Data.DataColumn("鍼金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼金額)
            Me.column灸単価 = New Global.System.Data.DataColumn("灸単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column灸単価)
            Me.column灸回数 = New Global.System.Data.DataColumn("灸回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column灸回数)
            Me.column灸金額 = New Global.System.Data.DataColumn("灸金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column灸金額)
            Me.column鍼灸単価 = New Global.System.Data.DataColumn("鍼灸単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼灸単価)
            Me.column鍼灸回数 = New Global.System.Data.DataColumn("鍼灸回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼灸回数)
            Me.column鍼灸金額 = New Global.System.Data.DataColumn("鍼灸金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼灸金額)
            Me.column電気鍼FLG = New Global.System.Data.DataColumn("電気鍼FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電気鍼FLG)
            Me.column電気温灸器FLG = New Global.System.Data.DataColumn("電気温灸器FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電気温灸器FLG)
            Me.column電気光線器具FLG = New Global.System.Data.DataColumn("電気光線器具FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電気光線器具FLG)
            Me.column電療単価 = New Global.System.Data.DataColumn("電療単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電療単価)
            Me.column電療回数 = New Global.System.Data.DataColumn("電療回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電療回数)
            Me.column電療金額 = New Global.System.Data.DataColumn("電療金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電療金額)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint111", New Global.System.Data.DataColumn() {Me.column患者ID}, false))
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.Unique = true
            Me.column患者ID.MaxLength = 4
            Me.column施術合計額.DefaultValue = CType(0,Decimal)
            Me.column一部負担金.DefaultValue = CType(0,Decimal)
            Me.column前回交付年号.MaxLength = 4
            Me.column前回交付年.MaxLength = 2
            Me.column前回交付月.MaxLength = 2
            Me.column施術報告書交付料.DefaultValue = CType(0,Decimal)
            Me.column往療単価_まで.DefaultValue = CType(0,Decimal)
            Me.column往療回数_まで.DefaultValue = CType(0,Short)
            Me.column往療金額_まで.DefaultValue = CType(0,Decimal)
            Me.column往療単価_超.DefaultValue = CType(0,Decimal)
            Me.column往療回数_超.DefaultValue = CType(0,Short)
            Me.column往療金額_超.DefaultValue = CType(0,Decimal)
            Me.columnﾏｯｻｰｼﾞ単価.DefaultValue = CType(0,Decimal)
            Me.columnﾏｯｻｰｼﾞ回数躰幹.DefaultValue = CType(0,Short)
            Me.columnﾏｯｻｰｼﾞ回数右上肢.DefaultValue = CType(0,Short)
            Me.columnﾏｯｻｰｼﾞ回数左上肢.DefaultValue = CType(0,Short)
            Me.columnﾏｯｻｰｼﾞ回数右下肢.DefaultValue = CType(0,Short)
            Me.columnﾏｯｻｰｼﾞ回数左下肢.DefaultValue = CType(0,Short)
            Me.columnﾏｯｻｰｼﾞ金額躰幹.DefaultValue = CType(0,Decimal)
            Me.columnﾏｯｻｰｼﾞ金額右上肢.DefaultValue = CType(0,Decimal)
            Me.columnﾏｯｻｰｼﾞ金額左上肢.DefaultValue = CType(0,Decimal)
            Me.columnﾏｯｻｰｼﾞ金額右下肢.DefaultValue = CType(0,Decimal)
            Me.columnﾏｯｻｰｼﾞ金額左下肢.DefaultValue = CType(0,Decimal)
            Me.column温罨単価.DefaultValue = CType(0,Decimal)
            Me.column温罨回数.DefaultValue = CType(0,Short)
            Me.column温罨金額.DefaultValue = CType(0,Decimal)
            Me.column温電単価.DefaultValue = CType(0,Decimal)
            Me.column温電回数.DefaultValue = CType(0,Short)
            Me.column温電金額.DefaultValue = CType(0,Decimal)
            Me.column変形徒手単価.DefaultValue = CType(0,Decimal)
            Me.column変形徒手肢数.DefaultValue = CType(0,Short)
            Me.column変形徒手回数.DefaultValue = CType(0,Short)
            Me.column変形徒手金額.DefaultValue = CType(0,Decimal)
            Me.column初検料FLG.DefaultValue = CType(0,Short)
            Me.column初検料.DefaultValue = CType(0,Decimal)
            Me.column鍼単価.DefaultValue = CType(0,Decimal)
            Me.column鍼回数.DefaultValue = CType(0,Short)
            Me.column鍼金額.DefaultValue = CType(0,Decimal)
            Me.column灸単価.DefaultValue = CType(0,Decimal)
            Me.column灸回数.DefaultValue = CType(0,Short)
            Me.column灸金額.DefaultValue = CType(0,Decimal)
            Me.column鍼灸単価.DefaultValue = CType(0,Decimal)
            Me.column鍼灸回数.DefaultValue = CType(0,Short)
            Me.column鍼灸金額.DefaultValue = CType(0,Decimal)
            Me.column電気鍼FLG.DefaultValue = CType(0,Short)
            Me.column電気温灸器FLG.DefaultValue = CType(0,Short)
            Me.column電気光線器具FLG.DefaultValue = CType(0,Short)
            Me.column電療単価.DefaultValue = CType(0,Decimal)
            Me.column電療回数.DefaultValue = CType(0,Short)
            Me.column電療金額.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl領収書旧明細書Row() As tbl領収書旧明細書Row
            Return CType(Me.NewRow,tbl領収書旧明細書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl領収書旧明細書Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl領収書旧明細書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl領収書旧明細書RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl領収書旧明細書RowChanged(Me, New tbl領収書旧明細書RowChangeEvent(CType(e.Row,tbl領収書旧明細書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl領収書旧明細書RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl領収書旧明細書RowChanging(Me, New tbl領収書旧明細書RowChangeEvent(CType(e.Row,tbl領収書旧明細書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl領収書旧明細書RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl領収書旧明細書RowDeleted(Me, New tbl領収書旧明細書RowChangeEvent(CType(e.Row,tbl領収書旧明細書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl領収書旧明細書RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl領収書旧明細書RowDeleting(Me, New tbl領収書旧明細書RowChangeEvent(CType(e.Row,tbl領収書旧明細書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl領収書旧明細書Row(ByVal row As tbl領収書旧明細書Row)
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
            attribute2.FixedValue = "tbl領収書旧明細書DataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblレセプト施術日Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblレセプト施術日 As tblレセプト施術日DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblレセプト施術日 = CType(Me.Table,tblレセプト施術日DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者ID() As String
            Get
                Return CType(Me(Me.tabletblレセプト施術日.患者IDColumn),String)
            End Get
            Set
                Me(Me.tabletblレセプト施術日.患者IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術日._1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術日' にある列 '1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術日._1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術日._2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術日' にある列 '2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術日._2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術日._3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術日' にある列 '3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術日._3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術日._4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術日' にある列 '4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術日._4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術日._5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術日' にある列 '5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術日._5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _6() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術日._6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術日' にある列 '6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術日._6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術日._7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術日' にある列 '7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術日._7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _8() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術日._8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術日' にある列 '8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術日._8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _9() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術日._9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術日' にある列 '9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術日._9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _10() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術日._10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術日' にある列 '10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術日._10Column) = value
            End Set
        End Property
        
    End Class
    
End Class
