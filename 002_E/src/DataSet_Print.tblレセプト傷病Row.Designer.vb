Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblレセプト患者Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set要介護度Null()
            Me(Me.tabletblレセプト患者.要介護度Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術終了FLGNull() As Boolean
            Return Me.IsNull(Me.tabletblレセプト患者.施術終了FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術終了FLGNull()
            Me(Me.tabletblレセプト患者.施術終了FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is会社名1Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト患者.会社名1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set会社名1Null()
            Me(Me.tabletblレセプト患者.会社名1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is会社名2Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト患者.会社名2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set会社名2Null()
            Me(Me.tabletblレセプト患者.会社名2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is印刷順Null() As Boolean
            Return Me.IsNull(Me.tabletblレセプト患者.印刷順Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set印刷順Null()
            Me(Me.tabletblレセプト患者.印刷順Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblレセプト傷病Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblレセプト傷病 As tblレセプト傷病DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblレセプト傷病 = CType(Me.Table,tblレセプト傷病DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者ID() As String
            Get
                Return CType(Me(Me.tabletblレセプト傷病.患者IDColumn),String)
            End Get
            Set
                Me(Me.tabletblレセプト傷病.患者IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 傷病名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.傷病名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '傷病名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.傷病名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 傷病種別1() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.傷病種別1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '傷病種別1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.傷病種別1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 傷病種別2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.傷病種別2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '傷病種別2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.傷病種別2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 傷病種別3() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.傷病種別3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '傷病種別3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.傷病種別3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 傷病種別4() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.傷病種別4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '傷病種別4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.傷病種別4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 傷病種別5() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.傷病種別5Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '傷病種別5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.傷病種別5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 傷病種別6() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.傷病種別6Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '傷病種別6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.傷病種別6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 傷病種別7() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.傷病種別7Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '傷病種別7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.傷病種別7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 傷病種別名7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.傷病種別名7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '傷病種別名7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.傷病種別名7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 主要症状() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.主要症状Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '主要症状' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.主要症状Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 業務上外第三者() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.業務上外第三者Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '業務上外第三者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.業務上外第三者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 業務上その他() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.業務上その他Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '業務上その他' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.業務上その他Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発病の原因及びその経過() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.発病の原因及びその経過Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '発病の原因及びその経過' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.発病の原因及びその経過Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾚｾﾌﾟﾄ摘要() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.ﾚｾﾌﾟﾄ摘要Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 'ﾚｾﾌﾟﾄ摘要' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.ﾚｾﾌﾟﾄ摘要Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾚｾﾌﾟﾄ摘要_まる福() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.ﾚｾﾌﾟﾄ摘要_まる福Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 'ﾚｾﾌﾟﾄ摘要_まる福' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.ﾚｾﾌﾟﾄ摘要_まる福Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 従事施術者() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.従事施術者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '従事施術者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.従事施術者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 既往症() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.既往症Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '既往症' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.既往症Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 症状() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.症状Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '症状' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.症状Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 経過等1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.経過等1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '経過等1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.経過等1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 経過等2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.経過等2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '経過等2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.経過等2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術録備考() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.施術録備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '施術録備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.施術録備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術経過所見() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.施術経過所見Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '施術経過所見' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.施術経過所見Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発病年号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.発病年号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '発病年号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.発病年号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発病年() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.発病年Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '発病年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.発病年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発病月() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.発病月Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '発病月' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.発病月Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発病日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.発病日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '発病日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.発病日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 初療年月日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.初療年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '初療年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.初療年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 初療年号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.初療年号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '初療年号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.初療年号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 初療年() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.初療年Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '初療年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.初療年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 初療月() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.初療月Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '初療月' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.初療月Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 初療日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.初療日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '初療日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.初療日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 転帰() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト傷病.転帰Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト傷病' にある列 '転帰' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト傷病.転帰Column) = value
            End Set
        End Property
        
    End Class
    
End Class
