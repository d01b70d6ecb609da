Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblレセプト施術内容Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手回数右下肢() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.変形徒手回数右下肢Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '変形徒手回数右下肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.変形徒手回数右下肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手回数左下肢() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.変形徒手回数左下肢Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '変形徒手回数左下肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.変形徒手回数左下肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手金額右上肢() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.変形徒手金額右上肢Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '変形徒手金額右上肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.変形徒手金額右上肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手金額左上肢() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.変形徒手金額左上肢Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '変形徒手金額左上肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.変形徒手金額左上肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手金額右下肢() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.変形徒手金額右下肢Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '変形徒手金額右下肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.変形徒手金額右下肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手金額左下肢() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.変形徒手金額左下肢Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '変形徒手金額左下肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.変形徒手金額左下肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温罨単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.温罨単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '温罨単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.温罨単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温罨回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.温罨回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '温罨回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.温罨回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温罨金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.温罨金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '温罨金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.温罨金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温電単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.温電単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '温電単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.温電単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温電回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.温電回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '温電回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.温電回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温電金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.温電金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '温電金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.温電金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.鍼単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '鍼単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.鍼単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.鍼回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '鍼回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.鍼回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.鍼金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '鍼金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.鍼金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 灸単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.灸単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '灸単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.灸単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 灸回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.灸回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '灸回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.灸回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 灸金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.灸金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '灸金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.灸金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼灸単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.鍼灸単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '鍼灸単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.鍼灸単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼灸回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.鍼灸回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '鍼灸回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.鍼灸回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 鍼灸金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.鍼灸金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '鍼灸金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.鍼灸金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 電気鍼FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.電気鍼FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '電気鍼FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.電気鍼FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 電気温灸器FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.電気温灸器FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '電気温灸器FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.電気温灸器FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 電気光線器具FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.電気光線器具FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '電気光線器具FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.電気光線器具FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 電療単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.電療単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '電療単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.電療単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 電療回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.電療回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '電療回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.電療回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 電療金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.電療金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '電療金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.電療金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is初検料FLGNull() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術内容.初検料FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set初検料FLGNull()
            Me(Me.tabletblレセプト施術内容.初検料FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is初検料Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術内容.初検料Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set初検料Null()
            Me(Me.tabletblレセプト施術内容.初検料Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術料0単価Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術内容.施術料0単価Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術料0単価Null()
            Me(Me.tabletblレセプト施術内容.施術料0単価Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術料0回数Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術内容.施術料0回数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術料0回数Null()
            Me(Me.tabletblレセプト施術内容.施術料0回数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術料0金額Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術内容.施術料0金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術料0金額Null()
            Me(Me.tabletblレセプト施術内容.施術料0金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術料1単価Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術内容.施術料1単価Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術料1単価Null()
            Me(Me.tabletblレセプト施術内容.施術料1単価Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術料1回数Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術内容.施術料1回数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術料1回数Null()
            Me(Me.tabletblレセプト施術内容.施術料1回数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術料1金額Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術内容.施術料1金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術料1金額Null()
            Me(Me.tabletblレセプト施術内容.施術料1金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術料2単価Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術内容.施術料2単価Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術料2単価Null()
            Me(Me.tabletblレセプト施術内容.施術料2単価Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術料2回数Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術内容.施術料2回数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術料2回数Null()
            Me(Me.tabletblレセプト施術内容.施術料2回数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術料2金額Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト施術内容.施術料2金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術料2金額Null()
            Me(Me.tabletblレセプト施術内容.施術料2金額Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
