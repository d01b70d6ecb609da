Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblレセプト患者Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 生年月日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.生年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '生年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.生年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 続柄名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.続柄名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '続柄名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.続柄名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 世帯主でない本人() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.世帯主でない本人Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '世帯主でない本人' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.世帯主でない本人Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保険種別ｺｰﾄﾞ() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.保険種別ｺｰﾄﾞColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '保険種別ｺｰﾄﾞ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.保険種別ｺｰﾄﾞColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保険種別() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.保険種別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '保険種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.保険種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保険略名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.保険略名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '保険略名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.保険略名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 法定FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.法定FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '法定FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.法定FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 負担割合() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.負担割合Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '負担割合' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.負担割合Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者_家族() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.被保険者_家族Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '被保険者_家族' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.被保険者_家族Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 本人_家族_高齢() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.本人_家族_高齢Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '本人_家族_高齢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.本人_家族_高齢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療理由() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.往療理由Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '往療理由' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.往療理由Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保険者番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.保険者番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '保険者番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.保険者番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保険者名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.保険者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '保険者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.保険者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _保険者名_空白_() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者._保険者名_空白_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '保険者名（空白）' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者._保険者名_空白_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保険者所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.保険者所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '保険者所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.保険者所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者証記号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.被保険者証記号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '被保険者証記号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.被保険者証記号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者証番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.被保険者証番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '被保険者証番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.被保険者証番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.被保険者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '被保険者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.被保険者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者ﾌﾘｶﾞﾅ() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.被保険者ﾌﾘｶﾞﾅColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '被保険者ﾌﾘｶﾞﾅ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.被保険者ﾌﾘｶﾞﾅColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者生年月日_年号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.被保険者生年月日_年号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '被保険者生年月日_年号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.被保険者生年月日_年号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者生年月日_年号名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.被保険者生年月日_年号名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '被保険者生年月日_年号名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.被保険者生年月日_年号名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者生年月日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.被保険者生年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '被保険者生年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.被保険者生年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者性別() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.被保険者性別Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '被保険者性別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.被保険者性別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.被保険者郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '被保険者郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.被保険者郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者住所() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.被保険者住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '被保険者住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.被保険者住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者住所ﾌﾘｶﾞﾅ() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.被保険者住所ﾌﾘｶﾞﾅColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '被保険者住所ﾌﾘｶﾞﾅ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.被保険者住所ﾌﾘｶﾞﾅColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.被保険者電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '被保険者電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.被保険者電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 事業所の名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.事業所の名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '事業所の名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.事業所の名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 事業所の所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.事業所の所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '事業所の所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.事業所の所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 資格取得年月日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.資格取得年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '資格取得年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.資格取得年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福種別() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.まる福種別Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 'まる福種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.まる福種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福種別名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.まる福種別名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 'まる福種別名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.まる福種別名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福自己負担() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.まる福自己負担Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 'まる福自己負担' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.まる福自己負担Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福自己負担額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.まる福自己負担額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 'まる福自己負担額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.まる福自己負担額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福償還払FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.まる福償還払FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 'まる福償還払FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.まる福償還払FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福公費負担者番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.まる福公費負担者番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 'まる福公費負担者番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.まる福公費負担者番号Column) = value
            End Set
        End Property
        
    End Class
    
End Class
