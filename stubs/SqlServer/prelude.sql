-- Stand-in for SQL Server: T-SQL built-ins PostgreSQL can hold, created in schema public at every start (idempotent)
CREATE OR REPLACE FUNCTION public.isnull(anycompatible, anycompatible) RETURNS anycompatible LANGUAGE sql IMMUTABLE AS 'SELECT coalesce($1, $2)';
CREATE OR REPLACE FUNCTION public.isnull(text, text) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT coalesce($1, $2)';
CREATE OR REPLACE FUNCTION public.isnull(text, numeric) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT coalesce($1, $2::text)';
CREATE OR REPLACE FUNCTION public.isnull(boolean, integer) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT coalesce($1, $2 <> 0)';
CREATE OR REPLACE FUNCTION public.getdate() RETURNS timestamp LANGUAGE sql VOLATILE AS 'SELECT clock_timestamp()::timestamp(3)';
CREATE OR REPLACE FUNCTION public.len(text) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT length(rtrim($1))';
CREATE OR REPLACE FUNCTION public.len(numeric) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT length($1::text)';
CREATE OR REPLACE FUNCTION public.replicate(text, integer) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT CASE WHEN $2 >= 0 THEN repeat($1, $2) END';
CREATE OR REPLACE FUNCTION public.year(timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT extract(year FROM $1)::int';
CREATE OR REPLACE FUNCTION public.month(timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT extract(month FROM $1)::int';
CREATE OR REPLACE FUNCTION public.day(timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT extract(day FROM $1)::int';
CREATE OR REPLACE FUNCTION public.dateadd(text, numeric, timestamp) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $$
  SELECT $3 + trunc($2) * CASE lower($1) WHEN 'year' THEN interval '1 year' WHEN 'yy' THEN interval '1 year' WHEN 'yyyy' THEN interval '1 year'
    WHEN 'quarter' THEN interval '3 months' WHEN 'qq' THEN interval '3 months' WHEN 'q' THEN interval '3 months'
    WHEN 'month' THEN interval '1 month' WHEN 'mm' THEN interval '1 month' WHEN 'm' THEN interval '1 month'
    WHEN 'week' THEN interval '7 days' WHEN 'wk' THEN interval '7 days' WHEN 'ww' THEN interval '7 days'
    WHEN 'hour' THEN interval '1 hour' WHEN 'hh' THEN interval '1 hour' WHEN 'minute' THEN interval '1 minute' WHEN 'mi' THEN interval '1 minute' WHEN 'n' THEN interval '1 minute'
    WHEN 'second' THEN interval '1 second' WHEN 'ss' THEN interval '1 second' WHEN 's' THEN interval '1 second'
    WHEN 'millisecond' THEN interval '1 millisecond' WHEN 'ms' THEN interval '1 millisecond' ELSE interval '1 day' END $$;
CREATE OR REPLACE FUNCTION public.datepart(text, timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE lower($1) WHEN 'year' THEN extract(year FROM $2) WHEN 'yy' THEN extract(year FROM $2) WHEN 'yyyy' THEN extract(year FROM $2)
    WHEN 'quarter' THEN extract(quarter FROM $2) WHEN 'qq' THEN extract(quarter FROM $2) WHEN 'q' THEN extract(quarter FROM $2)
    WHEN 'month' THEN extract(month FROM $2) WHEN 'mm' THEN extract(month FROM $2) WHEN 'm' THEN extract(month FROM $2)
    WHEN 'dayofyear' THEN extract(doy FROM $2) WHEN 'dy' THEN extract(doy FROM $2) WHEN 'y' THEN extract(doy FROM $2)
    WHEN 'week' THEN (extract(doy FROM $2)::int + extract(dow FROM date_trunc('year', $2))::int - 1) / 7 + 1
    WHEN 'wk' THEN (extract(doy FROM $2)::int + extract(dow FROM date_trunc('year', $2))::int - 1) / 7 + 1
    WHEN 'ww' THEN (extract(doy FROM $2)::int + extract(dow FROM date_trunc('year', $2))::int - 1) / 7 + 1
    WHEN 'weekday' THEN extract(dow FROM $2) + 1 WHEN 'dw' THEN extract(dow FROM $2) + 1
    WHEN 'hour' THEN extract(hour FROM $2) WHEN 'hh' THEN extract(hour FROM $2)
    WHEN 'minute' THEN extract(minute FROM $2) WHEN 'mi' THEN extract(minute FROM $2) WHEN 'n' THEN extract(minute FROM $2)
    WHEN 'second' THEN trunc(extract(second FROM $2)) WHEN 'ss' THEN trunc(extract(second FROM $2)) WHEN 's' THEN trunc(extract(second FROM $2))
    ELSE extract(day FROM $2) END::int $$;
CREATE OR REPLACE FUNCTION public.datediff(text, timestamp, timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE lower($1)
    WHEN 'year' THEN extract(year FROM $3) - extract(year FROM $2) WHEN 'yy' THEN extract(year FROM $3) - extract(year FROM $2) WHEN 'yyyy' THEN extract(year FROM $3) - extract(year FROM $2)
    WHEN 'month' THEN (extract(year FROM $3) - extract(year FROM $2)) * 12 + extract(month FROM $3) - extract(month FROM $2)
    WHEN 'mm' THEN (extract(year FROM $3) - extract(year FROM $2)) * 12 + extract(month FROM $3) - extract(month FROM $2)
    WHEN 'm' THEN (extract(year FROM $3) - extract(year FROM $2)) * 12 + extract(month FROM $3) - extract(month FROM $2)
    WHEN 'week' THEN (($3::date - extract(dow FROM $3)::int) - ($2::date - extract(dow FROM $2)::int)) / 7
    WHEN 'wk' THEN (($3::date - extract(dow FROM $3)::int) - ($2::date - extract(dow FROM $2)::int)) / 7
    WHEN 'hour' THEN floor(extract(epoch FROM date_trunc('hour', $3) - date_trunc('hour', $2)) / 3600)
    WHEN 'hh' THEN floor(extract(epoch FROM date_trunc('hour', $3) - date_trunc('hour', $2)) / 3600)
    WHEN 'minute' THEN floor(extract(epoch FROM date_trunc('minute', $3) - date_trunc('minute', $2)) / 60)
    WHEN 'mi' THEN floor(extract(epoch FROM date_trunc('minute', $3) - date_trunc('minute', $2)) / 60)
    WHEN 'second' THEN floor(extract(epoch FROM date_trunc('second', $3) - date_trunc('second', $2)))
    WHEN 'ss' THEN floor(extract(epoch FROM date_trunc('second', $3) - date_trunc('second', $2)))
    ELSE $3::date - $2::date END::int $$;
CREATE OR REPLACE FUNCTION public.scope_identity() RETURNS numeric LANGUAGE plpgsql VOLATILE AS $$
  BEGIN RETURN lastval(); EXCEPTION WHEN others THEN RETURN NULL; END $$;
-- + on strings, dates plus days
DO $$ BEGIN
  IF NOT EXISTS (SELECT 1 FROM pg_operator WHERE oprname = '+' AND oprleft = 'text'::regtype AND oprright = 'text'::regtype) THEN
    CREATE OPERATOR public.+ (LEFTARG = text, RIGHTARG = text, FUNCTION = pg_catalog.textcat);
  END IF;
END $$;
CREATE OR REPLACE FUNCTION public.tsql_adddays(timestamp, numeric) RETURNS timestamp LANGUAGE sql IMMUTABLE AS 'SELECT $1 + $2 * interval ''1 day''';
CREATE OR REPLACE FUNCTION public.tsql_adddays(numeric, timestamp) RETURNS timestamp LANGUAGE sql IMMUTABLE AS 'SELECT $2 + $1 * interval ''1 day''';
CREATE OR REPLACE FUNCTION public.tsql_subdays(timestamp, numeric) RETURNS timestamp LANGUAGE sql IMMUTABLE AS 'SELECT $1 - $2 * interval ''1 day''';
CREATE OR REPLACE FUNCTION public.tsql_days(interval) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT round(extract(epoch FROM $1) / 86400)::int';
-- comparisons between text and numbers as T-SQL converts them implicitly; bit (boolean) against 0/1
CREATE OR REPLACE FUNCTION public.tsql_cmp(text, numeric) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT sign(trim($1)::numeric - $2)::int';
CREATE OR REPLACE FUNCTION public.tsql_cmp(numeric, text) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT sign($1 - trim($2)::numeric)::int';
CREATE OR REPLACE FUNCTION public.tsql_cmp(boolean, integer) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT $1::int - $2';
CREATE OR REPLACE FUNCTION public.tsql_cmp(integer, boolean) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT $1 - $2::int';
DO $$
DECLARE
  t text[];
  o text;
BEGIN
  FOREACH t SLICE 1 IN ARRAY ARRAY[['timestamp','numeric','+','tsql_adddays'], ['numeric','timestamp','+','tsql_adddays'], ['timestamp','numeric','-','tsql_subdays']] LOOP
    IF NOT EXISTS (SELECT 1 FROM pg_operator WHERE oprname = t[3] AND oprleft = t[1]::regtype AND oprright = t[2]::regtype) THEN
      EXECUTE format('CREATE OPERATOR public.%s (LEFTARG = %s, RIGHTARG = %s, FUNCTION = public.%s)', t[3], t[1], t[2], t[4]);
    END IF;
  END LOOP;
  FOREACH t SLICE 1 IN ARRAY ARRAY[['text','numeric'], ['numeric','text'], ['boolean','integer'], ['integer','boolean']] LOOP
    FOREACH o IN ARRAY ARRAY['=', '<>', '<', '>', '<=', '>='] LOOP
      IF NOT EXISTS (SELECT 1 FROM pg_operator WHERE oprname = o AND oprleft = t[1]::regtype AND oprright = t[2]::regtype) THEN
        EXECUTE format('CREATE FUNCTION public.%I(%s, %s) RETURNS boolean LANGUAGE sql IMMUTABLE AS %L', 'tsql_op' || md5(o || t[1] || t[2]), t[1], t[2], format('SELECT public.tsql_cmp($1, $2) %s 0', o));
        EXECUTE format('CREATE OPERATOR public.%s (LEFTARG = %s, RIGHTARG = %s, FUNCTION = public.%I)', o, t[1], t[2], 'tsql_op' || md5(o || t[1] || t[2]));
      END IF;
    END LOOP;
  END LOOP;
  IF NOT EXISTS (SELECT 1 FROM pg_cast WHERE castsource = 'interval'::regtype AND casttarget = 'integer'::regtype) THEN
    CREATE CAST (interval AS integer) WITH FUNCTION public.tsql_days(interval);
  END IF;
END $$;
-- 0/1 go into bit (boolean) columns as in T-SQL
UPDATE pg_catalog.pg_cast SET castcontext = 'a' WHERE castsource = 'integer'::regtype AND casttarget = 'boolean'::regtype AND castcontext = 'e';
CREATE OR REPLACE FUNCTION public.newid() RETURNS uuid LANGUAGE sql VOLATILE AS 'SELECT gen_random_uuid()';
CREATE OR REPLACE FUNCTION public.charindex(text, text) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT strpos($2, $1)';
-- '' is 1900-01-01 when T-SQL puts it into a datetime column
CREATE OR REPLACE FUNCTION public.tsql_dt(text) RETURNS timestamp LANGUAGE sql STABLE AS
  'SELECT CASE WHEN trim($1) = '''' THEN timestamp ''1900-01-01'' ELSE $1::timestamp END';
CREATE OR REPLACE FUNCTION public.tsql_dt(timestamp) RETURNS timestamp LANGUAGE sql IMMUTABLE AS 'SELECT $1';
-- '' is 0 and a bit is 0/1 when T-SQL puts it into a number column
CREATE OR REPLACE FUNCTION public.tsql_num(text) RETURNS numeric LANGUAGE sql IMMUTABLE AS
  'SELECT CASE WHEN trim($1) = '''' THEN 0 ELSE trim($1)::numeric END';
CREATE OR REPLACE FUNCTION public.tsql_num(numeric) RETURNS numeric LANGUAGE sql IMMUTABLE AS 'SELECT $1';
CREATE OR REPLACE FUNCTION public.tsql_num(boolean) RETURNS numeric LANGUAGE sql IMMUTABLE AS 'SELECT CASE WHEN $1 THEN 1 ELSE 0 END';
-- identity columns continue after the highest value (after rows inserted with explicit ids)
CREATE OR REPLACE FUNCTION public.tsql_resync_identities() RETURNS void LANGUAGE plpgsql AS $$
DECLARE r record; m bigint;
BEGIN
  FOR r IN SELECT table_schema s, table_name t, column_name c FROM information_schema.columns WHERE is_identity = 'YES' LOOP
    EXECUTE format('SELECT max(%I) FROM %I.%I', r.c, r.s, r.t) INTO m;
    PERFORM setval(pg_get_serial_sequence(format('%I.%I', r.s, r.t), r.c), coalesce(m, 0) + 1, false);
  END LOOP;
END $$;
