-- Schema of work_VBNet.mdb, from which the OleDb stand-in (stubs/OleDb) creates the database
-- when it is missing. Column types follow the typed datasets Agendadset and book_dset.
CREATE TABLE agenda (
    agendaid INTEGER PRIMARY KEY AUTOINCREMENT,
    bookid INT,
    branch VARCHAR(3),
    datecreated DATETIME,
    description TEXT,
    entry_type VARCHAR(1),
    ondate DATETIME,
    ondate_d VARCHAR(2),
    ondate_m VARCHAR(2),
    ondate_y VARCHAR(4),
    ontime VARCHAR(11),
    serialno INT,
    taskprirority VARCHAR(1)
);
CREATE TABLE book (
    bookid INTEGER PRIMARY KEY AUTOINCREMENT,
    address1 VARCHAR(255),
    address2 VARCHAR(255),
    alternativePhone VARCHAR(30),
    birth DATETIME,
    birth_d VARCHAR(2),
    birth_m VARCHAR(2),
    birth_y VARCHAR(4),
    city VARCHAR(25),
    civil_status VARCHAR(50),
    country VARCHAR(25),
    email VARCHAR(50),
    father_name VARCHAR(50),
    fax VARCHAR(30),
    first_name VARCHAR(50),
    function VARCHAR(150),
    homephone VARCHAR(30),
    mobilephone VARCHAR(30),
    name VARCHAR(50),
    originalfirst_name VARCHAR(50),
    Photo VARCHAR(255),
    [post-office_box] VARCHAR(25),
    sex VARCHAR(25),
    web VARCHAR(50),
    workphone VARCHAR(30)
);
