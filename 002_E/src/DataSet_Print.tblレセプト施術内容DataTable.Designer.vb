Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblレセプト施術内容DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblレセプト施術内容Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column初検料FLG As Global.System.Data.DataColumn
        
        Private column初検料 As Global.System.Data.DataColumn
        
        Private column施術料0単価 As Global.System.Data.DataColumn
        
        Private column施術料0回数 As Global.System.Data.DataColumn
        
        Private column施術料0金額 As Global.System.Data.DataColumn
        
        Private column施術料1単価 As Global.System.Data.DataColumn
        
        Private column施術料1回数 As Global.System.Data.DataColumn
        
        Private column施術料1金額 As Global.System.Data.DataColumn
        
        Private column施術料2単価 As Global.System.Data.DataColumn
        
        Private column施術料2回数 As Global.System.Data.DataColumn
        
        Private column施術料2金額 As Global.System.Data.DataColumn
        
        Private column施術料3単価 As Global.System.Data.DataColumn
        
        Private column施術料3回数 As Global.System.Data.DataColumn
        
        Private column施術料3金額 As Global.System.Data.DataColumn
        
        Private column施術料4単価 As Global.System.Data.DataColumn
        
        Private column施術料4回数 As Global.System.Data.DataColumn
        
        Private column施術料4金額 As Global.System.Data.DataColumn
        
        Private column施術料0単価2 As Global.System.Data.DataColumn
        
        Private column施術料0回数2 As Global.System.Data.DataColumn
        
        Private column施術料0金額2 As Global.System.Data.DataColumn
        
        Private column施術料1単価2 As Global.System.Data.DataColumn
        
        Private column施術料1回数2 As Global.System.Data.DataColumn
        
        Private column施術料1金額2 As Global.System.Data.DataColumn
        
        Private column施術料2単価2 As Global.System.Data.DataColumn
        
        Private column施術料2回数2 As Global.System.Data.DataColumn
        
        Private column施術料2金額2 As Global.System.Data.DataColumn
        
        Private column施術料3単価2 As Global.System.Data.DataColumn
        
        Private column施術料3回数2 As Global.System.Data.DataColumn
        
        Private column施術料3金額2 As Global.System.Data.DataColumn
        
        Private column施術料4単価2 As Global.System.Data.DataColumn
        
        Private column施術料4回数2 As Global.System.Data.DataColumn
        
        Private column施術料4金額2 As Global.System.Data.DataColumn
        
        Private columnマ部位数 As Global.System.Data.DataColumn
        
        Private columnマ部位数2 As Global.System.Data.DataColumn
        
        Private columnマ単価 As Global.System.Data.DataColumn
        
        Private columnマ回数躰幹 As Global.System.Data.DataColumn
        
        Private columnマ回数右上肢 As Global.System.Data.DataColumn
        
        Private columnマ回数左上肢 As Global.System.Data.DataColumn
        
        Private columnマ回数右下肢 As Global.System.Data.DataColumn
        
        Private columnマ回数左下肢 As Global.System.Data.DataColumn
        
        Private columnマ金額躰幹 As Global.System.Data.DataColumn
        
        Private columnマ金額右上肢 As Global.System.Data.DataColumn
        
        Private columnマ金額左上肢 As Global.System.Data.DataColumn
        
        Private columnマ金額右下肢 As Global.System.Data.DataColumn
        
        Private columnマ金額左下肢 As Global.System.Data.DataColumn
        
        Private column変形徒手肢数 As Global.System.Data.DataColumn
        
        Private column変形徒手単価 As Global.System.Data.DataColumn
        
        Private column変形徒手回数 As Global.System.Data.DataColumn
        
        Private column変形徒手金額 As Global.System.Data.DataColumn
        
        Private column変単価 As Global.System.Data.DataColumn
        
        Private column変形徒手回数右上肢 As Global.System.Data.DataColumn
        
        Private column変形徒手回数左上肢 As Global.System.Data.DataColumn
        
        Private column変形徒手回数右下肢 As Global.System.Data.DataColumn
        
        Private column変形徒手回数左下肢 As Global.System.Data.DataColumn
        
        Private column変形徒手金額右上肢 As Global.System.Data.DataColumn
        
        Private column変形徒手金額左上肢 As Global.System.Data.DataColumn
        
        Private column変形徒手金額右下肢 As Global.System.Data.DataColumn
        
        Private column変形徒手金額左下肢 As Global.System.Data.DataColumn
        
        Private column温罨単価 As Global.System.Data.DataColumn
        
        Private column温罨回数 As Global.System.Data.DataColumn
        
        Private column温罨金額 As Global.System.Data.DataColumn
        
        Private column温電単価 As Global.System.Data.DataColumn
        
        Private column温電回数 As Global.System.Data.DataColumn
        
        Private column温電金額 As Global.System.Data.DataColumn
        
        Private column鍼単価 As Global.System.Data.DataColumn
        
        Private column鍼回数 As Global.System.Data.DataColumn
        
        Private column鍼金額 As Global.System.Data.DataColumn
        
        Private column灸単価 As Global.System.Data.DataColumn
        
        Private column灸回数 As Global.System.Data.DataColumn
        
        Private column灸金額 As Global.System.Data.DataColumn
        
        Private column鍼灸単価 As Global.System.Data.DataColumn
        
        Private column鍼灸回数 As Global.System.Data.DataColumn
        
        Private column鍼灸金額 As Global.System.Data.DataColumn
        
        Private column電気鍼FLG As Global.System.Data.DataColumn
        
        Private column電気温灸器FLG As Global.System.Data.DataColumn
        
        Private column電気光線器具FLG As Global.System.Data.DataColumn
        
        Private column電療単価 As Global.System.Data.DataColumn
        
        Private column電療回数 As Global.System.Data.DataColumn
        
        Private column電療金額 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト施術内容RowChanging As tblレセプト施術内容RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト施術内容RowChanged As tblレセプト施術内容RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト施術内容RowDeleting As tblレセプト施術内容RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト施術内容RowDeleted As tblレセプト施術内容RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtblレセプト施術内容Row(ByVal row As tblレセプト施術内容Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtblレセプト施術内容Row( _
                    ByVal 患者ID As String,  _
                    ByVal 初検料FLG As Short,  _
                    ByVal 初検料 As Decimal,  _
                    ByVal 施術料0単価 As Decimal,  _
                    ByVal 施術料0回数 As Short,  _
                    ByVal 施術料0金額 As Decimal,  _
                    ByVal 施術料1単価 As Decimal,  _
                    ByVal 施術料1回数 As Short,  _
                    ByVal 施術料1金額 As Decimal,  _
                    ByVal 施術料2単価 As Decimal,  _
                    ByVal 施術料2回数 As Short,  _
                    ByVal 施術料2金額 As Decimal,  _
                    ByVal 施術料3単価 As Decimal,  _
                    ByVal 施術料3回数 As Short,  _
                    ByVal 施術料3金額 As Decimal,  _
                    ByVal 施術料4単価 As Decimal,  _
                    ByVal 施術料4回数 As Short,  _
                    ByVal 施術料4金額 As Decimal,  _
                    ByVal 施術料0単価2 As Decimal,  _
                    ByVal 施術料0回数2 As Short,  _
                    ByVal 施術料0金額2 As Decimal,  _
                    ByVal 施術料1単価2 As Decimal,  _
                    ByVal 施術料1回数2 As Short,  _
                    ByVal 施術料1金額2 As Decimal,  _
                    ByVal 施術料2単価2 As Decimal,  _
                    ByVal 施術料2回数2 As Short,  _
                    ByVal 施術料2金額2 As Decimal,  _
                    ByVal 施術料3単価2 As Decimal,  _
                    ByVal 施術料3回数2 As Short,  _
                    ByVal 施術料3金額2 As Decimal,  _
                    ByVal 施術料4単価2 As Decimal,  _
                    ByVal 施術料4回数2 As Short,  _
                    ByVal 施術料4金額2 As Decimal,  _
                    ByVal マ部位数 As Short,  _
                    ByVal マ部位数2 As Short,  _
                    ByVal マ単価 As Decimal,  _
                    ByVal マ回数躰幹 As Short,  _
                    ByVal マ回数右上肢 As Short,  _
                    ByVal マ回数左上肢 As Short,  _
                    ByVal マ回数右下肢 As Short,  _
                    ByVal マ回数左下肢 As Short,  _
                    ByVal マ金額躰幹 As Decimal,  _
                    ByVal マ金額右上肢 As Decimal,  _
                    ByVal マ金額左上肢 As Decimal,  _
                    ByVal マ金額右下肢 As Decimal,  _
                    ByVal マ金額左下肢 As Decimal,  _
                    ByVal 変形徒手肢数 As Short,  _
                    ByVal 変形徒手単価 As Decimal,  _
                    ByVal 変形徒手回数 As Short,  _
                    ByVal 変形徒手金額 As Decimal,  _
                    ByVal 変単価 As Decimal,  _
                    ByVal 変形徒手回数右上肢 As Short,  _
                    ByVal 変形徒手回数左上肢 As Short,  _
                    ByVal 変形徒手回数右下肢 As Short,  _
                    ByVal 変形徒手回数左下肢 As Short,  _
                    ByVal 変形徒手金額右上肢 As Decimal,  _
                    ByVal 変形徒手金額左上肢 As Decimal,  _
                    ByVal 変形徒手金額右下肢 As Decimal,  _
                    ByVal 変形徒手金額左下肢 As Decimal,  _
                    ByVal 温罨単価 As Decimal,  _
                    ByVal 温罨回数 As Short,  _
                    ByVal 温罨金額 As Decimal,  _
                    ByVal 温電単価 As Decimal,  _
                    ByVal 温電回数 As Short,  _
                    ByVal 温電金額 As Decimal,  _
                    ByVal 鍼単価 As Decimal,  _
                    ByVal 鍼回数 As Short,  _
                    ByVal 鍼金額 As Decimal,  _
                    ByVal 灸単価 As Decimal,  _
                    ByVal 灸回数 As Short,  _
                    ByVal 灸金額 As Decimal,  _
                    ByVal 鍼灸単価 As Decimal,  _
                    ByVal 鍼灸回数 As Short,  _
                    ByVal 鍼灸金額 As Decimal,  _
                    ByVal 電気鍼FLG As Short,  _
                    ByVal 電気温灸器FLG As Short,  _
                    ByVal 電気光線器具FLG As Short,  _
                    ByVal 電療単価 As Decimal,  _
                    ByVal 電療回数 As Short,  _
                    ByVal 電療金額 As Decimal) As tblレセプト施術内容Row
            Dim rowtblレセプト施術内容Row As tblレセプト施術内容Row = CType(Me.NewRow,tblレセプト施術内容Row)
            Dim columnValuesArray() As Object = New Object() {患者ID, 初検料FLG, 初検料, 施術料0単価, 施術料0回数, 施術料0金額, 施術料1単価, 施術料1回数, 施術料1金額, 施術料2単価, 施術料2回数, 施術料2金額, 施術料3単価, 施術料3回数, 施術料3金額, 施術料4単価, 施術料4回数, 施術料4金額, 施術料0単価2, 施術料0回数2, 施術料0金額2, 施術料1単価2, 施術料1回数2, 施術料1金額2, 施術料2単価2, 施術料2回数2, 施術料2金額2, 施術料3単価2, 施術料3回数2, 施術料3金額2, 施術料4単価2, 施術料4回数2, 施術料4金額2, マ部位数, マ部位数2, マ単価, マ回数躰幹, マ回数右上肢, マ回数左上肢, マ回数右下肢, マ回数左下肢, マ金額躰幹, マ金額右上肢, マ金額左上肢, マ金額右下肢, マ金額左下肢, 変形徒手肢数, 変形徒手単価, 変形徒手回数, 変形徒手金額, 変単価, 変形徒手回数右上肢, 変形徒手回数左上肢, 変形徒手回数右下肢, 変形徒手回数左下肢, 変形徒手金額右上肢, 変形徒手金額左上肢, 変形徒手金額右下肢, 変形徒手金額左下肢, 温罨単価, 温罨回数, 温罨金額, 温電単価, 温電回数, 温電金額, 鍼単価, 鍼回数, 鍼金額, 灸単価, 灸回数, 灸金額, 鍼灸単価, 鍼灸回数, 鍼灸金額, 電気鍼FLG, 電気温灸器FLG, 電気光線器具FLG, 電療単価, 電療回数, 電療金額}
            rowtblレセプト施術内容Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblレセプト施術内容Row)
            Return rowtblレセプト施術内容Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblレセプト施術内容DataTable = CType(MyBase.Clone,tblレセプト施術内容DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblレセプト施術内容DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column患者ID = MyBase.Columns("患者ID")
            Me.column初検料FLG = MyBase.Columns("初検料FLG")
            Me.column初検料 = MyBase.Columns("初検料")
            Me.column施術料0単価 = MyBase.Columns("施術料0単価")
            Me.column施術料0回数 = MyBase.Columns("施術料0回数")
            Me.column施術料0金額 = MyBase.Columns("施術料0金額")
            Me.column施術料1単価 = MyBase.Columns("施術料1単価")
            Me.column施術料1回数 = MyBase.Columns("施術料1回数")
            Me.column施術料1金額 = MyBase.Columns("施術料1金額")
            Me.column施術料2単価 = MyBase.Columns("施術料2単価")
            Me.column施術料2回数 = MyBase.Columns("施術料2回数")
            Me.column施術料2金額 = MyBase.Columns("施術料2金額")
            Me.column施術料3単価 = MyBase.Columns("施術料3単価")
            Me.column施術料3回数 = MyBase.Columns("施術料3回数")
            Me.column施術料3金額 = MyBase.Columns("施術料3金額")
            Me.column施術料4単価 = MyBase.Columns("施術料4単価")
            Me.column施術料4回数 = MyBase.Columns("施術料4回数")
            Me.column施術料4金額 = MyBase.Columns("施術料4金額")
            Me.column施術料0単価2 = MyBase.Columns("施術料0単価2")
            Me.column施術料0回数2 = MyBase.Columns("施術料0回数2")
            Me.column施術料0金額2 = MyBase.Columns("施術料0金額2")
            Me.column施術料1単価2 = MyBase.Columns("施術料1単価2")
            Me.column施術料1回数2 = MyBase.Columns("施術料1回数2")
            Me.column施術料1金額2 = MyBase.Columns("施術料1金額2")
            Me.column施術料2単価2 = MyBase.Columns("施術料2単価2")
            Me.column施術料2回数2 = MyBase.Columns("施術料2回数2")
            Me.column施術料2金額2 = MyBase.Columns("施術料2金額2")
            Me.column施術料3単価2 = MyBase.Columns("施術料3単価2")
            Me.column施術料3回数2 = MyBase.Columns("施術料3回数2")
            Me.column施術料3金額2 = MyBase.Columns("施術料3金額2")
            Me.column施術料4単価2 = MyBase.Columns("施術料4単価2")
            Me.column施術料4回数2 = MyBase.Columns("施術料4回数2")
            Me.column施術料4金額2 = MyBase.Columns("施術料4金額2")
            Me.columnマ部位数 = MyBase.Columns("マ部位数")
            Me.columnマ部位数2 = MyBase.Columns("マ部位数2")
            Me.columnマ単価 = MyBase.Columns("マ単価")
            Me.columnマ回数躰幹 = MyBase.Columns("マ回数躰幹")
            Me.columnマ回数右上肢 = MyBase.Columns("マ回数右上肢")
            Me.columnマ回数左上肢 = MyBase.Columns("マ回数左上肢")
            Me.columnマ回数右下肢 = MyBase.Columns("マ回数右下肢")
            Me.columnマ回数左下肢 = MyBase.Columns("マ回数左下肢")
            Me.columnマ金額躰幹 = MyBase.Columns("マ金額躰幹")
            Me.columnマ金額右上肢 = MyBase.Columns("マ金額右上肢")
            Me.columnマ金額左上肢 = MyBase.Columns("マ金額左上肢")
            Me.columnマ金額右下肢 = MyBase.Columns("マ金額右下肢")
            Me.columnマ金額左下肢 = MyBase.Columns("マ金額左下肢")
            Me.column変形徒手肢数 = MyBase.Columns("変形徒手肢数")
            Me.column変形徒手単価 = MyBase.Columns("変形徒手単価")
            Me.column変形徒手回数 = MyBase.Columns("変形徒手回数")
            Me.column変形徒手金額 = MyBase.Columns("変形徒手金額")
            Me.column変単価 = MyBase.Columns("変単価")
            Me.column変形徒手回数右上肢 = MyBase.Columns("変形徒手回数右上肢")
            Me.column変形徒手回数左上肢 = MyBase.Columns("変形徒手回数左上肢")
            Me.column変形徒手回数右下肢 = MyBase.Columns("変形徒手回数右下肢")
            Me.column変形徒手回数左下肢 = MyBase.Columns("変形徒手回数左下肢")
            Me.column変形徒手金額右上肢 = MyBase.Columns("変形徒手金額右上肢")
            Me.column変形徒手金額左上肢 = MyBase.Columns("変形徒手金額左上肢")
            Me.column変形徒手金額右下肢 = MyBase.Columns("変形徒手金額右下肢")
            Me.column変形徒手金額左下肢 = MyBase.Columns("変形徒手金額左下肢")
            Me.column温罨単価 = MyBase.Columns("温罨単価")
            Me.column温罨回数 = MyBase.Columns("温罨回数")
            Me.column温罨金額 = MyBase.Columns("温罨金額")
            Me.column温電単価 = MyBase.Columns("温電単価")
            Me.column温電回数 = MyBase.Columns("温電回数")
            Me.column温電金額 = MyBase.Columns("温電金額")
            Me.column鍼単価 = MyBase.Columns("鍼単価")
            Me.column鍼回数 = MyBase.Columns("鍼回数")
            Me.column鍼金額 = MyBase.Columns("鍼金額")
            Me.column灸単価 = MyBase.Columns("灸単価")
            Me.column灸回数 = MyBase.Columns("灸回数")
            Me.column灸金額 = MyBase.Columns("灸金額")
            Me.column鍼灸単価 = MyBase.Columns("鍼灸単価")
            Me.column鍼灸回数 = MyBase.Columns("鍼灸回数")
            Me.column鍼灸金額 = MyBase.Columns("鍼灸金額")
            Me.column電気鍼FLG = MyBase.Columns("電気鍼FLG")
            Me.column電気温灸器FLG = MyBase.Columns("電気温灸器FLG")
            Me.column電気光線器具FLG = MyBase.Columns("電気光線器具FLG")
            Me.column電療単価 = MyBase.Columns("電療単価")
            Me.column電療回数 = MyBase.Columns("電療回数")
            Me.column電療金額 = MyBase.Columns("電療金額")
        End Sub
        
    End Class
    
End Class
