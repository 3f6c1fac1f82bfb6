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


-- == issue 9: 002 forms S-Z ==


-- == issue 10: device ==
