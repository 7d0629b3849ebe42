-- The Pubs tables that the program reads and writes, with a few invented sample rows.
-- Plain SQL that both SQL Server and the SQLite stand-in (stubs/PubsServer) read as it stands.
-- Dates are written as 'yyyy-MM-dd HH:mm:ss.fff', the form the stand-in keeps for a datetime parameter.

CREATE TABLE dbo.jobs (
    job_id smallint NOT NULL PRIMARY KEY,
    job_desc nvarchar(50) NOT NULL,
    min_lvl tinyint NOT NULL,
    max_lvl tinyint NOT NULL
);

CREATE TABLE dbo.employee (
    emp_id nchar(9) NOT NULL PRIMARY KEY,
    fname nvarchar(20) NOT NULL,
    minit nchar(1) NULL,
    lname nvarchar(30) NOT NULL,
    job_id smallint NOT NULL,
    job_lvl tinyint NULL,
    pub_id nchar(4) NOT NULL,
    hire_date datetime NOT NULL
);

CREATE TABLE dbo.authors (
    au_id varchar(11) NOT NULL PRIMARY KEY,
    au_lname varchar(40) NOT NULL,
    au_fname varchar(20) NOT NULL
);

CREATE TABLE dbo.titles (
    title_id varchar(6) NOT NULL PRIMARY KEY,
    title varchar(80) NOT NULL
);

CREATE TABLE dbo.titleauthor (
    au_id varchar(11) NOT NULL,
    title_id varchar(6) NOT NULL,
    PRIMARY KEY (au_id, title_id)
);

INSERT INTO dbo.jobs (job_id, job_desc, min_lvl, max_lvl) VALUES
    (1, 'Shipping Clerk', 10, 80),
    (2, 'Copy Editor', 25, 150),
    (3, 'Art Director', 50, 200);

INSERT INTO dbo.employee (emp_id, fname, minit, lname, job_id, job_lvl, pub_id, hire_date) VALUES
    ('KTR31415F', 'Kara', 'T', 'Rowan', 1, 35, '9901', '2019-03-04 00:00:00.000'),
    ('OBW14142M', 'Otto', 'B', 'Wendt', 1, 20, '9901', '2021-11-15 00:00:00.000'),
    ('DLM27182M', 'Dev', 'L', 'Moreau', 2, 90, '9902', '2017-06-01 00:00:00.000'),
    ('SNP16180F', 'Sana', NULL, 'Pike', 2, 120, '9902', '2015-09-21 00:00:00.000');

INSERT INTO dbo.authors (au_id, au_lname, au_fname) VALUES
    ('111-22-3333', 'Quill', 'Mara'),
    ('222-33-4444', 'Fenwick', 'Jonah'),
    ('333-44-5555', 'Ibarra', 'Lucia');

INSERT INTO dbo.titles (title_id, title) VALUES
    ('QT1001', 'Tides of Paper'),
    ('QT1002', 'A Lantern for Winter'),
    ('QT1003', 'Counting the Quiet Birds');

INSERT INTO dbo.titleauthor (au_id, title_id) VALUES
    ('111-22-3333', 'QT1001'),
    ('111-22-3333', 'QT1002'),
    ('222-33-4444', 'QT1002'),
    ('222-33-4444', 'QT1003');
