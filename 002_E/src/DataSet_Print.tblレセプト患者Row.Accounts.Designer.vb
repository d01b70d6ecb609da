Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblレセプト患者Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 金融機関名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.金融機関名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '金融機関名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.金融機関名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 金融機関種別() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.金融機関種別Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '金融機関種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.金融機関種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支店名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.支店名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '支店名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.支店名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支店種別() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.支店種別Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '支店種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.支店種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 口座番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.口座番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '口座番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.口座番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 口座名義人() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.口座名義人Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '口座名義人' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.口座名義人Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 口座名義人ﾌﾘｶﾞﾅ() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.口座名義人ﾌﾘｶﾞﾅColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '口座名義人ﾌﾘｶﾞﾅ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.口座名義人ﾌﾘｶﾞﾅColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_預金種別() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_預金種別Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_預金種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_預金種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_金融機関名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_金融機関名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_金融機関名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_金融機関名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_金融機関種別() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_金融機関種別Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_金融機関種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_金融機関種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_支店名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_支店名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_支店名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_支店名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_支店種別() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_支店種別Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_支店種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_支店種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_口座番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_口座番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_口座番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_口座番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_口座名義人() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_口座名義人Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_口座名義人' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_口座名義人Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_口座名義人ﾌﾘｶﾞﾅ() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_口座名義人ﾌﾘｶﾞﾅColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_口座名義人ﾌﾘｶﾞﾅ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_口座名義人ﾌﾘｶﾞﾅColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_申請氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_申請氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_申請氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_申請氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_委任年号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_委任年号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_委任年号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_委任年号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_委任年() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_委任年Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_委任年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_委任年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_委任月() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_委任月Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_委任月' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_委任月Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_委任日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_委任日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_委任日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_委任日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_委任郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_委任郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_委任郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_委任郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_委任住所() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_委任住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_委任住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_委任住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_委任氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_委任氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_委任氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_委任氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_委任電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_委任電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_委任電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_委任電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_代理人名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_代理人名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_代理人名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_代理人名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 福_代理人住所() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.福_代理人住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '福_代理人住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.福_代理人住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 県番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.県番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '県番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.県番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 印刷FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.印刷FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '印刷FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.印刷FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ﾚｾ代理人FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.ﾚｾ代理人FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 'ﾚｾ代理人FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.ﾚｾ代理人FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 申請欄氏名FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.申請欄氏名FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '申請欄氏名FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.申請欄氏名FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 委任欄氏名FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.委任欄氏名FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '委任欄氏名FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.委任欄氏名FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術欄氏名FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.施術欄氏名FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '施術欄氏名FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.施術欄氏名FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福申請欄氏名FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.まる福申請欄氏名FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 'まる福申請欄氏名FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.まる福申請欄氏名FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福委任欄氏名FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.まる福委任欄氏名FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 'まる福委任欄氏名FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.まる福委任欄氏名FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福施術欄氏名FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.まる福施術欄氏名FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 'まる福施術欄氏名FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.まる福施術欄氏名FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療種別() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblレセプト患者.往療種別Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblレセプト患者' にある列 '往療種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblレセプト患者.往療種別Column) = value
            End Set
        End Property
        
    End Class
    
End Class
