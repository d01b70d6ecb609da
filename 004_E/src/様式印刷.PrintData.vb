Partial Public Class 様式印刷

    '集計表の様式用紙（総括表・総括票・福祉・日計表）のデータ
    Private syuDataSet As New DataSet_集計表

    '様式用紙の印刷データ作成
    '患者ID "0000" の空の患者を１件、各様式のレポートが読むテーブルに作成する
    '（種類="レセプト" の時は、レセプトの施術内容・施術日・往療の欄も作成する）
    Private Sub 印刷データ作成(ByVal 種類 As String, ByVal 施術種別 As Integer)
        Const 患者ID As String = "0000"

        ' Clear empties every table of repDataSet, so the reports see only the rows built below
        ' and nothing from an earlier run.
        repDataSet.Clear()

        Dim drP As DataRow = repDataSet.tblレセプト患者.NewRow
        drP("患者ID") = 患者ID
        drP("施術種別") = 施術種別
        ' The patient row takes the マ institution code, while the report row below takes the 鍼
        ' code, whatever 施術種別 is passed.
        drP("機関ｺｰﾄﾞ") = M機関CD_マ
        drP("施術所名") = M施術所名
        drP("施術者名") = M施術者名
        drP("登録記号番号") = M登録記号番号
        drP("施術所郵便番号") = M施術所郵便番号
        drP("施術所住所") = M施術所住所
        drP("施術所電話番号") = M施術所電話番号
        drP("施術所FAX番号") = M施術所FAX番号
        drP("県番号") = M県番号
        drP("印刷FLG") = 1
        drP("会社名1") = M会社名1
        drP("会社名2") = M会社名2
        repDataSet.tblレセプト患者.Rows.Add(drP)

        Dim dr施 As DataRow = repDataSet.tbl施術報告書.NewRow
        dr施("患者ID") = 患者ID
        dr施("機関ｺｰﾄﾞ") = M機関CD_鍼
        dr施("施術所名") = M施術所名
        dr施("施術者名") = M施術者名
        dr施("会員番号") = M施術者会員番号
        dr施("施術所郵便番号") = M施術所郵便番号
        dr施("施術所住所") = M施術所住所
        dr施("施術所電話番号") = M施術所電話番号
        dr施("施術所FAX番号") = M施術所FAX番号
        repDataSet.tbl施術報告書.Rows.Add(dr施)

        Dim dr往 As DataRow = repDataSet.tbl往療内訳表.NewRow
        dr往("患者ID") = 患者ID
        dr往("施術者名") = M施術者名
        repDataSet.tbl往療内訳表.Rows.Add(dr往)

        ' Each of these tables gets one row carrying only 患者ID, so every report finds a record for
        ' the same ID "0000".
        Dim tbls As New List(Of DataTable) From {repDataSet.tblレセプト傷病, repDataSet.tblレセプト施術, repDataSet.tblレセプト人体図,
                                                  repDataSet.tbl状態記入書, repDataSet.tbl領収書, repDataSet.tbl領収書明細書, repDataSet.tbl領収書施術日}
        ' The comparison is exact, so any other 種類 leaves these four tables with no rows.
        If 種類 = "レセプト" Then
            tbls.AddRange({repDataSet.tblレセプト施術内容, repDataSet.tblレセプト施術日, repDataSet.tblレセプト往療, repDataSet.tblレセプト旧往療})
        End If
        For Each tbl As DataTable In tbls
            ' Columns other than 患者ID keep their column defaults.
            Dim dr As DataRow = tbl.NewRow
            dr("患者ID") = 患者ID
            tbl.Rows.Add(dr)
        Next
    End Sub

End Class
