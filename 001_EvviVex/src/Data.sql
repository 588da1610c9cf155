-- The local database Data.mdf (SQL Server Express) that the typed DataSet "Data" and its table adapters read and write.
-- char wider than 255 (COMNT, catDesc) stands as varchar: MariaDB keeps char to 255.
DROP DATABASE IF EXISTS Data;
CREATE DATABASE Data CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
USE Data;

CREATE TABLE CALLHIST (
  SCID char(10) NOT NULL, QUEUE char(6) NOT NULL, PROBNUM char(7) NOT NULL, ABSTRACT char(68) NOT NULL,
  PRODUCT char(20) NOT NULL, PRBSEV char(4) NOT NULL, CUSNME char(36) NOT NULL, CUSCON char(20) NOT NULL,
  `TIMESTAMP` datetime NULL, CALSTS char(1) NOT NULL, caltyp char(2) NULL, cusphn char(10) NOT NULL,
  phnext char(10) NULL, status char(10) NULL, task char(10) NULL, menuopt char(10) NULL, `release` char(10) NULL,
  prog char(10) NULL, CUSNUM char(11) NOT NULL, CHDOPN datetime NOT NULL, fupind char(1) NOT NULL,
  newcall char(1) NOT NULL, lastupdate char(10) NULL, coder char(10) NULL, tester char(10) NULL, updated char(20) NULL,
  LstUpdt datetime NULL, chmail char(35) NULL, aprbnbr char(7) NULL, ptflist int NULL, PONumber char(20) NULL,
  TargetDate datetime NULL, DueDate datetime NULL, MsgBoard int NULL, Documentation int NULL,
  MsgBoardText char(25) NULL, DocText char(25) NULL, docs char(1) NULL, custType char(2) NULL,
  category decimal(3,0) NULL, msgBoardTopic decimal(10,0) NULL, deliveryDate datetime NULL, openedBy char(10) NULL,
  devQTR char(2) NULL, devyear char(2) NULL, idleTime decimal(8,0) NULL, rework decimal(1,0) NULL,
  originalCall decimal(7,0) NULL, finalTester char(10) NULL, doclist char(1) NULL,
  PRIMARY KEY (PROBNUM));

CREATE TABLE comments (PRBNBR char(10) NOT NULL, COMNT varchar(500) NOT NULL, ccount int NOT NULL, PRIMARY KEY (PRBNBR, ccount));

CREATE TABLE SPRDATA (ID char(10) NOT NULL, dept char(3) NOT NULL, tnum char(3) NOT NULL, priq char(10) NOT NULL, admin char(1) NOT NULL);

CREATE TABLE callcode (caltyp char(2) NOT NULL, caltxt char(50) NOT NULL, description char(55) NULL);

CREATE TABLE products (prodid char(20) NOT NULL, proddesc char(30) NOT NULL, quetyp char(10) NOT NULL, msgboard char(5) NULL,
  PRIMARY KEY (prodid, proddesc));

CREATE TABLE Customer (
  CUSNUM char(11) NOT NULL, CUSLOC char(6) NOT NULL, ENTNUM char(15) NULL, CUSNME char(36) NOT NULL,
  CUSAD1 char(34) NOT NULL, CUSAD2 char(34) NULL, CUSAD3 char(34) NULL, CUSAD4 char(34) NULL, CUSCTY char(34) NOT NULL,
  CUSZP1 char(5) NOT NULL, CUSCON char(20) NOT NULL, CUSEXT int NULL, ADJTIM int NULL, CUSPRD char(20) NULL,
  CMMENT char(58) NULL, CUSST char(3) NULL, OF2TXT char(15) NULL, OF1TXT char(15) NULL, CUSPHN bigint NULL,
  CUSFD1 char(20) NULL, CUSFD2 char(20) NULL, CEMAIL char(35) NULL, CUSFAX char(10) NULL, CSDSC4 char(10) NULL,
  CSMEMO char(50) NULL);

CREATE TABLE CallFiles (PRBNBR char(10) NOT NULL, PRBFILE1 longblob NULL, PRBFILE2 longblob NULL, PRBFILE3 longblob NULL,
  prbfile4 longblob NULL, SEQ int NULL, PRBFILE1P char(50) NULL, PRIMARY KEY (PRBNBR));

CREATE TABLE CallTrack (prbnbr bigint NOT NULL, TRKSTS char(1) NULL, prbsev bigint NOT NULL, trkque char(6) NULL,
  trkpq char(6) NULL, dept char(3) NULL, sprname char(10) NULL, trckcount bigint NULL, trktime char(6) NULL,
  trkdur char(6) NULL, trkdate char(10) NULL);

CREATE TABLE QUEUES (QUEUE char(6) NULL, QUEUETXT char(90) NOT NULL, QUEOWN char(10) NOT NULL, QUEALIAS char(45) NULL,
  QUETYPE char(46) NULL);

CREATE TABLE EmailTypes (em_type char(30) NOT NULL, PRIMARY KEY (em_type));

CREATE TABLE formats (CFNAME char(10) NOT NULL, CFUSER char(10) NOT NULL, CFTYPE char(10) NOT NULL, CFTEXT char(40) NOT NULL,
  CFL01 char(78) NULL, CFL02 char(78) NULL, CFL03 char(78) NULL, CFL04 char(78) NULL, CFL05 char(78) NULL,
  CFL06 char(78) NULL, CFL07 char(78) NULL, CFL08 char(78) NULL, CFL09 char(78) NULL, CFL10 char(78) NULL,
  CFL11 char(78) NULL, CFL12 char(78) NULL, CFL13 char(78) NULL, CFL14 char(78) NULL, CFL15 char(78) NULL,
  CFL16 char(78) NULL, CFL17 char(78) NULL, PRIMARY KEY (CFNAME));

CREATE TABLE PTFOBJ (APTFID char(7) NOT NULL, APTFPROD char(7) NULL, APTFOPT char(4) NULL, APTFOBJ char(50) NOT NULL,
  APTFCALID char(7) NOT NULL, APTFRLS char(6) NOT NULL, APTFLIB char(10) NOT NULL, APTFSRC char(10) NULL,
  APTFTYP char(10) NOT NULL, modified tinyint unsigned NULL, aptfts char(20) NULL, APTFRMDIR char(250) NOT NULL,
  APTFTODIR char(50) NOT NULL, APTFUSRID char(10) NULL,
  PRIMARY KEY (APTFID, APTFOBJ, APTFCALID, APTFRLS, APTFLIB, APTFTYP, APTFRMDIR, APTFTODIR));

CREATE TABLE StatusTypes (Opt char(10) NOT NULL, `text` char(25) NOT NULL, PRIMARY KEY (Opt));

CREATE TABLE customer_contact (CMCNO char(7) NOT NULL, CMCTNM char(23) NOT NULL, CMCTY char(25) NOT NULL,
  CMPHON char(10) NOT NULL, CMEXT char(5) NOT NULL, CMFAX char(10) NOT NULL, CMEADR char(60) NOT NULL,
  CMPMCO char(10) NOT NULL, CMDEFAULT char(1) NOT NULL, PRIMARY KEY (CMCNO, CMCTNM, CMCTY));

CREATE TABLE Customer_Master (CustomerNumber decimal(11,0) NOT NULL, CompanyName char(50) NOT NULL,
  CustomerFName char(35) NOT NULL, CustomerLName char(35) NOT NULL, LookupName char(50) NOT NULL,
  Address char(150) NOT NULL, City char(25) NOT NULL, State char(2) NOT NULL, Phone decimal(10,0) NOT NULL,
  Zip char(10) NOT NULL, FaxNumber decimal(10,0) NOT NULL, Version decimal(18,0) NOT NULL, POReq char(1) NOT NULL,
  SuppID char(10) NULL, DataLib char(1) NULL, ASPSys char(45) NULL, iASP char(10) NULL, csmemo char(50) NULL,
  CustSupID char(10) NULL, PRIMARY KEY (CustomerNumber));

CREATE TABLE Customer_Contact_City (CMCTY char(25) NOT NULL);

CREATE TABLE IFSToken (IFTOKEN char(10) NOT NULL, IFDIR char(250) NOT NULL, PRIMARY KEY (IFTOKEN, IFDIR));

CREATE TABLE Special_Instructions (cmcno decimal(11,0) NOT NULL, cmins char(60) NOT NULL, cmspd char(3) NULL, PRIMARY KEY (cmcno));

CREATE TABLE call_filters (Product char(20) NOT NULL, Selected tinyint unsigned NULL, prodMod int NULL, PRIMARY KEY (Product));

CREATE TABLE cms_notify (cn_queue int NOT NULL, cn_selected tinyint unsigned NULL, PRIMARY KEY (cn_queue));

CREATE TABLE searchfiles (PROBNUM char(10) NOT NULL, scid char(10) NOT NULL, queue char(6) NOT NULL, prbsev char(4) NOT NULL,
  abstract char(68) NOT NULL, product char(20) NOT NULL, cusnme char(36) NOT NULL, cuscon char(20) NOT NULL,
  caltyp char(2) NULL, fupind char(1) NOT NULL, newcall char(1) NOT NULL, chdopn datetime NOT NULL,
  LstUpdt datetime NOT NULL, TargetDate datetime NULL, DueDate datetime NULL, category decimal(5,0) NULL,
  catDesc varchar(500) NULL);

CREATE TABLE cmsauth (cusnum char(11) NOT NULL, cusrest varchar(1500) NULL, PRIMARY KEY (cusnum));

CREATE TABLE Prospects (CPCNO decimal(18,0) NOT NULL, CPNAME char(100) NOT NULL, CPADD1 char(35) NULL, CPADD2 char(35) NULL,
  CPCITY char(35) NULL, CPSTATE char(2) NULL, CPZIP decimal(18,0) NULL, CPPHONE decimal(18,0) NULL,
  CPHPHN decimal(18,0) NULL, CPMPHN decimal(18,0) NULL, CPSPOUSE char(50) NULL, CPEMAIL char(60) NULL,
  CPPEST char(15) NULL, CPPSTEX decimal(18,0) NULL, CPNOTE1 char(150) NULL, CPNOTE2 char(150) NULL,
  CPSLSMN decimal(18,0) NULL, CPCONM char(50) NULL, PRIMARY KEY (CPCNO));

CREATE TABLE cms_categories (CCPROD char(45) NOT NULL, CCMOD decimal(18,0) NOT NULL, CCDESC char(45) NULL, PRIMARY KEY (CCPROD, CCMOD));

CREATE TABLE cmseagv (cmcust decimal(7,0) NOT NULL, cmseq decimal(1,0) NOT NULL, cmelnk char(150) NULL, cmadmn char(50) NULL,
  cmpwd char(50) NULL, cmtype char(2) NULL, PRIMARY KEY (cmcust, cmseq));

CREATE TABLE instance_detail (prbnbr decimal(6,0) NOT NULL, iffield char(100) NOT NULL, ifvalue varchar(6144) NULL,
  PRIMARY KEY (prbnbr, iffield));

CREATE TABLE monCust (monUserID char(10) NOT NULL, custno decimal(11,0) NOT NULL, PRIMARY KEY (monUserID, custno));

CREATE TABLE DBUpdates (db_lastUSuid decimal(18,0) NOT NULL, PRIMARY KEY (db_lastUSuid));
