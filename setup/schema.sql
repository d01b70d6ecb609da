-- A month database Data\<yyyyMM>\鍼フォニー.dat, in plain SQLite SQL (load it with sqlite3 or any
-- SQLite client). It is the database as the code expects it now: the shape that 016_Install's last
-- step (Ver241001) leaves, which is why Exe\バージョン.INI ships VERSION=20241001.
--
-- * Column types are chosen so that Mono.Data.Sqlite hands back what Access gave the code:
--   SMALLINT -> Int16, INT -> Int32, MONEY -> Decimal, DOUBLE -> Double, DATETIME -> DateTime,
--   VARCHAR(n) / TEXT -> String.
-- * Dates are stored as ISO text 'yyyy-MM-dd HH:mm:ss'. The five DATETIME columns have no default:
--   every path that adds a row writes them, and neither 0 nor '' could be read back as a date.
--   Every other non-key column has a default (0 or ''), as 016_Install back-fills added columns.
-- * Tables that the code fills with an INSERT without a column list keep exactly that order and
--   no other column. Positions the code fills with a constant and never reads by name are called
--   予備 (spare).
-- * M_管理.月度 is set by whoever creates the month file (start.sh, tests/TestInstall.vb); the seed
--   below gives it the first day of the current month.
-- * The postal-code table M_郵便番号 lives in another file (setup/zip.sql).

PRAGMA encoding = 'UTF-8';
BEGIN;

-------------------------------------------------------------------------------------------------
-- Masters
-------------------------------------------------------------------------------------------------

-- System and month control: exactly one row, no key.
CREATE TABLE [M_管理] (
    月度 DATETIME,
    機関ID INT DEFAULT 0,
    往療基準距離 INT DEFAULT 0,
    施術報告書交付料 MONEY DEFAULT 0,
    県番号 VARCHAR(2) DEFAULT '',
    最大距離 DOUBLE DEFAULT 0,
    会社名1 VARCHAR(50) DEFAULT '',
    会社名2 VARCHAR(50) DEFAULT ''
);

-- Practitioner / clinic. 55 columns in the order of 019_M's INSERT (M_機関登録 保存).
CREATE TABLE [M_機関] (
    機関ID INT PRIMARY KEY,
    機関ｺｰﾄﾞ VARCHAR(20) DEFAULT '',
    予備1 VARCHAR(50) DEFAULT '',
    予備2 VARCHAR(50) DEFAULT '',
    施術所名 VARCHAR(50) DEFAULT '',
    施術所ﾌﾘｶﾞﾅ VARCHAR(50) DEFAULT '',
    施術者名 VARCHAR(50) DEFAULT '',
    施術者ﾌﾘｶﾞﾅ VARCHAR(50) DEFAULT '',
    郵便番号 VARCHAR(8) DEFAULT '',
    所在地 VARCHAR(100) DEFAULT '',
    予備3 VARCHAR(50) DEFAULT '',
    電話番号 VARCHAR(20) DEFAULT '',
    予備4 INT DEFAULT 0,
    預金種別 SMALLINT DEFAULT 0,
    金融機関ｺｰﾄﾞ VARCHAR(10) DEFAULT '',
    金融機関名 VARCHAR(50) DEFAULT '',
    金融機関種別 SMALLINT DEFAULT 0,
    支店ｺｰﾄﾞ VARCHAR(10) DEFAULT '',
    支店名 VARCHAR(50) DEFAULT '',
    支店種別 SMALLINT DEFAULT 0,
    口座番号 VARCHAR(20) DEFAULT '',
    口座名義人 VARCHAR(100) DEFAULT '',
    口座名義人ﾌﾘｶﾞﾅ VARCHAR(100) DEFAULT '',
    委任人FLG SMALLINT DEFAULT 0,
    委任人名 VARCHAR(50) DEFAULT '',
    委任人郵便番号 VARCHAR(8) DEFAULT '',
    委任人住所 VARCHAR(100) DEFAULT '',
    代理人名 VARCHAR(100) DEFAULT '',
    予備5 VARCHAR(50) DEFAULT '',
    代理人郵便番号 VARCHAR(8) DEFAULT '',
    代理人住所 VARCHAR(100) DEFAULT '',
    予備6 VARCHAR(50) DEFAULT '',
    代理人預金種別 SMALLINT DEFAULT 0,
    代理人金融機関ｺｰﾄﾞ VARCHAR(10) DEFAULT '',
    代理人金融機関名 VARCHAR(50) DEFAULT '',
    代理人金融機関種別 SMALLINT DEFAULT 0,
    代理人支店ｺｰﾄﾞ VARCHAR(10) DEFAULT '',
    代理人支店名 VARCHAR(50) DEFAULT '',
    代理人支店種別 SMALLINT DEFAULT 0,
    代理人口座番号 VARCHAR(20) DEFAULT '',
    代理人口座名義人 VARCHAR(100) DEFAULT '',
    代理人口座名義人ﾌﾘｶﾞﾅ VARCHAR(100) DEFAULT '',
    施術者登録番号 VARCHAR(20) DEFAULT '',
    県外_機関県番号1 VARCHAR(2) DEFAULT '00',
    県外_機関ｺｰﾄﾞ1 VARCHAR(20) DEFAULT '',
    県外_機関県番号2 VARCHAR(2) DEFAULT '00',
    県外_機関ｺｰﾄﾞ2 VARCHAR(20) DEFAULT '',
    県外_表別1 VARCHAR(10) DEFAULT '',
    県外_表別2 VARCHAR(10) DEFAULT '',
    保健所登録区分 SMALLINT DEFAULT 0,
    予備7 VARCHAR(50) DEFAULT '',
    FAX番号 VARCHAR(20) DEFAULT '',
    会員番号 VARCHAR(20) DEFAULT '',
    予備8 VARCHAR(50) DEFAULT '',
    予備9 VARCHAR(50) DEFAULT ''
);

-- Staff of a clinic, rows 1..9 (019_M: VALUES(機関ID, @No, @施術者名, @略称)).
CREATE TABLE [M_機関（従事施術者）] (
    機関ID INT,
    IndexNo SMALLINT,
    施術者名 VARCHAR(50) DEFAULT '',
    略称名 VARCHAR(10) DEFAULT '',
    PRIMARY KEY (機関ID, IndexNo)
);

-- Eras. 開始西暦 is the Gregorian year before the era's year 1 (year = era year + 開始西暦).
-- 使用FLG orders the eras offered for 発病/初療/資格取得, 現在FLG those for 同意/交付/評価 and the like.
CREATE TABLE [M_年号] (
    年号ｺｰﾄﾞ SMALLINT PRIMARY KEY,
    年号名 VARCHAR(4) DEFAULT '',
    使用FLG SMALLINT DEFAULT 0,
    現在FLG SMALLINT DEFAULT 0,
    開始西暦 SMALLINT DEFAULT 0
);

-- Insurance types. 法定FLG: 1 国保, 2 退職, 3 後期高齢者, 9 others. ﾚｾﾌﾟﾄ委任代理人: 0 委任人,
-- 1 代理人, 2 償還払い. ﾚｾﾌﾟﾄ表面 '×' means the type has no claim form.
CREATE TABLE [M_保険種別] (
    保険種別ｺｰﾄﾞ SMALLINT PRIMARY KEY,
    保険種別名 VARCHAR(20) DEFAULT '',
    料金FLG SMALLINT DEFAULT 0,
    料金端数処理 SMALLINT DEFAULT 0,
    法定FLG SMALLINT DEFAULT 0,
    ﾚｾﾌﾟﾄ委任代理人 SMALLINT DEFAULT 0,
    ﾚｾﾌﾟﾄ表面 VARCHAR(10) DEFAULT '',
    ﾚｾﾌﾟﾄ表面（県外） VARCHAR(10) DEFAULT '',
    ﾚｾﾌﾟﾄ施術者番号 SMALLINT DEFAULT 0,
    ﾚｾﾌﾟﾄ支払機関 SMALLINT DEFAULT 0,
    ﾚｾﾌﾟﾄ保種略称 VARCHAR(4) DEFAULT ''
);

-- Local welfare (まる福) types; code 0 "なし" is added by the code, so rows start at 1.
CREATE TABLE [M_まる福] (
    種別ｺｰﾄﾞ SMALLINT PRIMARY KEY,
    種別名 VARCHAR(20) DEFAULT '',
    略称 VARCHAR(2) DEFAULT '',
    申請集計表 SMALLINT DEFAULT 0,
    申請者FLG SMALLINT DEFAULT 0
);

CREATE TABLE [M_続柄] (
    続柄ｺｰﾄﾞ SMALLINT PRIMARY KEY,
    続柄名 VARCHAR(10) DEFAULT ''
);

-- Acupuncture treatment kinds (016: INSERT VALUES(1,'鍼')).
CREATE TABLE [M_鍼灸施術] (
    鍼灸施術ｺｰﾄﾞ SMALLINT PRIMARY KEY,
    鍼灸施術名 VARCHAR(20) DEFAULT ''
);

-- Disease names (010_M: VALUES(@ID, @名称, 0)). 010_M edits only 鍼灸FLG=0 rows, with IDs from 10;
-- the 鍼灸FLG=1 rows below 10 ship with the program.
CREATE TABLE [M_傷病] (
    傷病ID INT PRIMARY KEY,
    傷病名 VARCHAR(50) DEFAULT '',
    鍼灸FLG SMALLINT DEFAULT 0
);

-- Consenting doctors (002_E: VALUES('001', @医師名, @フリガナ, @病院名, @住所, '')).
CREATE TABLE [M_医師] (
    医師ID VARCHAR(3) PRIMARY KEY,
    医師名 VARCHAR(50) DEFAULT '',
    ﾌﾘｶﾞﾅ VARCHAR(50) DEFAULT '',
    病院名 VARCHAR(50) DEFAULT '',
    住所 VARCHAR(100) DEFAULT '',
    予備 VARCHAR(50) DEFAULT ''
);

CREATE TABLE [M_被保険者証記号] (
    被保険者証記号ｺｰﾄﾞ INT PRIMARY KEY,
    被保険者証記号名 VARCHAR(50) DEFAULT ''
);

CREATE TABLE [M_保険者番号] (
    保険者番号 VARCHAR(8) PRIMARY KEY,
    保険者名 VARCHAR(50) DEFAULT '',
    所在地 VARCHAR(100) DEFAULT ''
);

CREATE TABLE [M_保険者番号（後期高齢者）] (
    保険者番号 VARCHAR(8) PRIMARY KEY,
    保険者名 VARCHAR(50) DEFAULT '',
    市町村名 VARCHAR(50) DEFAULT '',
    所在地 VARCHAR(100) DEFAULT ''
);

-- Billing destination per insurer; only Q_集計表 reads it and nothing maintains it.
CREATE TABLE [M_保険請求先番号] (
    保険者番号 VARCHAR(8) PRIMARY KEY,
    請求先番号 VARCHAR(8) DEFAULT '',
    請求先名 VARCHAR(50) DEFAULT ''
);

CREATE TABLE [M_福祉番号] (
    福祉番号 VARCHAR(8) PRIMARY KEY,
    市町村名 VARCHAR(50) DEFAULT ''
);

-- Print settings per insurer. 委任代理人 -1 = not set.
CREATE TABLE [M_印刷設定] (
    保険者番号 VARCHAR(8) PRIMARY KEY,
    委任代理人 SMALLINT DEFAULT 0,
    総括票 SMALLINT DEFAULT 0,
    委任申請者 SMALLINT DEFAULT 0,
    施術者番号 SMALLINT DEFAULT 0
);

-- Prefectures, two-digit codes ('01' .. '47').
CREATE TABLE [M_県番号] (
    県番号 VARCHAR(2) PRIMARY KEY,
    県名 VARCHAR(10) DEFAULT ''
);

-- Fee tables. 料金FLG 0 = the normal fees, 1 = the 労 fees (018_M shows them side by side).
CREATE TABLE [M_マッサージ料金] (
    料金FLG SMALLINT,
    部位数 SMALLINT,
    初回料金 MONEY DEFAULT 0,
    温罨料金 MONEY DEFAULT 0,
    温電料金 MONEY DEFAULT 0,
    通所 INT DEFAULT 0,
    訪問1 INT DEFAULT 0,
    訪問2 INT DEFAULT 0,
    訪問3 INT DEFAULT 0,
    訪問4 INT DEFAULT 0,
    変形徒手料金 INT DEFAULT 0,
    PRIMARY KEY (料金FLG, 部位数)
);

CREATE TABLE [M_鍼灸料金] (
    料金FLG SMALLINT,
    初回料金 MONEY DEFAULT 0,
    術数 INT,
    通所 MONEY DEFAULT 0,
    訪問1 MONEY DEFAULT 0,
    訪問2 MONEY DEFAULT 0,
    訪問3 MONEY DEFAULT 0,
    訪問4 MONEY DEFAULT 0,
    電療料金 MONEY DEFAULT 0,
    PRIMARY KEY (料金FLG, 術数)
);

CREATE TABLE [M_往療料金] (
    料金FLG SMALLINT,
    料金ID SMALLINT,
    開始距離 DOUBLE DEFAULT 0,
    終了距離 DOUBLE DEFAULT 0,
    往療料金 MONEY DEFAULT 0,
    特別地域加算 MONEY DEFAULT 0,
    PRIMARY KEY (料金FLG, 料金ID)
);

-- Kept for 016_Install; since 202406 the fee lives in M_マッサージ料金.変形徒手料金.
CREATE TABLE [M_変形徒手料金] (
    料金FLG SMALLINT,
    肢数 SMALLINT,
    初回料金 MONEY DEFAULT 0,
    料金 MONEY DEFAULT 0,
    PRIMARY KEY (料金FLG, 肢数)
);

-------------------------------------------------------------------------------------------------
-- Patients (one row per patient in each E_患者シート table, except the visit lines)
-------------------------------------------------------------------------------------------------

-- Inserted with a column list (002_E) and copied by name (021_Z), so the order is free.
CREATE TABLE [E_患者シート] (
    患者ID VARCHAR(4) PRIMARY KEY,
    患者名 VARCHAR(50) DEFAULT '',
    ﾌﾘｶﾞﾅ VARCHAR(50) DEFAULT '',
    施術種別 SMALLINT DEFAULT 0,
    性別 SMALLINT DEFAULT 0,
    生年月日（年号） SMALLINT DEFAULT 0,
    生年月日（年） SMALLINT DEFAULT 0,
    生年月日（月） SMALLINT DEFAULT 0,
    生年月日（日） SMALLINT DEFAULT 0,
    年齢 SMALLINT DEFAULT 0,
    続柄 VARCHAR(10) DEFAULT '',
    世帯主でない本人 SMALLINT DEFAULT 0,
    保険種別ｺｰﾄﾞ SMALLINT DEFAULT 0,
    負担割合 SMALLINT DEFAULT 0,
    まる福種別 SMALLINT DEFAULT 0,
    （まる福）福祉番号 VARCHAR(8) DEFAULT '',
    （まる福）市町村名 VARCHAR(50) DEFAULT '',
    （まる福）受給者番号 VARCHAR(20) DEFAULT '',
    （まる福）自己負担 SMALLINT DEFAULT 0,
    （まる福）自己負担額 INT DEFAULT 0,
    ﾏｯｻｰｼﾞ部位数 SMALLINT DEFAULT 0,
    ﾏｯｻｰｼﾞ部位数2 SMALLINT DEFAULT 0,
    変形徒手肢数 SMALLINT DEFAULT 0,
    鍼灸施術内容ｺｰﾄﾞ SMALLINT DEFAULT 0,
    転帰 SMALLINT DEFAULT 1,
    温罨法等 SMALLINT DEFAULT 0,
    鍼灸電療 VARCHAR(3) DEFAULT '000',
    同意区別 SMALLINT DEFAULT 0,
    往療種別 SMALLINT DEFAULT 0,
    往療理由 VARCHAR(100) DEFAULT '',
    施術所距離 DOUBLE DEFAULT 0,
    レセプト回数 SMALLINT DEFAULT 0,
    集計月度 DATETIME,
    返戻FLG SMALLINT DEFAULT 0,
    初検料FLG SMALLINT DEFAULT 0,
    連続発行FLG SMALLINT DEFAULT 0,
    領収書（年号） VARCHAR(4) DEFAULT '',
    領収書（年） VARCHAR(2) DEFAULT '',
    領収書（月） VARCHAR(2) DEFAULT '',
    領収書（日） VARCHAR(2) DEFAULT '',
    領収書（材料代） MONEY DEFAULT 0,
    領収書（その他） MONEY DEFAULT 0,
    機関ID INT DEFAULT 0,
    ﾃﾞｰﾀ登録日 DATETIME,
    施術終了FLG SMALLINT DEFAULT 0,
    往療理由ｺｰﾄﾞ1 SMALLINT DEFAULT 0,
    往療理由ｺｰﾄﾞ2 SMALLINT DEFAULT 0,
    往療理由ｺｰﾄﾞ3 SMALLINT DEFAULT 0,
    領収書（その他名称） VARCHAR(50) DEFAULT '',
    申請者名印字FLG SMALLINT DEFAULT 0,
    施術所特別地域FLG SMALLINT DEFAULT 0,
    要介護度 VARCHAR(1) DEFAULT '',
    ﾚｾﾌﾟﾄ患家名 VARCHAR(50) DEFAULT ''
);

-- Diagnosis, consent and reports. Inserted with a column list (002_E) and copied by name (021_Z).
-- The era columns hold M_年号.年号名; 発病年月日 keeps the raw text of its boxes.
CREATE TABLE [E_患者シート（傷病）] (
    患者ID VARCHAR(4) PRIMARY KEY,
    発病年月日（年号） VARCHAR(4) DEFAULT '',
    発病年月日（年） VARCHAR(2) DEFAULT '',
    発病年月日（月） VARCHAR(2) DEFAULT '',
    発病年月日（日） VARCHAR(2) DEFAULT '',
    初療年月日（年号） VARCHAR(4) DEFAULT '',
    初療年月日（年） SMALLINT DEFAULT 0,
    初療年月日（月） SMALLINT DEFAULT 0,
    初療年月日（日） SMALLINT DEFAULT 0,
    初療年月日 DATETIME,
    傷病名 VARCHAR(50) DEFAULT '',
    傷病名（その他） VARCHAR(30) DEFAULT '',
    傷病名（付記） VARCHAR(50) DEFAULT '',
    主要症状 TEXT DEFAULT '',
    その経過 TEXT DEFAULT '',
    業務上外第三者 SMALLINT DEFAULT 1,
    業務上その他 VARCHAR(12) DEFAULT '',
    発病原因及びその経過 TEXT DEFAULT '',
    ﾚｾﾌﾟﾄ摘要 TEXT DEFAULT '',
    既往症 TEXT DEFAULT '',
    症状 TEXT DEFAULT '',
    経過等1 TEXT DEFAULT '',
    経過等2 TEXT DEFAULT '',
    施術録備考 TEXT DEFAULT '',
    施術経過所見 TEXT DEFAULT '',
    同意医師名 VARCHAR(50) DEFAULT '',
    同意医師ｶﾅ VARCHAR(50) DEFAULT '',
    同意病院名 VARCHAR(50) DEFAULT '',
    同意所在地 VARCHAR(100) DEFAULT '',
    同意年月日（年号） VARCHAR(4) DEFAULT '',
    同意年月日（年） SMALLINT DEFAULT 0,
    同意年月日（月） SMALLINT DEFAULT 0,
    同意年月日（日） SMALLINT DEFAULT 0,
    同意要加療期間_自（年号） VARCHAR(4) DEFAULT '',
    同意要加療期間_自（年） SMALLINT DEFAULT 0,
    同意要加療期間_自（月） SMALLINT DEFAULT 0,
    同意要加療期間_自（日） SMALLINT DEFAULT 0,
    同意要加療期間_至（年号） VARCHAR(4) DEFAULT '',
    同意要加療期間_至（年） SMALLINT DEFAULT 0,
    同意要加療期間_至（月） SMALLINT DEFAULT 0,
    同意要加療期間_至（日） SMALLINT DEFAULT 0,
    加療期間許可FLG SMALLINT DEFAULT 0,
    同意期間の指定FLG SMALLINT DEFAULT 0,
    評価日（年号） VARCHAR(4) DEFAULT '',
    評価日（年） SMALLINT DEFAULT 0,
    評価日（月） SMALLINT DEFAULT 0,
    評価日（日） SMALLINT DEFAULT 0,
    症状（筋麻痺） SMALLINT DEFAULT 0,
    症状（関節拘縮） SMALLINT DEFAULT 0,
    症状（その他） VARCHAR(22) DEFAULT '',
    基本動作（寝返り） SMALLINT DEFAULT 0,
    基本動作（起き上がり） SMALLINT DEFAULT 0,
    基本動作（座位） SMALLINT DEFAULT 0,
    基本動作（立ち上がり） SMALLINT DEFAULT 0,
    基本動作（立位） SMALLINT DEFAULT 0,
    痛みの強さ SMALLINT DEFAULT 0,
    前月の評価 SMALLINT DEFAULT 0,
    改善の変化 SMALLINT DEFAULT 0,
    必要な理由 TEXT DEFAULT '',
    施術報告書交付FLG SMALLINT DEFAULT 0,
    交付日（年号） VARCHAR(4) DEFAULT '',
    交付日（年） SMALLINT DEFAULT 0,
    交付日（月） SMALLINT DEFAULT 0,
    交付日（日） SMALLINT DEFAULT 0,
    前回交付日（年号） VARCHAR(4) DEFAULT '',
    前回交付日（年） SMALLINT DEFAULT 0,
    前回交付日（月） SMALLINT DEFAULT 0,
    施術報告書（傷病名） VARCHAR(126) DEFAULT '',
    施術報告書（頻度） VARCHAR(126) DEFAULT '',
    施術報告書（内容） TEXT DEFAULT '',
    施術報告書（平均） VARCHAR(2) DEFAULT '',
    施術報告書（経過） TEXT DEFAULT '',
    施術報告書（特記） TEXT DEFAULT '',
    高診依頼日（年号） VARCHAR(4) DEFAULT '',
    高診依頼日（年） SMALLINT DEFAULT 0,
    高診依頼日（月） SMALLINT DEFAULT 0,
    高診依頼日（日） SMALLINT DEFAULT 0,
    高診依頼（症状） TEXT DEFAULT '',
    再同意依頼日（年号） VARCHAR(4) DEFAULT '',
    再同意依頼日（年） SMALLINT DEFAULT 0,
    再同意依頼日（月） SMALLINT DEFAULT 0,
    再同意依頼日（日） SMALLINT DEFAULT 0,
    再同意依頼（補足） VARCHAR(250) DEFAULT ''
);

-- Insurance card: 33 columns in the order of 002_E's INSERT. 生年月日（年号ｺｰﾄﾞ） holds the era code,
-- 生年月日（年号） its name. 予備（年号/年/月/日） is a date group the code fills with '',0,0,0.
CREATE TABLE [E_患者シート（保険証）] (
    患者ID VARCHAR(4) PRIMARY KEY,
    保険者番号 VARCHAR(8) DEFAULT '',
    保険者名 VARCHAR(50) DEFAULT '',
    市町村名 VARCHAR(50) DEFAULT '',
    保険者所在地 VARCHAR(100) DEFAULT '',
    被保険者証記号 VARCHAR(50) DEFAULT '',
    被保険者証番号 VARCHAR(50) DEFAULT '',
    被保険者名 VARCHAR(50) DEFAULT '',
    被保険者ｶﾅ VARCHAR(50) DEFAULT '',
    性別 SMALLINT DEFAULT 0,
    生年月日（年号ｺｰﾄﾞ） SMALLINT DEFAULT 0,
    生年月日（年号） VARCHAR(4) DEFAULT '',
    生年月日（年） SMALLINT DEFAULT 0,
    生年月日（月） SMALLINT DEFAULT 0,
    生年月日（日） SMALLINT DEFAULT 0,
    郵便番号 VARCHAR(8) DEFAULT '',
    住所 VARCHAR(100) DEFAULT '',
    住所ｶﾅ VARCHAR(100) DEFAULT '',
    電話番号 VARCHAR(20) DEFAULT '',
    資格取得（年号） VARCHAR(4) DEFAULT '',
    資格取得（年） SMALLINT DEFAULT 0,
    資格取得（月） SMALLINT DEFAULT 0,
    資格取得（日） SMALLINT DEFAULT 0,
    予備（年号） VARCHAR(4) DEFAULT '',
    予備（年） SMALLINT DEFAULT 0,
    予備（月） SMALLINT DEFAULT 0,
    予備（日） SMALLINT DEFAULT 0,
    事業所の名称 VARCHAR(50) DEFAULT '',
    事業所の所在地 VARCHAR(100) DEFAULT '',
    患者郵便番号 VARCHAR(8) DEFAULT '',
    患者住所 VARCHAR(100) DEFAULT '',
    患者住所ｶﾅ VARCHAR(100) DEFAULT '',
    患者電話番号 VARCHAR(20) DEFAULT ''
);

-- Body chart flags: 33 columns in the order of 002_E's INSERT.
CREATE TABLE [E_患者シート（人体図）] (
    患者ID VARCHAR(4) PRIMARY KEY,
    前右腕 SMALLINT DEFAULT 0, 前右足 SMALLINT DEFAULT 0, 前体幹 SMALLINT DEFAULT 0,
    前左腕 SMALLINT DEFAULT 0, 前左足 SMALLINT DEFAULT 0, 後右肩 SMALLINT DEFAULT 0,
    後右腕 SMALLINT DEFAULT 0, 後右足 SMALLINT DEFAULT 0, 後首 SMALLINT DEFAULT 0,
    後体幹 SMALLINT DEFAULT 0, 後腰 SMALLINT DEFAULT 0, 後左肩 SMALLINT DEFAULT 0,
    後左腕 SMALLINT DEFAULT 0, 後左足 SMALLINT DEFAULT 0,
    前右腕2 SMALLINT DEFAULT 0, 前右足2 SMALLINT DEFAULT 0, 前体幹2 SMALLINT DEFAULT 0,
    前左腕2 SMALLINT DEFAULT 0, 前左足2 SMALLINT DEFAULT 0, 後右肩2 SMALLINT DEFAULT 0,
    後右腕2 SMALLINT DEFAULT 0, 後右足2 SMALLINT DEFAULT 0, 後首2 SMALLINT DEFAULT 0,
    後体幹2 SMALLINT DEFAULT 0, 後腰2 SMALLINT DEFAULT 0, 後左肩2 SMALLINT DEFAULT 0,
    後左腕2 SMALLINT DEFAULT 0, 後左足2 SMALLINT DEFAULT 0,
    変形徒手（右上肢） SMALLINT DEFAULT 0, 変形徒手（左上肢） SMALLINT DEFAULT 0,
    変形徒手（右下肢） SMALLINT DEFAULT 0, 変形徒手（左下肢） SMALLINT DEFAULT 0
);

-- Visit lines (往療明細), 行 1..16.
CREATE TABLE [E_患者シート（往療）] (
    患者ID VARCHAR(4),
    行 SMALLINT,
    往療ID VARCHAR(4) DEFAULT '',
    前患家名 VARCHAR(50) DEFAULT '',
    住所 VARCHAR(100) DEFAULT '',
    距離 DOUBLE DEFAULT 0,
    特別地域FLG SMALLINT DEFAULT 0,
    PRIMARY KEY (患者ID, 行)
);

-- The month's day grid: 187 columns in the order of the INSERTs of 002_E and 003_E: 患者ID, then
-- 31 days each of 施術A (0 or a treatment code), 施術B, 施術C, 前患家名, 往療施術者 (staff IndexNo)
-- and 訪問施術 (0..4 = 訪１..訪４).
CREATE TABLE [E_患者シート（施術）] (
    患者ID VARCHAR(4) PRIMARY KEY,
    施術A1 SMALLINT DEFAULT 0, 施術A2 SMALLINT DEFAULT 0, 施術A3 SMALLINT DEFAULT 0, 施術A4 SMALLINT DEFAULT 0, 施術A5 SMALLINT DEFAULT 0, 施術A6 SMALLINT DEFAULT 0,
    施術A7 SMALLINT DEFAULT 0, 施術A8 SMALLINT DEFAULT 0, 施術A9 SMALLINT DEFAULT 0, 施術A10 SMALLINT DEFAULT 0, 施術A11 SMALLINT DEFAULT 0, 施術A12 SMALLINT DEFAULT 0,
    施術A13 SMALLINT DEFAULT 0, 施術A14 SMALLINT DEFAULT 0, 施術A15 SMALLINT DEFAULT 0, 施術A16 SMALLINT DEFAULT 0, 施術A17 SMALLINT DEFAULT 0, 施術A18 SMALLINT DEFAULT 0,
    施術A19 SMALLINT DEFAULT 0, 施術A20 SMALLINT DEFAULT 0, 施術A21 SMALLINT DEFAULT 0, 施術A22 SMALLINT DEFAULT 0, 施術A23 SMALLINT DEFAULT 0, 施術A24 SMALLINT DEFAULT 0,
    施術A25 SMALLINT DEFAULT 0, 施術A26 SMALLINT DEFAULT 0, 施術A27 SMALLINT DEFAULT 0, 施術A28 SMALLINT DEFAULT 0, 施術A29 SMALLINT DEFAULT 0, 施術A30 SMALLINT DEFAULT 0,
    施術A31 SMALLINT DEFAULT 0,
    施術B1 SMALLINT DEFAULT 0, 施術B2 SMALLINT DEFAULT 0, 施術B3 SMALLINT DEFAULT 0, 施術B4 SMALLINT DEFAULT 0, 施術B5 SMALLINT DEFAULT 0, 施術B6 SMALLINT DEFAULT 0,
    施術B7 SMALLINT DEFAULT 0, 施術B8 SMALLINT DEFAULT 0, 施術B9 SMALLINT DEFAULT 0, 施術B10 SMALLINT DEFAULT 0, 施術B11 SMALLINT DEFAULT 0, 施術B12 SMALLINT DEFAULT 0,
    施術B13 SMALLINT DEFAULT 0, 施術B14 SMALLINT DEFAULT 0, 施術B15 SMALLINT DEFAULT 0, 施術B16 SMALLINT DEFAULT 0, 施術B17 SMALLINT DEFAULT 0, 施術B18 SMALLINT DEFAULT 0,
    施術B19 SMALLINT DEFAULT 0, 施術B20 SMALLINT DEFAULT 0, 施術B21 SMALLINT DEFAULT 0, 施術B22 SMALLINT DEFAULT 0, 施術B23 SMALLINT DEFAULT 0, 施術B24 SMALLINT DEFAULT 0,
    施術B25 SMALLINT DEFAULT 0, 施術B26 SMALLINT DEFAULT 0, 施術B27 SMALLINT DEFAULT 0, 施術B28 SMALLINT DEFAULT 0, 施術B29 SMALLINT DEFAULT 0, 施術B30 SMALLINT DEFAULT 0,
    施術B31 SMALLINT DEFAULT 0,
    施術C1 SMALLINT DEFAULT 0, 施術C2 SMALLINT DEFAULT 0, 施術C3 SMALLINT DEFAULT 0, 施術C4 SMALLINT DEFAULT 0, 施術C5 SMALLINT DEFAULT 0, 施術C6 SMALLINT DEFAULT 0,
    施術C7 SMALLINT DEFAULT 0, 施術C8 SMALLINT DEFAULT 0, 施術C9 SMALLINT DEFAULT 0, 施術C10 SMALLINT DEFAULT 0, 施術C11 SMALLINT DEFAULT 0, 施術C12 SMALLINT DEFAULT 0,
    施術C13 SMALLINT DEFAULT 0, 施術C14 SMALLINT DEFAULT 0, 施術C15 SMALLINT DEFAULT 0, 施術C16 SMALLINT DEFAULT 0, 施術C17 SMALLINT DEFAULT 0, 施術C18 SMALLINT DEFAULT 0,
    施術C19 SMALLINT DEFAULT 0, 施術C20 SMALLINT DEFAULT 0, 施術C21 SMALLINT DEFAULT 0, 施術C22 SMALLINT DEFAULT 0, 施術C23 SMALLINT DEFAULT 0, 施術C24 SMALLINT DEFAULT 0,
    施術C25 SMALLINT DEFAULT 0, 施術C26 SMALLINT DEFAULT 0, 施術C27 SMALLINT DEFAULT 0, 施術C28 SMALLINT DEFAULT 0, 施術C29 SMALLINT DEFAULT 0, 施術C30 SMALLINT DEFAULT 0,
    施術C31 SMALLINT DEFAULT 0,
    前患家名1 VARCHAR(50) DEFAULT '', 前患家名2 VARCHAR(50) DEFAULT '', 前患家名3 VARCHAR(50) DEFAULT '', 前患家名4 VARCHAR(50) DEFAULT '', 前患家名5 VARCHAR(50) DEFAULT '',
    前患家名6 VARCHAR(50) DEFAULT '', 前患家名7 VARCHAR(50) DEFAULT '', 前患家名8 VARCHAR(50) DEFAULT '', 前患家名9 VARCHAR(50) DEFAULT '', 前患家名10 VARCHAR(50) DEFAULT '',
    前患家名11 VARCHAR(50) DEFAULT '', 前患家名12 VARCHAR(50) DEFAULT '', 前患家名13 VARCHAR(50) DEFAULT '', 前患家名14 VARCHAR(50) DEFAULT '', 前患家名15 VARCHAR(50) DEFAULT '',
    前患家名16 VARCHAR(50) DEFAULT '', 前患家名17 VARCHAR(50) DEFAULT '', 前患家名18 VARCHAR(50) DEFAULT '', 前患家名19 VARCHAR(50) DEFAULT '', 前患家名20 VARCHAR(50) DEFAULT '',
    前患家名21 VARCHAR(50) DEFAULT '', 前患家名22 VARCHAR(50) DEFAULT '', 前患家名23 VARCHAR(50) DEFAULT '', 前患家名24 VARCHAR(50) DEFAULT '', 前患家名25 VARCHAR(50) DEFAULT '',
    前患家名26 VARCHAR(50) DEFAULT '', 前患家名27 VARCHAR(50) DEFAULT '', 前患家名28 VARCHAR(50) DEFAULT '', 前患家名29 VARCHAR(50) DEFAULT '', 前患家名30 VARCHAR(50) DEFAULT '',
    前患家名31 VARCHAR(50) DEFAULT '',
    往療施術者1 SMALLINT DEFAULT 0, 往療施術者2 SMALLINT DEFAULT 0, 往療施術者3 SMALLINT DEFAULT 0, 往療施術者4 SMALLINT DEFAULT 0, 往療施術者5 SMALLINT DEFAULT 0, 往療施術者6 SMALLINT DEFAULT 0,
    往療施術者7 SMALLINT DEFAULT 0, 往療施術者8 SMALLINT DEFAULT 0, 往療施術者9 SMALLINT DEFAULT 0, 往療施術者10 SMALLINT DEFAULT 0, 往療施術者11 SMALLINT DEFAULT 0, 往療施術者12 SMALLINT DEFAULT 0,
    往療施術者13 SMALLINT DEFAULT 0, 往療施術者14 SMALLINT DEFAULT 0, 往療施術者15 SMALLINT DEFAULT 0, 往療施術者16 SMALLINT DEFAULT 0, 往療施術者17 SMALLINT DEFAULT 0, 往療施術者18 SMALLINT DEFAULT 0,
    往療施術者19 SMALLINT DEFAULT 0, 往療施術者20 SMALLINT DEFAULT 0, 往療施術者21 SMALLINT DEFAULT 0, 往療施術者22 SMALLINT DEFAULT 0, 往療施術者23 SMALLINT DEFAULT 0, 往療施術者24 SMALLINT DEFAULT 0,
    往療施術者25 SMALLINT DEFAULT 0, 往療施術者26 SMALLINT DEFAULT 0, 往療施術者27 SMALLINT DEFAULT 0, 往療施術者28 SMALLINT DEFAULT 0, 往療施術者29 SMALLINT DEFAULT 0, 往療施術者30 SMALLINT DEFAULT 0,
    往療施術者31 SMALLINT DEFAULT 0,
    訪問施術1 SMALLINT DEFAULT 0, 訪問施術2 SMALLINT DEFAULT 0, 訪問施術3 SMALLINT DEFAULT 0, 訪問施術4 SMALLINT DEFAULT 0, 訪問施術5 SMALLINT DEFAULT 0, 訪問施術6 SMALLINT DEFAULT 0,
    訪問施術7 SMALLINT DEFAULT 0, 訪問施術8 SMALLINT DEFAULT 0, 訪問施術9 SMALLINT DEFAULT 0, 訪問施術10 SMALLINT DEFAULT 0, 訪問施術11 SMALLINT DEFAULT 0, 訪問施術12 SMALLINT DEFAULT 0,
    訪問施術13 SMALLINT DEFAULT 0, 訪問施術14 SMALLINT DEFAULT 0, 訪問施術15 SMALLINT DEFAULT 0, 訪問施術16 SMALLINT DEFAULT 0, 訪問施術17 SMALLINT DEFAULT 0, 訪問施術18 SMALLINT DEFAULT 0,
    訪問施術19 SMALLINT DEFAULT 0, 訪問施術20 SMALLINT DEFAULT 0, 訪問施術21 SMALLINT DEFAULT 0, 訪問施術22 SMALLINT DEFAULT 0, 訪問施術23 SMALLINT DEFAULT 0, 訪問施術24 SMALLINT DEFAULT 0,
    訪問施術25 SMALLINT DEFAULT 0, 訪問施術26 SMALLINT DEFAULT 0, 訪問施術27 SMALLINT DEFAULT 0, 訪問施術28 SMALLINT DEFAULT 0, 訪問施術29 SMALLINT DEFAULT 0, 訪問施術30 SMALLINT DEFAULT 0,
    訪問施術31 SMALLINT DEFAULT 0
);

-- Daily cash ledger: 13 columns in the order of the INSERTs of 011_E and 002_E. 日付 is the day of
-- the month; 保険種別ｺｰﾄﾞ is the ledger's own code (1 後期 .. 6 共済, 9 other).
CREATE TABLE [E_日計表] (
    機関ID INT,
    日付 SMALLINT,
    IndexNo SMALLINT,
    患者ID VARCHAR(4) DEFAULT '',
    患者名 VARCHAR(50) DEFAULT '',
    保険種別ｺｰﾄﾞ SMALLINT DEFAULT 0,
    保険種別名 VARCHAR(10) DEFAULT '',
    給付割合 VARCHAR(10) DEFAULT '',
    保険金額 MONEY DEFAULT 0,
    保険外金額 MONEY DEFAULT 0,
    合計金額 MONEY DEFAULT 0,
    備考 VARCHAR(100) DEFAULT '',
    ﾃﾞｰﾀ登録日 DATETIME,
    PRIMARY KEY (機関ID, 日付, IndexNo)
);

-------------------------------------------------------------------------------------------------
-- Views: the Q_ saved queries
-- The first thirteen are 016_Install/src/Form_Update.vb's CREATE VIEW texts translated from Access
-- SQL: IIf -> iif, IsNull(x) -> x IS NULL, & -> ||, the nested joins written out in order (the
-- RIGHT JOIN of Q_要加療期間確認 as the LEFT JOIN it is), IsDate/Format(x,'yyyy/mm/dd') -> a check
-- that the text is a real date and its zero-padded form.
-------------------------------------------------------------------------------------------------

-- Form_Update.vb Ver241001.
CREATE VIEW [Q_連続印刷] AS
SELECT E患者.患者ID, E患者.施術種別, E患者.ﾏｯｻｰｼﾞ部位数, E患者.ﾏｯｻｰｼﾞ部位数2, E患者.温罨法等, E患者.変形徒手肢数,
    E患者.鍼灸施術内容ｺｰﾄﾞ, E患者.鍼灸電療, E患者.往療種別, E患者.まる福種別, E患者.（まる福）自己負担,
    E患者.（まる福）自己負担額, iif(M保険種別.料金FLG IS NULL, 0, M保険種別.料金FLG) AS 保険種別_料金FLG,
    E患者.負担割合, E傷病.初療年月日, E患者.施術所距離, E患者.施術所特別地域FLG, E患者.保険種別ｺｰﾄﾞ, E保険証.保険者番号,
    E患者.初検料FLG, E傷病.施術報告書交付FLG, E傷病.交付日（日）,
    iif(E人体図.前体幹 = 1 OR E人体図.後首 = 1 OR E人体図.後体幹 = 1 OR E人体図.後腰 = 1, 1, 0) AS [@躰幹],
    iif(E人体図.前右腕 = 1 OR E人体図.後右肩 = 1 OR E人体図.後右腕 = 1, 1, 0) AS [@右上肢],
    iif(E人体図.前左腕 = 1 OR E人体図.後左肩 = 1 OR E人体図.後左腕 = 1, 1, 0) AS [@左上肢],
    iif(E人体図.前右足 = 1 OR E人体図.後右足 = 1, 1, 0) AS [@右下肢],
    iif(E人体図.前左足 = 1 OR E人体図.後左足 = 1, 1, 0) AS [@左下肢],
    iif(E人体図.前体幹2 = 1 OR E人体図.後首2 = 1 OR E人体図.後体幹2 = 1 OR E人体図.後腰2 = 1, 1, 0) AS [@躰幹2],
    iif(E人体図.前右腕2 = 1 OR E人体図.後右肩2 = 1 OR E人体図.後右腕2 = 1, 1, 0) AS [@右上肢2],
    iif(E人体図.前左腕2 = 1 OR E人体図.後左肩2 = 1 OR E人体図.後左腕2 = 1, 1, 0) AS [@左上肢2],
    iif(E人体図.前右足2 = 1 OR E人体図.後右足2 = 1, 1, 0) AS [@右下肢2],
    iif(E人体図.前左足2 = 1 OR E人体図.後左足2 = 1, 1, 0) AS [@左下肢2],
    E人体図.変形徒手（右上肢）, E人体図.変形徒手（左上肢）, E人体図.変形徒手（右下肢）, E人体図.変形徒手（左下肢）
FROM E_患者シート AS E患者
    LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ
    LEFT JOIN [E_患者シート（傷病）] AS E傷病 ON E患者.患者ID = E傷病.患者ID
    LEFT JOIN [E_患者シート（保険証）] AS E保険証 ON E患者.患者ID = E保険証.患者ID
    LEFT JOIN [E_患者シート（人体図）] AS E人体図 ON E患者.患者ID = E人体図.患者ID;

-- Form_Update.vb Ver241001. Lookups that find nothing give 0, the two M_印刷設定 fields -1.
CREATE VIEW [Q_連続印刷（tblレセプト患者）] AS
SELECT E患者.*, M_年号.年号名 AS [生年月日（年号名）], M保険種別.保険種別名, M_まる福.略称 AS まる福略称名,
    iif(M_まる福.申請者FLG IS NULL, 0, M_まる福.申請者FLG) AS まる福申請者FLG, M保険種別.ﾚｾﾌﾟﾄ保種略称,
    iif(M保険種別.法定FLG IS NULL, 0, M保険種別.法定FLG) AS [@法定FLG],
    iif(M保険種別.ﾚｾﾌﾟﾄ施術者番号 IS NULL, 0, M保険種別.ﾚｾﾌﾟﾄ施術者番号) AS [@ﾚｾﾌﾟﾄ施術者番号],
    iif(M保険種別.ﾚｾﾌﾟﾄ支払機関 IS NULL, 0, M保険種別.ﾚｾﾌﾟﾄ支払機関) AS [@ﾚｾﾌﾟﾄ支払機関],
    iif(M保険種別.ﾚｾﾌﾟﾄ委任代理人 IS NULL, 0, M保険種別.ﾚｾﾌﾟﾄ委任代理人) AS [@ﾚｾﾌﾟﾄ委任代理人],
    iif(M印刷設定.施術者番号 IS NULL, -1, M印刷設定.施術者番号) AS [@施術者番号],
    iif(M印刷設定.委任代理人 IS NULL, -1, M印刷設定.委任代理人) AS [@委任代理人]
FROM E_患者シート AS E患者
    INNER JOIN [E_患者シート（保険証）] AS E保険証 ON E患者.患者ID = E保険証.患者ID
    LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ
    LEFT JOIN M_印刷設定 AS M印刷設定 ON E保険証.保険者番号 = M印刷設定.保険者番号
    LEFT JOIN M_まる福 ON E患者.まる福種別 = M_まる福.種別ｺｰﾄﾞ
    LEFT JOIN M_年号 ON E患者.生年月日（年号） = M_年号.年号ｺｰﾄﾞ;

-- Form_Update.vb Ver241001.
CREATE VIEW [Q_集計表] AS
SELECT E患者.集計月度, E患者.患者ID, E患者.患者名, E患者.ﾌﾘｶﾞﾅ, E患者.施術種別, E患者.続柄, E患者.世帯主でない本人,
    E患者.保険種別ｺｰﾄﾞ, M保険種別.保険種別名, M保険種別.法定FLG,
    iif(M保険種別.料金FLG IS NULL, 0, M保険種別.料金FLG) AS 保険種別_料金FLG,
    iif(M保険種別.料金端数処理 IS NULL, 0, M保険種別.料金端数処理) AS 保険種別_料金端数処理,
    M保険請求先番号.請求先番号, M保険請求先番号.請求先名,
    iif(Mまる福.申請集計表 IS NULL, 0, Mまる福.申請集計表) AS 申請集計表FLG,
    iif(M印刷設定.総括票 IS NULL, 0, M印刷設定.総括票) AS 総括票FLG,
    E患者.負担割合, E患者.まる福種別, E患者.（まる福）福祉番号, E患者.（まる福）受給者番号, E患者.（まる福）自己負担,
    E患者.（まる福）自己負担額, E患者.ﾏｯｻｰｼﾞ部位数, E患者.ﾏｯｻｰｼﾞ部位数2, E患者.温罨法等, E患者.変形徒手肢数,
    E患者.鍼灸施術内容ｺｰﾄﾞ, E患者.鍼灸電療, E患者.往療種別, E傷病.初療年月日, E患者.施術所距離, E患者.施術所特別地域FLG,
    E患者.ﾚｾﾌﾟﾄ患家名, E患者.転帰, E患者.返戻FLG, E患者.初検料FLG, E患者.レセプト回数, E患者.機関ID,
    E傷病.交付日（日）, E傷病.施術報告書交付FLG, E保険証.保険者番号, E保険証.保険者名, E保険証.被保険者証記号,
    E保険証.被保険者証番号, E保険証.被保険者名
FROM E_患者シート AS E患者
    LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ
    LEFT JOIN [E_患者シート（傷病）] AS E傷病 ON E患者.患者ID = E傷病.患者ID
    LEFT JOIN M_まる福 AS Mまる福 ON E患者.まる福種別 = Mまる福.種別ｺｰﾄﾞ
    LEFT JOIN [E_患者シート（保険証）] AS E保険証 ON E患者.患者ID = E保険証.患者ID
    LEFT JOIN M_保険請求先番号 AS M保険請求先番号 ON E保険証.保険者番号 = M保険請求先番号.保険者番号
    LEFT JOIN M_印刷設定 AS M印刷設定 ON E保険証.保険者番号 = M印刷設定.保険者番号;

-- Form_Update.vb Ver210701: a day counts 1 when 施術A or 施術B is set.
CREATE VIEW [Q_状態記入書・頻回確認（施術）] AS
SELECT E施術.患者ID,
    iif(E施術.施術A1 + E施術.施術B1 >= 1, 1, 0) AS A1, iif(E施術.施術A2 + E施術.施術B2 >= 1, 1, 0) AS A2,
    iif(E施術.施術A3 + E施術.施術B3 >= 1, 1, 0) AS A3, iif(E施術.施術A4 + E施術.施術B4 >= 1, 1, 0) AS A4,
    iif(E施術.施術A5 + E施術.施術B5 >= 1, 1, 0) AS A5, iif(E施術.施術A6 + E施術.施術B6 >= 1, 1, 0) AS A6,
    iif(E施術.施術A7 + E施術.施術B7 >= 1, 1, 0) AS A7, iif(E施術.施術A8 + E施術.施術B8 >= 1, 1, 0) AS A8,
    iif(E施術.施術A9 + E施術.施術B9 >= 1, 1, 0) AS A9, iif(E施術.施術A10 + E施術.施術B10 >= 1, 1, 0) AS A10,
    iif(E施術.施術A11 + E施術.施術B11 >= 1, 1, 0) AS A11, iif(E施術.施術A12 + E施術.施術B12 >= 1, 1, 0) AS A12,
    iif(E施術.施術A13 + E施術.施術B13 >= 1, 1, 0) AS A13, iif(E施術.施術A14 + E施術.施術B14 >= 1, 1, 0) AS A14,
    iif(E施術.施術A15 + E施術.施術B15 >= 1, 1, 0) AS A15, iif(E施術.施術A16 + E施術.施術B16 >= 1, 1, 0) AS A16,
    iif(E施術.施術A17 + E施術.施術B17 >= 1, 1, 0) AS A17, iif(E施術.施術A18 + E施術.施術B18 >= 1, 1, 0) AS A18,
    iif(E施術.施術A19 + E施術.施術B19 >= 1, 1, 0) AS A19, iif(E施術.施術A20 + E施術.施術B20 >= 1, 1, 0) AS A20,
    iif(E施術.施術A21 + E施術.施術B21 >= 1, 1, 0) AS A21, iif(E施術.施術A22 + E施術.施術B22 >= 1, 1, 0) AS A22,
    iif(E施術.施術A23 + E施術.施術B23 >= 1, 1, 0) AS A23, iif(E施術.施術A24 + E施術.施術B24 >= 1, 1, 0) AS A24,
    iif(E施術.施術A25 + E施術.施術B25 >= 1, 1, 0) AS A25, iif(E施術.施術A26 + E施術.施術B26 >= 1, 1, 0) AS A26,
    iif(E施術.施術A27 + E施術.施術B27 >= 1, 1, 0) AS A27, iif(E施術.施術A28 + E施術.施術B28 >= 1, 1, 0) AS A28,
    iif(E施術.施術A29 + E施術.施術B29 >= 1, 1, 0) AS A29, iif(E施術.施術A30 + E施術.施術B30 >= 1, 1, 0) AS A30,
    iif(E施術.施術A31 + E施術.施術B31 >= 1, 1, 0) AS A31
FROM [E_患者シート（施術）] AS E施術;

-- Form_Update.vb Ver210701. @生年月日 is unpadded text ('1959/3/5'), as the callers build it.
CREATE VIEW [Q_状態記入書・頻回確認（16回以上）] AS
SELECT E患者シート.患者ID, E患者シート.患者名,
    (E患者シート.生年月日（年） + iif(M年号生.開始西暦 IS NULL, 0, M年号生.開始西暦)) || '/' || E患者シート.生年月日（月）
        || '/' || E患者シート.生年月日（日） AS [@生年月日],
    E患者シート.機関ID,
    Q.A1 + Q.A2 + Q.A3 + Q.A4 + Q.A5 + Q.A6 + Q.A7 + Q.A8 + Q.A9 + Q.A10 + Q.A11 + Q.A12 + Q.A13 +
       Q.A14 + Q.A15 + Q.A16 + Q.A17 + Q.A18 + Q.A19 + Q.A20 + Q.A21 + Q.A22 + Q.A23 + Q.A24 + Q.A25 +
       Q.A26 + Q.A27 + Q.A28 + Q.A29 + Q.A30 + Q.A31 AS 施術
FROM E_患者シート AS E患者シート
    LEFT JOIN M_年号 AS M年号生 ON E患者シート.生年月日（年号） = M年号生.年号ｺｰﾄﾞ
    INNER JOIN [Q_状態記入書・頻回確認（施術）] AS Q ON E患者シート.患者ID = Q.患者ID
WHERE (Q.A1 + Q.A2 + Q.A3 + Q.A4 + Q.A5 + Q.A6 + Q.A7 + Q.A8 + Q.A9 + Q.A10 + Q.A11 + Q.A12 + Q.A13 +
       Q.A14 + Q.A15 + Q.A16 + Q.A17 + Q.A18 + Q.A19 + Q.A20 + Q.A21 + Q.A22 + Q.A23 + Q.A24 + Q.A25 +
       Q.A26 + Q.A27 + Q.A28 + Q.A29 + Q.A30 + Q.A31) >= 16;

-- Form_Update.vb Ver210701: patients of the current practitioner (M_管理.機関ID).
CREATE VIEW [Q_連続印刷（状態記入書）] AS
SELECT E傷病.患者ID, E患者.患者名,
    (E患者.生年月日（年） + iif(M年号生.開始西暦 IS NULL, 0, M年号生.開始西暦)) || '/' || E患者.生年月日（月）
        || '/' || E患者.生年月日（日） AS [@生年月日],
    E患者.連続発行FLG, E傷病.初療年月日, E傷病.初療年月日（日） AS 初療日, E傷病.評価日（年号）, E傷病.評価日（年）,
    E傷病.評価日（月）, E傷病.評価日（日）, E傷病.症状（筋麻痺）, E傷病.症状（関節拘縮）, E傷病.症状（その他）,
    E傷病.基本動作（寝返り）, E傷病.基本動作（起き上がり）, E傷病.基本動作（座位）, E傷病.基本動作（立ち上がり）,
    E傷病.基本動作（立位）, E傷病.痛みの強さ, E傷病.前月の評価, E傷病.改善の変化, E傷病.必要な理由,
    iif(E施術.施術A1 + E施術.施術B1 >= 1, 1, 0) AS A1, iif(E施術.施術A2 + E施術.施術B2 >= 1, 1, 0) AS A2,
    iif(E施術.施術A3 + E施術.施術B3 >= 1, 1, 0) AS A3, iif(E施術.施術A4 + E施術.施術B4 >= 1, 1, 0) AS A4,
    iif(E施術.施術A5 + E施術.施術B5 >= 1, 1, 0) AS A5, iif(E施術.施術A6 + E施術.施術B6 >= 1, 1, 0) AS A6,
    iif(E施術.施術A7 + E施術.施術B7 >= 1, 1, 0) AS A7, iif(E施術.施術A8 + E施術.施術B8 >= 1, 1, 0) AS A8,
    iif(E施術.施術A9 + E施術.施術B9 >= 1, 1, 0) AS A9, iif(E施術.施術A10 + E施術.施術B10 >= 1, 1, 0) AS A10,
    iif(E施術.施術A11 + E施術.施術B11 >= 1, 1, 0) AS A11, iif(E施術.施術A12 + E施術.施術B12 >= 1, 1, 0) AS A12,
    iif(E施術.施術A13 + E施術.施術B13 >= 1, 1, 0) AS A13, iif(E施術.施術A14 + E施術.施術B14 >= 1, 1, 0) AS A14,
    iif(E施術.施術A15 + E施術.施術B15 >= 1, 1, 0) AS A15, iif(E施術.施術A16 + E施術.施術B16 >= 1, 1, 0) AS A16,
    iif(E施術.施術A17 + E施術.施術B17 >= 1, 1, 0) AS A17, iif(E施術.施術A18 + E施術.施術B18 >= 1, 1, 0) AS A18,
    iif(E施術.施術A19 + E施術.施術B19 >= 1, 1, 0) AS A19, iif(E施術.施術A20 + E施術.施術B20 >= 1, 1, 0) AS A20,
    iif(E施術.施術A21 + E施術.施術B21 >= 1, 1, 0) AS A21, iif(E施術.施術A22 + E施術.施術B22 >= 1, 1, 0) AS A22,
    iif(E施術.施術A23 + E施術.施術B23 >= 1, 1, 0) AS A23, iif(E施術.施術A24 + E施術.施術B24 >= 1, 1, 0) AS A24,
    iif(E施術.施術A25 + E施術.施術B25 >= 1, 1, 0) AS A25, iif(E施術.施術A26 + E施術.施術B26 >= 1, 1, 0) AS A26,
    iif(E施術.施術A27 + E施術.施術B27 >= 1, 1, 0) AS A27, iif(E施術.施術A28 + E施術.施術B28 >= 1, 1, 0) AS A28,
    iif(E施術.施術A29 + E施術.施術B29 >= 1, 1, 0) AS A29, iif(E施術.施術A30 + E施術.施術B30 >= 1, 1, 0) AS A30,
    iif(E施術.施術A31 + E施術.施術B31 >= 1, 1, 0) AS A31
FROM M_管理 AS M管理
    INNER JOIN E_患者シート AS E患者 ON M管理.機関ID = E患者.機関ID
    INNER JOIN [E_患者シート（傷病）] AS E傷病 ON E患者.患者ID = E傷病.患者ID
    LEFT JOIN [E_患者シート（施術）] AS E施術 ON E患者.患者ID = E施術.患者ID
    LEFT JOIN M_年号 AS M年号生 ON E患者.生年月日（年号） = M年号生.年号ｺｰﾄﾞ;

-- Form_Update.vb Ver210301. 生年月日 is unpadded text; 要加療日S/E and 前回交付日 are zero-padded
-- 'yyyy/MM/dd' when the assembled text is a real date, else '' (Access IsDate/Format). @前回交付
-- keeps the Access text's test of M年号自 where M年号前 is meant: it gives the same result, since an
-- era that matches never has 開始西暦 0 and a Null comparison falls through to the date text.
CREATE VIEW [Q_要加療期間確認] AS
SELECT 患者ID, 患者名, ﾌﾘｶﾞﾅ, 機関ID, 生年月日, 初療年月日, 加療期間許可FLG, 同意医師名,
    iif(date(自, '+0 days') = 自, replace(自, '-', '/'), '') AS 要加療日S,
    iif(date(至, '+0 days') = 至, replace(至, '-', '/'), '') AS 要加療日E,
    iif(date(前, '+0 days') = 前, replace(前, '-', '/'), '') AS 前回交付日,
    [@同意自], [@同意至], [@前回交付]
FROM (
    SELECT E傷病.患者ID, E患者.患者名, E患者.ﾌﾘｶﾞﾅ, E患者.機関ID,
        (E患者.生年月日（年） + iif(M年号生.開始西暦 IS NULL, 0, M年号生.開始西暦)) || '/' || E患者.生年月日（月）
            || '/' || E患者.生年月日（日） AS 生年月日,
        E傷病.初療年月日, E傷病.加療期間許可FLG, E傷病.同意医師名,
        (E傷病.同意要加療期間_自（年） + iif(M年号自.開始西暦 IS NULL, 0, M年号自.開始西暦)) || '/'
            || E傷病.同意要加療期間_自（月） || '/' || E傷病.同意要加療期間_自（日） AS [@同意自],
        (E傷病.同意要加療期間_至（年） + iif(M年号至.開始西暦 IS NULL, 0, M年号至.開始西暦)) || '/'
            || E傷病.同意要加療期間_至（月） || '/' || E傷病.同意要加療期間_至（日） AS [@同意至],
        iif(iif(M年号前.開始西暦 IS NULL, 0, M年号自.開始西暦) = 0, '',
            (E傷病.前回交付日（年） + iif(M年号前.開始西暦 IS NULL, 0, M年号前.開始西暦)) || '/'
            || E傷病.前回交付日（月） || '/01') AS [@前回交付],
        printf('%04d-%02d-%02d',
            E傷病.同意要加療期間_自（年） + iif(M年号自.開始西暦 IS NULL, 0, M年号自.開始西暦),
            E傷病.同意要加療期間_自（月）, E傷病.同意要加療期間_自（日）) AS 自,
        printf('%04d-%02d-%02d',
            E傷病.同意要加療期間_至（年） + iif(M年号至.開始西暦 IS NULL, 0, M年号至.開始西暦),
            E傷病.同意要加療期間_至（月）, E傷病.同意要加療期間_至（日）) AS 至,
        iif(iif(M年号前.開始西暦 IS NULL, 0, M年号自.開始西暦) = 0, '',
            printf('%04d-%02d-01', E傷病.前回交付日（年） + iif(M年号前.開始西暦 IS NULL, 0, M年号前.開始西暦),
                E傷病.前回交付日（月）)) AS 前
    FROM [E_患者シート（傷病）] AS E傷病
        INNER JOIN E_患者シート AS E患者 ON E傷病.患者ID = E患者.患者ID
        LEFT JOIN M_年号 AS M年号至 ON M年号至.年号名 = E傷病.同意要加療期間_至（年号）
        LEFT JOIN M_年号 AS M年号自 ON E傷病.同意要加療期間_自（年号） = M年号自.年号名
        LEFT JOIN M_年号 AS M年号前 ON E傷病.前回交付日（年号） = M年号前.年号名
        LEFT JOIN M_年号 AS M年号生 ON E患者.生年月日（年号） = M年号生.年号ｺｰﾄﾞ
);

-- Form_Update.vb Ver201201 (the same as Q_状態記入書・頻回確認（施術）).
CREATE VIEW [Q_要加療期間確認（施術）] AS SELECT * FROM [Q_状態記入書・頻回確認（施術）];

-- Form_Update.vb Ver201201. 009_Z reads it from earlier months' files too and matches rows by
-- 患者名 and @生年月日.
CREATE VIEW [Q_要加療期間確認（施術日数）] AS
SELECT E患者シート.患者ID, E患者シート.患者名,
    (E患者シート.生年月日（年） + iif(M年号生.開始西暦 IS NULL, 0, M年号生.開始西暦)) || '/' || E患者シート.生年月日（月）
        || '/' || E患者シート.生年月日（日） AS [@生年月日],
    E患者シート.機関ID,
    Q.A1 + Q.A2 + Q.A3 + Q.A4 + Q.A5 + Q.A6 + Q.A7 + Q.A8 + Q.A9 + Q.A10 + Q.A11 + Q.A12 + Q.A13 +
       Q.A14 + Q.A15 + Q.A16 + Q.A17 + Q.A18 + Q.A19 + Q.A20 + Q.A21 + Q.A22 + Q.A23 + Q.A24 + Q.A25 +
       Q.A26 + Q.A27 + Q.A28 + Q.A29 + Q.A30 + Q.A31 AS 施術
FROM E_患者シート AS E患者シート
    LEFT JOIN M_年号 AS M年号生 ON E患者シート.生年月日（年号） = M年号生.年号ｺｰﾄﾞ
    INNER JOIN [Q_要加療期間確認（施術）] AS Q ON E患者シート.患者ID = Q.患者ID
WHERE (Q.A1 + Q.A2 + Q.A3 + Q.A4 + Q.A5 + Q.A6 + Q.A7 + Q.A8 + Q.A9 + Q.A10 + Q.A11 + Q.A12 + Q.A13 +
       Q.A14 + Q.A15 + Q.A16 + Q.A17 + Q.A18 + Q.A19 + Q.A20 + Q.A21 + Q.A22 + Q.A23 + Q.A24 + Q.A25 +
       Q.A26 + Q.A27 + Q.A28 + Q.A29 + Q.A30 + Q.A31) > 0;

-- Form_Update.vb Ver201201: reports to issue, for the current practitioner.
CREATE VIEW [Q_連続印刷（tbl施術報告書）] AS
SELECT E患者.患者ID, E患者.患者名, E患者.ﾌﾘｶﾞﾅ, E患者.生年月日（年号）, E患者.生年月日（年）, E患者.生年月日（月）,
    E患者.生年月日（日）, E保険証.住所, E傷病.同意医師名, E傷病.同意病院名, E傷病.施術報告書交付FLG, E傷病.交付日（年号）,
    E傷病.交付日（年）, E傷病.交付日（月）, E傷病.交付日（日）, E傷病.施術報告書（傷病名）, E傷病.施術報告書（頻度）,
    E傷病.施術報告書（内容）, E傷病.施術報告書（平均）, E傷病.施術報告書（経過）, E傷病.施術報告書（特記）, E患者.連続発行FLG
FROM E_患者シート AS E患者
    LEFT JOIN [E_患者シート（傷病）] AS E傷病 ON E患者.患者ID = E傷病.患者ID
    LEFT JOIN [E_患者シート（保険証）] AS E保険証 ON E患者.患者ID = E保険証.患者ID
    INNER JOIN M_管理 AS M管理 ON E患者.機関ID = M管理.機関ID
WHERE E傷病.施術報告書交付FLG = 1;

-- Form_Update.vb Ver200801: the patients of the current practitioner that have an insurance card
-- and a diagnosis row. Lookups that find nothing give '×', 0 and -1.
CREATE VIEW [Q_連続印刷（個別印刷）] AS
SELECT E患者.患者ID, E患者.患者名, E患者.ﾌﾘｶﾞﾅ, E患者.施術種別, E患者.保険種別ｺｰﾄﾞ, M保険種別.保険種別名, E保険証.保険者番号,
    E患者.まる福種別, Mまる福.種別名 AS まる福種別名, E患者.往療種別,
    iif(M保険種別.ﾚｾﾌﾟﾄ表面 IS NULL, '×', M保険種別.ﾚｾﾌﾟﾄ表面) AS [@ﾚｾﾌﾟﾄ表面],
    iif(M保険種別.ﾚｾﾌﾟﾄ表面（県外） IS NULL, '×', M保険種別.ﾚｾﾌﾟﾄ表面（県外）) AS [@ﾚｾﾌﾟﾄ表面（県外）],
    iif(M保険種別.ﾚｾﾌﾟﾄ委任代理人 IS NULL, 0, M保険種別.ﾚｾﾌﾟﾄ委任代理人) AS [@ﾚｾﾌﾟﾄ委任代理人],
    iif(M印刷設定.委任代理人 IS NULL, -1, M印刷設定.委任代理人) AS [@委任代理人], E傷病.施術報告書交付FLG,
    E保険証.郵便番号, E保険証.住所, E保険証.患者郵便番号, E保険証.患者住所
FROM M_管理 AS M管理
    INNER JOIN E_患者シート AS E患者 ON M管理.機関ID = E患者.機関ID
    LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ
    INNER JOIN [E_患者シート（保険証）] AS E保険証 ON E患者.患者ID = E保険証.患者ID
    LEFT JOIN M_まる福 AS Mまる福 ON E患者.まる福種別 = Mまる福.種別ｺｰﾄﾞ
    INNER JOIN [E_患者シート（傷病）] AS E傷病 ON E患者.患者ID = E傷病.患者ID
    LEFT JOIN M_印刷設定 AS M印刷設定 ON E保険証.保険者番号 = M印刷設定.保険者番号;

-- Form_Update.vb Ver200801.
CREATE VIEW [Q_Z月次更新（状態記入書）] AS
SELECT E傷病.患者ID, E傷病.初療年月日, E傷病.初療年月日（日） AS 初療日,
    iif(E施術.施術A1 + E施術.施術B1 >= 1, 1, 0) AS A1, iif(E施術.施術A2 + E施術.施術B2 >= 1, 1, 0) AS A2,
    iif(E施術.施術A3 + E施術.施術B3 >= 1, 1, 0) AS A3, iif(E施術.施術A4 + E施術.施術B4 >= 1, 1, 0) AS A4,
    iif(E施術.施術A5 + E施術.施術B5 >= 1, 1, 0) AS A5, iif(E施術.施術A6 + E施術.施術B6 >= 1, 1, 0) AS A6,
    iif(E施術.施術A7 + E施術.施術B7 >= 1, 1, 0) AS A7, iif(E施術.施術A8 + E施術.施術B8 >= 1, 1, 0) AS A8,
    iif(E施術.施術A9 + E施術.施術B9 >= 1, 1, 0) AS A9, iif(E施術.施術A10 + E施術.施術B10 >= 1, 1, 0) AS A10,
    iif(E施術.施術A11 + E施術.施術B11 >= 1, 1, 0) AS A11, iif(E施術.施術A12 + E施術.施術B12 >= 1, 1, 0) AS A12,
    iif(E施術.施術A13 + E施術.施術B13 >= 1, 1, 0) AS A13, iif(E施術.施術A14 + E施術.施術B14 >= 1, 1, 0) AS A14,
    iif(E施術.施術A15 + E施術.施術B15 >= 1, 1, 0) AS A15, iif(E施術.施術A16 + E施術.施術B16 >= 1, 1, 0) AS A16,
    iif(E施術.施術A17 + E施術.施術B17 >= 1, 1, 0) AS A17, iif(E施術.施術A18 + E施術.施術B18 >= 1, 1, 0) AS A18,
    iif(E施術.施術A19 + E施術.施術B19 >= 1, 1, 0) AS A19, iif(E施術.施術A20 + E施術.施術B20 >= 1, 1, 0) AS A20,
    iif(E施術.施術A21 + E施術.施術B21 >= 1, 1, 0) AS A21, iif(E施術.施術A22 + E施術.施術B22 >= 1, 1, 0) AS A22,
    iif(E施術.施術A23 + E施術.施術B23 >= 1, 1, 0) AS A23, iif(E施術.施術A24 + E施術.施術B24 >= 1, 1, 0) AS A24,
    iif(E施術.施術A25 + E施術.施術B25 >= 1, 1, 0) AS A25, iif(E施術.施術A26 + E施術.施術B26 >= 1, 1, 0) AS A26,
    iif(E施術.施術A27 + E施術.施術B27 >= 1, 1, 0) AS A27, iif(E施術.施術A28 + E施術.施術B28 >= 1, 1, 0) AS A28,
    iif(E施術.施術A29 + E施術.施術B29 >= 1, 1, 0) AS A29, iif(E施術.施術A30 + E施術.施術B30 >= 1, 1, 0) AS A30,
    iif(E施術.施術A31 + E施術.施術B31 >= 1, 1, 0) AS A31
FROM E_患者シート AS E患者
    INNER JOIN [E_患者シート（傷病）] AS E傷病 ON E患者.患者ID = E傷病.患者ID
    LEFT JOIN [E_患者シート（施術）] AS E施術 ON E患者.患者ID = E施術.患者ID
    INNER JOIN M_管理 AS M管理 ON E患者.機関ID = M管理.機関ID;

-- Form_Update.vb Ver200801. 施術: マ for 施術種別 0, 鍼 for 1, － otherwise.
CREATE VIEW [Q_M医師（同意患者）] AS
SELECT E患者.機関ID, E患者.患者ID, E患者.患者名, E患者.ﾌﾘｶﾞﾅ, E傷病.傷病名, E傷病.傷病名（その他）,
    iif(E患者.施術種別 = 0, 'マ', iif(E患者.施術種別 = 1, '鍼', '－')) AS 施術,
    M保険種別.保険種別名, E傷病.同意医師名, E傷病.同意病院名, E傷病.同意年月日（年）, E傷病.同意年月日（月）,
    E傷病.同意年月日（日）, E傷病.同意要加療期間_至（年）, E傷病.同意要加療期間_至（月）, E傷病.同意要加療期間_至（日）
FROM E_患者シート AS E患者
    LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ
    LEFT JOIN [E_患者シート（傷病）] AS E傷病 ON E患者.患者ID = E傷病.患者ID;

-------------------------------------------------------------------------------------------------
-- Views the code reads but defines nowhere: worked out from their readers (file:line).
-------------------------------------------------------------------------------------------------

-- The practitioner and the month, read at start by nearly every program (002_E 患者シート.vb:103 and
-- the like): M_管理 with its M_機関 row. 機関ID comes from M_機関, so it is empty (and the programs
-- say "？？施術者を確認して下さい") when M_管理.機関ID names no practitioner.
CREATE VIEW [Q_施術者] AS
SELECT M機関.*, M管理.月度, M管理.往療基準距離, M管理.施術報告書交付料, M管理.県番号, M管理.最大距離,
    M管理.会社名1, M管理.会社名2
FROM M_管理 AS M管理
    LEFT JOIN M_機関 AS M機関 ON M機関.機関ID = M管理.機関ID;

-- Patient search (002_E M患者Dialog.vb:226) and the 往療 lines' patient lookup
-- (患者シート.InputHandlers.vb:368): 住所名 is where the patient lives: the patient's own address on
-- the card, else the insured's.
CREATE VIEW [Q_患者検索画面] AS
SELECT E患者.患者ID, E患者.患者名, E患者.ﾌﾘｶﾞﾅ,
    iif(ifnull(E保険証.患者住所, '') <> '', E保険証.患者住所, ifnull(E保険証.住所, '')) AS 住所名,
    E患者.施術種別, M保険種別.保険種別名, E患者.機関ID
FROM E_患者シート AS E患者
    LEFT JOIN [E_患者シート（保険証）] AS E保険証 ON E患者.患者ID = E保険証.患者ID
    LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ;

-- 012_M M印刷設定.Handlers.vb:116: the print settings with the insurer's name as 012_M itself looks it up
-- (M印刷設定.Handlers.vb:588-594): M_保険者番号, else 後期高齢者 insurer "名称(市町村名)".
CREATE VIEW [Q_M印刷設定] AS
SELECT M印刷設定.保険者番号,
    coalesce(nullif(M保険者番号.保険者名, ''), M後期.保険者名 || '(' || M後期.市町村名 || ')', '') AS 保険者名,
    M印刷設定.委任代理人, M印刷設定.総括票
FROM M_印刷設定 AS M印刷設定
    LEFT JOIN M_保険者番号 AS M保険者番号 ON M印刷設定.保険者番号 = M保険者番号.保険者番号
    LEFT JOIN [M_保険者番号（後期高齢者）] AS M後期 ON M印刷設定.保険者番号 = M後期.保険者番号;

-- 021_Z Module_患者データコピー.vb:59: the Gregorian birth date as numbers (年 is formatted "0000").
CREATE VIEW [Q_Z月次更新（年齢更新）] AS
SELECT E患者.患者ID, E患者.生年月日（年） + iif(M年号.開始西暦 IS NULL, 0, M年号.開始西暦) AS 年,
    E患者.生年月日（月） AS 月, E患者.生年月日（日） AS 日
FROM E_患者シート AS E患者
    LEFT JOIN M_年号 AS M年号 ON E患者.生年月日（年号） = M年号.年号ｺｰﾄﾞ;

-- 001_part メインメニュー.vb:273 (期限切れリスト): the end of each patient's consented treatment period,
-- filtered by the caller with 年 (Gregorian) and 月. 要加療月 is that month in era form
-- ('令和6年11月'). 機関ID / @施術者名 come from M_機関 (empty: "※施術者不明※").
CREATE VIEW [Q_要加療期間期限切れリスト（同意）] AS
SELECT E患者.患者ID, E患者.患者名, E患者.ﾌﾘｶﾞﾅ, E傷病.同意医師名, E傷病.同意病院名,
    E傷病.同意要加療期間_至（年） + M年号.開始西暦 AS 年,
    E傷病.同意要加療期間_至（月） AS 月, E傷病.同意要加療期間_至（日） AS 日,
    E傷病.同意要加療期間_至（年号） || E傷病.同意要加療期間_至（年） || '年' || E傷病.同意要加療期間_至（月） || '月' AS 要加療月,
    M機関.機関ID, M機関.施術者名 AS [@施術者名]
FROM E_患者シート AS E患者
    INNER JOIN [E_患者シート（傷病）] AS E傷病 ON E患者.患者ID = E傷病.患者ID
    INNER JOIN M_年号 AS M年号 ON E傷病.同意要加療期間_至（年号） = M年号.年号名
    LEFT JOIN M_機関 AS M機関 ON E患者.機関ID = M機関.機関ID;

-- 001_part メインメニュー.vb:327 (満65歳・70歳・75歳到達者): birth dates, filtered by the caller with
-- 年月日 BETWEEN 'yyyyMMdd' AND 'yyyyMMdd' (zero-padded text); 年 is the Gregorian birth year.
CREATE VIEW [Q_要加療期間期限切れリスト（満年齢リスト）] AS
SELECT E患者.患者ID, E患者.患者名, E患者.ﾌﾘｶﾞﾅ, M年号.年号名, E患者.生年月日（年） AS 和暦年,
    E患者.生年月日（月） AS 月, E患者.生年月日（日） AS 日, E患者.生年月日（年） + M年号.開始西暦 AS 年,
    printf('%04d%02d%02d', E患者.生年月日（年） + M年号.開始西暦, E患者.生年月日（月）, E患者.生年月日（日）) AS 年月日,
    E保険証.保険者番号, E保険証.被保険者証記号, E保険証.被保険者証番号, M機関.機関ID, M機関.施術者名 AS [@施術者名]
FROM E_患者シート AS E患者
    INNER JOIN M_年号 AS M年号 ON E患者.生年月日（年号） = M年号.年号ｺｰﾄﾞ
    LEFT JOIN [E_患者シート（保険証）] AS E保険証 ON E患者.患者ID = E保険証.患者ID
    LEFT JOIN M_機関 AS M機関 ON E患者.機関ID = M機関.機関ID;

-- 005_E Module_連続印刷共通.vb:912: the diagnosis row with the patient's 同意区別 (read at :1050).
CREATE VIEW [Q_連続印刷（tblレセプト傷病）] AS
SELECT E傷病.*, E患者.同意区別
FROM [E_患者シート（傷病）] AS E傷病
    LEFT JOIN E_患者シート AS E患者 ON E傷病.患者ID = E患者.患者ID;

-- 005_E 連続印刷.BatchPrint.vb:182 (連続印刷（その他）: データ入力用シート): the patients marked for batch
-- printing (連続発行FLG=1) of the current practitioner, the set the sibling button takes in plain
-- SQL (連続印刷.BatchPrint.vb:258), in ﾌﾘｶﾞﾅ order.
CREATE VIEW [Q_連続印刷（その他）] AS
SELECT E患者.患者ID, E患者.患者名, E患者.ﾌﾘｶﾞﾅ
FROM M_管理 AS M管理
    INNER JOIN E_患者シート AS E患者 ON M管理.機関ID = E患者.機関ID
WHERE E患者.連続発行FLG = 1
ORDER BY E患者.ﾌﾘｶﾞﾅ, E患者.患者ID;

-- 005_E 連続印刷.BatchPrint.vb:129 (発行一覧表): the same patients with their insurance, まる福 (its short name)
-- and 施術日数, the days with 施術A or 施術B.
CREATE VIEW [Q_連続印刷（発行一覧表）] AS
SELECT E患者.患者ID, E患者.患者名, E患者.ﾌﾘｶﾞﾅ, E患者.施術種別, M保険種別.法定FLG, E患者.保険種別ｺｰﾄﾞ,
    M保険種別.保険種別名, E保険証.保険者番号, E患者.続柄, ifnull(Mまる福.略称, '') AS まる福,
    ifnull(Q.A1 + Q.A2 + Q.A3 + Q.A4 + Q.A5 + Q.A6 + Q.A7 + Q.A8 + Q.A9 + Q.A10 + Q.A11 + Q.A12 + Q.A13 +
       Q.A14 + Q.A15 + Q.A16 + Q.A17 + Q.A18 + Q.A19 + Q.A20 + Q.A21 + Q.A22 + Q.A23 + Q.A24 + Q.A25 +
       Q.A26 + Q.A27 + Q.A28 + Q.A29 + Q.A30 + Q.A31, 0) AS 施術日数
FROM M_管理 AS M管理
    INNER JOIN E_患者シート AS E患者 ON M管理.機関ID = E患者.機関ID
    LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ
    LEFT JOIN [E_患者シート（保険証）] AS E保険証 ON E患者.患者ID = E保険証.患者ID
    LEFT JOIN M_まる福 AS Mまる福 ON E患者.まる福種別 = Mまる福.種別ｺｰﾄﾞ
    LEFT JOIN [Q_要加療期間確認（施術）] AS Q ON E患者.患者ID = Q.患者ID
WHERE E患者.連続発行FLG = 1
ORDER BY E患者.保険種別ｺｰﾄﾞ, E患者.ﾌﾘｶﾞﾅ, E患者.患者ID;

-- Named after 005_E's sheet counts (印刷枚数); read only by 016_Install (Form_Update.vb:541,
-- 患者ID): the patients marked for batch printing of the current practitioner.
CREATE VIEW [Q_連続印刷（枚数確認）] AS
SELECT E患者.患者ID, E患者.施術種別, E患者.保険種別ｺｰﾄﾞ, M保険種別.保険種別名
FROM M_管理 AS M管理
    INNER JOIN E_患者シート AS E患者 ON M管理.機関ID = E患者.機関ID
    LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ
WHERE E患者.連続発行FLG = 1;

-------------------------------------------------------------------------------------------------
-- Seed rows of a fresh month file
-------------------------------------------------------------------------------------------------

-- Gifu (県番号 21); fees as 016_Install sets them from 202410. 月度 is set by the file's creator.
INSERT INTO [M_管理] (月度, 機関ID, 往療基準距離, 施術報告書交付料, 県番号, 最大距離, 会社名1, 会社名2)
VALUES (strftime('%Y-%m-01 00:00:00', 'now', 'localtime'), 1, 16, 480, '21', 16, '', '');

-- A placeholder practitioner for 機関ID 1, to be filled in with M_機関登録.
INSERT INTO [M_機関] (機関ID, 預金種別, 金融機関種別, 支店種別, 委任人FLG, 代理人預金種別, 代理人金融機関種別,
    代理人支店種別, 保健所登録区分, 県外_機関県番号1, 県外_機関県番号2)
VALUES (1, 1, 1, 1, 1, 1, 1, 1, 0, '00', '00');

INSERT INTO [M_年号] (年号ｺｰﾄﾞ, 年号名, 使用FLG, 現在FLG, 開始西暦) VALUES
    (1, '明治', 0, 0, 1867),
    (2, '大正', 0, 0, 1911),
    (3, '昭和', 3, 0, 1925),
    (4, '平成', 2, 0, 1988),
    (5, '令和', 1, 1, 2018);

-- The names are those 002_E (印刷シート.ReceiptPrints.vb:411-432) and 005_E's check boxes know.
INSERT INTO [M_保険種別] (保険種別ｺｰﾄﾞ, 保険種別名, 料金FLG, 料金端数処理, 法定FLG, ﾚｾﾌﾟﾄ委任代理人, ﾚｾﾌﾟﾄ表面,
    ﾚｾﾌﾟﾄ表面（県外）, ﾚｾﾌﾟﾄ施術者番号, ﾚｾﾌﾟﾄ支払機関, ﾚｾﾌﾟﾄ保種略称) VALUES
    (1, '後期高齢者', 0, 0, 3, 0, '○', '○', 0, 0, '後高'),
    (2, '国民健保', 0, 0, 1, 0, '○', '○', 0, 0, '国保'),
    (3, '退職者', 0, 0, 2, 0, '○', '○', 0, 0, '退職'),
    (4, '健康保険（協）', 0, 0, 9, 0, '○', '○', 0, 0, ''),
    (5, '健康保険（組）', 0, 0, 9, 0, '○', '○', 0, 0, '組合'),
    (7, '共済組合', 0, 0, 9, 0, '○', '○', 0, 0, '共済'),
    (10, '保険なし', 0, 1, 9, 2, '×', '×', 0, 0, '');

INSERT INTO [M_まる福] (種別ｺｰﾄﾞ, 種別名, 略称, 申請集計表, 申請者FLG) VALUES
    (1, '乳児', '乳', 0, 0),
    (2, '重度障害者', '重', 0, 0),
    (3, '母子家庭', '母', 0, 0),
    (4, '父子家庭', '父', 0, 0);

INSERT INTO [M_続柄] (続柄ｺｰﾄﾞ, 続柄名) VALUES (1, '本人'), (2, '家族');

INSERT INTO [M_鍼灸施術] (鍼灸施術ｺｰﾄﾞ, 鍼灸施術名) VALUES (1, '鍼'), (2, '灸'), (3, '鍼・灸');

-- The six diseases of acupuncture claims (鍼灸FLG=1, IDs below the 10 where 010_M starts).
INSERT INTO [M_傷病] (傷病ID, 傷病名, 鍼灸FLG) VALUES
    (1, '神経痛', 1), (2, 'リウマチ', 1), (3, '頸腕症候群', 1), (4, '五十肩', 1), (5, '腰痛症', 1),
    (6, '頸椎捻挫後遺症', 1);

INSERT INTO [M_県番号] (県番号, 県名) VALUES
    ('01', '北海道'), ('02', '青森県'), ('03', '岩手県'), ('04', '宮城県'), ('05', '秋田県'),
    ('06', '山形県'), ('07', '福島県'), ('08', '茨城県'), ('09', '栃木県'), ('10', '群馬県'),
    ('11', '埼玉県'), ('12', '千葉県'), ('13', '東京都'), ('14', '神奈川県'), ('15', '新潟県'),
    ('16', '富山県'), ('17', '石川県'), ('18', '福井県'), ('19', '山梨県'), ('20', '長野県'),
    ('21', '岐阜県'), ('22', '静岡県'), ('23', '愛知県'), ('24', '三重県'), ('25', '滋賀県'),
    ('26', '京都府'), ('27', '大阪府'), ('28', '兵庫県'), ('29', '奈良県'), ('30', '和歌山県'),
    ('31', '鳥取県'), ('32', '島根県'), ('33', '岡山県'), ('34', '広島県'), ('35', '山口県'),
    ('36', '徳島県'), ('37', '香川県'), ('38', '愛媛県'), ('39', '高知県'), ('40', '福岡県'),
    ('41', '佐賀県'), ('42', '長崎県'), ('43', '熊本県'), ('44', '大分県'), ('45', '宮崎県'),
    ('46', '鹿児島県'), ('47', '沖縄県');

-- Fees from 202410 (Form_Update.vb Ver241001, M月度 >= 202410).
INSERT INTO [M_マッサージ料金] (料金FLG, 部位数, 初回料金, 通所, 訪問1, 訪問2, 訪問3, 訪問4, 変形徒手料金, 温罨料金, 温電料金) VALUES
    (0, 1, 0, 450, 2750, 1600, 910, 600, 470, 180, 300),
    (0, 2, 0, 900, 3200, 2050, 1360, 1050, 470, 180, 300),
    (0, 3, 0, 1350, 3650, 2500, 1810, 1500, 470, 180, 300),
    (0, 4, 0, 1800, 4100, 2950, 2260, 1950, 470, 180, 300),
    (0, 5, 0, 2250, 4550, 3400, 2710, 2400, 470, 180, 300),
    (1, 1, 0, 3000, 5760, 4380, 3550, 3180, 470, 205, 553),
    (1, 2, 0, 3000, 5760, 4380, 3550, 3180, 470, 205, 553),
    (1, 3, 0, 3000, 5760, 4380, 3550, 3180, 470, 205, 553),
    (1, 4, 0, 3000, 5760, 4380, 3550, 3180, 470, 205, 553),
    (1, 5, 0, 3000, 5760, 4380, 3550, 3180, 470, 205, 553);

INSERT INTO [M_鍼灸料金] (料金FLG, 術数, 初回料金, 通所, 訪問1, 訪問2, 訪問3, 訪問4, 電療料金) VALUES
    (0, 1, 1950, 1610, 3910, 2760, 2070, 1760, 100),
    (0, 2, 2230, 1770, 4070, 2920, 2230, 1920, 100),
    (1, 1, 3150, 3000, 5760, 4380, 3550, 3180, 553),
    (1, 2, 3350, 4230, 6990, 5610, 4780, 4410, 553);

INSERT INTO [M_往療料金] (料金FLG, 料金ID, 開始距離, 終了距離, 往療料金, 特別地域加算) VALUES
    (0, 1, 0.1, 4.0, 2300, 250),
    (0, 2, 4.1, 16.0, 2300, 250),
    (1, 1, 0.1, 4.0, 2760, 300),
    (1, 2, 4.1, 16.0, 2760, 300);

-- The last values 016_Install gives it (Ver201201 / Ver210301 / Ver220601).
INSERT INTO [M_変形徒手料金] (料金FLG, 肢数, 初回料金, 料金) VALUES
    (0, 1, 0, 450), (0, 2, 0, 900), (0, 3, 0, 1350), (0, 4, 0, 1800),
    (1, 1, 0, 450), (1, 2, 0, 900), (1, 3, 0, 1350), (1, 4, 0, 1800);

COMMIT;
