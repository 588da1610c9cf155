-- Stands in for the MySQL servers: the message board (smf2), licensing (alderiapc), ETA access (access) and apcupdate.
DROP DATABASE IF EXISTS smf2;
CREATE DATABASE smf2 CHARACTER SET utf8mb4;
CREATE TABLE smf2.smf_boards (
  id_board smallint unsigned NOT NULL AUTO_INCREMENT, name varchar(255) NOT NULL DEFAULT '',
  id_last_msg int unsigned NOT NULL DEFAULT 0, id_msg_updated int unsigned NOT NULL DEFAULT 0,
  num_topics mediumint unsigned NOT NULL DEFAULT 0, num_posts mediumint unsigned NOT NULL DEFAULT 0,
  PRIMARY KEY (id_board));
CREATE TABLE smf2.smf_topics (
  id_topic mediumint unsigned NOT NULL AUTO_INCREMENT, id_board smallint unsigned NOT NULL DEFAULT 0,
  id_first_msg int unsigned NOT NULL DEFAULT 0, id_last_msg int unsigned NOT NULL DEFAULT 0,
  id_member_started mediumint unsigned NOT NULL DEFAULT 0, id_member_updated mediumint unsigned NOT NULL DEFAULT 0,
  approved tinyint NOT NULL DEFAULT 1, PRIMARY KEY (id_topic));
CREATE TABLE smf2.smf_messages (
  id_msg int unsigned NOT NULL AUTO_INCREMENT, id_topic mediumint unsigned NOT NULL DEFAULT 0,
  id_board smallint unsigned NOT NULL DEFAULT 0, poster_time int unsigned NOT NULL DEFAULT 0,
  id_member mediumint unsigned NOT NULL DEFAULT 0, id_msg_modified int unsigned NOT NULL DEFAULT 0,
  subject varchar(255) NOT NULL DEFAULT '', poster_name varchar(255) NOT NULL DEFAULT '',
  poster_email varchar(255) NOT NULL DEFAULT '', poster_ip varchar(255) NOT NULL DEFAULT '',
  smileys_enabled tinyint NOT NULL DEFAULT 1, modified_time int unsigned NOT NULL DEFAULT 0,
  modified_name varchar(255) NOT NULL DEFAULT '', body text NOT NULL, icon varchar(16) NOT NULL DEFAULT 'xx',
  approved tinyint NOT NULL DEFAULT 1, PRIMARY KEY (id_msg));
INSERT INTO smf2.smf_boards (id_board, name) VALUES
  (1, 'General'), (12, 'General Ledger'), (15, 'Grain Accounting'), (18, 'Energy Dispatch'), (87, 'Staff'), (88, 'Archive');
INSERT INTO smf2.smf_topics (id_topic, id_board, id_first_msg, id_last_msg) VALUES (1, 1, 1, 2), (2, 87, 3, 3);
INSERT INTO smf2.smf_messages (id_msg, id_topic, id_board, subject, poster_name, body) VALUES
  (1, 1, 1, 'Welcome', 'admin', 'Welcome to the support board.'), (2, 1, 1, 'Re: Welcome', 'admin', 'Thanks.'),
  (3, 2, 87, 'Staff notes', 'admin', 'Notes for staff.');
UPDATE smf2.smf_boards SET id_last_msg = 2, id_msg_updated = 2, num_topics = 1, num_posts = 2 WHERE id_board = 1;
UPDATE smf2.smf_boards SET id_last_msg = 3, id_msg_updated = 3, num_topics = 1, num_posts = 1 WHERE id_board = 87;

-- Licensing: program_access is always empty, so every key is refused.
DROP DATABASE IF EXISTS alderiapc;
CREATE DATABASE alderiapc;
CREATE TABLE alderiapc.program_access (
  pa_key varchar(64) NOT NULL, pa_package varchar(20) NOT NULL, pa_company varchar(100) NOT NULL,
  pa_max int NOT NULL DEFAULT 0, pa_count int NOT NULL DEFAULT 0, PRIMARY KEY (pa_key));

DROP DATABASE IF EXISTS access;
CREATE DATABASE access;
CREATE TABLE access.user_access (
  ua_database varchar(30) NOT NULL, ua_status tinyint(1) NOT NULL DEFAULT 0, ua_password varchar(50) NOT NULL,
  PRIMARY KEY (ua_database));
INSERT INTO access.user_access VALUES ('ETA_GGC', 0, 'eta-ggc-pw');

-- apcupdate: the updater builds a connection to it but never opens it.
DROP DATABASE IF EXISTS apcupdate;
CREATE DATABASE apcupdate;
