-- The program's database: the Words table that WordsTableAdapter reads and writes.
CREATE TABLE Words (
    ID_PK bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    enWord nchar(50) NOT NULL,
    wordDef nchar(256) NULL,
    wordPhoto image NULL,
    wordUploaded int NOT NULL,
    wordApproved int NOT NULL,
    userName nvarchar(50) NULL
);
