-- Schema of わりあてくん体験版H24FYDB: the tables that the program reads and writes.
-- The database stand-in creates the database file from this file when the file is missing.

CREATE TABLE サービス受給者 (
    整理番号 INTEGER,
    保険者番号 INTEGER,
    保険者名 TEXT,
    被保険者番号 INTEGER,
    被保険者類別第1号 TEXT,
    被保険者類別第2号 TEXT,
    被保険者類別第3号 TEXT,
    よみ TEXT,
    氏名 TEXT,
    種類 INTEGER,
    サービス内容 TEXT,
    開始 TEXT,
    終了 TEXT,
    要介護区分 TEXT,
    郵便番号 TEXT,
    住所 TEXT,
    連絡先 TEXT,
    利用日月 BIT,
    利用日火 BIT,
    利用日水 BIT,
    利用日木 BIT,
    利用日金 BIT,
    利用日土 BIT,
    利用日日 BIT,
    依頼元 TEXT,
    サービス事業者 TEXT,
    実施年月 TEXT,
    介護の種類 TEXT,
    公費負担者番号 INTEGER,
    公費受給者番号 INTEGER,
    生年月日 TEXT,
    性別 INTEGER,
    介護区分 TEXT,
    変更後介護区分 TEXT,
    介護区分変更日 TEXT,
    認定有効期間開始 TEXT,
    認定有効期間終了 TEXT,
    居宅サービス業者番号 TEXT,
    居宅サービス業者事業所名 TEXT,
    居宅サービス業者事業所所在地 TEXT,
    居宅サービス業者事業所連絡先 TEXT,
    担当者名 TEXT,
    居宅サービス計画作成依頼届出月日 TEXT,
    介護支援事業所 TEXT,
    介護支援事業所番号 TEXT,
    介護支援事業所郵便番号 TEXT,
    介護支援事業所所在地 TEXT,
    介護支援事業所連絡先 TEXT,
    居宅介護支援事業者作成 BIT,
    自己作成 BIT,
    受給開始日 TEXT,
    受給中止日 TEXT,
    非該当 BIT,
    介護保険施設 BIT,
    医療機関入院 BIT,
    死亡 BIT,
    その他 BIT,
    保険給付率 REAL,
    公費給付有 BIT,
    公費給付無 BIT,
    低所得者対策有 BIT,
    低所得者対策無 BIT,
    前月までの短期入所利用日数 TEXT,
    日付 DATETIME,
    公費日数の割合 REAL,
    級地区分 TEXT,
    サービス識別 TEXT,
    表示 BIT,
    認定 TEXT,
    変更後認定 TEXT
);

CREATE TABLE サービス提供事業者 (
    整理番号 INTEGER,
    事業所番号 INTEGER,
    事業所名 TEXT,
    郵便番号 TEXT,
    住所 TEXT,
    連絡先 TEXT,
    担当 TEXT,
    メールアドレス TEXT,
    MapURL TEXT
);

CREATE TABLE 居宅介護支援事業所 (
    整理番号 INTEGER,
    事業所番号 INTEGER,
    事業所名 TEXT,
    郵便番号 TEXT,
    住所 TEXT,
    連絡先 TEXT,
    担当 TEXT,
    メールアドレス TEXT,
    級地区分 TEXT,
    サービス識別 TEXT,
    SMTP TEXT,
    居宅サービス事業者 TEXT
);

CREATE TABLE 郵便番号 (
    郵便番号 TEXT,
    都道府県 TEXT,
    市区町村 TEXT,
    地名 TEXT
);

-- 介護給付費単位数等サービスコード (H27): one table a kind of care.

CREATE TABLE [介護予防居宅療養管理指導] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防支援] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防小規模多機能型居宅介護(短期利用)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防小規模多機能型居宅介護(短期利用以外)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防短期入所生活介護(1)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防短期入所生活介護(2)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防短期入所療養介護(医療施設等)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防短期入所療養介護(老健)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防通所リハビリテーション] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防通所介護] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防特定施設入居者生活介護] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防認知症対応型共同生活介護(短期利用)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防認知症対応型共同生活介護(短期利用以外)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防認知症対応型通所介護] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防福祉用具貸与] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防訪問リハビリテーション] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防訪問介護] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防訪問看護] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護予防訪問入浴介護] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護老人福祉施設(1)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護老人福祉施設(2)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護老人保健施設] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [介護老人療養施設] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [居宅介護支援] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [居宅療養管理指導] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [小規模多機能型居宅介護(短期利用)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [小規模多機能型居宅介護(短期利用以外)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [短期入所生活介護(1)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [短期入所生活介護(2)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [短期入所療養介護(医療施設等)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [短期入所療養介護(老健)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [地域密着型介護老人福祉施設(1)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [地域密着型介護老人福祉施設(2)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [地域密着型通所介護] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [地域密着型特定施設入居者生活介護(短期利用)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [地域密着型特定施設入居者生活介護(短期利用以外)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [通所リハビリテーション] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成単位数] REAL,
    [算定単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [通所介護(1)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [通所介護(2)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [定期巡回・随時対応型訪問介護] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [特定施設入居者生活介護(短期利用)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [特定施設入居者生活介護(短期利用以外)(1)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [特定施設入居者生活介護(短期利用以外)(2)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [特定入所者介護(地域密着型)(1)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [特定入所者介護(地域密着型)(2)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [特定入所者介護サービス] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [特定入所者介護予防サービス(1)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [特定入所者介護予防サービス(2)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [認知症対応型共同生活介護(短期利用)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [認知症対応型共同生活介護(短期利用以外)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [認知症対応型通所介護] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [福祉用具貸与] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [複合型サービス(短期利用)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [複合型サービス(短期利用以外)] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [訪問リハビリテーション] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [訪問介護] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成単位数] REAL,
    [算定単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [訪問看護] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [訪問入浴介護] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);

CREATE TABLE [夜間対応型訪問介護] (
    [サービスコード] TEXT,
    [サービス内容略称] TEXT,
    [算定項目] TEXT,
    [合成 単位数] REAL,
    [算定 単位] TEXT,
    [介護の種類] TEXT
);
