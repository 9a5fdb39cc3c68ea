-- The Crime_File_System database: the tables of the registers and the login, in plain T-SQL.
CREATE TABLE [dbo].[FIR_table] (
    [FIRID]          NCHAR (10)      NOT NULL,
    [Act]            DECIMAL (18, 0) NOT NULL,
    [District]       NTEXT           NOT NULL,
    [date_of_fir]    SMALLDATETIME   NOT NULL,
    [Name_of_info]   NTEXT           NOT NULL,
    [Add_of_info]    NTEXT           NOT NULL,
    [Place_of_incid] NTEXT           NOT NULL,
    [fir_dit]        NTEXT           NOT NULL,
    [Name_of_crim]   NTEXT           NOT NULL,
    [Add_of_crim]    NTEXT           NOT NULL,
    CONSTRAINT [PK_FIR_table] PRIMARY KEY ([FIRID])
);

CREATE TABLE [dbo].[complain_table] (
    [Case_ID]        NCHAR (10)    NOT NULL,
    [Distrit]        NTEXT         NOT NULL,
    [Date_of_cr]     SMALLDATETIME NOT NULL,
    [name_of_com]    NTEXT         NOT NULL,
    [Add_of_com]     NTEXT         NOT NULL,
    [Place_of_incid] NTEXT         NOT NULL,
    [case_dit]       NTEXT         NOT NULL,
    [Name_of_cir]    NTEXT         NOT NULL,
    [Add_of_cri]     NTEXT         NOT NULL,
    [Name_of_wit]    NTEXT         NOT NULL,
    [Add_of_wit]     NTEXT         NOT NULL
);

CREATE TABLE [dbo].[criminal_table] (
    [Case_ID]    NCHAR (10)    NOT NULL,
    [District]   NTEXT         NOT NULL,
    [Date_of_cr] SMALLDATETIME NOT NULL,
    [Name_of_com] NTEXT        NOT NULL,
    [add_of_com] NTEXT         NOT NULL,
    [Des_of_cri] NTEXT         NOT NULL,
    [off_of_cri] NTEXT         NOT NULL,
    [con_of_cri] NTEXT         NOT NULL,
    [Action_cri] NTEXT         NOT NULL,
    [cri_photo]  IMAGE         NOT NULL,
    CONSTRAINT [PK_criminal_table] PRIMARY KEY ([Case_ID])
);

CREATE TABLE [dbo].[Postmortem_table] (
    [Post_image]     IMAGE           NOT NULL,
    [Post_mortem_ID] DECIMAL (18, 0) NOT NULL,
    [Disti]          NTEXT           NOT NULL,
    [Date_of_pm]     SMALLDATETIME   NOT NULL,
    [Name_of_vic]    NTEXT           NOT NULL,
    [date_of_vic_pm] SMALLDATETIME   NOT NULL,
    [Add_of_vic]     NTEXT           NOT NULL,
    [name_of_info]   NTEXT           NOT NULL,
    [Add_of_info]    NTEXT           NOT NULL,
    [pm_result]      NTEXT           NOT NULL,
    [Sucide_c]       NTEXT           NOT NULL,
    [Morder_c]       NTEXT           NOT NULL,
    [Name_of_cri]    NTEXT           NOT NULL,
    [Add_of_cri]     NTEXT           NOT NULL,
    CONSTRAINT [PK_Postmortem_table] PRIMARY KEY ([Post_mortem_ID])
);

CREATE TABLE [dbo].[Table_1] (
    [Username] NCHAR (10) NOT NULL,
    [Password] NCHAR (10) NOT NULL
);

-- The starting account.
INSERT INTO [dbo].[Table_1] ([Username], [Password]) VALUES ('admin', 'admin');
