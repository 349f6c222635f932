CREATE TABLE [schedule] (
    [taskid] nvarchar(4000) NULL, [tasktype] nvarchar(4000) NULL, [taskpriority] nvarchar(4000) NULL,
    [Personnel1] nvarchar(4000) NULL, [personnel2] nvarchar(4000) NULL, [Personnel3] nvarchar(4000) NULL,
    [scheduledate] nvarchar(4000) NULL, [schedulestart] nvarchar(4000) NULL,
    [scheduleend] nvarchar(4000) NULL, [starttime] nvarchar(4000) NULL, [endtime] nvarchar(4000) NULL,
    [requestby] nvarchar(4000) NULL, [estdowntime] nvarchar(4000) NULL,
    [recurrencefreq] nvarchar(4000) NULL, [reccurenceends] nvarchar(4000) NULL,
    [client] nvarchar(4000) NULL, [classification] nvarchar(4000) NULL,
    [instructions] nvarchar(4000) NULL, [safetyinstructions] nvarchar(4000) NULL,
    [Comments] nvarchar(4000) NULL, [Completedate] nvarchar(4000) NULL,
    [inspectedby] nvarchar(4000) NULL, [timedownhr] nvarchar(4000) NULL,
    [timedownmin] nvarchar(4000) NULL, [metervalue] nvarchar(4000) NULL,
    [completionNotes] nvarchar(4000) NULL, [completedstatus] nvarchar(4000) NULL,
    [nextrun] nvarchar(4000) NULL
);
CREATE TABLE [laborTB] (
    [taskid] nvarchar(4000) NULL, [refid] nvarchar(4000) NULL, [name] nvarchar(4000) NULL,
    [title] nvarchar(4000) NULL
);
CREATE TABLE [partused] (
    [taskid] nvarchar(4000) NULL, [description] nvarchar(4000) NULL, [partnumber] nvarchar(4000) NULL,
    [qtyneeded] nvarchar(4000) NULL, [qtyused] nvarchar(4000) NULL
);
CREATE TABLE [safetymanagement] (
    [refid] nvarchar(4000) NULL, [name] nvarchar(4000) NULL, [sex] nvarchar(4000) NULL,
    [age] nvarchar(4000) NULL, [hiredate] nvarchar(4000) NULL, [accidenttype] nvarchar(4000) NULL,
    [workstatus] nvarchar(4000) NULL, [damagenature] nvarchar(4000) NULL,
    [equipmentdamage] nvarchar(4000) NULL, [dateofincident] nvarchar(4000) NULL,
    [timeofincident] nvarchar(4000) NULL, [nameofwitness] nvarchar(4000) NULL,
    [natureofinjuries] nvarchar(4000) NULL, [costofdamage] nvarchar(4000) NULL,
    [damagelocation] nvarchar(4000) NULL, [jobprocedure] nvarchar(4000) NULL,
    [jobassignment] nvarchar(4000) NULL, [jobinstructions] nvarchar(4000) NULL,
    [incidentdescription] nvarchar(4000) NULL, [treamentprovided] nvarchar(4000) NULL,
    [risk] nvarchar(4000) NULL, [reccurencechance] nvarchar(4000) NULL,
    [immediatecause] nvarchar(4000) NULL, [basiccause] nvarchar(4000) NULL,
    [rootcause] nvarchar(4000) NULL, [corrective] nvarchar(4000) NULL,
    [healthsafety] nvarchar(4000) NULL, [investigationby] nvarchar(4000) NULL,
    [supervisor] nvarchar(4000) NULL, [safetymanger] nvarchar(4000) NULL,
    [platmanger] nvarchar(4000) NULL
);
CREATE TABLE [witness] (
    [witnessreporttype] nvarchar(4000) NULL, [witnessaccdescription] nvarchar(4000) NULL,
    [witnesinjurystate] nvarchar(4000) NULL, [witwhathappend] nvarchar(4000) NULL,
    [witnessfirsthandview] nvarchar(4000) NULL, [witsourceofinfo] nvarchar(4000) NULL,
    [witdidthevictimquit] nvarchar(4000) NULL, [harmingequipment] nvarchar(4000) NULL,
    [witname] nvarchar(4000) NULL, [witjobtitle] nvarchar(4000) NULL,
    [witdatereported] nvarchar(4000) NULL
);
