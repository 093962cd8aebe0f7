-- The SimplyHomeDB database: income and expenses.
CREATE TABLE [dbo].[myIncomingItems] (
    [myId]     BIGINT         IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [myDate]   DATETIME       NULL,
    [myAmount] MONEY          NULL,
    [myRemark] NVARCHAR (MAX) NULL
);
GO

CREATE TABLE [dbo].[myOutgoingItems] (
    [myId]     BIGINT         IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [myDate]   DATETIME       NULL,
    [myAmount] MONEY          NULL,
    [myOwner]  NVARCHAR (50)  NULL,
    [myRemark] NVARCHAR (MAX) NULL
);
GO
