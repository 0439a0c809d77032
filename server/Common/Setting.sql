-- Schema of Common/Setting.mdb (SQLite stands in for Jet): one table per persisted typed DataTable.
CREATE TABLE Security_User (Id INTEGER PRIMARY KEY AUTOINCREMENT, Username TEXT NOT NULL UNIQUE, Pwd TEXT, Response TEXT, Question TEXT, Name TEXT);
CREATE TABLE Security_UserPermition (Id INTEGER PRIMARY KEY AUTOINCREMENT, IdUser INTEGER NOT NULL, EntityName TEXT NOT NULL, EntityDescription TEXT, IdPermitionType INTEGER NOT NULL, PermitionType TEXT);
CREATE TABLE Security_UserLog (Id INTEGER PRIMARY KEY AUTOINCREMENT, IdUser INTEGER NOT NULL, LogDate DATETIME NOT NULL, IdLogAction INTEGER NOT NULL, LogAction TEXT);
CREATE TABLE Settings (SettingsName TEXT PRIMARY KEY, SettingsValue TEXT);
CREATE TABLE Feature (Id INTEGER PRIMARY KEY AUTOINCREMENT, Description TEXT, IdType INTEGER NOT NULL, Type TEXT);
CREATE TABLE Feature_List_Value (Id INTEGER PRIMARY KEY AUTOINCREMENT, IdFeature INTEGER NOT NULL, ListValue TEXT);
CREATE TABLE Quick_Bar (Name TEXT PRIMARY KEY, Description TEXT);
CREATE TABLE Feature_Entity_Default (IdFeature INTEGER NOT NULL, EntityName TEXT NOT NULL, IdType INTEGER, FeatureValue TEXT, PRIMARY KEY (IdFeature, EntityName));
CREATE TABLE Common_WelleVel_Bank (Id INTEGER PRIMARY KEY AUTOINCREMENT, NameComplete TEXT, AddressComplete TEXT, Agency TEXT, Phone TEXT, Email TEXT, Web TEXT, CC TEXT, ABI TEXT, CAB TEXT, CIN TEXT, EBAN TEXT, PreviousBalance REAL);
CREATE TABLE CityCode (Code TEXT PRIMARY KEY, Name TEXT NOT NULL, Province TEXT);

INSERT INTO Settings (SettingsName, SettingsValue) VALUES ('CharacterCasing', '0');
INSERT INTO Security_User (Id, Username, Pwd, Response, Question, Name) VALUES (1, 'Admin', 'admin', 'ElsaVan', 'Nome del programma?', 'Amministratore');
INSERT INTO Security_UserPermition (IdUser, EntityName, EntityDescription, IdPermitionType, PermitionType) VALUES (1, 'WelleVel_Security', 'Sicurezza', 1, 'Lettura/Scrittura');
INSERT INTO Security_UserPermition (IdUser, EntityName, EntityDescription, IdPermitionType, PermitionType) VALUES (1, 'WelleVel_Options', 'Opzioni', 1, 'Lettura/Scrittura');
INSERT INTO Security_UserPermition (IdUser, EntityName, EntityDescription, IdPermitionType, PermitionType) VALUES (1, 'WelleVel_Trash', 'Cestino', 1, 'Lettura/Scrittura');
