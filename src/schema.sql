-- The program's tables (PostgreSQL; Oracle names come from stubs/oracle/compat.sql). Safe to load twice.

-- Messages read by gobjCommDB.FncGET_MSG.
CREATE TABLE IF NOT EXISTS MESSAGE (
    NO      integer PRIMARY KEY,
    MSG     varchar(200) NOT NULL
);
INSERT INTO MESSAGE (NO, MSG) VALUES
    (20, 'ファイルの処理中にエラーが発生しました。'),
    (21, '指定されたファイルがありません。'),
    (22, 'ファイルの選択を取り消しました。'),
    (23, 'ＣＳＶ書出しを取り消しました。'),
    (24, '印刷中です。しばらくお待ちください。'),
    (25, '印刷が終了しました。'),
    (26, 'ＣＳＶの書出し先を指定してください。'),
    (27, 'ＣＳＶ書出しが終了しました。'),
    (28, 'ＰＤＦの書出し先を指定してください。'),
    (29, 'ＰＤＦファイルを作成します。'),
    (90, '定義ファイルが読み込めません。定義を確認してください。')
ON CONFLICT DO NOTHING;

-- Products (one row per company, store and code; store 0 is the all-store row).
CREATE TABLE IF NOT EXISTS SYOHN (
    KAISYA       integer NOT NULL,
    TENPO        integer NOT NULL,
    CD           bigint NOT NULL,
    SCD          bigint DEFAULT 0,
    NM           varchar(200),
    KANA         varchar(200),
    KIKAKU       varchar(200),
    BUMON        integer DEFAULT 0,
    MAKER        integer DEFAULT 0,
    CLASS        integer DEFAULT 0,
    REPOT        integer DEFAULT 0,
    HINBAN       varchar(200),
    COLOR        varchar(200),
    SSIZE        varchar(200),
    URITAX       integer DEFAULT 0,
    SIRTAX       integer DEFAULT 0,
    ITAK         integer DEFAULT 0,
    SETKUB       integer DEFAULT 0,
    NKUBN1       integer DEFAULT 0,
    NKUBN2       integer DEFAULT 0,
    PBAISU       integer DEFAULT 0,
    MIX          integer DEFAULT 0,
    TANABAN      integer DEFAULT 0,
    TANTO        bigint DEFAULT 0,
    SYUKYU       integer DEFAULT 0,
    DOSUU        numeric(13,2) DEFAULT 0,
    YOURYOU      numeric(13,2) DEFAULT 0,
    IRISUU       numeric(13,2) DEFAULT 0,
    TANI         integer DEFAULT 0,
    TEIKA        numeric(13,2) DEFAULT 0,
    IDKIN        numeric(13,2) DEFAULT 0,
    SIIRE        integer DEFAULT 0,
    UKINS        numeric(13,2) DEFAULT 0,
    UKIN         numeric(13,2) DEFAULT 0,
    DKINS        numeric(13,2) DEFAULT 0,
    DKIN         numeric(13,2) DEFAULT 0,
    TUKINS       numeric(13,2) DEFAULT 0,
    TUKIN        numeric(13,2) DEFAULT 0,
    TDKINS       numeric(13,2) DEFAULT 0,
    TDKIN        numeric(13,2) DEFAULT 0,
    SIIRE1       integer DEFAULT 0,
    UKINS1       numeric(13,2) DEFAULT 0,
    UKIN1        numeric(13,2) DEFAULT 0,
    DKINS1       numeric(13,2) DEFAULT 0,
    DKIN1        numeric(13,2) DEFAULT 0,
    SIIRE2       integer DEFAULT 0,
    UKINS2       numeric(13,2) DEFAULT 0,
    UKIN2        numeric(13,2) DEFAULT 0,
    DKINS2       numeric(13,2) DEFAULT 0,
    DKIN2        numeric(13,2) DEFAULT 0,
    KUKIN1       numeric(13,2) DEFAULT 0,
    KUKIN2       numeric(13,2) DEFAULT 0,
    KUKIN3       numeric(13,2) DEFAULT 0,
    UDATE        integer DEFAULT 0,
    SSDATE       integer DEFAULT 0,
    ESDATE       integer DEFAULT 0,
    COLONO       integer DEFAULT 0,
    SIZENO       integer DEFAULT 0,
    KISETU       integer DEFAULT 0,
    GENKA        integer DEFAULT 0,
    PRES         integer DEFAULT 0,
    KIKAKCD1     integer DEFAULT 0,
    KIKAKCD2     integer DEFAULT 0,
    KIKAKCD3     integer DEFAULT 0,
    KIKAKCD4     integer DEFAULT 0,
    KIKAKCD5     integer DEFAULT 0,
    KIKAKCD6     integer DEFAULT 0,
    HINKUBN1     integer DEFAULT 0,
    HINKUBN2     integer DEFAULT 0,
    ZKOSU        numeric(13,2) DEFAULT 0,
    ZDKEI        numeric(13,2) DEFAULT 0,
    ZUKEI        numeric(13,2) DEFAULT 0,
    OPEN1        varchar(200),
    KINKYU       integer DEFAULT 0,
    KDATE        integer DEFAULT 0,
    HUKIN1       numeric(13,2) DEFAULT 0,
    HUKIN1S      numeric(13,2) DEFAULT 0,
    HUKIN2       numeric(13,2) DEFAULT 0,
    HUKIN2S      numeric(13,2) DEFAULT 0,
    HUKIN3       numeric(13,2) DEFAULT 0,
    HUKIN3S      numeric(13,2) DEFAULT 0,
    HUKIN4       numeric(13,2) DEFAULT 0,
    HUKIN4S      numeric(13,2) DEFAULT 0,
    HUKIN5       numeric(13,2) DEFAULT 0,
    HUKIN5S      numeric(13,2) DEFAULT 0,
    HUKIN6       numeric(13,2) DEFAULT 0,
    HUKIN6S      numeric(13,2) DEFAULT 0,
    HUKIN7       numeric(13,2) DEFAULT 0,
    HUKIN7S      numeric(13,2) DEFAULT 0,
    HUKIN8       numeric(13,2) DEFAULT 0,
    HUKIN8S      numeric(13,2) DEFAULT 0,
    HUKIN9       numeric(13,2) DEFAULT 0,
    HUKIN9S      numeric(13,2) DEFAULT 0,
    HUKIN10      numeric(13,2) DEFAULT 0,
    HUKIN10S     numeric(13,2) DEFAULT 0,
    HTDATE       integer DEFAULT 0,
    SMDATE       integer DEFAULT 0,
    MEMO         varchar(200),
    NBRITU       integer DEFAULT 0,
    HMINSUU      integer DEFAULT 0,
    HMAXSUU      integer DEFAULT 0,
    GAZOU        varchar(200),
    HINBAN_N     integer DEFAULT 0,
    COLOR_N      integer DEFAULT 0,
    HKOSU        integer DEFAULT 0,
    HCDATE       integer DEFAULT 0,
    BHDATE       integer DEFAULT 0,
    MENKUBN      integer DEFAULT 0,
    FPOINT       integer DEFAULT 0,
    BUDUMI_P     numeric(13,2) DEFAULT 0,
    BUDUMI_PKIN  numeric(13,2) DEFAULT 0,
    BUDUMI_PKIN1 numeric(13,2) DEFAULT 0,
    BUDUMI_PKIN2 numeric(13,2) DEFAULT 0,
    BUDUMI_TPKIN numeric(13,2) DEFAULT 0,
    BUDUMI_KIN   integer DEFAULT 0,
    BUDUMI_FLG   integer DEFAULT 0,
    SDKIN        numeric(13,2) DEFAULT 0,
    SDKINS       numeric(13,2) DEFAULT 0,
    SDKIN1       numeric(13,2) DEFAULT 0,
    SDKINS1      numeric(13,2) DEFAULT 0,
    SDKIN2       numeric(13,2) DEFAULT 0,
    SDKINS2      numeric(13,2) DEFAULT 0,
    TSDKIN       numeric(13,2) DEFAULT 0,
    TSDKINS      numeric(13,2) DEFAULT 0,
    SETDATE      integer DEFAULT 0,
    HENDATE      integer DEFAULT 0,
    DELDATE      integer DEFAULT 0,
    KOSDATE      integer DEFAULT 0,
    KOSTIME      integer DEFAULT 0,
    TNMTNO       integer DEFAULT 0,
    PGMID        varchar(200),
    PRIMARY KEY (KAISYA, TENPO, CD)
);

-- Per-store copy of SYOHN rows.
CREATE TABLE IF NOT EXISTS SSYOHN (LIKE SYOHN INCLUDING ALL);

-- Part numbers (per maker).
CREATE TABLE IF NOT EXISTS HINBAN (
    KAISYA       integer NOT NULL,
    MAKER        integer NOT NULL,
    HINBAN       varchar(30) NOT NULL,
    NM           varchar(200),
    KISETU       integer DEFAULT 0,
    UKIN         numeric(13,2) DEFAULT 0,
    ITAK         integer DEFAULT 0,
    SETDATE      integer DEFAULT 0,
    HENDATE      integer DEFAULT 0,
    KOSDATE      integer DEFAULT 0,
    KOSTIME      integer DEFAULT 0,
    TNMTNO       integer DEFAULT 0,
    PGMID        varchar(20),
    PRIMARY KEY (KAISYA, MAKER, HINBAN)
);

-- Masters: BUMON, TAXMF, TENPO, MAKER, CLASS, SIIRE, TANTO, SNAME, SYSTM; sequence SYOHNSEQ_888.
CREATE TABLE IF NOT EXISTS BUMON (
    KAISYA       integer NOT NULL,
    CD           integer NOT NULL,
    NM           varchar(200),
    URITAX       integer DEFAULT 0,
    SIRTAX       integer DEFAULT 0,
    PBAISU       integer DEFAULT 0,
    TAXNO        integer DEFAULT 0,
    BUDUMIP      numeric(13,2) DEFAULT 0,
    BUDUMIKIN    numeric(13,2) DEFAULT 0,
    PRIMARY KEY (KAISYA, CD)
);

CREATE TABLE IF NOT EXISTS TAXMF (
    KAISYA       integer NOT NULL,
    CD           integer NOT NULL,
    RITU1        integer DEFAULT 0,
    ZDATE        integer DEFAULT 0,
    RITU2        integer DEFAULT 0,
    PRIMARY KEY (KAISYA, CD)
);

CREATE TABLE IF NOT EXISTS TENPO (
    KAISYA       integer NOT NULL,
    CD           integer NOT NULL,
    NM           varchar(200),
    PRIMARY KEY (KAISYA, CD)
);

CREATE TABLE IF NOT EXISTS MAKER (LIKE TENPO INCLUDING ALL);
CREATE TABLE IF NOT EXISTS CLASS (LIKE TENPO INCLUDING ALL);
CREATE TABLE IF NOT EXISTS SIIRE (LIKE TENPO INCLUDING ALL);

CREATE TABLE IF NOT EXISTS TANTO (
    KAISYA       integer NOT NULL,
    CD           bigint NOT NULL,
    NM           varchar(200),
    LEVEL        integer DEFAULT 0,
    PASSWORD     integer DEFAULT 0,
    PRIMARY KEY (KAISYA, CD)
);

CREATE TABLE IF NOT EXISTS SNAME (
    KAISYA       integer NOT NULL,
    MAIN         integer NOT NULL,
    SUB          integer NOT NULL,
    NM           varchar(200),
    VALUE1       numeric(13,2) DEFAULT 0,
    VALUE2       numeric(13,2) DEFAULT 0,
    PRIMARY KEY (KAISYA, MAIN, SUB)
);

CREATE TABLE IF NOT EXISTS SYSTM (
    KAISYA       integer PRIMARY KEY,
    HASU         integer DEFAULT 0
);

CREATE SEQUENCE IF NOT EXISTS SYOHNSEQ_888 START 1;

-- Batch writer gobjSyohn配列: SYOHN_H, SYOHNPR, LASTSIIRE, TANAKAN.
-- Order info (one row per company, store and code).
CREATE TABLE IF NOT EXISTS SYOHN_H (
    KAISYA       integer NOT NULL,
    TENPO        integer NOT NULL,
    CD           bigint NOT NULL,
    HKUBN        integer DEFAULT 0,
    HATEN        integer DEFAULT 0,
    HALOT        numeric(13,2) DEFAULT 0,
    TZAIKO       numeric(13,2) DEFAULT 0,
    ZHADATE      integer DEFAULT 0,
    HATDATE      integer DEFAULT 0,
    SETDATE      integer DEFAULT 0,
    HENDATE      integer DEFAULT 0,
    KOSDATE      integer DEFAULT 0,
    KOSTIME      integer DEFAULT 0,
    TNMTNO       integer DEFAULT 0,
    PGMID        varchar(20),
    PRIMARY KEY (KAISYA, TENPO, CD)
);

-- Product change history: the PR fields, then the SYOHN row as written.
CREATE TABLE IF NOT EXISTS SYOHNPR (
    PR_MODE      integer DEFAULT 0,
    PR_TNMTNO    integer DEFAULT 0,
    PR_TANTO     bigint DEFAULT 0,
    PR_PGMID     varchar(20),
    PR_DATE      integer DEFAULT 0,
    PR_TIME      integer DEFAULT 0,
    LIKE SYOHN INCLUDING DEFAULTS
);

-- Last purchase (one row per company, store and code).
CREATE TABLE IF NOT EXISTS LASTSIIRE (
    KAISYA       integer NOT NULL,
    TENPO        integer NOT NULL,
    CD           bigint NOT NULL,
    DATE         integer DEFAULT 0,
    SIIRE        integer DEFAULT 0,
    UKINS        numeric(13,2) DEFAULT 0,
    UKIN         numeric(13,2) DEFAULT 0,
    DKINS        numeric(13,2) DEFAULT 0,
    DKIN         numeric(13,2) DEFAULT 0,
    KOSDATE      integer DEFAULT 0,
    KOSTIME      integer DEFAULT 0,
    TNMTNO       integer DEFAULT 0,
    PGMID        varchar(20),
    PRIMARY KEY (KAISYA, TENPO, CD)
);

-- Work rows: the (store, code) pairs one terminal is importing.
CREATE TABLE IF NOT EXISTS TANAKAN (
    KAISYA       integer NOT NULL,
    TENPO        integer NOT NULL,
    TNMTNO       integer NOT NULL,
    TTENPO       integer DEFAULT 0,
    TBUMON       integer DEFAULT 0,
    TJAN         bigint DEFAULT 0,
    TYOU         integer DEFAULT 0,
    TANA         integer DEFAULT 0
);
