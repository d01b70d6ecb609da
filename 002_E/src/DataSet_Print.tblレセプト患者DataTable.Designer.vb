Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblレセプト患者DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblレセプト患者Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ﾚｾ代理人FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnﾚｾ代理人FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 申請欄氏名FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column申請欄氏名FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 委任欄氏名FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column委任欄氏名FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術欄氏名FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column施術欄氏名FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property まる福申請欄氏名FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnまる福申請欄氏名FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property まる福委任欄氏名FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnまる福委任欄氏名FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property まる福施術欄氏名FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnまる福施術欄氏名FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 往療種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column往療種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 往療理由ｺｰﾄﾞ1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column往療理由ｺｰﾄﾞ1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 往療理由ｺｰﾄﾞ2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column往療理由ｺｰﾄﾞ2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 往療理由ｺｰﾄﾞ3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column往療理由ｺｰﾄﾞ3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 要介護度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column要介護度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術終了FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column施術終了FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 会社名1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column会社名1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 会社名2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column会社名2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 印刷順Column() As Global.System.Data.DataColumn
            Get
                Return Me.column印刷順
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblレセプト患者Row
            Get
                Return CType(Me.Rows(index),tblレセプト患者Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト患者RowChanging As tblレセプト患者RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト患者RowChanged As tblレセプト患者RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト患者RowDeleting As tblレセプト患者RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト患者RowDeleted As tblレセプト患者RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtblレセプト患者Row(ByVal row As tblレセプト患者Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtblレセプト患者Row( _
                    ByVal 患者ID As String,  _
                    ByVal 患者名 As String,  _
                    ByVal ﾌﾘｶﾞﾅ As String,  _
                    ByVal 施術種別 As Short,  _
                    ByVal 性別 As Short,  _
                    ByVal 生年月日_年号 As Short,  _
                    ByVal 生年月日_年号名 As String,  _
                    ByVal 生年月日_年 As String,  _
                    ByVal 生年月日_月 As String,  _
                    ByVal 生年月日_日 As String,  _
                    ByVal 生年月日 As String,  _
                    ByVal 続柄名 As String,  _
                    ByVal 世帯主でない本人 As Short,  _
                    ByVal 保険種別ｺｰﾄﾞ As Short,  _
                    ByVal 保険種別 As String,  _
                    ByVal 保険略名 As String,  _
                    ByVal 法定FLG As Short,  _
                    ByVal 負担割合 As Short,  _
                    ByVal 被保険者_家族 As Short,  _
                    ByVal 本人_家族_高齢 As Short,  _
                    ByVal 往療理由 As String,  _
                    ByVal 保険者番号 As String,  _
                    ByVal 保険者名 As String,  _
                    ByVal _保険者名_空白_ As String,  _
                    ByVal 保険者所在地 As String,  _
                    ByVal 被保険者証記号 As String,  _
                    ByVal 被保険者証番号 As String,  _
                    ByVal 被保険者名 As String,  _
                    ByVal 被保険者ﾌﾘｶﾞﾅ As String,  _
                    ByVal 被保険者生年月日_年号 As Short,  _
                    ByVal 被保険者生年月日_年号名 As String,  _
                    ByVal 被保険者生年月日 As String,  _
                    ByVal 被保険者性別 As Short,  _
                    ByVal 被保険者郵便番号 As String,  _
                    ByVal 被保険者住所 As String,  _
                    ByVal 被保険者住所ﾌﾘｶﾞﾅ As String,  _
                    ByVal 被保険者電話番号 As String,  _
                    ByVal 事業所の名称 As String,  _
                    ByVal 事業所の所在地 As String,  _
                    ByVal 資格取得年月日 As String,  _
                    ByVal まる福種別 As Short,  _
                    ByVal まる福種別名 As String,  _
                    ByVal まる福自己負担 As Short,  _
                    ByVal まる福自己負担額 As Decimal,  _
                    ByVal まる福償還払FLG As Short,  _
                    ByVal まる福公費負担者番号 As String,  _
                    ByVal まる福市町村名 As String,  _
                    ByVal まる福受給者番号 As String,  _
                    ByVal 施術証明年号 As String,  _
                    ByVal 施術証明年 As String,  _
                    ByVal 施術証明月 As String,  _
                    ByVal 施術証明日 As String,  _
                    ByVal 申請年号 As String,  _
                    ByVal 申請年 As String,  _
                    ByVal 申請月 As String,  _
                    ByVal 申請日 As String,  _
                    ByVal 委任年号 As String,  _
                    ByVal 委任年 As String,  _
                    ByVal 委任月 As String,  _
                    ByVal 委任日 As String,  _
                    ByVal 申請郵便番号 As String,  _
                    ByVal 申請住所 As String,  _
                    ByVal 申請氏名 As String,  _
                    ByVal 申請電話番号 As String,  _
                    ByVal 委任住所 As String,  _
                    ByVal 委任氏名 As String,  _
                    ByVal 患者郵便番号 As String,  _
                    ByVal 患者住所 As String,  _
                    ByVal 患者電話番号 As String,  _
                    ByVal 代理人名 As String,  _
                    ByVal 代理人郵便番号 As String,  _
                    ByVal 代理人住所 As String,  _
                    ByVal 機関ｺｰﾄﾞ As String,  _
                    ByVal 施術所名 As String,  _
                    ByVal 施術者名 As String,  _
                    ByVal 登録記号番号 As String,  _
                    ByVal 施術者番号 As String,  _
                    ByVal 施術所郵便番号 As String,  _
                    ByVal 施術所住所 As String,  _
                    ByVal 施術所電話番号 As String,  _
                    ByVal 施術所FAX番号 As String,  _
                    ByVal 保健所登録区分 As Short,  _
                    ByVal 預金種別 As Short,  _
                    ByVal 金融機関名 As String,  _
                    ByVal 金融機関種別 As Short,  _
                    ByVal 支店名 As String,  _
                    ByVal 支店種別 As Short,  _
                    ByVal 口座番号 As String,  _
                    ByVal 口座名義人 As String,  _
                    ByVal 口座名義人ﾌﾘｶﾞﾅ As String,  _
                    ByVal 福_預金種別 As Short,  _
                    ByVal 福_金融機関名 As String,  _
                    ByVal 福_金融機関種別 As Short,  _
                    ByVal 福_支店名 As String,  _
                    ByVal 福_支店種別 As Short,  _
                    ByVal 福_口座番号 As String,  _
                    ByVal 福_口座名義人 As String,  _
                    ByVal 福_口座名義人ﾌﾘｶﾞﾅ As String,  _
                    ByVal 福_申請氏名 As String,  _
                    ByVal 福_委任年号 As String,  _
                    ByVal 福_委任年 As String,  _
                    ByVal 福_委任月 As String,  _
                    ByVal 福_委任日 As String,  _
                    ByVal 福_委任郵便番号 As String,  _
                    ByVal 福_委任住所 As String,  _
                    ByVal 福_委任氏名 As String,  _
                    ByVal 福_委任電話番号 As String,  _
                    ByVal 福_代理人名 As String,  _
                    ByVal 福_代理人住所 As String,  _
                    ByVal 県番号 As String,  _
                    ByVal 印刷FLG As Short,  _
                    ByVal ﾚｾ代理人FLG As Short,  _
                    ByVal 申請欄氏名FLG As Short,  _
                    ByVal 委任欄氏名FLG As Short,  _
                    ByVal 施術欄氏名FLG As Short,  _
                    ByVal まる福申請欄氏名FLG As Short,  _
                    ByVal まる福委任欄氏名FLG As Short,  _
                    ByVal まる福施術欄氏名FLG As Short,  _
                    ByVal 往療種別 As Short,  _
                    ByVal 往療理由ｺｰﾄﾞ1 As Short,  _
                    ByVal 往療理由ｺｰﾄﾞ2 As Short,  _
                    ByVal 往療理由ｺｰﾄﾞ3 As Short,  _
                    ByVal 要介護度 As String,  _
                    ByVal 施術終了FLG As Short,  _
                    ByVal 会社名1 As String,  _
                    ByVal 会社名2 As String,  _
                    ByVal 印刷順 As Short) As tblレセプト患者Row
            Dim rowtblレセプト患者Row As tblレセプト患者Row = CType(Me.NewRow,tblレセプト患者Row)
            Dim columnValuesArray() As Object = New Object() {患者ID, 患者名, ﾌﾘｶﾞﾅ, 施術種別, 性別, 生年月日_年号, 生年月日_年号名, 生年月日_年, 生年月日_月, 生年月日_日, 生年月日, 続柄名, 世帯主でない本人, 保険種別ｺｰﾄﾞ, 保険種別, 保険略名, 法定FLG, 負担割合, 被保険者_家族, 本人_家族_高齢, 往療理由, 保険者番号, 保険者名, _保険者名_空白_, 保険者所在地, 被保険者証記号, 被保険者証番号, 被保険者名, 被保険者ﾌﾘｶﾞﾅ, 被保険者生年月日_年号, 被保険者生年月日_年号名, 被保険者生年月日, 被保険者性別, 被保険者郵便番号, 被保険者住所, 被保険者住所ﾌﾘｶﾞﾅ, 被保険者電話番号, 事業所の名称, 事業所の所在地, 資格取得年月日, まる福種別, まる福種別名, まる福自己負担, まる福自己負担額, まる福償還払FLG, まる福公費負担者番号, まる福市町村名, まる福受給者番号, 施術証明年号, 施術証明年, 施術証明月, 施術証明日, 申請年号, 申請年, 申請月, 申請日, 委任年号, 委任年, 委任月, 委任日, 申請郵便番号, 申請住所, 申請氏名, 申請電話番号, 委任住所, 委任氏名, 患者郵便番号, 患者住所, 患者電話番号, 代理人名, 代理人郵便番号, 代理人住所, 機関ｺｰﾄﾞ, 施術所名, 施術者名, 登録記号番号, 施術者番号, 施術所郵便番号, 施術所住所, 施術所電話番号, 施術所FAX番号, 保健所登録区分, 預金種別, 金融機関名, 金融機関種別, 支店名, 支店種別, 口座番号, 口座名義人, 口座名義人ﾌﾘｶﾞﾅ, 福_預金種別, 福_金融機関名, 福_金融機関種別, 福_支店名, 福_支店種別, 福_口座番号, 福_口座名義人, 福_口座名義人ﾌﾘｶﾞﾅ, 福_申請氏名, 福_委任年号, 福_委任年, 福_委任月, 福_委任日, 福_委任郵便番号, 福_委任住所, 福_委任氏名, 福_委任電話番号, 福_代理人名, 福_代理人住所, 県番号, 印刷FLG, ﾚｾ代理人FLG, 申請欄氏名FLG, 委任欄氏名FLG, 施術欄氏名FLG, まる福申請欄氏名FLG, まる福委任欄氏名FLG, まる福施術欄氏名FLG, 往療種別, 往療理由ｺｰﾄﾞ1, 往療理由ｺｰﾄﾞ2, 往療理由ｺｰﾄﾞ3, 要介護度, 施術終了FLG, 会社名1, 会社名2, 印刷順}
            rowtblレセプト患者Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblレセプト患者Row)
            Return rowtblレセプト患者Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy患者ID(ByVal 患者ID As String) As tblレセプト患者Row
            Return CType(Me.Rows.Find(New Object() {患者ID}),tblレセプト患者Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblレセプト患者DataTable = CType(MyBase.Clone,tblレセプト患者DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblレセプト患者DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column患者ID = MyBase.Columns("患者ID")
            Me.column患者名 = MyBase.Columns("患者名")
            Me.columnﾌﾘｶﾞﾅ = MyBase.Columns("ﾌﾘｶﾞﾅ")
            Me.column施術種別 = MyBase.Columns("施術種別")
            Me.column性別 = MyBase.Columns("性別")
            Me.column生年月日_年号 = MyBase.Columns("生年月日_年号")
            Me.column生年月日_年号名 = MyBase.Columns("生年月日_年号名")
            Me.column生年月日_年 = MyBase.Columns("生年月日_年")
            Me.column生年月日_月 = MyBase.Columns("生年月日_月")
            Me.column生年月日_日 = MyBase.Columns("生年月日_日")
            Me.column生年月日 = MyBase.Columns("生年月日")
            Me.column続柄名 = MyBase.Columns("続柄名")
            Me.column世帯主でない本人 = MyBase.Columns("世帯主でない本人")
            Me.column保険種別ｺｰﾄﾞ = MyBase.Columns("保険種別ｺｰﾄﾞ")
            Me.column保険種別 = MyBase.Columns("保険種別")
            Me.column保険略名 = MyBase.Columns("保険略名")
            Me.column法定FLG = MyBase.Columns("法定FLG")
            Me.column負担割合 = MyBase.Columns("負担割合")
            Me.column被保険者_家族 = MyBase.Columns("被保険者_家族")
            Me.column本人_家族_高齢 = MyBase.Columns("本人_家族_高齢")
            Me.column往療理由 = MyBase.Columns("往療理由")
            Me.column保険者番号 = MyBase.Columns("保険者番号")
            Me.column保険者名 = MyBase.Columns("保険者名")
            Me._column保険者名_空白_ = MyBase.Columns("保険者名（空白）")
            Me.column保険者所在地 = MyBase.Columns("保険者所在地")
            Me.column被保険者証記号 = MyBase.Columns("被保険者証記号")
            Me.column被保険者証番号 = MyBase.Columns("被保険者証番号")
            Me.column被保険者名 = MyBase.Columns("被保険者名")
            Me.column被保険者ﾌﾘｶﾞﾅ = MyBase.Columns("被保険者ﾌﾘｶﾞﾅ")
            Me.column被保険者生年月日_年号 = MyBase.Columns("被保険者生年月日_年号")
            Me.column被保険者生年月日_年号名 = MyBase.Columns("被保険者生年月日_年号名")
            Me.column被保険者生年月日 = MyBase.Columns("被保険者生年月日")
            Me.column被保険者性別 = MyBase.Columns("被保険者性別")
            Me.column被保険者郵便番号 = MyBase.Columns("被保険者郵便番号")
            Me.column被保険者住所 = MyBase.Columns("被保険者住所")
            Me.column被保険者住所ﾌﾘｶﾞﾅ = MyBase.Columns("被保険者住所ﾌﾘｶﾞﾅ")
            Me.column被保険者電話番号 = MyBase.Columns("被保険者電話番号")
            Me.column事業所の名称 = MyBase.Columns("事業所の名称")
            Me.column事業所の所在地 = MyBase.Columns("事業所の所在地")
            Me.column資格取得年月日 = MyBase.Columns("資格取得年月日")
            Me.columnまる福種別 = MyBase.Columns("まる福種別")
            Me.columnまる福種別名 = MyBase.Columns("まる福種別名")
            Me.columnまる福自己負担 = MyBase.Columns("まる福自己負担")
            Me.columnまる福自己負担額 = MyBase.Columns("まる福自己負担額")
            Me.columnまる福償還払FLG = MyBase.Columns("まる福償還払FLG")
            Me.columnまる福公費負担者番号 = MyBase.Columns("まる福公費負担者番号")
            Me.columnまる福市町村名 = MyBase.Columns("まる福市町村名")
            Me.columnまる福受給者番号 = MyBase.Columns("まる福受給者番号")
            Me.column施術証明年号 = MyBase.Columns("施術証明年号")
            Me.column施術証明年 = MyBase.Columns("施術証明年")
            Me.column施術証明月 = MyBase.Columns("施術証明月")
            Me.column施術証明日 = MyBase.Columns("施術証明日")
            Me.column申請年号 = MyBase.Columns("申請年号")
            Me.column申請年 = MyBase.Columns("申請年")
            Me.column申請月 = MyBase.Columns("申請月")
            Me.column申請日 = MyBase.Columns("申請日")
            Me.column委任年号 = MyBase.Columns("委任年号")
            Me.column委任年 = MyBase.Columns("委任年")
            Me.column委任月 = MyBase.Columns("委任月")
            Me.column委任日 = MyBase.Columns("委任日")
            Me.column申請郵便番号 = MyBase.Columns("申請郵便番号")
            Me.column申請住所 = MyBase.Columns("申請住所")
            Me.column申請氏名 = MyBase.Columns("申請氏名")
            Me.column申請電話番号 = MyBase.Columns("申請電話番号")
            Me.column委任住所 = MyBase.Columns("委任住所")
            Me.column委任氏名 = MyBase.Columns("委任氏名")
            Me.column患者郵便番号 = MyBase.Columns("患者郵便番号")
            Me.column患者住所 = MyBase.Columns("患者住所")
            Me.column患者電話番号 = MyBase.Columns("患者電話番号")
            Me.column代理人名 = MyBase.Columns("代理人名")
            Me.column代理人郵便番号 = MyBase.Columns("代理人郵便番号")
            Me.column代理人住所 = MyBase.Columns("代理人住所")
            Me.column機関ｺｰﾄﾞ = MyBase.Columns("機関ｺｰﾄﾞ")
            Me.column施術所名 = MyBase.Columns("施術所名")
            Me.column施術者名 = MyBase.Columns("施術者名")
            Me.column登録記号番号 = MyBase.Columns("登録記号番号")
            Me.column施術者番号 = MyBase.Columns("施術者番号")
            Me.column施術所郵便番号 = MyBase.Columns("施術所郵便番号")
            Me.column施術所住所 = MyBase.Columns("施術所住所")
            Me.column施術所電話番号 = MyBase.Columns("施術所電話番号")
            Me.column施術所FAX番号 = MyBase.Columns("施術所FAX番号")
            Me.column保健所登録区分 = MyBase.Columns("保健所登録区分")
            Me.column預金種別 = MyBase.Columns("預金種別")
            Me.column金融機関名 = MyBase.Columns("金融機関名")
            Me.column金融機関種別 = MyBase.Columns("金融機関種別")
            Me.column支店名 = MyBase.Columns("支店名")
            Me.column支店種別 = MyBase.Columns("支店種別")
            Me.column口座番号 = MyBase.Columns("口座番号")
            Me.column口座名義人 = MyBase.Columns("口座名義人")
            Me.column口座名義人ﾌﾘｶﾞﾅ = MyBase.Columns("口座名義人ﾌﾘｶﾞﾅ")
            Me.column福_預金種別 = MyBase.Columns("福_預金種別")
            Me.column福_金融機関名 = MyBase.Columns("福_金融機関名")
            Me.column福_金融機関種別 = MyBase.Columns("福_金融機関種別")
            Me.column福_支店名 = MyBase.Columns("福_支店名")
            Me.column福_支店種別 = MyBase.Columns("福_支店種別")
            Me.column福_口座番号 = MyBase.Columns("福_口座番号")
            Me.column福_口座名義人 = MyBase.Columns("福_口座名義人")
            Me.column福_口座名義人ﾌﾘｶﾞﾅ = MyBase.Columns("福_口座名義人ﾌﾘｶﾞﾅ")
            Me.column福_申請氏名 = MyBase.Columns("福_申請氏名")
            Me.column福_委任年号 = MyBase.Columns("福_委任年号")
            Me.column福_委任年 = MyBase.Columns("福_委任年")
            Me.column福_委任月 = MyBase.Columns("福_委任月")
            Me.column福_委任日 = MyBase.Columns("福_委任日")
            Me.column福_委任郵便番号 = MyBase.Columns("福_委任郵便番号")
            Me.column福_委任住所 = MyBase.Columns("福_委任住所")
            Me.column福_委任氏名 = MyBase.Columns("福_委任氏名")
            Me.column福_委任電話番号 = MyBase.Columns("福_委任電話番号")
            Me.column福_代理人名 = MyBase.Columns("福_代理人名")
            Me.column福_代理人住所 = MyBase.Columns("福_代理人住所")
            Me.column県番号 = MyBase.Columns("県番号")
            Me.column印刷FLG = MyBase.Columns("印刷FLG")
            Me.columnﾚｾ代理人FLG = MyBase.Columns("ﾚｾ代理人FLG")
            Me.column申請欄氏名FLG = MyBase.Columns("申請欄氏名FLG")
            Me.column委任欄氏名FLG = MyBase.Columns("委任欄氏名FLG")
            Me.column施術欄氏名FLG = MyBase.Columns("施術欄氏名FLG")
            Me.columnまる福申請欄氏名FLG = MyBase.Columns("まる福申請欄氏名FLG")
            Me.columnまる福委任欄氏名FLG = MyBase.Columns("まる福委任欄氏名FLG")
            Me.columnまる福施術欄氏名FLG = MyBase.Columns("まる福施術欄氏名FLG")
            Me.column往療種別 = MyBase.Columns("往療種別")
            Me.column往療理由ｺｰﾄﾞ1 = MyBase.Columns("往療理由ｺｰﾄﾞ1")
            Me.column往療理由ｺｰﾄﾞ2 = MyBase.Columns("往療理由ｺｰﾄﾞ2")
            Me.column往療理由ｺｰﾄﾞ3 = MyBase.Columns("往療理由ｺｰﾄﾞ3")
            Me.column要介護度 = MyBase.Columns("要介護度")
            Me.column施術終了FLG = MyBase.Columns("施術終了FLG")
            Me.column会社名1 = MyBase.Columns("会社名1")
            Me.column会社名2 = MyBase.Columns("会社名2")
            Me.column印刷順 = MyBase.Columns("印刷順")
        End Sub
        
    End Class
    
End Class
