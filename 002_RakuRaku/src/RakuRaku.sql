-- The database RakuRaku.mdb: the 13 tables of RakuRakuDataSet, with the typed DataSet's columns, order
-- and types, and the one Tax row that the program expects (Setting only updates it). Off Windows the
-- build makes the setup media's RakuRaku.mdb, an SQLite file, from this file (001's RakuRaku.vbproj).
-- Declared types as Mono.Data.Sqlite reads them back: INTEGER as Integer, TEXT as String, DATETIME as
-- Date, CURRENCY as Decimal, BIT as Boolean. The AUTOINCREMENT keys are Jet's AutoNumber fields.
CREATE TABLE Expense (日付 DATETIME, 内訳 TEXT, 支出 CURRENCY, 備考 TEXT, 支出ID INTEGER);
CREATE TABLE Item (商品ID INTEGER PRIMARY KEY AUTOINCREMENT, 商品名 TEXT, カテゴリ TEXT, 価格 CURRENCY, 販売時期 TEXT);
CREATE TABLE ItemCategory (カテゴリ名 TEXT);
CREATE TABLE MainOrder (注文ID INTEGER PRIMARY KEY AUTOINCREMENT, 日付 DATETIME,
    送り主ID INTEGER, 送り主 TEXT, 送り主フリガナ TEXT, 送り主連名 TEXT, 送り主郵便番号 TEXT,
    送り主住所1 TEXT, 送り主住所2 TEXT, 送り主電話番号 TEXT, 送り主Fax番号 TEXT,
    お届け先ID INTEGER, お届け先 TEXT, お届け先フリガナ TEXT, お届け先連名 TEXT, お届け先郵便番号 TEXT,
    お届け先住所1 TEXT, お届け先住所2 TEXT, お届け先電話番号 TEXT, お届け先Fax番号 TEXT,
    商品名 TEXT, 商品カテゴリ TEXT, 数量 TEXT, 小計 CURRENCY, 消費税 CURRENCY, 合計 CURRENCY);
CREATE TABLE Owner (オーナー名 TEXT, 郵便番号 TEXT, 住所 TEXT, 電話番号 TEXT, Fax番号 TEXT, Eメール TEXT, ホームページ TEXT);
CREATE TABLE Sender (
    送り主ID INTEGER, 送り主 TEXT, 送り主フリガナ TEXT, 送り主連名 TEXT, 送り主郵便番号 TEXT,
    送り主住所1 TEXT, 送り主住所2 TEXT, 送り主電話番号 TEXT, 送り主Fax番号 TEXT,
    お届け先ID INTEGER, お届け先 TEXT, お届け先フリガナ TEXT, お届け先連名 TEXT, お届け先郵便番号 TEXT,
    お届け先住所1 TEXT, お届け先住所2 TEXT, お届け先電話番号 TEXT, お届け先Fax番号 TEXT);
CREATE TABLE SenderOnly (送り主ID INTEGER, 送り主 TEXT, 送り主フリガナ TEXT, 送り主電話番号 TEXT);
CREATE TABLE Shipping (送料 CURRENCY, 送料消費税 CURRENCY, 送料合計 CURRENCY);
CREATE TABLE Tax (送料 BIT, 商品価格 BIT, 消費税 TEXT);
CREATE TABLE TempExpense (日付 DATETIME, 内訳 TEXT, 支出 CURRENCY, 備考 TEXT);
CREATE TABLE TempOrder (チェック BIT, 注文ID INTEGER, 日付 DATETIME,
    送り主ID INTEGER, 送り主 TEXT, 送り主フリガナ TEXT, 送り主連名 TEXT, 送り主郵便番号1 TEXT, 送り主郵便番号2 TEXT,
    送り主住所 TEXT, 送り主電話番号1 TEXT, 送り主電話番号2 TEXT, 送り主電話番号3 TEXT, 送り主Fax番号 TEXT,
    お届け先ID INTEGER, お届け先 TEXT, お届け先フリガナ TEXT, お届け先連名 TEXT, お届け先郵便番号1 TEXT, お届け先郵便番号2 TEXT,
    お届け先住所 TEXT, お届け先電話番号1 TEXT, お届け先電話番号2 TEXT, お届け先電話番号3 TEXT, お届け先Fax番号 TEXT,
    商品名 TEXT, 商品カテゴリ TEXT, 数量 TEXT, 小計 CURRENCY, 消費税 CURRENCY, 合計 CURRENCY);
CREATE TABLE YearData (年度 TEXT);
CREATE TABLE Customer (ID INTEGER PRIMARY KEY AUTOINCREMENT, 名前 TEXT, フリガナ TEXT, 連名 TEXT, 郵便番号 TEXT, 住所1 TEXT, 住所2 TEXT, 電話番号 TEXT, Fax番号 TEXT);

-- Tax on item prices at 8 %, none on shipping; Setting changes these.
INSERT INTO Tax (送料, 商品価格, 消費税) VALUES (0, 1, '8');
