Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl施術報告書Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is同意医師名Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.同意医師名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set同意医師名Null()
            Me(Me.tabletbl施術報告書.同意医師名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is同意病院名Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.同意病院名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set同意病院名Null()
            Me(Me.tabletbl施術報告書.同意病院名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is内容Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.内容Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set内容Null()
            Me(Me.tabletbl施術報告書.内容Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is平均回数Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.平均回数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set平均回数Null()
            Me(Me.tabletbl施術報告書.平均回数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is経過Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.経過Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set経過Null()
            Me(Me.tabletbl施術報告書.経過Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is特記Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.特記Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set特記Null()
            Me(Me.tabletbl施術報告書.特記Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is交付年号Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.交付年号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set交付年号Null()
            Me(Me.tabletbl施術報告書.交付年号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is交付年Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.交付年Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set交付年Null()
            Me(Me.tabletbl施術報告書.交付年Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is交付月Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.交付月Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set交付月Null()
            Me(Me.tabletbl施術報告書.交付月Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is交付日Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.交付日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set交付日Null()
            Me(Me.tabletbl施術報告書.交付日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is機関ｺｰﾄﾞNull() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.機関ｺｰﾄﾞColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set機関ｺｰﾄﾞNull()
            Me(Me.tabletbl施術報告書.機関ｺｰﾄﾞColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術所名Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.施術所名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術所名Null()
            Me(Me.tabletbl施術報告書.施術所名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術者名Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.施術者名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術者名Null()
            Me(Me.tabletbl施術報告書.施術者名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is会員番号Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.会員番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set会員番号Null()
            Me(Me.tabletbl施術報告書.会員番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術所郵便番号Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.施術所郵便番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術所郵便番号Null()
            Me(Me.tabletbl施術報告書.施術所郵便番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術所住所Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.施術所住所Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術所住所Null()
            Me(Me.tabletbl施術報告書.施術所住所Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術所電話番号Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.施術所電話番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術所電話番号Null()
            Me(Me.tabletbl施術報告書.施術所電話番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術所FAX番号Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術報告書.施術所FAX番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術所FAX番号Null()
            Me(Me.tabletbl施術報告書.施術所FAX番号Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl再同意依頼書Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl再同意依頼書 As tbl再同意依頼書DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl再同意依頼書 = CType(Me.Table,tbl再同意依頼書DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者ID() As String
            Get
                Return CType(Me(Me.tabletbl再同意依頼書.患者IDColumn),String)
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.患者IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.患者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '患者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.患者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術種別() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.施術種別Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '施術種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.施術種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 同意医師名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.同意医師名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '同意医師名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.同意医師名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 同意病院名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.同意病院名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '同意病院名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.同意病院名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 同意日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.同意日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '同意日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.同意日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 要加療期間() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.要加療期間Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '要加療期間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.要加療期間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 再同意年号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.再同意年号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '再同意年号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.再同意年号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 再同意年() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.再同意年Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '再同意年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.再同意年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 再同意月() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.再同意月Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '再同意月' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.再同意月Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 再同意日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.再同意日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '再同意日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.再同意日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 再同意補足() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.再同意補足Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '再同意補足' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.再同意補足Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 高診年号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.高診年号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '高診年号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.高診年号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 高診年() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.高診年Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '高診年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.高診年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 高診月() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.高診月Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '高診月' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.高診月Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 高診日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.高診日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '高診日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.高診日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 高診症状() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.高診症状Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '高診症状' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.高診症状Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 機関ｺｰﾄﾞ() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.機関ｺｰﾄﾞColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '機関ｺｰﾄﾞ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.機関ｺｰﾄﾞColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術所名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.施術所名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '施術所名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.施術所名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術者名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.施術者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '施術者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.施術者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 会員番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.会員番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '会員番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.会員番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術所郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl再同意依頼書.施術所郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl再同意依頼書' にある列 '施術所郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl再同意依頼書.施術所郵便番号Column) = value
            End Set
        End Property
        
    End Class
    
End Class
