-- The database of Back end: the items list and the vals that name its entries.
CREATE TABLE items (
    itm varchar(255) PRIMARY KEY
);

CREATE TABLE vals (
    ky serial PRIMARY KEY,
    val varchar(255),
    itm varchar(255) REFERENCES items (itm)
);
