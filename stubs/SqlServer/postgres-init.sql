-- Stand-in for SQL Server: PostgreSQL objects run once before the T-SQL schema (src/Database) is loaded.
-- They give PostgreSQL the SQL Server functions and operators that the program's SQL uses as written.
CREATE EXTENSION IF NOT EXISTS citext;
DO $$ BEGIN EXECUTE format('ALTER DATABASE %I SET DateStyle = %L', current_database(), 'ISO, MDY'); END $$;
SET DateStyle = 'ISO, MDY';

CREATE FUNCTION isnull(anycompatible, anycompatible) RETURNS anycompatible LANGUAGE sql IMMUTABLE AS 'select coalesce($1,$2)';
CREATE FUNCTION len(text) RETURNS int LANGUAGE sql IMMUTABLE AS 'select length(rtrim($1))';
CREATE FUNCTION len(citext) RETURNS int LANGUAGE sql IMMUTABLE AS 'select length(rtrim($1::text))';
CREATE FUNCTION len(anyelement) RETURNS int LANGUAGE sql IMMUTABLE AS 'select length(rtrim($1::text))';
CREATE FUNCTION year(timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS 'select extract(year from $1)::int';
CREATE FUNCTION month(timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS 'select extract(month from $1)::int';
CREATE FUNCTION day(timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS 'select extract(day from $1)::int';
CREATE FUNCTION getdate() RETURNS timestamp LANGUAGE sql STABLE AS 'select localtimestamp';
CREATE FUNCTION datename(text, timestamp) RETURNS citext LANGUAGE sql STABLE AS $$
  select case lower($1) when 'mm' then to_char($2,'FMMonth') when 'm' then to_char($2,'FMMonth') when 'month' then to_char($2,'FMMonth')
                        when 'dd' then to_char($2,'FMDD') when 'd' then to_char($2,'FMDD') when 'day' then to_char($2,'FMDD')
                        when 'year' then to_char($2,'YYYY') when 'yy' then to_char($2,'YYYY') when 'yyyy' then to_char($2,'YYYY')
                        when 'weekday' then to_char($2,'FMDay') when 'dw' then to_char($2,'FMDay') end $$;
-- + joins strings as in T-SQL; on citext it stays citext, so joined text still compares case-insensitively.
CREATE OPERATOR + (leftarg = text, rightarg = text, function = textcat);
CREATE FUNCTION citextcat(citext, citext) RETURNS citext LANGUAGE sql IMMUTABLE AS 'select ($1::text || $2::text)::citext';
CREATE OPERATOR + (leftarg = citext, rightarg = citext, function = citextcat);
