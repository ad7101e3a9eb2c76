-- T-SQL functions and operators that the program's SQL uses, for the SQL Server stand-in
-- (stubs/SqlServer). They live in schema public, which is on every catalog's search_path.

-- GETDATE(): the current local time, rounded as SQL Server's datetime keeps it.
CREATE FUNCTION public.getdate() RETURNS timestamp LANGUAGE sql VOLATILE AS $$ SELECT clock_timestamp()::timestamp(3) $$;

-- SCOPE_IDENTITY() / @@IDENTITY: the last identity value made by this connection (NULL when none).
CREATE FUNCTION public.scope_identity() RETURNS numeric LANGUAGE plpgsql VOLATILE AS $$
BEGIN
  RETURN lastval();
EXCEPTION WHEN object_not_in_prerequisite_state THEN
  RETURN NULL;
END $$;

CREATE FUNCTION public.len(s text) RETURNS int LANGUAGE sql IMMUTABLE AS $$ SELECT length(rtrim(s)) $$;
CREATE FUNCTION public.charindex(needle text, haystack text) RETURNS int LANGUAGE sql IMMUTABLE AS $$ SELECT strpos(haystack, needle) $$;
CREATE FUNCTION public.charindex(needle text, haystack text, start int) RETURNS int LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE WHEN strpos(substr(haystack, greatest(start, 1)), needle) = 0 THEN 0
              ELSE strpos(substr(haystack, greatest(start, 1)), needle) + greatest(start, 1) - 1 END $$;
CREATE FUNCTION public.space(n int) RETURNS text LANGUAGE sql IMMUTABLE AS $$ SELECT repeat(' ', n) $$;
CREATE FUNCTION public.replicate(s text, n int) RETURNS text LANGUAGE sql IMMUTABLE AS $$ SELECT repeat(s, n) $$;
CREATE FUNCTION public.isnumeric(s text) RETURNS int LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE WHEN s ~ '^\s*[-+]?([0-9]+\.?[0-9]*|\.[0-9]+)\s*$' THEN 1 ELSE 0 END $$;
CREATE FUNCTION public.round(x double precision, d int) RETURNS numeric LANGUAGE sql IMMUTABLE AS $$ SELECT round(x::numeric, d) $$;
CREATE FUNCTION public.year(d timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS $$ SELECT extract(year FROM d)::int $$;
CREATE FUNCTION public.month(d timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS $$ SELECT extract(month FROM d)::int $$;
CREATE FUNCTION public.day(d timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS $$ SELECT extract(day FROM d)::int $$;

-- DATEADD(part, n, date): the stand-in passes the part as text.
CREATE FUNCTION public.dateadd(part text, n numeric, d timestamp) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE lower(part)
    WHEN 'year' THEN d + make_interval(years => n::int) WHEN 'yy' THEN d + make_interval(years => n::int) WHEN 'yyyy' THEN d + make_interval(years => n::int)
    WHEN 'quarter' THEN d + make_interval(months => 3 * n::int) WHEN 'qq' THEN d + make_interval(months => 3 * n::int) WHEN 'q' THEN d + make_interval(months => 3 * n::int)
    WHEN 'month' THEN d + make_interval(months => n::int) WHEN 'mm' THEN d + make_interval(months => n::int) WHEN 'm' THEN d + make_interval(months => n::int)
    WHEN 'week' THEN d + n * interval '7 days' WHEN 'wk' THEN d + n * interval '7 days' WHEN 'ww' THEN d + n * interval '7 days'
    WHEN 'hour' THEN d + n * interval '1 hour' WHEN 'hh' THEN d + n * interval '1 hour'
    WHEN 'minute' THEN d + n * interval '1 minute' WHEN 'mi' THEN d + n * interval '1 minute' WHEN 'n' THEN d + n * interval '1 minute'
    WHEN 'second' THEN d + n * interval '1 second' WHEN 'ss' THEN d + n * interval '1 second' WHEN 's' THEN d + n * interval '1 second'
    WHEN 'millisecond' THEN d + n * interval '1 millisecond' WHEN 'ms' THEN d + n * interval '1 millisecond'
    ELSE d + n::int * interval '1 day' END $$;

-- DATEPART(part, date); weekday counts from Sunday = 1 as SQL Server's default DATEFIRST 7.
CREATE FUNCTION public.datepart(part text, d timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE lower(part)
    WHEN 'year' THEN extract(year FROM d) WHEN 'yy' THEN extract(year FROM d) WHEN 'yyyy' THEN extract(year FROM d)
    WHEN 'quarter' THEN extract(quarter FROM d) WHEN 'qq' THEN extract(quarter FROM d) WHEN 'q' THEN extract(quarter FROM d)
    WHEN 'month' THEN extract(month FROM d) WHEN 'mm' THEN extract(month FROM d) WHEN 'm' THEN extract(month FROM d)
    WHEN 'dayofyear' THEN extract(doy FROM d) WHEN 'dy' THEN extract(doy FROM d) WHEN 'y' THEN extract(doy FROM d)
    WHEN 'week' THEN extract(week FROM d) WHEN 'wk' THEN extract(week FROM d) WHEN 'ww' THEN extract(week FROM d)
    WHEN 'weekday' THEN extract(dow FROM d) + 1 WHEN 'dw' THEN extract(dow FROM d) + 1
    WHEN 'hour' THEN extract(hour FROM d) WHEN 'hh' THEN extract(hour FROM d)
    WHEN 'minute' THEN extract(minute FROM d) WHEN 'mi' THEN extract(minute FROM d) WHEN 'n' THEN extract(minute FROM d)
    WHEN 'second' THEN floor(extract(second FROM d)) WHEN 'ss' THEN floor(extract(second FROM d)) WHEN 's' THEN floor(extract(second FROM d))
    WHEN 'millisecond' THEN floor(extract(milliseconds FROM d))::int % 1000 WHEN 'ms' THEN floor(extract(milliseconds FROM d))::int % 1000
    ELSE extract(day FROM d) END::int $$;

-- DATEDIFF(part, a, b): the number of part boundaries crossed from a to b, as SQL Server counts.
CREATE FUNCTION public.datediff(part text, a timestamp, b timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE
    WHEN lower(part) IN ('year', 'yy', 'yyyy') THEN extract(year FROM b) - extract(year FROM a)
    WHEN lower(part) IN ('quarter', 'qq', 'q') THEN (extract(year FROM b) - extract(year FROM a)) * 4 + extract(quarter FROM b) - extract(quarter FROM a)
    WHEN lower(part) IN ('month', 'mm', 'm') THEN (extract(year FROM b) - extract(year FROM a)) * 12 + extract(month FROM b) - extract(month FROM a)
    WHEN lower(part) IN ('week', 'wk', 'ww') THEN ((b::date - extract(dow FROM b)::int) - (a::date - extract(dow FROM a)::int)) / 7
    WHEN lower(part) IN ('hour', 'hh') THEN extract(epoch FROM date_trunc('hour', b) - date_trunc('hour', a)) / 3600
    WHEN lower(part) IN ('minute', 'mi', 'n') THEN extract(epoch FROM date_trunc('minute', b) - date_trunc('minute', a)) / 60
    WHEN lower(part) IN ('second', 'ss', 's') THEN extract(epoch FROM date_trunc('second', b) - date_trunc('second', a))
    WHEN lower(part) IN ('millisecond', 'ms') THEN extract(epoch FROM b - a) * 1000
    ELSE b::date - a::date END::int $$;

-- '+' joins strings, as in T-SQL.
CREATE OPERATOR public.+ (LEFTARG = text, RIGHTARG = text, FUNCTION = textcat);

-- A bit column (boolean here) compared with 1 or 0.
CREATE FUNCTION public.bool_eq_int(b boolean, i int) RETURNS boolean LANGUAGE sql IMMUTABLE AS $$ SELECT b = (i <> 0) $$;
CREATE FUNCTION public.bool_ne_int(b boolean, i int) RETURNS boolean LANGUAGE sql IMMUTABLE AS $$ SELECT b <> (i <> 0) $$;
CREATE OPERATOR public.= (LEFTARG = boolean, RIGHTARG = int, FUNCTION = public.bool_eq_int, NEGATOR = OPERATOR(public.<>));
CREATE OPERATOR public.<> (LEFTARG = boolean, RIGHTARG = int, FUNCTION = public.bool_ne_int, NEGATOR = OPERATOR(public.=));

-- CONVERT(varchar, value, style): dates by the style's format; text and numbers as they are.
CREATE FUNCTION public.convert_style(v timestamp, fmt text) RETURNS text LANGUAGE sql IMMUTABLE AS $$ SELECT to_char(v, fmt) $$;
CREATE FUNCTION public.convert_style(v text, fmt text) RETURNS text LANGUAGE sql IMMUTABLE AS $$ SELECT v $$;
CREATE FUNCTION public.convert_style(v numeric, fmt text) RETURNS text LANGUAGE sql IMMUTABLE AS $$ SELECT v::text $$;

-- CONVERT(int, x) / CAST(x AS int) (the stand-in wraps x): a blank text is 0, as T-SQL converts it; other values as they are.
CREATE FUNCTION public.int_arg(v text) RETURNS text LANGUAGE sql IMMUTABLE AS $$ SELECT CASE WHEN btrim(v) = '' THEN '0' ELSE v END $$;
CREATE FUNCTION public.int_arg(v anyelement) RETURNS anyelement LANGUAGE sql IMMUTABLE AS $$ SELECT v $$;

-- ISNULL(x, '') (the stand-in's isnull_blank): '' takes x's type as T-SQL converts it, 0 for a number, 1900-01-01 for a date.
CREATE FUNCTION public.isnull_blank(v text, d text) RETURNS text LANGUAGE sql IMMUTABLE AS $$ SELECT COALESCE(v, d) $$;
CREATE FUNCTION public.isnull_blank(v smallint, d text) RETURNS smallint LANGUAGE sql IMMUTABLE AS $$ SELECT COALESCE(v, CAST(int_arg(d) AS smallint)) $$;
CREATE FUNCTION public.isnull_blank(v integer, d text) RETURNS integer LANGUAGE sql IMMUTABLE AS $$ SELECT COALESCE(v, CAST(int_arg(d) AS integer)) $$;
CREATE FUNCTION public.isnull_blank(v bigint, d text) RETURNS bigint LANGUAGE sql IMMUTABLE AS $$ SELECT COALESCE(v, CAST(int_arg(d) AS bigint)) $$;
CREATE FUNCTION public.isnull_blank(v numeric, d text) RETURNS numeric LANGUAGE sql IMMUTABLE AS $$ SELECT COALESCE(v, CAST(int_arg(d) AS numeric)) $$;
CREATE FUNCTION public.isnull_blank(v double precision, d text) RETURNS double precision LANGUAGE sql IMMUTABLE AS $$ SELECT COALESCE(v, CAST(int_arg(d) AS double precision)) $$;
CREATE FUNCTION public.isnull_blank(v timestamp, d text) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $$ SELECT COALESCE(v, CASE WHEN btrim(d) = '' THEN timestamp '1900-01-01' ELSE CAST(d AS timestamp) END) $$;

-- A date as text (CONVERT(char(10), d, 23)) compared with a date or datetime, as T-SQL converts it.
DO $$
DECLARE op text; fn text; t text;
BEGIN
  FOREACH t IN ARRAY ARRAY['date', 'timestamp'] LOOP
    FOREACH op IN ARRAY ARRAY['=', '<>', '<', '<=', '>', '>='] LOOP
      fn := 'tsql_' || t || '_' || md5(op);
      EXECUTE format('CREATE FUNCTION public.%I(a text, b %s) RETURNS boolean LANGUAGE sql IMMUTABLE AS $f$ SELECT a::%s %s b $f$', fn || '_l', t, t, op);
      EXECUTE format('CREATE FUNCTION public.%I(a %s, b text) RETURNS boolean LANGUAGE sql IMMUTABLE AS $f$ SELECT a %s b::%s $f$', fn || '_r', t, op, t);
      EXECUTE format('CREATE OPERATOR public.%s (LEFTARG = text, RIGHTARG = %s, FUNCTION = public.%I)', op, t, fn || '_l');
      EXECUTE format('CREATE OPERATOR public.%s (LEFTARG = %s, RIGHTARG = text, FUNCTION = public.%I)', op, t, fn || '_r');
    END LOOP;
  END LOOP;
END $$;

-- Text compared with a number (a varchar column with an int parameter): as numbers, as T-SQL does
-- ('' counts as 0).
DO $$
DECLARE op text; fn text; t text;
BEGIN
  FOREACH t IN ARRAY ARRAY['smallint', 'integer', 'bigint', 'numeric'] LOOP
    FOREACH op IN ARRAY ARRAY['=', '<>', '<', '<=', '>', '>='] LOOP
      fn := 'tsql_' || t || '_' || md5(op);
      EXECUTE format('CREATE FUNCTION public.%I(a text, b %s) RETURNS boolean LANGUAGE sql IMMUTABLE AS $f$ SELECT COALESCE(NULLIF(trim(a), ''''), ''0'')::numeric %s b $f$', fn || '_l', t, op);
      EXECUTE format('CREATE FUNCTION public.%I(a %s, b text) RETURNS boolean LANGUAGE sql IMMUTABLE AS $f$ SELECT a %s COALESCE(NULLIF(trim(b), ''''), ''0'')::numeric $f$', fn || '_r', t, op);
      EXECUTE format('CREATE OPERATOR public.%s (LEFTARG = text, RIGHTARG = %s, FUNCTION = public.%I)', op, t, fn || '_l');
      EXECUTE format('CREATE OPERATOR public.%s (LEFTARG = %s, RIGHTARG = text, FUNCTION = public.%I)', op, t, fn || '_r');
    END LOOP;
  END LOOP;
END $$;

-- SET bitcol = 1 / INSERT .. VALUES (0) into a boolean column, as T-SQL assigns numbers to bit.
UPDATE pg_cast SET castcontext = 'a' WHERE castsource = 'integer'::regtype AND casttarget = 'boolean'::regtype;
