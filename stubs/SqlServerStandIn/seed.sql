-- The main database's tables that the converter reads but does not create, carried out by the stand-in when its
-- database file does not exist yet. @procpath is the stand-in's --procpath argument.
-- Users: admin / admin123 (ADMINISTRATOR), tech / tech123 (TECHNICIAN).
CREATE TABLE [dbo].[UserDB](
	[UserID] [int] IDENTITY(1,1) NOT NULL,
	[UserName] [nvarchar](50) NOT NULL,
	[Role] [nvarchar](50) NULL,
	[PasswordHash] [varbinary](64) NULL,
 CONSTRAINT [PK_UserDB] PRIMARY KEY CLUSTERED ([UserID] ASC)
)
CREATE TABLE [dbo].[Logins_History](
	[LoginHistoryNum] [int] NOT NULL,
	[UserID] [int] NOT NULL,
	[Action] [nvarchar](50) NULL,
	[Application] [nvarchar](50) NULL,
	[LoginDate] [datetime] NULL,
 CONSTRAINT [PK_Logins_History] PRIMARY KEY CLUSTERED ([LoginHistoryNum] ASC)
)
CREATE TABLE [dbo].[ProcPath](
	[ProcedurePath] [nvarchar](512) NOT NULL
)
INSERT INTO [dbo].[UserDB] ([UserName], [Role], [PasswordHash]) VALUES (N'admin', N'ADMINISTRATOR', HASHBYTES('SHA2_512', 'admin123'))
INSERT INTO [dbo].[UserDB] ([UserName], [Role], [PasswordHash]) VALUES (N'tech', N'TECHNICIAN', HASHBYTES('SHA2_512', 'tech123'))
INSERT INTO [dbo].[Logins_History] ([LoginHistoryNum], [UserID], [Action], [Application], [LoginDate]) VALUES (40, 1, N'User Logged In', N'Procedure Convertor', N'2024-01-15 09:30:00')
INSERT INTO [dbo].[Logins_History] ([LoginHistoryNum], [UserID], [Action], [Application], [LoginDate]) VALUES (41, 2, N'User Logged In', N'Procedure Convertor', N'2024-01-16 14:05:00')
INSERT INTO [dbo].[ProcPath] ([ProcedurePath]) VALUES (@procpath)
