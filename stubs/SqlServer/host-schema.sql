-- STAND-IN: the part of the game server's database that the guild maker touches, for the SQL Server
-- stand-in (it runs on SQLite). Only the columns and procedures the program uses are defined.
CREATE TABLE Guild (Number int NOT NULL, G_Name varchar(8) NOT NULL, G_Master varchar(10), G_Mark varbinary(32), G_Score int, G_Notice varchar(60), G_Union int DEFAULT 0, G_Rival int DEFAULT 0)
GO
CREATE TABLE GuildMember (Name varchar(10) NOT NULL, G_Name varchar(8) NOT NULL, G_Status tinyint DEFAULT 0)
GO
CREATE TABLE Character (Name varchar(10) NOT NULL)
GO
-- Adds the guild with the next Number, that master and score 0, and the master's member row.
CREATE PROCEDURE WZ_GuildCreate @GuildName varchar(8), @MasterName varchar(10) AS
BEGIN
    INSERT INTO Guild (Number, G_Name, G_Master, G_Score, G_Union, G_Rival) SELECT COALESCE(MAX(Number), 0) + 1, @GuildName, @MasterName, 0, 0, 0 FROM Guild;
    INSERT INTO GuildMember (Name, G_Name, G_Status) VALUES (@MasterName, @GuildName, 0);
END
GO
-- Removes the guild and its members.
CREATE PROCEDURE WZ_SetGuildDelete @GuildName varchar(8) AS
BEGIN
    DELETE FROM GuildMember WHERE G_Name = @GuildName;
    DELETE FROM Guild WHERE G_Name = @GuildName;
END
GO
