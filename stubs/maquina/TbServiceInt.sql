-- Stand-in for the machine's own table (the scale and dimensioner's Access database), in SQLite.
-- Dates are local time text, yyyy-MM-dd HH:mm:ss.
CREATE TABLE TbServiceInt (
    stCalibrar    BOOLEAN NOT NULL DEFAULT FALSE,
    stCalibrado   BOOLEAN NOT NULL DEFAULT FALSE,
    vlAltura      REAL,
    vlLargura     REAL,
    vlComprimento REAL,
    dtMedida      TEXT,
    vlPeso        REAL,
    dtPeso        TEXT
);
