Imports System.Data.OleDb

''' <summary>
''' 料金計算（患者シート・施術カレンダー・様式印刷・連続印刷・集計印刷で共有）。
''' 呼出し側が Z_ / F_ の値と Z_施術明細・Z_往療明細 をセットしてから 施術明細集計 を呼び、
''' 結果の Z_ 値と repDataSet の各テーブルを使う。呼出し側がセットし直さない値は前の患者の値のまま残る。
''' 金額は月度のデータベースの料金表（M_マッサージ料金・M_鍼灸料金・M_往療料金、料金FLG = Z_料金FLG）から求める。
''' </summary>
Module Module_Calculate

    ''' <summary>
    ''' Shared report dataset: the builders below remove or reuse only the current patient's rows,
    ''' so rows for other patients stay in the tables.
    ''' </summary>
    Public repDataSet As New DataSet_Print

    '施術日ごとの内容（添字 = 日 - 1）
    Public Structure 施術日データ
        ''' <summary>
        ''' Day of month; 施術明細集計 skips entries below 1 or past the month's last day.
        ''' </summary>
        Public 日 As Integer
        Public 施術A As Integer         'マッサージ：部位数の組（1 or 2）／鍼灸：鍼
        Public 施術B As Integer         'マッサージ：変形徒手／鍼灸：灸
        Public 施術C As Integer         'マッサージ：温罨法／鍼灸：電療
        ''' <summary>
        ''' A non-empty name other than "－" marks a 往療 day when F_往療FLG is 1.
        ''' </summary>
        Public 前患家名 As String
        Public 往療距離 As Double
        Public 往療住所 As String
        Public 特別地域 As Integer
        ''' <summary>
        ''' Index into Z_従事施術日 and M従事施術者名; a number outside Z_従事施術日's range is not added to any
        ''' practitioner's day list.
        ''' </summary>
        Public 施術者番号 As Integer
        Public 訪問FLG As Integer       '0:通所・往療 1～4:訪問施術料1～4
    End Structure
    ''' <summary>
    ''' Slots 0–30; 施術明細集計 reads an entry back by 日 - 1 when writing the address and practitioner,
    ''' so each entry's 日 must equal its index + 1.
    ''' </summary>
    Public Z_施術明細(30) As 施術日データ

    '往療先（0:施術所 1～:患者の往療先。呼出し側の往療行は15行まで）
    Public Structure 往療先データ
        Public 前患家名 As String
        Public 住所 As String
        Public 距離 As Double
        Public 特別地域 As Integer
    End Structure
    Public Z_往療明細(15) As 往療先データ

    '状態記入書の頻回月（16日以上施術した月）
    Public Structure 頻回月データ
        Public 年号 As String
        Public 年 As String
        Public 月 As String
    End Structure
    ''' <summary>
    ''' Filled by 状態記入書_頻回確認 oldest first; slots left over stay as empty strings.
    ''' </summary>
    Public Z状態記入書頻回(4) As 頻回月データ

    '従事施術者ごとの施術日（"1,5,12," のように日の後に区切りを付ける）
    Public Z_従事施術日(9) As String

    '施術内容FLG
    Public F_マッサージFLG As Integer = 0
    Public F_変形徒手FLG As Integer = 0
    Public F_温罨法FLG As Integer = 0       '1:温罨法 2:温罨法＋電気光線器具
    Public F_鍼FLG As Integer = 0
    Public F_灸FLG As Integer = 0
    Public F_電療FLG As Integer = 0
    Public F_電気鍼FLG As Integer = 0
    Public F_電気温灸器FLG As Integer = 0
    Public F_電気光線器具FLG As Integer = 0
    ''' <summary>
    ''' Must be 1 for any day to be treated as 往療.
    ''' </summary>
    Public F_往療FLG As Integer = 0

    '印刷日付の設定（0:末日 1:施術終了日 2:転帰で末日／終了日 3:翌月1日。施術開始日は 0:1日 1:施術開始日 2:初検日）
    Public F申請日 As Integer = 0
    Public F施術開始日 As Integer = 0
    Public F施術証明日 As Integer = 0
    Public F施術終了日 As Integer = 0
    Public F委任日 As Integer = 0

    '患者の値（呼出し側がセット）
    Public Z_料金FLG As Integer = 0
    ''' <summary>
    ''' Applied as Z_負担割合 / 10 to totals, so 3 means 30%.
    ''' </summary>
    Public Z_負担割合 As Integer = 0        '何割（0～3）
    Public Z_まる福種別 As Integer = 0
    Public Z_まる福自己負担割合 As Integer = 0  '0:なし 1:1割 2:金額
    Public Z_まる福自己負担額 As Integer = 0
    Public Z_まる福償還払FLG As Integer = 0
    Public Z_償還払FLG As Integer = 0
    Public Z_初療日 As Integer = 0          '初療が当月の時の日、他は0
    ''' <summary>
    ''' A value of 1 suppresses the first-visit fee entirely.
    ''' </summary>
    Public Z_初検料FLG As Integer = 0
    Public Z_施術別 As Integer = 0          '0:マッサージ 1:鍼灸
    ''' <summary>
    ''' Group-1 part count; it must be 1–5 to get a price, otherwise the massage fee is zero.
    ''' </summary>
    Public Z_部位数 As Integer = 0
    ''' <summary>
    ''' Group 2 is used only on days where 施術A is 2 and this count is above 0.
    ''' </summary>
    Public Z_部位数2 As Integer = 0
    ''' <summary>
    ''' Limb count multiplied by the per-limb 変形徒手 price on each 変形徒手 day.
    ''' </summary>
    Public Z_肢数 As Integer = 0
    Public Z_鍼灸 As Integer = 0
    Public Z_術数 As Integer = 0
    ''' <summary>
    ''' A value of exactly 1 marks a body part as treated; 内訳集計 counts marked parts on each group-1
    ''' massage day.
    ''' </summary>
    Public Z_マ躰幹 As Integer = 0
    Public Z_マ右上肢 As Integer = 0
    Public Z_マ左上肢 As Integer = 0
    Public Z_マ右下肢 As Integer = 0
    Public Z_マ左下肢 As Integer = 0
    ''' <summary>
    ''' Group-2 counterparts, counted only on days priced as group 2.
    ''' </summary>
    Public Z_マ躰幹2 As Integer = 0
    Public Z_マ右上肢2 As Integer = 0
    Public Z_マ左上肢2 As Integer = 0
    Public Z_マ右下肢2 As Integer = 0
    Public Z_マ左下肢2 As Integer = 0
    ''' <summary>
    ''' A value of 1 marks a limb in the レセプト 変形徒手 columns.
    ''' </summary>
    Public Z_変右上肢 As Integer = 0
    Public Z_変左上肢 As Integer = 0
    Public Z_変右下肢 As Integer = 0
    Public Z_変左下肢 As Integer = 0
    Public Z_施術報告書交付料 As Decimal = 0
    ''' <summary>
    ''' Day that carries the report fee; if no treatment falls on that day, the last treatment day
    ''' takes the fee.
    ''' </summary>
    Public Z_施術報告書交付日 As Integer = 0
    ''' <summary>
    ''' Boundary used by 内訳集計 to split travel fees into up-to-base and beyond-base, and to count the
    ''' bands counted as base.
    ''' </summary>
    Public Z_往療基準距離 As Integer = 0
    Public Z_保険端数処理_日 As Integer = 0  '0:切捨 1:切上 2:四捨五入（10円未満）
    ''' <summary>
    ''' Same codes as the DAY setting, applied to the monthly 一部負担金.
    ''' </summary>
    Public Z_保険端数処理_月 As Integer = 0
    Public T_施術報告書交付料 As Decimal = 0

    '計算結果
    Public Z_施術日数 As Integer = 0
    ''' <summary>
    ''' These results are overwritten by each 施術明細集計 call.
    ''' </summary>
    Public Z_往療日数 As Integer = 0
    Public Z_施術金額 As Decimal = 0
    Public Z_往療金額 As Decimal = 0
    Public Z_特別地域金額 As Decimal = 0
    Public Z_施術総金額 As Decimal = 0
    Public Z_一部負担金 As Decimal = 0
    Public Z_まる福負担金 As Decimal = 0
    Public Z_自己負担金 As Decimal = 0
    Public Z_施術開始日 As Integer = 0
    Public Z_施術終了日 As Integer = 0

#Region "料金表"
    '料金表（料金FLG ごと）
    Private P_マ料金(5, 4) As Decimal       '(部位数, 0:通所 1～4:訪問)
    Private P_マ初回料金(5) As Decimal
    Private P_変形徒手単価 As Decimal       '1肢
    Private P_温罨単価 As Decimal
    Private P_温電単価 As Decimal
    ''' <summary>
    ''' 術数 2 is the combined 鍼灸 price.
    ''' </summary>
    Private P_鍼料金(2, 4) As Decimal       '(術数, 0:通所 1～4:訪問)
    Private P_鍼初回料金(2) As Decimal
    Private P_電療単価 As Decimal
    Private P_特別地域単価 As Decimal
    ''' <summary>
    ''' Parallel lists in which index i of each comes from the same 料金ID row; 往療料金帯 returns the last
    ''' index whose start is not above the distance.
    ''' </summary>
    Private P_往療開始距離 As New List(Of Double)   '料金ID順
    Private P_往療料金 As New List(Of Decimal)

    ''' <summary>
    ''' Reloads every price for one 料金FLG through the shared Cmd, so Cnn must already be open on the
    ''' month's database; everything is zeroed first, so a missing row leaves zero rather than the
    ''' previous patient's price.
    ''' </summary>
    Private Sub 料金表読込(ByVal 料金FLG As Integer)
        Array.Clear(P_マ料金, 0, P_マ料金.Length)
        Array.Clear(P_マ初回料金, 0, P_マ初回料金.Length)
        Array.Clear(P_鍼料金, 0, P_鍼料金.Length)
        Array.Clear(P_鍼初回料金, 0, P_鍼初回料金.Length)
        P_変形徒手単価 = 0
        P_温罨単価 = 0
        P_温電単価 = 0
        P_電療単価 = 0
        P_特別地域単価 = 0
        P_往療開始距離.Clear()
        P_往療料金.Clear()

        ' One positional ? parameter serves all three queries, because OleDb binds parameters by
        ' position, not by name.
        Cmd.Parameters.Clear()
        Cmd.Parameters.Add("@料金FLG", OleDbType.Integer).Value = 料金FLG

        Cmd.CommandText = "SELECT * FROM [M_マッサージ料金] WHERE (料金FLG=?)"
        Rdr = Cmd.ExecuteReader
        Do While Rdr.Read
            Dim n As Integer = CInt(Rdr("部位数"))
            If n < 1 OrElse n > 5 Then Continue Do
            P_マ初回料金(n) = CDec(Rdr("初回料金"))
            P_マ料金(n, 0) = CDec(Rdr("通所"))
            ' Columns 訪問1–訪問4 fill visit categories 1–4.
            For k As Integer = 1 To 4
                P_マ料金(n, k) = CDec(Rdr("訪問" & k))
            Next
            '変形徒手・温罨は部位数1の行
            If n = 1 Then
                P_変形徒手単価 = CDec(Rdr("変形徒手料金"))
                P_温罨単価 = CDec(Rdr("温罨料金"))
                P_温電単価 = CDec(Rdr("温電料金"))
            End If
        Loop
        ' Each reader is closed before the next ExecuteReader on the same connection.
        Rdr.Close()

        Cmd.CommandText = "SELECT * FROM [M_鍼灸料金] WHERE (料金FLG=?)"
        Rdr = Cmd.ExecuteReader
        Do While Rdr.Read
            Dim n As Integer = CInt(Rdr("術数"))
            If n < 1 OrElse n > 2 Then Continue Do
            P_鍼初回料金(n) = CDec(Rdr("初回料金"))
            P_鍼料金(n, 0) = CDec(Rdr("通所"))
            For k As Integer = 1 To 4
                P_鍼料金(n, k) = CDec(Rdr("訪問" & k))
            Next
            '電療は術数1の行
            If n = 1 Then P_電療単価 = CDec(Rdr("電療料金"))
        Loop
        Rdr.Close()

        ' ORDER BY 料金ID keeps the list indexes in band order.
        Cmd.CommandText = "SELECT * FROM [M_往療料金] WHERE (料金FLG=?) ORDER BY 料金ID"
        Rdr = Cmd.ExecuteReader
        Do While Rdr.Read
            P_往療開始距離.Add(CDbl(Rdr("開始距離")))
            P_往療料金.Add(CDec(Rdr("往療料金")))
            '特別地域加算は料金ID=1の行
            If CInt(Rdr("料金ID")) = 1 Then P_特別地域単価 = CDec(Rdr("特別地域加算"))
        Loop
        Rdr.Close()
        ' Cleared so the parameter is not left on Cmd for whatever runs next.
        Cmd.Parameters.Clear()
    End Sub

    '距離の料金帯（料金ID順の添字、なければ -1）：開始距離が距離以下の最後の帯
    Private Function 往療料金帯(ByVal 距離 As Double) As Integer
        ' Example: starts {0, 2, 4} and distance 3.5 give index 1; a distance of 0 or no bands
        ' gives -1, meaning no fee; a positive distance below the first start still falls to index
        ' 0.
        If 距離 <= 0 OrElse P_往療料金.Count = 0 Then Return -1
        Dim n As Integer = 0
        For i As Integer = 0 To P_往療開始距離.Count - 1
            If 距離 >= P_往療開始距離(i) Then n = i
        Next
        Return n
    End Function

    '10円未満の端数処理（0:切捨 1:切上 2:四捨五入）
    Private Function 端数処理(ByVal 金額 As Decimal, ByVal 処理 As Integer) As Decimal
        ' Works in 10-yen units; for 3,703.5, case 0 gives 3,700, case 1 gives 3,710, and case 2
        ' gives 3,700, while 3,705 rounds to 3,710; any code other than 0 or 1 rounds half up.
        Select Case 処理
            Case 0
                Return Math.Floor(金額 / 10) * 10
            Case 1
                Return Math.Ceiling(金額 / 10) * 10
            Case Else
                Return Math.Floor(金額 / 10 + 0.5D) * 10
        End Select
    End Function
#End Region

#Region "施術明細集計"
    '施術日ごとの計算（施術明細集計で作り、レセプト内訳・領収書で使う）
    Private Class 日計算
        ''' <summary>
        ''' One instance per counted treatment day, appended to P_日計算 in Z_施術明細 order.
        ''' </summary>
        Public 日 As Integer
        Public 組 As Integer                '施術料の組（マ：部位数1/2、鍼灸：術数1/2）
        Public 訪問区分 As Integer          '0:通所 1～4:訪問施術料
        Public 施術料 As Decimal            'マッサージ／鍼・灸・鍼灸
        Public 鍼灸区分 As Integer          '1:鍼 2:灸 3:鍼灸
        Public 初検 As Boolean
        Public 初検料 As Decimal
        Public 料金(4) As Decimal           '1:マ/鍼 2:変形徒手/灸 3:温罨/鍼灸 4:温電/電療
        Public 温罨 As Boolean
        Public 温電 As Boolean
        Public 変形徒手 As Boolean
        Public 電療 As Boolean
        Public 往療 As Boolean
        Public 往療帯 As Integer
        Public 往療料金 As Decimal
        Public 往療距離 As Double
        Public 特別地域料金 As Decimal
        Public 報告書料 As Decimal
        Public 小計 As Decimal
        Public 合計 As Decimal
        Public 領収金額 As Decimal
        Public まる福負担額 As Decimal
        Public 施術A As Integer
    End Class
    ''' <summary>
    ''' Holds the last 施術明細集計 result; the レセプト, 領収書 and day-table builders read it, so they must
    ''' follow 施術明細集計 for the same patient.
    ''' </summary>
    Private P_日計算 As New List(Of 日計算)
    ''' <summary>
    ''' Row filter for 患者行削除 and 患者行; the 領収書 builders don't set it and reuse the value from the
    ''' preceding call.
    ''' </summary>
    Private P_患者ID As String = ""
    Private P_月度 As Date = Date.MinValue

    '新様式（2024/10 以降）：訪問施術料の日は往療料なし
    Private ReadOnly Property P_新様式 As Boolean
        Get
            ' The comparison is strict, so a 月度 equal to the constant still uses the old rules;
            ' both 施術明細集計 and 施術日印 branch on this.
            Return P_月度 > New Date(2024, 9, 1)
        End Get
    End Property

    ''' <summary>
    ''' Z_施術明細・Z_往療明細と F_／Z_ の値から、施術日ごとの料金を tbl施術明細 に1行ずつ作り、
    ''' 月の合計・一部負担金・まる福負担金・自己負担金を Z_ に返す。
    ''' </summary>
    Public Sub 施術明細集計(ByVal z患者ID As String, ByVal z月度 As String)
        ' 料金表読込 runs through Cmd, so the shared connection must be open before this call.
        P_患者ID = z患者ID
        P_月度 = Date.Parse(z月度)
        ' Earlier day results are dropped, so each patient starts from an empty list.
        P_日計算.Clear()
        料金表読込(Z_料金FLG)

        ' Every practitioner's day list is rebuilt from empty on each call.
        For n As Integer = 0 To Z_従事施術日.Length - 1
            Z_従事施術日(n) = ""
        Next

        ' Days past the month's end, such as 31 in a 30-day month, are ignored.
        Dim 末日 As Integer = Date.DaysInMonth(P_月度.Year, P_月度.Month)
        ' Ensures that only the first qualifying day on or after Z_初療日 gets the first-visit fee.
        Dim 初検済 As Boolean = False

        For i As Integer = 0 To Z_施術明細.Length - 1
            With Z_施術明細(i)
                If .日 < 1 OrElse .日 > 末日 Then Continue For
                '施術日は A か B のある日
                If .施術A <= 0 AndAlso .施術B <= 0 Then Continue For

                Dim d As New 日計算
                d.日 = .日
                d.施術A = .施術A

                '往療（前患家名のある日。"－" は同一住所）
                d.往療 = (F_往療FLG = 1 AndAlso Not String.IsNullOrEmpty(.前患家名) AndAlso .前患家名 <> "－")
                ' 訪問区分 is taken only on 往療 days; otherwise the day is priced as 通所 (0) even when
                ' 訪問FLG is set.
                If d.往療 AndAlso .訪問FLG >= 1 AndAlso .訪問FLG <= 4 Then d.訪問区分 = .訪問FLG
                ' -1 means no band; it also stays -1 when the new rules drop the travel fee.
                d.往療帯 = -1
                If d.往療 Then
                    d.往療距離 = .往療距離
                    '新様式では訪問施術料の日に往療料はない
                    If Not P_新様式 OrElse d.訪問区分 = 0 Then
                        d.往療帯 = 往療料金帯(.往療距離)
                        ' For example, distance 3.5 with band starts {0, 2, 4} selects band 1, so
                        ' the fee is P_往療料金(1).
                        If d.往療帯 >= 0 Then d.往療料金 = P_往療料金(d.往療帯)
                    End If
                    ' The surcharge needs either a travel fee or a visit category, so a new-rules
                    ' visit day can still carry it.
                    If .特別地域 = 1 AndAlso (d.往療料金 > 0 OrElse d.訪問区分 > 0) Then d.特別地域料金 = P_特別地域単価
                End If

                ' Example: Z_初療日 = 5 with treatment on days 3, 7 and 9 puts the fee on day 7, and
                ' 初検済 then blocks day 9.
                Dim 初検日 As Boolean = (Z_初検料FLG <> 1 AndAlso Z_初療日 > 0 AndAlso Not 初検済 AndAlso .日 >= Z_初療日)
                If Z_施術別 = 0 Then
                    'マッサージ（A の値で部位数の組）
                    d.組 = IIf(.施術A = 2 AndAlso Z_部位数2 > 0, 2, 1)
                    Dim 部位数 As Integer = IIf(d.組 = 2, Z_部位数2, Z_部位数)
                    ' An out-of-range 部位数 leaves both 施術料 and 初検料 at zero for the day.
                    If 部位数 >= 1 AndAlso 部位数 <= 5 Then
                        ' A day with only 施術B still reaches this point; it gets no 施術料 but can
                        ' still take the 初検料.
                        If .施術A > 0 Then d.施術料 = P_マ料金(部位数, d.訪問区分)
                        If 初検日 Then
                            d.初検 = True
                            d.初検料 = P_マ初回料金(部位数)
                        End If
                    End If
                    d.料金(1) = d.施術料
                    ' Price scales with limbs: for example, a unit of 100 with Z_肢数 3 gives 300.
                    If .施術B > 0 AndAlso Z_肢数 > 0 Then
                        d.変形徒手 = True
                        d.料金(2) = P_変形徒手単価 * Z_肢数
                    End If
                    ' F_温罨法FLG chooses slot 3 (温罨) or slot 4 (温電), never both; any other value
                    ' adds nothing.
                    If .施術C > 0 Then
                        If F_温罨法FLG = 1 Then
                            d.温罨 = True
                            d.料金(3) = P_温罨単価
                        ElseIf F_温罨法FLG = 2 Then
                            d.温電 = True
                            d.料金(4) = P_温電単価
                        End If
                    End If
                ElseIf Z_施術別 = 1 Then
                    '鍼灸（A:鍼 B:灸、両方で2術）
                    d.鍼灸区分 = IIf(.施術A > 0, 1, 0) + IIf(.施術B > 0, 2, 0)
                    ' 鍼灸区分 1 is 鍼 only, 2 is 灸 only and 3 is both; both uses the 2-術 price.
                    d.組 = IIf(d.鍼灸区分 = 3, 2, 1)
                    ' The single 施術料 goes into slot 1, 2 or 3 according to 鍼灸区分, which leaves
                    ' 料金(4) for 電療.
                    d.施術料 = P_鍼料金(d.組, d.訪問区分)
                    d.料金(d.鍼灸区分) = d.施術料
                    If 初検日 Then
                        d.初検 = True
                        d.初検料 = P_鍼初回料金(d.組)
                    End If
                    If .施術C > 0 Then
                        d.電療 = True
                        d.料金(4) = P_電療単価
                    End If
                End If
                If d.初検 Then 初検済 = True

                ' Each accepted day is appended as the day followed by ",", building text such as
                ' "1,5,12,".
                If .施術者番号 >= 0 AndAlso .施術者番号 < Z_従事施術日.Length Then
                    Z_従事施術日(.施術者番号) &= .日 & ","
                End If

                ' Days are added in Z_施術明細 order, and the first and last entries later become the
                ' start and end days.
                P_日計算.Add(d)
            End With
        Next

        '施術報告書交付料：交付日の施術日、その日に施術がなければ最後の施術日
        If Z_施術報告書交付料 > 0 AndAlso P_日計算.Count > 0 Then
            ' Find returns Nothing when no treatment day equals the issue day, which includes an
            ' issue day of 0.
            Dim 交付 As 日計算 = P_日計算.Find(Function(x) x.日 = Z_施術報告書交付日)
            If 交付 Is Nothing Then 交付 = P_日計算(P_日計算.Count - 1)
            交付.報告書料 = Z_施術報告書交付料
        End If

        '月の合計
        Z_施術日数 = P_日計算.Count
        Z_施術開始日 = 0
        Z_施術終了日 = 0
        Z_往療日数 = 0
        Z_施術金額 = 0
        Z_往療金額 = 0
        Z_特別地域金額 = 0
        Z_施術総金額 = 0
        For Each d As 日計算 In P_日計算
            ' 小計 excludes travel, surcharge and report fee, and 合計 adds them: 料金 {500, 300, 0, 0}
            ' with 往療料金 1,800 gives 小計 800 and 合計 2,600.
            d.小計 = d.初検料 + d.料金(1) + d.料金(2) + d.料金(3) + d.料金(4)
            d.合計 = d.小計 + d.往療料金 + d.特別地域料金 + d.報告書料
            If Z_施術開始日 = 0 Then Z_施術開始日 = d.日
            Z_施術終了日 = d.日
            ' Counts only days that have a travel fee, so new-rules visit days without one are
            ' excluded.
            If d.往療料金 > 0 Then Z_往療日数 += 1
            Z_施術金額 += d.小計
            Z_往療金額 += d.往療料金
            Z_特別地域金額 += d.特別地域料金
            Z_施術総金額 += d.合計
        Next

        '一部負担金（月の合計 × 負担割合、[保険請求端数処理] MONTH）と自己負担金・まる福負担金
        Z_一部負担金 = 端数処理(Z_施術総金額 * Z_負担割合 / 10, Z_保険端数処理_月)
        Z_自己負担金 = まる福自己負担(Z_一部負担金, Z_施術総金額, Z_保険端数処理_月, Z_まる福自己負担額)
        ' The part of the 一部負担金 that the patient does not pay.
        Z_まる福負担金 = Z_一部負担金 - Z_自己負担金

        '日ごとの領収金額（[保険請求端数処理] DAY）とまる福負担額（金額の自己負担は月額を日の順に充てる）
        Dim 残額 As Decimal = Z_まる福自己負担額
        For Each d As 日計算 In P_日計算
            d.領収金額 = 端数処理(d.合計 * Z_負担割合 / 10, Z_保険端数処理_日)
            Dim 自己 As Decimal = まる福自己負担(d.領収金額, d.合計, Z_保険端数処理_日, 残額)
            ' Only the amount type reduces 残額; the 1割 type caps each day on its own.
            If Z_まる福種別 > 0 AndAlso Z_まる福自己負担割合 = 2 Then 残額 -= 自己
            d.まる福負担額 = d.領収金額 - 自己
        Next

        '施術明細（1施術日1行）
        患者行削除(repDataSet.tbl施術明細)
        ' 行 restarts at 1 because this patient's old rows were just removed.
        Dim 行 As Integer = 0
        For Each d As 日計算 In P_日計算
            ' Reads the source entry back by index 日 - 1 to get the address and practitioner
            ' number.
            Dim 日明細 As 施術日データ = Z_施術明細(d.日 - 1)
            Dim dr As DataRow = repDataSet.tbl施術明細.NewRow
            行 += 1
            dr("患者ID") = z患者ID
            dr("行") = 行
            dr("月度") = P_月度.ToString("yyyyMM")
            dr("日") = d.日
            dr("初検料") = d.初検料
            dr("料金1") = d.料金(1)
            dr("料金2") = d.料金(2)
            dr("料金3") = d.料金(3)
            dr("料金4") = d.料金(4)
            dr("小計金額") = d.小計
            ' The name is cut to 20 characters; & "" turns Nothing into an empty string.
            dr("往療名") = IIf(d.往療, Left(日明細.前患家名 & "", 20), "")
            dr("往療住所") = IIf(d.往療, 日明細.往療住所 & "", "")
            dr("往療距離") = d.往療距離
            dr("往療料金") = d.往療料金
            dr("特別地域料金") = d.特別地域料金
            dr("訪問FLG") = d.訪問区分
            dr("施術者番号") = 日明細.施術者番号
            dr("施術報告書交付料") = d.報告書料
            dr("合計金額") = d.合計
            dr("領収金額") = d.領収金額
            dr("まる福負担額") = d.まる福負担額
            repDataSet.tbl施術明細.Rows.Add(dr)
        Next
    End Sub

    'まる福の自己負担（なし:0 1割:合計の1割 金額:その額。一部負担金を超えない）。まる福でなければ一部負担金
    Private Function まる福自己負担(ByVal 一部負担 As Decimal, ByVal 合計 As Decimal, ByVal 処理 As Integer, ByVal 上限額 As Decimal) As Decimal
        ' For a 1割 type, 合計 12,345 and 一部負担 3,700 give min(3,700, 1,230) = 1,230 when truncating.
        If Z_まる福種別 <= 0 Then Return 一部負担
        Select Case Z_まる福自己負担割合
            Case 1
                Return Math.Min(一部負担, 端数処理(合計 / 10, 処理))
            Case 2
                ' A negative remaining cap is raised to 0; the Else case means the patient pays
                ' nothing.
                Return Math.Max(0, Math.Min(一部負担, 上限額))
            Case Else
                Return 0
        End Select
    End Function
#End Region

#Region "集計（レセプト・領収書）"
    ''' <summary>
    ''' Counts and sums for one day or the whole month; arrays for 部位, 鍼灸区分 and the 旧 bands use
    ''' index 1 upward, and 組 runs 1–2.
    ''' </summary>
    Private Class 内訳
        Public 日数 As Integer
        Public 開始日 As Integer
        Public 終了日 As Integer
        Public 初検 As Boolean
        Public 初検料 As Decimal
        Public 施術料回数(2, 4) As Integer       '(組, 訪問区分)
        Public 施術料金額(2, 4) As Decimal
        Public マ回数(5) As Integer              '1:躰幹 2:右上肢 3:左上肢 4:右下肢 5:左下肢
        Public マ金額 As Decimal
        Public 変形徒手回数 As Integer
        Public 変形徒手金額 As Decimal
        Public 温罨回数 As Integer
        Public 温罨金額 As Decimal
        Public 温電回数 As Integer
        Public 温電金額 As Decimal
        Public 鍼灸回数(3) As Integer            '1:鍼 2:灸 3:鍼灸
        Public 鍼灸金額(3) As Decimal
        Public 電療回数 As Integer
        Public 電療金額 As Decimal
        Public 往療回数 As Integer               '基準距離まで
        Public 往療金額 As Decimal
        Public 往療距離 As Double
        Public 往療単価 As Decimal
        Public 加算回数 As Integer               '基準距離超
        Public 加算金額 As Decimal
        Public 加算距離 As Double
        Public 加算単価 As Decimal
        Public 旧加算回数(7) As Integer          '基準距離を超える料金帯ごと
        Public 旧加算距離(7) As Double
        Public 旧往療日(7) As String
        Public 特別地域回数 As Integer
        Public 特別地域金額 As Decimal
        Public 報告書料 As Decimal
        Public 合計 As Decimal
        Public 領収金額 As Decimal
    End Class

    '日（0:月全体）の内訳
    Private Function 内訳集計(ByVal 日 As Integer) As 内訳
        Dim s As New 内訳
        ' Bands whose start is within the base distance; starts {0, 2, 4} with base 4 give 3, so
        ' band index 3 maps to 旧 slot 1.
        Dim 基準帯数 As Integer = 0
        For i As Integer = 0 To P_往療開始距離.Count - 1
            If P_往療開始距離(i) <= Z_往療基準距離 Then 基準帯数 = i + 1
        Next
        ' Slots start empty, so the comma join below adds no leading comma.
        For n As Integer = 1 To 7
            s.旧往療日(n) = ""
        Next
        For Each d As 日計算 In P_日計算
            ' 日 = 0 takes every day; any other value takes only days with that 日.
            If 日 <> 0 AndAlso d.日 <> 日 Then Continue For
            s.日数 += 1
            If s.開始日 = 0 Then s.開始日 = d.日
            s.終了日 = d.日
            If d.初検 Then s.初検 = True
            s.初検料 += d.初検料
            If Z_施術別 = 0 Then
                ' Days with only 施術B add to the 変形徒手 and 温罨 counts but not to 施術料 or the part
                ' counts.
                If d.施術A > 0 Then
                    s.施術料回数(d.組, d.訪問区分) += 1
                    s.施術料金額(d.組, d.訪問区分) += d.施術料
                    Dim 部位() As Integer
                    ' Part flags come from the group that the day was priced with.
                    If d.組 = 2 Then
                        部位 = {0, Z_マ躰幹2, Z_マ右上肢2, Z_マ左上肢2, Z_マ右下肢2, Z_マ左下肢2}
                    Else
                        部位 = {0, Z_マ躰幹, Z_マ右上肢, Z_マ左上肢, Z_マ右下肢, Z_マ左下肢}
                    End If
                    For k As Integer = 1 To 5
                        If 部位(k) = 1 Then s.マ回数(k) += 1
                    Next
                    s.マ金額 += d.施術料
                End If
                If d.変形徒手 Then
                    s.変形徒手回数 += 1
                    s.変形徒手金額 += d.料金(2)
                End If
                If d.温罨 Then
                    s.温罨回数 += 1
                    s.温罨金額 += d.料金(3)
                End If
                If d.温電 Then
                    s.温電回数 += 1
                    s.温電金額 += d.料金(4)
                End If
            ElseIf Z_施術別 = 1 Then
                s.施術料回数(d.組, d.訪問区分) += 1
                s.施術料金額(d.組, d.訪問区分) += d.施術料
                s.鍼灸回数(d.鍼灸区分) += 1
                s.鍼灸金額(d.鍼灸区分) += d.施術料
                If d.電療 Then
                    s.電療回数 += 1
                    s.電療金額 += d.料金(4)
                End If
            End If
            If d.往療料金 > 0 Then
                ' The split is by distance rather than by band, so a distance equal to the base
                ' counts as up to the base.
                If d.往療距離 <= Z_往療基準距離 Then
                    s.往療回数 += 1
                    s.往療金額 += d.往療料金
                    ' The largest distance sets the shown distance and unit price; >= lets a later
                    ' equal distance replace an earlier one.
                    If d.往療距離 >= s.往療距離 Then
                        s.往療距離 = d.往療距離
                        s.往療単価 = d.往療料金
                    End If
                Else
                    s.加算回数 += 1
                    s.加算金額 += d.往療料金
                    If d.往療距離 >= s.加算距離 Then
                        s.加算距離 = d.往療距離
                        s.加算単価 = d.往療料金
                    End If
                    ' Bands above the base map to 旧 slots 1–7; lower values clamp to 1, and
                    ' anything past 7 folds into 7.
                    Dim n As Integer = Math.Min(7, Math.Max(1, d.往療帯 + 1 - 基準帯数))
                    s.旧加算回数(n) += 1
                    s.旧加算距離(n) = Math.Max(s.旧加算距離(n), d.往療距離)
                    ' Days are joined with commas, for example "3,10,17".
                    s.旧往療日(n) &= IIf(s.旧往療日(n) = "", "", ",") & d.日
                End If
            End If
            If d.特別地域料金 > 0 Then
                s.特別地域回数 += 1
                s.特別地域金額 += d.特別地域料金
            End If
            s.報告書料 += d.報告書料
            s.合計 += d.合計
            s.領収金額 += d.領収金額
        Next
        ' With no up-to-base travel day, the unit price falls back to the first band's fee.
        If s.往療単価 = 0 AndAlso P_往療料金.Count > 0 Then s.往療単価 = P_往療料金(0)
        Return s
    End Function

    '施術単価（組ごと）
    Private Function 施術単価(ByVal 組 As Integer, ByVal 訪問区分 As Integer) As Decimal
        ' Returns 0 for an out-of-range 部位数 or an unknown 施術別.
        If Z_施術別 = 0 Then
            Dim 部位数 As Integer = IIf(組 = 2, Z_部位数2, Z_部位数)
            If 部位数 < 1 OrElse 部位数 > 5 Then Return 0
            Return P_マ料金(部位数, 訪問区分)
        ElseIf Z_施術別 = 1 Then
            Return P_鍼料金(組, 訪問区分)
        End If
        Return 0
    End Function

    '施術日の印（○:施術 往:往療料の日 ①～④:訪問施術料）
    Private Function 施術日印(ByVal d As 日計算) As String
        ' Under the new rules a visit day shows its category mark (category 2 shows ②); otherwise
        ' a travel-fee day shows 往 and every other day ○.
        If d.訪問区分 > 0 AndAlso P_新様式 Then Return Mid("①②③④", d.訪問区分, 1)
        If d.往療料金 > 0 Then Return "往"
        Return "○"
    End Function

    '患者IDの行を除く
    Private Sub 患者行削除(ByVal t As DataTable)
        ' Single quotes in the ID are doubled so that the Select filter remains a well-formed
        ' string literal.
        For Each r As DataRow In t.Select("患者ID='" & Replace(P_患者ID, "'", "''") & "'")
            t.Rows.Remove(r)
        Next
    End Sub

    '患者IDの行（なければ追加）
    Private Function 患者行(ByVal t As DataTable) As DataRow
        ' Returns the first existing row, so a table that isn't cleared first has its row updated
        ' column by column, and columns not set keep their earlier values.
        Dim rows() As DataRow = t.Select("患者ID='" & Replace(P_患者ID, "'", "''") & "'")
        If rows.Length > 0 Then Return rows(0)
        Dim r As DataRow = t.NewRow
        r("患者ID") = P_患者ID
        t.Rows.Add(r)
        Return r
    End Function

    '施術日の表（列 "1"～"31"）
    Private Sub 施術日設定(ByVal r As DataRow, ByVal 日 As Integer)
        ' All 31 columns are blanked first, so untreated days and days past the month's end print
        ' empty.
        For n As Integer = 1 To 31
            r(n.ToString) = ""
        Next
        For Each d As 日計算 In P_日計算
            ' 日 = 0 marks every treatment day; any other value marks only that day.
            If 日 = 0 OrElse d.日 = 日 Then r(d.日.ToString) = 施術日印(d)
        Next
    End Sub
#End Region

#Region "レセプト内訳データ作成"
    ''' <summary>
    ''' 直前の 施術明細集計 の結果から、レセプトの内訳（tblレセプト施術内容・tblレセプト施術日・
    ''' tblレセプト往療・tblレセプト旧往療）を作る。
    ''' </summary>
    Public Sub レセプト内訳データ作成(ByVal z患者ID As String)
        ' Must follow 施術明細集計 for the same patient, because 内訳集計 reads P_日計算 and the loaded price
        ' table.
        P_患者ID = z患者ID
        Dim s As 内訳 = 内訳集計(0)

        '施術内容
        患者行削除(repDataSet.tblレセプト施術内容)
        Dim r As DataRow = 患者行(repDataSet.tblレセプト施術内容)
        施術料列設定(r, s, "マ")
        ' k is the 訪問区分 0–4; the columns ending in 2 hold group 2.
        For k As Integer = 0 To 4
            r("施術料" & k & "単価") = 施術単価(1, k)
            r("施術料" & k & "回数") = s.施術料回数(1, k)
            r("施術料" & k & "金額") = s.施術料金額(1, k)
            r("施術料" & k & "単価2") = 施術単価(2, k)
            r("施術料" & k & "回数2") = s.施術料回数(2, k)
            r("施術料" & k & "金額2") = s.施術料金額(2, k)
        Next
        r("マ部位数") = Z_部位数
        r("マ部位数2") = Z_部位数2
        r("変単価") = P_変形徒手単価
        Dim 肢() As Integer = {Z_変右上肢, Z_変左上肢, Z_変右下肢, Z_変左下肢}
        Dim 肢名() As String = {"右上肢", "左上肢", "右下肢", "左下肢"}
        For k As Integer = 0 To 3
            ' Every flagged limb shows the month's whole 変形徒手 count, with amount = count ×
            ' per-limb price; 8 days at 100 gives 800 for each flagged limb.
            r("変形徒手回数" & 肢名(k)) = IIf(肢(k) = 1, s.変形徒手回数, 0)
            r("変形徒手金額" & 肢名(k)) = IIf(肢(k) = 1, s.変形徒手回数 * P_変形徒手単価, 0)
        Next

        '施術日
        患者行削除(repDataSet.tblレセプト施術日)
        r = 患者行(repDataSet.tblレセプト施術日)
        施術日設定(r, 0)

        '往療（基準距離まで／基準距離超）
        患者行削除(repDataSet.tblレセプト往療)
        r = 患者行(repDataSet.tblレセプト往療)
        r("往療距離") = s.往療距離
        r("往療単価") = s.往療単価
        r("往療回数") = s.往療回数
        r("往療金額") = s.往療金額
        r("往療距離_加算") = s.加算距離
        r("往療単価_加算") = s.加算単価
        r("往療回数_加算") = s.加算回数
        r("往療金額_加算") = s.加算金額
        r("特別地域単価") = P_特別地域単価
        r("特別地域回数") = s.特別地域回数
        r("特別地域金額") = s.特別地域金額

        '旧様式の往療（基準距離まで、基準距離を超える料金帯ごとの距離・回数・往療日）
        患者行削除(repDataSet.tblレセプト旧往療)
        r = 患者行(repDataSet.tblレセプト旧往療)
        r("往療距離_基準") = s.往療距離
        r("往療回数_基準") = s.往療回数
        ' 旧 slots 1–7 come from the band mapping in 内訳集計.
        For n As Integer = 1 To 7
            r("往療距離_加算" & n) = s.旧加算距離(n)
            r("往療回数_加算" & n) = s.旧加算回数(n)
            r("往療日" & n) = s.旧往療日(n)
        Next
    End Sub
#End Region

#Region "領収書"
    ''' <summary>月間の領収書データ（mode 0:領収書 1:明細書も）。</summary>
    Public Sub 領収書_月間データ作成(ByVal mode As Integer)
        領収書データ作成(mode, 0)
    End Sub

    ''' <summary>1日分の領収書データ（mode 0:領収書 1:明細書も）。</summary>
    Public Sub 領収書_１日データ作成(ByVal mode As Integer, ByVal 日 As Integer)
        領収書データ作成(mode, 日)
    End Sub

    ''' <summary>
    ''' Unlike the レセプト builder, it deletes no rows first and keeps P_患者ID from the preceding call.
    ''' </summary>
    Private Sub 領収書データ作成(ByVal mode As Integer, ByVal 日 As Integer)
        Dim s As 内訳 = 内訳集計(日)
        '一部負担金：月は [保険請求端数処理] MONTH の Z_一部負担金、1日はその日の領収金額（DAY）
        Dim 一部負担 As Decimal = IIf(日 = 0, Z_一部負担金, s.領収金額)

        Dim r As DataRow = 患者行(repDataSet.tbl領収書)
        ' With no treatment days the period fields are blank; the year text drops its leading
        ' zero, so "06" becomes "6".
        r("施術期間_年号") = IIf(s.日数 = 0, "", P_月度.ToString("gg", CI_jaJP))
        r("施術期間_年") = IIf(s.日数 = 0, "", P_月度.ToString("yy", CI_jaJP).TrimStart("0"c))
        r("施術期間_月") = IIf(s.日数 = 0, "", P_月度.Month.ToString)
        r("施術期間_日自") = IIf(s.日数 = 0, "", s.開始日.ToString)
        r("施術期間_日至") = IIf(s.日数 = 0, "", s.終了日.ToString)
        r("施術日数") = s.日数
        r("施術合計額") = s.合計
        r("一部負担金") = 一部負担
        ' Only one of the two fee columns is non-zero, chosen by 施術別.
        If Z_施術別 = 0 Then
            r("ﾏｯｻｰｼﾞ金額") = s.マ金額 + s.変形徒手金額 + s.温罨金額 + s.温電金額
            r("鍼灸金額") = 0
        Else
            r("ﾏｯｻｰｼﾞ金額") = 0
            r("鍼灸金額") = s.鍼灸金額(1) + s.鍼灸金額(2) + s.鍼灸金額(3) + s.電療金額
        End If
        r("初検料") = s.初検料
        r("特別地域金額") = s.特別地域金額
        ' Combines the up-to-base and beyond-base travel fees.
        r("往療金額") = s.往療金額 + s.加算金額
        r("施術報告書交付料") = s.報告書料

        施術日設定(患者行(repDataSet.tbl領収書施術日), 日)

        ' Only mode 1 continues on to build the two detail sheets.
        If mode <> 1 Then Exit Sub

        '明細書（前回交付日はレセプト傷病から）
        Dim 前回() As String = {"", "", ""}
        ' 前回交付 comes from the patient's first tblレセプト傷病 row; with none, the three fields stay
        ' empty.
        Dim 傷病() As DataRow = repDataSet.tblレセプト傷病.Select("患者ID='" & Replace(P_患者ID, "'", "''") & "'")
        If 傷病.Length > 0 Then
            前回 = {傷病(0)("前回交付年号").ToString, 傷病(0)("前回交付年").ToString, 傷病(0)("前回交付月").ToString}
        End If

        r = 患者行(repDataSet.tbl領収書明細書)
        r("施術合計額") = s.合計
        r("一部負担金") = 一部負担
        r("前回交付年号") = 前回(0)
        r("前回交付年") = 前回(1)
        r("前回交付月") = 前回(2)
        r("施術報告書交付料") = s.報告書料
        r("特別地域加算回数") = s.特別地域回数
        r("特別地域加算金額") = s.特別地域金額
        r("往療回数") = s.往療回数 + s.加算回数
        r("往療金額") = s.往療金額 + s.加算金額
        For k As Integer = 0 To 4
            ' Groups 1 and 2 are merged for each 訪問区分 here.
            r("施術料" & k & "回数") = s.施術料回数(1, k) + s.施術料回数(2, k)
            r("施術料" & k & "金額") = s.施術料金額(1, k) + s.施術料金額(2, k)
        Next
        r("温罨回数") = s.温罨回数
        r("温罨金額") = s.温罨金額
        r("温電回数") = s.温電回数
        r("温電金額") = s.温電金額
        r("変形徒手回数") = s.変形徒手回数
        r("変形徒手金額") = s.変形徒手金額
        r("初検料") = s.初検料
        r("電療回数") = s.電療回数
        r("電療金額") = s.電療金額

        ' The old-style sheet splits travel into up-to-base and beyond-base, and fills the shared
        ' fee columns with the ﾏｯｻｰｼﾞ prefix.
        r = 患者行(repDataSet.tbl領収書旧明細書)
        r("施術合計額") = s.合計
        r("一部負担金") = 一部負担
        r("前回交付年号") = 前回(0)
        r("前回交付年") = 前回(1)
        r("前回交付月") = 前回(2)
        r("施術報告書交付料") = s.報告書料
        r("往療単価_まで") = s.往療単価
        r("往療回数_まで") = s.往療回数
        r("往療金額_まで") = s.往療金額
        r("往療単価_超") = s.加算単価
        r("往療回数_超") = s.加算回数
        r("往療金額_超") = s.加算金額
        施術料列設定(r, s, "ﾏｯｻｰｼﾞ")
    End Sub

    ''' <summary>
    ''' The fee columns that tblレセプト施術内容 and tbl領収書旧明細書 both hold (初検料, massage by body
    ''' part, 変形徒手, 温罨, 温電, 鍼灸, 電療); the massage columns begin with マ列名.
    ''' </summary>
    Private Sub 施術料列設定(ByVal r As DataRow, ByVal s As 内訳, ByVal マ列名 As String)
        r("初検料FLG") = IIf(s.初検, 1, 0)
        r("初検料") = s.初検料
        ' Part amounts use the group-1 通所 price whatever the day's group or category: a price of
        ' 350 with 4 躰幹 days gives 1,400.
        r(マ列名 & "単価") = P_マ料金(1, 0)
        Dim 部位名() As String = {"", "躰幹", "右上肢", "左上肢", "右下肢", "左下肢"}
        For k As Integer = 1 To 5
            r(マ列名 & "回数" & 部位名(k)) = s.マ回数(k)
            r(マ列名 & "金額" & 部位名(k)) = s.マ回数(k) * P_マ料金(1, 0)
        Next
        r("変形徒手肢数") = Z_肢数
        ' The 単価 column holds the day price for all limbs, that is, the per-limb price × Z_肢数.
        r("変形徒手単価") = P_変形徒手単価 * Z_肢数
        r("変形徒手回数") = s.変形徒手回数
        r("変形徒手金額") = s.変形徒手金額
        r("温罨単価") = P_温罨単価
        r("温罨回数") = s.温罨回数
        r("温罨金額") = s.温罨金額
        r("温電単価") = P_温電単価
        r("温電回数") = s.温電回数
        r("温電金額") = s.温電金額
        Dim 鍼灸名() As String = {"", "鍼", "灸", "鍼灸"}
        For k As Integer = 1 To 3
            ' 鍼 and 灸 show the 1-術 通所 price, and 鍼灸 the 2-術 price.
            r(鍼灸名(k) & "単価") = P_鍼料金(IIf(k = 3, 2, 1), 0)
            r(鍼灸名(k) & "回数") = s.鍼灸回数(k)
            r(鍼灸名(k) & "金額") = s.鍼灸金額(k)
        Next
        r("電気鍼FLG") = F_電気鍼FLG
        r("電気温灸器FLG") = F_電気温灸器FLG
        r("電気光線器具FLG") = F_電気光線器具FLG
        r("電療単価") = P_電療単価
        r("電療回数") = s.電療回数
        r("電療金額") = s.電療金額
    End Sub
#End Region

#Region "往療内訳表データ作成"
    ''' <summary>
    ''' tblレセプト患者の n 行目の患者の往療日（tbl施術明細の往療料のある日）を tbl往療内訳表 に1日1行で作る。
    ''' </summary>
    Public Sub 往療内訳表データ作成(ByVal n As Integer)
        ' An out-of-range row index does nothing.
        If n < 0 OrElse n >= repDataSet.tblレセプト患者.Rows.Count Then Exit Sub
        Dim p As DataRow = repDataSet.tblレセプト患者.Rows(n)
        Dim id As String = p("患者ID").ToString
        ' This patient's earlier rows are removed, so the table is rebuilt for them.
        For Each r As DataRow In repDataSet.tbl往療内訳表.Select("患者ID='" & Replace(id, "'", "''") & "'")
            repDataSet.tbl往療内訳表.Rows.Remove(r)
        Next
        Dim 施術場所 As String = p("患者住所").ToString
        ' Falls back to the insured person's address when the patient address is empty.
        If String.IsNullOrEmpty(施術場所) Then 施術場所 = p("被保険者住所").ToString

        Dim 行 As Integer = 0
        ' Takes this patient's rows that have a travel fee, sorted by 日; new-rules visit days
        ' carry no travel fee, so they are left out.
        For Each d As DataRow In repDataSet.tbl施術明細.Select("(患者ID='" & Replace(id, "'", "''") & "') AND (往療料金>0)", "日")
            Dim r As DataRow = repDataSet.tbl往療内訳表.NewRow
            行 += 1
            r("患者ID") = id
            r("行") = 行
            r("患者名") = p("患者名")
            r("ﾌﾘｶﾞﾅ") = p("ﾌﾘｶﾞﾅ")
            r("法定FLG") = p("法定FLG")
            r("県番号") = p("県番号")
            r("保険者番号") = p("保険者番号")
            r("被保険者住所") = p("被保険者住所")
            r("往療理由ｺｰﾄﾞ1") = p("往療理由ｺｰﾄﾞ1")
            r("往療理由ｺｰﾄﾞ2") = p("往療理由ｺｰﾄﾞ2")
            r("往療理由ｺｰﾄﾞ3") = p("往療理由ｺｰﾄﾞ3")
            r("往療理由その他") = Left(p("往療理由").ToString, 40)
            r("保健所登録区分") = p("保健所登録区分")
            r("往療日") = d("日").ToString
            '同一建物（旧様式の訪問施術2以上）
            r("同一建物") = IIf(CInt(d("訪問FLG")) >= 2, "○", "")
            ' Looks the name up in M従事施術者名 by number and falls back to M施術者名 when the number is
            ' out of range or the name is empty.
            Dim 番号 As Integer = CInt(d("施術者番号"))
            Dim 施術者 As String = ""
            If 番号 >= 0 AndAlso 番号 <= M従事施術者名.Length - 1 Then 施術者 = M従事施術者名(番号)
            If String.IsNullOrEmpty(施術者) Then 施術者 = M施術者名
            r("施術者名") = Left(施術者 & "", 20)
            Dim 起点 As String = d("往療名").ToString
            ' The address is appended in full-width brackets after the name only when it is
            ' non-empty.
            If Not String.IsNullOrEmpty(d("往療住所").ToString) Then 起点 &= "（" & d("往療住所").ToString & "）"
            r("往療の起点") = 起点
            r("施術した場所") = 施術場所
            repDataSet.tbl往療内訳表.Rows.Add(r)
        Next
    End Sub
#End Region

#Region "状態記入書_頻回確認"
    ''' <summary>
    ''' 当月から遡って（初療の月まで、最大12か月）16日以上施術した月を月度ごとのデータから探し、
    ''' 直近5か月を古い順に Z状態記入書頻回 に入れる。患者は患者名と生年月日（"yyyy/M/d"）で照合する。
    ''' </summary>
    Public Sub 状態記入書_頻回確認(ByVal 患者名 As String, ByVal 生年月日 As String, ByVal 初療日 As String)
        ' All five slots are cleared first, so any slot that isn't filled prints empty.
        For i As Integer = 0 To Z状態記入書頻回.Length - 1
            Z状態記入書頻回(i).年号 = ""
            Z状態記入書頻回(i).年 = ""
            Z状態記入書頻回(i).月 = ""
        Next

        Dim 当月 As Date = Date.Parse(M月度)
        当月 = New Date(当月.Year, 当月.Month, 1)
        ' Without a parseable 初療日 the limit is Date.MinValue, so only the 12-month cap stops the
        ' loop.
        Dim 初療月 As Date = Date.MinValue
        If IsDate(初療日) Then
            初療月 = Date.Parse(初療日)
            初療月 = New Date(初療月.Year, 初療月.Month, 1)
        End If

        Dim 頻回 As New List(Of Date)
        ' n = 0 is the current month; a current month of 3 with 初療 in month 1 of the same year
        ' checks months 3, 2 and 1.
        For n As Integer = 0 To 11
            Dim 月 As Date = 当月.AddMonths(-n)
            If 月 < 初療月 Then Exit For
            Dim 月ﾃﾞｰﾀ As String = DATA_Path & 月.ToString("yyyyMM") & "\鍼フォニー.dat"
            ' A month with no database file is skipped, not treated as the end of the search.
            If Not IO.File.Exists(月ﾃﾞｰﾀ) Then Continue For
            ' Each month opens its own connection, leaving the shared Cnn and Cmd untouched.
            Using zCnn As New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & 月ﾃﾞｰﾀ & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
                zCnn.Open()
                Using zCmd As OleDbCommand = zCnn.CreateCommand()
                    zCmd.CommandText = "SELECT * FROM [Q_状態記入書・頻回確認（16回以上）] WHERE (機関ID=?)"
                    zCmd.Parameters.Add("@機関ID", OleDbType.Integer).Value = M機関ID
                    Dim zRdr As OleDbDataReader = zCmd.ExecuteReader()
                    Do While zRdr.Read
                        ' The match is exact text equality on the name and birth-date string, so
                        ' the caller's format must match the query's text.
                        If zRdr("患者名").ToString = 患者名 AndAlso zRdr("@生年月日").ToString = 生年月日 Then
                            頻回.Add(月)
                            Exit Do
                        End If
                    Loop
                    zRdr.Close()
                End Using
            End Using
            ' Stops once five months are found; they are the most recent ones, because the loop
            ' walks backwards.
            If 頻回.Count = Z状態記入書頻回.Length Then Exit For
        Next

        頻回.Reverse()
        ' After Reverse, the oldest month found sits in slot 0.
        For i As Integer = 0 To 頻回.Count - 1
            Z状態記入書頻回(i).年号 = 頻回(i).ToString("gg", CI_jaJP)
            Z状態記入書頻回(i).年 = 頻回(i).ToString("yy", CI_jaJP).TrimStart("0"c)
            Z状態記入書頻回(i).月 = 頻回(i).Month.ToString
        Next
    End Sub
#End Region

End Module

''' <summary>帳票用の文字列調整。</summary>
Module VBStrings

    '1行のバイト数（Shift_JIS）
    Private Const 改行バイト数 As Integer = 60

    ''' <summary>
    ''' "施術者名：1,5,12日" のような行を、1行が 改行バイト数 以内になるように区切り（","）の後で改行し、
    ''' 2行目以降を "：" までの幅だけ字下げする。
    ''' </summary>
    Public Function 改行調整(ByVal 文字列 As String) As String
        ' Bytes are counted in code page 932, so each full-width character counts as 2.
        If String.IsNullOrEmpty(文字列) Then Return ""
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(932)
        ' Text within the limit is returned unchanged.
        If enc.GetByteCount(文字列) <= 改行バイト数 Then Return 文字列

        ' p is the position just after the first "："; when there is none it is 0, and the whole
        ' string is split on commas.
        Dim p As Integer = 文字列.IndexOf("："c) + 1
        Dim 字下げ As String = ""
        ' Indents only when the label is under 30 bytes; "施術者：" is 8 bytes, which gives 8 spaces.
        If p > 0 AndAlso enc.GetByteCount(文字列.Substring(0, p)) < 改行バイト数 \ 2 Then
            字下げ = Space(enc.GetByteCount(文字列.Substring(0, p)))
        End If

        Dim 結果 As New System.Text.StringBuilder
        ' 行頭 records each line's starting text, so a break happens only after the line has gained
        ' at least one word.
        Dim 行 As String = 文字列.Substring(0, p)
        Dim 行頭 As String = 行
        Dim rest As String = 文字列.Substring(p)
        Do While rest.Length > 0
            Dim q As Integer = rest.IndexOf(","c)
            ' Each word keeps its trailing comma; the last word may have none.
            Dim 語 As String = IIf(q < 0, rest, rest.Substring(0, q + 1))
            rest = rest.Substring(語.Length)
            ' A single word longer than the limit is still placed whole on its own line.
            If 行 <> 行頭 AndAlso enc.GetByteCount(行 & 語) > 改行バイト数 Then
                結果.Append(行).Append(vbCrLf)
                行 = 字下げ
                行頭 = 行
            End If
            行 &= 語
        Loop
        結果.Append(行)
        Return 結果.ToString
    End Function

End Module
