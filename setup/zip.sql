-- The postal-code file Exe\郵便番号.dat, in plain SQLite SQL. It ships empty: the programs open it
-- at start (002_E, 019_M) and simply find nothing until rows are added.
-- 郵便番号 is the 8-character form with a hyphen ('500-8570'), which 002_E and 019_M look up.
CREATE TABLE [M_郵便番号] (
    郵便番号 VARCHAR(8) DEFAULT '',
    住所 VARCHAR(100) DEFAULT '',
    住所ﾌﾘｶﾞﾅ VARCHAR(100) DEFAULT ''
);
CREATE INDEX [M_郵便番号_郵便番号] ON [M_郵便番号] (郵便番号);
