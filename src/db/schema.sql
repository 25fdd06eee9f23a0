-- H1208MT database, on PostgreSQL in place of the Oracle server.
-- Every run of this file starts the tables afresh.
DROP TABLE IF EXISTS siire, maker, tanto, zipmf, sname, msg, siire_den;

-- 仕入先マスタ: the SIIRE and DEPSI columns of one supplier
CREATE TABLE siire (
    kaisya integer NOT NULL, cd integer NOT NULL,
    nm varchar(40), kana varchar(40), daihy varchar(30), zipcd varchar(8),
    addr1 varchar(50), addr2 varchar(50), tel varchar(15), fax varchar(15), mail varchar(50),
    chiku integer, bubik numeric(5,2), sougaku integer,
    sime1 integer, sime2 integer, sime3 integer, sime4 integer, sime5 integer, sime6 integer,
    saito_tuki integer, saito_hi integer, taxkubn integer, taxcomp integer,
    fbank varchar(30), fbankcd integer, fsten varchar(30), fstencd integer, kkubn integer,
    fkoza bigint, fname varchar(30), fnamekana varchar(20), tesu1 integer, tesu2 integer,
    hakubn integer, hahou integer, eostesu1 integer, eostesu2 numeric(8,2), ohkbn integer,
    warek integer, jdokubn integer,
    cyc1 integer, cyc2 integer, cyc3 integer, cyc4 integer, cyc5 integer, cyc6 integer, cyc7 integer,
    ncyc1 integer, ncyc2 integer, ncyc3 integer, ncyc4 integer, ncyc5 integer, ncyc6 integer, ncyc7 integer,
    hyudenline integer, cyouai integer,
    site1 integer, site2 integer, site3 integer, site4 integer, site5 integer, site6 integer,
    ndates integer, ndatee integer, excomp integer, exhasu integer, prnkey integer,
    dkei_comp integer, ukei_comp integer, memo1 varchar(100), memo2 varchar(100),
    shohiritu numeric(5,2), h_tax integer,
    tanto bigint, tnmtno integer, pgmid varchar(10),
    PRIMARY KEY (kaisya, cd)
);

-- メーカーマスタ
CREATE TABLE maker (
    kaisya integer NOT NULL, cd integer NOT NULL, nm varchar(30), kana varchar(20),
    tnmtno integer, pgmid varchar(10),
    PRIMARY KEY (kaisya, cd)
);

-- 担当者マスタ
CREATE TABLE tanto (
    kaisya integer NOT NULL, cd bigint NOT NULL, nm varchar(30),
    password integer NOT NULL DEFAULT 0, level integer NOT NULL DEFAULT 0,
    PRIMARY KEY (kaisya, cd)
);

-- 郵便番号マスタ
CREATE TABLE zipmf (
    cd integer PRIMARY KEY, nm1 varchar(50), nm2 varchar(50)
);

-- その他名マスタ
CREATE TABLE sname (
    kaisya integer NOT NULL, main integer NOT NULL, sub bigint NOT NULL,
    value1 numeric NOT NULL DEFAULT 0, value2 numeric NOT NULL DEFAULT 0, nm varchar(40),
    PRIMARY KEY (kaisya, main, sub)
);

-- メッセージマスタ
CREATE TABLE msg (
    no1 integer NOT NULL, no2 integer NOT NULL, msg1 varchar(100), msg2 varchar(100),
    PRIMARY KEY (no1, no2)
);

-- 仕入データ: one row a purchase, for the last purchase date
CREATE TABLE siire_den (
    kaisya integer NOT NULL, siire integer NOT NULL, sdate integer NOT NULL
);
