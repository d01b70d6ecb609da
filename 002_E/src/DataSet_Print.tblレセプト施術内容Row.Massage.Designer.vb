Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblレセプト施術内容Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblレセプト施術内容 As tblレセプト施術内容DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料4金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.施術料4金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '施術料4金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.施術料4金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料0単価2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.施術料0単価2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '施術料0単価2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.施術料0単価2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料0回数2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.施術料0回数2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '施術料0回数2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.施術料0回数2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料0金額2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.施術料0金額2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '施術料0金額2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.施術料0金額2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料1単価2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.施術料1単価2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '施術料1単価2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.施術料1単価2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料1回数2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.施術料1回数2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '施術料1回数2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.施術料1回数2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料1金額2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.施術料1金額2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '施術料1金額2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.施術料1金額2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料2単価2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.施術料2単価2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '施術料2単価2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.施術料2単価2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料2回数2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.施術料2回数2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '施術料2回数2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.施術料2回数2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料2金額2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.施術料2金額2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '施術料2金額2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.施術料2金額2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料3単価2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.施術料3単価2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '施術料3単価2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.施術料3単価2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料3回数2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.施術料3回数2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '施術料3回数2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.施術料3回数2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料3金額2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.施術料3金額2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '施術料3金額2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.施術料3金額2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料4単価2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.施術料4単価2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '施術料4単価2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.施術料4単価2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料4回数2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.施術料4回数2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '施術料4回数2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.施術料4回数2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料4金額2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.施術料4金額2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '施術料4金額2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.施術料4金額2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マ部位数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.マ部位数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 'マ部位数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.マ部位数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マ部位数2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.マ部位数2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 'マ部位数2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.マ部位数2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マ単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.マ単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 'マ単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.マ単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マ回数躰幹() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.マ回数躰幹Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 'マ回数躰幹' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.マ回数躰幹Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マ回数右上肢() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.マ回数右上肢Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 'マ回数右上肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.マ回数右上肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マ回数左上肢() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.マ回数左上肢Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 'マ回数左上肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.マ回数左上肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マ回数右下肢() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.マ回数右下肢Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 'マ回数右下肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.マ回数右下肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マ回数左下肢() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.マ回数左下肢Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 'マ回数左下肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.マ回数左下肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マ金額躰幹() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.マ金額躰幹Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 'マ金額躰幹' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.マ金額躰幹Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マ金額右上肢() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.マ金額右上肢Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 'マ金額右上肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.マ金額右上肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マ金額左上肢() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.マ金額左上肢Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 'マ金額左上肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.マ金額左上肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マ金額右下肢() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.マ金額右下肢Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 'マ金額右下肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.マ金額右下肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マ金額左下肢() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.マ金額左下肢Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 'マ金額左下肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.マ金額左下肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手肢数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.変形徒手肢数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '変形徒手肢数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.変形徒手肢数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.変形徒手単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '変形徒手単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.変形徒手単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.変形徒手回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '変形徒手回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.変形徒手回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.変形徒手金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '変形徒手金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.変形徒手金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.変単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '変単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.変単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手回数右上肢() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.変形徒手回数右上肢Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '変形徒手回数右上肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.変形徒手回数右上肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手回数左上肢() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト施術内容.変形徒手回数左上肢Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト施術内容' にある列 '変形徒手回数左上肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト施術内容.変形徒手回数左上肢Column) = value
            End Set
        End Property
        
    End Class
    
End Class
