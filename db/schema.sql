-- Schema of 幼儿园管理系统 for PostgreSQL. Everything lives in schema dbo (the connection's
-- search path is dbo,public), so the forms' T-SQL names dbo.X and X both resolve.
create schema if not exists dbo;
set search_path = dbo, public;
do $$ begin execute format('alter database %I set search_path = dbo, public', current_database()); end $$;

-- SQL-Server-named helpers the forms' T-SQL calls.
create function dbo.isnull(anyelement, anyelement) returns anyelement language sql immutable as 'select coalesce($1, $2)';
create function dbo.getdate() returns timestamp language sql stable as 'select localtimestamp';
create function dbo.len(text) returns integer language sql immutable as 'select length(rtrim($1))';
create operator dbo.+ (leftarg = text, rightarg = text, function = textcat);

-- == issue 3: data layer ==


-- == issue 5: 003 forms ==
-- operation log (FrmCZRZ)
create table dbo.T_Log (LogID serial primary key, MK text, CZNR text, CZSJ timestamp);
-- users (FrmUser)
create table dbo.T_User (UserID text primary key, UserName text, PY text, ParkName text, ClassName text,
  Post text, Status text, Phone text, Wechat text);
-- data dictionary (FrmSJZD)
create table dbo.T_SJZD (ID serial primary key, ZDMC text);


-- == issue 6: goods ==


-- == issue 7: 002 forms A-G ==


-- == issue 8: 002 forms J-R ==
-- pupils, with their attendance, overtime, fees and settlements (FrmKQJL, FrmJBCX, FrmLRFY, FrmQZSH, FrmJZCX)
create table dbo.T_YE (ID serial primary key, XM text, PY text, SFZH text, NJ text, BJ text);
create table dbo.T_KQ (ID serial primary key, YEID int references dbo.T_YE, RQ date, ZT text);
create table dbo.T_JB (ID serial primary key, YEID int references dbo.T_YE, RQ date, XS numeric(6,1), BZ text);
create table dbo.T_JZ (LSH text primary key, YEID int references dbo.T_YE, RQ date, JE numeric(12,2), ZFFS text);
create table dbo.T_FY (ID serial primary key, YEID int references dbo.T_YE, RQ date, XM text, JE numeric(12,2), LSH text references dbo.T_JZ);
-- staff archive, wage standards and wages (FrmJGDA, FrmJGGZ)
create table dbo.T_Staff (ID serial primary key, BM text, XM text, XB text, CSRQ date, SFZH text, Dept text, ZW text,
  RYRQ date, ZT text, SJ text, BZ text, GRJJ text, LW text);
create table dbo.T_WageStd (ID serial primary key, MC text, JE numeric(12,2));
create table dbo.T_Wage (ID serial primary key, StaffID int references dbo.T_Staff on delete cascade, RQ date, GZBZ text, JE numeric(12,2), BZ text);
-- income and expense items, LB 收入 or 支出 (FrmQTSZ)
create table dbo.T_SZXM (ID serial primary key, MC text, LB text);
-- diaries (FrmRJGL)
create table dbo.T_RJ (ID serial primary key, Park text, LB text, RQ date, BT text, ZW text, SXR text);



-- == issue 9: 002 forms S-Z ==
-- Pupils (幼儿): ClassYear is the enrolment date; FrmXMCX/FrmXMHZ compare it with long-date text.
create table dbo.T_Student (PersonID text primary key, area text, OwnerID text, Std_IsDel int not null default 0,
  ClassYear date, Std_Name text, Std_Sex text, Std_Birth date, Std_Nation text, Std_NativePlace text,
  Std_HomeAddress text, Std_FatherName text, Std_FatherTel text, Std_MotherName text, Std_MotherTel text,
  Std_ParentName text, Std_Grade text, Std_Class text, Std_State text,
  Std_FeeItemTotal numeric(12,2), Std_FeeItemTotalYJ numeric(12,2));
create table dbo.T_Finance (PersonID text, Fin_Date date, Fin_Item text, Fin_Money numeric(12,2));
create table dbo.T_Branch_Area (BranchID text, area text);
create table dbo.T_Dev_Std_Link (F_PID text, F_Channel text);
create table dbo.T_Std_Check (PersonID text, Chk_Date date, Chk_Height numeric(5,1), Chk_Weight numeric(5,1), Chk_Result text);
create table dbo.T_Std_Attendance (PersonID text, Att_Date date, Att_Type text);
create table dbo.学生表 ();
-- Grades (年级), school years (年份), classes (班级) and class states of FrmXQKQ.
create table dbo.TD_RXNF (NFID text primary key, NFMC text);
create table dbo.TD_RXNJ (NJID text primary key, NJMC text, NF text);
create table dbo.TD_BJZT (ID text primary key, MC text);
create table dbo.TD_XSBJ (PKID serial primary key, BJID text, BJMC text, NJID text, NJMC text, ZWH text, RSXZ int,
  BZRID text, HJZT text, YJKSSJ date, YJJSSJ date, EJKSSJ date, EJJSSJ date, ZT text, BJJS text default '0', TSZY text);
create table dbo.TD_JXRWPZB (NJID text);


-- == issue 10: device ==
