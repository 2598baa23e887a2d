-- Schema of the task database (TaskDB.sdf, a SQLite file; see stubs/SqlServerCe.vb).
-- Dates are stored as Julian day numbers; text compares without regard to case.

CREATE TABLE Tasks (
    TaskID INTEGER PRIMARY KEY AUTOINCREMENT,
    TaskIDOutlk nvarchar(250) COLLATE NOCASE,
    TimeAdded datetime NOT NULL,
    TimeUpdtd datetime,
    TimeMdfd datetime,
    Ttl nvarchar(150) COLLATE NOCASE,
    Nts ntext COLLATE NOCASE,
    Inactv bit NOT NULL DEFAULT 0,
    Done bit NOT NULL DEFAULT 0,
    DoneDate datetime,
    IndpndtDue bit NOT NULL DEFAULT 0,
    DueDate datetime,
    IndpndtFocus bit NOT NULL DEFAULT 0,
    Ctgry nvarchar(50) COLLATE NOCASE,
    DrtnHrs decimal(5, 2) NOT NULL DEFAULT 0,
    PlanDate datetime,
    AdvncDate datetime,
    PrtyTdy tinyint,
    Rmdr bit NOT NULL DEFAULT 0,
    RmdrTime datetime,
    AprvlNts smallint,
    Imprtnc tinyint,
    SrcImprtOutlk bit NOT NULL DEFAULT 0,
    InPrgrs bit NOT NULL DEFAULT 0,
    Due bit NOT NULL DEFAULT 0,
    RcrngPlan bit NOT NULL DEFAULT 0,
    RcrngPlanType tinyint,
    RcrngPlanStartDate datetime,
    RcrngPlanEndDate datetime,
    RcrngPlanIntrvl smallint,
    RcrngPlanMo bit NOT NULL DEFAULT 0,
    RcrngPlanTu bit NOT NULL DEFAULT 0,
    RcrngPlanWe bit NOT NULL DEFAULT 0,
    RcrngPlanTh bit NOT NULL DEFAULT 0,
    RcrngPlanFr bit NOT NULL DEFAULT 0,
    RcrngPlanSa bit NOT NULL DEFAULT 0,
    RcrngPlanSu bit NOT NULL DEFAULT 0,
    RcrngPlanDate datetime,
    PlanDateAprvd datetime,
    RmdrDate datetime,
    DrtnTmCnsmg bit NOT NULL DEFAULT 0,
    IndpndtShort bit NOT NULL DEFAULT 0,
    IndpndtLong bit NOT NULL DEFAULT 0,
    IndpndtStartDate datetime,
    IndpndtMid bit NOT NULL DEFAULT 0
);

CREATE TABLE tblCategoriesTasks (
    CtgryID INTEGER PRIMARY KEY AUTOINCREMENT,
    Ctgry nvarchar(50) COLLATE NOCASE NOT NULL UNIQUE
);

CREATE TABLE tblImportance (
    ImprtncID tinyint PRIMARY KEY,
    Ttl nvarchar(10) COLLATE NOCASE NOT NULL UNIQUE
);

CREATE TABLE tblRepeatTypes (
    TypeID tinyint PRIMARY KEY,
    Ttl nvarchar(50) COLLATE NOCASE
);

CREATE TABLE tblRepeatMonths (
    MthID tinyint PRIMARY KEY,
    Ttl nvarchar(25) COLLATE NOCASE
);

CREATE TABLE tblNumbers (
    Num int PRIMARY KEY
);

CREATE TABLE tTasksImport (
    TimeAdded datetime,
    EntryID nvarchar(250) COLLATE NOCASE,
    Ttl nvarchar(150) COLLATE NOCASE,
    DueDate datetime,
    Nts ntext COLLATE NOCASE,
    Ctgry nvarchar(50) COLLATE NOCASE,
    Imprtnc tinyint,
    TtlWrk float,
    RmdrSet bit NOT NULL DEFAULT 0,
    RmdrDateTime datetime,
    DateCmpltd datetime,
    Cmplt bit NOT NULL DEFAULT 0,
    Rcrng bit NOT NULL DEFAULT 0,
    RcrngType tinyint,
    RcrngWkDy tinyint,
    RcrngMthDy tinyint,
    RcrngYrMth tinyint,
    RcrngIntrvl smallint,
    TimeMdfd datetime,
    RcrngEndDate datetime,
    RcrngStartDate datetime
);

CREATE TABLE tTasksExport (
    TaskID int PRIMARY KEY,
    Ttl nvarchar(150) COLLATE NOCASE,
    TaskIDOutlk nvarchar(250) COLLATE NOCASE
);

CREATE TABLE tblTrial (
    TrialID int PRIMARY KEY,
    StartDateTime datetime
);

INSERT INTO tblImportance (ImprtncID, Ttl) VALUES (0, 'Low'), (1, 'Medium'), (2, 'High');

INSERT INTO tblRepeatTypes (TypeID, Ttl) VALUES
    (1, 'Weekly'), (2, 'Monthly on a day'), (3, 'Monthly on a weekday'),
    (4, 'Daily'), (5, 'Yearly on a day'), (6, 'Yearly on a weekday');

INSERT INTO tblRepeatMonths (MthID, Ttl) VALUES
    (1, 'January'), (2, 'February'), (3, 'March'), (4, 'April'), (5, 'May'), (6, 'June'),
    (7, 'July'), (8, 'August'), (9, 'September'), (10, 'October'), (11, 'November'), (12, 'December');

WITH RECURSIVE n(x) AS (SELECT 0 UNION ALL SELECT x + 1 FROM n WHERE x < 64)
INSERT INTO tblNumbers (Num) SELECT x FROM n;
