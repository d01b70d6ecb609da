Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblレセプト旧往療Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療回数_加算5Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療回数_加算5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療回数_加算5Null()
            Me(Me.tabletblレセプト旧往療.往療回数_加算5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療距離_加算6Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療距離_加算6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療距離_加算6Null()
            Me(Me.tabletblレセプト旧往療.往療距離_加算6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療回数_加算6Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療回数_加算6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療回数_加算6Null()
            Me(Me.tabletblレセプト旧往療.往療回数_加算6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療距離_加算7Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療距離_加算7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療距離_加算7Null()
            Me(Me.tabletblレセプト旧往療.往療距離_加算7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療回数_加算7Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療回数_加算7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療回数_加算7Null()
            Me(Me.tabletblレセプト旧往療.往療回数_加算7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療日1Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療日1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療日1Null()
            Me(Me.tabletblレセプト旧往療.往療日1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療日2Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療日2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療日2Null()
            Me(Me.tabletblレセプト旧往療.往療日2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療日3Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療日3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療日3Null()
            Me(Me.tabletblレセプト旧往療.往療日3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療日4Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療日4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療日4Null()
            Me(Me.tabletblレセプト旧往療.往療日4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療日5Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療日5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療日5Null()
            Me(Me.tabletblレセプト旧往療.往療日5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療日6Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療日6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療日6Null()
            Me(Me.tabletblレセプト旧往療.往療日6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療日7Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト旧往療.往療日7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療日7Null()
            Me(Me.tabletblレセプト旧往療.往療日7Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl領収書旧明細書Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl領収書旧明細書 As tbl領収書旧明細書DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl領収書旧明細書 = CType(Me.Table,tbl領収書旧明細書DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者ID() As String
            Get
                Return CType(Me(Me.tabletbl領収書旧明細書.患者IDColumn),String)
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.患者IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術合計額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.施術合計額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '施術合計額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.施術合計額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 一部負担金() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.一部負担金Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '一部負担金' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.一部負担金Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前回交付年号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.前回交付年号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '前回交付年号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.前回交付年号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前回交付年() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.前回交付年Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '前回交付年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.前回交付年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前回交付月() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.前回交付月Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '前回交付月' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.前回交付月Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術報告書交付料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.施術報告書交付料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '施術報告書交付料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.施術報告書交付料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療単価_まで() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.往療単価_までColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '往療単価_まで' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.往療単価_までColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療回数_まで() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.往療回数_までColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '往療回数_まで' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.往療回数_までColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療金額_まで() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.往療金額_までColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '往療金額_まで' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.往療金額_までColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療単価_超() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.往療単価_超Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '往療単価_超' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.往療単価_超Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療回数_超() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.往療回数_超Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '往療回数_超' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.往療回数_超Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療金額_超() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.往療金額_超Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '往療金額_超' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.往療金額_超Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾏｯｻｰｼﾞ単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 'ﾏｯｻｰｼﾞ単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾏｯｻｰｼﾞ回数躰幹() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ回数躰幹Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 'ﾏｯｻｰｼﾞ回数躰幹' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ回数躰幹Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾏｯｻｰｼﾞ回数右上肢() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ回数右上肢Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 'ﾏｯｻｰｼﾞ回数右上肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ回数右上肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾏｯｻｰｼﾞ回数左上肢() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ回数左上肢Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 'ﾏｯｻｰｼﾞ回数左上肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ回数左上肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾏｯｻｰｼﾞ回数右下肢() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ回数右下肢Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 'ﾏｯｻｰｼﾞ回数右下肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ回数右下肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾏｯｻｰｼﾞ回数左下肢() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ回数左下肢Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 'ﾏｯｻｰｼﾞ回数左下肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ回数左下肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾏｯｻｰｼﾞ金額躰幹() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ金額躰幹Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 'ﾏｯｻｰｼﾞ金額躰幹' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ金額躰幹Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾏｯｻｰｼﾞ金額右上肢() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ金額右上肢Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 'ﾏｯｻｰｼﾞ金額右上肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ金額右上肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾏｯｻｰｼﾞ金額左上肢() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ金額左上肢Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 'ﾏｯｻｰｼﾞ金額左上肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ金額左上肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾏｯｻｰｼﾞ金額右下肢() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ金額右下肢Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 'ﾏｯｻｰｼﾞ金額右下肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ金額右下肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾏｯｻｰｼﾞ金額左下肢() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ金額左下肢Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 'ﾏｯｻｰｼﾞ金額左下肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.ﾏｯｻｰｼﾞ金額左下肢Column) = value
            End Set
        End Property
        
    End Class
    
End Class
