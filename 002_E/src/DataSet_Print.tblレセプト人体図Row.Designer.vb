Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblレセプト施術日Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_23Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術日._23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_23Null()
            Me(Me.tabletblレセプト施術日._23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_24Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術日._24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_24Null()
            Me(Me.tabletblレセプト施術日._24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_25Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術日._25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_25Null()
            Me(Me.tabletblレセプト施術日._25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_26Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術日._26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_26Null()
            Me(Me.tabletblレセプト施術日._26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_27Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術日._27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_27Null()
            Me(Me.tabletblレセプト施術日._27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_28Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術日._28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_28Null()
            Me(Me.tabletblレセプト施術日._28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_29Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術日._29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_29Null()
            Me(Me.tabletblレセプト施術日._29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_30Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術日._30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_30Null()
            Me(Me.tabletblレセプト施術日._30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_31Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術日._31Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_31Null()
            Me(Me.tabletblレセプト施術日._31Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblレセプト人体図Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblレセプト人体図 As tblレセプト人体図DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblレセプト人体図 = CType(Me.Table,tblレセプト人体図DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者ID() As String
            Get
                Return CType(Me(Me.tabletblレセプト人体図.患者IDColumn),String)
            End Get
            Set
                Me(Me.tabletblレセプト人体図.患者IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前右腕() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.前右腕Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '前右腕' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.前右腕Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前右足() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.前右足Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '前右足' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.前右足Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前体幹() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.前体幹Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '前体幹' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.前体幹Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前左腕() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.前左腕Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '前左腕' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.前左腕Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前左足() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.前左足Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '前左足' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.前左足Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後右肩() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後右肩Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後右肩' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後右肩Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後右腕() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後右腕Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後右腕' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後右腕Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後右足() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後右足Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後右足' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後右足Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後首() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後首Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後首' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後首Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後体幹() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後体幹Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後体幹' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後体幹Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後腰() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後腰Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後腰' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後腰Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後左肩() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後左肩Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後左肩' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後左肩Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後左腕() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後左腕Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後左腕' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後左腕Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後左足() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後左足Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後左足' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後左足Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術部位() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.施術部位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '施術部位' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.施術部位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前右腕2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.前右腕2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '前右腕2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.前右腕2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前右足2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.前右足2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '前右足2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.前右足2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前体幹2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.前体幹2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '前体幹2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.前体幹2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前左腕2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.前左腕2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '前左腕2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.前左腕2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前左足2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.前左足2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '前左足2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.前左足2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後右肩2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後右肩2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後右肩2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後右肩2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後右腕2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後右腕2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後右腕2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後右腕2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後右足2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後右足2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後右足2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後右足2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後首2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後首2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後首2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後首2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後体幹2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後体幹2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後体幹2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後体幹2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後腰2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後腰2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後腰2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後腰2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後左肩2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後左肩2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後左肩2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後左肩2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後左腕2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後左腕2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後左腕2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後左腕2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 後左足2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト人体図.後左足2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト人体図' にある列 '後左足2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト人体図.後左足2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
