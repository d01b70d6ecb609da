Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblレセプト施術内容DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblレセプト施術内容Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column初検料FLG = New Global.System.Data.DataColumn("初検料FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初検料FLG)
            Me.column初検料 = New Global.System.Data.DataColumn("初検料", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初検料)
            Me.column施術料0単価 = New Global.System.Data.DataColumn("施術料0単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料0単価)
            Me.column施術料0回数 = New Global.System.Data.DataColumn("施術料0回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料0回数)
            Me.column施術料0金額 = New Global.System.Data.DataColumn("施術料0金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料0金額)
            Me.column施術料1単価 = New Global.System.Data.DataColumn("施術料1単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料1単価)
            Me.column施術料1回数 = New Global.System.Data.DataColumn("施術料1回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料1回数)
            Me.column施術料1金額 = New Global.System.Data.DataColumn("施術料1金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料1金額)
            Me.column施術料2単価 = New Global.System.Data.DataColumn("施術料2単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料2単価)
            Me.column施術料2回数 = New Global.System.Data.DataColumn("施術料2回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料2回数)
            Me.column施術料2金額 = New Global.System.Data.DataColumn("施術料2金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料2金額)
            Me.column施術料3単価 = New Global.System.Data.DataColumn("施術料3単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料3単価)
            Me.column施術料3回数 = New Global.System.Data.DataColumn("施術料3回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料3回数)
            Me.column施術料3金額 = New Global.System.Data.DataColumn("施術料3金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料3金額)
            Me.column施術料4単価 = New Global.System.Data.DataColumn("施術料4単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料4単価)
            Me.column施術料4回数 = New Global.System.Data.DataColumn("施術料4回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料4回数)
            Me.column施術料4金額 = New Global.System.Data.DataColumn("施術料4金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料4金額)
            Me.column施術料0単価2 = New Global.System.Data.DataColumn("施術料0単価2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料0単価2)
            Me.column施術料0回数2 = New Global.System.Data.DataColumn("施術料0回数2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料0回数2)
            Me.column施術料0金額2 = New Global.System.Data.DataColumn("施術料0金額2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料0金額2)
            Me.column施術料1単価2 = New Global.System.Data.DataColumn("施術料1単価2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料1単価2)
            Me.column施術料1回数2 = New Global.System.Data.DataColumn("施術料1回数2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料1回数2)
            Me.column施術料1金額2 = New Global.System.Data.DataColumn("施術料1金額2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料1金額2)
            Me.column施術料2単価2 = New Global.System.Data.DataColumn("施術料2単価2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料2単価2)
            Me.column施術料2回数2 = New Global.System.Data.DataColumn("施術料2回数2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料2回数2)
            Me.column施術料2金額2 = New Global.System.Data.DataColumn("施術料2金額2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料2金額2)
            Me.column施術料3単価2 = New Global.System.Data.DataColumn("施術料3単価2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料3単価2)
            Me.column施術料3回数2 = New Global.System.Data.DataColumn("施術料3回数2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料3回数2)
            Me.column施術料3金額2 = New Global.System.Data.DataColumn("施術料3金額2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料3金額2)
            Me.column施術料4単価2 = New Global.System.Data.DataColumn("施術料4単価2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料4単価2)
            Me.column施術料4回数2 = New Global.System.Data.DataColumn("施術料4回数2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料4回数2)
            Me.column施術料4金額2 = New Global.System.Data.DataColumn("施術料4金額2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料4金額2)
            Me.columnマ部位数 = New Global.System.Data.DataColumn("マ部位数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマ部位数)
            Me.columnマ部位数2 = New Global.System.Data.DataColumn("マ部位数2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマ部位数2)
            Me.columnマ単価 = New Global.System.Data.DataColumn("マ単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマ単価)
            Me.columnマ回数躰幹 = New Global.System.Data.DataColumn("マ回数躰幹", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマ回数躰幹)
            Me.columnマ回数右上肢 = New Global.System.Data.DataColumn("マ回数右上肢", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマ回数右上肢)
            Me.columnマ回数左上肢 = New Global.System.Data.DataColumn("マ回数左上肢", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマ回数左上肢)
            Me.columnマ回数右下肢 = New Global.System.Data.DataColumn("マ回数右下肢", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマ回数右下肢)
            Me.columnマ回数左下肢 = New Global.System.Data.DataColumn("マ回数左下肢", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマ回数左下肢)
            Me.columnマ金額躰幹 = New Global.System.Data.DataColumn("マ金額躰幹", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマ金額躰幹)
            Me.columnマ金額右上肢 = New Global.System.Data.DataColumn("マ金額右上肢", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマ金額右上肢)
            Me.columnマ金額左上肢 = New Global.System.Data.DataColumn("マ金額左上肢", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマ金額左上肢)
            Me.columnマ金額右下肢 = New Global.System.Data.DataColumn("マ金額右下肢", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマ金額右下肢)
            Me.columnマ金額左下肢 = New Global.System.Data.DataColumn("マ金額左下肢", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマ金額左下肢)
            Me.column変形徒手肢数 = New Global.System.Data.DataColumn("変形徒手肢数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手肢数)
            Me.column変形徒手単価 = New Global.System.Data.DataColumn("変形徒手単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手単価)
            Me.column変形徒手回数 = New Global.System.Data.DataColumn("変形徒手回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手回数)
            Me.column変形徒手金額 = New Global.System.Data.DataColumn("変形徒手金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手金額)
            Me.column変単価 = New Global.System.Data.DataColumn("変単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変単価)
            Me.column変形徒手回数右上肢 = New Global.System.Data.DataColumn("変形徒手回数右上肢", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手回数右上肢)
            Me.column変形徒手回数左上肢 = New Global.System.Data.DataColumn("変形徒手回数左上肢", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手回数左上肢)
            Me.column変形徒手回数右下肢 = New Global.System.Data.DataColumn("変形徒手回数右下肢", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手回数右下肢)
            Me.column変形徒手回数左下肢 = New Global.System.Data.DataColumn("変形徒手回数左下肢", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手回数左下肢)
            Me.column変形徒手金額右上肢 = New Global.System.Data.DataColumn("変形徒手金額右上肢", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手金額右上肢)
            Me.column変形徒手金額左上肢 = New Global.System.Data.DataColumn("変形徒手金額左上肢", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手金額左上肢)
            Me.column変形徒手金額右下肢 = New Global.System.Data.DataColumn("変形徒手金額右下肢", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手金額右下肢)
            Me.column変形徒手金額左下肢 = New Global.System.Data.DataColumn("変形徒手金額左下肢", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手金額左下肢)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint11", New Global.System.Data.DataColumn() {Me.column患者ID}, false))
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.Unique = true
            Me.column患者ID.MaxLength = 4
            Me.column初検料FLG.DefaultValue = CType(0,Short)
            Me.column初検料.DefaultValue = CType(0,Decimal)
            Me.column施術料0単価.DefaultValue = CType(0,Decimal)
            Me.column施術料0回数.DefaultValue = CType(0,Short)
            Me.column施術料0金額.DefaultValue = CType(0,Decimal)
            Me.column施術料1単価.DefaultValue = CType(0,Decimal)
            Me.column施術料1回数.DefaultValue = CType(0,Short)
            Me.column施術料1金額.DefaultValue = CType(0,Decimal)
            Me.column施術料2単価.DefaultValue = CType(0,Decimal)
            Me.column施術料2回数.DefaultValue = CType(0,Short)
            Me.column施術料2金額.DefaultValue = CType(0,Decimal)
            Me.column施術料3単価.DefaultValue = CType(0,Decimal)
            Me.column施術料3回数.DefaultValue = CType(0,Short)
            Me.column施術料3金額.DefaultValue = CType(0,Decimal)
            Me.column施術料4単価.DefaultValue = CType(0,Decimal)
            Me.column施術料4回数.DefaultValue = CType(0,Short)
            Me.column施術料4金額.DefaultValue = CType(0,Decimal)
            Me.column施術料0単価2.DefaultValue = CType(0,Decimal)
            Me.column施術料0回数2.DefaultValue = CType(0,Short)
            Me.column施術料0金額2.DefaultValue = CType(0,Decimal)
            Me.column施術料1単価2.DefaultValue = CType(0,Decimal)
            Me.column施術料1回数2.DefaultValue = CType(0,Short)
            Me.column施術料1金額2.DefaultValue = CType(0,Decimal)
            Me.column施術料2単価2.DefaultValue = CType(0,Decimal)
            Me.column施術料2回数2.DefaultValue = CType(0,Short)
            Me.column施術料2金額2.DefaultValue = CType(0,Decimal)
            Me.column施術料3単価2.DefaultValue = CType(0,Decimal)
            Me.column施術料3回数2.DefaultValue = CType(0,Short)
            Me.column施術料3金額2.DefaultValue = CType(0,Decimal)
            Me.column施術料4単価2.DefaultValue = CType(0,Decimal)
            Me.column施術料4回数2.DefaultValue = CType(0,Short)
            Me.column施術料4金額2.DefaultValue = CType(0,Decimal)
            Me.columnマ部位数.DefaultValue = CType(0,Short)
            Me.columnマ部位数2.DefaultValue = CType(0,Short)
            Me.columnマ単価.DefaultValue = CType(0,Decimal)
            Me.columnマ回数躰幹.DefaultValue = CType(0,Short)
            Me.columnマ回数右上肢.DefaultValue = CType(0,Short)
            Me.columnマ回数左上肢.DefaultValue = CType(0,Short)
            Me.columnマ回数右下肢.DefaultValue = CType(0,Short)
            Me.columnマ回数左下肢.DefaultValue = CType(0,Short)
            Me.columnマ金額躰幹.DefaultValue = CType(0,Decimal)
            Me.columnマ金額右上肢.DefaultValue = CType(0,Decimal)
            Me.columnマ金額左上肢.DefaultValue = CType(0,Decimal)
            Me.columnマ金額右下肢.DefaultValue = CType(0,Decimal)
            Me.columnマ金額左下肢.DefaultValue = CType(0,Decimal)
            Me.column変形徒手肢数.DefaultValue = CType(0,Short)
            Me.column変形徒手単価.DefaultValue = CType(0,Decimal)
            Me.column変形徒手回数.DefaultValue = CType(0,Short)
            Me.column変形徒手金額.DefaultValue = CType(0,Decimal)
            Me.column変単価.DefaultValue = CType(0,Decimal)
            Me.column温罨単価.DefaultValue = CType(0,Decimal)
            Me.column温罨回数.DefaultValue = CType(0,Short)
            Me.column温罨金額.DefaultValue = CType(0,Decimal)
            Me.column温電単価.DefaultValue = CType(0,Decimal)
            Me.column温電回数.DefaultValue = CType(0,Short)
            Me.column温電金額.DefaultValue = CType(0,Decimal)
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
        Public Function Newtblレセプト施術内容Row() As tblレセプト施術内容Row
            Return CType(Me.NewRow,tblレセプト施術内容Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblレセプト施術内容Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblレセプト施術内容Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblレセプト施術内容RowChangedEvent) Is Nothing) Then
                RaiseEvent tblレセプト施術内容RowChanged(Me, New tblレセプト施術内容RowChangeEvent(CType(e.Row,tblレセプト施術内容Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblレセプト施術内容RowChangingEvent) Is Nothing) Then
                RaiseEvent tblレセプト施術内容RowChanging(Me, New tblレセプト施術内容RowChangeEvent(CType(e.Row,tblレセプト施術内容Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblレセプト施術内容RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblレセプト施術内容RowDeleted(Me, New tblレセプト施術内容RowChangeEvent(CType(e.Row,tblレセプト施術内容Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblレセプト施術内容RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblレセプト施術内容RowDeleting(Me, New tblレセプト施術内容RowChangeEvent(CType(e.Row,tblレセプト施術内容Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetblレセプト施術内容Row(ByVal row As tblレセプト施術内容Row)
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
            attribute2.FixedValue = "tblレセプト施術内容DataTable"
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
    Partial Public Class tblレセプト施術DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblレセプト施術Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column施術期間_年号 As Global.System.Data.DataColumn
        
        Private column施術期間_年 As Global.System.Data.DataColumn
        
        Private column施術期間_月 As Global.System.Data.DataColumn
        
        Private column施術期間_日自 As Global.System.Data.DataColumn
        
        Private column施術期間_日至 As Global.System.Data.DataColumn
        
        Private column請求区分 As Global.System.Data.DataColumn
        
        Private column請求回数 As Global.System.Data.DataColumn
        
        Private column施術日数 As Global.System.Data.DataColumn
        
        Private column施術報告書交付料 As Global.System.Data.DataColumn
        
        Private column施術合計額 As Global.System.Data.DataColumn
        
        Private column一部負担金 As Global.System.Data.DataColumn
        
        Private columnまる福負担金 As Global.System.Data.DataColumn
        
        Private column自己負担金 As Global.System.Data.DataColumn
        
        Private column償還払FLG As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞFLG As Global.System.Data.DataColumn
        
        Private column変形徒手FLG As Global.System.Data.DataColumn
        
        Private column温罨法FLG As Global.System.Data.DataColumn
        
        Private column鍼灸FLG As Global.System.Data.DataColumn
        
        Private column鍼FLG As Global.System.Data.DataColumn
        
        Private column灸FLG As Global.System.Data.DataColumn
        
        Private column電療FLG As Global.System.Data.DataColumn
        
        Private column電気針FLG As Global.System.Data.DataColumn
        
        Private column電気温灸器FLG As Global.System.Data.DataColumn
        
        Private column電気光線器具FLG As Global.System.Data.DataColumn
        
        Private column往療FLG As Global.System.Data.DataColumn
        
        Private column施術所距離 As Global.System.Data.DataColumn
        
        Private column領収日_年号 As Global.System.Data.DataColumn
        
        Private column領収日_年 As Global.System.Data.DataColumn
        
        Private column領収日_月 As Global.System.Data.DataColumn
        
        Private column領収日_日 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblレセプト施術"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト施術RowChanging As tblレセプト施術RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト施術RowChanged As tblレセプト施術RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト施術RowDeleting As tblレセプト施術RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト施術RowDeleted As tblレセプト施術RowChangeEventHandler
        
    End Class
    
End Class
