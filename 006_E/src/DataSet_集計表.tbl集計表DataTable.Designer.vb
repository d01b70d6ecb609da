Partial Public Class DataSet_集計表
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl集計表DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl集計表Row)
        
        Private column月度 As Global.System.Data.DataColumn
        
        Private column集計月度 As Global.System.Data.DataColumn
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column患者名 As Global.System.Data.DataColumn
        
        Private columnﾌﾘｶﾞﾅ As Global.System.Data.DataColumn
        
        Private column施術種別 As Global.System.Data.DataColumn
        
        Private column保険種別ｺｰﾄﾞ As Global.System.Data.DataColumn
        
        Private column保険種別名 As Global.System.Data.DataColumn
        
        Private column法定FLG As Global.System.Data.DataColumn
        
        Private column本人家族FLG As Global.System.Data.DataColumn
        
        Private column負担割合 As Global.System.Data.DataColumn
        
        Private column国保組合FLG As Global.System.Data.DataColumn
        
        Private column年齢FLG As Global.System.Data.DataColumn
        
        Private column料金FLG As Global.System.Data.DataColumn
        
        Private columnまる福種別 As Global.System.Data.DataColumn
        
        Private columnまる福公費負担者番号 As Global.System.Data.DataColumn
        
        Private columnまる福受給者番号 As Global.System.Data.DataColumn
        
        Private columnまる福自己負担 As Global.System.Data.DataColumn
        
        Private columnまる福自己負担額 As Global.System.Data.DataColumn
        
        Private column保険者番号 As Global.System.Data.DataColumn
        
        Private column保険者名 As Global.System.Data.DataColumn
        
        Private column被保険者証記号 As Global.System.Data.DataColumn
        
        Private column被保険者証番号 As Global.System.Data.DataColumn
        
        Private column被保険者名 As Global.System.Data.DataColumn
        
        Private column家族名 As Global.System.Data.DataColumn
        
        Private column転帰 As Global.System.Data.DataColumn
        
        Private column初療年月日 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ部位数 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ部位数2 As Global.System.Data.DataColumn
        
        Private column変形徒手肢数 As Global.System.Data.DataColumn
        
        Private column鍼灸施術内容 As Global.System.Data.DataColumn
        
        Private column温罨法等 As Global.System.Data.DataColumn
        
        Private _column鍼灸_電気針_ As Global.System.Data.DataColumn
        
        Private _column鍼灸_電気温灸器_ As Global.System.Data.DataColumn
        
        Private _column鍼灸_電気光線器具_ As Global.System.Data.DataColumn
        
        Private column往療種別 As Global.System.Data.DataColumn
        
        Private column訪問区分 As Global.System.Data.DataColumn
        
        Private column保険種別_料金FLG As Global.System.Data.DataColumn
        
        Private column保険種別_料金端数処理 As Global.System.Data.DataColumn
        
        Private column請求先番号 As Global.System.Data.DataColumn
        
        Private column請求先名 As Global.System.Data.DataColumn
        
        Private column施術所距離 As Global.System.Data.DataColumn
        
        Private column施術所特別地域FLG As Global.System.Data.DataColumn
        
        Private column県番号 As Global.System.Data.DataColumn
        
        Private column返戻FLG As Global.System.Data.DataColumn
        
        Private column初療FLG As Global.System.Data.DataColumn
        
        Private column請求回数 As Global.System.Data.DataColumn
        
        Private column施術日数 As Global.System.Data.DataColumn
        
        Private column往療日数 As Global.System.Data.DataColumn
        
        Private column施術金額 As Global.System.Data.DataColumn
        
        Private column往療金額 As Global.System.Data.DataColumn
        
        Private column特別地域回数 As Global.System.Data.DataColumn
        
        Private column特別地域金額 As Global.System.Data.DataColumn
        
        Private column施術報告書交付日 As Global.System.Data.DataColumn
        
        Private column施術報告書交付料 As Global.System.Data.DataColumn
        
        Private column施術合計額 As Global.System.Data.DataColumn
        
        Private column一部負担金 As Global.System.Data.DataColumn
        
        Private columnまる福負担額 As Global.System.Data.DataColumn
        
        Private column自己負担額 As Global.System.Data.DataColumn
        
        Private column往療距離 As Global.System.Data.DataColumn
        
        Private column初検料FLG As Global.System.Data.DataColumn
        
        Private column総括票FLG As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表RowChanging As tbl集計表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表RowChanged As tbl集計表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表RowDeleting As tbl集計表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表RowDeleted As tbl集計表RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 被保険者証番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column被保険者証番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 被保険者名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column被保険者名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 家族名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column家族名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 転帰Column() As Global.System.Data.DataColumn
            Get
                Return Me.column転帰
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 初療年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column初療年月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ﾏｯｻｰｼﾞ部位数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnﾏｯｻｰｼﾞ部位数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ﾏｯｻｰｼﾞ部位数2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnﾏｯｻｰｼﾞ部位数2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 変形徒手肢数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column変形徒手肢数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 鍼灸施術内容Column() As Global.System.Data.DataColumn
            Get
                Return Me.column鍼灸施術内容
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 温罨法等Column() As Global.System.Data.DataColumn
            Get
                Return Me.column温罨法等
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _鍼灸_電気針_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column鍼灸_電気針_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _鍼灸_電気温灸器_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column鍼灸_電気温灸器_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _鍼灸_電気光線器具_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column鍼灸_電気光線器具_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 往療種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column往療種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 訪問区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column訪問区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 保険種別_料金FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column保険種別_料金FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 保険種別_料金端数処理Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保険種別_料金端数処理
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 請求先番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column請求先番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 請求先名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column請求先名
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
        Public ReadOnly Property 施術所特別地域FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column施術所特別地域FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 県番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column県番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 返戻FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column返戻FLG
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
        Public ReadOnly Property 往療日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column往療日数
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
        Public ReadOnly Property 往療金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column往療金額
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
        Public ReadOnly Property 施術報告書交付日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術報告書交付日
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
        Public ReadOnly Property まる福負担額Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnまる福負担額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 自己負担額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自己負担額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 往療距離Column() As Global.System.Data.DataColumn
            Get
                Return Me.column往療距離
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 初検料FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column初検料FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 総括票FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column総括票FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl集計表Row
            Get
                Return CType(Me.Rows(index),tbl集計表Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl集計表Row(ByVal row As tbl集計表Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl集計表Row(ByVal 月度 As Date, ByVal 集計月度 As Date, ByVal 患者ID As String, ByVal 患者名 As String, ByVal ﾌﾘｶﾞﾅ As String, ByVal 施術種別 As Short, ByVal 保険種別ｺｰﾄﾞ As Short, ByVal 保険種別名 As String, ByVal 法定FLG As Short, ByVal 本人家族FLG As Short, ByVal 負担割合 As Short, ByVal 国保組合FLG As Short, ByVal 年齢FLG As Short, ByVal 料金FLG As Short, ByVal まる福種別 As Short, ByVal まる福公費負担者番号 As String, ByVal まる福受給者番号 As String, ByVal まる福自己負担 As Short, ByVal まる福自己負担額 As Short, ByVal 保険者番号 As String, ByVal 保険者名 As String, ByVal 被保険者証記号 As String, ByVal 被保険者証番号 As String, ByVal 被保険者名 As String, ByVal 家族名 As String, ByVal 転帰 As Short, ByVal 初療年月日 As String, ByVal ﾏｯｻｰｼﾞ部位数 As Short, ByVal ﾏｯｻｰｼﾞ部位数2 As Short, ByVal 変形徒手肢数 As Short, ByVal 鍼灸施術内容 As Short, ByVal 温罨法等 As Short, ByVal _鍼灸_電気針_ As Short, ByVal _鍼灸_電気温灸器_ As Short, ByVal _鍼灸_電気光線器具_ As Short, ByVal 往療種別 As Short, ByVal 訪問区分 As String, ByVal 保険種別_料金FLG As Short, ByVal 保険種別_料金端数処理 As Short, ByVal 請求先番号 As String, ByVal 請求先名 As String, ByVal 施術所距離 As Double, ByVal 施術所特別地域FLG As Short, ByVal 県番号 As String, ByVal 返戻FLG As Short, ByVal 初療FLG As Short, ByVal 請求回数 As Short, ByVal 施術日数 As Short, ByVal 往療日数 As Short, ByVal 施術金額 As Decimal, ByVal 往療金額 As Decimal, ByVal 特別地域回数 As Short, ByVal 特別地域金額 As Decimal, ByVal 施術報告書交付日 As Short, ByVal 施術報告書交付料 As Decimal, ByVal 施術合計額 As Decimal, ByVal 一部負担金 As Decimal, ByVal まる福負担額 As Decimal, ByVal 自己負担額 As Decimal, ByVal 往療距離 As Double, ByVal 初検料FLG As Short, ByVal 総括票FLG As Short) As tbl集計表Row
            Dim rowtbl集計表Row As tbl集計表Row = CType(Me.NewRow,tbl集計表Row)
            Dim columnValuesArray() As Object = New Object() {月度, 集計月度, 患者ID, 患者名, ﾌﾘｶﾞﾅ, 施術種別, 保険種別ｺｰﾄﾞ, 保険種別名, 法定FLG, 本人家族FLG, 負担割合, 国保組合FLG, 年齢FLG, 料金FLG, まる福種別, まる福公費負担者番号, まる福受給者番号, まる福自己負担, まる福自己負担額, 保険者番号, 保険者名, 被保険者証記号, 被保険者証番号, 被保険者名, 家族名, 転帰, 初療年月日, ﾏｯｻｰｼﾞ部位数, ﾏｯｻｰｼﾞ部位数2, 変形徒手肢数, 鍼灸施術内容, 温罨法等, _鍼灸_電気針_, _鍼灸_電気温灸器_, _鍼灸_電気光線器具_, 往療種別, 訪問区分, 保険種別_料金FLG, 保険種別_料金端数処理, 請求先番号, 請求先名, 施術所距離, 施術所特別地域FLG, 県番号, 返戻FLG, 初療FLG, 請求回数, 施術日数, 往療日数, 施術金額, 往療金額, 特別地域回数, 特別地域金額, 施術報告書交付日, 施術報告書交付料, 施術合計額, 一部負担金, まる福負担額, 自己負担額, 往療距離, 初検料FLG, 総括票FLG}
            rowtbl集計表Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl集計表Row)
            Return rowtbl集計表Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy月度患者ID(ByVal 月度 As Date, ByVal 患者ID As String) As tbl集計表Row
            Return CType(Me.Rows.Find(New Object() {月度, 患者ID}),tbl集計表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl集計表DataTable = CType(MyBase.Clone,tbl集計表DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl集計表DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column月度 = MyBase.Columns("月度")
            Me.column集計月度 = MyBase.Columns("集計月度")
            Me.column患者ID = MyBase.Columns("患者ID")
            Me.column患者名 = MyBase.Columns("患者名")
            Me.columnﾌﾘｶﾞﾅ = MyBase.Columns("ﾌﾘｶﾞﾅ")
            Me.column施術種別 = MyBase.Columns("施術種別")
            Me.column保険種別ｺｰﾄﾞ = MyBase.Columns("保険種別ｺｰﾄﾞ")
            Me.column保険種別名 = MyBase.Columns("保険種別名")
            Me.column法定FLG = MyBase.Columns("法定FLG")
            Me.column本人家族FLG = MyBase.Columns("本人家族FLG")
            Me.column負担割合 = MyBase.Columns("負担割合")
            Me.column国保組合FLG = MyBase.Columns("国保組合FLG")
            Me.column年齢FLG = MyBase.Columns("年齢FLG")
            Me.column料金FLG = MyBase.Columns("料金FLG")
            Me.columnまる福種別 = MyBase.Columns("まる福種別")
            Me.columnまる福公費負担者番号 = MyBase.Columns("まる福公費負担者番号")
            Me.columnまる福受給者番号 = MyBase.Columns("まる福受給者番号")
            Me.columnまる福自己負担 = MyBase.Columns("まる福自己負担")
            Me.columnまる福自己負担額 = MyBase.Columns("まる福自己負担額")
            Me.column保険者番号 = MyBase.Columns("保険者番号")
            Me.column保険者名 = MyBase.Columns("保険者名")
            Me.column被保険者証記号 = MyBase.Columns("被保険者証記号")
            Me.column被保険者証番号 = MyBase.Columns("被保険者証番号")
            Me.column被保険者名 = MyBase.Columns("被保険者名")
            Me.column家族名 = MyBase.Columns("家族名")
            Me.column転帰 = MyBase.Columns("転帰")
            Me.column初療年月日 = MyBase.Columns("初療年月日")
            Me.columnﾏｯｻｰｼﾞ部位数 = MyBase.Columns("ﾏｯｻｰｼﾞ部位数")
            Me.columnﾏｯｻｰｼﾞ部位数2 = MyBase.Columns("ﾏｯｻｰｼﾞ部位数2")
            Me.column変形徒手肢数 = MyBase.Columns("変形徒手肢数")
            Me.column鍼灸施術内容 = MyBase.Columns("鍼灸施術内容")
            Me.column温罨法等 = MyBase.Columns("温罨法等")
            Me._column鍼灸_電気針_ = MyBase.Columns("鍼灸（電気針）")
            Me._column鍼灸_電気温灸器_ = MyBase.Columns("鍼灸（電気温灸器）")
            Me._column鍼灸_電気光線器具_ = MyBase.Columns("鍼灸（電気光線器具）")
            Me.column往療種別 = MyBase.Columns("往療種別")
            Me.column訪問区分 = MyBase.Columns("訪問区分")
            Me.column保険種別_料金FLG = MyBase.Columns("保険種別_料金FLG")
            Me.column保険種別_料金端数処理 = MyBase.Columns("保険種別_料金端数処理")
            Me.column請求先番号 = MyBase.Columns("請求先番号")
            Me.column請求先名 = MyBase.Columns("請求先名")
            Me.column施術所距離 = MyBase.Columns("施術所距離")
            Me.column施術所特別地域FLG = MyBase.Columns("施術所特別地域FLG")
            Me.column県番号 = MyBase.Columns("県番号")
            Me.column返戻FLG = MyBase.Columns("返戻FLG")
            Me.column初療FLG = MyBase.Columns("初療FLG")
            Me.column請求回数 = MyBase.Columns("請求回数")
            Me.column施術日数 = MyBase.Columns("施術日数")
            Me.column往療日数 = MyBase.Columns("往療日数")
            Me.column施術金額 = MyBase.Columns("施術金額")
            Me.column往療金額 = MyBase.Columns("往療金額")
            Me.column特別地域回数 = MyBase.Columns("特別地域回数")
            Me.column特別地域金額 = MyBase.Columns("特別地域金額")
            Me.column施術報告書交付日 = MyBase.Columns("施術報告書交付日")
            Me.column施術報告書交付料 = MyBase.Columns("施術報告書交付料")
            Me.column施術合計額 = MyBase.Columns("施術合計額")
            Me.column一部負担金 = MyBase.Columns("一部負担金")
            Me.columnまる福負担額 = MyBase.Columns("まる福負担額")
            Me.column自己負担額 = MyBase.Columns("自己負担額")
            Me.column往療距離 = MyBase.Columns("往療距離")
            Me.column初検料FLG = MyBase.Columns("初検料FLG")
            Me.column総括票FLG = MyBase.Columns("総括票FLG")
        End Sub
        
    End Class
    
End Class
