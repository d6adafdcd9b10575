-- The person database that Form1 opens as Registration.mdb: PersonInfo's columns in the order
-- that Register inserts them and the card lookup reads them.
CREATE TABLE PersonInfo (
    RFID TEXT,
    Name TEXT,
    Email TEXT,
    ContactNum TEXT,
    Designation TEXT,
    photo TEXT,
    loggedIn TEXT
);
