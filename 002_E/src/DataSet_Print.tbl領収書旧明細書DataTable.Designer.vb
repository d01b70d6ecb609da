Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl領収書旧明細書DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl領収書旧明細書Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 鍼回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column鍼回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 鍼金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column鍼金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 灸単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column灸単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 灸回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column灸回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 灸金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column灸金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 鍼灸単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column鍼灸単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 鍼灸回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column鍼灸回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 鍼灸金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column鍼灸金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 電気鍼FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column電気鍼FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 電気温灸器FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column電気温灸器FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 電気光線器具FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column電気光線器具FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 電療単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column電療単価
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl領収書旧明細書Row
            Get
                Return CType(Me.Rows(index),tbl領収書旧明細書Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl領収書旧明細書Row(ByVal row As tbl領収書旧明細書Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl領収書旧明細書Row( _
                    ByVal 患者ID As String,  _
                    ByVal 施術合計額 As Decimal,  _
                    ByVal 一部負担金 As Decimal,  _
                    ByVal 前回交付年号 As String,  _
                    ByVal 前回交付年 As String,  _
                    ByVal 前回交付月 As String,  _
                    ByVal 施術報告書交付料 As Decimal,  _
                    ByVal 往療単価_まで As Decimal,  _
                    ByVal 往療回数_まで As Short,  _
                    ByVal 往療金額_まで As Decimal,  _
                    ByVal 往療単価_超 As Decimal,  _
                    ByVal 往療回数_超 As Short,  _
                    ByVal 往療金額_超 As Decimal,  _
                    ByVal ﾏｯｻｰｼﾞ単価 As Decimal,  _
                    ByVal ﾏｯｻｰｼﾞ回数躰幹 As Short,  _
                    ByVal ﾏｯｻｰｼﾞ回数右上肢 As Short,  _
                    ByVal ﾏｯｻｰｼﾞ回数左上肢 As Short,  _
                    ByVal ﾏｯｻｰｼﾞ回数右下肢 As Short,  _
                    ByVal ﾏｯｻｰｼﾞ回数左下肢 As Short,  _
                    ByVal ﾏｯｻｰｼﾞ金額躰幹 As Decimal,  _
                    ByVal ﾏｯｻｰｼﾞ金額右上肢 As Decimal,  _
                    ByVal ﾏｯｻｰｼﾞ金額左上肢 As Decimal,  _
                    ByVal ﾏｯｻｰｼﾞ金額右下肢 As Decimal,  _
                    ByVal ﾏｯｻｰｼﾞ金額左下肢 As Decimal,  _
                    ByVal 温罨単価 As Decimal,  _
                    ByVal 温罨回数 As Short,  _
                    ByVal 温罨金額 As Decimal,  _
                    ByVal 温電単価 As Decimal,  _
                    ByVal 温電回数 As Short,  _
                    ByVal 温電金額 As Decimal,  _
                    ByVal 変形徒手単価 As Decimal,  _
                    ByVal 変形徒手肢数 As Short,  _
                    ByVal 変形徒手回数 As Short,  _
                    ByVal 変形徒手金額 As Decimal,  _
                    ByVal 初検料FLG As Short,  _
                    ByVal 初検料 As Decimal,  _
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
                    ByVal 電療金額 As Decimal) As tbl領収書旧明細書Row
            Dim row As tbl領収書旧明細書Row = CType(Me.NewRow,tbl領収書旧明細書Row)
            Dim columnValuesArray() As Object = New Object() {患者ID, 施術合計額, 一部負担金, 前回交付年号, 前回交付年, 前回交付月, 施術報告書交付料, 往療単価_まで, 往療回数_まで, 往療金額_まで, 往療単価_超, 往療回数_超, 往療金額_超, ﾏｯｻｰｼﾞ単価, ﾏｯｻｰｼﾞ回数躰幹, ﾏｯｻｰｼﾞ回数右上肢, ﾏｯｻｰｼﾞ回数左上肢, ﾏｯｻｰｼﾞ回数右下肢, ﾏｯｻｰｼﾞ回数左下肢, ﾏｯｻｰｼﾞ金額躰幹, ﾏｯｻｰｼﾞ金額右上肢, ﾏｯｻｰｼﾞ金額左上肢, ﾏｯｻｰｼﾞ金額右下肢, ﾏｯｻｰｼﾞ金額左下肢, 温罨単価, 温罨回数, 温罨金額, 温電単価, 温電回数, 温電金額, 変形徒手単価, 変形徒手肢数, 変形徒手回数, 変形徒手金額, 初検料FLG, 初検料, 鍼単価, 鍼回数, 鍼金額, 灸単価, 灸回数, 灸金額, 鍼灸単価, 鍼灸回数, 鍼灸金額, 電気鍼FLG, 電気温灸器FLG, 電気光線器具FLG, 電療単価, 電療回数, 電療金額}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl領収書旧明細書DataTable = CType(MyBase.Clone,tbl領収書旧明細書DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl領収書旧明細書DataTable()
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
            Me.column往療単価_まで = MyBase.Columns("往療単価_まで")
            Me.column往療回数_まで = MyBase.Columns("往療回数_まで")
            Me.column往療金額_まで = MyBase.Columns("往療金額_まで")
            Me.column往療単価_超 = MyBase.Columns("往療単価_超")
            Me.column往療回数_超 = MyBase.Columns("往療回数_超")
            Me.column往療金額_超 = MyBase.Columns("往療金額_超")
            Me.columnﾏｯｻｰｼﾞ単価 = MyBase.Columns("ﾏｯｻｰｼﾞ単価")
            Me.columnﾏｯｻｰｼﾞ回数躰幹 = MyBase.Columns("ﾏｯｻｰｼﾞ回数躰幹")
            Me.columnﾏｯｻｰｼﾞ回数右上肢 = MyBase.Columns("ﾏｯｻｰｼﾞ回数右上肢")
            Me.columnﾏｯｻｰｼﾞ回数左上肢 = MyBase.Columns("ﾏｯｻｰｼﾞ回数左上肢")
            Me.columnﾏｯｻｰｼﾞ回数右下肢 = MyBase.Columns("ﾏｯｻｰｼﾞ回数右下肢")
            Me.columnﾏｯｻｰｼﾞ回数左下肢 = MyBase.Columns("ﾏｯｻｰｼﾞ回数左下肢")
            Me.columnﾏｯｻｰｼﾞ金額躰幹 = MyBase.Columns("ﾏｯｻｰｼﾞ金額躰幹")
            Me.columnﾏｯｻｰｼﾞ金額右上肢 = MyBase.Columns("ﾏｯｻｰｼﾞ金額右上肢")
            Me.columnﾏｯｻｰｼﾞ金額左上肢 = MyBase.Columns("ﾏｯｻｰｼﾞ金額左上肢")
            Me.columnﾏｯｻｰｼﾞ金額右下肢 = MyBase.Columns("ﾏｯｻｰｼﾞ金額右下肢")
            Me.columnﾏｯｻｰｼﾞ金額左下肢 = MyBase.Columns("ﾏｯｻｰｼﾞ金額左下肢")
            Me.column温罨単価 = MyBase.Columns("温罨単価")
            Me.column温罨回数 = MyBase.Columns("温罨回数")
            Me.column温罨金額 = MyBase.Columns("温罨金額")
            Me.column温電単価 = MyBase.Columns("温電単価")
            Me.column温電回数 = MyBase.Columns("温電回数")
            Me.column温電金額 = MyBase.Columns("温電金額")
            Me.column変形徒手単価 = MyBase.Columns("変形徒手単価")
            Me.column変形徒手肢数 = MyBase.Columns("変形徒手肢数")
            Me.column変形徒手回数 = MyBase.Columns("変形徒手回数")
            Me.column変形徒手金額 = MyBase.Columns("変形徒手金額")
            Me.column初検料FLG = MyBase.Columns("初検料FLG")
            Me.column初検料 = MyBase.Columns("初検料")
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
