Partial Public Class DataSet_Print
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblレセプト患者DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblレセプト患者Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column患者名 = New Global.System.Data.DataColumn("患者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者名)
            Me.columnﾌﾘｶﾞﾅ = New Global.System.Data.DataColumn("ﾌﾘｶﾞﾅ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾌﾘｶﾞﾅ)
            Me.column施術種別 = New Global.System.Data.DataColumn("施術種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術種別)
            Me.column性別 = New Global.System.Data.DataColumn("性別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column性別)
            Me.column生年月日_年号 = New Global.System.Data.DataColumn("生年月日_年号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生年月日_年号)
            Me.column生年月日_年号名 = New Global.System.Data.DataColumn("生年月日_年号名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生年月日_年号名)
            Me.column生年月日_年 = New Global.System.Data.DataColumn("生年月日_年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生年月日_年)
            Me.column生年月日_月 = New Global.System.Data.DataColumn("生年月日_月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生年月日_月)
            Me.column生年月日_日 = New Global.System.Data.DataColumn("生年月日_日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生年月日_日)
            Me.column生年月日 = New Global.System.Data.DataColumn("生年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生年月日)
            Me.column続柄名 = New Global.System.Data.DataColumn("続柄名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column続柄名)
            Me.column世帯主でない本人 = New Global.System.Data.DataColumn("世帯主でない本人", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column世帯主でない本人)
            Me.column保険種別ｺｰﾄﾞ = New Global.System.Data.DataColumn("保険種別ｺｰﾄﾞ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険種別ｺｰﾄﾞ)
            Me.column保険種別 = New Global.System.Data.DataColumn("保険種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険種別)
            Me.column保険略名 = New Global.System.Data.DataColumn("保険略名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険略名)
            Me.column法定FLG = New Global.System.Data.DataColumn("法定FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column法定FLG)
            Me.column負担割合 = New Global.System.Data.DataColumn("負担割合", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column負担割合)
            Me.column被保険者_家族 = New Global.System.Data.DataColumn("被保険者_家族", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者_家族)
            Me.column本人_家族_高齢 = New Global.System.Data.DataColumn("本人_家族_高齢", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column本人_家族_高齢)
            Me.column往療理由 = New Global.System.Data.DataColumn("往療理由", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療理由)
            Me.column保険者番号 = New Global.System.Data.DataColumn("保険者番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険者番号)
            Me.column保険者名 = New Global.System.Data.DataColumn("保険者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険者名)
            Me._column保険者名_空白_ = New Global.System.Data.DataColumn("保険者名（空白）", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column保険者名_空白_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column保険者名_空白_")
            Me._column保険者名_空白_.ExtendedProperties.Add("Generator_UserColumnName", "保険者名（空白）")
            MyBase.Columns.Add(Me._column保険者名_空白_)
            Me.column保険者所在地 = New Global.System.Data.DataColumn("保険者所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険者所在地)
            Me.column被保険者証記号 = New Global.System.Data.DataColumn("被保険者証記号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者証記号)
            Me.column被保険者証番号 = New Global.System.Data.DataColumn("被保険者証番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者証番号)
            Me.column被保険者名 = New Global.System.Data.DataColumn("被保険者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者名)
            Me.column被保険者ﾌﾘｶﾞﾅ = New Global.System.Data.DataColumn("被保険者ﾌﾘｶﾞﾅ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者ﾌﾘｶﾞﾅ)
            Me.column被保険者生年月日_年号 = New Global.System.Data.DataColumn("被保険者生年月日_年号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者生年月日_年号)
            Me.column被保険者生年月日_年号名 = New Global.System.Data.DataColumn("被保険者生年月日_年号名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者生年月日_年号名)
            Me.column被保険者生年月日 = New Global.System.Data.DataColumn("被保険者生年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者生年月日)
            Me.column被保険者性別 = New Global.System.Data.DataColumn("被保険者性別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者性別)
            Me.column被保険者郵便番号 = New Global.System.Data.DataColumn("被保険者郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者郵便番号)
            Me.column被保険者住所 = New Global.System.Data.DataColumn("被保険者住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者住所)
            Me.column被保険者住所ﾌﾘｶﾞﾅ = New Global.System.Data.DataColumn("被保険者住所ﾌﾘｶﾞﾅ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者住所ﾌﾘｶﾞﾅ)
            Me.column被保険者電話番号 = New Global.System.Data.DataColumn("被保険者電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者電話番号)
            Me.column事業所の名称 = New Global.System.Data.DataColumn("事業所の名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column事業所の名称)
            Me.column事業所の所在地 = New Global.System.Data.DataColumn("事業所の所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column事業所の所在地)
            Me.column資格取得年月日 = New Global.System.Data.DataColumn("資格取得年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column資格取得年月日)
            Me.columnまる福種別 = New Global.System.Data.DataColumn("まる福種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福種別)
            Me.columnまる福種別名 = New Global.System.Data.DataColumn("まる福種別名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福種別名)
            Me.columnまる福自己負担 = New Global.System.Data.DataColumn("まる福自己負担", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福自己負担)
            Me.columnまる福自己負担額 = New Global.System.Data.DataColumn("まる福自己負担額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福自己負担額)
            Me.columnまる福償還払FLG = New Global.System.Data.DataColumn("まる福償還払FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福償還払FLG)
            Me.columnまる福公費負担者番号 = New Global.System.Data.DataColumn("まる福公費負担者番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福公費負担者番号)
            Me.columnまる福市町村名 = New Global.System.Data.DataColumn("まる福市町村名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福市町村名)
            Me.columnまる福受給者番号 = New Global.System.Data.DataColumn("まる福受給者番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福受給者番号)
            Me.column施術証明年号 = New Global.System.Data.DataColumn("施術証明年号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術証明年号)
            Me.column施術証明年 = New Global.System.Data.DataColumn("施術証明年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術証明年)
            Me.column施術証明月 = New Global.System.Data.DataColumn("施術証明月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術証明月)
            Me.column施術証明日 = New Global.System.Data.DataColumn("施術証明日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術証明日)
            Me.column申請年号 = New Global.System.Data.DataColumn("申請年号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column申請年号)
            Me.column申請年 = New Global.System.Data.DataColumn("申請年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column申請年)
            Me.column申請月 = New Global.System.Data.DataColumn("申請月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column申請月)
            Me.column申請日 = New Global.System.Data.DataColumn("申請日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column申請日)
            Me.column委任年号 = New Global.System.Data.DataColumn("委任年号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column委任年号)
            Me.column委任年 = New Global.System.Data.DataColumn("委任年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column委任年)
            Me.column委任月 = New Global.System.Data.DataColumn("委任月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column委任月)
            Me.column委任日 = New Global.System.Data.DataColumn("委任日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column委任日)
            Me.column申請郵便番号 = New Global.System.Data.DataColumn("申請郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column申請郵便番号)
            Me.column申請住所 = New Global.System.Data.DataColumn("申請住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column申請住所)
            Me.column申請氏名 = New Global.System.Data.DataColumn("申請氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column申請氏名)
            Me.column申請電話番号 = New Global.System.Data.DataColumn("申請電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column申請電話番号)
            Me.column委任住所 = New Global.System.Data.DataColumn("委任住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column委任住所)
            Me.column委任氏名 = New Global.System.Data.DataColumn("委任氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column委任氏名)
            Me.column患者郵便番号 = New Global.System.Data.DataColumn("患者郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者郵便番号)
            Me.column患者住所 = New Global.System.Data.DataColumn("患者住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者住所)
            Me.column患者電話番号 = New Global.System.Data.DataColumn("患者電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者電話番号)
            Me.column代理人名 = New Global.System.Data.DataColumn("代理人名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column代理人名)
            Me.column代理人郵便番号 = New Global.System.Data.DataColumn("代理人郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column代理人郵便番号)
            Me.column代理人住所 = New Global.System.Data.DataColumn("代理人住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column代理人住所)
            Me.column機関ｺｰﾄﾞ = New Global.System.Data.DataColumn("機関ｺｰﾄﾞ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column機関ｺｰﾄﾞ)
            Me.column施術所名 = New Global.System.Data.DataColumn("施術所名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術所名)
            Me.column施術者名 = New Global.System.Data.DataColumn("施術者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術者名)
            Me.column登録記号番号 = New Global.System.Data.DataColumn("登録記号番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column登録記号番号)
            Me.column施術者番号 = New Global.System.Data.DataColumn("施術者番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術者番号)
            Me.column施術所郵便番号 = New Global.System.Data.DataColumn("施術所郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術所郵便番号)
            Me.column施術所住所 = New Global.System.Data.DataColumn("施術所住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術所住所)
            Me.column施術所電話番号 = New Global.System.Data.DataColumn("施術所電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術所電話番号)
            Me.column施術所FAX番号 = New Global.System.Data.DataColumn("施術所FAX番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術所FAX番号)
            Me.column保健所登録区分 = New Global.System.Data.DataColumn("保健所登録区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保健所登録区分)
            Me.column預金種別 = New Global.System.Data.DataColumn("預金種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column預金種別)
            Me.column金融機関名 = New Global.System.Data.DataColumn("金融機関名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金融機関名)
            Me.column金融機関種別 = New Global.System.Data.DataColumn("金融機関種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金融機関種別)
            Me.column支店名 = New Global.System.Data.DataColumn("支店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店名)
            Me.column支店種別 = New Global.System.Data.DataColumn("支店種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店種別)
            Me.column口座番号 = New Global.System.Data.DataColumn("口座番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座番号)
            Me.column口座名義人 = New Global.System.Data.DataColumn("口座名義人", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座名義人)
            Me.column口座名義人ﾌﾘｶﾞﾅ = New Global.System.Data.DataColumn("口座名義人ﾌﾘｶﾞﾅ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座名義人ﾌﾘｶﾞﾅ)
            Me.column福_預金種別 = New Global.System.Data.DataColumn("福_預金種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_預金種別)
            Me.column福_金融機関名 = New Global.System.Data.DataColumn("福_金融機関名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_金融機関名)
            Me.column福_金融機関種別 = New Global.System.Data.DataColumn("福_金融機関種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_金融機関種別)
            Me.column福_支店名 = New Global.System.Data.DataColumn("福_支店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_支店名)
            Me.column福_支店種別 = New Global.System.Data.DataColumn("福_支店種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_支店種別)
            Me.column福_口座番号 = New Global.System.Data.DataColumn("福_口座番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_口座番号)
            Me.column福_口座名義人 = New Global.System.Data.DataColumn("福_口座名義人", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_口座名義人)
            Me.column福_口座名義人ﾌﾘｶﾞﾅ = New Global.System.Data.DataColumn("福_口座名義人ﾌﾘｶﾞﾅ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_口座名義人ﾌﾘｶﾞﾅ)
            Me.column福_申請氏名 = New Global.System.Data.DataColumn("福_申請氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_申請氏名)
            Me.column福_委任年号 = New Global.System.Data.DataColumn("福_委任年号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_委任年号)
            Me.column福_委任年 = New Global.System.Data.DataColumn("福_委任年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_委任年)
            Me.column福_委任月 = New Global.System.Data.DataColumn("福_委任月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_委任月)
            Me.column福_委任日 = New Global.System.Data.DataColumn("福_委任日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_委任日)
            Me.column福_委任郵便番号 = New Global.System.Data.DataColumn("福_委任郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_委任郵便番号)
            Me.column福_委任住所 = New Global.System.Data.DataColumn("福_委任住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_委任住所)
            Me.column福_委任氏名 = New Global.System.Data.DataColumn("福_委任氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_委任氏名)
            Me.column福_委任電話番号 = New Global.System.Data.DataColumn("福_委任電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_委任電話番号)
            Me.column福_代理人名 = New Global.System.Data.DataColumn("福_代理人名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_代理人名)
            Me.column福_代理人住所 = New Global.System.Data.DataColumn("福_代理人住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column福_代理人住所)
            Me.column県番号 = New Global.System.Data.DataColumn("県番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column県番号)
            Me.column印刷FLG = New Global.System.Data.DataColumn("印刷FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷FLG)
            Me.columnﾚｾ代理人FLG = New Global.System.Data.DataColumn("ﾚｾ代理人FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾚｾ代理人FLG)
            Me.column申請欄氏名FLG = New Global.System.Data.DataColumn("申請欄氏名FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column申請欄氏名FLG)
            Me.column委任欄氏名FLG = New Global.System.Data.DataColumn("委任欄氏名FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column委任欄氏名FLG)
            Me.column施術欄氏名FLG = New Global.System.Data.DataColumn("施術欄氏名FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術欄氏名FLG)
            Me.columnまる福申請欄氏名FLG = New Global.System.Data.DataColumn("まる福申請欄氏名FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福申請欄氏名FLG)
            Me.columnまる福委任欄氏名FLG = New Global.System.Data.DataColumn("まる福委任欄氏名FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福委任欄氏名FLG)
            Me.columnまる福施術欄氏名FLG = New Global.System.Data.DataColumn("まる福施術欄氏名FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福施術欄氏名FLG)
            Me.column往療種別 = New Global.System.Data.DataColumn("往療種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療種別)
            Me.column往療理由ｺｰﾄﾞ1 = New Global.System.Data.DataColumn("往療理由ｺｰﾄﾞ1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療理由ｺｰﾄﾞ1)
            Me.column往療理由ｺｰﾄﾞ2 = New Global.System.Data.DataColumn("往療理由ｺｰﾄﾞ2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療理由ｺｰﾄﾞ2)
            Me.column往療理由ｺｰﾄﾞ3 = New Global.System.Data.DataColumn("往療理由ｺｰﾄﾞ3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療理由ｺｰﾄﾞ3)
            Me.column要介護度 = New Global.System.Data.DataColumn("要介護度", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column要介護度)
            Me.column施術終了FLG = New Global.System.Data.DataColumn("施術終了FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術終了FLG)
            Me.column会社名1 = New Global.System.Data.DataColumn("会社名1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column会社名1)
            Me.column会社名2 = New Global.System.Data.DataColumn("会社名2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column会社名2)
            Me.column印刷順 = New Global.System.Data.DataColumn("印刷順", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印刷順)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column患者ID}, true))
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.Unique = true
            Me.column患者ID.MaxLength = 4
            Me.column患者名.MaxLength = 20
            Me.columnﾌﾘｶﾞﾅ.MaxLength = 20
            Me.column施術種別.DefaultValue = CType(0,Short)
            Me.column性別.DefaultValue = CType(0,Short)
            Me.column生年月日_年号.DefaultValue = CType(0,Short)
            Me.column生年月日_年号名.MaxLength = 4
            Me.column生年月日_年.MaxLength = 2
            Me.column生年月日_月.MaxLength = 2
            Me.column生年月日_日.MaxLength = 2
            Me.column生年月日.MaxLength = 20
            Me.column続柄名.MaxLength = 10
            Me.column世帯主でない本人.DefaultValue = CType(0,Short)
            Me.column保険種別ｺｰﾄﾞ.DefaultValue = CType(0,Short)
            Me.column保険種別.MaxLength = 10
            Me.column保険略名.MaxLength = 4
            Me.column法定FLG.DefaultValue = CType(0,Short)
            Me.column負担割合.DefaultValue = CType(0,Short)
            Me.column被保険者_家族.DefaultValue = CType(0,Short)
            Me.column本人_家族_高齢.DefaultValue = CType(0,Short)
            Me.column往療理由.MaxLength = 40
            Me.column保険者番号.MaxLength = 10
            Me.column保険者名.MaxLength = 50
            Me.column保険者所在地.MaxLength = 80
            Me.column被保険者証記号.MaxLength = 10
            Me.column被保険者証番号.MaxLength = 20
            Me.column被保険者名.MaxLength = 20
            Me.column被保険者ﾌﾘｶﾞﾅ.MaxLength = 20
            Me.column被保険者生年月日_年号.DefaultValue = CType(0,Short)
            Me.column被保険者生年月日_年号名.MaxLength = 4
            Me.column被保険者生年月日.MaxLength = 20
            Me.column被保険者性別.DefaultValue = CType(0,Short)
            Me.column被保険者郵便番号.MaxLength = 8
            Me.column被保険者住所.MaxLength = 80
            Me.column被保険者住所ﾌﾘｶﾞﾅ.MaxLength = 80
            Me.column被保険者電話番号.MaxLength = 20
            Me.column事業所の名称.MaxLength = 50
            Me.column事業所の所在地.MaxLength = 80
            Me.column資格取得年月日.MaxLength = 20
            Me.columnまる福種別.DefaultValue = CType(0,Short)
            Me.columnまる福種別名.MaxLength = 2
            Me.columnまる福自己負担.DefaultValue = CType(0,Short)
            Me.columnまる福自己負担額.DefaultValue = CType(0,Decimal)
            Me.columnまる福償還払FLG.DefaultValue = CType(0,Short)
            Me.columnまる福公費負担者番号.MaxLength = 8
            Me.columnまる福市町村名.MaxLength = 20
            Me.columnまる福受給者番号.MaxLength = 11
            Me.column施術証明年号.MaxLength = 4
            Me.column施術証明年.MaxLength = 2
            Me.column施術証明月.MaxLength = 2
            Me.column施術証明日.MaxLength = 2
            Me.column申請年号.MaxLength = 4
            Me.column申請年.MaxLength = 2
            Me.column申請月.MaxLength = 2
            Me.column申請日.MaxLength = 2
            Me.column委任年号.MaxLength = 4
            Me.column委任年.MaxLength = 2
            Me.column委任月.MaxLength = 2
            Me.column委任日.MaxLength = 2
            Me.column申請郵便番号.MaxLength = 8
            Me.column申請住所.MaxLength = 80
            Me.column申請氏名.MaxLength = 20
            Me.column申請電話番号.MaxLength = 20
            Me.column委任住所.MaxLength = 80
            Me.column委任氏名.MaxLength = 20
            Me.column患者郵便番号.MaxLength = 8
            Me.column患者住所.MaxLength = 80
            Me.column代理人名.MaxLength = 60
            Me.column代理人郵便番号.MaxLength = 8
            Me.column代理人住所.MaxLength = 80
            Me.column機関ｺｰﾄﾞ.MaxLength = 10
            Me.column施術所名.MaxLength = 60
            Me.column施術者名.MaxLength = 20
            Me.column登録記号番号.MaxLength = 20
            Me.column施術者番号.MaxLength = 40
            Me.column施術所郵便番号.MaxLength = 8
            Me.column施術所住所.MaxLength = 80
            Me.column施術所電話番号.MaxLength = 20
            Me.column施術所FAX番号.MaxLength = 20
            Me.column保健所登録区分.DefaultValue = CType(0,Short)
            Me.column預金種別.DefaultValue = CType(0,Short)
            Me.column金融機関名.MaxLength = 30
            Me.column金融機関種別.DefaultValue = CType(0,Short)
            Me.column支店名.MaxLength = 30
            Me.column支店種別.DefaultValue = CType(0,Short)
            Me.column口座番号.MaxLength = 10
            Me.column口座名義人.MaxLength = 50
            Me.column口座名義人ﾌﾘｶﾞﾅ.MaxLength = 70
            Me.column福_預金種別.DefaultValue = CType(0,Short)
            Me.column福_金融機関名.MaxLength = 20
            Me.column福_金融機関種別.DefaultValue = CType(0,Short)
            Me.column福_支店名.MaxLength = 20
            Me.column福_支店種別.DefaultValue = CType(0,Short)
            Me.column福_口座番号.MaxLength = 10
            Me.column福_口座名義人.MaxLength = 50
            Me.column福_口座名義人ﾌﾘｶﾞﾅ.MaxLength = 70
            Me.column福_申請氏名.MaxLength = 20
            Me.column福_委任年号.MaxLength = 4
            Me.column福_委任年.MaxLength = 2
            Me.column福_委任月.MaxLength = 2
            Me.column福_委任日.MaxLength = 2
            Me.column福_委任郵便番号.MaxLength = 8
            Me.column福_委任住所.MaxLength = 80
            Me.column福_委任氏名.MaxLength = 20
            Me.column福_委任電話番号.MaxLength = 20
            Me.column福_代理人名.MaxLength = 60
            Me.column福_代理人住所.MaxLength = 80
            Me.column県番号.MaxLength = 2
            Me.column印刷FLG.DefaultValue = CType(0,Short)
            Me.columnﾚｾ代理人FLG.DefaultValue = CType(0,Short)
            Me.column申請欄氏名FLG.DefaultValue = CType(0,Short)
            Me.column委任欄氏名FLG.DefaultValue = CType(0,Short)
            Me.column施術欄氏名FLG.DefaultValue = CType(0,Short)
            Me.columnまる福申請欄氏名FLG.DefaultValue = CType(0,Short)
            Me.columnまる福委任欄氏名FLG.DefaultValue = CType(0,Short)
            Me.columnまる福施術欄氏名FLG.DefaultValue = CType(0,Short)
            Me.column往療種別.DefaultValue = CType(0,Short)
            Me.column往療理由ｺｰﾄﾞ1.Caption = "往療理由ｺｰﾄﾞ"
            Me.column往療理由ｺｰﾄﾞ1.DefaultValue = CType(0,Short)
            Me.column往療理由ｺｰﾄﾞ2.Caption = "往療理由ｺｰﾄﾞ"
            Me.column往療理由ｺｰﾄﾞ2.DefaultValue = CType(0,Short)
            Me.column往療理由ｺｰﾄﾞ3.Caption = "往療理由ｺｰﾄﾞ"
            Me.column往療理由ｺｰﾄﾞ3.DefaultValue = CType(0,Short)
            Me.column要介護度.MaxLength = 1
            Me.column施術終了FLG.DefaultValue = CType(0,Short)
            Me.column会社名1.MaxLength = 50
            Me.column会社名2.MaxLength = 50
            Me.column印刷順.DefaultValue = CType(0,Short)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtblレセプト患者Row() As tblレセプト患者Row
            Return CType(Me.NewRow,tblレセプト患者Row)
        End Function
        
    End Class
    
End Class
