-- The tables that the table adapters of myDataSet read, with the columns they select, typed as myDataSet reads them.
CREATE TABLE [T_給与明細票明細] (
    事業所名称 TEXT, 元号月度 TEXT, 日付 DATETIME, 支払日 DATETIME, 賃金TYPE INTEGER, 社員ID INTEGER,
    社員番号 INTEGER, 姓 TEXT, 名 TEXT, 出勤日数 INTEGER, 有給日数 INTEGER, 欠勤日数 INTEGER, 特別休暇日数 INTEGER,
    遅早時間 TEXT, 就業1 TEXT, 就業2 TEXT, 就業3 TEXT, 就業4 TEXT, 就業5 TEXT, 就業6 TEXT, 就業7 TEXT, 就業8 TEXT,
    就業9 TEXT, 就業10 TEXT, 就業金額1 NUMERIC, 就業金額2 NUMERIC, 就業金額3 NUMERIC, 就業金額4 NUMERIC,
    就業金額5 NUMERIC, 就業金額6 NUMERIC, 就業金額7 NUMERIC, 就業金額8 NUMERIC, 就業金額9 NUMERIC, 就業金額10 NUMERIC,
    手当1 NUMERIC, 手当2 NUMERIC, 手当3 NUMERIC, 手当4 NUMERIC, 手当5 NUMERIC, 手当6 NUMERIC, 手当7 NUMERIC,
    手当8 NUMERIC, 手当9 NUMERIC, 手当10 NUMERIC, 手当11 NUMERIC, 手当12 NUMERIC, 手当13 NUMERIC,
    手当14 NUMERIC, 手当15 NUMERIC, 有給手当 NUMERIC, 通勤手当 NUMERIC, 増減1 NUMERIC, 増減2 NUMERIC,
    増減3 NUMERIC, 控除1 NUMERIC, 控除2 NUMERIC, 控除3 NUMERIC, 控除4 NUMERIC, 控除5 NUMERIC, 控除6 NUMERIC,
    控除7 NUMERIC, 控除8 NUMERIC, 控除9 NUMERIC, 控除10 NUMERIC, 控除11 NUMERIC, 控除12 NUMERIC,
    控除13 NUMERIC, 控除14 NUMERIC, 控除15 NUMERIC, 控除16 NUMERIC, 控除17 NUMERIC, 控除18 NUMERIC,
    控除19 NUMERIC, 控除20 NUMERIC, 総支給金額 NUMERIC, 課税給与額 NUMERIC, 控除合計額 NUMERIC, 差引支給額 NUMERIC,
    メモ TEXT, 年末調整過不足 NUMERIC, 前月繰越額 NUMERIC, 調整額 NUMERIC, 実際支給額 NUMERIC, 補助データ1 NUMERIC,
    補助データ2 NUMERIC, 補助データ3 NUMERIC, 補助データ4 NUMERIC, 欠勤日数2 INTEGER, 部門ID INTEGER, 部門の順番 INTEGER,
    部門名 TEXT, メールアドレス TEXT, 給与明細書発行 INTEGER, 休業手当金額 NUMERIC, 休業控除 NUMERIC
);
CREATE TABLE [T_控除名称] (
    控除名称1 TEXT, 控除名称2 TEXT, 控除名称3 TEXT, 控除名称4 TEXT, 控除名称5 TEXT, 控除名称6 TEXT, 控除名称7 TEXT,
    控除名称8 TEXT, 控除名称9 TEXT, 控除名称10 TEXT, 控除名称11 TEXT, 控除名称12 TEXT, 控除名称13 TEXT, 控除名称14 TEXT,
    控除名称15 TEXT, 控除名称16 TEXT, 控除名称17 TEXT, 控除名称18 TEXT, 控除名称19 TEXT, 控除名称20 TEXT
);
CREATE TABLE [T_手当名称] (
    手当名称1 TEXT, 手当名称2 TEXT, 手当名称3 TEXT, 手当名称4 TEXT, 手当名称5 TEXT, 手当名称6 TEXT, 手当名称7 TEXT,
    手当名称8 TEXT, 手当名称9 TEXT, 手当名称10 TEXT, 手当名称11 TEXT, 手当名称12 TEXT, 手当名称13 TEXT, 手当名称14 TEXT,
    手当名称15 TEXT, 休業名称 TEXT
);
CREATE TABLE [T_就業名称] (
    就業名称1 TEXT, 就業名称2 TEXT, 就業名称3 TEXT, 就業名称4 TEXT, 就業名称5 TEXT, 就業名称6 TEXT, 就業名称7 TEXT,
    就業名称8 TEXT, 就業名称9 TEXT, 就業名称10 TEXT
);
CREATE TABLE [T_賞与明細票明細] (
    事業所名称 TEXT, 元号月度 TEXT, 日付 DATETIME, 支払日 DATETIME, 賃金TYPE INTEGER, 社員ID INTEGER,
    社員番号 INTEGER, 姓 TEXT, 名 TEXT, 出勤日数 INTEGER, 有給日数 INTEGER, 欠勤日数 INTEGER, 特別休暇日数 INTEGER,
    遅早時間 TEXT, 就業1 TEXT, 就業2 TEXT, 就業3 TEXT, 就業4 TEXT, 就業5 TEXT, 就業6 TEXT, 就業7 TEXT, 就業8 TEXT,
    就業9 TEXT, 就業10 TEXT, 就業金額1 NUMERIC, 就業金額2 NUMERIC, 就業金額3 NUMERIC, 就業金額4 NUMERIC,
    就業金額5 NUMERIC, 就業金額6 NUMERIC, 就業金額7 NUMERIC, 就業金額8 NUMERIC, 就業金額9 NUMERIC, 就業金額10 NUMERIC,
    手当1 NUMERIC, 手当2 NUMERIC, 手当3 NUMERIC, 手当4 NUMERIC, 手当5 NUMERIC, 手当6 NUMERIC, 手当7 NUMERIC,
    手当8 NUMERIC, 手当9 NUMERIC, 手当10 NUMERIC, 手当11 NUMERIC, 手当12 NUMERIC, 手当13 NUMERIC,
    手当14 NUMERIC, 手当15 NUMERIC, 有給手当 NUMERIC, 通勤手当 NUMERIC, 増減1 NUMERIC, 増減2 NUMERIC,
    増減3 NUMERIC, 控除1 NUMERIC, 控除2 NUMERIC, 控除3 NUMERIC, 控除4 NUMERIC, 控除5 NUMERIC, 控除6 NUMERIC,
    控除7 NUMERIC, 控除8 NUMERIC, 控除9 NUMERIC, 控除10 NUMERIC, 控除11 NUMERIC, 控除12 NUMERIC,
    控除13 NUMERIC, 控除14 NUMERIC, 控除15 NUMERIC, 控除16 NUMERIC, 控除17 NUMERIC, 控除18 NUMERIC,
    控除19 NUMERIC, 控除20 NUMERIC, 総支給金額 NUMERIC, 課税給与額 NUMERIC, 控除合計額 NUMERIC, 差引支給額 NUMERIC,
    メモ TEXT, 年末調整過不足 NUMERIC, 前月繰越額 NUMERIC, 調整額 NUMERIC, 実際支給額 NUMERIC, 補助データ1 NUMERIC,
    補助データ2 NUMERIC, 補助データ3 NUMERIC, 補助データ4 NUMERIC, 欠勤日数2 INTEGER, 部門ID INTEGER, 部門の順番 INTEGER,
    部門名 TEXT, メールアドレス TEXT, 賞与明細書発行 INTEGER
);
CREATE TABLE [T_賞与手当名称] (
    手当名称1 TEXT, 手当名称2 TEXT, 手当名称3 TEXT, 手当名称4 TEXT, 手当名称5 TEXT, 手当名称6 TEXT, 手当名称7 TEXT,
    手当名称8 TEXT, 手当名称9 TEXT, 手当名称10 TEXT, 手当名称11 TEXT, 手当名称12 TEXT, 手当名称13 TEXT, 手当名称14 TEXT,
    手当名称15 TEXT
);
CREATE TABLE [T_賞与控除名称] (
    控除名称1 TEXT, 控除名称2 TEXT, 控除名称3 TEXT, 控除名称4 TEXT, 控除名称5 TEXT, 控除名称6 TEXT, 控除名称7 TEXT,
    控除名称8 TEXT, 控除名称9 TEXT, 控除名称10 TEXT, 控除名称11 TEXT, 控除名称12 TEXT, 控除名称13 TEXT, 控除名称14 TEXT,
    控除名称15 TEXT, 控除名称16 TEXT, 控除名称17 TEXT, 控除名称18 TEXT, 控除名称19 TEXT, 控除名称20 TEXT
);
