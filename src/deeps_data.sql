-- Schema of deeps_data.mdb, a SQLite file that the Jet stand-in (stubs/jet) opens in place of the
-- Access database. Tables and column types follow the typed DataSet (deeps_dataDataSet):
-- Integer -> INTEGER, String -> TEXT, Date -> DATETIME (kept as 'yyyy/MM/dd HH:mm:ss' text),
-- Boolean -> BOOLEAN (kept as 1/0, and 0 where an insert or update gives it nothing or Null, as an
-- Access Yes/No column holds No). Made by: sqlite3 deeps_data.mdb < deeps_data.sql

CREATE TABLE IT_0100_WEBサービスアカウント (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    サービス名 TEXT,
    アカウント TEXT,
    備考 TEXT
);

CREATE TABLE IT_0200_ブログサービス (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    サービス名 TEXT,
    エンドポイント TEXT,
    ブログID TEXT,
    説明 TEXT
);

CREATE TABLE IT_0500_オプション (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    エディタ TEXT,
    ブラウザ TEXT,
    知恵袋スタイル TEXT,
    ブログRSSスタイル TEXT,
    Youtubeスタイル TEXT,
    Wikiスタイル TEXT,
    楽天スタイル TEXT,
    amazonスタイル TEXT,
    リンクスタイル TEXT,
    知恵袋_テンプレート1 TEXT,
    知恵袋_テンプレート2 TEXT,
    タイトル文字数 INTEGER,
    説明文字数 INTEGER,
    amazonUSスタイル TEXT,
    バックアップファイル TEXT,
    アペックススタイル TEXT,
    Fujisanスタイル TEXT,
    アゲサゲスタイル TEXT,
    DMMスタイル TEXT
);

CREATE TABLE IT_0600_投稿先 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    区分 TEXT,
    名称 TEXT,
    ブログサービス TEXT,
    エンドポイント TEXT,
    ブログID TEXT,
    ログインID TEXT,
    パスワード TEXT,
    URL TEXT,
    記事テンプレートID INTEGER,
    投稿間隔 INTEGER,
    開始時間 INTEGER,
    キーワード TEXT,
    予定日時 DATETIME,
    リンク区分 TEXT,
    リンク件数 INTEGER,
    自動投稿 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    邦洋区分 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    エラー回数 INTEGER,
    シナリオランダム BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    シナリオID INTEGER,
    シナリオタイトル BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    シナリオNo INTEGER,
    シナリオ連続 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    除外キーワード TEXT,
    DMM区分 TEXT
);

CREATE TABLE IT_0700_記事テンプレート (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    名称 TEXT,
    記事設定 TEXT
);

CREATE TABLE IT_0800_自動作成タイトル文字 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    邦洋区分 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    追加文字 TEXT
);

CREATE TABLE IT_0900_自動挿入文章 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    邦洋区分 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    挿入文 TEXT
);

CREATE TABLE IT_1000_投稿ログ (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    投稿先ID INTEGER,
    投稿日時 DATETIME,
    投稿状態 TEXT
);

CREATE TABLE IT_2000_サイト (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    区分 TEXT,
    URL TEXT,
    タイトル TEXT,
    キーワード TEXT
);

CREATE TABLE IT_3000_アペックスカテゴリ (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    カテゴリ TEXT,
    コード TEXT
);

CREATE TABLE IT_3200_DMMカテゴリ (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    カテゴリ TEXT,
    コード TEXT
);

CREATE TABLE IT_4000_アペックス作品 (
    商品ID TEXT,
    タイトル TEXT,
    紹介文 TEXT,
    レーベル名 TEXT,
    メーカー名 TEXT,
    カテゴリ TEXT,
    価格 INTEGER,
    レーベル種別 TEXT,
    出演者 TEXT,
    公開開始日 TEXT,
    商品URL TEXT
);

CREATE TABLE ST_1000_シナリオ (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    名称 TEXT,
    説明 TEXT,
    キーワード TEXT,
    作成日 DATETIME
);

CREATE TABLE ST_1100_記事 (
    シナリオID INTEGER,
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    順番 INTEGER,
    タイトル TEXT,
    記事 TEXT,
    日付 DATETIME,
    キーワード TEXT,
    カテゴリ TEXT,
    改行 BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE USYS_T01_パスワード (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    ユーザー名 TEXT,
    パスワード TEXT
);

-- The posting log with the name of the target it went to.
CREATE VIEW IQ_1000_投稿結果 AS
    SELECT IT_1000_投稿ログ.ID, IT_1000_投稿ログ.投稿先ID, IT_1000_投稿ログ.投稿日時,
           IT_1000_投稿ログ.投稿状態, IT_0600_投稿先.名称
    FROM IT_1000_投稿ログ LEFT JOIN IT_0600_投稿先 ON IT_1000_投稿ログ.投稿先ID = IT_0600_投稿先.ID;

-- Rows the program reads but has no screen to add.
INSERT INTO IT_0500_オプション (DMMスタイル) VALUES (
    '<a href="＜ＵＲＬ＞" target="_blank"><img src="＜ＩＭＧ＞" alt="＜タイトル＞" align="left" border="0"></a>'
    || '<a href="＜ＵＲＬ＞" target="_blank">＜タイトル＞</a><br>'
    || '出演：<a href="＜出演者リンク＞" target="_blank">＜出演者＞</a><br>＜説明＞');

INSERT INTO USYS_T01_パスワード (ユーザー名, パスワード) VALUES ('', '');

INSERT INTO IT_0200_ブログサービス (サービス名, エンドポイント, 説明) VALUES
    ('ライブドア', 'http://livedoor.blogcms.jp/atom', 'ライブドアブログ。Atom APIで投稿します。ログインIDはライブドアID、パスワードはAtomPub用パスワードです。'),
    ('FC2ブログ', 'http://blog.fc2.com/xmlrpc.php', 'FC2ブログ。MetaWeblog APIで投稿します。ブログIDは空欄で構いません。'),
    ('Seesaaブログ', 'http://blog.seesaa.jp/rpc', 'Seesaaブログ。MetaWeblog APIで投稿します。ブログIDにはブログの番号を入れてください。'),
    ('ココログ', 'http://app.cocolog-nifty.com/t/api', 'ココログ。MetaWeblog APIで投稿します。ブログIDにはブログの番号を入れてください。'),
    ('WordPress', 'http://ブログのURL/xmlrpc.php', 'WordPress。MetaWeblog APIで投稿します。エンドポイントのブログのURLを書き換えてください。');

INSERT INTO IT_0100_WEBサービスアカウント (サービス名, アカウント) VALUES
    ('yahooアプリケーションID', ''),
    ('Fujisan.co.jpパートナーコード', ''),
    ('グローバルキャッシュ', ''),
    ('アペックスID', ''),
    ('楽天ディベロッパーID', ''),
    ('楽天アフィリエイトID', ''),
    ('Amazon', ''),
    ('Amazonアクセスキー', ''),
    ('Amazonシークレットキー', ''),
    ('Amazon_US', ''),
    ('Amazon_USアクセスキー', ''),
    ('Amazon_USシークレットキー', ''),
    ('DMMアフィリエイトID', '');
