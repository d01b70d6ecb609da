Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl状態記入書Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl状態記入書 As tbl状態記入書DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is頻回月2Null() As Boolean
            Return Me.IsNull(Me.tabletbl状態記入書.頻回月2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set頻回月2Null()
            Me(Me.tabletbl状態記入書.頻回月2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is頻回年号3Null() As Boolean
            Return Me.IsNull(Me.tabletbl状態記入書.頻回年号3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set頻回年号3Null()
            Me(Me.tabletbl状態記入書.頻回年号3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is頻回年3Null() As Boolean
            Return Me.IsNull(Me.tabletbl状態記入書.頻回年3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set頻回年3Null()
            Me(Me.tabletbl状態記入書.頻回年3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is頻回月3Null() As Boolean
            Return Me.IsNull(Me.tabletbl状態記入書.頻回月3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set頻回月3Null()
            Me(Me.tabletbl状態記入書.頻回月3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is頻回年号4Null() As Boolean
            Return Me.IsNull(Me.tabletbl状態記入書.頻回年号4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set頻回年号4Null()
            Me(Me.tabletbl状態記入書.頻回年号4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is頻回年4Null() As Boolean
            Return Me.IsNull(Me.tabletbl状態記入書.頻回年4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set頻回年4Null()
            Me(Me.tabletbl状態記入書.頻回年4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is頻回月4Null() As Boolean
            Return Me.IsNull(Me.tabletbl状態記入書.頻回月4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set頻回月4Null()
            Me(Me.tabletbl状態記入書.頻回月4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is頻回年号5Null() As Boolean
            Return Me.IsNull(Me.tabletbl状態記入書.頻回年号5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set頻回年号5Null()
            Me(Me.tabletbl状態記入書.頻回年号5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is頻回年5Null() As Boolean
            Return Me.IsNull(Me.tabletbl状態記入書.頻回年5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set頻回年5Null()
            Me(Me.tabletbl状態記入書.頻回年5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is頻回月5Null() As Boolean
            Return Me.IsNull(Me.tabletbl状態記入書.頻回月5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set頻回月5Null()
            Me(Me.tabletbl状態記入書.頻回月5Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl領収書明細書Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl領収書明細書 As tbl領収書明細書DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl領収書明細書 = CType(Me.Table,tbl領収書明細書DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者ID() As String
            Get
                Return CType(Me(Me.tabletbl領収書明細書.患者IDColumn),String)
            End Get
            Set
                Me(Me.tabletbl領収書明細書.患者IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術合計額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.施術合計額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '施術合計額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.施術合計額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 一部負担金() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.一部負担金Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '一部負担金' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.一部負担金Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前回交付年号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.前回交付年号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '前回交付年号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.前回交付年号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前回交付年() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.前回交付年Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '前回交付年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.前回交付年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前回交付月() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.前回交付月Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '前回交付月' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.前回交付月Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術報告書交付料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.施術報告書交付料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '施術報告書交付料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.施術報告書交付料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 特別地域加算回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.特別地域加算回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '特別地域加算回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.特別地域加算回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 特別地域加算金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.特別地域加算金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '特別地域加算金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.特別地域加算金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.往療回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '往療回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.往療回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.往療金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '往療金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.往療金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料0回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.施術料0回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '施術料0回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.施術料0回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料0金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.施術料0金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '施術料0金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.施術料0金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料1回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.施術料1回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '施術料1回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.施術料1回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料1金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.施術料1金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '施術料1金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.施術料1金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料2回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.施術料2回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '施術料2回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.施術料2回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料2金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.施術料2金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '施術料2金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.施術料2金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料3回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.施術料3回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '施術料3回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.施術料3回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料3金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.施術料3金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '施術料3金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.施術料3金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料4回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.施術料4回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '施術料4回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.施術料4回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術料4金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.施術料4金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '施術料4金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.施術料4金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温罨回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.温罨回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '温罨回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.温罨回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温罨金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.温罨金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '温罨金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.温罨金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温電回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.温電回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '温電回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.温電回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 温電金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.温電金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '温電金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.温電金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.変形徒手回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '変形徒手回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.変形徒手回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変形徒手金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.変形徒手金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '変形徒手金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.変形徒手金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 初検料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl領収書明細書.初検料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl領収書明細書' にある列 '初検料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl領収書明細書.初検料Column) = value
            End Set
        End Property
        
    End Class
    
End Class
