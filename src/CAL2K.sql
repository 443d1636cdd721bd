-- CAL2K.mdb: the tables that Record_to_DB writes and frmResultH reads.
CREATE TABLE [Result History] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Date] DATETIME, [Year] INTEGER, [Month] INTEGER, [Day] INTEGER,
    [Time] DATETIME, [Hours] INTEGER, [Minutes] INTEGER,
    [Bomb Number] INTEGER, [Cal2k Number] INTEGER, [Result Status] SINGLE,
    [Correction 1] SINGLE, [Correction 2] SINGLE, [Spike] SINGLE,
    [Sample ID] VARCHAR(50), [Result] SINGLE, [Mass] SINGLE, [GID] VARCHAR(50),
    [Initial Drift] SINGLE, [Firing Temp] SINGLE, [Ambient Temp] SINGLE, [Diviation] SINGLE,
    [Initial Time] SINGLE, [Final Time] SINGLE, [Final Cal Fact] SINGLE,
    [UserID] VARCHAR(50), [Calibration Curve] VARCHAR(50)
);
CREATE TABLE [Parameter Change] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Date] DATETIME, [Year] INTEGER, [Month] INTEGER, [Day] INTEGER,
    [Time] DATETIME, [Hours] INTEGER, [Minutes] INTEGER,
    [Bomb Number] INTEGER, [Cal2k Number] INTEGER, [Result Status] SINGLE,
    [Version] VARCHAR(50), [Setup] VARCHAR(50), [Calibration ID] VARCHAR(50),
    [Calibration Value] SINGLE, [Calibration Div] SINGLE, [Initial Drift] SINGLE,
    [Initial Time] VARCHAR(50), [Final Drift] SINGLE, [Final Cal] SINGLE, [Final Time] VARCHAR(50),
    [Correction 1] SINGLE, [Correction 2] SINGLE, [Spike Value] SINGLE, [Spike Mass] SINGLE,
    [UserID] VARCHAR(50), [Fire Volt] VARCHAR(50), [High Mass] SINGLE, [Low Mass] SINGLE
);
CREATE TABLE [Errors] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Date] DATETIME, [Year] INTEGER, [Month] INTEGER, [Day] INTEGER,
    [Time] DATETIME, [Hours] INTEGER, [Minutes] INTEGER,
    [Error] TEXT
);
