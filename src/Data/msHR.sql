CREATE TABLE [contact] (
    [refid] nvarchar(4000) NULL, [name] nvarchar(4000) NULL, [position] nvarchar(4000) NULL,
    [address] nvarchar(4000) NULL, [city] nvarchar(4000) NULL, [state] nvarchar(4000) NULL,
    [phone] nvarchar(4000) NULL, [details] nvarchar(4000) NULL, [email] nvarchar(4000) NULL,
    [ssn] nvarchar(4000) NULL, [dob] nvarchar(4000) NULL, [sex] nvarchar(4000) NULL,
    [hiredate] nvarchar(4000) NULL, [payrate] nvarchar(4000) NULL, [jobsecurity] nvarchar(4000) NULL,
    [maritalstatus] nvarchar(4000) NULL, [emergencycontact] nvarchar(4000) NULL,
    [emergencyrel] nvarchar(4000) NULL, [emergencyphone] nvarchar(4000) NULL, [picture] image NULL
);
CREATE TABLE [documentinfo] (
    [refid] nvarchar(50) NOT NULL, [documentinfo] nvarchar(4000) NULL,
    [filename] nvarchar(4000) NULL
);
CREATE TABLE [healthRecord] (
    [refid] nvarchar(50) NOT NULL PRIMARY KEY, [name] nvarchar(4000) NULL,
    [healthstatus] nvarchar(4000) NULL, [disease1details] nvarchar(4000) NULL,
    [familyhealth] nvarchar(4000) NULL, [familymedicalhistory] nvarchar(4000) NULL,
    [immunity] nvarchar(4000) NULL, [ears] nvarchar(4000) NULL, [eyes] nvarchar(4000) NULL,
    [pharynx] nvarchar(4000) NULL, [teeth] nvarchar(4000) NULL, [lynphaticglands] nvarchar(4000) NULL,
    [skin] nvarchar(4000) NULL, [circulatorysystem] nvarchar(4000) NULL,
    [bloodpressure] nvarchar(4000) NULL, [respiratorysystem] nvarchar(4000) NULL,
    [abdomen] nvarchar(4000) NULL, [urine] nvarchar(4000) NULL
);
CREATE TABLE [qualification] (
    [refid] nvarchar(4000) NULL, [name] nvarchar(4000) NULL, [date] nvarchar(4000) NULL,
    [description] nvarchar(4000) NULL, [certificate] nvarchar(4000) NULL,
    [institution] nvarchar(4000) NULL, [expirationdate] nvarchar(4000) NULL
);
