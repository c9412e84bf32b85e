-- Test data in MariaDB: the MySQL database of the tests and of Form1's MySQL choice.
CREATE DATABASE IF NOT EXISTS zebranet CHARACTER SET utf8mb4;
CREATE OR REPLACE USER 'zebra'@'localhost' IDENTIFIED BY 'zebra_pw';
GRANT ALL ON zebranet.* TO 'zebra'@'localhost';
CREATE OR REPLACE TABLE zebranet.テーブル名 (id INT PRIMARY KEY, 名前 VARCHAR(50)) CHARACTER SET utf8mb4;
INSERT INTO zebranet.テーブル名 VALUES (1, '東京'), (2, '大阪');
