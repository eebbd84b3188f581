-- The Machines database: each lab's SQL service, keyed by its encrypted lab server ID.
CREATE TABLE IF NOT EXISTS T_LabService (
    txLabServerID       varchar(200) PRIMARY KEY,
    txSQLServerInstance varchar(200),
    inLabServerPort     integer,
    txSQLUser           varchar(100),
    txSQLPassword       varchar(100)
);
