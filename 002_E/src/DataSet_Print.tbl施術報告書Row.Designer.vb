Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl領収書Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl領収書 As tbl領収書DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術合計額Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書.施術合計額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術合計額Null()
            Me(Me.tabletbl領収書.施術合計額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is一部負担金Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書.一部負担金Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set一部負担金Null()
            Me(Me.tabletbl領収書.一部負担金Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isﾏｯｻｰｼﾞ金額Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書.ﾏｯｻｰｼﾞ金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setﾏｯｻｰｼﾞ金額Null()
            Me(Me.tabletbl領収書.ﾏｯｻｰｼﾞ金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is初検料Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書.初検料Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set初検料Null()
            Me(Me.tabletbl領収書.初検料Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is鍼灸金額Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書.鍼灸金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set鍼灸金額Null()
            Me(Me.tabletbl領収書.鍼灸金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is特別地域金額Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書.特別地域金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set特別地域金額Null()
            Me(Me.tabletbl領収書.特別地域金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療金額Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書.往療金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療金額Null()
            Me(Me.tabletbl領収書.往療金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術報告書交付料Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書.施術報告書交付料Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術報告書交付料Null()
            Me(Me.tabletbl領収書.施術報告書交付料Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is償還払FLGNull() As Boolean
            Return Me.IsNull(Me.tabletbl領収書.償還払FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set償還払FLGNull()
            Me(Me.tabletbl領収書.償還払FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is保険外名称Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書.保険外名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set保険外名称Null()
            Me(Me.tabletbl領収書.保険外名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is保険外料金Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書.保険外料金Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set保険外料金Null()
            Me(Me.tabletbl領収書.保険外料金Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl施術報告書Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl施術報告書 As tbl施術報告書DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl施術報告書 = CType(Me.Table,tbl施術報告書DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者ID() As String
            Get
                Return CType(Me(Me.tabletbl施術報告書.患者IDColumn),String)
            End Get
            Set
                Me(Me.tabletbl施術報告書.患者IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.患者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '患者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.患者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾌﾘｶﾞﾅ() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.ﾌﾘｶﾞﾅColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 'ﾌﾘｶﾞﾅ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.ﾌﾘｶﾞﾅColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 生年月日_年号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.生年月日_年号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '生年月日_年号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.生年月日_年号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 生年月日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.生年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '生年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.生年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 住所() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 同意医師名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.同意医師名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '同意医師名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.同意医師名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 同意病院名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.同意病院名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '同意病院名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.同意病院名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 内容() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.内容Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '内容' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.内容Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 平均回数() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.平均回数Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '平均回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.平均回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 経過() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.経過Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '経過' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.経過Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 特記() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.特記Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '特記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.特記Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 交付年号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.交付年号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '交付年号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.交付年号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 交付年() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.交付年Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '交付年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.交付年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 交付月() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.交付月Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '交付月' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.交付月Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 交付日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.交付日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '交付日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.交付日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 機関ｺｰﾄﾞ() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.機関ｺｰﾄﾞColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '機関ｺｰﾄﾞ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.機関ｺｰﾄﾞColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術所名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.施術所名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '施術所名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.施術所名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術者名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.施術者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '施術者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.施術者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 会員番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.会員番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '会員番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.会員番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術所郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.施術所郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '施術所郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.施術所郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術所住所() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.施術所住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '施術所住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.施術所住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術所電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.施術所電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '施術所電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.施術所電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術所FAX番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術報告書.施術所FAX番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術報告書' にある列 '施術所FAX番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術報告書.施術所FAX番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is患者名Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.患者名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set患者名Null()
            Me(Me.tabletbl施術報告書.患者名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsﾌﾘｶﾞﾅNull() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.ﾌﾘｶﾞﾅColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetﾌﾘｶﾞﾅNull()
            Me(Me.tabletbl施術報告書.ﾌﾘｶﾞﾅColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is生年月日_年号Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.生年月日_年号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set生年月日_年号Null()
            Me(Me.tabletbl施術報告書.生年月日_年号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is生年月日Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.生年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set生年月日Null()
            Me(Me.tabletbl施術報告書.生年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is住所Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.住所Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set住所Null()
            Me(Me.tabletbl施術報告書.住所Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
