-- STAND-IN: a few guilds, members and characters for the SQL Server stand-in's new database.
INSERT INTO Character (Name) VALUES ('Arkon'), ('Belia'), ('Ciro'), ('Dana'), ('Elric'), ('Fenna'), ('Goran');
INSERT INTO Guild (Number, G_Name, G_Master, G_Mark, G_Score, G_Notice, G_Union, G_Rival) VALUES
    (1, 'Lobos', 'Arkon', X'4444444444444444000000000000000000000000000000000000000000000000', 120, 'Caza a las nueve', 2, 3),
    (2, 'Halcon', 'Dana', X'00000000000000000000000000000000CCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCC', 45, 'Bienvenidos', 1, 0),
    (3, 'Sombra', 'Fenna', NULL, 0, '', 0, 1);
INSERT INTO GuildMember (Name, G_Name, G_Status) VALUES
    ('Arkon', 'Lobos', 128), ('Belia', 'Lobos', 64), ('Ciro', 'Lobos', 0),
    ('Dana', 'Halcon', 128), ('Elric', 'Halcon', 32),
    ('Fenna', 'Sombra', 128);
