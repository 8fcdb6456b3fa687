-- Qualatia_DataBase: the tables that the program's table adapters read and write.
CREATE TABLE [dbo].[EventLog] (
    [ID]           INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [EventTime]    DATETIME NOT NULL,
    [EventContent] NCHAR(50) NOT NULL,
    [EventCode]    SMALLINT NOT NULL
);

CREATE TABLE [dbo].[Shedule] (
    [ID]        INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Mon_Start] TIME NULL,
    [Mon_Stop]  TIME NULL,
    [Tue_Start] TIME NULL,
    [Tue_Stop]  TIME NULL,
    [Wed_Start] TIME NULL,
    [Wed_Stop]  TIME NULL,
    [Thu_Start] TIME NULL,
    [Thu_Stop]  TIME NULL,
    [Fri_Start] TIME NULL,
    [Fri_Stop]  TIME NULL,
    [Sat_Start] TIME NULL,
    [Sat_Stop]  TIME NULL,
    [Sun_Start] TIME NULL,
    [Sun_Stop]  TIME NULL
);

CREATE TABLE [dbo].[SystemSet] (
    [ID]              INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [WalkTime]        INT NOT NULL,
    [ButtToButtTime]  INT NOT NULL,
    [NomberReceivers] INT NOT NULL,
    [Password]        VARCHAR(50) NOT NULL,
    [ComName]         NCHAR(10) NULL
);

-- The one weekly schedule row that the Sheduler edits: its grid can neither add nor delete rows.
INSERT INTO [dbo].[Shedule] ([Mon_Start], [Mon_Stop], [Tue_Start], [Tue_Stop], [Wed_Start], [Wed_Stop], [Thu_Start], [Thu_Stop], [Fri_Start], [Fri_Stop])
VALUES ('08:00:00', '17:00:00', '08:00:00', '17:00:00', '08:00:00', '17:00:00', '08:00:00', '17:00:00', '08:00:00', '17:00:00');
