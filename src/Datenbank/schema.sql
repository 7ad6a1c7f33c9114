-- Tables of ZeitenDataSet: the houses, their rooms and the booked inspection times.
CREATE TABLE haeuser (
    id uuid PRIMARY KEY,
    haus varchar(50) NOT NULL,
    kennung varchar(2) NOT NULL
);

CREATE TABLE raeume (
    id uuid PRIMARY KEY,
    haus uuid NOT NULL REFERENCES haeuser (id),
    gebaeude varchar(10) NOT NULL,
    etage varchar(10) NOT NULL,
    raumnr varchar(10) NOT NULL,
    sapnr varchar(20) NOT NULL,
    raumart varchar(50),
    bemerkung varchar(256)
);

CREATE TABLE zeiten (
    id uuid PRIMARY KEY,
    raum uuid NOT NULL REFERENCES raeume (id),
    pruefmin integer NOT NULL,
    wartemin integer NOT NULL,
    wegemin integer NOT NULL,
    grund varchar(512),
    datum timestamp NOT NULL,
    anzahlgeraete integer NOT NULL
);
