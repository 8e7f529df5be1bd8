CREATE TABLE Jezici (ID INTEGER PRIMARY KEY AUTOINCREMENT, Naziv TEXT, Osnovni INTEGER, GID INTEGER, Veznik TEXT);
CREATE TABLE Rijeci (IDJezik INTEGER, Sta TEXT, Vrijednost TEXT, Vrsta INTEGER);
CREATE TABLE IznosiGrupe (IDJezik INTEGER, Sto TEXT, StoM TEXT, Tisuca TEXT, TisucaM TEXT, Milion TEXT, MilionM TEXT, Milijarda TEXT, MilijardaM TEXT);
CREATE TABLE IznosiBroj (Broj INTEGER, IDJezik INTEGER, Jedinicno TEXT, Tisuca TEXT, Milion TEXT, Milijarda TEXT);
