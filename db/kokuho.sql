-- kokuho: the tables BELVETRO reads and writes, with only the columns the code uses.
CREATE TABLE IF NOT EXISTS 都道府県ﾏｽﾀ (TCD int, TNM varchar(40));
CREATE TABLE IF NOT EXISTS 保険者マスタ (TCD int, HCD int, HNM varchar(40), SEL2 int, OLDKBN int);
CREATE TABLE IF NOT EXISTS JCY0102 (NENDO date, TCD int, HCD int);
CREATE TABLE IF NOT EXISTS 納付基礎データ (NENDO date, TCD int, HCD int, KOMOKU varchar(10), TUKI int, SUCHI numeric);
