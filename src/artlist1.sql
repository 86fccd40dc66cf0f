/* The article list that Form1 reads (Form1.SqlTabelleStamm); the names are those of Form1's DataTable1. */
CREATE TABLE ARTLIST1 (
    ArtNo       VARCHAR(20) NOT NULL PRIMARY KEY,
    ArtText     VARCHAR(100),
    ArtLocation VARCHAR(50),
    CurValue    DECIMAL(15, 2)
);
