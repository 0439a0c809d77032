-- Schema of Common/Setting.mdb (SQLite stands in for Jet): one table per persisted typed DataTable.
-- Text compares without case, as in Jet.
CREATE TABLE Security_User (Id INTEGER PRIMARY KEY AUTOINCREMENT, Username TEXT COLLATE NOCASE NOT NULL UNIQUE, Pwd TEXT COLLATE NOCASE, Response TEXT COLLATE NOCASE, Question TEXT COLLATE NOCASE, Name TEXT COLLATE NOCASE);
CREATE TABLE Security_UserPermition (Id INTEGER PRIMARY KEY AUTOINCREMENT, IdUser INTEGER NOT NULL, EntityName TEXT COLLATE NOCASE NOT NULL, EntityDescription TEXT COLLATE NOCASE, IdPermitionType INTEGER NOT NULL, PermitionType TEXT COLLATE NOCASE);
CREATE TABLE Security_UserLog (Id INTEGER PRIMARY KEY AUTOINCREMENT, IdUser INTEGER NOT NULL, LogDate DATETIME NOT NULL, IdLogAction INTEGER NOT NULL, LogAction TEXT COLLATE NOCASE);
CREATE TABLE Settings (SettingsName TEXT COLLATE NOCASE PRIMARY KEY, SettingsValue TEXT COLLATE NOCASE);
CREATE TABLE Feature (Id INTEGER PRIMARY KEY AUTOINCREMENT, Description TEXT COLLATE NOCASE, IdType INTEGER NOT NULL, Type TEXT COLLATE NOCASE);
CREATE TABLE Feature_List_Value (Id INTEGER PRIMARY KEY AUTOINCREMENT, IdFeature INTEGER NOT NULL, ListValue TEXT COLLATE NOCASE);
CREATE TABLE Quick_Bar (Name TEXT COLLATE NOCASE PRIMARY KEY, Description TEXT COLLATE NOCASE);
CREATE TABLE Feature_Entity_Default (IdFeature INTEGER NOT NULL, EntityName TEXT COLLATE NOCASE NOT NULL, IdType INTEGER, FeatureValue TEXT COLLATE NOCASE, PRIMARY KEY (IdFeature, EntityName));
CREATE TABLE Common_WelleVel_Bank (Id INTEGER PRIMARY KEY AUTOINCREMENT, NameComplete TEXT COLLATE NOCASE, AddressComplete TEXT COLLATE NOCASE, Agency TEXT COLLATE NOCASE, Phone TEXT COLLATE NOCASE, Email TEXT COLLATE NOCASE, Web TEXT COLLATE NOCASE, CC TEXT COLLATE NOCASE, ABI TEXT COLLATE NOCASE, CAB TEXT COLLATE NOCASE, CIN TEXT COLLATE NOCASE, EBAN TEXT COLLATE NOCASE, PreviousBalance REAL);
CREATE TABLE CityCode (Code TEXT COLLATE NOCASE PRIMARY KEY, Name TEXT COLLATE NOCASE NOT NULL, Province TEXT COLLATE NOCASE);

INSERT INTO Settings (SettingsName, SettingsValue) VALUES ('CharacterCasing', '0');
INSERT INTO Security_User (Id, Username, Pwd, Response, Question, Name) VALUES (1, 'Admin', 'admin', 'ElsaVan', 'Nome del programma?', 'Amministratore');
INSERT INTO Security_UserPermition (IdUser, EntityName, EntityDescription, IdPermitionType, PermitionType) VALUES (1, 'WelleVel_Security', 'Sicurezza', 1, 'Lettura/Scrittura');
INSERT INTO Security_UserPermition (IdUser, EntityName, EntityDescription, IdPermitionType, PermitionType) VALUES (1, 'WelleVel_Options', 'Opzioni', 1, 'Lettura/Scrittura');
INSERT INTO Security_UserPermition (IdUser, EntityName, EntityDescription, IdPermitionType, PermitionType) VALUES (1, 'WelleVel_Trash', 'Cestino', 1, 'Lettura/Scrittura');
