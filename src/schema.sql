-- Database of VisualBasic汎用売上帳 (SQL Server, T-SQL): the base tables, views and stored procedures
-- that the program's TableAdapters and forms name, and the rows a fresh install needs.
-- Batches are separated by GO; see the SQL Server stand-in (stubs/SqlServer) for running it here.
CREATE TABLE [dbo].[GINKOU] (
    [銀行コード] NVARCHAR(4) NOT NULL,
    [銀行名カナ] NVARCHAR(255) NULL,
    [銀行名] NVARCHAR(255) NULL,
    CONSTRAINT [PK_GINKOU] PRIMARY KEY ([銀行コード])
)
GO

CREATE TABLE [dbo].[SITEN] (
    [銀行コード] NVARCHAR(4) NOT NULL,
    [支店コード] NVARCHAR(3) NOT NULL,
    [支店名カナ] NVARCHAR(255) NULL,
    [支店名] NVARCHAR(255) NULL,
    CONSTRAINT [PK_SITEN] PRIMARY KEY ([銀行コード], [支店コード]),
    CONSTRAINT [FK_SITEN_GINKOU] FOREIGN KEY ([銀行コード]) REFERENCES [dbo].[GINKOU] ([銀行コード])
)
GO

CREATE TABLE [dbo].[Tテーブル名] (
    [テーブル名] NVARCHAR(255) NULL,
    [順番] SMALLINT NULL
)
GO

CREATE TABLE [dbo].[T口座種別] (
    [口座種別コード] INT NULL,
    [口座種別名] NVARCHAR(255) NULL
)
GO

CREATE TABLE [dbo].[T消費税率マスター] (
    [消費税率] INT NOT NULL,
    [備考] NVARCHAR(50) NULL,
    CONSTRAINT [PK_T消費税率マスター] PRIMARY KEY ([消費税率])
)
GO

CREATE TABLE [dbo].[T掛け率マスター] (
    [掛け率] INT NOT NULL,
    [摘要] NVARCHAR(50) NULL,
    CONSTRAINT [PK_T掛け率マスター] PRIMARY KEY ([掛け率])
)
GO

CREATE TABLE [dbo].[T抽出] (
    [キーコード] NVARCHAR(10) NOT NULL,
    [伝票番号抽出] NVARCHAR(20) NULL,
    CONSTRAINT [PK_T抽出] PRIMARY KEY ([キーコード])
)
GO

CREATE TABLE [dbo].[T会社情報] (
    [会社名] NVARCHAR(30) NOT NULL,
    [代表者氏名] NVARCHAR(30) NULL,
    [郵便番号] NVARCHAR(8) NULL,
    [住所１] NVARCHAR(30) NULL,
    [住所２] NVARCHAR(30) NULL,
    [代表電話番号] NVARCHAR(12) NULL,
    [FAX番号] NVARCHAR(12) NULL,
    [Eメール] NVARCHAR(30) NULL,
    [会社ロゴ] NVARCHAR(50) NULL,
    [角印] NVARCHAR(50) NULL,
    [自] DATETIME NULL,
    [至] DATETIME NULL,
    [請求書摘要] NVARCHAR(MAX) NULL,
    [メール署名] NVARCHAR(255) NULL,
    [全面表示] BIT NULL,
    [画像フォルダパス] NVARCHAR(255) NULL,
    [PDFフォルダパス] NVARCHAR(255) NULL,
    [帳簿タイトル] NVARCHAR(255) NULL,
    [銀行名] NVARCHAR(255) NULL,
    [銀行支店名] NVARCHAR(255) NULL,
    [口座番号] NVARCHAR(7) NULL,
    [口座種別] NVARCHAR(12) NULL,
    [口座名義] NVARCHAR(255) NULL,
    [口座名義フリガナ] NVARCHAR(255) NULL,
    [仕入頭文字] NVARCHAR(255) NULL,
    [売上頭文字] NVARCHAR(255) NULL,
    [月次繰越] BIT NULL,
    [年次繰越] BIT NULL,
    [ブラウザコード] NVARCHAR(MAX) NULL,
    [ブラウザコード2] NVARCHAR(MAX) NULL,
    [接続文字列] NVARCHAR(255) NULL,
    [Officeバージョン] NVARCHAR(255) NULL,
    [プロダクトキー] NVARCHAR(255) NULL,
    [SSMSパス] NVARCHAR(255) NULL,
    CONSTRAINT [PK_T会社情報] PRIMARY KEY ([会社名])
)
GO

CREATE TABLE [dbo].[T入庫出庫伝票データ] (
    [伝票番号] NVARCHAR(20) NOT NULL,
    [発注日付] DATETIME NULL,
    [仕入日付] DATETIME NULL,
    [仕入先コード] INT NULL,
    [仕入担当者コード] INT NULL,
    [仕入消費税率] INT NULL,
    [仕入形態] NVARCHAR(10) NULL,
    [仕入調整額] INT NULL,
    [受注日付] DATETIME NULL,
    [売上日付] DATETIME NULL,
    [取引先コード] INT NULL,
    [納品先コード] INT NULL,
    [売上担当者コード] INT NULL,
    [売上消費税率] INT NULL,
    [売上形態] NVARCHAR(10) NULL,
    [備考] NVARCHAR(MAX) NULL,
    [値引額] INT NULL,
    [支払予定日] DATETIME NULL,
    [入金予定日] DATETIME NULL,
    [入力日] DATETIME NULL,
    CONSTRAINT [PK_T入庫出庫伝票データ] PRIMARY KEY ([伝票番号])
)
GO

CREATE TABLE [dbo].[T入庫出庫明細データ] (
    [伝票番号] NVARCHAR(20) NOT NULL,
    [明細番号] INT NOT NULL IDENTITY(1,1),
    [入庫商品コード] INT NULL,
    [入庫数量] INT NULL,
    [入庫チェック] BIT NOT NULL,
    [仕入価格] INT NULL,
    [出庫商品コード] INT NULL,
    [出庫数量] INT NULL,
    [出庫チェック] BIT NOT NULL,
    [販売価格] INT NULL,
    [売上掛け率] INT NULL,
    [入力日] DATETIME NULL,
    CONSTRAINT [PK_T入庫出庫明細データ] PRIMARY KEY ([明細番号]),
    CONSTRAINT [FK_T入庫出庫明細データ_T入庫出庫伝票データ] FOREIGN KEY ([伝票番号]) REFERENCES [dbo].[T入庫出庫伝票データ] ([伝票番号])
)
GO

CREATE TABLE [dbo].[T取引先マスター] (
    [取引先コード] INT NOT NULL,
    [取引先名] NVARCHAR(255) NOT NULL,
    [フリガナ] NVARCHAR(30) NOT NULL,
    [敬称] NVARCHAR(4) NULL,
    [郵便番号] NVARCHAR(8) NULL,
    [住所１] NVARCHAR(255) NULL,
    [住所２] NVARCHAR(255) NULL,
    [電話番号] NVARCHAR(12) NULL,
    [ファックス] NVARCHAR(12) NULL,
    [Ｅメール] NVARCHAR(200) NULL,
    [ＵＲＬ] NVARCHAR(200) NULL,
    [担当部署] NVARCHAR(20) NULL,
    [担当者] NVARCHAR(20) NULL,
    [担当者電話番号] NVARCHAR(13) NULL,
    [担当者コード] INT NULL,
    [摘要] NVARCHAR(MAX) NULL,
    [銀行コード] NVARCHAR(4) NULL,
    [支店コード] NVARCHAR(3) NULL,
    [銀行支店コード代入用] NVARCHAR(8) NULL,
    [支店名代入用] NVARCHAR(50) NULL,
    [預金種別] NVARCHAR(8) NULL,
    [口座番号] NVARCHAR(7) NULL,
    [口座名義] NVARCHAR(255) NULL,
    [入力日] DATETIME NULL,
    [締日] NVARCHAR(20) NULL,
    [入金日] NVARCHAR(20) NULL,
    [前回締日] DATETIME NULL,
    [前回締日残高] INT NULL,
    [今回売上額] INT NULL,
    [消費税額] INT NULL,
    [調整額] INT NULL,
    [今回入金日] DATETIME NULL,
    [今回入金額] INT NULL,
    CONSTRAINT [PK_T取引先マスター] PRIMARY KEY ([取引先コード])
)
GO

CREATE TABLE [dbo].[T締日] (
    [締日] NVARCHAR(10) NOT NULL,
    CONSTRAINT [PK_T締日] PRIMARY KEY ([締日])
)
GO

CREATE TABLE [dbo].[T入金日] (
    [入金日] NVARCHAR(10) NOT NULL,
    CONSTRAINT [PK_T入金日] PRIMARY KEY ([入金日])
)
GO

CREATE TABLE [dbo].[T期間抽出] (
    [今回締日最初] DATETIME NOT NULL,
    [今回締日最終] DATETIME NULL,
    CONSTRAINT [PK_T期間抽出] PRIMARY KEY ([今回締日最初])
)
GO

CREATE TABLE [dbo].[T通信文] (
    [通信文コード] INT NOT NULL,
    [年月日] DATETIME NULL,
    [件名] NVARCHAR(50) NULL,
    [本文] NVARCHAR(MAX) NULL,
    [署名] NVARCHAR(255) NULL,
    CONSTRAINT [PK_T通信文] PRIMARY KEY ([通信文コード])
)
GO

CREATE TABLE [dbo].[T部署マスター] (
    [部署コード] INT NOT NULL,
    [部署名] NVARCHAR(12) NULL,
    [ﾌﾘｶﾞﾅ] NVARCHAR(30) NULL,
    CONSTRAINT [PK_T部署マスター] PRIMARY KEY ([部署コード])
)
GO

CREATE TABLE [dbo].[T分類マスター] (
    [分類コード] INT NOT NULL,
    [分類名] NVARCHAR(30) NULL,
    [分類名フリガナ] NVARCHAR(30) NULL,
    CONSTRAINT [PK_T分類マスター] PRIMARY KEY ([分類コード])
)
GO

CREATE TABLE [dbo].[T商品マスター] (
    [商品コード] INT NOT NULL,
    [商品名] NVARCHAR(50) NOT NULL,
    [標準価格] INT NOT NULL,
    [評価価格] INT NOT NULL,
    [分類コード] INT NOT NULL,
    [税区分] BIT NOT NULL,
    [摘要] NVARCHAR(MAX) NULL,
    [期首残高] INT NULL,
    [画像パス] NVARCHAR(255) NULL,
    [txtImageNote] NVARCHAR(255) NULL,
    [入力日] DATETIME NULL,
    CONSTRAINT [PK_T商品マスター] PRIMARY KEY ([商品コード])
)
GO

CREATE TABLE [dbo].[T担当者マスター] (
    [担当者コード] INT NOT NULL,
    [担当者名] NVARCHAR(20) NULL,
    [ﾌﾘｶﾞﾅ] NVARCHAR(20) NULL,
    [部署コード] INT NULL,
    CONSTRAINT [PK_T担当者マスター] PRIMARY KEY ([担当者コード])
)
GO

CREATE TABLE [dbo].[T請求書抽出] (
    [キーコード] NCHAR(10) NOT NULL,
    [取引先コード抽出] INT NULL,
    CONSTRAINT [PK_T請求書抽出] PRIMARY KEY ([キーコード])
)
GO

CREATE TABLE [dbo].[T取引先期間抽出] (
    [キーコード] NCHAR(10) NOT NULL,
    [売上先コード抽出] INT NULL,
    [日付１] DATETIME NULL,
    [日付２] DATETIME NULL,
    CONSTRAINT [PK_T取引先期間抽出] PRIMARY KEY ([キーコード])
)
GO

CREATE TABLE [dbo].[T分類抽出] (
    [キーコード] NCHAR(10) NOT NULL,
    [分類抽出] NVARCHAR(20) NULL,
    CONSTRAINT [PK_T分類抽出] PRIMARY KEY ([キーコード])
)
GO

CREATE VIEW [dbo].[QGINKOU] AS
SELECT 銀行コード, 銀行名, 銀行名カナ
FROM dbo.GINKOU
GO

CREATE VIEW [dbo].[QSITEN] AS
SELECT n.支店コード, n.支店名, n.支店名カナ, n.銀行コード, g.銀行名, g.銀行名カナ,
    CONCAT(n.銀行コード, N' ', n.支店名) AS 銀行コード_支店名,
    CONCAT(n.銀行コード, n.支店コード) AS 銀行コード_支店コード
FROM dbo.SITEN AS n INNER JOIN dbo.GINKOU AS g ON g.銀行コード = n.銀行コード
GO

CREATE VIEW [dbo].[Q支店抽出] AS
SELECT n.支店コード, n.支店名, n.支店名カナ, n.銀行コード, g.銀行名, g.銀行名カナ,
    CONCAT(n.銀行コード, N' ', n.支店名) AS 銀行コード_支店名,
    CONCAT(n.銀行コード, n.支店コード) AS 銀行コード_支店コード
FROM dbo.SITEN AS n INNER JOIN dbo.GINKOU AS g ON g.銀行コード = n.銀行コード
GO

CREATE VIEW [dbo].[Q掛け率マスターコンボ] AS
SELECT 掛け率, 摘要
FROM dbo.T掛け率マスター
GO

CREATE VIEW [dbo].[Q分類マスター] AS
SELECT 分類コード, 分類名, 分類名フリガナ
FROM dbo.T分類マスター
GO

CREATE VIEW [dbo].[Q分類マスターコンボ] AS
SELECT 分類コード, 分類名, 分類名フリガナ
FROM dbo.T分類マスター
GO

CREATE VIEW [dbo].[Q分類コード既使用] AS
SELECT 分類コード AS 分類コード既使用
FROM dbo.T商品マスター
GROUP BY 分類コード
GO

CREATE VIEW [dbo].[Q部署マスター] AS
SELECT 部署コード, 部署名, ﾌﾘｶﾞﾅ, CONCAT(部署コード, N' ', 部署名) AS 部署コード名
FROM dbo.T部署マスター
GO

CREATE VIEW [dbo].[Q部署コード既使用] AS
SELECT 部署コード AS 部署コード既使用
FROM dbo.T担当者マスター
WHERE 部署コード IS NOT NULL
GROUP BY 部署コード
GO

CREATE VIEW [dbo].[Q担当者マスターコンボ] AS
SELECT s.担当者コード, s.担当者名, s.ﾌﾘｶﾞﾅ, b.部署名
FROM dbo.T担当者マスター AS s LEFT OUTER JOIN dbo.T部署マスター AS b ON b.部署コード = s.部署コード
GO

CREATE VIEW [dbo].[Q担当者コード既使用] AS
SELECT s.担当者コード AS 担当者コード既使用
FROM dbo.T担当者マスター AS s
    LEFT OUTER JOIN dbo.T入庫出庫伝票データ AS d ON d.仕入担当者コード = s.担当者コード OR d.売上担当者コード = s.担当者コード
    LEFT OUTER JOIN dbo.T取引先マスター AS t ON t.担当者コード = s.担当者コード
WHERE d.伝票番号 IS NOT NULL OR t.取引先コード IS NOT NULL
GROUP BY s.担当者コード
GO

CREATE VIEW [dbo].[Q通信文コンボ] AS
SELECT 通信文コード, 件名
FROM dbo.T通信文
GO

CREATE VIEW [dbo].[Q通信文コード件数] AS
SELECT COUNT(通信文コード) AS 通信文コード件数
FROM dbo.T通信文
GO

CREATE VIEW [dbo].[Q通信文コード最終] AS
SELECT MAX(通信文コード) AS 通信文コード最終
FROM dbo.T通信文
GO

CREATE VIEW [dbo].[Q翌月翌年] AS
SELECT 自, 至,
    DATEADD(month, 1, 自) AS 自翌月, DATEADD(month, 1, 至) AS 至翌月,
    DATEADD(year, 1, 自) AS 自翌年, DATEADD(year, 1, 至) AS 至翌年
FROM dbo.T会社情報
GO

CREATE VIEW [dbo].[Q商品マスター] AS
SELECT p.商品コード, p.商品名, p.標準価格, p.評価価格, p.分類コード, b.分類名, p.税区分, p.摘要, p.期首残高, p.画像パス, p.txtImageNote
FROM dbo.T商品マスター AS p LEFT OUTER JOIN dbo.T分類マスター AS b ON b.分類コード = p.分類コード
GO

CREATE VIEW [dbo].[Q商品マスターコンボ] AS
SELECT p.商品コード, p.商品名, b.分類名, p.標準価格, p.評価価格, p.期首残高
FROM dbo.T商品マスター AS p LEFT OUTER JOIN dbo.T分類マスター AS b ON b.分類コード = p.分類コード
GO

CREATE VIEW [dbo].[Q商品コード件数] AS
SELECT COUNT(商品コード) AS 商品コード件数
FROM dbo.T商品マスター
GO

CREATE VIEW [dbo].[Q商品コード最終] AS
SELECT MAX(商品コード) AS 商品コード最終
FROM dbo.T商品マスター
GO

CREATE VIEW [dbo].[Q商品コード既使用] AS
SELECT p.商品コード AS 商品コード既使用
FROM dbo.T商品マスター AS p
    INNER JOIN dbo.T入庫出庫明細データ AS m ON m.入庫商品コード = p.商品コード OR m.出庫商品コード = p.商品コード
GROUP BY p.商品コード
GO

CREATE VIEW [dbo].[Q分類抽出] AS
SELECT p.分類コード, b.分類名, p.商品コード, p.商品名
FROM dbo.T分類抽出 AS x
    INNER JOIN dbo.T商品マスター AS p ON CAST(p.分類コード AS NVARCHAR(20)) = x.分類抽出
    LEFT OUTER JOIN dbo.T分類マスター AS b ON b.分類コード = p.分類コード
GO

CREATE VIEW [dbo].[Q在庫一覧表] AS
SELECT CAST(p.商品コード AS NVARCHAR(50)) AS 商品コード, p.商品名, p.分類コード, b.分類名, p.標準価格, p.期首残高,
    (SELECT SUM(i.入庫数量) FROM dbo.T入庫出庫明細データ AS i WHERE i.入庫商品コード = p.商品コード) AS 入庫数量の合計,
    CAST(ISNULL((SELECT SUM(i.入庫数量) FROM dbo.T入庫出庫明細データ AS i WHERE i.入庫商品コード = p.商品コード), 0) AS INT) AS 入庫計,
    (SELECT SUM(o.出庫数量) FROM dbo.T入庫出庫明細データ AS o WHERE o.出庫商品コード = p.商品コード) AS 出庫数量の合計,
    CAST(ISNULL((SELECT SUM(o.出庫数量) FROM dbo.T入庫出庫明細データ AS o WHERE o.出庫商品コード = p.商品コード), 0) AS INT) AS 出庫計,
    p.評価価格,
    CAST(ISNULL(p.期首残高, 0)
        + ISNULL((SELECT SUM(i.入庫数量) FROM dbo.T入庫出庫明細データ AS i WHERE i.入庫商品コード = p.商品コード), 0)
        - ISNULL((SELECT SUM(o.出庫数量) FROM dbo.T入庫出庫明細データ AS o WHERE o.出庫商品コード = p.商品コード), 0) AS INT) AS 期末残高,
    CAST((ISNULL(p.期首残高, 0)
        + ISNULL((SELECT SUM(i.入庫数量) FROM dbo.T入庫出庫明細データ AS i WHERE i.入庫商品コード = p.商品コード), 0)
        - ISNULL((SELECT SUM(o.出庫数量) FROM dbo.T入庫出庫明細データ AS o WHERE o.出庫商品コード = p.商品コード), 0)) * p.評価価格 AS INT) AS 金額
FROM dbo.T商品マスター AS p LEFT OUTER JOIN dbo.T分類マスター AS b ON b.分類コード = p.分類コード
GO

CREATE VIEW [dbo].[Q在庫一覧表抽出] AS
SELECT p.商品コード, MAX(x.伝票番号抽出) AS 伝票番号抽出, p.期首残高,
    CAST(ISNULL(p.期首残高, 0)
        + ISNULL((SELECT SUM(i.入庫数量) FROM dbo.T入庫出庫明細データ AS i WHERE i.入庫商品コード = p.商品コード), 0)
        - ISNULL((SELECT SUM(o.出庫数量) FROM dbo.T入庫出庫明細データ AS o WHERE o.出庫商品コード = p.商品コード), 0) AS INT) AS 期末残高
FROM dbo.T抽出 AS x
    INNER JOIN dbo.T入庫出庫明細データ AS m ON m.伝票番号 = x.伝票番号抽出
    INNER JOIN dbo.T商品マスター AS p ON p.商品コード = m.入庫商品コード OR p.商品コード = m.出庫商品コード
GROUP BY p.商品コード, p.期首残高
GO

CREATE VIEW [dbo].[Q取引先マスター] AS
SELECT t.取引先コード, t.取引先名, t.フリガナ, t.郵便番号, t.住所１, t.住所２, t.電話番号, t.ファックス, t.Ｅメール, t.ＵＲＬ,
    t.担当部署, t.担当者, t.担当者電話番号, t.摘要, t.銀行コード, t.支店コード, t.銀行支店コード代入用, t.支店名代入用,
    t.預金種別, t.口座番号, t.口座名義, t.入力日, g.銀行名, g.銀行名カナ, n.支店名, n.支店名カナ, t.敬称, t.担当者コード,
    t.締日, t.入金日, t.前回締日, t.前回締日残高, t.今回売上額, t.調整額, t.消費税額, t.今回入金額, t.今回入金日,
    CAST(ISNULL(t.今回売上額, 0) + ISNULL(t.消費税額, 0) AS INT) AS 今回売掛金,
    CAST(ISNULL(t.前回締日残高, 0) - ISNULL(t.今回入金額, 0) + ISNULL(t.調整額, 0) + ISNULL(t.今回売上額, 0) + ISNULL(t.消費税額, 0) AS INT) AS 次月繰越
FROM dbo.T取引先マスター AS t
    LEFT OUTER JOIN dbo.GINKOU AS g ON g.銀行コード = t.銀行コード
    LEFT OUTER JOIN dbo.SITEN AS n ON n.銀行コード = t.銀行コード AND n.支店コード = t.支店コード
GO

CREATE VIEW [dbo].[Q取引先マスターコンボ] AS
SELECT 取引先コード, 取引先名, フリガナ, Ｅメール, 担当部署, 担当者, 摘要
FROM dbo.T取引先マスター
GO

CREATE VIEW [dbo].[Q納品先マスターコンボ] AS
SELECT 取引先コード, 取引先名, フリガナ, Ｅメール
FROM dbo.T取引先マスター
GO

CREATE VIEW [dbo].[Q取引先コード件数] AS
SELECT COUNT(取引先コード) AS 取引先コード件数
FROM dbo.T取引先マスター
GO

CREATE VIEW [dbo].[Q取引先コード最終] AS
SELECT MAX(取引先コード) AS 取引先コード最終
FROM dbo.T取引先マスター
GO

CREATE VIEW [dbo].[Q取引先コード既使用] AS
SELECT t.取引先コード AS 取引先コード既使用
FROM dbo.T取引先マスター AS t
    INNER JOIN dbo.T入庫出庫伝票データ AS d ON d.仕入先コード = t.取引先コード OR d.取引先コード = t.取引先コード OR d.納品先コード = t.取引先コード
GROUP BY t.取引先コード
GO

CREATE VIEW [dbo].[Q仕入先] AS
SELECT 取引先コード AS 仕入先コード, 取引先名 AS 仕入先名
FROM dbo.T取引先マスター
GO

CREATE VIEW [dbo].[Q売上先] AS
SELECT 取引先コード AS 売上先コード, 取引先名 AS 売上先名
FROM dbo.T取引先マスター
GO

CREATE VIEW [dbo].[Q仕入件数] AS
SELECT COUNT(d.伝票番号) AS 件数
FROM dbo.T入庫出庫伝票データ AS d INNER JOIN dbo.T会社情報 AS k ON d.伝票番号 LIKE CONCAT(k.仕入頭文字, N'%')
GO

CREATE VIEW [dbo].[Q仕入最終コード] AS
SELECT MAX(d.伝票番号) AS 仕入最終コード
FROM dbo.T入庫出庫伝票データ AS d INNER JOIN dbo.T会社情報 AS k ON d.伝票番号 LIKE CONCAT(k.仕入頭文字, N'%')
GO

CREATE VIEW [dbo].[Q売上件数] AS
SELECT COUNT(d.伝票番号) AS 売上件数
FROM dbo.T入庫出庫伝票データ AS d INNER JOIN dbo.T会社情報 AS k ON d.伝票番号 LIKE CONCAT(k.売上頭文字, N'%')
GO

CREATE VIEW [dbo].[Q売上最終コード] AS
SELECT MAX(d.伝票番号) AS 売上最終コード
FROM dbo.T入庫出庫伝票データ AS d INNER JOIN dbo.T会社情報 AS k ON d.伝票番号 LIKE CONCAT(k.売上頭文字, N'%')
GO

CREATE VIEW [dbo].[Q仕入入庫伝票] AS
SELECT d.伝票番号, d.発注日付, d.仕入日付, d.仕入先コード, d.仕入担当者コード, ISNULL(s.担当者名, N'') AS 担当者名,
    d.仕入消費税率, d.仕入形態, d.仕入調整額, d.備考, d.支払予定日, ISNULL(t.取引先名, N'') AS 取引先名
FROM dbo.T入庫出庫伝票データ AS d
    INNER JOIN dbo.T会社情報 AS k ON d.伝票番号 LIKE CONCAT(k.仕入頭文字, N'%')
    LEFT OUTER JOIN dbo.T取引先マスター AS t ON t.取引先コード = d.仕入先コード
    LEFT OUTER JOIN dbo.T担当者マスター AS s ON s.担当者コード = d.仕入担当者コード
GO

CREATE VIEW [dbo].[Q売上出庫伝票] AS
SELECT d.伝票番号, d.受注日付, d.売上日付, d.取引先コード, d.納品先コード, d.売上担当者コード, ISNULL(s.担当者名, N'') AS 担当者名,
    d.売上消費税率, d.売上形態, d.備考, ISNULL(t.取引先名, N'') AS 取引先名, d.入金予定日, ISNULL(v.取引先名, N'') AS 納品先名, d.値引額
FROM dbo.T入庫出庫伝票データ AS d
    INNER JOIN dbo.T会社情報 AS k ON d.伝票番号 LIKE CONCAT(k.売上頭文字, N'%')
    LEFT OUTER JOIN dbo.T取引先マスター AS t ON t.取引先コード = d.取引先コード
    LEFT OUTER JOIN dbo.T取引先マスター AS v ON v.取引先コード = d.納品先コード
    LEFT OUTER JOIN dbo.T担当者マスター AS s ON s.担当者コード = d.売上担当者コード
GO

CREATE VIEW [dbo].[Q仕入割戻明細累積] AS
SELECT d.伝票番号, d.発注日付, d.仕入日付, d.仕入先コード, ISNULL(t.取引先名, N'') AS 取引先名, d.仕入担当者コード,
    ISNULL(s.担当者名, N'') AS 担当者名, ISNULL(d.仕入調整額, 0) AS 仕入割戻額
FROM dbo.T入庫出庫伝票データ AS d
    INNER JOIN dbo.T会社情報 AS k ON d.伝票番号 LIKE CONCAT(k.仕入頭文字, N'%')
    LEFT OUTER JOIN dbo.T取引先マスター AS t ON t.取引先コード = d.仕入先コード
    LEFT OUTER JOIN dbo.T担当者マスター AS s ON s.担当者コード = d.仕入担当者コード
GO

CREATE VIEW [dbo].[Q仕入割戻明細当期] AS
SELECT d.伝票番号, d.発注日付, d.仕入日付, d.仕入先コード, ISNULL(t.取引先名, N'') AS 取引先名, d.仕入担当者コード,
    ISNULL(s.担当者名, N'') AS 担当者名, ISNULL(d.仕入調整額, 0) AS 仕入割戻額, k.自, k.至
FROM dbo.T入庫出庫伝票データ AS d
    INNER JOIN dbo.T会社情報 AS k ON d.伝票番号 LIKE CONCAT(k.仕入頭文字, N'%') AND d.仕入日付 BETWEEN k.自 AND k.至
    LEFT OUTER JOIN dbo.T取引先マスター AS t ON t.取引先コード = d.仕入先コード
    LEFT OUTER JOIN dbo.T担当者マスター AS s ON s.担当者コード = d.仕入担当者コード
GO

CREATE VIEW [dbo].[Q売上値引明細累積] AS
SELECT d.伝票番号, d.受注日付, d.売上日付, d.取引先コード, ISNULL(t.取引先名, N'') AS 取引先名, d.売上担当者コード,
    ISNULL(s.担当者名, N'') AS 担当者名, ISNULL(d.値引額, 0) AS 売上値引額
FROM dbo.T入庫出庫伝票データ AS d
    INNER JOIN dbo.T会社情報 AS k ON d.伝票番号 LIKE CONCAT(k.売上頭文字, N'%')
    LEFT OUTER JOIN dbo.T取引先マスター AS t ON t.取引先コード = d.取引先コード
    LEFT OUTER JOIN dbo.T担当者マスター AS s ON s.担当者コード = d.売上担当者コード
GO

CREATE VIEW [dbo].[Q売上値引明細当期] AS
SELECT d.伝票番号, d.受注日付, d.売上日付, d.取引先コード, ISNULL(t.取引先名, N'') AS 取引先名, d.売上担当者コード,
    ISNULL(s.担当者名, N'') AS 担当者名, ISNULL(d.値引額, 0) AS 売上値引額, k.自, k.至
FROM dbo.T入庫出庫伝票データ AS d
    INNER JOIN dbo.T会社情報 AS k ON d.伝票番号 LIKE CONCAT(k.売上頭文字, N'%') AND d.売上日付 BETWEEN k.自 AND k.至
    LEFT OUTER JOIN dbo.T取引先マスター AS t ON t.取引先コード = d.取引先コード
    LEFT OUTER JOIN dbo.T担当者マスター AS s ON s.担当者コード = d.売上担当者コード
GO

CREATE VIEW [dbo].[Q仕入入庫伝票合計抽出] AS
SELECT d.伝票番号,
    CAST(SUM(ISNULL(m.仕入価格, 0) * ISNULL(m.入庫数量, 0)) AS INT) AS 仕入価額,
    d.仕入消費税率, d.仕入調整額,
    CAST(SUM(ISNULL(m.仕入価格, 0) * ISNULL(m.入庫数量, 0)) - ISNULL(d.仕入調整額, 0) AS INT) AS 仕入金額,
    CAST((SUM(ISNULL(m.仕入価格, 0) * ISNULL(m.入庫数量, 0)) - ISNULL(d.仕入調整額, 0)) * ISNULL(d.仕入消費税率, 0) / 100 AS INT) AS 消費税額,
    CAST(SUM(ISNULL(m.仕入価格, 0) * ISNULL(m.入庫数量, 0)) - ISNULL(d.仕入調整額, 0)
        + (SUM(ISNULL(m.仕入価格, 0) * ISNULL(m.入庫数量, 0)) - ISNULL(d.仕入調整額, 0)) * ISNULL(d.仕入消費税率, 0) / 100 AS INT) AS 支払金額
FROM dbo.T入庫出庫伝票データ AS d
    LEFT OUTER JOIN dbo.T入庫出庫明細データ AS m ON m.伝票番号 = d.伝票番号
GROUP BY d.伝票番号, d.仕入消費税率, d.仕入調整額
GO

CREATE VIEW [dbo].[Q売上出庫伝票合計抽出] AS
SELECT d.伝票番号,
    CAST(SUM(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0)) AS INT) AS 売上価額,
    d.売上消費税率, d.値引額,
    CAST(SUM(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0)) - ISNULL(d.値引額, 0) AS INT) AS 売上金額,
    CAST((SUM(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0)) - ISNULL(d.値引額, 0)) * ISNULL(d.売上消費税率, 0) / 100 AS INT) AS 消費税額,
    CAST(SUM(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0)) - ISNULL(d.値引額, 0)
        + (SUM(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0)) - ISNULL(d.値引額, 0)) * ISNULL(d.売上消費税率, 0) / 100 AS INT) AS 入金金額
FROM dbo.T入庫出庫伝票データ AS d
    LEFT OUTER JOIN dbo.T入庫出庫明細データ AS m ON m.伝票番号 = d.伝票番号
GROUP BY d.伝票番号, d.売上消費税率, d.値引額
GO

CREATE VIEW [dbo].[Q支払予定表] AS
SELECT d.仕入日付, d.伝票番号, d.仕入先コード, ISNULL(t.取引先名, N'') AS 仕入先名,
    CAST(SUM(ISNULL(m.仕入価格, 0) * ISNULL(m.入庫数量, 0)) AS INT) AS 仕入価額,
    d.仕入調整額,
    CAST(SUM(ISNULL(m.仕入価格, 0) * ISNULL(m.入庫数量, 0)) - ISNULL(d.仕入調整額, 0) AS INT) AS 仕入金額,
    d.仕入消費税率,
    CAST((SUM(ISNULL(m.仕入価格, 0) * ISNULL(m.入庫数量, 0)) - ISNULL(d.仕入調整額, 0)) * ISNULL(d.仕入消費税率, 0) / 100 AS INT) AS 消費税額,
    CAST(SUM(ISNULL(m.仕入価格, 0) * ISNULL(m.入庫数量, 0)) - ISNULL(d.仕入調整額, 0)
        + (SUM(ISNULL(m.仕入価格, 0) * ISNULL(m.入庫数量, 0)) - ISNULL(d.仕入調整額, 0)) * ISNULL(d.仕入消費税率, 0) / 100 AS INT) AS 支払金額,
    d.支払予定日,
    CAST(CASE WHEN d.支払予定日 < GETDATE() THEN N'支払済' ELSE N'未払' END AS NVARCHAR(10)) AS 支払顛末,
    t.銀行コード, t.支店コード, t.預金種別, t.口座番号, t.口座名義
FROM dbo.T入庫出庫伝票データ AS d
    INNER JOIN dbo.T会社情報 AS k ON d.伝票番号 LIKE CONCAT(k.仕入頭文字, N'%')
    LEFT OUTER JOIN dbo.T取引先マスター AS t ON t.取引先コード = d.仕入先コード
    LEFT OUTER JOIN dbo.T入庫出庫明細データ AS m ON m.伝票番号 = d.伝票番号
GROUP BY d.仕入日付, d.伝票番号, d.仕入先コード, t.取引先名, d.仕入調整額, d.仕入消費税率, d.支払予定日,
    t.銀行コード, t.支店コード, t.預金種別, t.口座番号, t.口座名義
GO

CREATE VIEW [dbo].[Q入金予定表] AS
SELECT d.売上日付, d.伝票番号, ISNULL(d.取引先コード, 0) AS 売上先コード, ISNULL(t.取引先名, N'') AS 売上先名,
    CAST(SUM(ISNULL(p.標準価格, 0) * ISNULL(m.出庫数量, 0)) AS INT) AS 標準価額,
    CAST(SUM(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0)) AS INT) AS 販売価額,
    CAST(SUM(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0)) AS INT) AS 売上価額,
    d.値引額,
    CAST(SUM(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0)) - ISNULL(d.値引額, 0) AS INT) AS 仕切価額,
    d.売上消費税率,
    CAST((SUM(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0)) - ISNULL(d.値引額, 0)) * ISNULL(d.売上消費税率, 0) / 100 AS INT) AS 消費税額,
    CAST(SUM(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0)) - ISNULL(d.値引額, 0)
        + (SUM(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0)) - ISNULL(d.値引額, 0)) * ISNULL(d.売上消費税率, 0) / 100 AS INT) AS 入金金額,
    d.入金予定日,
    CAST(CASE WHEN d.入金予定日 < GETDATE() THEN N'入金済' ELSE N'未入金' END AS NVARCHAR(10)) AS 入金顛末
FROM dbo.T入庫出庫伝票データ AS d
    INNER JOIN dbo.T会社情報 AS k ON d.伝票番号 LIKE CONCAT(k.売上頭文字, N'%')
    LEFT OUTER JOIN dbo.T取引先マスター AS t ON t.取引先コード = d.取引先コード
    LEFT OUTER JOIN dbo.T入庫出庫明細データ AS m ON m.伝票番号 = d.伝票番号
    LEFT OUTER JOIN dbo.T商品マスター AS p ON p.商品コード = m.出庫商品コード
GROUP BY d.売上日付, d.伝票番号, d.取引先コード, t.取引先名, d.値引額, d.売上消費税率, d.入金予定日
GO

CREATE VIEW [dbo].[Q仕入入庫明細] AS
SELECT m.伝票番号, m.明細番号, d.仕入日付, m.入庫商品コード, m.入庫数量, m.入庫チェック, m.仕入価格, p.商品名, p.分類コード, b.分類名,
    CAST(ISNULL(m.仕入価格, 0) * ISNULL(m.入庫数量, 0) AS INT) AS 仕入合計,
    CAST(ISNULL(p.期首残高, 0)
        + ISNULL((SELECT SUM(i.入庫数量) FROM dbo.T入庫出庫明細データ AS i WHERE i.入庫商品コード = p.商品コード), 0)
        - ISNULL((SELECT SUM(o.出庫数量) FROM dbo.T入庫出庫明細データ AS o WHERE o.出庫商品コード = p.商品コード), 0) AS INT) AS 期末残高
FROM dbo.T入庫出庫明細データ AS m
    INNER JOIN dbo.T入庫出庫伝票データ AS d ON d.伝票番号 = m.伝票番号
    INNER JOIN dbo.T商品マスター AS p ON p.商品コード = m.入庫商品コード
    LEFT OUTER JOIN dbo.T分類マスター AS b ON b.分類コード = p.分類コード
GO

CREATE VIEW [dbo].[Q売上出庫明細] AS
SELECT m.伝票番号, m.明細番号, d.売上日付, m.出庫商品コード, m.出庫数量, m.出庫チェック, p.標準価格, m.販売価格, m.売上掛け率,
    p.商品名, p.分類コード, b.分類名,
    CAST(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0) AS INT) AS 売上合計,
    CAST(ISNULL(p.期首残高, 0)
        + ISNULL((SELECT SUM(i.入庫数量) FROM dbo.T入庫出庫明細データ AS i WHERE i.入庫商品コード = p.商品コード), 0)
        - ISNULL((SELECT SUM(o.出庫数量) FROM dbo.T入庫出庫明細データ AS o WHERE o.出庫商品コード = p.商品コード), 0) AS INT) AS 期末残高
FROM dbo.T入庫出庫明細データ AS m
    INNER JOIN dbo.T入庫出庫伝票データ AS d ON d.伝票番号 = m.伝票番号
    INNER JOIN dbo.T商品マスター AS p ON p.商品コード = m.出庫商品コード
    LEFT OUTER JOIN dbo.T分類マスター AS b ON b.分類コード = p.分類コード
GO

CREATE VIEW [dbo].[Q仕入入庫明細件数] AS
SELECT COUNT(明細番号) AS 仕入入庫明細件数
FROM dbo.T入庫出庫明細データ
WHERE 入庫商品コード IS NOT NULL
GO

CREATE VIEW [dbo].[Q売上出庫明細件数] AS
SELECT COUNT(明細番号) AS 売上出庫明細件数
FROM dbo.T入庫出庫明細データ
WHERE 出庫商品コード IS NOT NULL
GO

CREATE VIEW [dbo].[Q仕入帳累積] AS
SELECT d.仕入日付, m.伝票番号, CAST(m.入庫商品コード AS NVARCHAR(50)) AS 入庫商品コード, ISNULL(p.商品名, N'') AS 商品名, m.入庫数量,
    d.仕入先コード, ISNULL(t.取引先名, N'') AS 仕入先名, m.仕入価格,
    CAST(ISNULL(m.仕入価格, 0) * ISNULL(m.入庫数量, 0) AS INT) AS 仕入合計, d.仕入形態, d.支払予定日, m.明細番号
FROM dbo.T入庫出庫明細データ AS m
    INNER JOIN dbo.T入庫出庫伝票データ AS d ON d.伝票番号 = m.伝票番号
    LEFT OUTER JOIN dbo.T商品マスター AS p ON p.商品コード = m.入庫商品コード
    LEFT OUTER JOIN dbo.T取引先マスター AS t ON t.取引先コード = d.仕入先コード
WHERE m.入庫商品コード IS NOT NULL
GO

CREATE VIEW [dbo].[Q仕入帳当期] AS
SELECT d.仕入日付, m.伝票番号, CAST(m.入庫商品コード AS NVARCHAR(50)) AS 入庫商品コード, ISNULL(p.商品名, N'') AS 商品名, m.入庫数量,
    d.仕入先コード, ISNULL(t.取引先名, N'') AS 仕入先名, m.仕入価格,
    CAST(ISNULL(m.仕入価格, 0) * ISNULL(m.入庫数量, 0) AS INT) AS 仕入合計, d.仕入形態, d.支払予定日, m.明細番号, k.自, k.至
FROM dbo.T入庫出庫明細データ AS m
    INNER JOIN dbo.T入庫出庫伝票データ AS d ON d.伝票番号 = m.伝票番号
    INNER JOIN dbo.T会社情報 AS k ON d.仕入日付 BETWEEN k.自 AND k.至
    LEFT OUTER JOIN dbo.T商品マスター AS p ON p.商品コード = m.入庫商品コード
    LEFT OUTER JOIN dbo.T取引先マスター AS t ON t.取引先コード = d.仕入先コード
WHERE m.入庫商品コード IS NOT NULL
GO

CREATE VIEW [dbo].[Q売上帳] AS
SELECT d.受注日付, d.売上日付, m.伝票番号, m.出庫商品コード, ISNULL(p.商品名, N'') AS 商品名, m.出庫数量, d.取引先コード,
    ISNULL(t.取引先名, N'') AS 売上先名, t.締日, t.入金日, m.販売価格,
    CAST(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0) AS INT) AS 売上合計, d.売上消費税率,
    CAST(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0) * ISNULL(d.売上消費税率, 0) / 100 AS INT) AS 消費税額,
    CAST(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0) + ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0) * ISNULL(d.売上消費税率, 0) / 100 AS INT) AS 入金額,
    d.売上形態, d.入金予定日, m.明細番号, ISNULL(p.標準価格, 0) AS 標準価格, d.納品先コード, ISNULL(v.取引先名, N'') AS 納品先名,
    d.売上担当者コード, s.担当者名
FROM dbo.T入庫出庫明細データ AS m
    INNER JOIN dbo.T入庫出庫伝票データ AS d ON d.伝票番号 = m.伝票番号
    LEFT OUTER JOIN dbo.T商品マスター AS p ON p.商品コード = m.出庫商品コード
    LEFT OUTER JOIN dbo.T取引先マスター AS t ON t.取引先コード = d.取引先コード
    LEFT OUTER JOIN dbo.T取引先マスター AS v ON v.取引先コード = d.納品先コード
    LEFT OUTER JOIN dbo.T担当者マスター AS s ON s.担当者コード = d.売上担当者コード
WHERE m.出庫商品コード IS NOT NULL
GO

CREATE VIEW [dbo].[Q売上帳累積] AS
SELECT d.受注日付, d.売上日付, m.伝票番号, m.出庫商品コード, ISNULL(p.商品名, N'') AS 商品名, m.出庫数量, d.取引先コード,
    ISNULL(t.取引先名, N'') AS 売上先名, t.締日, t.入金日, m.販売価格,
    CAST(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0) AS INT) AS 売上合計, d.売上消費税率,
    CAST(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0) * ISNULL(d.売上消費税率, 0) / 100 AS INT) AS 消費税額,
    CAST(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0) + ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0) * ISNULL(d.売上消費税率, 0) / 100 AS INT) AS 入金額,
    d.売上形態, d.入金予定日, m.明細番号, ISNULL(p.標準価格, 0) AS 標準価格, d.納品先コード, ISNULL(v.取引先名, N'') AS 納品先名,
    d.売上担当者コード, s.担当者名
FROM dbo.T入庫出庫明細データ AS m
    INNER JOIN dbo.T入庫出庫伝票データ AS d ON d.伝票番号 = m.伝票番号
    LEFT OUTER JOIN dbo.T商品マスター AS p ON p.商品コード = m.出庫商品コード
    LEFT OUTER JOIN dbo.T取引先マスター AS t ON t.取引先コード = d.取引先コード
    LEFT OUTER JOIN dbo.T取引先マスター AS v ON v.取引先コード = d.納品先コード
    LEFT OUTER JOIN dbo.T担当者マスター AS s ON s.担当者コード = d.売上担当者コード
WHERE m.出庫商品コード IS NOT NULL
GO

CREATE VIEW [dbo].[Q売上帳当期] AS
SELECT d.受注日付, d.売上日付, m.伝票番号, m.明細番号, m.出庫商品コード, ISNULL(p.商品名, N'') AS 商品名, m.出庫数量, d.取引先コード,
    ISNULL(t.取引先名, N'') AS 売上先名, m.販売価格, ISNULL(p.標準価格, 0) AS 標準価格,
    CAST(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0) AS INT) AS 売上合計, d.売上消費税率,
    CAST(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0) * ISNULL(d.売上消費税率, 0) / 100 AS INT) AS 消費税額,
    d.売上形態, d.入金予定日, k.自, k.至, t.締日, t.入金日, d.納品先コード, ISNULL(v.取引先名, N'') AS 納品先名,
    d.売上担当者コード, s.担当者名,
    CAST(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0) + ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0) * ISNULL(d.売上消費税率, 0) / 100 AS INT) AS 入金額
FROM dbo.T入庫出庫明細データ AS m
    INNER JOIN dbo.T入庫出庫伝票データ AS d ON d.伝票番号 = m.伝票番号
    INNER JOIN dbo.T会社情報 AS k ON d.売上日付 BETWEEN k.自 AND k.至
    LEFT OUTER JOIN dbo.T商品マスター AS p ON p.商品コード = m.出庫商品コード
    LEFT OUTER JOIN dbo.T取引先マスター AS t ON t.取引先コード = d.取引先コード
    LEFT OUTER JOIN dbo.T取引先マスター AS v ON v.取引先コード = d.納品先コード
    LEFT OUTER JOIN dbo.T担当者マスター AS s ON s.担当者コード = d.売上担当者コード
WHERE m.出庫商品コード IS NOT NULL
GO

CREATE VIEW [dbo].[Q商品受払帳累積] AS
SELECT CASE WHEN m.入庫商品コード IS NOT NULL THEN d.仕入日付 ELSE d.売上日付 END AS 日付,
    m.伝票番号, ISNULL(m.入庫商品コード, m.出庫商品コード) AS 商品コード, ISNULL(p1.商品名, p2.商品名) AS 商品名,
    d.仕入日付, d.仕入先コード, t1.取引先名 AS 入庫元, m.入庫商品コード AS 仕入商品コード, p1.商品名 AS 仕入商品名,
    m.入庫数量 AS 入庫数量NULL, ISNULL(m.入庫数量, 0) AS 入庫数量, m.入庫チェック,
    m.仕入価格 AS 仕入価格NULL, ISNULL(m.仕入価格, 0) AS 仕入価格,
    d.売上日付, d.取引先コード AS 売上先コード, t2.取引先名 AS 出庫先, m.出庫商品コード AS 売上商品コード, p2.商品名 AS 売上商品名,
    m.出庫数量 AS 出庫数量NULL, ISNULL(m.出庫数量, 0) AS 出庫数量, m.出庫チェック,
    m.販売価格 AS 販売価格NULL, ISNULL(m.販売価格, 0) AS 販売価格,
    m.明細番号,
    CASE WHEN m.入庫商品コード IS NOT NULL THEN d.仕入先コード ELSE d.取引先コード END AS 取引先コード,
    CASE WHEN m.入庫商品コード IS NOT NULL THEN t1.取引先名 ELSE t2.取引先名 END AS 取引先名
FROM dbo.T入庫出庫明細データ AS m
    INNER JOIN dbo.T入庫出庫伝票データ AS d ON d.伝票番号 = m.伝票番号
    LEFT OUTER JOIN dbo.T商品マスター AS p1 ON p1.商品コード = m.入庫商品コード
    LEFT OUTER JOIN dbo.T商品マスター AS p2 ON p2.商品コード = m.出庫商品コード
    LEFT OUTER JOIN dbo.T取引先マスター AS t1 ON t1.取引先コード = d.仕入先コード
    LEFT OUTER JOIN dbo.T取引先マスター AS t2 ON t2.取引先コード = d.取引先コード
GO

CREATE VIEW [dbo].[Q商品受払帳当期] AS
SELECT CASE WHEN m.入庫商品コード IS NOT NULL THEN d.仕入日付 ELSE d.売上日付 END AS 日付,
    m.伝票番号, ISNULL(m.入庫商品コード, m.出庫商品コード) AS 商品コード, ISNULL(p1.商品名, p2.商品名) AS 商品名,
    d.仕入日付, d.仕入先コード, t1.取引先名 AS 入庫元, m.入庫商品コード AS 仕入商品コード, p1.商品名 AS 仕入商品名,
    ISNULL(m.入庫数量, 0) AS 入庫数量, m.入庫チェック, ISNULL(m.仕入価格, 0) AS 仕入価格,
    d.売上日付, d.取引先コード AS 売上先コード, t2.取引先名 AS 出庫先, m.出庫商品コード AS 売上商品コード, p2.商品名 AS 売上商品名,
    ISNULL(m.販売価格, 0) AS 販売価格, ISNULL(m.出庫数量, 0) AS 出庫数量, m.出庫チェック,
    m.明細番号, k.自, k.至,
    CASE WHEN m.入庫商品コード IS NOT NULL THEN d.仕入先コード ELSE d.取引先コード END AS 取引先コード,
    CASE WHEN m.入庫商品コード IS NOT NULL THEN t1.取引先名 ELSE t2.取引先名 END AS 取引先名
FROM dbo.T入庫出庫明細データ AS m
    INNER JOIN dbo.T入庫出庫伝票データ AS d ON d.伝票番号 = m.伝票番号
    INNER JOIN dbo.T会社情報 AS k ON (CASE WHEN m.入庫商品コード IS NOT NULL THEN d.仕入日付 ELSE d.売上日付 END) BETWEEN k.自 AND k.至
    LEFT OUTER JOIN dbo.T商品マスター AS p1 ON p1.商品コード = m.入庫商品コード
    LEFT OUTER JOIN dbo.T商品マスター AS p2 ON p2.商品コード = m.出庫商品コード
    LEFT OUTER JOIN dbo.T取引先マスター AS t1 ON t1.取引先コード = d.仕入先コード
    LEFT OUTER JOIN dbo.T取引先マスター AS t2 ON t2.取引先コード = d.取引先コード
GO

CREATE VIEW [dbo].[Q商品別在庫表累積] AS
SELECT m.明細番号, CASE WHEN m.入庫商品コード IS NOT NULL THEN d.仕入日付 ELSE d.売上日付 END AS 日付,
    m.伝票番号, ISNULL(m.入庫商品コード, m.出庫商品コード) AS 商品コード, ISNULL(p1.商品名, p2.商品名) AS 商品名,
    ISNULL(m.入庫数量, 0) AS 入庫数量, m.入庫チェック, ISNULL(m.仕入価格, 0) AS 仕入価格, t1.取引先名 AS 入庫元,
    ISNULL(m.出庫数量, 0) AS 出庫数量, m.出庫チェック, ISNULL(m.販売価格, 0) AS 販売価格, t2.取引先名 AS 出庫先
FROM dbo.T入庫出庫明細データ AS m
    INNER JOIN dbo.T入庫出庫伝票データ AS d ON d.伝票番号 = m.伝票番号
    LEFT OUTER JOIN dbo.T商品マスター AS p1 ON p1.商品コード = m.入庫商品コード
    LEFT OUTER JOIN dbo.T商品マスター AS p2 ON p2.商品コード = m.出庫商品コード
    LEFT OUTER JOIN dbo.T取引先マスター AS t1 ON t1.取引先コード = d.仕入先コード
    LEFT OUTER JOIN dbo.T取引先マスター AS t2 ON t2.取引先コード = d.取引先コード
GO

CREATE VIEW [dbo].[Q商品別在庫表当期] AS
SELECT m.明細番号, CASE WHEN m.入庫商品コード IS NOT NULL THEN d.仕入日付 ELSE d.売上日付 END AS 日付,
    m.伝票番号, ISNULL(m.入庫商品コード, m.出庫商品コード) AS 商品コード, ISNULL(p1.商品名, p2.商品名) AS 商品名,
    m.入庫チェック, m.出庫チェック, k.自, k.至,
    ISNULL(m.入庫数量, 0) AS 入庫数量, ISNULL(m.仕入価格, 0) AS 仕入価格, t1.取引先名 AS 入庫元,
    ISNULL(m.出庫数量, 0) AS 出庫数量, ISNULL(m.販売価格, 0) AS 販売価格, t2.取引先名 AS 出庫先
FROM dbo.T入庫出庫明細データ AS m
    INNER JOIN dbo.T入庫出庫伝票データ AS d ON d.伝票番号 = m.伝票番号
    INNER JOIN dbo.T会社情報 AS k ON (CASE WHEN m.入庫商品コード IS NOT NULL THEN d.仕入日付 ELSE d.売上日付 END) BETWEEN k.自 AND k.至
    LEFT OUTER JOIN dbo.T商品マスター AS p1 ON p1.商品コード = m.入庫商品コード
    LEFT OUTER JOIN dbo.T商品マスター AS p2 ON p2.商品コード = m.出庫商品コード
    LEFT OUTER JOIN dbo.T取引先マスター AS t1 ON t1.取引先コード = d.仕入先コード
    LEFT OUTER JOIN dbo.T取引先マスター AS t2 ON t2.取引先コード = d.取引先コード
GO

CREATE VIEW [dbo].[Q請求書抽出] AS
SELECT d.売上日付, d.取引先コード, ISNULL(t.取引先名, N'') AS 取引先名, d.伝票番号, t.締日, ISNULL(p.商品名, N'') AS 商品名,
    m.出庫数量, m.販売価格,
    CAST(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0) AS INT) AS 売上合計, d.売上消費税率,
    CAST(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0) * ISNULL(d.売上消費税率, 0) / 100 AS INT) AS 消費税額,
    CAST(ISNULL(t.今回売上額, 0) + ISNULL(t.消費税額, 0) AS INT) AS 今回売掛金,
    t.今回入金日, t.今回入金額, t.担当者コード, s.担当者名, d.入金予定日, d.売上形態, t.前回締日,
    e.今回締日最初, e.今回締日最終
FROM dbo.T入庫出庫明細データ AS m
    INNER JOIN dbo.T入庫出庫伝票データ AS d ON d.伝票番号 = m.伝票番号
    INNER JOIN dbo.T請求書抽出 AS q ON q.取引先コード抽出 = d.取引先コード
    INNER JOIN dbo.T期間抽出 AS e ON d.売上日付 BETWEEN e.今回締日最初 AND e.今回締日最終
    LEFT OUTER JOIN dbo.T取引先マスター AS t ON t.取引先コード = d.取引先コード
    LEFT OUTER JOIN dbo.T商品マスター AS p ON p.商品コード = m.出庫商品コード
    LEFT OUTER JOIN dbo.T担当者マスター AS s ON s.担当者コード = t.担当者コード
WHERE m.出庫商品コード IS NOT NULL
GO

CREATE VIEW [dbo].[Q請求書累積] AS
SELECT d.売上日付, d.取引先コード, ISNULL(t.取引先名, N'') AS 取引先名, d.伝票番号, ISNULL(p.商品名, N'') AS 商品名,
    m.出庫数量, m.販売価格,
    CAST(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0) AS INT) AS 売上合計, d.売上消費税率,
    CAST(ISNULL(m.販売価格, 0) * ISNULL(m.出庫数量, 0) * ISNULL(d.売上消費税率, 0) / 100 AS INT) AS 消費税額,
    t.今回入金日, t.今回入金額, t.担当者コード, s.担当者名, d.入金予定日, d.売上形態,
    CAST(ISNULL(t.今回売上額, 0) + ISNULL(t.消費税額, 0) AS INT) AS 今回売掛金,
    t.締日, t.前回締日
FROM dbo.T入庫出庫明細データ AS m
    INNER JOIN dbo.T入庫出庫伝票データ AS d ON d.伝票番号 = m.伝票番号
    LEFT OUTER JOIN dbo.T取引先マスター AS t ON t.取引先コード = d.取引先コード
    LEFT OUTER JOIN dbo.T商品マスター AS p ON p.商品コード = m.出庫商品コード
    LEFT OUTER JOIN dbo.T担当者マスター AS s ON s.担当者コード = t.担当者コード
WHERE m.出庫商品コード IS NOT NULL
GO

CREATE VIEW [dbo].[Q請求書売上ゼロ] AS
SELECT (SELECT MAX(y.売上日付) FROM dbo.T入庫出庫伝票データ AS y WHERE y.取引先コード = t.取引先コード) AS 売上日付,
    t.取引先コード, t.取引先名, t.フリガナ, t.郵便番号, t.住所１, t.住所２, t.電話番号, t.敬称, t.ファックス, t.Ｅメール, t.ＵＲＬ,
    t.担当部署, t.担当者コード, t.担当者電話番号, t.担当者, t.摘要, t.銀行コード, t.支店コード, t.銀行支店コード代入用, t.支店名代入用,
    t.預金種別, t.口座番号, t.口座名義, t.入力日, g.銀行名, g.銀行名カナ, n.支店名, n.支店名カナ, t.締日, t.入金日,
    t.前回締日, t.前回締日残高, t.今回売上額, t.調整額, t.消費税額, t.今回入金額, t.今回入金日,
    CAST(ISNULL(t.今回売上額, 0) + ISNULL(t.消費税額, 0) AS INT) AS 今回売掛金,
    e.今回締日最初, e.今回締日最終
FROM dbo.T取引先マスター AS t
    INNER JOIN dbo.T請求書抽出 AS q ON q.取引先コード抽出 = t.取引先コード
    INNER JOIN dbo.T期間抽出 AS e ON e.今回締日最初 IS NOT NULL
    LEFT OUTER JOIN dbo.GINKOU AS g ON g.銀行コード = t.銀行コード
    LEFT OUTER JOIN dbo.SITEN AS n ON n.銀行コード = t.銀行コード AND n.支店コード = t.支店コード
WHERE (SELECT COUNT(z.伝票番号) FROM dbo.T入庫出庫伝票データ AS z
       WHERE z.取引先コード = t.取引先コード AND z.売上日付 BETWEEN e.今回締日最初 AND e.今回締日最終) = 0
GO

CREATE PROCEDURE [dbo].[Q仕入入庫明細抽出] @伝票番号 NVARCHAR(20) AS
SELECT 伝票番号, 明細番号, 仕入日付, CAST(入庫商品コード AS NVARCHAR(50)) AS 入庫商品コード, 入庫数量, 入庫チェック, 仕入価格,
    商品名, 分類コード, 分類名, 仕入合計, 期末残高
FROM dbo.Q仕入入庫明細
WHERE 伝票番号 = @伝票番号
GO

CREATE PROCEDURE [dbo].[Q売上出庫明細抽出] @伝票番号 NVARCHAR(20) AS
SELECT 伝票番号, 明細番号, 売上日付, CAST(出庫商品コード AS NVARCHAR(50)) AS 出庫商品コード, 出庫数量, 出庫チェック, 標準価格,
    販売価格, 売上掛け率, 商品名, 分類コード, 分類名, 売上合計, 期末残高
FROM dbo.Q売上出庫明細
WHERE 伝票番号 = @伝票番号
GO

CREATE PROCEDURE [dbo].[Q商品抽出] @分類コード INT AS
SELECT p.商品コード, p.商品名, b.分類名, p.標準価格, p.評価価格, p.分類コード, p.税区分, p.摘要,
    ISNULL(p.期首残高, 0) AS 期首残高, p.画像パス, p.txtImageNote
FROM dbo.T商品マスター AS p LEFT OUTER JOIN dbo.T分類マスター AS b ON b.分類コード = p.分類コード
WHERE p.分類コード = @分類コード
GO

INSERT INTO [dbo].[T会社情報] ([会社名], [代表者氏名], [郵便番号], [住所１], [住所２], [代表電話番号], [FAX番号], [Eメール], [自], [至], [全面表示], [帳簿タイトル], [仕入頭文字], [売上頭文字], [月次繰越], [年次繰越], [接続文字列]) VALUES (N'サンプル商事株式会社', N'山田太郎', N'100-0001', N'東京都千代田区千代田1-1', N'', N'03-0000-0000', N'03-0000-0001', N'info@example.com', '2026-04-01T00:00:00', '2027-03-31T00:00:00', 0, N'汎用売上帳', N'S', N'U', 0, 0, N'Data Source=tcp:127.0.0.1,1433;Initial Catalog=VisualBasic汎用売上帳_SQL;User ID=sa;Password=visualbasic')
GO
INSERT INTO [dbo].[T消費税率マスター] ([消費税率], [備考]) VALUES (10, N'標準税率')
GO
INSERT INTO [dbo].[T消費税率マスター] ([消費税率], [備考]) VALUES (8, N'軽減税率')
GO
INSERT INTO [dbo].[T掛け率マスター] ([掛け率], [摘要]) VALUES (100, N'定価')
GO
INSERT INTO [dbo].[T掛け率マスター] ([掛け率], [摘要]) VALUES (90, N'1割引')
GO
INSERT INTO [dbo].[T掛け率マスター] ([掛け率], [摘要]) VALUES (80, N'2割引')
GO
INSERT INTO [dbo].[T掛け率マスター] ([掛け率], [摘要]) VALUES (70, N'3割引')
GO
INSERT INTO [dbo].[T締日] ([締日]) VALUES (N'末日')
GO
INSERT INTO [dbo].[T締日] ([締日]) VALUES (N'20日')
GO
INSERT INTO [dbo].[T締日] ([締日]) VALUES (N'10日')
GO
INSERT INTO [dbo].[T入金日] ([入金日]) VALUES (N'末日')
GO
INSERT INTO [dbo].[T入金日] ([入金日]) VALUES (N'20日')
GO
INSERT INTO [dbo].[T入金日] ([入金日]) VALUES (N'10日')
GO
INSERT INTO [dbo].[T口座種別] ([口座種別コード], [口座種別名]) VALUES (1, N'普通')
GO
INSERT INTO [dbo].[T口座種別] ([口座種別コード], [口座種別名]) VALUES (2, N'当座')
GO
