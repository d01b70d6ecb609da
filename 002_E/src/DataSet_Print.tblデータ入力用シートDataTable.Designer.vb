Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblデータ入力用シートDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblデータ入力用シートRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column1 = New Global.System.Data.DataColumn("1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1")
            Me.column1.ExtendedProperties.Add("Generator_UserColumnName", "1")
            MyBase.Columns.Add(Me.column1)
            Me.column2 = New Global.System.Data.DataColumn("2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2")
            Me.column2.ExtendedProperties.Add("Generator_UserColumnName", "2")
            MyBase.Columns.Add(Me.column2)
            Me.column3 = New Global.System.Data.DataColumn("3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column3")
            Me.column3.ExtendedProperties.Add("Generator_UserColumnName", "3")
            MyBase.Columns.Add(Me.column3)
            Me.column4 = New Global.System.Data.DataColumn("4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column4.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column4")
            Me.column4.ExtendedProperties.Add("Generator_UserColumnName", "4")
            MyBase.Columns.Add(Me.column4)
            Me.column5 = New Global.System.Data.DataColumn("5", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column5.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column5")
            Me.column5.ExtendedProperties.Add("Generator_UserColumnName", "5")
            MyBase.Columns.Add(Me.column5)
            Me.column6 = New Global.System.Data.DataColumn("6", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column6.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column6")
            Me.column6.ExtendedProperties.Add("Generator_UserColumnName", "6")
            MyBase.Columns.Add(Me.column6)
            Me.column7 = New Global.System.Data.DataColumn("7", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column7.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7")
            Me.column7.ExtendedProperties.Add("Generator_UserColumnName", "7")
            MyBase.Columns.Add(Me.column7)
            Me.column8 = New Global.System.Data.DataColumn("8", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column8.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column8")
            Me.column8.ExtendedProperties.Add("Generator_UserColumnName", "8")
            MyBase.Columns.Add(Me.column8)
            Me.column9 = New Global.System.Data.DataColumn("9", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column9.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column9")
            Me.column9.ExtendedProperties.Add("Generator_UserColumnName", "9")
            MyBase.Columns.Add(Me.column9)
            Me.column10 = New Global.System.Data.DataColumn("10", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column10.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10")
            Me.column10.ExtendedProperties.Add("Generator_UserColumnName", "10")
            MyBase.Columns.Add(Me.column10)
            Me.column11 = New Global.System.Data.DataColumn("11", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column11.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column11")
            Me.column11.ExtendedProperties.Add("Generator_UserColumnName", "11")
            MyBase.Columns.Add(Me.column11)
            Me.column12 = New Global.System.Data.DataColumn("12", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column12.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column12")
            Me.column12.ExtendedProperties.Add("Generator_UserColumnName", "12")
            MyBase.Columns.Add(Me.column12)
            Me.column13 = New Global.System.Data.DataColumn("13", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column13.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column13")
            Me.column13.ExtendedProperties.Add("Generator_UserColumnName", "13")
            MyBase.Columns.Add(Me.column13)
            Me.column14 = New Global.System.Data.DataColumn("14", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column14.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column14")
            Me.column14.ExtendedProperties.Add("Generator_UserColumnName", "14")
            MyBase.Columns.Add(Me.column14)
            Me.column15 = New Global.System.Data.DataColumn("15", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column15.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column15")
            Me.column15.ExtendedProperties.Add("Generator_UserColumnName", "15")
            MyBase.Columns.Add(Me.column15)
            Me.column16 = New Global.System.Data.DataColumn("16", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column16.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column16")
            Me.column16.ExtendedProperties.Add("Generator_UserColumnName", "16")
            MyBase.Columns.Add(Me.column16)
            Me.column17 = New Global.System.Data.DataColumn("17", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column17.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column17")
            Me.column17.ExtendedProperties.Add("Generator_UserColumnName", "17")
            MyBase.Columns.Add(Me.column17)
            Me.column18 = New Global.System.Data.DataColumn("18", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column18.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column18")
            Me.column18.ExtendedProperties.Add("Generator_UserColumnName", "18")
            MyBase.Columns.Add(Me.column18)
            Me.column19 = New Global.System.Data.DataColumn("19", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column19.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column19")
            Me.column19.ExtendedProperties.Add("Generator_UserColumnName", "19")
            MyBase.Columns.Add(Me.column19)
            Me.column20 = New Global.System.Data.DataColumn("20", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column20.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column20")
            Me.column20.ExtendedProperties.Add("Generator_UserColumnName", "20")
            MyBase.Columns.Add(Me.column20)
            Me.column21 = New Global.System.Data.DataColumn("21", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column21.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column21")
            Me.column21.ExtendedProperties.Add("Generator_UserColumnName", "21")
            MyBase.Columns.Add(Me.column21)
            Me.column22 = New Global.System.Data.DataColumn("22", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column22.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column22")
            Me.column22.ExtendedProperties.Add("Generator_UserColumnName", "22")
            MyBase.Columns.Add(Me.column22)
            Me.column23 = New Global.System.Data.DataColumn("23", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column23.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column23")
            Me.column23.ExtendedProperties.Add("Generator_UserColumnName", "23")
            MyBase.Columns.Add(Me.column23)
            Me.column24 = New Global.System.Data.DataColumn("24", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column24.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column24")
            Me.column24.ExtendedProperties.Add("Generator_UserColumnName", "24")
            MyBase.Columns.Add(Me.column24)
            Me.column25 = New Global.System.Data.DataColumn("25", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column25.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column25")
            Me.column25.ExtendedProperties.Add("Generator_UserColumnName", "25")
            MyBase.Columns.Add(Me.column25)
            Me.column26 = New Global.System.Data.DataColumn("26", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column26.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column26")
            Me.column26.ExtendedProperties.Add("Generator_UserColumnName", "26")
            MyBase.Columns.Add(Me.column26)
            Me.column27 = New Global.System.Data.DataColumn("27", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column27.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column27")
            Me.column27.ExtendedProperties.Add("Generator_UserColumnName", "27")
            MyBase.Columns.Add(Me.column27)
            Me.column28 = New Global.System.Data.DataColumn("28", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column28.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column28")
            Me.column28.ExtendedProperties.Add("Generator_UserColumnName", "28")
            MyBase.Columns.Add(Me.column28)
            Me.column29 = New Global.System.Data.DataColumn("29", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column29.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column29")
            Me.column29.ExtendedProperties.Add("Generator_UserColumnName", "29")
            MyBase.Columns.Add(Me.column29)
            Me.column30 = New Global.System.Data.DataColumn("30", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column30")
            Me.column30.ExtendedProperties.Add("Generator_UserColumnName", "30")
            MyBase.Columns.Add(Me.column30)
            Me.column31 = New Global.System.Data.DataColumn("31", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column31.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column31")
            Me.column31.ExtendedProperties.Add("Generator_UserColumnName", "31")
            MyBase.Columns.Add(Me.column31)
            Me.column32 = New Global.System.Data.DataColumn("32", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column32.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column32")
            Me.column32.ExtendedProperties.Add("Generator_UserColumnName", "32")
            MyBase.Columns.Add(Me.column32)
            Me.column33 = New Global.System.Data.DataColumn("33", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column33.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column33")
            Me.column33.ExtendedProperties.Add("Generator_UserColumnName", "33")
            MyBase.Columns.Add(Me.column33)
            Me.column34 = New Global.System.Data.DataColumn("34", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column34.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column34")
            Me.column34.ExtendedProperties.Add("Generator_UserColumnName", "34")
            MyBase.Columns.Add(Me.column34)
            Me.column35 = New Global.System.Data.DataColumn("35", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column35.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column35")
            Me.column35.ExtendedProperties.Add("Generator_UserColumnName", "35")
            MyBase.Columns.Add(Me.column35)
            Me.column36 = New Global.System.Data.DataColumn("36", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column36.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column36")
            Me.column36.ExtendedProperties.Add("Generator_UserColumnName", "36")
            MyBase.Columns.Add(Me.column36)
            Me.column37 = New Global.System.Data.DataColumn("37", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column37.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column37")
            Me.column37.ExtendedProperties.Add("Generator_UserColumnName", "37")
            MyBase.Columns.Add(Me.column37)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint11", New Global.System.Data.DataColumn() {Me.column患者ID}, false))
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.Unique = true
            Me.column患者ID.MaxLength = 4
            Me.column1.Caption = "0"
            Me.column1.DefaultValue = CType(0,Short)
            Me.column2.Caption = "0"
            Me.column2.DefaultValue = CType(0,Short)
            Me.column3.Caption = "0"
            Me.column3.DefaultValue = CType(0,Short)
            Me.column4.Caption = "0"
            Me.column4.DefaultValue = CType(0,Short)
            Me.column5.Caption = "0"
            Me.column5.DefaultValue = CType(0,Short)
            Me.column6.Caption = "0"
            Me.column6.DefaultValue = CType(0,Short)
            Me.column7.Caption = "0"
            Me.column7.DefaultValue = CType(0,Short)
            Me.column8.Caption = "0"
            Me.column8.DefaultValue = CType(0,Short)
            Me.column9.Caption = "0"
            Me.column9.DefaultValue = CType(0,Short)
            Me.column10.Caption = "0"
            Me.column10.DefaultValue = CType(0,Short)
            Me.column11.Caption = "0"
            Me.column11.DefaultValue = CType(0,Short)
            Me.column12.Caption = "0"
            Me.column12.DefaultValue = CType(0,Short)
            Me.column13.Caption = "0"
            Me.column13.DefaultValue = CType(0,Short)
            Me.column14.Caption = "0"
            Me.column14.DefaultValue = CType(0,Short)
            Me.column15.Caption = "0"
            Me.column15.DefaultValue = CType(0,Short)
            Me.column16.Caption = "0"
            Me.column16.DefaultValue = CType(0,Short)
            Me.column17.Caption = "0"
            Me.column17.DefaultValue = CType(0,Short)
            Me.column18.Caption = "0"
            Me.column18.DefaultValue = CType(0,Short)
            Me.column19.Caption = "0"
            Me.column19.DefaultValue = CType(0,Short)
            Me.column20.Caption = "2"
            Me.column20.DefaultValue = CType(0,Short)
            Me.column21.Caption = "2"
            Me.column21.DefaultValue = CType(0,Short)
            Me.column22.Caption = "2"
            Me.column22.DefaultValue = CType(0,Short)
            Me.column23.Caption = "2"
            Me.column23.DefaultValue = CType(0,Short)
            Me.column24.Caption = "2"
            Me.column24.DefaultValue = CType(0,Short)
            Me.column25.Caption = "2"
            Me.column25.DefaultValue = CType(0,Short)
            Me.column26.Caption = "2"
            Me.column26.DefaultValue = CType(0,Short)
            Me.column27.Caption = "2"
            Me.column27.DefaultValue = CType(0,Short)
            Me.column28.Caption = "2"
            Me.column28.DefaultValue = CType(0,Short)
            Me.column29.Caption = "2"
            Me.column29.DefaultValue = CType(0,Short)
            Me.column30.Caption = "2"
            Me.column30.DefaultValue = CType(0,Short)
            Me.column31.Caption = "2"
            Me.column31.DefaultValue = CType(0,Short)
            Me.column32.Caption = "2"
            Me.column32.DefaultValue = CType(0,Short)
            Me.column33.Caption = "2"
            Me.column33.DefaultValue = CType(0,Short)
            Me.column34.Caption = "2"
            Me.column34.DefaultValue = CType(0,Short)
            Me.column35.Caption = "2"
            Me.column35.DefaultValue = CType(0,Short)
            Me.column36.Caption = "2"
            Me.column36.DefaultValue = CType(0,Short)
            Me.column37.Caption = "2"
            Me.column37.DefaultValue = CType(0,Short)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtblデータ入力用シートRow() As tblデータ入力用シートRow
            Return CType(Me.NewRow,tblデータ入力用シートRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblデータ入力用シートRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblデータ入力用シートRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblデータ入力用シートRowChanged(Me, New tblデータ入力用シートRowChangeEvent(CType(e.Row,tblデータ入力用シートRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblデータ入力用シートRowChanging(Me, New tblデータ入力用シートRowChangeEvent(CType(e.Row,tblデータ入力用シートRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblデータ入力用シートRowDeleted(Me, New tblデータ入力用シートRowChangeEvent(CType(e.Row,tblデータ入力用シートRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblデータ入力用シートRowDeleting(Me, New tblデータ入力用シートRowChangeEvent(CType(e.Row,tblデータ入力用シートRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetblデータ入力用シートRow(ByVal row As tblデータ入力用シートRow)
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
            attribute2.FixedValue = "tblデータ入力用シートDataTable"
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
    Partial Public Class tblデータ入力用シート往療DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblデータ入力用シート往療Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column行 As Global.System.Data.DataColumn
        
        Private column前患家名 As Global.System.Data.DataColumn
        
        Private column住所 As Global.System.Data.DataColumn
        
        Private column距離 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblデータ入力用シート往療"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblデータ入力用シート往療Row
            Get
                Return CType(Me.Rows(index),tblデータ入力用シート往療Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblデータ入力用シート往療RowChanging As tblデータ入力用シート往療RowChangeEventHandler
        
    End Class
    
End Class
