-- H2803KC 前受問合せ: schema and small sample data (PostgreSQL).
-- Dates are yyyymmdd numbers, times hhmmss / hhmm numbers, as the program reads them.

CREATE TABLE TENPO (              -- 店舗マスタ
    KAISYA integer NOT NULL,
    CD     integer NOT NULL,
    NM     varchar(40) NOT NULL,
    PRIMARY KEY (KAISYA, CD));

CREATE TABLE TANTO (              -- 担当者マスタ
    KAISYA integer NOT NULL,
    CD     integer NOT NULL,
    NM     varchar(40) NOT NULL,
    PRIMARY KEY (KAISYA, CD));

CREATE TABLE MSG (                -- メッセージマスタ
    CD  integer PRIMARY KEY,
    MSG varchar(100) NOT NULL);

CREATE TABLE SYOHN (              -- 商品マスタ（TENPO 0 = 統一コード）
    KAISYA integer NOT NULL,
    TENPO  integer NOT NULL,
    CD     bigint NOT NULL,
    NM     varchar(60),
    PRIMARY KEY (KAISYA, TENPO, CD));

CREATE TABLE BUMON (              -- 部門マスタ
    KAISYA integer NOT NULL,
    CD     integer NOT NULL,
    NM     varchar(40),
    PRIMARY KEY (KAISYA, CD));

CREATE TABLE MUTZT (              -- 前受伝票
    KAISYA       integer NOT NULL,
    TENPO        integer NOT NULL,
    S_DATE       integer NOT NULL,
    REGNO        integer NOT NULL,
    DENP         integer NOT NULL,
    SETTYPE      integer,         -- 0/NULL:客注前受 それ以外:ＤＰＥ
    SETTYPE_NM   varchar(20),
    UDATE        integer,
    UTIME        integer,
    PRN_UKENO    integer,
    MAEUKECD     numeric(20),
    KUBN         integer,         -- 0:未引渡 1:引渡済 3:処理中 9:キャンセル
    RDATE        integer,
    PRN_TIME     integer,
    RECEIVED     integer,
    TOTAL_URKEI  integer,
    BALANCE      integer,
    TOTAL_KOSU   integer,
    TANTO        integer,
    SEISAN_DATE  timestamp,
    SEISAN_REGNO integer,
    SEISAN_DENP  integer,
    SEISAN_URKEI integer,
    SEISAN_KOSU  integer,
    SEISAN_TANTO integer,
    DEL_DATE     timestamp,
    DEL_REGNO    integer,
    DEL_DENP     integer,
    DEL_URKEI    integer,
    DEL_TANTO    integer,
    KYAKU        bigint,
    KYAKU_NM     varchar(40),
    TEL          varchar(20),
    PRIMARY KEY (KAISYA, TENPO, S_DATE, REGNO, DENP));

CREATE TABLE MUTZM (              -- 前受伝票明細
    KAISYA     integer NOT NULL,
    TENPO      integer NOT NULL,
    S_DATE     integer NOT NULL,
    REGNO      integer NOT NULL,
    DENP       integer NOT NULL,
    GYO        integer NOT NULL,
    JAN        bigint,
    BUMON      integer,
    KOSU       integer,
    TAX_KUBN   integer,           -- 0:外税 1:内税 2:非課税
    URKIN1     integer,
    URKEI      integer,
    TOKUBAI    integer,
    NEWARIBIKI integer,
    PRIMARY KEY (KAISYA, TENPO, S_DATE, REGNO, DENP, GYO));

INSERT INTO TENPO VALUES (1, 1, '本店'), (1, 2, '駅前店'), (1, 3, '郊外店'), (2, 1, '別会社本店');
INSERT INTO TANTO VALUES (1, 1001, '佐藤'), (1, 1002, '鈴木');
INSERT INTO MSG VALUES
    (20, 'ファイルの作成で異常が発生しました'),
    (21, 'ファイルの作成を中止しました'),
    (22, 'ファイル名の拡張子が正しくありません'),
    (29, 'ファイルを作成します');

INSERT INTO BUMON VALUES (1, 10, '写真用品'), (1, 20, 'プリント'), (1, 30, 'アルバム');
INSERT INTO SYOHN VALUES
    (1, 0, 4901234567890, 'カラーフィルム24枚'),
    (1, 1, 4901234567890, '本店フィルム24枚'),
    (1, 0, 4909876543210, 'Ｌ判プリント'),
    (1, 1, 4909876543210, '本店Ｌ判プリント'),
    (1, 0, 4905555000011, 'フォトアルバム');

-- store 1, company 1: one receipt of each kind over 2026/12/01 - 12/05
INSERT INTO MUTZT (KAISYA, TENPO, S_DATE, REGNO, DENP, SETTYPE, SETTYPE_NM, UDATE, UTIME, PRN_UKENO, MAEUKECD, KUBN,
                   RDATE, PRN_TIME, RECEIVED, TOTAL_URKEI, BALANCE, TOTAL_KOSU, TANTO,
                   SEISAN_DATE, SEISAN_REGNO, SEISAN_DENP, SEISAN_URKEI, SEISAN_KOSU, SEISAN_TANTO,
                   DEL_DATE, DEL_REGNO, DEL_DENP, DEL_URKEI, DEL_TANTO, KYAKU, KYAKU_NM, TEL) VALUES
 (1, 1, 20261201, 2, 101, 0, '客注前受', 20261201, 93015, 12, 12345678901234567890, 0,
  20261205, 1530, 5000, 12345, 7345, 3, 1001, NULL, 0, 0, 0, 0, 0, NULL, 0, 0, 0, 0, 123, '山田 太郎', '03-1234-5678'),
 (1, 1, 20261202, 1, 102, 0, '客注前受', 20261202, 141000, 13, 20261202000100000102, 0,
  20261206, 1000, 1000, 3000, 2000, 1, 1002, NULL, 0, 0, 0, 0, 0, NULL, 0, 0, 0, 0, 456, '田中 花子', '090-1111-2222'),
 (1, 1, 20261202, 1, 103, NULL, '客注前受', 20261201, 170500, 14, 20261201000100000103, 0,
  20261207, 1100, 2000, 2000, 0, 2, 1001, NULL, 0, 0, 0, 0, 0, NULL, 0, 0, 0, 0, 789, '小林 一郎', '045-333-4444'),
 (1, 1, 20261203, 2, 104, 0, '客注前受', 20261203, 101500, 15, 20261203000200000104, 1,
  20261204, 1200, 8000, 8000, 0, 4, 1001, '2026-12-04 14:20', 3, 205, 8000, 4, 1002, NULL, 0, 0, 0, 0, 1001, '高橋 次郎', '03-5555-6666'),
 (1, 1, 20261203, 2, 105, 0, '客注前受', 20261203, 110000, 16, 20261203000200000105, 3,
  20261208, 1300, 3000, 6000, 3000, 2, 1002, NULL, 0, 0, 0, 0, 0, NULL, 0, 0, 0, 0, 1002, '伊藤 三郎', '03-7777-8888'),
 (1, 1, 20261204, 1, 106, 0, '客注前受', 20261204, 120000, 17, 20261204000100000106, 9,
  20261209, 1400, 4000, 4000, 0, 5, 1001, '2026-12-05 10:00', 9, 999, 9999, 9, 1001, '2026-12-06 11:05', 3, 310, 4000, 1002, 1003, '渡辺 四郎', '03-9999-0000'),
 (1, 1, 20261202, 3, 201, 1, 'ＤＰＥ', 20261202, 90000, 21, 20261202000300000201, 0,
  20261203, 900, 500, 1500, 1000, 10, 1001, NULL, 0, 0, 0, 0, 0, NULL, 0, 0, 0, 0, 2001, '中村 五郎', '03-1212-3434'),
 (1, 1, 20261204, 3, 202, 2, 'ＤＰＥ', 20261204, 93000, 22, 20261204000300000202, 1,
  20261205, 930, 800, 800, 0, 20, 1002, '2026-12-05 16:45', 3, 250, 800, 20, 1002, NULL, 0, 0, 0, 0, 2002, '小川 六郎', '03-5656-7878'),
 -- another store and another company, which the store 1 searches must not list
 (1, 2, 20261201, 1, 301, 0, '客注前受', 20261201, 100000, 31, 20261201000100000301, 0,
  20261205, 1500, 1000, 1000, 0, 1, 1001, NULL, 0, 0, 0, 0, 0, NULL, 0, 0, 0, 0, 3001, '駅前 客', '03-0000-1111'),
 (2, 1, 20261201, 1, 401, 0, '客注前受', 20261201, 100000, 41, 20261201000100000401, 0,
  20261205, 1500, 1000, 1000, 0, 1, 1001, NULL, 0, 0, 0, 0, 0, NULL, 0, 0, 0, 0, 4001, '別会社 客', '03-0000-2222');

-- 2026/12/10: twenty waiting receipts of store 1, more than one report page holds
INSERT INTO MUTZT (KAISYA, TENPO, S_DATE, REGNO, DENP, SETTYPE, SETTYPE_NM, UDATE, UTIME, PRN_UKENO, MAEUKECD, KUBN,
                   RDATE, PRN_TIME, RECEIVED, TOTAL_URKEI, BALANCE, TOTAL_KOSU, TANTO, KYAKU, KYAKU_NM, TEL)
SELECT 1, 1, 20261210, 1, 500 + g, 0, '客注前受', 20261210, 90000 + g * 100, 100 + g, 20261210000100000500 + g, 0,
       20261215, 1000 + g, 1000, 1000 + g * 100, g * 100, 1, 1001, 5000 + g, 'お客様' || g, '03-2000-' || lpad(g::text, 4, '0')
FROM generate_series(1, 20) AS g;

-- lines of the slips of 2026/12/01 (DENP 101) and 2026/12/03 (DENP 104); GYO order is not insert order
INSERT INTO MUTZM VALUES
 (1, 1, 20261201, 2, 101, 3, 4905555000011, 30, 1, 2, 2500, 2500, 0, 0),
 (1, 1, 20261201, 2, 101, 1, 4901234567890, 10, 2, 0, 1200, 2400, 1, 100),
 (1, 1, 20261201, 2, 101, 2, 4909876543210, 20, 5, 1, 1489, 7445, 0, 0),
 (1, 1, 20261203, 2, 104, 1, 4909876543210, 20, 4, 0, 2000, 8000, 0, 0);
