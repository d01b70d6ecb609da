Partial Public Class DataSet_集計表
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl集計表_総計DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl集計表_総計Row)
        
        Private column件数 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ回数 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ金額 As Global.System.Data.DataColumn
        
        Private column変形徒手回数 As Global.System.Data.DataColumn
        
        Private column変形徒手金額 As Global.System.Data.DataColumn
        
        Private column温罨回数 As Global.System.Data.DataColumn
        
        Private column温罨金額 As Global.System.Data.DataColumn
        
        Private column温電回数 As Global.System.Data.DataColumn
        
        Private column温電金額 As Global.System.Data.DataColumn
        
        Private column鍼初回数 As Global.System.Data.DataColumn
        
        Private column鍼初金額 As Global.System.Data.DataColumn
        
        Private column鍼回数 As Global.System.Data.DataColumn
        
        Private column鍼金額 As Global.System.Data.DataColumn
        
        Private column灸初回数 As Global.System.Data.DataColumn
        
        Private column灸初金額 As Global.System.Data.DataColumn
        
        Private column灸回数 As Global.System.Data.DataColumn
        
        Private column灸金額 As Global.System.Data.DataColumn
        
        Private column鍼灸初回数 As Global.System.Data.DataColumn
        
        Private column鍼灸初金額 As Global.System.Data.DataColumn
        
        Private column鍼灸回数 As Global.System.Data.DataColumn
        
        Private column鍼灸金額 As Global.System.Data.DataColumn
        
        Private column電療回数 As Global.System.Data.DataColumn
        
        Private column電療金額 As Global.System.Data.DataColumn
        
        Private column労災_ﾏｯｻｰｼﾞ回数 As Global.System.Data.DataColumn
        
        Private column労災_ﾏｯｻｰｼﾞ金額 As Global.System.Data.DataColumn
        
        Private column労災_変形徒手単価 As Global.System.Data.DataColumn
        
        Private column労災_変形徒手金額 As Global.System.Data.DataColumn
        
        Private column労災_温罨回数 As Global.System.Data.DataColumn
        
        Private column労災_温罨金額 As Global.System.Data.DataColumn
        
        Private column労災_温電回数 As Global.System.Data.DataColumn
        
        Private column労災_温電金額 As Global.System.Data.DataColumn
        
        Private column労災_鍼初回数 As Global.System.Data.DataColumn
        
        Private column労災_鍼初金額 As Global.System.Data.DataColumn
        
        Private column労災_鍼回数 As Global.System.Data.DataColumn
        
        Private column労災_鍼金額 As Global.System.Data.DataColumn
        
        Private column労災_灸初回数 As Global.System.Data.DataColumn
        
        Private column労災_灸初金額 As Global.System.Data.DataColumn
        
        Private column労災_灸回数 As Global.System.Data.DataColumn
        
        Private column労災_灸金額 As Global.System.Data.DataColumn
        
        Private column労災_鍼灸初回数 As Global.System.Data.DataColumn
        
        Private column労災_鍼灸初金額 As Global.System.Data.DataColumn
        
        Private column労災_鍼灸回数 As Global.System.Data.DataColumn
        
        Private column労災_鍼灸金額 As Global.System.Data.DataColumn
        
        Private column労災_電療回数 As Global.System.Data.DataColumn
        
        Private column労災_電療金額 As Global.System.Data.DataColumn
        
        Private column特別地域回数 As Global.System.Data.DataColumn
        
        Private column特別地域金額 As Global.System.Data.DataColumn
        
        Private column往療回数 As Global.System.Data.DataColumn
        
        Private column往療金額 As Global.System.Data.DataColumn
        
        Private column施術報告書交付回数 As Global.System.Data.DataColumn
        
        Private column施術報告書交付料 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_変形徒手金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_変形徒手金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_温罨回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_温罨回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_温罨金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_温罨金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_温電回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_温電回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_温電金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_温電金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_鍼初回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_鍼初回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_鍼初金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_鍼初金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_鍼回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_鍼回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_鍼金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_鍼金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_灸初回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_灸初回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_灸初金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_灸初金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_灸回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_灸回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_灸金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_灸金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_鍼灸初回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_鍼灸初回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_鍼灸初金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_鍼灸初金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_鍼灸回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_鍼灸回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_鍼灸金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_鍼灸金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_電療回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_電療回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 労災_電療金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column労災_電療金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 特別地域回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column特別地域回数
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
        Public ReadOnly Property 施術報告書交付回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術報告書交付回数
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl集計表_総計Row
            Get
                Return CType(Me.Rows(index),tbl集計表_総計Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表_総計RowChanging As tbl集計表_総計RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表_総計RowChanged As tbl集計表_総計RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表_総計RowDeleting As tbl集計表_総計RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表_総計RowDeleted As tbl集計表_総計RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl集計表_総計Row(ByVal row As tbl集計表_総計Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl集計表_総計Row( _
                    ByVal 件数 As Short,  _
                    ByVal ﾏｯｻｰｼﾞ回数 As Short,  _
                    ByVal ﾏｯｻｰｼﾞ金額 As Decimal,  _
                    ByVal 変形徒手回数 As Short,  _
                    ByVal 変形徒手金額 As Decimal,  _
                    ByVal 温罨回数 As Short,  _
                    ByVal 温罨金額 As Decimal,  _
                    ByVal 温電回数 As Short,  _
                    ByVal 温電金額 As Decimal,  _
                    ByVal 鍼初回数 As Short,  _
                    ByVal 鍼初金額 As Decimal,  _
                    ByVal 鍼回数 As Short,  _
                    ByVal 鍼金額 As Decimal,  _
                    ByVal 灸初回数 As Short,  _
                    ByVal 灸初金額 As Decimal,  _
                    ByVal 灸回数 As Short,  _
                    ByVal 灸金額 As Decimal,  _
                    ByVal 鍼灸初回数 As Short,  _
                    ByVal 鍼灸初金額 As Decimal,  _
                    ByVal 鍼灸回数 As Short,  _
                    ByVal 鍼灸金額 As Decimal,  _
                    ByVal 電療回数 As Short,  _
                    ByVal 電療金額 As Decimal,  _
                    ByVal 労災_ﾏｯｻｰｼﾞ回数 As Short,  _
                    ByVal 労災_ﾏｯｻｰｼﾞ金額 As Decimal,  _
                    ByVal 労災_変形徒手単価 As Short,  _
                    ByVal 労災_変形徒手金額 As Decimal,  _
                    ByVal 労災_温罨回数 As Short,  _
                    ByVal 労災_温罨金額 As Decimal,  _
                    ByVal 労災_温電回数 As Short,  _
                    ByVal 労災_温電金額 As Decimal,  _
                    ByVal 労災_鍼初回数 As Short,  _
                    ByVal 労災_鍼初金額 As Decimal,  _
                    ByVal 労災_鍼回数 As Short,  _
                    ByVal 労災_鍼金額 As Decimal,  _
                    ByVal 労災_灸初回数 As Short,  _
                    ByVal 労災_灸初金額 As Decimal,  _
                    ByVal 労災_灸回数 As Short,  _
                    ByVal 労災_灸金額 As Decimal,  _
                    ByVal 労災_鍼灸初回数 As Short,  _
                    ByVal 労災_鍼灸初金額 As Decimal,  _
                    ByVal 労災_鍼灸回数 As Short,  _
                    ByVal 労災_鍼灸金額 As Decimal,  _
                    ByVal 労災_電療回数 As Short,  _
                    ByVal 労災_電療金額 As Decimal,  _
                    ByVal 特別地域回数 As Short,  _
                    ByVal 特別地域金額 As Decimal,  _
                    ByVal 往療回数 As Short,  _
                    ByVal 往療金額 As Decimal,  _
                    ByVal 施術報告書交付回数 As Short,  _
                    ByVal 施術報告書交付料 As Decimal) As tbl集計表_総計Row
            Dim rowtbl集計表_総計Row As tbl集計表_総計Row = CType(Me.NewRow,tbl集計表_総計Row)
            Dim columnValuesArray() As Object = New Object() {件数, ﾏｯｻｰｼﾞ回数, ﾏｯｻｰｼﾞ金額, 変形徒手回数, 変形徒手金額, 温罨回数, 温罨金額, 温電回数, 温電金額, 鍼初回数, 鍼初金額, 鍼回数, 鍼金額, 灸初回数, 灸初金額, 灸回数, 灸金額, 鍼灸初回数, 鍼灸初金額, 鍼灸回数, 鍼灸金額, 電療回数, 電療金額, 労災_ﾏｯｻｰｼﾞ回数, 労災_ﾏｯｻｰｼﾞ金額, 労災_変形徒手単価, 労災_変形徒手金額, 労災_温罨回数, 労災_温罨金額, 労災_温電回数, 労災_温電金額, 労災_鍼初回数, 労災_鍼初金額, 労災_鍼回数, 労災_鍼金額, 労災_灸初回数, 労災_灸初金額, 労災_灸回数, 労災_灸金額, 労災_鍼灸初回数, 労災_鍼灸初金額, 労災_鍼灸回数, 労災_鍼灸金額, 労災_電療回数, 労災_電療金額, 特別地域回数, 特別地域金額, 往療回数, 往療金額, 施術報告書交付回数, 施術報告書交付料}
            rowtbl集計表_総計Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl集計表_総計Row)
            Return rowtbl集計表_総計Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy件数(ByVal 件数 As Short) As tbl集計表_総計Row
            Return CType(Me.Rows.Find(New Object() {件数}),tbl集計表_総計Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl集計表_総計DataTable = CType(MyBase.Clone,tbl集計表_総計DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl集計表_総計DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column件数 = MyBase.Columns("件数")
            Me.columnﾏｯｻｰｼﾞ回数 = MyBase.Columns("ﾏｯｻｰｼﾞ回数")
            Me.columnﾏｯｻｰｼﾞ金額 = MyBase.Columns("ﾏｯｻｰｼﾞ金額")
            Me.column変形徒手回数 = MyBase.Columns("変形徒手回数")
            Me.column変形徒手金額 = MyBase.Columns("変形徒手金額")
            Me.column温罨回数 = MyBase.Columns("温罨回数")
            Me.column温罨金額 = MyBase.Columns("温罨金額")
            Me.column温電回数 = MyBase.Columns("温電回数")
            Me.column温電金額 = MyBase.Columns("温電金額")
            Me.column鍼初回数 = MyBase.Columns("鍼初回数")
            Me.column鍼初金額 = MyBase.Columns("鍼初金額")
            Me.column鍼回数 = MyBase.Columns("鍼回数")
            Me.column鍼金額 = MyBase.Columns("鍼金額")
            Me.column灸初回数 = MyBase.Columns("灸初回数")
            Me.column灸初金額 = MyBase.Columns("灸初金額")
            Me.column灸回数 = MyBase.Columns("灸回数")
            Me.column灸金額 = MyBase.Columns("灸金額")
            Me.column鍼灸初回数 = MyBase.Columns("鍼灸初回数")
            Me.column鍼灸初金額 = MyBase.Columns("鍼灸初金額")
            Me.column鍼灸回数 = MyBase.Columns("鍼灸回数")
            Me.column鍼灸金額 = MyBase.Columns("鍼灸金額")
            Me.column電療回数 = MyBase.Columns("電療回数")
            Me.column電療金額 = MyBase.Columns("電療金額")
            Me.column労災_ﾏｯｻｰｼﾞ回数 = MyBase.Columns("労災_ﾏｯｻｰｼﾞ回数")
            Me.column労災_ﾏｯｻｰｼﾞ金額 = MyBase.Columns("労災_ﾏｯｻｰｼﾞ金額")
            Me.column労災_変形徒手単価 = MyBase.Columns("労災_変形徒手単価")
            Me.column労災_変形徒手金額 = MyBase.Columns("労災_変形徒手金額")
            Me.column労災_温罨回数 = MyBase.Columns("労災_温罨回数")
            Me.column労災_温罨金額 = MyBase.Columns("労災_温罨金額")
            Me.column労災_温電回数 = MyBase.Columns("労災_温電回数")
            Me.column労災_温電金額 = MyBase.Columns("労災_温電金額")
            Me.column労災_鍼初回数 = MyBase.Columns("労災_鍼初回数")
            Me.column労災_鍼初金額 = MyBase.Columns("労災_鍼初金額")
            Me.column労災_鍼回数 = MyBase.Columns("労災_鍼回数")
            Me.column労災_鍼金額 = MyBase.Columns("労災_鍼金額")
            Me.column労災_灸初回数 = MyBase.Columns("労災_灸初回数")
            Me.column労災_灸初金額 = MyBase.Columns("労災_灸初金額")
            Me.column労災_灸回数 = MyBase.Columns("労災_灸回数")
            Me.column労災_灸金額 = MyBase.Columns("労災_灸金額")
            Me.column労災_鍼灸初回数 = MyBase.Columns("労災_鍼灸初回数")
            Me.column労災_鍼灸初金額 = MyBase.Columns("労災_鍼灸初金額")
            Me.column労災_鍼灸回数 = MyBase.Columns("労災_鍼灸回数")
            Me.column労災_鍼灸金額 = MyBase.Columns("労災_鍼灸金額")
            Me.column労災_電療回数 = MyBase.Columns("労災_電療回数")
            Me.column労災_電療金額 = MyBase.Columns("労災_電療金額")
            Me.column特別地域回数 = MyBase.Columns("特別地域回数")
            Me.column特別地域金額 = MyBase.Columns("特別地域金額")
            Me.column往療回数 = MyBase.Columns("往療回数")
            Me.column往療金額 = MyBase.Columns("往療金額")
            Me.column施術報告書交付回数 = MyBase.Columns("施術報告書交付回数")
            Me.column施術報告書交付料 = MyBase.Columns("施術報告書交付料")
        End Sub
        
    End Class
    
End Class
