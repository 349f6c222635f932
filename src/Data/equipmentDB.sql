CREATE TABLE [equipments] (
    [refid] nvarchar(4000) NULL, [description] nvarchar(4000) NULL, [manufacturer] nvarchar(4000) NULL,
    [model] nvarchar(4000) NULL, [serial] nvarchar(4000) NULL, [assignedto] nvarchar(4000) NULL,
    [location] nvarchar(4000) NULL, [safetyinstuction] nvarchar(4000) NULL,
    [building] nvarchar(4000) NULL, [room] nvarchar(4000) NULL, [account] nvarchar(4000) NULL,
    [classification] nvarchar(4000) NULL, [vendor] nvarchar(4000) NULL,
    [meterreading] nvarchar(4000) NULL, [metertype] nvarchar(4000) NULL
);
CREATE TABLE [notes] (
    [EquipmentName] nvarchar(4000) NULL, [date] nvarchar(4000) NULL, [entry] nvarchar(4000) NULL,
    [notes] nvarchar(4000) NULL
);
