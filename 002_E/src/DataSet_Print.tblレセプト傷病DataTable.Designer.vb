Option Strict Off
Option Explicit On

Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblレセプト傷病DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblレセプト傷病Row)
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column傷病名 As Global.System.Data.DataColumn
        
        Private column傷病種別1 As Global.System.Data.DataColumn
        
        Private column傷病種別2 As Global.System.Data.DataColumn
        
        Private column傷病種別3 As Global.System.Data.DataColumn
        
        Private column傷病種別4 As Global.System.Data.DataColumn
        
        Private column傷病種別5 As Global.System.Data.DataColumn
        
        Private column傷病種別6 As Global.System.Data.DataColumn
        
        Private column傷病種別7 As Global.System.Data.DataColumn
        
        Private column傷病種別名7 As Global.System.Data.DataColumn
        
        Private column主要症状 As Global.System.Data.DataColumn
        
        Private column業務上外第三者 As Global.System.Data.DataColumn
        
        Private column業務上その他 As Global.System.Data.DataColumn
        
        Private column発病の原因及びその経過 As Global.System.Data.DataColumn
        
        Private columnﾚｾﾌﾟﾄ摘要 As Global.System.Data.DataColumn
        
        Private columnﾚｾﾌﾟﾄ摘要_まる福 As Global.System.Data.DataColumn
        
        Private column従事施術者 As Global.System.Data.DataColumn
        
        Private column既往症 As Global.System.Data.DataColumn
        
        Private column症状 As Global.System.Data.DataColumn
        
        Private column経過等1 As Global.System.Data.DataColumn
        
        Private column経過等2 As Global.System.Data.DataColumn
        
        Private column施術録備考 As Global.System.Data.DataColumn
        
        Private column施術経過所見 As Global.System.Data.DataColumn
        
        Private column発病年号 As Global.System.Data.DataColumn
        
        Private column発病年 As Global.System.Data.DataColumn
        
        Private column発病月 As Global.System.Data.DataColumn
        
        Private column発病日 As Global.System.Data.DataColumn
        
        Private column初療年月日 As Global.System.Data.DataColumn
        
        Private column初療年号 As Global.System.Data.DataColumn
        
        Private column初療年 As Global.System.Data.DataColumn
        
        Private column初療月 As Global.System.Data.DataColumn
        
        Private column初療日 As Global.System.Data.DataColumn
        
        Private column転帰 As Global.System.Data.DataColumn
        
        Private column同意区分 As Global.System.Data.DataColumn
        
        Private column同意医師名 As Global.System.Data.DataColumn
        
        Private column同意医師ﾌﾘｶﾞﾅ As Global.System.Data.DataColumn
        
        Private column同意病院名 As Global.System.Data.DataColumn
        
        Private column同意所在地 As Global.System.Data.DataColumn
        
        Private column同意年月日_年号 As Global.System.Data.DataColumn
        
        Private column同意年月日 As Global.System.Data.DataColumn
        
        Private column同意要加療期間_自 As Global.System.Data.DataColumn
        
        Private column同意要加療期間_至 As Global.System.Data.DataColumn
        
        Private column施術録期間 As Global.System.Data.DataColumn
        
        Private column要加療期間 As Global.System.Data.DataColumn
        
        Private column同意傷病名 As Global.System.Data.DataColumn
        
        Private column交付FLG As Global.System.Data.DataColumn
        
        Private column前回交付年号 As Global.System.Data.DataColumn
        
        Private column前回交付年 As Global.System.Data.DataColumn
        
        Private column前回交付月 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト傷病RowDeleting As tblレセプト傷病RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblレセプト傷病RowDeleted As tblレセプト傷病RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtblレセプト傷病Row(ByVal row As tblレセプト傷病Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtblレセプト傷病Row( _
                    ByVal 患者ID As String,  _
                    ByVal 傷病名 As String,  _
                    ByVal 傷病種別1 As Short,  _
                    ByVal 傷病種別2 As Short,  _
                    ByVal 傷病種別3 As Short,  _
                    ByVal 傷病種別4 As Short,  _
                    ByVal 傷病種別5 As Short,  _
                    ByVal 傷病種別6 As Short,  _
                    ByVal 傷病種別7 As Short,  _
                    ByVal 傷病種別名7 As String,  _
                    ByVal 主要症状 As String,  _
                    ByVal 業務上外第三者 As Short,  _
                    ByVal 業務上その他 As String,  _
                    ByVal 発病の原因及びその経過 As String,  _
                    ByVal ﾚｾﾌﾟﾄ摘要 As String,  _
                    ByVal ﾚｾﾌﾟﾄ摘要_まる福 As String,  _
                    ByVal 従事施術者 As String,  _
                    ByVal 既往症 As String,  _
                    ByVal 症状 As String,  _
                    ByVal 経過等1 As String,  _
                    ByVal 経過等2 As String,  _
                    ByVal 施術録備考 As String,  _
                    ByVal 施術経過所見 As String,  _
                    ByVal 発病年号 As String,  _
                    ByVal 発病年 As String,  _
                    ByVal 発病月 As String,  _
                    ByVal 発病日 As String,  _
                    ByVal 初療年月日 As String,  _
                    ByVal 初療年号 As String,  _
                    ByVal 初療年 As String,  _
                    ByVal 初療月 As String,  _
                    ByVal 初療日 As String,  _
                    ByVal 転帰 As Short,  _
                    ByVal 同意区分 As Short,  _
                    ByVal 同意医師名 As String,  _
                    ByVal 同意医師ﾌﾘｶﾞﾅ As String,  _
                    ByVal 同意病院名 As String,  _
                    ByVal 同意所在地 As String,  _
                    ByVal 同意年月日_年号 As String,  _
                    ByVal 同意年月日 As String,  _
                    ByVal 同意要加療期間_自 As String,  _
                    ByVal 同意要加療期間_至 As String,  _
                    ByVal 施術録期間 As String,  _
                    ByVal 要加療期間 As String,  _
                    ByVal 同意傷病名 As String,  _
                    ByVal 交付FLG As Short,  _
                    ByVal 前回交付年号 As String,  _
                    ByVal 前回交付年 As String,  _
                    ByVal 前回交付月 As String) As tblレセプト傷病Row
            Dim rowtblレセプト傷病Row As tblレセプト傷病Row = CType(Me.NewRow,tblレセプト傷病Row)
            Dim columnValuesArray() As Object = New Object() {患者ID, 傷病名, 傷病種別1, 傷病種別2, 傷病種別3, 傷病種別4, 傷病種別5, 傷病種別6, 傷病種別7, 傷病種別名7, 主要症状, 業務上外第三者, 業務上その他, 発病の原因及びその経過, ﾚｾﾌﾟﾄ摘要, ﾚｾﾌﾟﾄ摘要_まる福, 従事施術者, 既往症, 症状, 経過等1, 経過等2, 施術録備考, 施術経過所見, 発病年号, 発病年, 発病月, 発病日, 初療年月日, 初療年号, 初療年, 初療月, 初療日, 転帰, 同意区分, 同意医師名, 同意医師ﾌﾘｶﾞﾅ, 同意病院名, 同意所在地, 同意年月日_年号, 同意年月日, 同意要加療期間_自, 同意要加療期間_至, 施術録期間, 要加療期間, 同意傷病名, 交付FLG, 前回交付年号, 前回交付年, 前回交付月}
            rowtblレセプト傷病Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblレセプト傷病Row)
            Return rowtblレセプト傷病Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblレセプト傷病DataTable = CType(MyBase.Clone,tblレセプト傷病DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblレセプト傷病DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column患者ID = MyBase.Columns("患者ID")
            Me.column傷病名 = MyBase.Columns("傷病名")
            Me.column傷病種別1 = MyBase.Columns("傷病種別1")
            Me.column傷病種別2 = MyBase.Columns("傷病種別2")
            Me.column傷病種別3 = MyBase.Columns("傷病種別3")
            Me.column傷病種別4 = MyBase.Columns("傷病種別4")
            Me.column傷病種別5 = MyBase.Columns("傷病種別5")
            Me.column傷病種別6 = MyBase.Columns("傷病種別6")
            Me.column傷病種別7 = MyBase.Columns("傷病種別7")
            Me.column傷病種別名7 = MyBase.Columns("傷病種別名7")
            Me.column主要症状 = MyBase.Columns("主要症状")
            Me.column業務上外第三者 = MyBase.Columns("業務上外第三者")
            Me.column業務上その他 = MyBase.Columns("業務上その他")
            Me.column発病の原因及びその経過 = MyBase.Columns("発病の原因及びその経過")
            Me.columnﾚｾﾌﾟﾄ摘要 = MyBase.Columns("ﾚｾﾌﾟﾄ摘要")
            Me.columnﾚｾﾌﾟﾄ摘要_まる福 = MyBase.Columns("ﾚｾﾌﾟﾄ摘要_まる福")
            Me.column従事施術者 = MyBase.Columns("従事施術者")
            Me.column既往症 = MyBase.Columns("既往症")
            Me.column症状 = MyBase.Columns("症状")
            Me.column経過等1 = MyBase.Columns("経過等1")
            Me.column経過等2 = MyBase.Columns("経過等2")
            Me.column施術録備考 = MyBase.Columns("施術録備考")
            Me.column施術経過所見 = MyBase.Columns("施術経過所見")
            Me.column発病年号 = MyBase.Columns("発病年号")
            Me.column発病年 = MyBase.Columns("発病年")
            Me.column発病月 = MyBase.Columns("発病月")
            Me.column発病日 = MyBase.Columns("発病日")
            Me.column初療年月日 = MyBase.Columns("初療年月日")
            Me.column初療年号 = MyBase.Columns("初療年号")
            Me.column初療年 = MyBase.Columns("初療年")
            Me.column初療月 = MyBase.Columns("初療月")
            Me.column初療日 = MyBase.Columns("初療日")
            Me.column転帰 = MyBase.Columns("転帰")
            Me.column同意区分 = MyBase.Columns("同意区分")
            Me.column同意医師名 = MyBase.Columns("同意医師名")
            Me.column同意医師ﾌﾘｶﾞﾅ = MyBase.Columns("同意医師ﾌﾘｶﾞﾅ")
            Me.column同意病院名 = MyBase.Columns("同意病院名")
            Me.column同意所在地 = MyBase.Columns("同意所在地")
            Me.column同意年月日_年号 = MyBase.Columns("同意年月日_年号")
            Me.column同意年月日 = MyBase.Columns("同意年月日")
            Me.column同意要加療期間_自 = MyBase.Columns("同意要加療期間_自")
            Me.column同意要加療期間_至 = MyBase.Columns("同意要加療期間_至")
            Me.column施術録期間 = MyBase.Columns("施術録期間")
            Me.column要加療期間 = MyBase.Columns("要加療期間")
            Me.column同意傷病名 = MyBase.Columns("同意傷病名")
            Me.column交付FLG = MyBase.Columns("交付FLG")
            Me.column前回交付年号 = MyBase.Columns("前回交付年号")
            Me.column前回交付年 = MyBase.Columns("前回交付年")
            Me.column前回交付月 = MyBase.Columns("前回交付月")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column傷病名 = New Global.System.Data.DataColumn("傷病名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column傷病名)
            Me.column傷病種別1 = New Global.System.Data.DataColumn("傷病種別1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column傷病種別1)
            Me.column傷病種別2 = New Global.System.Data.DataColumn("傷病種別2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column傷病種別2)
            Me.column傷病種別3 = New Global.System.Data.DataColumn("傷病種別3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column傷病種別3)
            Me.column傷病種別4 = New Global.System.Data.DataColumn("傷病種別4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column傷病種別4)
            Me.column傷病種別5 = New Global.System.Data.DataColumn("傷病種別5", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column傷病種別5)
            Me.column傷病種別6 = New Global.System.Data.DataColumn("傷病種別6", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column傷病種別6)
            Me.column傷病種別7 = New Global.System.Data.DataColumn("傷病種別7", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column傷病種別7)
            Me.column傷病種別名7 = New Global.System.Data.DataColumn("傷病種別名7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column傷病種別名7)
            Me.column主要症状 = New Global.System.Data.DataColumn("主要症状", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column主要症状)
            Me.column業務上外第三者 = New Global.System.Data.DataColumn("業務上外第三者", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業務上外第三者)
            Me.column業務上その他 = New Global.System.Data.DataColumn("業務上その他", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業務上その他)
            Me.column発病の原因及びその経過 = New Global.System.Data.DataColumn("発病の原因及びその経過", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発病の原因及びその経過)
            Me.columnﾚｾﾌﾟﾄ摘要 = New Global.System.Data.DataColumn("ﾚｾﾌﾟﾄ摘要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾚｾﾌﾟﾄ摘要)
            Me.columnﾚｾﾌﾟﾄ摘要_まる福 = New Global.System.Data.DataColumn("ﾚｾﾌﾟﾄ摘要_まる福", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾚｾﾌﾟﾄ摘要_まる福)
            Me.column従事施術者 = New Global.System.Data.DataColumn("従事施術者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column従事施術者)
            Me.column既往症 = New Global.System.Data.DataColumn("既往症", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column既往症)
            Me.column症状 = New Global.System.Data.DataColumn("症状", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column症状)
            Me.column経過等1 = New Global.System.Data.DataColumn("経過等1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column経過等1)
            Me.column経過等2 = New Global.System.Data.DataColumn("経過等2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column経過等2)
            Me.column施術録備考 = New Global.System.Data.DataColumn("施術録備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術録備考)
            Me.column施術経過所見 = New Global.System.Data.DataColumn("施術経過所見", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術経過所見)
            Me.column発病年号 = New Global.System.Data.DataColumn("発病年号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発病年号)
            Me.column発病年 = New Global.System.Data.DataColumn("発病年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発病年)
            Me.column発病月 = New Global.System.Data.DataColumn("発病月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発病月)
            Me.column発病日 = New Global.System.Data.DataColumn("発病日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発病日)
            Me.column初療年月日 = New Global.System.Data.DataColumn("初療年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初療年月日)
            Me.column初療年号 = New Global.System.Data.DataColumn("初療年号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初療年号)
            Me.column初療年 = New Global.System.Data.DataColumn("初療年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初療年)
            Me.column初療月 = New Global.System.Data.DataColumn("初療月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初療月)
            Me.column初療日 = New Global.System.Data.DataColumn("初療日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初療日)
            Me.column転帰 = New Global.System.Data.DataColumn("転帰", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column転帰)
            Me.column同意区分 = New Global.System.Data.DataColumn("同意区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column同意区分)
            Me.column同意医師名 = New Global.System.Data.DataColumn("同意医師名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column同意医師名)
            Me.column同意医師ﾌﾘｶﾞﾅ = New Global.System.Data.DataColumn("同意医師ﾌﾘｶﾞﾅ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column同意医師ﾌﾘｶﾞﾅ)
            Me.column同意病院名 = New Global.System.Data.DataColumn("同意病院名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column同意病院名)
            Me.column同意所在地 = New Global.System.Data.DataColumn("同意所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column同意所在地)
            Me.column同意年月日_年号 = New Global.System.Data.DataColumn("同意年月日_年号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column同意年月日_年号)
            Me.column同意年月日 = New Global.System.Data.DataColumn("同意年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column同意年月日)
            Me.column同意要加療期間_自 = New Global.System.Data.DataColumn("同意要加療期間_自", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column同意要加療期間_自)
            Me.column同意要加療期間_至 = New Global.System.Data.DataColumn("同意要加療期間_至", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column同意要加療期間_至)
            Me.column施術録期間 = New Global.System.Data.DataColumn("施術録期間", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術録期間)
            Me.column要加療期間 = New Global.System.Data.DataColumn("要加療期間", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column要加療期間)
            Me.column同意傷病名 = New Global.System.Data.DataColumn("同意傷病名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column同意傷病名)
            Me.column交付FLG = New Global.System.Data.DataColumn("交付FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column交付FLG)
            Me.column前回交付年号 = New Global.System.Data.DataColumn("前回交付年号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前回交付年号)
            Me.column前回交付年 = New Global.System.Data.DataColumn("前回交付年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前回交付年)
            Me.column前回交付月 = New Global.System.Data.DataColumn("前回交付月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前回交付月)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint11", New Global.System.Data.DataColumn() {Me.column患者ID}, false))
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.Unique = true
            Me.column患者ID.MaxLength = 4
            Me.column傷病名.MaxLength = 90
            Me.column傷病種別1.DefaultValue = CType(0,Short)
            Me.column傷病種別2.DefaultValue = CType(0,Short)
            Me.column傷病種別3.DefaultValue = CType(0,Short)
            Me.column傷病種別4.DefaultValue = CType(0,Short)
            Me.column傷病種別5.DefaultValue = CType(0,Short)
            Me.column傷病種別6.DefaultValue = CType(0,Short)
            Me.column傷病種別7.DefaultValue = CType(0,Short)
            Me.column傷病種別名7.MaxLength = 30
            Me.column主要症状.MaxLength = 50
            Me.column業務上外第三者.DefaultValue = CType(0,Short)
            Me.column業務上その他.MaxLength = 20
            Me.column発病の原因及びその経過.MaxLength = 50
            Me.column既往症.MaxLength = 50
            Me.column症状.MaxLength = 90
            Me.column経過等1.MaxLength = 80
            Me.column経過等2.MaxLength = 80
            Me.column施術録備考.MaxLength = 80
            Me.column発病年号.MaxLength = 4
            Me.column発病年.MaxLength = 6
            Me.column発病月.MaxLength = 6
            Me.column発病日.MaxLength = 6
            Me.column初療年月日.MaxLength = 20
            Me.column初療年号.MaxLength = 4
            Me.column初療年.MaxLength = 2
            Me.column初療月.MaxLength = 2
            Me.column初療日.MaxLength = 2
            Me.column転帰.DefaultValue = CType(0,Short)
            Me.column同意区分.DefaultValue = CType(0,Short)
            Me.column同意医師名.MaxLength = 20
            Me.column同意医師ﾌﾘｶﾞﾅ.MaxLength = 20
            Me.column同意病院名.MaxLength = 80
            Me.column同意所在地.MaxLength = 80
            Me.column同意年月日_年号.MaxLength = 4
            Me.column同意年月日.MaxLength = 20
            Me.column同意要加療期間_自.MaxLength = 20
            Me.column同意要加療期間_至.MaxLength = 20
            Me.column施術録期間.MaxLength = 30
            Me.column要加療期間.MaxLength = 30
            Me.column同意傷病名.MaxLength = 80
            Me.column交付FLG.DefaultValue = CType(0,Short)
            Me.column前回交付年号.MaxLength = 4
            Me.column前回交付年.MaxLength = 2
            Me.column前回交付月.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtblレセプト傷病Row() As tblレセプト傷病Row
            Return CType(Me.NewRow,tblレセプト傷病Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblレセプト傷病Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblレセプト傷病Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblレセプト傷病RowChangedEvent) Is Nothing) Then
                RaiseEvent tblレセプト傷病RowChanged(Me, New tblレセプト傷病RowChangeEvent(CType(e.Row,tblレセプト傷病Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblレセプト傷病RowChangingEvent) Is Nothing) Then
                RaiseEvent tblレセプト傷病RowChanging(Me, New tblレセプト傷病RowChangeEvent(CType(e.Row,tblレセプト傷病Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblレセプト傷病RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblレセプト傷病RowDeleted(Me, New tblレセプト傷病RowChangeEvent(CType(e.Row,tblレセプト傷病Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblレセプト傷病RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblレセプト傷病RowDeleting(Me, New tblレセプト傷病RowChangeEvent(CType(e.Row,tblレセプト傷病Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetblレセプト傷病Row(ByVal row As tblレセプト傷病Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet_Print = New DataSet_Print()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblレセプト傷病DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
