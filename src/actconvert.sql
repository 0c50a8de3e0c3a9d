-- ActConverter database schema (SQL Server).
-- The ten tables of the typed DataSet actconvertDataSet, columns in the DataSet's order.
-- Run it in an empty database named actconvert.

CREATE TABLE [dbo].[patern_tbl] (
    [patern_id]      nchar(10)     NOT NULL,
    [patern_name]    varchar(50)   NOT NULL,
    [jpn_chg_flg]    bit           NOT NULL,
    [jpn_chg_cd]     char(10)      NULL,
    [sum_flg]        bit           NOT NULL,
    [sepa_char_i]    char(10)      NOT NULL,
    [sepa_char_o]    char(10)      NULL,
    [siege_char_i]   char(10)      NULL,
    [siege_char_o]   char(10)      NULL,
    [patern_exp]     varchar(max)  NULL,
    [head_posision]  tinyint       NOT NULL,
    [data_posision]  tinyint       NOT NULL,
    [head_out]       bit           NULL,
    [cv_aft_job]     bit           NULL,
    CONSTRAINT [PK_patern_tbl] PRIMARY KEY ([patern_id])
);
GO

CREATE TABLE [dbo].[icnv_tbl] (
    [patern_id]       nchar(10)     NOT NULL,
    [i_position_no]   smallint      NOT NULL,
    [i_item_no]       smallint      NOT NULL,
    [i_item_name]     varchar(50)   NULL,
    [i_item_type]     bit           NOT NULL,
    [sum_sort_key]    bit           NOT NULL,
    [priority_order]  char(10)      NULL,
    [sort_order]      bit           NOT NULL,
    CONSTRAINT [PK_icnv_tbl] PRIMARY KEY ([patern_id], [i_position_no])
);
GO

CREATE TABLE [dbo].[ocnv_tbl] (
    [patern_id]      nchar(10)     NOT NULL,
    [o_position_no]  smallint      NOT NULL,
    [o_item_no]      smallint      NOT NULL,
    [o_item_name]    varchar(50)   NULL,
    [i_position_no]  smallint      NULL,
    CONSTRAINT [PK_ocnv_tbl] PRIMARY KEY ([patern_id], [o_position_no])
);
GO

CREATE TABLE [dbo].[ocnv_cal_tbl] (
    [patern_id]      nchar(10)     NOT NULL,
    [o_position_no]  smallint      NOT NULL,
    [cal_way]        text          NOT NULL,
    CONSTRAINT [PK_ocnv_cal_tbl] PRIMARY KEY ([patern_id], [o_position_no])
);
GO

CREATE TABLE [dbo].[ocnv_cal_tbl2] (
    [patern_id]      nchar(10)     NOT NULL,
    [o_position_no]  smallint      NOT NULL,
    [cal_way]        tinyint       NOT NULL,
    [no]             int           NOT NULL,
    [cal_area1]      varchar(100)  NULL,
    [cal_area2]      varchar(100)  NULL,
    [cal_area3]      varchar(100)  NULL,
    [cal_area4]      varchar(100)  NULL,
    [cal_area5]      varchar(100)  NULL,
    [cal_area6]      varchar(100)  NULL,
    [cal_area7]      varchar(100)  NULL,
    [cal_area8]      varchar(100)  NULL,
    [cal_area9]      varchar(100)  NULL,
    [cal_area10]     varchar(100)  NULL,
    CONSTRAINT [PK_ocnv_cal_tbl2] PRIMARY KEY ([patern_id], [o_position_no], [cal_way], [no])
);
GO

CREATE TABLE [dbo].[ocnv_cva_tbl] (
    [patern_id]    nchar(10)     NOT NULL,
    [job_order1]   smallint      NULL,
    [sort_cond1]   text          NULL,
    [sort_cond2]   text          NULL,
    [sort_cond3]   text          NULL,
    [sort_cond4]   text          NULL,
    [sort_cond5]   text          NULL,
    [sort_cond6]   text          NULL,
    [sort_cond7]   text          NULL,
    [sort_cond8]   text          NULL,
    [sort_cond9]   text          NULL,
    [sort_cond10]  text          NULL,
    [job_order2]   smallint      NULL,
    [del_cond1]    text          NULL,
    [del_cond2]    text          NULL,
    [del_cond3]    text          NULL,
    [del_cond4]    text          NULL,
    [del_cond5]    text          NULL,
    [job_order3]   smallint      NULL,
    [copy_cond1]   text          NULL,
    [copy_cond2]   text          NULL,
    [copy_cond3]   text          NULL,
    [copy_cond4]   text          NULL,
    [copy_cond5]   text          NULL,
    [copycont1]    text          NULL,
    [copycont2]    text          NULL,
    [copycont3]    text          NULL,
    [copycont4]    text          NULL,
    [copycont5]    text          NULL,
    [job_order4]   smallint      NULL,
    [edt_cond1]    text          NULL,
    [edt_cond2]    text          NULL,
    [edt_cond3]    text          NULL,
    [edt_cond4]    text          NULL,
    [edt_cond5]    text          NULL,
    [edt_cond6]    text          NULL,
    [edt_cond7]    text          NULL,
    [edt_cond8]    text          NULL,
    [edt_cond9]    text          NULL,
    [edt_cond10]   text          NULL,
    [edt_cont1]    text          NULL,
    [edt_cont2]    text          NULL,
    [edt_cont3]    text          NULL,
    [edt_cont4]    text          NULL,
    [edt_cont5]    text          NULL,
    [edt_cont6]    text          NULL,
    [edt_cont7]    text          NULL,
    [edt_cont8]    text          NULL,
    [edt_cont9]    text          NULL,
    [edt_cont10]   text          NULL,
    CONSTRAINT [PK_ocnv_cva_tbl] PRIMARY KEY ([patern_id])
);
GO

CREATE TABLE [dbo].[ocnv_cva_edt_tbl] (
    [patern_id]      nchar(10)     NOT NULL,
    [o_position_no]  smallint      NOT NULL,
    [o_item_type]    bit           NOT NULL,
    [o_item_under]   int           NOT NULL,
    [cal_way]        text          NULL,
    CONSTRAINT [PK_ocnv_cva_edt_tbl] PRIMARY KEY ([patern_id], [o_position_no])
);
GO

CREATE TABLE [dbo].[pshd_tbl] (
    [patern_id]    nchar(10)     NOT NULL,
    [out_r]        varchar(50)   NOT NULL,
    [record_text]  text          NOT NULL,
    CONSTRAINT [PK_pshd_tbl] PRIMARY KEY ([patern_id], [out_r])
);
GO

CREATE TABLE [dbo].[jdl_tbl] (
    [patern_id]  nchar(10)     NOT NULL,
    [j_1]        char(10)      NULL,
    [j_2]        char(10)      NULL,
    [J_3]        char(10)      NULL,
    [j_4]        char(10)      NULL,
    [j_5]        char(10)      NULL,
    [j_6]        char(10)      NULL,
    [j_7]        char(10)      NULL,
    [j_8]        char(10)      NULL,
    [j_9]        char(10)      NULL,
    [j_10]       char(10)      NULL,
    CONSTRAINT [PK_jdl_tbl] PRIMARY KEY ([patern_id])
);
GO

CREATE TABLE [dbo].[kick_tbl] (
    [patern_id]      nchar(10)     NOT NULL,
    [inp_file_name]  text          NOT NULL,
    [out_file_name]  text          NOT NULL,
    CONSTRAINT [PK_kick_tbl] PRIMARY KEY ([patern_id])
);
GO
