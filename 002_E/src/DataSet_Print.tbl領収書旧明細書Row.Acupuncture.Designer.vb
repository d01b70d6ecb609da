Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl領収書旧明細書Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温罨単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.温罨単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '温罨単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.温罨単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温罨回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.温罨回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '温罨回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.温罨回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温罨金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.温罨金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '温罨金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.温罨金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温電単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.温電単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '温電単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.温電単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温電回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.温電回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '温電回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.温電回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温電金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.温電金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '温電金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.温電金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.変形徒手単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '変形徒手単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.変形徒手単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手肢数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.変形徒手肢数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '変形徒手肢数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.変形徒手肢数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.変形徒手回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '変形徒手回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.変形徒手回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.変形徒手金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '変形徒手金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.変形徒手金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 初検料FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.初検料FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '初検料FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.初検料FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 初検料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.初検料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '初検料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.初検料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.鍼単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '鍼単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.鍼単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.鍼回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '鍼回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.鍼回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.鍼金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '鍼金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.鍼金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 灸単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.灸単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '灸単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.灸単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 灸回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.灸回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '灸回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.灸回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 灸金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.灸金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '灸金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.灸金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼灸単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.鍼灸単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '鍼灸単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.鍼灸単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼灸回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.鍼灸回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '鍼灸回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.鍼灸回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼灸金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.鍼灸金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '鍼灸金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.鍼灸金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 電気鍼FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.電気鍼FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '電気鍼FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.電気鍼FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 電気温灸器FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.電気温灸器FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '電気温灸器FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.電気温灸器FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 電気光線器具FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.電気光線器具FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '電気光線器具FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.電気光線器具FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 電療単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.電療単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '電療単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.電療単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 電療回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.電療回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '電療回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.電療回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 電療金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書旧明細書.電療金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書旧明細書' にある列 '電療金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書旧明細書.電療金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術合計額Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書旧明細書.施術合計額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術合計額Null()
            Me(Me.tabletbl領収書旧明細書.施術合計額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is一部負担金Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書旧明細書.一部負担金Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set一部負担金Null()
            Me(Me.tabletbl領収書旧明細書.一部負担金Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is前回交付年号Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書旧明細書.前回交付年号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set前回交付年号Null()
            Me(Me.tabletbl領収書旧明細書.前回交付年号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is前回交付年Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書旧明細書.前回交付年Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set前回交付年Null()
            Me(Me.tabletbl領収書旧明細書.前回交付年Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is前回交付月Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書旧明細書.前回交付月Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set前回交付月Null()
            Me(Me.tabletbl領収書旧明細書.前回交付月Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術報告書交付料Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書旧明細書.施術報告書交付料Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術報告書交付料Null()
            Me(Me.tabletbl領収書旧明細書.施術報告書交付料Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療単価_までNull() As Boolean
            Return Me.IsNull(Me.tabletbl領収書旧明細書.往療単価_までColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療単価_までNull()
            Me(Me.tabletbl領収書旧明細書.往療単価_までColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療回数_までNull() As Boolean
            Return Me.IsNull(Me.tabletbl領収書旧明細書.往療回数_までColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療回数_までNull()
            Me(Me.tabletbl領収書旧明細書.往療回数_までColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療金額_までNull() As Boolean
            Return Me.IsNull(Me.tabletbl領収書旧明細書.往療金額_までColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療金額_までNull()
            Me(Me.tabletbl領収書旧明細書.往療金額_までColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療単価_超Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書旧明細書.往療単価_超Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療単価_超Null()
            Me(Me.tabletbl領収書旧明細書.往療単価_超Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is往療回数_超Null() As Boolean
            Return Me.IsNull(Me.tabletbl領収書旧明細書.往療回数_超Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set往療回数_超Null()
            Me(Me.tabletbl領収書旧明細書.往療回数_超Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
