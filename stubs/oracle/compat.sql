-- Part of the stand-in for Oracle's client (see OracleClient.vb): the Oracle names that the
-- program's SQL uses and PostgreSQL lacks. Safe to load twice.
CREATE OR REPLACE VIEW dual AS SELECT 'X'::varchar(1) AS dummy;
CREATE OR REPLACE FUNCTION nvl(anycompatible, anycompatible) RETURNS anycompatible
    AS 'SELECT COALESCE($1, $2)' LANGUAGE sql IMMUTABLE;
