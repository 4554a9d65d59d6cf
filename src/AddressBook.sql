-- The admin accounts that adminLogIn checks. sqlite3 makes AddressBook.mdb from this file at build.
CREATE TABLE tblContacts (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    adminName TEXT,
    adminPassword TEXT
);
INSERT INTO tblContacts (adminName, adminPassword) VALUES ('admin', 'quizmaster');
