Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl施術往療明細Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl施術往療明細 As tbl施術往療明細DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日6() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日8() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日9() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日10() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日11() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日12() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日13() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日14() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日15() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日16() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日17() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日18() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日19() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日20() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日21() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日22() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日23() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日24() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日25() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日26() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日27() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日28() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日29() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日29' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日30() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日31() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl施術往療明細.日31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl施術往療明細' にある列 '日31' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl施術往療明細.日31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is前患家名Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術往療明細.前患家名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set前患家名Null()
            Me(Me.tabletbl施術往療明細.前患家名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is住所Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術往療明細.住所Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set住所Null()
            Me(Me.tabletbl施術往療明細.住所Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is距離Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術往療明細.距離Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set距離Null()
            Me(Me.tabletbl施術往療明細.距離Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is日1Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術往療明細.日1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set日1Null()
            Me(Me.tabletbl施術往療明細.日1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is日2Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術往療明細.日2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set日2Null()
            Me(Me.tabletbl施術往療明細.日2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is日3Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術往療明細.日3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set日3Null()
            Me(Me.tabletbl施術往療明細.日3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is日4Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術往療明細.日4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set日4Null()
            Me(Me.tabletbl施術往療明細.日4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is日5Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術往療明細.日5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set日5Null()
            Me(Me.tabletbl施術往療明細.日5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is日6Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術往療明細.日6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set日6Null()
            Me(Me.tabletbl施術往療明細.日6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is日7Null() As Boolean
            Return Me.IsNull(Me.tabletbl施術往療明細.日7Column)
        End Function
        
    End Class
    
End Class
