Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblレセプト患者Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福市町村名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.まる福市町村名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 'まる福市町村名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.まる福市町村名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福受給者番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.まる福受給者番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 'まる福受給者番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.まる福受給者番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術証明年号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.施術証明年号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '施術証明年号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.施術証明年号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術証明年() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.施術証明年Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '施術証明年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.施術証明年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術証明月() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.施術証明月Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '施術証明月' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.施術証明月Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術証明日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.施術証明日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '施術証明日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.施術証明日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 申請年号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.申請年号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '申請年号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.申請年号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 申請年() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.申請年Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '申請年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.申請年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 申請月() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.申請月Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '申請月' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.申請月Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 申請日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.申請日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '申請日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.申請日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 委任年号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.委任年号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '委任年号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.委任年号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 委任年() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.委任年Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '委任年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.委任年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 委任月() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.委任月Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '委任月' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.委任月Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 委任日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.委任日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '委任日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.委任日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 申請郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.申請郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '申請郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.申請郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 申請住所() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.申請住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '申請住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.申請住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 申請氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.申請氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '申請氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.申請氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 申請電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.申請電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '申請電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.申請電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 委任住所() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.委任住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '委任住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.委任住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 委任氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.委任氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '委任氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.委任氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.患者郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '患者郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.患者郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者住所() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.患者住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '患者住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.患者住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.患者電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '患者電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.患者電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 代理人名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.代理人名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '代理人名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.代理人名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 代理人郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.代理人郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '代理人郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.代理人郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 代理人住所() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.代理人住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '代理人住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.代理人住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 機関ｺｰﾄﾞ() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.機関ｺｰﾄﾞColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '機関ｺｰﾄﾞ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.機関ｺｰﾄﾞColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術所名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.施術所名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '施術所名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.施術所名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術者名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.施術者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '施術者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.施術者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 登録記号番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.登録記号番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '登録記号番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.登録記号番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術者番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.施術者番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '施術者番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.施術者番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術所郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.施術所郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '施術所郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.施術所郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術所住所() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.施術所住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '施術所住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.施術所住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術所電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.施術所電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '施術所電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.施術所電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術所FAX番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.施術所FAX番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '施術所FAX番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.施術所FAX番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保健所登録区分() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.保健所登録区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '保健所登録区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.保健所登録区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 預金種別() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.預金種別Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '預金種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.預金種別Column) = value
            End Set
        End Property
        
    End Class
    
End Class
