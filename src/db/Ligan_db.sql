-- Schema of db\Ligan_db.mdb (conn_Ligan): the school's committees. The Jet stand-in
-- (stubs/OleDb) creates the database from this script, as SQLite, when the file is missing.
CREATE TABLE Ligan (lgan_id INTEGER PRIMARY KEY AUTOINCREMENT, lgan_name TEXT, lgan_members TEXT, school_id INTEGER);
