-- Sample data for the page tests: prefecture 13 with 32 insurers (5 and 31 are old municipalities),
-- JCY0102 rows for insurers 1 to 3 of 2023, and 納付基礎データ of 2023 and 2022.
DELETE FROM 都道府県ﾏｽﾀ;
DELETE FROM 保険者マスタ;
DELETE FROM JCY0102;
DELETE FROM 納付基礎データ;
INSERT INTO 都道府県ﾏｽﾀ VALUES (13, '東京都');
INSERT INTO 保険者マスタ
  SELECT 13, g, '保険者' || lpad(g::text, 2, '0'), 0, CASE WHEN g IN (5, 31) THEN 1 ELSE 0 END
  FROM generate_series(1, 32) g;
INSERT INTO JCY0102 VALUES ('2023-01-01', 13, 1), ('2023-01-01', 13, 2), ('2023-01-01', 13, 3);
INSERT INTO 納付基礎データ VALUES
  ('2023-01-01', 13, 1, 'GA_036', 4, 1000),
  ('2023-01-01', 13, 1, 'GA_036', 5, 2000),
  ('2023-01-01', 13, 1, 'GA_126', 5, 300),
  ('2023-01-01', 13, 1, 'GA_008', 5, 4500),
  ('2023-01-01', 13, 1, 'GC_092', 5, 50),
  ('2023-01-01', 13, 1, 'GC_092', 6, 60),
  ('2023-01-01', 13, 1, 'GE_012', 1, 77),
  ('2023-01-01', 13, 1, 'GF_082', 3, 88),
  ('2023-01-01', 13, 1, 'NB1', 4, 11),
  ('2023-01-01', 13, 1, 'KYZ', 2, 99),
  ('2023-01-01', 13, 2, 'GA_036', 12, 1234567),
  ('2023-01-01', 13, 32, 'GA_036', 1, 3232),
  ('2022-01-01', 13, 1, 'GA_036', 4, 500);
