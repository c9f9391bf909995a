-- The program's own objects on the game server's SQL Server database (T-SQL).
-- ClientHelpers.ConvertirMARCS stores the emblem's 32 bytes in MMK_GuildMark; MMK_GuildMaker(@Name)
-- sets that guild's G_Mark from it. Run once on the database before the first use.
CREATE TABLE MMK_GuildMark (G_Mark varbinary(32) NULL)
GO
CREATE PROCEDURE MMK_GuildMaker @Name varchar(10) AS
BEGIN
    UPDATE Guild SET G_Mark = (SELECT G_Mark FROM MMK_GuildMark) WHERE G_Name = @Name;
END
GO
