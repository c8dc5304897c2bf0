/*
  DBRPS.FDB - schema of RPS Eletronico, database version 11.

  Firebird 3 DDL. Run with isql-fb -q -i after the CREATE DATABASE
  statement, which must give DEFAULT CHARACTER SET WIN1252 (dialect 3).
  This file holds no CREATE DATABASE, CONNECT or SET SQL DIALECT.

  Column order matters for TBCRB and TBTMD: the program reads them with
  SELECT * and then by position.

  TBATI (service activities and their rates) is supplied by the city and
  is created empty here. The program adds no rows to it.
*/

/* Schema version: FrmLogin reads NroVrs into an Integer? and the
   executable expects 11. */
CREATE TABLE TBVRS (
    NroVrs          INTEGER NOT NULL
);

/* Contribuinte (the company issuing the RPS). Read by position:
   0 CodCadBic ... 11 PswCrb, then CodAtiPrc and IMAGEM by name. */
CREATE TABLE TBCRB (
    CodCadBic       CHAR(15) NOT NULL,
    IncEstCrb       VARCHAR(15),
    RzaSocialCrb    VARCHAR(100),
    TipDocCrb       SMALLINT,
    NumDocCrb       VARCHAR(14),
    NomCidCrb       VARCHAR(100),
    CodEstCrb       VARCHAR(2),
    NomEndCrb       VARCHAR(100),
    NomBaiCrb       VARCHAR(100),
    CepCrb          INTEGER,
    EmlCrb          VARCHAR(100),
    PswCrb          VARCHAR(8),
    CodAtiPrc       INTEGER,
    IMAGEM          BLOB SUB_TYPE 0 SEGMENT SIZE 80,
    CONSTRAINT PK_TBCRB PRIMARY KEY (CodCadBic)
);

CREATE INDEX IX_TBCRB_NUMDOCCRB ON TBCRB (NumDocCrb);

/* Users of a company other than the built-in Admin. */
CREATE TABLE TbUsr (
    CodCadBic       CHAR(15) NOT NULL,
    CodUsr          VARCHAR(10) NOT NULL,
    NomUsr          VARCHAR(50),
    PwdUsr          VARCHAR(8),
    SitUsr          CHAR(1),
    CONSTRAINT PK_TBUSR PRIMARY KEY (CodCadBic, CodUsr)
);

/* Tomador (service customer). Read by position:
   0 CodCadBic ... 12 TlfTmd. */
CREATE TABLE TBTMD (
    CodCadBic       CHAR(15) NOT NULL,
    NumDocTmd       VARCHAR(20) NOT NULL,
    NomTmd          VARCHAR(100),
    TipDocTmd       SMALLINT,
    DesEndTmd       VARCHAR(100),
    NomCidTmd       VARCHAR(60),
    CodEstTmd       VARCHAR(2),
    NomBaiTmd       VARCHAR(60),
    CepTmd          INTEGER,
    EmlTmd          VARCHAR(150),
    InsMunTmd       VARCHAR(20),
    InsEstTmd       VARCHAR(20),
    TlfTmd          CHAR(10),
    CONSTRAINT PK_TBTMD PRIMARY KEY (CodCadBic, NumDocTmd)
);

CREATE INDEX IX_TBTMD_NOMTMD ON TBTMD (CodCadBic, NomTmd);

/* Federal withholding rates (percent) and default tax regime per company. */
CREATE TABLE TbCfg (
    CodCadBic       CHAR(15) NOT NULL,
    AlqPIS          NUMERIC(7,4),
    AlqCOFINS       NUMERIC(7,4),
    AlqIR           NUMERIC(7,4),
    AlqCSLL         NUMERIC(7,4),
    AlqINSS         NUMERIC(7,4),
    FrmTbc          SMALLINT,
    CONSTRAINT PK_TBCFG PRIMARY KEY (CodCadBic)
);

/* Service activities (supplied by the city, no rows here). AlqAti is the
   ISS rate in percent. */
CREATE TABLE TBATI (
    CodAti          INTEGER NOT NULL,
    AlqAti          NUMERIC(5,2),
    DesAti          VARCHAR(500),
    CONSTRAINT PK_TBATI PRIMARY KEY (CodAti)
);

/* RPS header. TipRec is the column the version 11 upgrade adds
   (ALTER TABLE TBMOVRPS ADD TipRec SMALLINT), so it is last. */
CREATE TABLE TBMOVRPS (
    CodCadBic       CHAR(15) NOT NULL,
    NumDocTmd       VARCHAR(20),
    NumNotRps       INTEGER NOT NULL,
    DatEmsRps       DATE,
    CodAti          INTEGER,
    VlrDed          NUMERIC(15,2),
    FlgCan          SMALLINT,
    DesMotCan       VARCHAR(250),
    DatCan          DATE,
    IssRet          SMALLINT,
    NomTmd          VARCHAR(100),
    TipDocTmd       SMALLINT,
    InsMunTmd       VARCHAR(20),
    InsEstTmd       VARCHAR(20),
    NomCidTmd       VARCHAR(60),
    CodEstTmd       VARCHAR(2),
    DesEndTmd       VARCHAR(100),
    NomBaiTmd       VARCHAR(60),
    CepTmd          INTEGER,
    TlfTmd          CHAR(10),
    EmlTmd          VARCHAR(150),
    PerAlq          NUMERIC(5,2),
    VlrDsc          NUMERIC(15,2),
    DatLan          DATE,
    CodUsrIsr       VARCHAR(10),
    CodUsrAlt       VARCHAR(10),
    Vrs             CHAR(1),
    Obs             VARCHAR(500),
    VlrPIS          NUMERIC(15,2),
    VlrCOFINS       NUMERIC(15,2),
    VlrINSS         NUMERIC(15,2),
    VlrIR           NUMERIC(15,2),
    VlrCSLL         NUMERIC(15,2),
    VlrOtrRtn       NUMERIC(15,2),
    DesOtrRtn       VARCHAR(50),
    TipRec          SMALLINT,
    CONSTRAINT PK_TBMOVRPS PRIMARY KEY (CodCadBic, NumNotRps)
);

CREATE INDEX IX_TBMOVRPS_DATEMSRPS ON TBMOVRPS (CodCadBic, DatEmsRps);

/* RPS items, slots 1 to 20. */
CREATE TABLE TBMOVRPSITE (
    CodCadBic       CHAR(15) NOT NULL,
    NumNotRps       INTEGER NOT NULL,
    NumIte          SMALLINT NOT NULL,
    DesSvc          VARCHAR(100),
    QdeSvc          NUMERIC(9,2),
    VlrUnt          NUMERIC(15,2),
    CONSTRAINT PK_TBMOVRPSITE PRIMARY KEY (CodCadBic, NumNotRps, NumIte)
);

/* Authorised RPS numbers and verification codes imported from the AIDF
   file. FlgSit 0 = free, 1 = used. */
CREATE TABLE TbRpsArz (
    CodCadBic       CHAR(15) NOT NULL,
    NumRPS          INTEGER NOT NULL,
    CodVer          CHAR(10),
    FlgSit          SMALLINT,
    NumNot          INTEGER,
    CONSTRAINT PK_TBRPSARZ PRIMARY KEY (CodCadBic, NumRPS)
);

CREATE INDEX IX_TBRPSARZ_CODVER ON TbRpsArz (CodVer);

/* Transmission returns imported from the RET file. */
CREATE TABLE TbRetRps (
    CodCadBic       CHAR(15) NOT NULL,
    NumRps          INTEGER NOT NULL,
    NumNot          INTEGER,
    CodVer          CHAR(10),
    DatTrs          DATE,
    CONSTRAINT PK_TBRETRPS PRIMARY KEY (CodCadBic, NumRps)
);

INSERT INTO TBVRS (NroVrs) VALUES (11);

COMMIT;
