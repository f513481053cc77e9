-- The program's tables (PostgreSQL; Oracle names come from stubs/oracle/compat.sql). Safe to load twice.

-- Messages read by gobjCommDB.FncGET_MSG.
CREATE TABLE IF NOT EXISTS MESSAGE (
    NO      integer PRIMARY KEY,
    MSG     varchar(200) NOT NULL
);
