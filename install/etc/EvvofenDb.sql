-- Schema of EvvofenDb.mdb (a SQLite file here, in place of the Access database), with its first rows.
CREATE TABLE qTypes (
  type_id    INT NOT NULL PRIMARY KEY,
  type_text  VARCHAR(15) COLLATE NOCASE,
  type_order SMALLINT
);
CREATE TABLE qFileExt (
  ext_id   INTEGER PRIMARY KEY AUTOINCREMENT,
  ext_ext  VARCHAR(5) COLLATE NOCASE,
  ext_icon TEXT,
  type_id  INT,
  ext_mime VARCHAR(50)
);
CREATE TABLE qFiles (
  file_id       INTEGER PRIMARY KEY AUTOINCREMENT,
  file_name     VARCHAR(255) COLLATE NOCASE,
  type_id       INT,
  file_status   SMALLINT DEFAULT 0,
  file_selected BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  file_move     BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  file_download BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  file_title    VARCHAR(100) COLLATE NOCASE,
  file_short    VARCHAR(255) COLLATE NOCASE,
  file_tags     VARCHAR(255) COLLATE NOCASE,
  file_path     VARCHAR(255) COLLATE NOCASE,
  file_width    INT,
  file_height   INT,
  file_crDate   DATETIME DEFAULT (datetime('now','localtime')),
  file_upDate   DATETIME,
  file_size     INT,
  file_target   VARCHAR(255) COLLATE NOCASE,
  file_isstream BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  file_upDated  BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  file_duration VARCHAR(8),
  file_key      INT,
  file_tn       VARCHAR(255) COLLATE NOCASE,
  file_audio    BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);
CREATE TABLE qCats (
  cat_id                INTEGER PRIMARY KEY AUTOINCREMENT,
  cat_title             VARCHAR(100) COLLATE NOCASE,
  cat_short             VARCHAR(255),
  cat_tags              VARCHAR(255),
  cat_crDate            DATETIME DEFAULT (datetime('now','localtime')),
  cat_upDate            DATETIME DEFAULT (datetime('now','localtime')),
  cat_protected         BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  cat_question          VARCHAR(100),
  cat_answer            VARCHAR(20),
  cat_audioInImage      BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  cat_audioInOther      BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  cat_autoPlayViewer    BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  cat_upDated           BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  cat_IsOnLine          BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  cat_voiceInImage      BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  cat_qSearch           BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  cat_qSearchCategories INT DEFAULT 0
);
CREATE TABLE qCatFiles (
  cfiles_id    INTEGER PRIMARY KEY AUTOINCREMENT,
  cat_id       INT,
  file_id      INT,
  cfiles_order INT
);
CREATE TABLE qSkins (
  skin_id                       INTEGER PRIMARY KEY AUTOINCREMENT,
  skin_default                  BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  skin_spBodyBackGroundColor    VARCHAR(25) DEFAULT '#EDEDED',
  skin_spContentBackGroundColor VARCHAR(25) DEFAULT '#FFFFFF',
  skin_spAlbumBackGroundColor   VARCHAR(25) DEFAULT '#D6D6D6',
  skin_spBodyTextFontColor      VARCHAR(25) DEFAULT '#000000',
  skin_spTextFontColor          VARCHAR(25) DEFAULT '#000011',
  skin_spTitleFontColor         VARCHAR(25) DEFAULT '#026EB7',
  skin_spLinkFontColor          VARCHAR(25) DEFAULT '#356498',
  skin_spTopLogo                BIT NOT NULL ON CONFLICT REPLACE DEFAULT 1,
  skin_spTopLogoFile            TEXT DEFAULT 'http://www.skinhost.example/skins/default/images/photo-top.jpg',
  skin_spBottomPhoto            BIT NOT NULL ON CONFLICT REPLACE DEFAULT 1,
  skin_spBottomPhotoFile        TEXT DEFAULT 'http://www.skinhost.example/skins/default/images/photo-bottom.jpg',
  skin_style                    INT DEFAULT 1,
  skin_order                    INT DEFAULT 1,
  skiin_text                    VARCHAR(50) COLLATE NOCASE DEFAULT 'New Evvofen Skin'
);
CREATE TABLE qMessages (
  mess_id      INTEGER PRIMARY KEY AUTOINCREMENT,
  mess_to      TEXT,
  mess_cc      TEXT,
  mess_bcc     TEXT,
  mess_subject TEXT,
  mess_date    DATETIME,
  cat_id       INT,
  mess_body    TEXT,
  mess_skinId  INT
);
CREATE TABLE qContacts (
  con_id    INTEGER PRIMARY KEY AUTOINCREMENT,
  con_email VARCHAR(50) COLLATE NOCASE,
  con_name  VARCHAR(50) COLLATE NOCASE
);
CREATE TABLE qLists (
  list_id   INTEGER PRIMARY KEY AUTOINCREMENT,
  list_name VARCHAR(50)
);
CREATE TABLE qContactList (
  clist_id INTEGER PRIMARY KEY AUTOINCREMENT,
  list_id  INT,
  con_id   INT
);
CREATE TABLE qAdmin (
  admin_id INT NOT NULL PRIMARY KEY,
  admin_key VARCHAR(10), admin_email VARCHAR(50), admin_password VARCHAR(10), admin_ip VARCHAR(23),
  admin_port INT, admin_smtp VARCHAR(50), admin_state SMALLINT, admin_name VARCHAR(30), admin_firstname VARCHAR(50),
  admin_country VARCHAR(2), admin_lastskin INT, admin_localIp VARCHAR(23), admin_userEmail VARCHAR(50),
  admin_skypeName VARCHAR(25), admin_skype BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0, admin_smtpAuth BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  admin_smtpUserName VARCHAR(50), admin_smtpUserPw VARCHAR(20), admin_smtpPort SMALLINT, admin_smtpSsl BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  admin_company VARCHAR(50), admin_language VARCHAR(3), admin_ftpUrl VARCHAR(255), admin_ftpLogin VARCHAR(50), admin_ftpPw VARCHAR(20),
  admin_pubA1 TEXT, admin_pubA2 TEXT, admin_pubA3 TEXT,
  admin_pubA1S BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0, admin_pubA2S BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0, admin_pubA3S BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  admin_pubB1 TEXT, admin_pubB2 TEXT, admin_pubB3 TEXT,
  admin_pubB1S BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0, admin_pubB2S BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0, admin_pubB3S BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  admin_pubI1 TEXT, admin_pubI2 TEXT, admin_pubI3 TEXT,
  admin_pubI1S BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0, admin_pubI2S BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0, admin_pubI3S BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  admin_pubO1 TEXT, admin_pubO2 TEXT, admin_pubO3 TEXT,
  admin_pubO1S BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0, admin_pubO2S BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0, admin_pubO3S BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  admin_pubV1 TEXT, admin_pubV2 TEXT, admin_pubV3 TEXT,
  admin_pubV1S BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0, admin_pubV2S BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0, admin_pubV3S BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  admin_flvServer VARCHAR(255), admin_flvServerFtp VARCHAR(255), admin_flvServerFtpLogin VARCHAR(50), admin_flvServerFtpPw VARCHAR(20),
  admin_captureAudioIndex SMALLINT, admin_captureVideoIndex SMALLINT,
  admin_ftpLink VARCHAR(255) NOT NULL DEFAULT '', admin_ftpFolder VARCHAR(50) NOT NULL DEFAULT '',
  admin_ftpPort INT NOT NULL DEFAULT 21, admin_ftpPassiveMode BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);
CREATE VIEW qCatList AS
  SELECT qCatFiles.cfiles_id AS cfiles_id, qCatFiles.cat_id AS cat_id, qCatFiles.file_id AS file_id,
         qFiles.file_title AS file_title, qFiles.type_id AS type_id, qFiles.file_short AS file_short,
         qFiles.file_tags AS file_tags, qFiles.file_selected AS file_selected, qFiles.file_name AS file_name,
         qFiles.file_target AS file_target, qTypes.type_text AS type_text, qFiles.file_download AS file_download,
         qFiles.file_width AS file_width, qFiles.file_height AS file_height, qFiles.file_size AS file_size,
         qFiles.file_isstream AS file_isstream, qFiles.file_duration AS file_duration,
         qCatFiles.cfiles_order AS cfiles_order, qFiles.file_tn AS file_tn
  FROM (qCatFiles INNER JOIN qFiles ON qCatFiles.file_id = qFiles.file_id)
       LEFT JOIN qTypes ON qFiles.type_id = qTypes.type_id;
CREATE TRIGGER qCatList_update INSTEAD OF UPDATE OF cfiles_order ON qCatList
BEGIN
  UPDATE qCatFiles SET cfiles_order = NEW.cfiles_order WHERE cfiles_id = OLD.cfiles_id;
END;
CREATE VIEW qFilesSelected AS
  SELECT qFiles.file_name AS file_name, qFiles.file_title AS file_title, qTypes.type_text AS type_text
  FROM qFiles LEFT JOIN qTypes ON qFiles.type_id = qTypes.type_id
  WHERE qFiles.file_selected = 1;
-- first-start rows
INSERT INTO qTypes VALUES (1,'Video',1),(2,'Audio',2),(3,'Image',3),(4,'Other',4);
INSERT INTO qFileExt (ext_ext, ext_icon, type_id, ext_mime) VALUES
  ('avi','icon_unknown_video.gif',1,'video/avi'), ('mpg','icon_unknown_video.gif',1,'video/mpeg'),
  ('mpeg','icon_unknown_video.gif',1,'video/mpeg'), ('mov','icon_unknown_video.gif',1,'video/quicktime'),
  ('wmv','icon_unknown_video.gif',1,'video/x-ms-wmv'), ('mp4','icon_unknown_video.gif',1,'video/mp4'),
  ('flv','icon_unknown_video.gif',1,'video/flash'), ('3gp','icon_unknown_video.gif',1,'video/3gpp'),
  ('mp3','icon_unknown_audio.gif',2,'audio/mpeg'), ('wav','icon_unknown_audio.gif',2,'audio/x-wav'),
  ('wma','icon_unknown_audio.gif',2,'audio/x-ms-wma'), ('aif','icon_unknown_audio.gif',2,'audio/aiff'),
  ('au','icon_unknown_audio.gif',2,'audio/au'), ('ogg','icon_unknown_audio.gif',2,'audio/ogg'),
  ('jpg','icon_unknown_image.gif',3,'image/jpeg'), ('jpeg','icon_unknown_image.gif',3,'image/jpeg'),
  ('gif','icon_unknown_image.gif',3,'image/gif'), ('png','icon_unknown_image.gif',3,'image/png'),
  ('bmp','icon_unknown_image.gif',3,'image/bmp'),
  ('doc','icon_unknown_office.gif',4,'application/msword'), ('xls','icon_unknown_office.gif',4,'application/vnd.ms-excel'),
  ('ppt','icon_unknown_office.gif',4,'application/vnd.ms-powerpoint'), ('pdf','icon_unknown_office.gif',4,'application/pdf'),
  ('txt','icon_unknown_office.gif',4,'text/plain'), ('rtf','icon_unknown_office.gif',4,'application/rtf'),
  ('zip','icon_unknown_office.gif',4,'application/zip');
INSERT INTO qAdmin (admin_id, admin_key, admin_email, admin_password, admin_ip, admin_port, admin_smtp, admin_state, admin_name,
  admin_firstname, admin_country, admin_lastskin, admin_localIp, admin_userEmail, admin_skypeName, admin_smtpUserName,
  admin_smtpUserPw, admin_smtpPort, admin_company, admin_language, admin_ftpUrl, admin_ftpLogin, admin_ftpPw,
  admin_flvServer, admin_flvServerFtp, admin_flvServerFtpLogin, admin_flvServerFtpPw, admin_captureAudioIndex, admin_captureVideoIndex)
  VALUES (0, NULL, '', '', '', 0, '', 0, '', '', '', 1, '', '', '', '', '', 0, '', '', '', '', '', '', '', '', '', 0, 0);
INSERT INTO qSkins (skin_id, skin_default, skiin_text) VALUES (1, 1, 'Evvofen');
