-- The RCCar database: the tables of RCCarDataSet and one sample model.
-- The build makes RCCar.sdf beside the program from this file when there is none.
CREATE TABLE [Chassis] ([ChassisID] INTEGER PRIMARY KEY AUTOINCREMENT, [ChassisName] NVARCHAR(50) NOT NULL,
    [CarWidth] REAL NOT NULL, [ChassisWidth] REAL NOT NULL, [ChassisThk] REAL NOT NULL);
CREATE TABLE [FrSuspension] ([SuspID] INTEGER PRIMARY KEY AUTOINCREMENT, [RideHght] REAL NOT NULL, [X1] REAL NOT NULL,
    [Y1] REAL NOT NULL, [Larm] REAL NOT NULL, [X2] REAL NOT NULL, [Y2] REAL NOT NULL, [LCambLnk] REAL NOT NULL,
    [Laxle] REAL NOT NULL, [LKing] REAL NOT NULL, [ChassisID] INT NOT NULL, [Camber] REAL, [TireDia] REAL, [TireWidth] REAL);
CREATE TABLE [RrSuspension] ([SuspID] INTEGER PRIMARY KEY AUTOINCREMENT, [RideHght] REAL, [X1] REAL, [Y1] REAL,
    [Larm] REAL, [X2] REAL, [Y2] REAL, [LCambLnk] REAL, [Laxle] REAL, [LKing] REAL, [ChassisID] INT NOT NULL,
    [Camber] REAL, [TireDia] REAL, [TireWidth] REAL);
CREATE TABLE [FrHingePinShim] ([FrHPinID] INTEGER PRIMARY KEY AUTOINCREMENT, [ShimThk] REAL NOT NULL, [SuspID] INT NOT NULL);
CREATE TABLE [RrHingePinShim] ([RrHPinID] INTEGER PRIMARY KEY AUTOINCREMENT, [ShimThk] REAL NOT NULL, [SuspID] INT NOT NULL);
CREATE TABLE [FrInnerCamber] ([ICambID] INTEGER PRIMARY KEY AUTOINCREMENT, [HorOffset] REAL NOT NULL, [VertOffset] REAL NOT NULL, [SuspID] INT NOT NULL);
CREATE TABLE [FrOuterCamber] ([OCambID] INTEGER PRIMARY KEY AUTOINCREMENT, [HorOffset] REAL NOT NULL, [VertOffset] REAL NOT NULL, [SuspID] INT NOT NULL);
CREATE TABLE [RrInnerCamber] ([OCambID] INTEGER PRIMARY KEY AUTOINCREMENT, [HorOffset] REAL NOT NULL, [VertOffset] REAL NOT NULL, [SuspID] INT NOT NULL);
CREATE TABLE [RrOuterCamber] ([OCambID] INTEGER PRIMARY KEY AUTOINCREMENT, [HorOffset] REAL NOT NULL, [VertOffset] REAL NOT NULL, [SuspID] INT NOT NULL);

INSERT INTO [Chassis] ([ChassisName], [CarWidth], [ChassisWidth], [ChassisThk]) VALUES ('Sample Touring Car', 190, 90, 2.5);
INSERT INTO [FrSuspension] ([RideHght], [X1], [Y1], [Larm], [X2], [Y2], [LCambLnk], [Laxle], [LKing], [ChassisID], [Camber], [TireDia], [TireWidth])
    VALUES (5, 20, 10, 50, 30, 34, 38, 20, 30, 1, 0, 64, 26);
INSERT INTO [RrSuspension] ([RideHght], [X1], [Y1], [Larm], [X2], [Y2], [LCambLnk], [Laxle], [LKing], [ChassisID], [Camber], [TireDia], [TireWidth])
    VALUES (6, 20, 11, 50, 30, 35, 38, 20, 30, 1, -1, 64, 26);
INSERT INTO [FrHingePinShim] ([ShimThk], [SuspID]) VALUES (1, 1), (2, 1);
INSERT INTO [RrHingePinShim] ([ShimThk], [SuspID]) VALUES (1, 1), (2, 1);
INSERT INTO [FrInnerCamber] ([HorOffset], [VertOffset], [SuspID]) VALUES (0, 3, 1), (0, 6, 1);
INSERT INTO [RrInnerCamber] ([HorOffset], [VertOffset], [SuspID]) VALUES (0, 3, 1), (3, 3, 1);
INSERT INTO [FrOuterCamber] ([HorOffset], [VertOffset], [SuspID]) VALUES (0, 2, 1), (-2, 0, 1);
INSERT INTO [RrOuterCamber] ([HorOffset], [VertOffset], [SuspID]) VALUES (0, 2, 1), (-2, 0, 1);
