Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblレセプト施術DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblレセプト施術Row)
        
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
        Public ReadOnly Property 施術期間_年号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術期間_年号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術期間_年Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術期間_年
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術期間_月Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術期間_月
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術期間_日自Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術期間_日自
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術期間_日至Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術期間_日至
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 請求区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column請求区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 請求回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column請求回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術日数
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
        Public ReadOnly Property まる福負担金Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnまる福負担金
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 自己負担金Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自己負担金
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 償還払FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column償還払FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ﾏｯｻｰｼﾞFLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnﾏｯｻｰｼﾞFLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 変形徒手FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column変形徒手FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 温罨法FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column温罨法FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 鍼灸FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column鍼灸FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 鍼FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column鍼FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 灸FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column灸FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 電療FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column電療FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 電気針FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column電気針FLG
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
        Public ReadOnly Property 往療FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column往療FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術所距離Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術所距離
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 領収日_年号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column領収日_年号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 領収日_年Column() As Global.System.Data.DataColumn
            Get
                Return Me.column領収日_年
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 領収日_月Column() As Global.System.Data.DataColumn
            Get
                Return Me.column領収日_月
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 領収日_日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column領収日_日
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblレセプト施術Row
            Get
                Return CType(Me.Rows(index),tblレセプト施術Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtblレセプト施術Row(ByVal row As tblレセプト施術Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtblレセプト施術Row( _
                    ByVal 患者ID As String,  _
                    ByVal 施術期間_年号 As String,  _
                    ByVal 施術期間_年 As String,  _
                    ByVal 施術期間_月 As String,  _
                    ByVal 施術期間_日自 As String,  _
                    ByVal 施術期間_日至 As String,  _
                    ByVal 請求区分 As Short,  _
                    ByVal 請求回数 As Short,  _
                    ByVal 施術日数 As Short,  _
                    ByVal 施術報告書交付料 As Decimal,  _
                    ByVal 施術合計額 As Decimal,  _
                    ByVal 一部負担金 As Decimal,  _
                    ByVal まる福負担金 As Decimal,  _
                    ByVal 自己負担金 As Decimal,  _
                    ByVal 償還払FLG As Short,  _
                    ByVal ﾏｯｻｰｼﾞFLG As Short,  _
                    ByVal 変形徒手FLG As Short,  _
                    ByVal 温罨法FLG As Short,  _
                    ByVal 鍼灸FLG As Short,  _
                    ByVal 鍼FLG As Short,  _
                    ByVal 灸FLG As Short,  _
                    ByVal 電療FLG As Short,  _
                    ByVal 電気針FLG As Short,  _
                    ByVal 電気温灸器FLG As Short,  _
                    ByVal 電気光線器具FLG As Short,  _
                    ByVal 往療FLG As Short,  _
                    ByVal 施術所距離 As Double,  _
                    ByVal 領収日_年号 As String,  _
                    ByVal 領収日_年 As String,  _
                    ByVal 領収日_月 As String,  _
                    ByVal 領収日_日 As String) As tblレセプト施術Row
            Dim rowtblレセプト施術Row As tblレセプト施術Row = CType(Me.NewRow,tblレセプト施術Row)
            Dim columnValuesArray() As Object = New Object() {患者ID, 施術期間_年号, 施術期間_年, 施術期間_月, 施術期間_日自, 施術期間_日至, 請求区分, 請求回数, 施術日数, 施術報告書交付料, 施術合計額, 一部負担金, まる福負担金, 自己負担金, 償還払FLG, ﾏｯｻｰｼﾞFLG, 変形徒手FLG, 温罨法FLG, 鍼灸FLG, 鍼FLG, 灸FLG, 電療FLG, 電気針FLG, 電気温灸器FLG, 電気光線器具FLG, 往療FLG, 施術所距離, 領収日_年号, 領収日_年, 領収日_月, 領収日_日}
            rowtblレセプト施術Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblレセプト施術Row)
            Return rowtblレセプト施術Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblレセプト施術DataTable = CType(MyBase.Clone,tblレセプト施術DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblレセプト施術DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column患者ID = MyBase.Columns("患者ID")
            Me.column施術期間_年号 = MyBase.Columns("施術期間_年号")
            Me.column施術期間_年 = MyBase.Columns("施術期間_年")
            Me.column施術期間_月 = MyBase.Columns("施術期間_月")
            Me.column施術期間_日自 = MyBase.Columns("施術期間_日自")
            Me.column施術期間_日至 = MyBase.Columns("施術期間_日至")
            Me.column請求区分 = MyBase.Columns("請求区分")
            Me.column請求回数 = MyBase.Columns("請求回数")
            Me.column施術日数 = MyBase.Columns("施術日数")
            Me.column施術報告書交付料 = MyBase.Columns("施術報告書交付料")
            Me.column施術合計額 = MyBase.Columns("施術合計額")
            Me.column一部負担金 = MyBase.Columns("一部負担金")
            Me.columnまる福負担金 = MyBase.Columns("まる福負担金")
            Me.column自己負担金 = MyBase.Columns("自己負担金")
            Me.column償還払FLG = MyBase.Columns("償還払FLG")
            Me.columnﾏｯｻｰｼﾞFLG = MyBase.Columns("ﾏｯｻｰｼﾞFLG")
            Me.column変形徒手FLG = MyBase.Columns("変形徒手FLG")
            Me.column温罨法FLG = MyBase.Columns("温罨法FLG")
            Me.column鍼灸FLG = MyBase.Columns("鍼灸FLG")
            Me.column鍼FLG = MyBase.Columns("鍼FLG")
            Me.column灸FLG = MyBase.Columns("灸FLG")
            Me.column電療FLG = MyBase.Columns("電療FLG")
            Me.column電気針FLG = MyBase.Columns("電気針FLG")
            Me.column電気温灸器FLG = MyBase.Columns("電気温灸器FLG")
            Me.column電気光線器具FLG = MyBase.Columns("電気光線器具FLG")
            Me.column往療FLG = MyBase.Columns("往療FLG")
            Me.column施術所距離 = MyBase.Columns("施術所距離")
            Me.column領収日_年号 = MyBase.Columns("領収日_年号")
            Me.column領収日_年 = MyBase.Columns("領収日_年")
            Me.column領収日_月 = MyBase.Columns("領収日_月")
            Me.column領収日_日 = MyBase.Columns("領収日_日")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column施術期間_年号 = New Global.System.Data.DataColumn("施術期間_年号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術期間_年号)
            Me.column施術期間_年 = New Global.System.Data.DataColumn("施術期間_年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術期間_年)
            Me.column施術期間_月 = New Global.System.Data.DataColumn("施術期間_月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術期間_月)
            Me.column施術期間_日自 = New Global.System.Data.DataColumn("施術期間_日自", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術期間_日自)
            Me.column施術期間_日至 = New Global.System.Data.DataColumn("施術期間_日至", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術期間_日至)
            Me.column請求区分 = New Global.System.Data.DataColumn("請求区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column請求区分)
            Me.column請求回数 = New Global.System.Data.DataColumn("請求回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column請求回数)
            Me.column施術日数 = New Global.System.Data.DataColumn("施術日数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術日数)
            Me.column施術報告書交付料 = New Global.System.Data.DataColumn("施術報告書交付料", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術報告書交付料)
            Me.column施術合計額 = New Global.System.Data.DataColumn("施術合計額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術合計額)
            Me.column一部負担金 = New Global.System.Data.DataColumn("一部負担金", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column一部負担金)
            Me.columnまる福負担金 = New Global.System.Data.DataColumn("まる福負担金", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福負担金)
            Me.column自己負担金 = New Global.System.Data.DataColumn("自己負担金", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自己負担金)
            Me.column償還払FLG = New Global.System.Data.DataColumn("償還払FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column償還払FLG)
            Me.columnﾏｯｻｰｼﾞFLG = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞFLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞFLG)
            Me.column変形徒手FLG = New Global.System.Data.DataColumn("変形徒手FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手FLG)
            Me.column温罨法FLG = New Global.System.Data.DataColumn("温罨法FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温罨法FLG)
            Me.column鍼灸FLG = New Global.System.Data.DataColumn("鍼灸FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼灸FLG)
            Me.column鍼FLG = New Global.System.Data.DataColumn("鍼FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼FLG)
            Me.column灸FLG = New Global.System.Data.DataColumn("灸FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column灸FLG)
            Me.column電療FLG = New Global.System.Data.DataColumn("電療FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電療FLG)
            Me.column電気針FLG = New Global.System.Data.DataColumn("電気針FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電気針FLG)
            Me.column電気温灸器FLG = New Global.System.Data.DataColumn("電気温灸器FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電気温灸器FLG)
            Me.column電気光線器具FLG = New Global.System.Data.DataColumn("電気光線器具FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電気光線器具FLG)
            Me.column往療FLG = New Global.System.Data.DataColumn("往療FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療FLG)
            Me.column施術所距離 = New Global.System.Data.DataColumn("施術所距離", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術所距離)
            Me.column領収日_年号 = New Global.System.Data.DataColumn("領収日_年号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column領収日_年号)
            Me.column領収日_年 = New Global.System.Data.DataColumn("領収日_年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column領収日_年)
            Me.column領収日_月 = New Global.System.Data.DataColumn("領収日_月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column領収日_月)
            Me.column領収日_日 = New Global.System.Data.DataColumn("領収日_日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column領収日_日)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint111", New Global.System.Data.DataColumn() {Me.column患者ID}, false))
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.Unique = true
            Me.column患者ID.MaxLength = 4
            Me.column施術期間_年号.MaxLength = 4
            Me.column施術期間_年.MaxLength = 2
            Me.column施術期間_月.MaxLength = 2
            Me.column施術期間_日自.MaxLength = 2
            Me.column施術期間_日至.MaxLength = 2
            Me.column請求区分.DefaultValue = CType(0,Short)
            Me.column請求回数.DefaultValue = CType(0,Short)
            Me.column施術日数.DefaultValue = CType(0,Short)
            Me.column施術報告書交付料.DefaultValue = CType(0,Decimal)
            Me.column施術合計額.DefaultValue = CType(0,Decimal)
            Me.column一部負担金.DefaultValue = CType(0,Decimal)
            Me.columnまる福負担金.DefaultValue = CType(0,Decimal)
            Me.column自己負担金.DefaultValue = CType(0,Decimal)
            Me.column償還払FLG.DefaultValue = CType(0,Short)
            Me.columnﾏｯｻｰｼﾞFLG.DefaultValue = CType(0,Short)
            Me.column変形徒手FLG.DefaultValue = CType(0,Short)
            Me.column温罨法FLG.DefaultValue = CType(0,Short)
            Me.column鍼灸FLG.DefaultValue = CType(0,Short)
            Me.column鍼FLG.DefaultValue = CType(0,Short)
            Me.column灸FLG.DefaultValue = CType(0,Short)
            Me.column電療FLG.DefaultValue = CType(0,Short)
            Me.column往療FLG.DefaultValue = CType(0,Short)
            Me.column施術所距離.DefaultValue = CType(0,Double)
            Me.column領収日_年号.MaxLength = 4
            Me.column領収日_年.MaxLength = 2
            Me.column領収日_月.MaxLength = 2
            Me.column領収日_日.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtblレセプト施術Row() As tblレセプト施術Row
            Return CType(Me.NewRow,tblレセプト施術Row)
        End Function
        
    End Class
    
End Class
