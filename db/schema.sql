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
-- Centres, parks, grades and classes (FrmBJSZ).
create table dbo.center (center_id varchar(20) primary key, name varchar(50));
create table dbo.park (id integer primary key, name varchar(50), centerid varchar(20));
create table dbo.nj (id integer primary key, name varchar(20), number integer, centerid varchar(20), schoolid integer);
create table dbo.bj (id serial primary key, centerid varchar(20), school_id integer, nj integer, j integer,
  name varchar(50), tel varchar(30), name_py varchar(50), address varchar(100), flag integer);
-- Departments, their classes (F_ParentID '000000000000' at the top) and students (FrmCJCX, FrmCJLR).
create table dbo.ks (f_ksid varchar(12) primary key, ksmc varchar(50));
create table dbo.bjxx (f_bjid varchar(12) primary key, f_name varchar(50), f_parentid varchar(12), f_ksid varchar(12));
create table dbo.xsxx (f_xsid varchar(20) primary key, f_name varchar(50), f_bjid varchar(12));
create view dbo.vie_BJ_info as
  select b.f_name, b.f_bjid, b.f_parentid, b.f_ksid, k.ksmc from dbo.bjxx b join dbo.ks k on k.f_ksid = b.f_ksid;
create view dbo.vie_XS_info as
  select b.ksmc, b.f_ksid, x.f_bjid, x.f_xsid, x.f_name, x.f_name as f_xm from dbo.xsxx x join dbo.vie_BJ_info b on b.f_bjid = x.f_bjid;


-- == issue 8: 002 forms J-R ==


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
