CREATE TABLE [WorkRequestTB] (
    [refid] nvarchar(4000) NULL, [estime] nvarchar(4000) NULL, [description] nvarchar(4000) NULL,
    [requestby] nvarchar(4000) NULL, [requestdate] nvarchar(4000) NULL,
    [classification] nvarchar(4000) NULL, [safetyinstructions] nvarchar(4000) NULL,
    [equipment] nvarchar(4000) NULL, [worktype] nvarchar(4000) NULL, [worktodo] nvarchar(4000) NULL,
    [comments] nvarchar(4000) NULL, [schedulestart] nvarchar(4000) NULL,
    [schedulend] nvarchar(4000) NULL, [assignedto] nvarchar(4000) NULL, [endtime] nvarchar(4000) NULL,
    [starttime] nvarchar(4000) NULL, [responsiblemanager] nvarchar(4000) NULL,
    [datecompleted] nvarchar(4000) NULL, [completedby] nvarchar(4000) NULL,
    [timedownhrs] nvarchar(4000) NULL, [timdownmins] nvarchar(4000) NULL,
    [metervalue] nvarchar(4000) NULL, [currentstatus] nvarchar(4000) NULL
);
