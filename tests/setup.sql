-- Test data in MariaDB: the MySQL database of the tests and of Form1's MySQL choice.
CREATE DATABASE IF NOT EXISTS zebranet CHARACTER SET utf8mb4;
CREATE OR REPLACE USER 'zebra'@'localhost' IDENTIFIED BY 'zebra_pw';
GRANT ALL ON zebranet.* TO 'zebra'@'localhost';
CREATE OR REPLACE TABLE zebranet.テーブル名 (id INT PRIMARY KEY, 名前 VARCHAR(50)) CHARACTER SET utf8mb4;
INSERT INTO zebranet.テーブル名 VALUES (1, '東京'), (2, '大阪');
-- What the SQL Server stand-in hands on to: login sa with no password, default database master.
CREATE DATABASE IF NOT EXISTS master CHARACTER SET utf8mb4;
CREATE OR REPLACE USER 'sa'@'localhost';
GRANT ALL ON master.* TO 'sa'@'localhost';
CREATE OR REPLACE TABLE master.テーブル名 (id INT PRIMARY KEY, 名前 VARCHAR(50), 備考 VARCHAR(50)) CHARACTER SET utf8mb4;
INSERT INTO master.テーブル名 VALUES (1, '札幌', NULL), (2, '福岡', 'メモ');
