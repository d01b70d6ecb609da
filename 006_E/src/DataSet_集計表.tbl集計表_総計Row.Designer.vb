Option Strict Off
Option Explicit On

Partial Public Class DataSet_集計表
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl集計表_総計Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl集計表_総計 As tbl集計表_総計DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.変形徒手金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '変形徒手金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.変形徒手金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温罨回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.温罨回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '温罨回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.温罨回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温罨金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.温罨金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '温罨金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.温罨金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温電回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.温電回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '温電回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.温電回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温電金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.温電金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '温電金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.温電金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼初回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.鍼初回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '鍼初回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.鍼初回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼初金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.鍼初金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '鍼初金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.鍼初金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.鍼回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '鍼回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.鍼回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.鍼金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '鍼金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.鍼金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 灸初回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.灸初回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '灸初回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.灸初回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 灸初金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.灸初金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '灸初金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.灸初金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 灸回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.灸回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '灸回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.灸回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 灸金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.灸金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '灸金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.灸金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼灸初回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.鍼灸初回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '鍼灸初回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.鍼灸初回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼灸初金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.鍼灸初金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '鍼灸初金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.鍼灸初金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼灸回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.鍼灸回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '鍼灸回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.鍼灸回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼灸金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.鍼灸金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '鍼灸金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.鍼灸金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 電療回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.電療回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '電療回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.電療回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 電療金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.電療金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '電療金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.電療金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労災_ﾏｯｻｰｼﾞ回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.労災_ﾏｯｻｰｼﾞ回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '労災_ﾏｯｻｰｼﾞ回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.労災_ﾏｯｻｰｼﾞ回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労災_ﾏｯｻｰｼﾞ金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.労災_ﾏｯｻｰｼﾞ金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '労災_ﾏｯｻｰｼﾞ金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.労災_ﾏｯｻｰｼﾞ金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労災_変形徒手単価() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.労災_変形徒手単価Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '労災_変形徒手単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.労災_変形徒手単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労災_変形徒手金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.労災_変形徒手金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '労災_変形徒手金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.労災_変形徒手金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労災_温罨回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.労災_温罨回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '労災_温罨回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.労災_温罨回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労災_温罨金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.労災_温罨金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '労災_温罨金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.労災_温罨金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労災_温電回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.労災_温電回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '労災_温電回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.労災_温電回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労災_温電金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.労災_温電金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '労災_温電金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.労災_温電金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労災_鍼初回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.労災_鍼初回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '労災_鍼初回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.労災_鍼初回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労災_鍼初金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.労災_鍼初金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '労災_鍼初金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.労災_鍼初金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労災_鍼回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.労災_鍼回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '労災_鍼回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.労災_鍼回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労災_鍼金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.労災_鍼金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '労災_鍼金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.労災_鍼金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労災_灸初回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.労災_灸初回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '労災_灸初回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.労災_灸初回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労災_灸初金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.労災_灸初金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '労災_灸初金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.労災_灸初金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労災_灸回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.労災_灸回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '労災_灸回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.労災_灸回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労災_灸金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.労災_灸金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '労災_灸金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.労災_灸金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 労災_鍼灸初回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_総計.労災_鍼灸初回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_総計' にある列 '労災_鍼灸初回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_総計.労災_鍼灸初回数Column) = value
            End Set
        End Property
        
    End Class
    
End Class
