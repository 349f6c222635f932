CREATE TABLE [hotpermit] (
    [permitid] nvarchar(4000) NULL, [date] nvarchar(4000) NULL, [building] nvarchar(4000) NULL,
    [floorDept] nvarchar(4000) NULL, [worktobeperformed] nvarchar(4000) NULL,
    [starttime] nvarchar(4000) NULL, [expiration] nvarchar(4000) NULL, [signed1] nvarchar(4000) NULL,
    [title1] nvarchar(4000) NULL, [signed2] nvarchar(4000) NULL
);
