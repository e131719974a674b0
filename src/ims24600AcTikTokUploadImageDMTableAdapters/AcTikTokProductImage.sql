-- The table that AcTikTokProductImageTableAdapter fills, inserts, updates and deletes (columns as its SQL and ims24600AcTikTokUploadImageDM name them).
CREATE TABLE [dbo].[AcTikTokProductImage] (
    [AcTikTokProductImageID] nvarchar(40) NOT NULL,
    [AcCompanyID] nvarchar(50) NULL,
    [AcTikTokStoreID] nvarchar(50) NULL,
    [ImageDisplay] varbinary(max) NOT NULL,
    [CreateBy] nvarchar(50) NULL,
    [CreateDate] datetime NULL,
    [EditBy] nvarchar(50) NULL,
    [EditDate] datetime NULL,
    [Stamp] int NOT NULL,
    [FileName] nvarchar(max) NULL,
    [ImageDisplayId] nvarchar(max) NULL,
    [SessionID] nvarchar(40) NOT NULL,
    CONSTRAINT [PK_AcTikTokProductImage] PRIMARY KEY ([AcTikTokProductImageID])
);
