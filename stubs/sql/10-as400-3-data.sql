-- Stands in for the data on the IBM i: a few customers, products, queues, support users and calls.
USE coadata;

INSERT INTO U4CSTMR (CSCNO, CSCONM, CSFRNM, CSLSNM, CSLKNM, CSPHON, CSFPHN, CSAD1, CSAD2, CSCITY, CSSTAT, CSZIP, CSZIP2,
  CSMILE, CSPORQ, CSDSC1, CSDSC2, CSDSC3, CSDSC4, CSDSC5, CSMEMO, CSCRLM, CSACT) VALUES
 (10001, 'PRAIRIE VALLEY COOP', 'ANNA', 'BERG', 'PRAIRIE', 5551234567, 5551234599, '100 MAIN ST', '', 'FARGO', 'ND', 58102, 0,
  81, 'N', 'CMU', 'A', 'PRAIRIE.EXAMPLE', '', '', 'Month end close on the 5th', 50000, 'A'),
 (10002, 'HILLSIDE GRAIN LLC', 'TOM', 'REED', 'HILLSIDE', 5552223333, 0, '42 ELEVATOR RD', 'SUITE 2', 'AMES', 'IA', 50010, 1234,
  81, 'Y', 'JSM', 'B', 'HILLSIDE.EXAMPLE', 'IASP1', 'HGL', '', 25000, 'A'),
 (10003, 'OLD MILL FEED', 'SAM', 'HOLT', 'OLDMILL', 5556667777, 0, '3 MILL ST', '', 'TOPEKA', 'KS', 66603, 0,
  75, 'N', '', 'C', '', '', '', 'Closed 2023', 0, 'I'),
 (17850, 'GREEN GATE COOPERATIVE', 'LISA', 'PARK', 'GREENGATE', 5554445555, 5554445556, '7 COOP WAY', '', 'SALINA', 'KS', 67401, 0,
  80, 'N', 'MJO', 'G', 'GREENGATE.EXAMPLE', '', '', 'Call the manager before data fixes', 100000, 'A');

INSERT INTO CUSTOMER VALUES ('10001', 'PRAIRIE VALLEY COOP'), ('10002', 'HILLSIDE GRAIN LLC'), ('10003', 'OLD MILL FEED'),
 ('17850', 'GREEN GATE COOPERATIVE');

INSERT INTO U4CSTSL VALUES (10001, 'GRN', 'Y'), (10002, 'GRN', 'Y'), (10003, 'FED', 'Y'), (17850, 'ENG', 'Y');

INSERT INTO CMSCONTACT VALUES
 (10001, 'ANNA BERG', 'MAIN OFFICE', '5551234567', '12', '5551234599', 'anna.berg@prairievalley.example', 'EMAIL', 'Y'),
 (10001, 'RAY COLE', 'SCALE HOUSE', '5551234570', '', '', 'ray.cole@prairievalley.example', 'PHONE', 'N'),
 (10002, 'TOM REED', 'OFFICE', '5552223333', '', '', 'tom.reed@hillsidegrain.example', 'EMAIL', 'Y'),
 (17850, 'LISA PARK', 'DISPATCH', '5554445555', '3', '5554445556', 'lisa.park@greengate.example', 'PHONE', 'Y');

INSERT INTO U4PROSP VALUES (501, 'NORTH FIELD COOP', '9 RIVER RD', '', 'MINOT', 'ND', 58701, 5557778888, 0, 0, '',
 'info@northfield.example', 'AGRONOMY', 0, 'Interested in grain accounting', '', 'JSMITH', 'NORTH FIELD COOP');

INSERT INTO CMSPRODS VALUES ('GL', 'General Ledger', 'SUPPRT', 12, 'U1', ''), ('GRAIN', 'Grain Accounting', 'SUPPRT', 15, 'U5', ''),
 ('ENERGY', 'Energy Dispatch', 'SUPPRT', 18, 'U7', ''), ('QUERY', 'Query Services', 'PROG', 0, '', ''),
 ('LOTUS', 'Lotus Notes', 'SUPPRT', 0, '', 'Y');

INSERT INTO CMSCATS VALUES ('GL', 1, 'Journal entries'), ('GL', 2, 'Financial statements'), ('GRAIN', 1, 'Settlements'),
 ('GRAIN', 2, 'Contracts'), ('ENERGY', 1, 'Dispatch tickets'), ('QUERY', 1, 'Customer queries'), ('QUERY', 2, 'Report writer');

INSERT INTO CMSQNAMES VALUES ('NEWCLS', 'New calls', 'CMSUSER', 'NEW', 'N', ''), ('SUPPRT', 'Support', 'JSMITH', 'SUPPORT', 'S', ''),
 ('PROG', 'Programming', 'MJONES', 'PROGRAM', 'P', ''), ('RLS', 'Release', 'MJONES', 'RELEASE', 'R', ''),
 ('OLDQ', 'Retired queue', '', '', 'S', 'I');

-- TERNUM is the user's 3-character id that calls carry in SCID (SPRDATA.Assigned looks it up).
INSERT INTO CMSSUPID VALUES ('CMSUSER', 'CMU', 'SUP', 'CMU', 'NEWCLS', 'Y', 'Y'), ('JSMITH', 'JSM', 'SUP', 'JSM', 'SUPPRT', 'N', 'Y'),
 ('MJONES', 'MJO', 'PRG', 'MJO', 'PROG', 'N', 'Y'), ('RETIRED', 'RET', 'SUP', 'RET', 'SUPPRT', 'N', 'N');

INSERT INTO CMSCTYPES VALUES ('PR', 'Problem'), ('QU', 'Question'), ('EN', 'Enhancement'), ('IN', 'Installation'), ('TR', 'Training');

INSERT INTO CMSSTATUS VALUES ('RESEARCH', 'Researching'), ('WAITCUST', 'Waiting on customer'), ('CODING', 'In programming'),
 ('TESTING', 'In testing'), ('READY', 'Ready for release');

INSERT INTO CMSEAGV VALUES (10001, 1, 'https://eagv.example/prairievalley', 'pvadmin', 'YOUR_PASSWORD', 'EA');
INSERT INTO CMSSPCL VALUES (17850, 'Call the manager before any data fix', 'Y');
INSERT INTO CMSAUTH VALUES ('10002', 'Only TOM REED may approve program changes');

INSERT INTO UAINIFILE VALUES ('CMS', 'ZendPath', '/www/zendsvr6/htdocs'), ('CMS', 'Version', '8.1');
INSERT INTO U4CONST VALUES ('SUPPORT CENTER');

-- Open receivables dated back from today, so BALANCES shows several buckets.
INSERT INTO U4TRNH SELECT s.c, s.i, YEAR(s.x) * 10000 + MONTH(s.x) * 100 + DAY(s.x), s.a FROM (
  SELECT 10001 c, 7001 i, CURDATE() - INTERVAL 10 DAY x, 1250.00 a
  UNION ALL SELECT 10001, 7002, CURDATE() - INTERVAL 45 DAY, 800.00
  UNION ALL SELECT 10001, 6990, CURDATE() - INTERVAL 100 DAY, 300.00
  UNION ALL SELECT 10001, 6870, CURDATE() - INTERVAL 200 DAY, 75.50
  UNION ALL SELECT 10002, 7003, CURDATE() - INTERVAL 20 DAY, 4200.00
  UNION ALL SELECT 10002, 6801, CURDATE() - INTERVAL 400 DAY, 150.00) s;

INSERT INTO UAPCLIC VALUES (10001, 'PRAIRIE VALLEY COOP', 'prvpcinv2024', 'PCINV', 2, 5, 'Inventory scanners'),
 (17850, 'GREEN GATE COOPERATIVE', NULL, 'PCENERGY', 0, 0, NULL);

-- Calls: 510001-510004 open (P), 510005 closed (C).
INSERT INTO CALLHIST (PRBNBR, CUSNUM, CUSNME, CUSCON, CUSPHN, PHNEXT, MCHTYP, CALTYP, QUEUE, CALINF, CALSTS, PRBSEV, TRKCNT,
  SCID, CHANAM, CHAUID, CHADPT, CHDOPN, CHTOPN, `DATE`, `TIME`, CHMAIL, MAJOR, `CH#EFA`, `CH#EFB`, CHUDF1, CHUDF2, CHUDF3,
  CHUDF4, CHUDF5, CHUDF7, CHUDF9, `CH#EF1`, `CH#EF2`, `CH#EF3`, `CH#EF4`, APRBNR, INTCNT, CHSTRN, CHBRKL, CHRTCC, CUSARA,
  OPTFL1, OPTFL2, RMTOWN) VALUES
 (510001, '10001', 'PRAIRIE VALLEY COOP', 'ANNA BERG', '5551234567', 12, 'GL', 'PR', 'SUPPRT',
  'Trial balance out of balance after month end', 'P', 2, 2, 'JSM', 'JSMITH', 'JSM', 'SUP', 20241210, 91500, 20241216, 140530,
  'Y', 'CP', 0, 0, '', '', 'RESEARCH', '', 'GL20', '', 0, '', '', '', '', '', 0, '', 2, '', 1, '', '', ''),
 (510002, '10002', 'HILLSIDE GRAIN LLC', 'TOM REED', '5552223333', 0, 'GRAIN', 'PR', 'PROG',
  'Settlement report prints the wrong discount', 'P', 3, 3, 'MJO', 'MJONES', 'MJO', 'PRG', 20241212, 103000, 20241217, 112000,
  'N', 'LC', 2024365, 20250110, 'V8R1', 'JSMITH', 'CODING', 'SETTLE', 'GR10', 'GRSETRPT', 0, 'MJONES', 'JSMITH', '', '', '', 2,
  '0', 1, '1', 0, '1', '25', '0'),
 (510003, '17850', 'GREEN GATE COOPERATIVE', 'LISA PARK', '5554445555', 3, 'ENERGY', 'PR', 'NEWCLS',
  'Dispatch tickets not printing', 'P', 1, 1, 'CMU', '', '', '', 20241216, 80211, 20241216, 80211,
  'N', 'CP', 0, 0, '', '', '', '', '', '', 0, '', '', '', '', '', 0, '', 1, '', 0, '', '', ''),
 (510004, '10001', 'PRAIRIE VALLEY COOP', 'ANNA BERG', '5551234567', 12, 'QUERY', 'EN', 'RLS',
  'Add aging columns to the customer query', 'P', 4, 2, 'MJO', 'MJONES', 'MJO', 'PRG', 20241120, 134500, 20241202, 100000,
  'N', 'CP', 0, 0, 'V8R1', '', 'READY', '', '', 'CUSQRY', 20250131, 'MJONES', '', '4512', '509870', '', 0, '1', 1, '0', 0,
  'Q1', '25', '1'),
 (510005, '10002', 'HILLSIDE GRAIN LLC', 'TOM REED', '5552223333', 0, 'GL', 'QU', 'SUPPRT',
  'Password reset for the payables clerk', 'C', 3, 2, 'JSM', 'JSMITH', 'JSM', 'SUP', 20241105, 83000, 20241105, 85000,
  'N', 'LC', 0, 0, '', '', '', '', '', '', 0, '', '', '', '', '', 0, '', 1, '', 0, '', '', '');

INSERT INTO CALLTRACK VALUES
 (510001, 1, 'O', 202412, 10, 91500, 15, 'CMSUSER', 'SUP', 2, 'SUPPRT', '', '10001', 'CMU', ''),
 (510001, 2, 'U', 202412, 16, 140000, 30, 'JSMITH', 'SUP', 2, 'SUPPRT', 'SUPPRT', '10001', 'JSM', ''),
 (510002, 1, 'O', 202412, 12, 103000, 10, 'CMSUSER', 'SUP', 3, 'SUPPRT', '', '10002', 'CMU', ''),
 (510002, 2, 'U', 202412, 13, 90000, 45, 'JSMITH', 'SUP', 3, 'PROG', 'SUPPRT', '10002', 'JSM', ''),
 (510002, 3, 'U', 202412, 17, 112000, 120, 'MJONES', 'PRG', 3, 'PROG', 'PROG', '10002', 'MJO', ''),
 (510003, 1, 'O', 202412, 16, 80211, 5, 'CMSUSER', 'SUP', 1, 'NEWCLS', '', '17850', 'CMU', ''),
 (510004, 1, 'O', 202411, 20, 134500, 20, 'JSMITH', 'SUP', 4, 'PROG', '', '10001', 'JSM', ''),
 (510004, 2, 'U', 202412, 2, 100000, 90, 'MJONES', 'PRG', 4, 'RLS', 'PROG', '10001', 'MJO', ''),
 (510005, 1, 'O', 202411, 5, 83000, 10, 'JSMITH', 'SUP', 3, 'SUPPRT', '', '10002', 'JSM', ''),
 (510005, 2, 'C', 202411, 5, 85000, 5, 'JSMITH', 'SUP', 3, 'SUPPRT', 'SUPPRT', '10002', 'JSM', '');

INSERT INTO CALLCOMMENT VALUES
 (510001, 1, '2024-12-10 09:30:00', 'CMSUSER', 'Customer reports the trial balance is off by 125.00 after month end close.\nAsked for the journal register.'),
 (510001, 2, '2024-12-16 14:05:30', 'JSMITH', 'Found an unposted batch; walking the customer through posting it.'),
 (510002, 1, '2024-12-12 10:40:00', 'CMSUSER', 'Discount on settlement 4411 prints as 0.00.'),
 (510002, 2, '2024-12-13 09:45:00', 'JSMITH', 'Reproduced here. Sent to programming.'),
 (510002, 3, '2024-12-17 11:20:00', 'MJONES', 'Fix in GRSETRPT and settle.php, PTF P24101.'),
 (510003, 1, '2024-12-16 08:07:00', 'CMSUSER', 'Printer shows ready but nothing prints since this morning.'),
 (510004, 1, '2024-11-20 14:05:00', 'JSMITH', 'Customer wants 30/60/90 day columns on the customer query.'),
 (510004, 2, '2024-12-02 10:00:00', 'MJONES', 'Done, waiting for the next release.'),
 (510005, 1, '2024-11-05 08:40:00', 'JSMITH', 'Reset the password and had the clerk sign on.');

INSERT INTO CALLCMNT VALUES (510001, 1, 'Month end close issue - see notes'), (510002, 1, 'Settlement discount, PTF P24101'),
 (510005, 1, 'Password reset');

INSERT INTO CALLHISTTS VALUES (510001, '2024-12-16 14:05:30', 'JSMITH'), (510002, '2024-12-17 11:20:00', 'MJONES'),
 (510003, '2024-12-16 08:07:00', 'CMSUSER'), (510004, '2024-12-02 10:00:00', 'MJONES'), (510005, '2024-11-05 08:50:00', 'JSMITH');

INSERT INTO CMSDOCS (CDCNO, CDSEQ, CDPROB, CDFNAME, CDFILE, CDSIZE, CDTS) VALUES
 (10001, 1, 510001, 'journal_register.txt', 'Journal register, batch 88 unposted\n', 36, '2024-12-16 14:00:00');

INSERT INTO INSTCDTL VALUES (510001, 'os', 'V7R4'), (510001, 'release', 'V8R1'), (510001, 'comment', 'Seen after month end close');
INSERT INTO CMSTSTPLN VALUES (510002, 'tstPlan', '1. Run the settlement report for ticket 4411.\n2. Check the discount column.');
INSERT INTO CMSEVALCLS VALUES (510004, 'Add 30/60/90 day aging to the customer query', 'New columns after the balance', 1, 1, '', 'E', '3', 1);

INSERT INTO MSGBPOST VALUES (510002, 'MJONES', '2024-12-17 11:25:00', 'Settlement report discount fix',
 'The settlement report now prints the correct discount.', 'U5', 'FIX', 'V8.1', '');
INSERT INTO EDGEGA VALUES (1, 2, '', 'Edge maintenance window Saturday 6-8 AM', 'ALL', 'CMSUSER', 0, 20241201, 20991231, '', '', 1, 'U0',
 '2024-12-01 08:00:00');

INSERT INTO UPDATE_SERVER2 VALUES ('http://updates.example/', 'update_user', AES_ENCRYPT('YOUR_PASSWORD', 'YOUR_DECRYPT_KEY'));

USE ptflib;

INSERT INTO PTFOBJ VALUES
 ('P24101', 'UGRAIN', '*BAS', 'V8R1M0', 'GRSETRPT', 'UGRAINPGM', '*PGM', 20241215, 20241216, 'QRPGLESRC',
  'Settlement report discount fix', '', '', 'MJONES', '510002'),
 ('P24101', 'UGRAIN', '*BAS', 'V8R1M0', 'settle.php', '', '*IFS', 20241216, 20241216, '', 'Settlement web page',
  '/www/zendsvr6/htdocs/grain', '/www/zendsvr6/htdocs/grain', 'MJONES', '510002');

INSERT INTO UAIFSTOKEN VALUES ('/www/zendsvr6/htdocs/grain', 'GRAIN'), ('/www/zendsvr6/htdocs/cms', 'CMS');

USE qgpl;

INSERT INTO IFS_ENTRIES VALUES
 ('/www/zendsvr6/htdocs', 'cms', '*DIR', 0), ('/www/zendsvr6/htdocs', 'grain', '*DIR', 0),
 ('/www/zendsvr6/htdocs', 'images', '*DIR', 0), ('/www/zendsvr6/htdocs', 'index.php', '*STMF', 1520),
 ('/www/zendsvr6/htdocs/cms', 'scripts', '*DIR', 0), ('/www/zendsvr6/htdocs/cms', 'upload.php', '*STMF', 2380),
 ('/www/zendsvr6/htdocs/cms', 'updatedb.php', '*STMF', 1975), ('/www/zendsvr6/htdocs/cms/scripts', 'common.js', '*STMF', 4410),
 ('/www/zendsvr6/htdocs/grain', 'settle.php', '*STMF', 6120), ('/www/zendsvr6/htdocs/grain', 'tickets.php', '*STMF', 3300),
 ('/www/zendsvr6/htdocs/images', 'logo.png', '*STMF', 10240);

USE ucmsv8;

INSERT INTO CMSNXTNBR VALUES (510005);
