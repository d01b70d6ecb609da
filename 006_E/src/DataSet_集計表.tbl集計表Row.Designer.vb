Option Strict Off
Option Explicit On

Partial Public Class DataSet_集計表
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl集計表Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福受給者番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.まる福受給者番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 'まる福受給者番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.まる福受給者番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福自己負担() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.まる福自己負担Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 'まる福自己負担' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.まる福自己負担Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福自己負担額() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.まる福自己負担額Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 'まる福自己負担額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.まる福自己負担額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保険者番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.保険者番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '保険者番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.保険者番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保険者名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.保険者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '保険者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.保険者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者証記号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.被保険者証記号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '被保険者証記号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.被保険者証記号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者証番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.被保険者証番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '被保険者証番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.被保険者証番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.被保険者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '被保険者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.被保険者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 家族名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.家族名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '家族名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.家族名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 転帰() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.転帰Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '転帰' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.転帰Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 初療年月日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.初療年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '初療年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.初療年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾏｯｻｰｼﾞ部位数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.ﾏｯｻｰｼﾞ部位数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 'ﾏｯｻｰｼﾞ部位数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.ﾏｯｻｰｼﾞ部位数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾏｯｻｰｼﾞ部位数2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.ﾏｯｻｰｼﾞ部位数2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 'ﾏｯｻｰｼﾞ部位数2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.ﾏｯｻｰｼﾞ部位数2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手肢数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.変形徒手肢数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '変形徒手肢数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.変形徒手肢数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼灸施術内容() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.鍼灸施術内容Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '鍼灸施術内容' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.鍼灸施術内容Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温罨法等() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.温罨法等Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '温罨法等' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.温罨法等Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _鍼灸_電気針_() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表._鍼灸_電気針_Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '鍼灸（電気針）' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表._鍼灸_電気針_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _鍼灸_電気温灸器_() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表._鍼灸_電気温灸器_Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '鍼灸（電気温灸器）' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表._鍼灸_電気温灸器_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _鍼灸_電気光線器具_() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表._鍼灸_電気光線器具_Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '鍼灸（電気光線器具）' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表._鍼灸_電気光線器具_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療種別() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.往療種別Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '往療種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.往療種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 訪問区分() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.訪問区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '訪問区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.訪問区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保険種別_料金FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.保険種別_料金FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '保険種別_料金FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.保険種別_料金FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保険種別_料金端数処理() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.保険種別_料金端数処理Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '保険種別_料金端数処理' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.保険種別_料金端数処理Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 請求先番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.請求先番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '請求先番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.請求先番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 請求先名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.請求先名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '請求先名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.請求先名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術所距離() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.施術所距離Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '施術所距離' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.施術所距離Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術所特別地域FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.施術所特別地域FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '施術所特別地域FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.施術所特別地域FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 県番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.県番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '県番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.県番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 返戻FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.返戻FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '返戻FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.返戻FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 初療FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.初療FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '初療FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.初療FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 請求回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.請求回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '請求回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.請求回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術日数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.施術日数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '施術日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.施術日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療日数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.往療日数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '往療日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.往療日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.施術金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '施術金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.施術金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.往療金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '往療金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.往療金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 特別地域回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.特別地域回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '特別地域回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.特別地域回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 特別地域金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.特別地域金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '特別地域金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.特別地域金額Column) = value
            End Set
        End Property
        
    End Class
    
End Class
