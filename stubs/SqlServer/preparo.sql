-- Stands in for SQL Server: PostgreSQL side of the stand-in (T-SQL functions, operators and casts), run once on a new database.
create schema if not exists ext;
create extension if not exists citext schema ext;
set search_path = public, tsql, ext;
create schema if not exists tsql;
grant usage on schema ext, tsql to public;

-- character columns are citext: case-insensitive; = and <> also ignore trailing blanks, as SQL Server does
create or replace function tsql.ci_eq(citext, citext) returns boolean language sql immutable strict as
  'select rtrim($1::text)::citext operator(ext.=) rtrim($2::text)::citext';
create or replace function tsql.ci_ne(citext, citext) returns boolean language sql immutable strict as
  'select rtrim($1::text)::citext operator(ext.<>) rtrim($2::text)::citext';
create operator tsql.= (leftarg = citext, rightarg = citext, function = tsql.ci_eq, commutator = operator(tsql.=), negator = operator(tsql.<>));
create operator tsql.<> (leftarg = citext, rightarg = citext, function = tsql.ci_ne, commutator = operator(tsql.<>), negator = operator(tsql.=));

-- string concatenation with +
create or replace function tsql.concatena(text, text) returns text language sql immutable strict as 'select $1 || $2';
create or replace function tsql.concatena(citext, citext) returns citext language sql immutable strict as 'select ($1::text || $2::text)::citext';
create operator tsql.+ (leftarg = text, rightarg = text, function = tsql.concatena);
create operator tsql.+ (leftarg = citext, rightarg = citext, function = tsql.concatena);

-- bit columns are boolean, compared and assigned with 0/1
create or replace function tsql.bit_eq(boolean, integer) returns boolean language sql immutable strict as 'select $1 = ($2 <> 0)';
create or replace function tsql.bit_eq(integer, boolean) returns boolean language sql immutable strict as 'select ($1 <> 0) = $2';
create or replace function tsql.bit_ne(boolean, integer) returns boolean language sql immutable strict as 'select $1 <> ($2 <> 0)';
create or replace function tsql.bit_ne(integer, boolean) returns boolean language sql immutable strict as 'select ($1 <> 0) <> $2';
create operator tsql.= (leftarg = boolean, rightarg = integer, function = tsql.bit_eq, commutator = operator(tsql.=), negator = operator(tsql.<>));
create operator tsql.= (leftarg = integer, rightarg = boolean, function = tsql.bit_eq, commutator = operator(tsql.=), negator = operator(tsql.<>));
create operator tsql.<> (leftarg = boolean, rightarg = integer, function = tsql.bit_ne, commutator = operator(tsql.<>), negator = operator(tsql.=));
create operator tsql.<> (leftarg = integer, rightarg = boolean, function = tsql.bit_ne, commutator = operator(tsql.<>), negator = operator(tsql.=));
update pg_cast set castcontext = 'a'
 where (castsource, casttarget) in (('integer'::regtype, 'boolean'::regtype), ('boolean'::regtype, 'integer'::regtype));
-- isnull(x, y) is coalesce; a bit column with a 0/1 default stays a bit
create or replace function tsql.isnull(anycompatible, anycompatible) returns anycompatible language sql immutable as 'select coalesce($1, $2)';
create or replace function tsql.isnull(boolean, integer) returns boolean language sql immutable as 'select coalesce($1, $2 <> 0)';

-- getdate() and date arithmetic in days
create or replace function tsql.getdate() returns timestamp language sql volatile as 'select clock_timestamp()::timestamp(3)';
create or replace function tsql.dias_soma(timestamp, integer) returns timestamp language sql immutable strict as 'select $1 + $2 * interval ''1 day''';
create or replace function tsql.dias_subtrai(timestamp, integer) returns timestamp language sql immutable strict as 'select $1 - $2 * interval ''1 day''';
create operator tsql.+ (leftarg = timestamp, rightarg = integer, function = tsql.dias_soma);
create operator tsql.- (leftarg = timestamp, rightarg = integer, function = tsql.dias_subtrai);
create or replace function tsql.datediff(text, timestamp, timestamp) returns integer language sql immutable strict as $$
  select case lower($1)
    when 'year' then extract(year from $3)::int - extract(year from $2)::int
    when 'yy' then extract(year from $3)::int - extract(year from $2)::int
    when 'month' then (extract(year from $3)::int - extract(year from $2)::int) * 12 + extract(month from $3)::int - extract(month from $2)::int
    when 'mm' then (extract(year from $3)::int - extract(year from $2)::int) * 12 + extract(month from $3)::int - extract(month from $2)::int
    when 'hour' then floor(extract(epoch from date_trunc('hour', $3)) / 3600)::int - floor(extract(epoch from date_trunc('hour', $2)) / 3600)::int
    when 'minute' then floor(extract(epoch from date_trunc('minute', $3)) / 60)::int - floor(extract(epoch from date_trunc('minute', $2)) / 60)::int
    when 'second' then floor(extract(epoch from date_trunc('second', $3)))::int - floor(extract(epoch from date_trunc('second', $2)))::int
    else $3::date - $2::date end $$;
create or replace function tsql.dateadd(text, integer, timestamp) returns timestamp language sql immutable strict as $$
  select case lower($1)
    when 'year' then $3 + $2 * interval '1 year'
    when 'month' then $3 + $2 * interval '1 month'
    when 'hour' then $3 + $2 * interval '1 hour'
    when 'minute' then $3 + $2 * interval '1 minute'
    when 'second' then $3 + $2 * interval '1 second'
    else $3 + $2 * interval '1 day' end $$;
create or replace function tsql.year(timestamp) returns integer language sql immutable strict as 'select extract(year from $1)::int';
create or replace function tsql.month(timestamp) returns integer language sql immutable strict as 'select extract(month from $1)::int';
create or replace function tsql.day(timestamp) returns integer language sql immutable strict as 'select extract(day from $1)::int';
create or replace function tsql.round(double precision, integer) returns double precision language sql immutable strict as 'select round($1::numeric, $2)::double precision';
create or replace function tsql.len(text) returns integer language sql immutable strict as 'select length(rtrim($1))';
create or replace function tsql.convert103(timestamp) returns citext language sql immutable strict as 'select to_char($1, ''DD/MM/YYYY'')::citext';

-- strings that hold dates (dd/mm/yyyy) are assigned to date columns
create or replace function tsql.texto_data(citext) returns date language sql stable strict as 'select $1::text::date';
create or replace function tsql.texto_datahora(citext) returns timestamp language sql stable strict as 'select $1::text::timestamp';
create cast (citext as date) with function tsql.texto_data(citext) as assignment;
create cast (citext as timestamp) with function tsql.texto_datahora(citext) as assignment;

-- a string compared with an int is converted to int, as SQL Server does
create or replace function tsql.num_eq(citext, integer) returns boolean language sql immutable strict as 'select btrim($1::text)::numeric = $2';
create or replace function tsql.num_eq(integer, citext) returns boolean language sql immutable strict as 'select $1 = btrim($2::text)::numeric';
create or replace function tsql.num_ne(citext, integer) returns boolean language sql immutable strict as 'select btrim($1::text)::numeric <> $2';
create or replace function tsql.num_ne(integer, citext) returns boolean language sql immutable strict as 'select $1 <> btrim($2::text)::numeric';
create operator tsql.= (leftarg = citext, rightarg = integer, function = tsql.num_eq, commutator = operator(tsql.=), negator = operator(tsql.<>));
create operator tsql.= (leftarg = integer, rightarg = citext, function = tsql.num_eq, commutator = operator(tsql.=), negator = operator(tsql.<>));
create operator tsql.<> (leftarg = citext, rightarg = integer, function = tsql.num_ne, commutator = operator(tsql.<>), negator = operator(tsql.=));
create operator tsql.<> (leftarg = integer, rightarg = citext, function = tsql.num_ne, commutator = operator(tsql.<>), negator = operator(tsql.=));

-- the program's maintenance procedure: rebuilds the indexes of every table
create or replace function tsql.sp_lordanorreindexar(banco text) returns integer language plpgsql as $$
declare r record;
begin
  for r in select tablename from pg_tables where schemaname = 'public' loop
    execute format('reindex table public.%I', r.tablename);
  end loop;
  return 0;
end $$;

-- cast(x as int) truncates in T-SQL
create or replace function tsql.trunca(numeric) returns numeric language sql immutable strict as 'select trunc($1)';
create or replace function tsql.trunca(double precision) returns double precision language sql immutable strict as 'select trunc($1)';
create or replace function tsql.trunca(integer) returns integer language sql immutable strict as 'select $1';
create or replace function tsql.trunca(bigint) returns bigint language sql immutable strict as 'select $1';
create or replace function tsql.trunca(boolean) returns boolean language sql immutable strict as 'select $1';
-- and a blank string cast to int is 0
create or replace function tsql.trunca(text) returns text language sql immutable strict as 'select case when btrim($1) = '''' then ''0'' else $1 end';
create or replace function tsql.trunca(citext) returns citext language sql immutable strict as 'select case when btrim($1::text) = '''' then ''0'' else $1 end';
