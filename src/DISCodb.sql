-- DISCo database, version 4: every table the program reads or writes.
CREATE TABLE [ver] ([id] INTEGER(2),[version] VARCHAR(50));
INSERT INTO ver VALUES (1,'4');
CREATE TABLE [db] ([id] INTEGER NOT NULL PRIMARY KEY AUTOINCREMENT,[date] int(11) DEFAULT ('NULL'),[time] varchar(8) DEFAULT ('NULL'),[client] varchar(20) DEFAULT ('NULL'),[site] int(11) DEFAULT ('NULL'),[stn] int(11) DEFAULT ('NULL'),[homeless] varchar(2) DEFAULT ('NULL'),[name] varchar(45) DEFAULT ('NULL'),[housenum] varchar(10) DEFAULT ('NULL'),[addr] varchar(50) DEFAULT ('NULL'),[apt] varchar(10) DEFAULT ('NULL'),[city] varchar(30) DEFAULT ('NULL'),[zip] varchar(9) DEFAULT ('NULL'),[censustract] varchar(15) DEFAULT ('NULL'),[hhsize] varchar(2) DEFAULT ('NULL'),[age] varchar(120) DEFAULT ('NULL'),[sex] varchar(50) DEFAULT ('NULL'),[healthins] varchar(2) DEFAULT ('NULL'),[disabled] varchar(2) DEFAULT ('NULL'),[foodstamps] varchar(2) DEFAULT ('NULL'),[hisp] varchar(2) DEFAULT ('NULL'),[ethnicity] varchar(2) DEFAULT ('NULL'),[education] varchar(2) DEFAULT ('NULL'),[famty] varchar(2) DEFAULT ('NULL'),[incsrc] varchar(2) DEFAULT ('NULL'),[income] varchar(20) DEFAULT ('NULL'),[housing] varchar(2) DEFAULT ('NULL'),[wic] varchar(2) DEFAULT ('NULL'),[esgsubpop] varchar(20) DEFAULT ('NULL'),[fhh] varchar(2) DEFAULT ('NULL'),[sp1] varchar(30) DEFAULT ('NULL'),[sp2] varchar(30) DEFAULT ('NULL'),[vq1] varchar(30) DEFAULT ('NULL'),[vq2] varchar(30) DEFAULT ('NULL'),[vq3] varchar(30) DEFAULT ('NULL'),[vq4] varchar(30) DEFAULT ('NULL'),[vq5] varchar(30) DEFAULT ('NULL'),[vq6] varchar(30) DEFAULT ('NULL'),[vq7] varchar(30) DEFAULT ('NULL'),[type] varchar(2) DEFAULT ('NULL'),[refer] INTEGER(5) DEFAULT ('NULL'),[items] text DEFAULT ('NULL'));

CREATE INDEX [IDX_DB_] ON [db] ([date] ASC, [housenum] ASC, [addr] ASC, [apt] ASC, [city] ASC);
CREATE TABLE [configs] ([id] INTEGER PRIMARY KEY AUTOINCREMENT,[data] TEXT,[name] VARCHAR(50),[ages] TEXT,[incs] TEXT);
CREATE TABLE [serials] ([id] INTEGER PRIMARY KEY AUTOINCREMENT,[serial] INTEGER,[currsite] INTEGER);
CREATE TABLE [clientnum] ([id] INTEGER PRIMARY KEY,[clientnum] VARCHAR(20));
INSERT INTO clientnum VALUES (1,'1');
CREATE TABLE [pantry] ([id] INTEGER PRIMARY KEY,[item] TEXT,[type] VARCHAR(10));
CREATE TABLE [choice] ([id] INTEGER PRIMARY KEY AUTOINCREMENT,[item] VARCHAR(50),[sel] VARCHAR(2),[cat] VARCHAR(50));
CREATE TABLE [clothingchoice] ([id] INTEGER PRIMARY KEY AUTOINCREMENT,[item] VARCHAR(50),[sel] VARCHAR(2),[cat] VARCHAR(50));
CREATE TABLE [notes] ([id] INTEGER PRIMARY KEY AUTOINCREMENT,[ifmnum] VARCHAR(20),[notes] TEXT);
CREATE TABLE [addr] ([id] INTEGER PRIMARY KEY AUTOINCREMENT,[street] VARCHAR(50),[city] VARCHAR(30),[zip] VARCHAR(9),[census] VARCHAR(15));
CREATE INDEX [IDX_ADDR_] ON [addr] ([street] ASC);
CREATE TABLE [distsites2] ([id] INTEGER PRIMARY KEY AUTOINCREMENT,[name] VARCHAR(50),[hnum] VARCHAR(10),[street] VARCHAR(50));
CREATE TABLE [services] ([id] INTEGER PRIMARY KEY AUTOINCREMENT,[service] VARCHAR(50),[units] VARCHAR(10));
CREATE TABLE [profile] ([id] INTEGER PRIMARY KEY,[name] VARCHAR(50),[addr] VARCHAR(50),[city] VARCHAR(30),[state] VARCHAR(2),[zip] VARCHAR(9),[phone] VARCHAR(20),[contact] VARCHAR(50));
