-- スケジュール管理のデータベース(yotei.mdb)
CREATE TABLE kubun (区分 TEXT NOT NULL, ナンバー INTEGER);
CREATE TABLE syori (処理 TEXT NOT NULL, ナンバー INTEGER);
CREATE TABLE yotei (管理No INTEGER PRIMARY KEY AUTOINCREMENT, 日付 TEXT, タイトル TEXT, 区分 TEXT, メモ1 TEXT, メモ2 TEXT, メモ3 TEXT, 処理 TEXT);
