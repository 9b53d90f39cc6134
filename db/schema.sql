-- Tables that the two settings screens and the common library read and write.

-- 出荷元情報ステージング: one live row (del_kbn = '0') per member, PC and login user.
CREATE TABLE IF NOT EXISTS T070PodStg (
    com_member_id         varchar(20)  NOT NULL,
    com_pc_id             varchar(20)  NOT NULL,
    login_group_id        varchar(20),
    login_user_id         varchar(20)  NOT NULL,
    tax_kbn               varchar(1),
    tax_calc_kbn          varchar(1),
    tax_rate_kbn          varchar(2),
    daibiki_sokin_kbn     varchar(1),
    kanyusya_nm           varchar(100),
    furikae_account1      varchar(5),
    furikae_account2      varchar(1),
    furikae_account3      varchar(7),
    sogo_account1         varchar(5),
    sogo_account2         varchar(1),
    sogo_account3         varchar(8),
    kanyusha_kn1          varchar(15),
    kanyusha_kn2          varchar(15),
    sokin_kbn             varchar(1),
    kinyukikan_cd         varchar(4),
    kinyukikan_nm         varchar(40),
    shiten_cd             varchar(3),
    shiten_nm             varchar(40),
    kinyukikan_sbt        varchar(2),
    bank_account_sbt      varchar(2),
    bank_account          varchar(7),
    matome_use            varchar(1),
    matome_tax_kbn        varchar(1),
    matome_tax_calc_kbn   varchar(1),
    hasso_kbn             varchar(1),
    cal_zip               varchar(7),
    shop_nm               varchar(50),
    unchin_print_kbn      varchar(1),
    nouhin_kbn            varchar(1),
    specal_unchin_kbn     varchar(1),
    customer_no           varchar(32),
    accept_no             varchar(10),
    accept_name           varchar(40),
    another_shop_kbn      varchar(1),
    another_shop_nm       varchar(40),
    del_kbn               varchar(1)   NOT NULL DEFAULT '0',
    toroku_ymd            timestamp,
    koshin_ymd            timestamp,
    koshin_login_group_id varchar(20),
    koshin_login_user_id  varchar(20)
);
CREATE UNIQUE INDEX IF NOT EXISTS T070PodStg_live ON T070PodStg (com_member_id, com_pc_id, login_user_id) WHERE del_kbn = '0';

-- 区分マスタ
CREATE TABLE IF NOT EXISTS T070CodMst (
    kbn_name      varchar(40)  NOT NULL,
    code_no       varchar(10)  NOT NULL,
    code_nm       varchar(100),
    code_ryaku_nm varchar(40),
    sort_no       integer      NOT NULL DEFAULT 0,
    del_kbn       varchar(1)   NOT NULL DEFAULT '0',
    PRIMARY KEY (kbn_name, code_no)
);

-- 設定マスタ (setting code 68: CONSTANT01 is the standard print number)
CREATE TABLE IF NOT EXISTS T070SigStgMst (
    sig_stg_cd varchar(10) NOT NULL,
    seq_no     integer     NOT NULL DEFAULT 1,
    constant01 varchar(100),
    del_kbn    varchar(1)  NOT NULL DEFAULT '0',
    PRIMARY KEY (sig_stg_cd, seq_no)
);

-- 会員のゆうメール商品辞書
CREATE TABLE IF NOT EXISTS T070MemberFarPdtDic (
    com_member_id      varchar(20) NOT NULL,
    com_pc_id          varchar(20) NOT NULL,
    login_user_id      varchar(20) NOT NULL,
    fpd_kamotsu_sho_cd varchar(5)  NOT NULL,
    fpd_ent_cod        varchar(20),
    fpd_bes_cod        varchar(20),
    fpd_dep001_cod     varchar(20),
    fpd_dep002_cod     varchar(20),
    del_kbn            varchar(1)  NOT NULL DEFAULT '0'
);

-- 郵便分類・貨物商品の変換
CREATE TABLE IF NOT EXISTS T070ConvrnPslClaCgoPdt (
    label_print_shohin_cd varchar(5) NOT NULL,
    yuubin_bunrui_cd      varchar(3) NOT NULL,
    yubin_sbt             varchar(1) NOT NULL,
    PRIMARY KEY (label_print_shohin_cd, yuubin_bunrui_cd, yubin_sbt)
);

-- 郵便番号一覧
CREATE TABLE IF NOT EXISTS T021PostalCodeList (
    psl_num varchar(7) PRIMARY KEY
);

-- ユーザーの代引シート設定 (standard_state '2': bundling allowed)
CREATE TABLE IF NOT EXISTS T070DaibikiSheetStg (
    com_member_id  varchar(20) NOT NULL,
    com_pc_id      varchar(20) NOT NULL,
    login_group_id varchar(20) NOT NULL,
    login_user_id  varchar(20) NOT NULL,
    yubin_sbt      varchar(1)  NOT NULL,
    daibiki_sbt    varchar(1)  NOT NULL,
    print_no       varchar(10) NOT NULL DEFAULT '',
    sheet_no       integer     NOT NULL DEFAULT 1,
    standard_state varchar(1),
    del_kbn        varchar(1)  NOT NULL DEFAULT '0'
);
