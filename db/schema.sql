-- Schema of 幼儿园管理系统 for PostgreSQL. Everything lives in schema dbo (the connection's
-- search path is dbo,public), so the forms' T-SQL names dbo.X and X both resolve.
create schema if not exists dbo;
set search_path = dbo, public;
do $$ begin execute format('alter database %I set search_path = dbo, public', current_database()); end $$;

-- SQL-Server-named helpers the forms' T-SQL calls.
create function dbo.getdate() returns timestamp language sql stable as 'select localtimestamp';
create operator dbo.+ (leftarg = text, rightarg = text, function = textcat);

-- operation log (FrmCZRZ)
create table dbo.T_Log (LogID serial primary key, MK text, CZNR text, CZSJ timestamp);
-- users (FrmUser)
create table dbo.T_User (UserID text primary key, UserName text, PY text, ParkName text, ClassName text,
  Post text, Status text, Phone text, Wechat text);
-- data dictionary (FrmSJZD)
create table dbo.T_SJZD (ID serial primary key, ZDMC text);


-- Stores, categories, suppliers, issuing units and the unit's name on bills.
create table dbo.KFSZ (KFDM varchar(20) primary key, KFMC varchar(50), PY varchar(20), AreaID varchar(20));
create table dbo.SPLB (LBDM varchar(20) primary key, LBMC varchar(50));
create table dbo.GHDW (DWDM varchar(20) primary key, DWMC varchar(100), PY varchar(20), BZ varchar(200));
create table dbo.CKDW (DWMC varchar(100) primary key);
create table dbo.DWXX (DW varchar(100));
create table dbo.Declarer (KFDM varchar(20), LX integer, XM varchar(50));
-- Goods issue vouchers (head per voucher, lines by voucher number) for a bill period.
create table dbo.SPCKMain (ID serial primary key, Nian integer, Yue integer, KFDM varchar(20), PZH varchar(30), RQ timestamp, CKDW varchar(100));
create table dbo.SPCKInfo (PZH varchar(30), MC varchar(50), GG varchar(50), DW varchar(10), SL numeric(12,2), DJ numeric(12,2));
-- Goods receipt vouchers, stock, materials catalogue.
create table dbo.SPRKMain (ID serial primary key, KFDM varchar(20), PZH varchar(30), RQ timestamp, GHDW varchar(100));
create table dbo.SPRKInfo (PZH varchar(30), MC varchar(50), GG varchar(50), DW varchar(10), PH varchar(30), SL numeric(12,2), JJ numeric(12,2), SJ numeric(12,2));
create table dbo.SPKC (KFDM varchar(20), SPDM varchar(20), MC varchar(50), GG varchar(50), DW varchar(10), SL numeric(12,2));
create table dbo.WZML (BM varchar(5) primary key, MC varchar(50), GG varchar(50), DW varchar(10), LB varchar(20));

create function dbo.SelectShangPinOutMain(_nian text, _yue text, _kfdm text, _begin timestamp, _end timestamp, _pzh text)
returns table (ID integer, RQ timestamp, PZH varchar, CKDW varchar) language sql stable as $$
  select m.ID, m.RQ, m.PZH, m.CKDW from dbo.SPCKMain m
  where m.Nian = $1::int and m.Yue = $2::int and m.KFDM = $3
    and ($6 = '' and m.RQ::date between $4::date and $5::date or $6 <> '' and m.PZH = $6)
  order by m.RQ, m.PZH $$;

create function dbo.SelectShangPinOutInfo(_nian text, _yue text, _kfdm text)
returns table (PZH varchar, MC varchar, GG varchar, DW varchar, SL numeric, DJ numeric, JE numeric) language sql stable as $$
  select i.PZH, i.MC, i.GG, i.DW, i.SL, i.DJ, i.SL * i.DJ from dbo.SPCKInfo i join dbo.SPCKMain m on m.PZH = i.PZH
  where m.Nian = $1::int and m.Yue = $2::int and m.KFDM = $3 order by i.PZH $$;

create function dbo.DeclarerSelect(_kfdm text, _lx integer) returns table (XM varchar) language sql stable as $$
  select XM from dbo.Declarer where KFDM = $1 and LX = $2 $$;

-- Print data: voucher heads and lines in one shape (lines are copied into the heads' table by
-- position); pzh is a quoted list 'A','B' in the InMain pair.
create function dbo.PrintSelectShangPinOutInMainBill(_nian text, _yue text, _kfdm text, _pzh text)
returns table (PZH varchar, RQ timestamp, CKDW varchar, MC varchar, GG varchar, DW varchar, SL numeric, DJ numeric, JE numeric)
language plpgsql stable as $$ begin
  return query execute 'select m.PZH, m.RQ, m.CKDW, null::varchar, null::varchar, null::varchar, null::numeric, null::numeric,
      (select sum(i.SL * i.DJ) from dbo.SPCKInfo i where i.PZH = m.PZH)
    from dbo.SPCKMain m where m.Nian = $1::int and m.Yue = $2::int and m.KFDM = $3 and m.PZH in (' || _pzh || ') order by m.PZH'
    using _nian, _yue, _kfdm;
end $$;

create function dbo.PrintSelectShangPinOutInMainInfo(_nian text, _yue text, _kfdm text, _pzh text)
returns table (PZH varchar, RQ timestamp, CKDW varchar, MC varchar, GG varchar, DW varchar, SL numeric, DJ numeric, JE numeric)
language plpgsql stable as $$ begin
  return query execute 'select i.PZH, m.RQ, m.CKDW, i.MC, i.GG, i.DW, i.SL, i.DJ, i.SL * i.DJ
    from dbo.SPCKInfo i join dbo.SPCKMain m on m.PZH = i.PZH
    where m.Nian = $1::int and m.Yue = $2::int and m.KFDM = $3 and m.PZH in (' || _pzh || ') order by i.PZH'
    using _nian, _yue, _kfdm;
end $$;

-- One voucher (pzh is the plain voucher number).
create function dbo.PrintSelectShangPinOutMainBill(_nian text, _yue text, _kfdm text, _pzh text)
returns table (PZH varchar, RQ timestamp, CKDW varchar, MC varchar, GG varchar, DW varchar, SL numeric, DJ numeric, JE numeric)
language sql stable as $$ select * from dbo.PrintSelectShangPinOutInMainBill($1, $2, $3, quote_literal($4)) $$;

create function dbo.PrintSelectShangPinOutMainInfo(_nian text, _yue text, _kfdm text, _pzh text)
returns table (PZH varchar, RQ timestamp, CKDW varchar, MC varchar, GG varchar, DW varchar, SL numeric, DJ numeric, JE numeric)
language sql stable as $$ select * from dbo.PrintSelectShangPinOutInMainInfo($1, $2, $3, quote_literal($4)) $$;

-- Every line the store issued in the period.
create function dbo.PrintSelectShangPinOutBill(_nian text, _yue text, _kfdm text)
returns table (PZH varchar, RQ timestamp, CKDW varchar, MC varchar, GG varchar, DW varchar, SL numeric, DJ numeric, JE numeric)
language sql stable as $$
  select i.PZH, m.RQ, m.CKDW, i.MC, i.GG, i.DW, i.SL, i.DJ, i.SL * i.DJ from dbo.SPCKInfo i join dbo.SPCKMain m on m.PZH = i.PZH
  where m.Nian = $1::int and m.Yue = $2::int and m.KFDM = $3 order by m.RQ, i.PZH $$;

-- Goods receipts of a store by date range, or by voucher number when pzh is not empty.
create function dbo.SelectShangPinInMain(_kfdm text, _begin timestamp, _end timestamp, _pzh text)
returns table (ID integer, RQ timestamp, PZH varchar, GHDW varchar) language sql stable as $$
  select m.ID, m.RQ, m.PZH, m.GHDW from dbo.SPRKMain m
  where m.KFDM = $1 and ($4 = '' and m.RQ::date between $2::date and $3::date or $4 <> '' and m.PZH = $4)
  order by m.RQ, m.PZH $$;

create function dbo.SelectShangPinInInfo(_kfdm text, _begin timestamp, _end timestamp, _pzh text)
returns table (PZH varchar, MC varchar, GG varchar, DW varchar, PH varchar, SL numeric, JJ numeric, SJ numeric, JJJE numeric, SJJE numeric)
language sql stable as $$
  select i.PZH, i.MC, i.GG, i.DW, i.PH, i.SL, i.JJ, i.SJ, i.SL * i.JJ, i.SL * i.SJ
  from dbo.SPRKInfo i join dbo.SelectShangPinInMain($1, $2, $3, $4) m on m.PZH = i.PZH order by i.PZH $$;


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


-- overtime and settlements of the pupils (FrmJBCX, FrmQZSH, FrmJZCX); pupils, attendance and fees are
-- T_Student, T_Std_Attendance and T_Finance
create table dbo.T_JB (ID serial primary key, PersonID text, RQ date, XS numeric(6,1), BZ text);
create table dbo.T_JZ (LSH text primary key, PersonID text, RQ date, JE numeric(12,2), ZFFS text);
-- staff archive, wage standards and wages (FrmJGDA, FrmJGGZ)
create table dbo.T_Staff (ID serial primary key, BM text, XM text, XB text, CSRQ date, SFZH text, Dept text, ZW text,
  RYRQ date, ZT text, SJ text, BZ text, GRJJ text, LW text);
create table dbo.T_WageStd (ID serial primary key, MC text, JE numeric(12,2));
create table dbo.T_Wage (ID serial primary key, StaffID int, RQ date, GZBZ text, JE numeric(12,2), BZ text);
-- income and expense items, LB 收入 or 支出 (FrmQTSZ)
create table dbo.T_SZXM (ID serial primary key, MC text, LB text);
-- diaries (FrmRJGL)
create table dbo.T_RJ (ID serial primary key, Park text, LB text, RQ date, BT text, ZW text, SXR text);



-- Pupils (幼儿): ClassYear is the enrolment date; FrmXMCX/FrmXMHZ compare it with long-date text.
create table dbo.T_Student (PersonID text primary key, area text, OwnerID text, Std_IsDel int not null default 0,
  ClassYear date, Std_Name text, Std_Sex text, Std_Birth date, Std_Nation text, Std_NativePlace text,
  Std_HomeAddress text, Std_FatherName text, Std_FatherTel text, Std_MotherName text, Std_MotherTel text,
  Std_ParentName text, Std_Grade text, Std_Class text, Std_State text,
  Std_FeeItemTotal numeric(12,2), Std_FeeItemTotalYJ numeric(12,2), Std_Pinyin text, Std_IDCard text);
create table dbo.T_Finance (PersonID text, Fin_Date date, Fin_Item text, Fin_Money numeric(12,2), Fin_SettleNo text);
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
