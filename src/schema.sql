-- The tables that 換金振込's TableAdapters read and write. Run it in an empty database created
-- with a Japanese collation (for example CREATE DATABASE 換金振込 COLLATE Japanese_CI_AS), so that
-- the varchar columns hold kana and kanji.

CREATE TABLE dbo.銀行マスタ (
    銀行コード varchar(4) NOT NULL,
    支店コード varchar(3) NOT NULL,
    銀行名カナ varchar(30) NULL,
    支店名カナ varchar(30) NULL,
    銀行名 varchar(30) NULL,
    支店名 varchar(30) NULL,
    CONSTRAINT PK_銀行マスタ PRIMARY KEY (銀行コード, 支店コード)
);

CREATE TABLE dbo.口座 (
    銀行コード varchar(4) NOT NULL,
    支店コード varchar(3) NOT NULL,
    口座番号 varchar(8) NOT NULL,
    口座種別 char(1) NOT NULL,
    口座名義 varchar(50) NOT NULL,
    CONSTRAINT PK_口座 PRIMARY KEY (銀行コード, 支店コード, 口座番号),
    CONSTRAINT FK_口座_銀行マスタ FOREIGN KEY (銀行コード, 支店コード) REFERENCES dbo.銀行マスタ (銀行コード, 支店コード)
);

CREATE TABLE dbo.店舗 (
    加盟店番号 char(3) NOT NULL,
    店名 nvarchar(150) NOT NULL,
    銀行コード varchar(4) NOT NULL,
    支店コード varchar(3) NOT NULL,
    口座番号 varchar(8) NOT NULL,
    CONSTRAINT PK_店舗 PRIMARY KEY (加盟店番号),
    CONSTRAINT FK_銀行マスタ_店舗 FOREIGN KEY (銀行コード, 支店コード) REFERENCES dbo.銀行マスタ (銀行コード, 支店コード),
    CONSTRAINT FK_店舗_口座 FOREIGN KEY (銀行コード, 支店コード, 口座番号) REFERENCES dbo.口座 (銀行コード, 支店コード, 口座番号)
);

CREATE TABLE dbo.請求 (
    伝票番号 varchar(10) NOT NULL,
    加盟店番号 char(3) NOT NULL,
    金額 bigint NOT NULL,
    数量 int NULL,
    振込処理日時 datetime NULL,
    CONSTRAINT PK_請求 PRIMARY KEY (伝票番号),
    CONSTRAINT FK_請求_店舗 FOREIGN KEY (加盟店番号) REFERENCES dbo.店舗 (加盟店番号)
);
