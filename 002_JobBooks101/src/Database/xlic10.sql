-- xlic10.mdb (an SQLite file standing in for the Jet licence database), beside JobBooks101 and
-- Software Licensing. No licence key is stored: tblLicense holds one empty row.
-- The build runs: sqlite3 xlic10.mdb < xlic10.sql

CREATE TABLE tblCount (
  "Count" SMALLINT NOT NULL DEFAULT 0,
  PRIMARY KEY ("Count")
);

CREATE TABLE tblLicense (
  License VARCHAR(100) COLLATE NOCASE
);

CREATE TABLE tblWorkstations (
  WorkstationID VARCHAR(100) COLLATE NOCASE NOT NULL,
  WorkstationName VARCHAR(100) COLLATE NOCASE,
  Username VARCHAR(100) COLLATE NOCASE,
  PRIMARY KEY (WorkstationID)
);

INSERT INTO tblCount ("Count") VALUES (0);
INSERT INTO tblLicense (License) VALUES ('');
