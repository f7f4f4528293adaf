-- PartDB on MariaDB, standing in for the program's original database server:
-- the 16 number tables that Form1 edits, a few rows in each, and the login that
-- src/App.config names. Loading it again restores these rows.
DROP DATABASE IF EXISTS PartDB;
CREATE DATABASE PartDB CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS 'partdb'@'localhost' IDENTIFIED BY 'partdb';
CREATE USER IF NOT EXISTS 'partdb'@'127.0.0.1' IDENTIFIED BY 'partdb';
GRANT SELECT, INSERT, UPDATE, DELETE ON PartDB.* TO 'partdb'@'localhost';
GRANT SELECT, INSERT, UPDATE, DELETE ON PartDB.* TO 'partdb'@'127.0.0.1';
USE PartDB;

-- バンパー
CREATE TABLE BanpaDB (BmpNo INT NOT NULL PRIMARY KEY, Sagyo VARCHAR(10), Syasyu VARCHAR(20), Syokusyu VARCHAR(10), Naiyou VARCHAR(50), Sisu DOUBLE);
INSERT INTO BanpaDB VALUES (1, 'X', '乗用', 'S', 'フロントバンパー', 3.5), (2, 'X', '乗用', 'M', 'フロントバンパー', 4), (3, 'S', '軽', '2P', 'リヤバンパー', 2.8);
CREATE TABLE BampaBetuchyousyoku (BetuP INT NOT NULL PRIMARY KEY, Iro VARCHAR(10), sisu1 DOUBLE, sisu2 DOUBLE);
INSERT INTO BampaBetuchyousyoku VALUES (1, 'S', 0.3, 0.5), (2, 'M', 0.4, 0.6), (3, '2P', 0.5, 0.8);
CREATE TABLE BampaJyoukenDB (BPNo INT NOT NULL PRIMARY KEY, Ku VARCHAR(10), Sisu DOUBLE);
INSERT INTO BampaJyoukenDB VALUES (1, 'X', 1), (2, 'S', 0.8);
CREATE TABLE BampaTantaiDB (BPTNo INT NOT NULL PRIMARY KEY, Colr VARCHAR(10), Sisu DOUBLE);
INSERT INTO BampaTantaiDB VALUES (1, 'S', 1.2), (2, 'M', 1.3), (3, '3P', 1.6);

-- 付加指数
CREATE TABLE BoothDB (BoothNo INT NOT NULL PRIMARY KEY, Sisu DOUBLE);
INSERT INTO BoothDB VALUES (1, 0.5), (2, 0.7);
CREATE TABLE WaxDB (WaxNo INT NOT NULL PRIMARY KEY, Sisu DOUBLE);
INSERT INTO WaxDB VALUES (1, 0.4), (2, 0.6);
CREATE TABLE SeelingDB (SheelingNo INT NOT NULL PRIMARY KEY, Sisu DOUBLE);
INSERT INTO SeelingDB VALUES (1, 0.3), (2, 0.5);
CREATE TABLE Sutoraip (SutoraipNo INT NOT NULL PRIMARY KEY, Mai DOUBLE, Sisu DOUBLE);
INSERT INTO Sutoraip VALUES (1, 1, 0.4), (2, 2, 0.7);
CREATE TABLE SasyuDB (SyasyuNo INT NOT NULL PRIMARY KEY, Mai DOUBLE, Sisu DOUBLE);
INSERT INTO SasyuDB VALUES (1, 1, 0.6), (2, 2, 1);
CREATE TABLE M_2Tone (ToNo INT NOT NULL PRIMARY KEY, Tone VARCHAR(20), Maisu DOUBLE, sisu DOUBLE);
INSERT INTO M_2Tone VALUES (1, '2トーン', 1, 1.5);

-- 内版骨格/その他
CREATE TABLE PZairyohi (ZairyoNo INT NOT NULL PRIMARY KEY, PSyurui VARCHAR(10), Keisu DOUBLE);
INSERT INTO PZairyohi VALUES (1, 'S', 1), (2, 'M', 1.2), (3, '2P', 1.4);
CREATE TABLE Zairyo_warimasi (WzrimasiNo INT NOT NULL PRIMARY KEY, PSyurui VARCHAR(10), Keisu DOUBLE);
INSERT INTO Zairyo_warimasi VALUES (1, '2P', 1.1), (2, '3P', 1.3);
CREATE TABLE SoridTone (SoridNo INT NOT NULL PRIMARY KEY, Bui VARCHAR(20), Sisu DOUBLE);
INSERT INTO SoridTone VALUES (1, 'ボンネット', 0.5), (2, 'ルーフ', 0.6);
CREATE TABLE TeiInpeiDB (TeiinpeiNo INT NOT NULL PRIMARY KEY, Syu VARCHAR(20), Bui VARCHAR(20), Sisu DOUBLE);
INSERT INTO TeiInpeiDB VALUES (1, '外板', 'ボンネット', 0.4), (2, '外板', 'ドア', 0.3);
CREATE TABLE M_KihonSisu (KoKiNo INT NOT NULL PRIMARY KEY, Syaryo VARCHAR(20), Iro VARCHAR(10), Toryo VARCHAR(20), maisu DOUBLE, sisu DOUBLE);
INSERT INTO M_KihonSisu VALUES (1, '乗用', 'S', '2液', 1, 2), (2, '乗用', 'M', '2液', 1, 2.4), (3, '軽', '2P', '2液', 2, 3.1);
CREATE TABLE NaibanPaintDB (NaiID INT NOT NULL PRIMARY KEY, Bui VARCHAR(20), Naiyo VARCHAR(50), Jyouyou DOUBLE, Keijidousya DOUBLE, Memo VARCHAR(100));
INSERT INTO NaibanPaintDB VALUES (1, 'ドア', '内板塗装', 1.2, 1, ''), (2, 'トランク', '骨格塗装', 1.5, 1.3, '');
