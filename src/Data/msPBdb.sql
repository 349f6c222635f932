CREATE TABLE [PhoneBook] (
    [refid] nvarchar(4000) NULL, [accountno] nvarchar(4000) NULL, [company] nvarchar(4000) NULL,
    [firstname] nvarchar(4000) NULL, [lastname] nvarchar(4000) NULL, [title] nvarchar(4000) NULL,
    [address] nvarchar(4000) NULL, [city] nvarchar(4000) NULL, [state] nvarchar(4000) NULL,
    [zip] nvarchar(4000) NULL, [phoneno] nvarchar(4000) NULL, [faxno] nvarchar(4000) NULL,
    [email] nvarchar(4000) NULL, [website] nvarchar(4000) NULL, [altphone] nvarchar(4000) NULL,
    [altemail] nvarchar(4000) NULL, [altadd] nvarchar(4000) NULL
);
