-- 社員データ2006: tables, view and sample rows of the employee database that 002_SQL and 003_SQL2 read.
-- Run it in the database 社員データ2006 (the SQL Server stand-in in stubs/SqlExpress loads it at start).

CREATE TABLE dbo.所属テーブル (
    所属ID int NOT NULL PRIMARY KEY,
    支店名 nvarchar(50) NULL,
    部名 nvarchar(50) NULL,
    課名 nvarchar(50) NULL
);

CREATE TABLE dbo.社員基礎データ (
    社員ID int NOT NULL PRIMARY KEY,
    氏名 nvarchar(50) NULL,
    出身地 nvarchar(50) NULL,
    生年月日 datetime NULL,
    現住所 nvarchar(50) NULL,
    [未婚・既婚] nvarchar(50) NULL,
    所属ID int NULL,
    メールアドレス nvarchar(50) NULL
);

CREATE TABLE dbo.[役職・資格] (
    社員ID int NOT NULL PRIMARY KEY,
    役職名 nvarchar(50) NULL,
    英語力 nvarchar(50) NULL,
    TOEIC int NULL,
    資格1 nvarchar(50) NULL,
    資格2 nvarchar(50) NULL
);
GO

CREATE VIEW dbo.社員データ一覧 AS
SELECT dbo.社員基礎データ.氏名, dbo.社員基礎データ.出身地, dbo.社員基礎データ.生年月日, dbo.社員基礎データ.[未婚・既婚],
       dbo.所属テーブル.支店名, dbo.所属テーブル.部名, dbo.所属テーブル.課名, dbo.[役職・資格].役職名
FROM dbo.社員基礎データ
    INNER JOIN dbo.所属テーブル ON dbo.社員基礎データ.所属ID = dbo.所属テーブル.所属ID
    INNER JOIN dbo.[役職・資格] ON dbo.社員基礎データ.社員ID = dbo.[役職・資格].社員ID;
GO

INSERT INTO dbo.所属テーブル (所属ID, 支店名, 部名, 課名) VALUES (1, '東京本社', '営業部', '営業一課');
INSERT INTO dbo.所属テーブル (所属ID, 支店名, 部名, 課名) VALUES (2, '東京本社', '総務部', '人事課');
INSERT INTO dbo.所属テーブル (所属ID, 支店名, 部名, 課名) VALUES (3, '大阪支店', '営業部', '営業二課');

INSERT INTO dbo.社員基礎データ (社員ID, 氏名, 出身地, 生年月日, 現住所, [未婚・既婚], 所属ID, メールアドレス)
    VALUES (1001, '山田太郎', '東京都', '1965-04-12T00:00:00', '東京都港区', '既婚', 1, 'yamada@example.com');
INSERT INTO dbo.社員基礎データ (社員ID, 氏名, 出身地, 生年月日, 現住所, [未婚・既婚], 所属ID, メールアドレス)
    VALUES (1002, '鈴木花子', '神奈川県', '1978-11-03T00:00:00', '横浜市中区', '未婚', 2, 'suzuki@example.com');
INSERT INTO dbo.社員基礎データ (社員ID, 氏名, 出身地, 生年月日, 現住所, [未婚・既婚], 所属ID, メールアドレス)
    VALUES (1003, '佐藤一郎', '大阪府', '1970-07-21T00:00:00', '大阪市北区', '既婚', 3, 'sato@example.com');
INSERT INTO dbo.社員基礎データ (社員ID, 氏名, 出身地, 生年月日, 現住所, [未婚・既婚], 所属ID, メールアドレス)
    VALUES (1004, '田中美咲', '京都府', '1982-02-28T00:00:00', '京都市左京区', '未婚', 3, 'tanaka@example.com');
INSERT INTO dbo.社員基礎データ (社員ID, 氏名, 出身地, 生年月日, 現住所, [未婚・既婚], 所属ID, メールアドレス)
    VALUES (1005, '高橋健', '北海道', '1975-09-09T00:00:00', '東京都品川区', '既婚', 1, 'takahashi@example.com');

INSERT INTO dbo.[役職・資格] (社員ID, 役職名, 英語力, TOEIC, 資格1, 資格2) VALUES (1001, '部長', '上級', 880, '中小企業診断士', '簿記2級');
INSERT INTO dbo.[役職・資格] (社員ID, 役職名, 英語力, TOEIC, 資格1, 資格2) VALUES (1002, '課長', '中級', 730, '社会保険労務士', NULL);
INSERT INTO dbo.[役職・資格] (社員ID, 役職名, 英語力, TOEIC, 資格1, 資格2) VALUES (1003, '係長', '初級', 450, '宅地建物取引士', NULL);
INSERT INTO dbo.[役職・資格] (社員ID, 役職名, 英語力, TOEIC, 資格1, 資格2) VALUES (1004, '主任', '上級', 905, '秘書検定2級', '英検準1級');
INSERT INTO dbo.[役職・資格] (社員ID, 役職名, 英語力, TOEIC, 資格1, 資格2) VALUES (1005, '一般', NULL, NULL, NULL, NULL);
GO
