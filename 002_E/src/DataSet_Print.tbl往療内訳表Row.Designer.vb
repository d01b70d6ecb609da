Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblデータ入力用シートRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblデータ入力用シート As tblデータ入力用シートDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_24Null() As Boolean
            Return Me.IsNull(Me.tabletblデータ入力用シート._24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_24Null()
            Me(Me.tabletblデータ入力用シート._24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_25Null() As Boolean
            Return Me.IsNull(Me.tabletblデータ入力用シート._25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_25Null()
            Me(Me.tabletblデータ入力用シート._25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_26Null() As Boolean
            Return Me.IsNull(Me.tabletblデータ入力用シート._26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_26Null()
            Me(Me.tabletblデータ入力用シート._26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_27Null() As Boolean
            Return Me.IsNull(Me.tabletblデータ入力用シート._27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_27Null()
            Me(Me.tabletblデータ入力用シート._27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_28Null() As Boolean
            Return Me.IsNull(Me.tabletblデータ入力用シート._28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_28Null()
            Me(Me.tabletblデータ入力用シート._28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_29Null() As Boolean
            Return Me.IsNull(Me.tabletblデータ入力用シート._29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_29Null()
            Me(Me.tabletblデータ入力用シート._29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_30Null() As Boolean
            Return Me.IsNull(Me.tabletblデータ入力用シート._30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_30Null()
            Me(Me.tabletblデータ入力用シート._30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_31Null() As Boolean
            Return Me.IsNull(Me.tabletblデータ入力用シート._31Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_31Null()
            Me(Me.tabletblデータ入力用シート._31Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_32Null() As Boolean
            Return Me.IsNull(Me.tabletblデータ入力用シート._32Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_32Null()
            Me(Me.tabletblデータ入力用シート._32Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_33Null() As Boolean
            Return Me.IsNull(Me.tabletblデータ入力用シート._33Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_33Null()
            Me(Me.tabletblデータ入力用シート._33Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_34Null() As Boolean
            Return Me.IsNull(Me.tabletblデータ入力用シート._34Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_34Null()
            Me(Me.tabletblデータ入力用シート._34Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_35Null() As Boolean
            Return Me.IsNull(Me.tabletblデータ入力用シート._35Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_35Null()
            Me(Me.tabletblデータ入力用シート._35Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_36Null() As Boolean
            Return Me.IsNull(Me.tabletblデータ入力用シート._36Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_36Null()
            Me(Me.tabletblデータ入力用シート._36Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_37Null() As Boolean
            Return Me.IsNull(Me.tabletblデータ入力用シート._37Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_37Null()
            Me(Me.tabletblデータ入力用シート._37Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblデータ入力用シート往療Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblデータ入力用シート往療 As tblデータ入力用シート往療DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblデータ入力用シート往療 = CType(Me.Table,tblデータ入力用シート往療DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者ID() As String
            Get
                Return CType(Me(Me.tabletblデータ入力用シート往療.患者IDColumn),String)
            End Get
            Set
                Me(Me.tabletblデータ入力用シート往療.患者IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 行() As Short
            Get
                Return CType(Me(Me.tabletblデータ入力用シート往療.行Column),Short)
            End Get
            Set
                Me(Me.tabletblデータ入力用シート往療.行Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 前患家名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblデータ入力用シート往療.前患家名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblデータ入力用シート往療' にある列 '前患家名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblデータ入力用シート往療.前患家名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 住所() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblデータ入力用シート往療.住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblデータ入力用シート往療' にある列 '住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblデータ入力用シート往療.住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 距離() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblデータ入力用シート往療.距離Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblデータ入力用シート往療' にある列 '距離' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblデータ入力用シート往療.距離Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is前患家名Null() As Boolean
            Return Me.IsNull(Me.tabletblデータ入力用シート往療.前患家名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set前患家名Null()
            Me(Me.tabletblデータ入力用シート往療.前患家名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is住所Null() As Boolean
            Return Me.IsNull(Me.tabletblデータ入力用シート往療.住所Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set住所Null()
            Me(Me.tabletblデータ入力用シート往療.住所Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is距離Null() As Boolean
            Return Me.IsNull(Me.tabletblデータ入力用シート往療.距離Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set距離Null()
            Me(Me.tabletblデータ入力用シート往療.距離Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl往療内訳表Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl往療内訳表 As tbl往療内訳表DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl往療内訳表 = CType(Me.Table,tbl往療内訳表DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者ID() As String
            Get
                Return CType(Me(Me.tabletbl往療内訳表.患者IDColumn),String)
            End Get
            Set
                Me(Me.tabletbl往療内訳表.患者IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 行() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl往療内訳表.行Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl往療内訳表' にある列 '行' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl往療内訳表.行Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl往療内訳表.患者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl往療内訳表' にある列 '患者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl往療内訳表.患者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾌﾘｶﾞﾅ() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl往療内訳表.ﾌﾘｶﾞﾅColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl往療内訳表' にある列 'ﾌﾘｶﾞﾅ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl往療内訳表.ﾌﾘｶﾞﾅColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 法定FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl往療内訳表.法定FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl往療内訳表' にある列 '法定FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl往療内訳表.法定FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 県番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl往療内訳表.県番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl往療内訳表' にある列 '県番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl往療内訳表.県番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保険者番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl往療内訳表.保険者番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl往療内訳表' にある列 '保険者番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl往療内訳表.保険者番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者住所() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl往療内訳表.被保険者住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl往療内訳表' にある列 '被保険者住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl往療内訳表.被保険者住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療理由ｺｰﾄﾞ1() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl往療内訳表.往療理由ｺｰﾄﾞ1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl往療内訳表' にある列 '往療理由ｺｰﾄﾞ1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl往療内訳表.往療理由ｺｰﾄﾞ1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療理由ｺｰﾄﾞ2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl往療内訳表.往療理由ｺｰﾄﾞ2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl往療内訳表' にある列 '往療理由ｺｰﾄﾞ2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl往療内訳表.往療理由ｺｰﾄﾞ2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療理由ｺｰﾄﾞ3() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl往療内訳表.往療理由ｺｰﾄﾞ3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl往療内訳表' にある列 '往療理由ｺｰﾄﾞ3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl往療内訳表.往療理由ｺｰﾄﾞ3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療理由その他() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl往療内訳表.往療理由その他Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl往療内訳表' にある列 '往療理由その他' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl往療内訳表.往療理由その他Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保健所登録区分() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl往療内訳表.保健所登録区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl往療内訳表' にある列 '保健所登録区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl往療内訳表.保健所登録区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl往療内訳表.往療日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl往療内訳表' にある列 '往療日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl往療内訳表.往療日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 同一建物() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl往療内訳表.同一建物Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl往療内訳表' にある列 '同一建物' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl往療内訳表.同一建物Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術者名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl往療内訳表.施術者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl往療内訳表' にある列 '施術者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl往療内訳表.施術者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療の起点() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl往療内訳表.往療の起点Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl往療内訳表' にある列 '往療の起点' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl往療内訳表.往療の起点Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術した場所() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl往療内訳表.施術した場所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl往療内訳表' にある列 '施術した場所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl往療内訳表.施術した場所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is行Null() As Boolean
            Return Me.IsNull(Me.tabletbl往療内訳表.行Column)
        End Function
        
    End Class
    
End Class
