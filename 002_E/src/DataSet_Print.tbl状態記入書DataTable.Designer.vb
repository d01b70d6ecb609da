Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl状態記入書DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl状態記入書Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column評価年号 As Global.System.Data.DataColumn
        
        Private column評価年 As Global.System.Data.DataColumn
        
        Private column評価月 As Global.System.Data.DataColumn
        
        Private column評価日 As Global.System.Data.DataColumn
        
        Private column症状_筋麻痺 As Global.System.Data.DataColumn
        
        Private column症状_関節拘縮 As Global.System.Data.DataColumn
        
        Private column症状_その他 As Global.System.Data.DataColumn
        
        Private column症状その他 As Global.System.Data.DataColumn
        
        Private column基本動作_寝返り As Global.System.Data.DataColumn
        
        Private column基本動作_起き上がり As Global.System.Data.DataColumn
        
        Private column基本動作_座位 As Global.System.Data.DataColumn
        
        Private column基本動作_立ち上がり As Global.System.Data.DataColumn
        
        Private column基本動作_立位 As Global.System.Data.DataColumn
        
        Private column痛みの強さ As Global.System.Data.DataColumn
        
        Private column先月の評価 As Global.System.Data.DataColumn
        
        Private column改善の変化 As Global.System.Data.DataColumn
        
        Private column必要な理由 As Global.System.Data.DataColumn
        
        Private column頻回年号1 As Global.System.Data.DataColumn
        
        Private column頻回年1 As Global.System.Data.DataColumn
        
        Private column頻回月1 As Global.System.Data.DataColumn
        
        Private column頻回年号2 As Global.System.Data.DataColumn
        
        Private column頻回年2 As Global.System.Data.DataColumn
        
        Private column頻回月2 As Global.System.Data.DataColumn
        
        Private column頻回年号3 As Global.System.Data.DataColumn
        
        Private column頻回年3 As Global.System.Data.DataColumn
        
        Private column頻回月3 As Global.System.Data.DataColumn
        
        Private column頻回年号4 As Global.System.Data.DataColumn
        
        Private column頻回年4 As Global.System.Data.DataColumn
        
        Private column頻回月4 As Global.System.Data.DataColumn
        
        Private column頻回年号5 As Global.System.Data.DataColumn
        
        Private column頻回年5 As Global.System.Data.DataColumn
        
        Private column頻回月5 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl状態記入書RowChanging As tbl状態記入書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl状態記入書RowChanged As tbl状態記入書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl状態記入書RowDeleting As tbl状態記入書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl状態記入書RowDeleted As tbl状態記入書RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column評価年号 = New Global.System.Data.DataColumn("評価年号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column評価年号)
            Me.column評価年 = New Global.System.Data.DataColumn("評価年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column評価年)
            Me.column評価月 = New Global.System.Data.DataColumn("評価月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column評価月)
            Me.column評価日 = New Global.System.Data.DataColumn("評価日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column評価日)
            Me.column症状_筋麻痺 = New Global.System.Data.DataColumn("症状_筋麻痺", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column症状_筋麻痺)
            Me.column症状_関節拘縮 = New Global.System.Data.DataColumn("症状_関節拘縮", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column症状_関節拘縮)
            Me.column症状_その他 = New Global.System.Data.DataColumn("症状_その他", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column症状_その他)
            Me.column症状その他 = New Global.System.Data.DataColumn("症状その他", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column症状その他)
            Me.column基本動作_寝返り = New Global.System.Data.DataColumn("基本動作_寝返り", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本動作_寝返り)
            Me.column基本動作_起き上がり = New Global.System.Data.DataColumn("基本動作_起き上がり", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本動作_起き上がり)
            Me.column基本動作_座位 = New Global.System.Data.DataColumn("基本動作_座位", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本動作_座位)
            Me.column基本動作_立ち上がり = New Global.System.Data.DataColumn("基本動作_立ち上がり", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本動作_立ち上がり)
            Me.column基本動作_立位 = New Global.System.Data.DataColumn("基本動作_立位", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本動作_立位)
            Me.column痛みの強さ = New Global.System.Data.DataColumn("痛みの強さ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column痛みの強さ)
            Me.column先月の評価 = New Global.System.Data.DataColumn("先月の評価", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先月の評価)
            Me.column改善の変化 = New Global.System.Data.DataColumn("改善の変化", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column改善の変化)
            Me.column必要な理由 = New Global.System.Data.DataColumn("必要な理由", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column必要な理由)
            Me.column頻回年号1 = New Global.System.Data.DataColumn("頻回年号1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column頻回年号1)
            Me.column頻回年1 = New Global.System.Data.DataColumn("頻回年1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column頻回年1)
            Me.column頻回月1 = New Global.System.Data.DataColumn("頻回月1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column頻回月1)
            Me.column頻回年号2 = New Global.System.Data.DataColumn("頻回年号2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column頻回年号2)
            Me.column頻回年2 = New Global.System.Data.DataColumn("頻回年2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column頻回年2)
            Me.column頻回月2 = New Global.System.Data.DataColumn("頻回月2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column頻回月2)
            Me.column頻回年号3 = New Global.System.Data.DataColumn("頻回年号3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column頻回年号3)
            Me.column頻回年3 = New Global.System.Data.DataColumn("頻回年3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column頻回年3)
            Me.column頻回月3 = New Global.System.Data.DataColumn("頻回月3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column頻回月3)
            Me.column頻回年号4 = New Global.System.Data.DataColumn("頻回年号4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column頻回年号4)
            Me.column頻回年4 = New Global.System.Data.DataColumn("頻回年4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column頻回年4)
            Me.column頻回月4 = New Global.System.Data.DataColumn("頻回月4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column頻回月4)
            Me.column頻回年号5 = New Global.System.Data.DataColumn("頻回年号5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column頻回年号5)
            Me.column頻回年5 = New Global.System.Data.DataColumn("頻回年5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column頻回年5)
            Me.column頻回月5 = New Global.System.Data.DataColumn("頻回月5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column頻回月5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint111", New Global.System.Data.DataColumn() {Me.column患者ID}, false))
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.Unique = true
            Me.column患者ID.MaxLength = 4
            Me.column評価年号.MaxLength = 4
            Me.column評価年.MaxLength = 2
            Me.column評価月.MaxLength = 2
            Me.column評価日.MaxLength = 2
            Me.column症状_筋麻痺.DefaultValue = CType(0,Short)
            Me.column症状_関節拘縮.DefaultValue = CType(0,Short)
            Me.column症状_その他.DefaultValue = CType(0,Short)
            Me.column症状その他.MaxLength = 20
            Me.column基本動作_寝返り.DefaultValue = CType(0,Short)
            Me.column基本動作_起き上がり.DefaultValue = CType(0,Short)
            Me.column基本動作_座位.DefaultValue = CType(0,Short)
            Me.column基本動作_立ち上がり.DefaultValue = CType(0,Short)
            Me.column基本動作_立位.DefaultValue = CType(0,Short)
            Me.column痛みの強さ.DefaultValue = CType(0,Short)
            Me.column先月の評価.DefaultValue = CType(0,Short)
            Me.column改善の変化.DefaultValue = CType(0,Short)
            Me.column頻回年号1.Caption = "頻回年号"
            Me.column頻回年号1.MaxLength = 4
            Me.column頻回年1.Caption = "頻回年"
            Me.column頻回年1.MaxLength = 2
            Me.column頻回月1.Caption = "頻回月"
            Me.column頻回月1.MaxLength = 2
            Me.column頻回年号2.Caption = "頻回年号"
            Me.column頻回年号2.MaxLength = 4
            Me.column頻回年2.Caption = "頻回年"
            Me.column頻回年2.MaxLength = 2
            Me.column頻回月2.Caption = "頻回月"
            Me.column頻回月2.MaxLength = 2
            Me.column頻回年号3.Caption = "頻回年号"
            Me.column頻回年号3.MaxLength = 4
            Me.column頻回年3.Caption = "頻回年"
            Me.column頻回年3.MaxLength = 2
            Me.column頻回月3.Caption = "頻回月"
            Me.column頻回月3.MaxLength = 2
            Me.column頻回年号4.Caption = "頻回年号"
            Me.column頻回年号4.MaxLength = 4
            Me.column頻回年4.Caption = "頻回年"
            Me.column頻回年4.MaxLength = 2
            Me.column頻回月4.Caption = "頻回月"
            Me.column頻回月4.MaxLength = 2
            Me.column頻回年号5.Caption = "頻回年号"
            Me.column頻回年号5.MaxLength = 4
            Me.column頻回年5.Caption = "頻回年"
            Me.column頻回年5.MaxLength = 2
            Me.column頻回月5.Caption = "頻回月"
            Me.column頻回月5.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl状態記入書Row() As tbl状態記入書Row
            Return CType(Me.NewRow,tbl状態記入書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl状態記入書Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl状態記入書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl状態記入書RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl状態記入書RowChanged(Me, New tbl状態記入書RowChangeEvent(CType(e.Row,tbl状態記入書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl状態記入書RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl状態記入書RowChanging(Me, New tbl状態記入書RowChangeEvent(CType(e.Row,tbl状態記入書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl状態記入書RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl状態記入書RowDeleted(Me, New tbl状態記入書RowChangeEvent(CType(e.Row,tbl状態記入書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl状態記入書RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl状態記入書RowDeleting(Me, New tbl状態記入書RowChangeEvent(CType(e.Row,tbl状態記入書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl状態記入書Row(ByVal row As tbl状態記入書Row)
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
            attribute2.FixedValue = "tbl状態記入書DataTable"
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
    Partial Public Class tbl領収書明細書DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl領収書明細書Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column施術合計額 As Global.System.Data.DataColumn
        
        Private column一部負担金 As Global.System.Data.DataColumn
        
        Private column前回交付年号 As Global.System.Data.DataColumn
        
        Private column前回交付年 As Global.System.Data.DataColumn
        
        Private column前回交付月 As Global.System.Data.DataColumn
        
        Private column施術報告書交付料 As Global.System.Data.DataColumn
        
        Private column特別地域加算回数 As Global.System.Data.DataColumn
        
        Private column特別地域加算金額 As Global.System.Data.DataColumn
        
        Private column往療回数 As Global.System.Data.DataColumn
        
        Private column往療金額 As Global.System.Data.DataColumn
        
        Private column施術料0回数 As Global.System.Data.DataColumn
        
        Private column施術料0金額 As Global.System.Data.DataColumn
        
        Private column施術料1回数 As Global.System.Data.DataColumn
        
        Private column施術料1金額 As Global.System.Data.DataColumn
        
        Private column施術料2回数 As Global.System.Data.DataColumn
        
        Private column施術料2金額 As Global.System.Data.DataColumn
        
        Private column施術料3回数 As Global.System.Data.DataColumn
        
        Private column施術料3金額 As Global.System.Data.DataColumn
        
        Private column施術料4回数 As Global.System.Data.DataColumn
        
        Private column施術料4金額 As Global.System.Data.DataColumn
        
        Private column温罨回数 As Global.System.Data.DataColumn
        
        Private column温罨金額 As Global.System.Data.DataColumn
        
        Private column温電回数 As Global.System.Data.DataColumn
        
        Private column温電金額 As Global.System.Data.DataColumn
        
        Private column変形徒手回数 As Global.System.Data.DataColumn
        
        Private column変形徒手金額 As Global.System.Data.DataColumn
        
        Private column初検料 As Global.System.Data.DataColumn
        
        Private column電療回数 As Global.System.Data.DataColumn
        
        Private column電療金額 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl領収書明細書"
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
        Public ReadOnly Property 特別地域加算回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column特別地域加算回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 特別地域加算金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column特別地域加算金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 往療回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column往療回数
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
        Public ReadOnly Property 施術料0回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術料0回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術料0金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術料0金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術料1回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術料1回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術料1金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術料1金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術料2回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術料2回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術料2金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術料2金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術料3回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術料3回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術料3金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術料3金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術料4回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術料4回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術料4金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術料4金額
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
        Public ReadOnly Property 初検料Column() As Global.System.Data.DataColumn
            Get
                Return Me.column初検料
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 電療回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column電療回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 電療金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column電療金額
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl領収書明細書Row
            Get
                Return CType(Me.Rows(index),tbl領収書明細書Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl領収書明細書RowChanging As tbl領収書明細書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl領収書明細書RowChanged As tbl領収書明細書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl領収書明細書RowDeleting As tbl領収書明細書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl領収書明細書RowDeleted As tbl領収書明細書RowChangeEventHandler
        
    End Class
    
End Class
