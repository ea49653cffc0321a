-- Off Windows, db1.mdb is an SQLite file made from this: the Logger table of DataSet1, with no rows.
CREATE TABLE Logger (
    "Flight ID" INTEGER PRIMARY KEY AUTOINCREMENT,
    s_icao TEXT,
    e_icao TEXT,
    s_date DATETIME,
    e_date DATETIME,
    s_time TEXT,
    e_time TEXT,
    craft TEXT,
    airline TEXT,
    info TEXT,
    Day_Hours DOUBLE,
    Night_Hours DOUBLE,
    Total_Hours DOUBLE
);
