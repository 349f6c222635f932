CREATE TABLE [parts] (
    [refid] nvarchar(4000) NULL, [descriptions] nvarchar(4000) NULL, [manufacturer] nvarchar(4000) NULL,
    [partnumber] nvarchar(4000) NULL, [primaryvendor] nvarchar(4000) NULL,
    [storagelocation] nvarchar(4000) NULL, [classification] nvarchar(4000) NULL,
    [equipment] nvarchar(4000) NULL, [specifications] nvarchar(4000) NULL, [qtyinstock] int NULL,
    [minimumlevel] nvarchar(4000) NULL, [maximumlevel] nvarchar(4000) NULL,
    [reorderqty] nvarchar(4000) NULL, [unittype] nvarchar(4000) NULL, [unitprice] nvarchar(4000) NULL
);
