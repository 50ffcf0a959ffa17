-- Stand-in for the database that the main package creates (fibase.mdb, copied to fi.mdb):
-- the tables that PriraLio reads and writes, in SQLite, with a few sample rows to start with.
-- Make it with: sqlite3 fibase.mdb < fibase.sql

-- The settings that get_default reads; a setting that is absent reads as empty.
CREATE TABLE [Defaults] (
  [Setting] TEXT PRIMARY KEY,
  [Value] TEXT
);

-- Items 0, 1, 2, 3 and 6 are read by position at logon.
CREATE TABLE [Students] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Family name] TEXT,
  [First names] TEXT,
  [Preferred name] TEXT,
  [SMS Number] TEXT,
  [Class] TEXT,
  [Yearlevel] TEXT,
  [Group] TEXT,
  [Gender] TEXT,
  [Ethnicity] TEXT,
  [Date of Birth] TEXT,
  [NSID] TEXT,
  [Home phone] TEXT,
  [Cell phone] TEXT,
  [Email] TEXT,
  [Address1] TEXT,
  [Address2] TEXT,
  [Address3] TEXT,
  [Address4] TEXT,
  [Postcode] TEXT,
  [Logon] TEXT COLLATE NOCASE,
  [Password] TEXT,
  [Mailto] TEXT,
  [CG1Name] TEXT,
  [CG1Add1] TEXT,
  [CG1Add2] TEXT,
  [CG1Add3] TEXT,
  [CG1Add4] TEXT,
  [CG1Hphone] TEXT,
  [CG1Wphone] TEXT,
  [CG1Cphone] TEXT,
  [CG1Email] TEXT,
  [CG1Relat] TEXT,
  [CG2Name] TEXT,
  [CG2Add1] TEXT,
  [CG2Add2] TEXT,
  [CG2Add3] TEXT,
  [CG2Add4] TEXT,
  [CG2Hphone] TEXT,
  [CG2Wphone] TEXT,
  [CG2Cphone] TEXT,
  [CG2Email] TEXT,
  [CG2Relat] TEXT,
  [CGComments] TEXT,
  [Doctor] TEXT,
  [Docphone] TEXT,
  [Medical] TEXT,
  [NZQA] TEXT,
  [NCEACalc] TEXT,
  [General_Notes] TEXT,
  [Sensitive] TEXT,
  [Contact details] TEXT,
  [Changed data] TEXT,
  [Events] TEXT,
  [Star] TEXT,
  [Gateway] TEXT,
  [Others] TEXT,
  [Experiences] TEXT,
  [Employments] TEXT,
  [Achievements] TEXT,
  [Destination] TEXT,
  [Date left] TEXT,
  [Interests7] TEXT,
  [Skills7] TEXT,
  [Favsubjects7] TEXT,
  [Bestsubjects7] TEXT,
  [Qualities7] TEXT,
  [Values7] TEXT,
  [Achievements7] TEXT,
  [Goals7] TEXT,
  [Ideas7] TEXT,
  [Dest7] TEXT,
  [Interests8] TEXT,
  [Skills8] TEXT,
  [Favsubjects8] TEXT,
  [Bestsubjects8] TEXT,
  [Qualities8] TEXT,
  [Values8] TEXT,
  [Achievements8] TEXT,
  [Goals8] TEXT,
  [Ideas8] TEXT,
  [Dest8] TEXT,
  [Yr8opts] TEXT,
  [Interests9] TEXT,
  [Skills9] TEXT,
  [Favsubjects9] TEXT,
  [Bestsubjects9] TEXT,
  [Qualities9] TEXT,
  [Values9] TEXT,
  [Achievements9] TEXT,
  [Goals9] TEXT,
  [Ideas9] TEXT,
  [Dest9] TEXT,
  [Yr9opts] TEXT,
  [Interests10] TEXT,
  [Skills10] TEXT,
  [Favsubjects10] TEXT,
  [Bestsubjects10] TEXT,
  [Qualities10] TEXT,
  [Values10] TEXT,
  [Achievements10] TEXT,
  [Goals10] TEXT,
  [Ideas10] TEXT,
  [Dest10] TEXT,
  [Yr10opts] TEXT,
  [Interests11] TEXT,
  [Skills11] TEXT,
  [Favsubjects11] TEXT,
  [Bestsubjects11] TEXT,
  [Qualities11] TEXT,
  [Values11] TEXT,
  [Achievements11] TEXT,
  [Goals11] TEXT,
  [Ideas11] TEXT,
  [Dest11] TEXT,
  [Yr11opts] TEXT,
  [Interests12] TEXT,
  [Skills12] TEXT,
  [Favsubjects12] TEXT,
  [Bestsubjects12] TEXT,
  [Qualities12] TEXT,
  [Values12] TEXT,
  [Achievements12] TEXT,
  [Goals12] TEXT,
  [Ideas12] TEXT,
  [Dest12] TEXT,
  [Yr12opts] TEXT,
  [Interests13] TEXT,
  [Skills13] TEXT,
  [Favsubjects13] TEXT,
  [Bestsubjects13] TEXT,
  [Qualities13] TEXT,
  [Values13] TEXT,
  [Achievements13] TEXT,
  [Goals13] TEXT,
  [Ideas13] TEXT,
  [Dest13] TEXT,
  [Yr13opts] TEXT,
  [Interests14] TEXT,
  [Skills14] TEXT,
  [Favsubjects14] TEXT,
  [Bestsubjects14] TEXT,
  [Qualities14] TEXT,
  [Values14] TEXT,
  [Achievements14] TEXT,
  [Goals14] TEXT,
  [Ideas14] TEXT,
  [Dest14] TEXT,
  [Yr14opts] TEXT,
  [Changed] INTEGER DEFAULT 0
);

CREATE TABLE [Audit] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Date] TEXT,
  [Time] TEXT,
  [User] TEXT,
  [Student] TEXT,
  [Action] TEXT
);

-- Staff: item 0 is the ID sent as Teacher, item 4 the name shown to students.
CREATE TABLE [Users] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [User_name] TEXT,
  [Password] TEXT,
  [Rights] TEXT,
  [Staff_name] TEXT
);

CREATE TABLE [Messages] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Date] TEXT,
  [Student] TEXT,
  [Year] TEXT,
  [Teacher] TEXT,
  [Message] TEXT
);

CREATE TABLE [Websites] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Site_name] TEXT,
  [Address] TEXT
);

-- Dates as the Jet stand-in binds a date: yyyy-MM-dd HH:mm:ss.
CREATE TABLE [Calendar] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Date] DATETIME,
  [Event] TEXT
);

-- The completion flags take Jet's True and False.
CREATE TABLE [Appointments] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Student] TEXT,
  [Student_ID] INTEGER,
  [Appointment_date] TEXT,
  [Appointment_time] TEXT,
  [Date_made] TEXT,
  [Purpose] TEXT,
  [Notified] TEXT,
  [Before] TEXT,
  [Before_complete] BIT,
  [Details] TEXT,
  [After] TEXT,
  [After_date] TEXT,
  [After_complete] BIT,
  [User] TEXT
);

INSERT INTO [Defaults] ([Setting], [Value]) VALUES ('Student access 1', '1');
INSERT INTO [Defaults] ([Setting], [Value]) VALUES ('Student access 2', '1');
INSERT INTO [Defaults] ([Setting], [Value]) VALUES ('Pin digits', '4');

-- Passwords as encode_password stores them: BJRZ is 1234, FNV3 is 5678.
INSERT INTO [Students] ([Family name], [First names], [Preferred name], [SMS Number], [Class], [Yearlevel], [Gender], [Email], [Home phone], [Address1], [Logon], [Password], [Interests10], [Ideas10])
  VALUES ('Tamihana', 'Aroha Mere', 'Aroha', '10001', '10TA', '10', 'Female', 'aroha@example.org', '09 555 0101', '12 Kowhai Street', 'Tamihana', 'BJRZ', 'Music' || char(13) || char(10) || 'Rugby', 'Nursing');
INSERT INTO [Students] ([Family name], [First names], [Preferred name], [SMS Number], [Class], [Yearlevel], [Gender], [Email], [Home phone], [Address1], [Logon], [Password])
  VALUES ('O''Connor', 'James', 'Jim', '10002', '11OC', '11', 'Male', 'jim@example.org', '09 555 0102', '3 Rimu Road', 'OConnor', 'FNV3');

-- The administrator has no name to show, so students don't see it.
INSERT INTO [Users] ([User_name], [Password], [Rights], [Staff_name]) VALUES ('mwilson', '', '', 'Mrs Wilson');
INSERT INTO [Users] ([User_name], [Password], [Rights], [Staff_name]) VALUES ('admin', '', '', '');
INSERT INTO [Users] ([User_name], [Password], [Rights], [Staff_name]) VALUES ('jpatel', '', '', 'Mr Patel');

INSERT INTO [Websites] ([Site_name], [Address]) VALUES ('StudyLink', 'https://www.studylink.govt.nz');
INSERT INTO [Websites] ([Site_name], [Address]) VALUES ('Careers New Zealand', 'https://www.careers.govt.nz');
INSERT INTO [Websites] ([Site_name], [Address]) VALUES ('NZQA', 'https://www.nzqa.govt.nz');

INSERT INTO [Calendar] ([Date], [Event]) VALUES ('2027-05-12 00:00:00', 'Careers expo in the school hall');
INSERT INTO [Calendar] ([Date], [Event]) VALUES ('2027-03-03 00:00:00', 'University liaison visit');
