-- Databas-WPS: the register of WPS documents that Sök_WPS searches (one row a document).
-- The build turns this file into the SQLite file Databas-WPS.mdb beside the program.
-- ID is numbered by the program (one above the highest ID read); the rest is text.

BEGIN TRANSACTION;

CREATE TABLE Kund (ID INTEGER PRIMARY KEY, Företag TEXT, pWPS TEXT, WPS TEXT, WPQR1 TEXT, WPQR2 TEXT, Tjocklek1 TEXT, Tjocklek2 TEXT, Diameter TEXT, Mat_grupp TEXT, Standard TEXT, Noteringar TEXT);
INSERT INTO Kund VALUES (1, 'Exempelverkstaden AB', 'pWPS 101', 'WPS 101', 'WPQR 101', '----------', '10', '10', '----------', '1.2', 'SS-EN ISO 15609-1', '135 stumsvets P355GH, PA');
INSERT INTO Kund VALUES (2, 'Exempelverkstaden AB', 'pWPS 102', 'WPS 102', 'WPQR 102', '----------', '3', '3', '60,3', '8.1', 'SS-EN ISO 15609-1', '141 rör 1.4404, PF, rotgas argon');
INSERT INTO Kund VALUES (3, 'Provsvets Norr AB', 'pWPS 7', 'WPS 7', 'WPQR 7', 'WPQR 8', '20', '20', '----------', '5.1', 'SS-EN ISO 15609-1', '111 13CrMo4-5, förvärmning 150 °C');

COMMIT;
