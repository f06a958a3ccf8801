-- Stands in for the shop's SQL Server (TDS wire protocol over SQLite): the postal table of the
-- ZipDB database, loaded when ZipDB.db does not exist yet. town holds the whole address text that
-- modDB.AddressByZip hands back; ken and city are its prefecture and city parts.
CREATE TABLE zipdata(zip varchar(7) NOT NULL, ken varchar(10), city varchar(40), town varchar(80));
INSERT INTO zipdata(zip, ken, city, town) VALUES('0600001', '北海道', '札幌市中央区', '北海道札幌市中央区北一条西');
INSERT INTO zipdata(zip, ken, city, town) VALUES('9800021', '宮城県', '仙台市青葉区', '宮城県仙台市青葉区中央');
INSERT INTO zipdata(zip, ken, city, town) VALUES('1000001', '東京都', '千代田区', '東京都千代田区千代田');
INSERT INTO zipdata(zip, ken, city, town) VALUES('1000005', '東京都', '千代田区', '東京都千代田区丸の内');
INSERT INTO zipdata(zip, ken, city, town) VALUES('1000014', '東京都', '千代田区', '東京都千代田区永田町');
INSERT INTO zipdata(zip, ken, city, town) VALUES('1010021', '東京都', '千代田区', '東京都千代田区外神田');
INSERT INTO zipdata(zip, ken, city, town) VALUES('1040061', '東京都', '中央区', '東京都中央区銀座');
INSERT INTO zipdata(zip, ken, city, town) VALUES('1050011', '東京都', '港区', '東京都港区芝公園');
INSERT INTO zipdata(zip, ken, city, town) VALUES('1100005', '東京都', '台東区', '東京都台東区上野');
INSERT INTO zipdata(zip, ken, city, town) VALUES('1310045', '東京都', '墨田区', '東京都墨田区押上');
INSERT INTO zipdata(zip, ken, city, town) VALUES('1500002', '東京都', '渋谷区', '東京都渋谷区渋谷');
INSERT INTO zipdata(zip, ken, city, town) VALUES('1600022', '東京都', '新宿区', '東京都新宿区新宿');
INSERT INTO zipdata(zip, ken, city, town) VALUES('1700013', '東京都', '豊島区', '東京都豊島区東池袋');
INSERT INTO zipdata(zip, ken, city, town) VALUES('2310023', '神奈川県', '横浜市中区', '神奈川県横浜市中区山下町');
INSERT INTO zipdata(zip, ken, city, town) VALUES('4600008', '愛知県', '名古屋市中区', '愛知県名古屋市中区栄');
INSERT INTO zipdata(zip, ken, city, town) VALUES('5300001', '大阪府', '大阪市北区', '大阪府大阪市北区梅田');
INSERT INTO zipdata(zip, ken, city, town) VALUES('5420076', '大阪府', '大阪市中央区', '大阪府大阪市中央区難波');
INSERT INTO zipdata(zip, ken, city, town) VALUES('7300011', '広島県', '広島市中区', '広島県広島市中区基町');
INSERT INTO zipdata(zip, ken, city, town) VALUES('8120011', '福岡県', '福岡市博多区', '福岡県福岡市博多区博多駅前');
