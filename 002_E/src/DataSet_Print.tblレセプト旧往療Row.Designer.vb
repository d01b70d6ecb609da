Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblレセプト施術Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblレセプト施術 As tblレセプト施術DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set領収日_年号Null()
            Me(Me.tabletblレセプト施術.領収日_年号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is領収日_年Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術.領収日_年Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set領収日_年Null()
            Me(Me.tabletblレセプト施術.領収日_年Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is領収日_月Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術.領収日_月Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set領収日_月Null()
            Me(Me.tabletblレセプト施術.領収日_月Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is領収日_日Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術.領収日_日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set領収日_日Null()
            Me(Me.tabletblレセプト施術.領収日_日Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblレセプト旧往療Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblレセプト旧往療 As tblレセプト旧往療DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblレセプト旧往療 = CType(Me.Table,tblレセプト旧往療DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者ID() As String
            Get
                Return CType(Me(Me.tabletblレセプト旧往療.患者IDColumn),String)
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.患者IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療距離_基準() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療距離_基準Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療距離_基準' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療距離_基準Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療回数_基準() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療回数_基準Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療回数_基準' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療回数_基準Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療距離_加算1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療距離_加算1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療距離_加算1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療距離_加算1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療回数_加算1() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療回数_加算1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療回数_加算1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療回数_加算1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療距離_加算2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療距離_加算2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療距離_加算2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療距離_加算2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療回数_加算2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療回数_加算2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療回数_加算2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療回数_加算2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療距離_加算3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療距離_加算3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療距離_加算3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療距離_加算3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療回数_加算3() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療回数_加算3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療回数_加算3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療回数_加算3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療距離_加算4() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療距離_加算4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療距離_加算4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療距離_加算4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療回数_加算4() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療回数_加算4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療回数_加算4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療回数_加算4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療距離_加算5() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療距離_加算5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療距離_加算5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療距離_加算5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療回数_加算5() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療回数_加算5Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療回数_加算5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療回数_加算5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療距離_加算6() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療距離_加算6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療距離_加算6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療距離_加算6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療回数_加算6() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療回数_加算6Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療回数_加算6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療回数_加算6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療距離_加算7() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療距離_加算7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療距離_加算7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療距離_加算7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療回数_加算7() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療回数_加算7Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療回数_加算7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療回数_加算7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療日1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療日1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療日1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療日1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療日2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療日2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療日2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療日2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療日3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療日3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療日3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療日3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療日4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療日4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療日4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療日4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療日5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療日5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療日5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療日5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療日6() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療日6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療日6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療日6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療日7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト旧往療.往療日7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト旧往療' にある列 '往療日7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト旧往療.往療日7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療距離_基準Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療距離_基準Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療距離_基準Null()
            Me(Me.tabletblレセプト旧往療.往療距離_基準Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療回数_基準Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療回数_基準Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療回数_基準Null()
            Me(Me.tabletblレセプト旧往療.往療回数_基準Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療距離_加算1Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療距離_加算1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療距離_加算1Null()
            Me(Me.tabletblレセプト旧往療.往療距離_加算1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療回数_加算1Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療回数_加算1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療回数_加算1Null()
            Me(Me.tabletblレセプト旧往療.往療回数_加算1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療距離_加算2Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療距離_加算2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療距離_加算2Null()
            Me(Me.tabletblレセプト旧往療.往療距離_加算2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療回数_加算2Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療回数_加算2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療回数_加算2Null()
            Me(Me.tabletblレセプト旧往療.往療回数_加算2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療距離_加算3Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療距離_加算3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療距離_加算3Null()
            Me(Me.tabletblレセプト旧往療.往療距離_加算3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療回数_加算3Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療回数_加算3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療回数_加算3Null()
            Me(Me.tabletblレセプト旧往療.往療回数_加算3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療距離_加算4Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療距離_加算4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療距離_加算4Null()
            Me(Me.tabletblレセプト旧往療.往療距離_加算4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療回数_加算4Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療回数_加算4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療回数_加算4Null()
            Me(Me.tabletblレセプト旧往療.往療回数_加算4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療距離_加算5Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療距離_加算5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療距離_加算5Null()
            Me(Me.tabletblレセプト旧往療.往療距離_加算5Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
