-- Databas-RENSALIX: the material databases and the main form's lookup lists.
-- The build turns this file into the SQLite file Databas-RENSALIX.mdb beside the program.
-- ID is the row's key: the program numbers new rows itself (one above the highest ID read)
-- and writes that number, so it is a plain INTEGER PRIMARY KEY. Every other column is text.
-- Groups (Grupp, Grupp_EN) are the material groups of ISO/TR 15608.

BEGIN TRANSACTION;

CREATE TABLE [EN-grundmaterial] (ID INTEGER PRIMARY KEY, Material_Nr TEXT, Standard TEXT, Beteckning TEXT, Grupp TEXT, Leveranstillstånd TEXT);
INSERT INTO [EN-grundmaterial] VALUES (1, '1.0038', 'EN 10025 -2', 'S235JR', '1.1', '+AR Valsat');
INSERT INTO [EN-grundmaterial] VALUES (2, '1.0577', 'EN 10025 -2', 'S355J2', '1.2', '+N Normaliserat');
INSERT INTO [EN-grundmaterial] VALUES (3, '1.0545', 'EN 10025 -3', 'S355N', '1.2', '+N Normaliserat');
INSERT INTO [EN-grundmaterial] VALUES (4, '1.8823', 'EN 10025 -4', 'S355M', '1.2', '+M Termomekaniskt valsat');
INSERT INTO [EN-grundmaterial] VALUES (5, '1.8928', 'EN 10025 -6', 'S690QL', '3.1', '+QT Seghärdat');
INSERT INTO [EN-grundmaterial] VALUES (6, '1.0425', 'EN 10028 -2', 'P265GH', '1.1', '+N Normaliserat');
INSERT INTO [EN-grundmaterial] VALUES (7, '1.0473', 'EN 10028 -2', 'P355GH', '1.2', '+N Normaliserat');
INSERT INTO [EN-grundmaterial] VALUES (8, '1.7335', 'EN 10028 -2', '13CrMo4-5', '5.1', '+NT Normaliserat och anlöpt');
INSERT INTO [EN-grundmaterial] VALUES (9, '1.7380', 'EN 10028 -2', '10CrMo9-10', '5.2', '+NT Normaliserat och anlöpt');
INSERT INTO [EN-grundmaterial] VALUES (10, '1.5637', 'EN 10028 -4', '12Ni14', '9.2', '+N Normaliserat');
INSERT INTO [EN-grundmaterial] VALUES (11, '1.4301', 'EN 10028 -7', 'X5CrNi18-10', '8.1', '+AT Upplösningsbehandlat');
INSERT INTO [EN-grundmaterial] VALUES (12, '1.4404', 'EN 10028 -7', 'X2CrNiMo17-12-2', '8.1', '+AT Upplösningsbehandlat');
INSERT INTO [EN-grundmaterial] VALUES (13, '1.4462', 'EN 10028 -7', 'X2CrNiMoN22-5-3', '10.1', '+AT Upplösningsbehandlat');
INSERT INTO [EN-grundmaterial] VALUES (14, '1.0345', 'EN 10216 -2', 'P235GH', '1.1', '+N Normaliserat');
INSERT INTO [EN-grundmaterial] VALUES (15, '1.4541', 'EN 10216 -5', 'X6CrNiTi18-10', '8.1', '+AT Upplösningsbehandlat');

CREATE TABLE ASME_grundmaterial (ID INTEGER PRIMARY KEY, Uns_number TEXT, Typ_or_grade TEXT, Nominal_composition TEXT, Grupp_EN TEXT, Leveranstillstånd TEXT);
INSERT INTO ASME_grundmaterial VALUES (1, 'K02600', 'SA-36', 'C-Mn-Si', '1.1', 'Valsat');
INSERT INTO ASME_grundmaterial VALUES (2, 'K03006', 'SA-106 Grade B', 'C-Si', '1.1', 'Valsat');
INSERT INTO ASME_grundmaterial VALUES (3, 'K02700', 'SA-516 Grade 70', 'C-Mn-Si', '1.1', 'Normaliserat');
INSERT INTO ASME_grundmaterial VALUES (4, 'K11789', 'SA-387 Grade 11', '1.25Cr-0.5Mo-Si', '5.1', 'Normaliserat och anlöpt');
INSERT INTO ASME_grundmaterial VALUES (5, 'K21590', 'SA-387 Grade 22', '2.25Cr-1Mo', '5.2', 'Normaliserat och anlöpt');
INSERT INTO ASME_grundmaterial VALUES (6, 'S30400', 'SA-240 Type 304', '18Cr-8Ni', '8.1', 'Upplösningsbehandlat');
INSERT INTO ASME_grundmaterial VALUES (7, 'S31603', 'SA-240 Type 316L', '16Cr-12Ni-2Mo', '8.1', 'Upplösningsbehandlat');
INSERT INTO ASME_grundmaterial VALUES (8, 'S32100', 'SA-240 Type 321', '18Cr-10Ni-Ti', '8.1', 'Upplösningsbehandlat');
INSERT INTO ASME_grundmaterial VALUES (9, 'S32205', 'SA-240 S32205', '22Cr-5Ni-3Mo-N', '10.1', 'Upplösningsbehandlat');
INSERT INTO ASME_grundmaterial VALUES (10, 'N06625', 'SB-443 Alloy 625', '60Ni-22Cr-9Mo-3.5Cb', '43', 'Glödgat');

CREATE TABLE Jämförelse (ID INTEGER PRIMARY KEY, UNS TEXT, ALSI TEXT, EN TEXT, Grupp_EN TEXT);
INSERT INTO Jämförelse VALUES (1, 'S30400', '304', '1.4301', '8.1');
INSERT INTO Jämförelse VALUES (2, 'S30403', '304L', '1.4307', '8.1');
INSERT INTO Jämförelse VALUES (3, 'S31603', '316L', '1.4404', '8.1');
INSERT INTO Jämförelse VALUES (4, 'S32100', '321', '1.4541', '8.1');
INSERT INTO Jämförelse VALUES (5, 'S31008', '310S', '1.4845', '8.2');
INSERT INTO Jämförelse VALUES (6, 'S43000', '430', '1.4016', '7.1');
INSERT INTO Jämförelse VALUES (7, 'S32205', '2205', '1.4462', '10.1');
INSERT INTO Jämförelse VALUES (8, 'S32750', '2507', '1.4410', '10.2');

CREATE TABLE Skyddsgas (ID INTEGER PRIMARY KEY, Tillverkare TEXT, Skyddsgas TEXT);
INSERT INTO Skyddsgas VALUES (1, 'AGA', 'MISON Ar (Ar + 0,03 % NO)');
INSERT INTO Skyddsgas VALUES (2, 'AGA', 'MISON 18 (Ar + 18 % CO2 + 0,03 % NO)');
INSERT INTO Skyddsgas VALUES (3, 'Linde', 'CORGON 18 (Ar + 18 % CO2) ISO 14175 M21');
INSERT INTO Skyddsgas VALUES (4, 'Air Liquide', 'Argon ISO 14175 I1');
INSERT INTO Skyddsgas VALUES (5, 'Air Liquide', 'Koldioxid ISO 14175 C1');
INSERT INTO Skyddsgas VALUES (6, 'Linde', 'Formiergas N2 + 10 % H2 ISO 14175 N5');

CREATE TABLE Tillsatsmaterial (ID INTEGER PRIMARY KEY, Tillverkare TEXT, Beteckning TEXT, Standard_klassifickation TEXT, Grupp_typ TEXT, Tillsatsmaterial_behandling TEXT);
INSERT INTO Tillsatsmaterial VALUES (1, 'ESAB', 'OK Autrod 12.51', 'EN ISO 14341-A: G3Si1 / AWS A5.18: ER70S-6', '1.1, 1.2 Massiv tråd', 'Förvaras torrt');
INSERT INTO Tillsatsmaterial VALUES (2, 'ESAB', 'OK 48.00', 'EN ISO 2560-A: E 42 4 B 42 H5 / AWS A5.1: E7018', '1.1, 1.2 Basisk elektrod', 'Torkas 350 °C i 2 h');
INSERT INTO Tillsatsmaterial VALUES (3, 'ESAB', 'OK Tigrod 12.64', 'EN ISO 636-A: W3Si1 / AWS A5.18: ER70S-6', '1.1, 1.2 Tigstav', 'Förvaras torrt');
INSERT INTO Tillsatsmaterial VALUES (4, 'ESAB', 'OK Autrod 308LSi', 'EN ISO 14343-A: G 19 9 L Si / AWS A5.9: ER308LSi', '8.1 Massiv tråd', 'Förvaras torrt');
INSERT INTO Tillsatsmaterial VALUES (5, 'ESAB', 'OK Autrod 316LSi', 'EN ISO 14343-A: G 19 12 3 L Si / AWS A5.9: ER316LSi', '8.1 Massiv tråd', 'Förvaras torrt');
INSERT INTO Tillsatsmaterial VALUES (6, 'ESAB', 'OK Autrod 2209', 'EN ISO 14343-A: G 22 9 3 N L / AWS A5.9: ER2209', '10.1 Massiv tråd', 'Förvaras torrt');
INSERT INTO Tillsatsmaterial VALUES (7, 'Elga', 'Cromamig 309LSi', 'EN ISO 14343-A: G 23 12 L Si / AWS A5.9: ER309LSi', '8.1 mot 1.1 Massiv tråd', 'Förvaras torrt');

CREATE TABLE En_tvåsidig (ID INTEGER PRIMARY KEY, En_tvåsidig TEXT);
INSERT INTO En_tvåsidig VALUES (1, 'Ensidig');
INSERT INTO En_tvåsidig VALUES (2, 'Tvåsidig');
INSERT INTO En_tvåsidig VALUES (3, 'Ensidig med rotstöd');

CREATE TABLE Fogberedning (ID INTEGER PRIMARY KEY, Fogberedning TEXT);
INSERT INTO Fogberedning VALUES (1, 'Maskinbearbetning');
INSERT INTO Fogberedning VALUES (2, 'Gasskärning och slipning');
INSERT INTO Fogberedning VALUES (3, 'Plasmaskärning och slipning');
INSERT INTO Fogberedning VALUES (4, 'Slipning');

CREATE TABLE Fogtyp (ID INTEGER PRIMARY KEY, Fogtyp TEXT);
INSERT INTO Fogtyp VALUES (1, 'Stumsvets (BW)');
INSERT INTO Fogtyp VALUES (2, 'Kälsvets (FW)');
INSERT INTO Fogtyp VALUES (3, 'T-förband');
INSERT INTO Fogtyp VALUES (4, 'Hörnförband');
INSERT INTO Fogtyp VALUES (5, 'Överlappsförband');

CREATE TABLE Gashylsa (ID INTEGER PRIMARY KEY, Gashylsa TEXT);
INSERT INTO Gashylsa VALUES (1, 'Nr 4 (6,4 mm)');
INSERT INTO Gashylsa VALUES (2, 'Nr 6 (9,5 mm)');
INSERT INTO Gashylsa VALUES (3, 'Nr 8 (12,7 mm)');
INSERT INTO Gashylsa VALUES (4, 'Nr 10 (15,9 mm)');

CREATE TABLE Häftning (ID INTEGER PRIMARY KEY, Häftning TEXT);
INSERT INTO Häftning VALUES (1, 'Häftsvetsar i fogen, svetsas in');
INSERT INTO Häftning VALUES (2, 'Häftsvetsar i fogen, slipas bort');
INSERT INTO Häftning VALUES (3, 'Bryggor utanför fogen');

CREATE TABLE Mejsling_rot (ID INTEGER PRIMARY KEY, Mejsling_rot TEXT);
INSERT INTO Mejsling_rot VALUES (1, 'Ingen');
INSERT INTO Mejsling_rot VALUES (2, 'Slipning');
INSERT INTO Mejsling_rot VALUES (3, 'Kolbågsmejsling och slipning');

CREATE TABLE Pendling (ID INTEGER PRIMARY KEY, Pendling TEXT);
INSERT INTO Pendling VALUES (1, 'Ingen (strängsvets)');
INSERT INTO Pendling VALUES (2, 'Pendling');
INSERT INTO Pendling VALUES (3, 'Pendling max 3 x elektroddiametern');

CREATE TABLE Plasma_gas (ID INTEGER PRIMARY KEY, Plasma_gas TEXT);
INSERT INTO Plasma_gas VALUES (1, 'Argon ISO 14175 I1');
INSERT INTO Plasma_gas VALUES (2, 'Ar + 5 % H2 ISO 14175 R1');
INSERT INTO Plasma_gas VALUES (3, 'Ar + 30 % He ISO 14175 I3');

CREATE TABLE Rengöring (ID INTEGER PRIMARY KEY, Rengöring TEXT);
INSERT INTO Rengöring VALUES (1, 'Borstning');
INSERT INTO Rengöring VALUES (2, 'Slipning');
INSERT INTO Rengöring VALUES (3, 'Avfettning med aceton');
INSERT INTO Rengöring VALUES (4, 'Betning');

CREATE TABLE Rotskyddsgas1 (ID INTEGER PRIMARY KEY, Rotskyddsgas1 TEXT);
INSERT INTO Rotskyddsgas1 VALUES (1, 'Ingen');
INSERT INTO Rotskyddsgas1 VALUES (2, 'Argon ISO 14175 I1');
INSERT INTO Rotskyddsgas1 VALUES (3, 'Formiergas N2 + 10 % H2 ISO 14175 N5');

CREATE TABLE Rotstöd (ID INTEGER PRIMARY KEY, Rotstöd TEXT);
INSERT INTO Rotstöd VALUES (1, 'Inget');
INSERT INTO Rotstöd VALUES (2, 'Keramiskt rotstöd');
INSERT INTO Rotstöd VALUES (3, 'Kopparskena');
INSERT INTO Rotstöd VALUES (4, 'Kvarsittande stålbricka');

CREATE TABLE Rör (ID INTEGER PRIMARY KEY, Rör TEXT);
INSERT INTO Rör VALUES (1, 'Plåt');
INSERT INTO Rör VALUES (2, 'Rör');
INSERT INTO Rör VALUES (3, 'Rör mot plåt');

CREATE TABLE Skyddsgaser1 (ID INTEGER PRIMARY KEY, Skyddsgaser1 TEXT);
INSERT INTO Skyddsgaser1 VALUES (1, 'Argon ISO 14175 I1');
INSERT INTO Skyddsgaser1 VALUES (2, 'Ar + 18 % CO2 ISO 14175 M21');
INSERT INTO Skyddsgaser1 VALUES (3, 'Ar + 2 % CO2 ISO 14175 M12');
INSERT INTO Skyddsgaser1 VALUES (4, 'Koldioxid ISO 14175 C1');

CREATE TABLE Skyddsgaser2 (ID INTEGER PRIMARY KEY, Skyddsgaser2 TEXT);
INSERT INTO Skyddsgaser2 VALUES (1, 'Argon ISO 14175 I1');
INSERT INTO Skyddsgaser2 VALUES (2, 'Ar + 30 % He ISO 14175 I3');
INSERT INTO Skyddsgaser2 VALUES (3, 'Ar + 18 % CO2 ISO 14175 M21');

CREATE TABLE Standard (ID INTEGER PRIMARY KEY, Standard TEXT);
INSERT INTO Standard VALUES (1, 'SS-EN ISO 15609-1');
INSERT INTO Standard VALUES (2, 'SS-EN ISO 15609-2');
INSERT INTO Standard VALUES (3, 'SS-EN ISO 15612');
INSERT INTO Standard VALUES (4, 'SS-EN ISO 15614-1');
INSERT INTO Standard VALUES (5, 'SS-EN ISO 15614-2');

CREATE TABLE Svetsläge (ID INTEGER PRIMARY KEY, Svetsläge TEXT);
INSERT INTO Svetsläge VALUES (1, 'PA Horisontellt');
INSERT INTO Svetsläge VALUES (2, 'PB Horisontellt-vertikalt');
INSERT INTO Svetsläge VALUES (3, 'PC Tvärsläge');
INSERT INTO Svetsläge VALUES (4, 'PD Horisontellt-överkant');
INSERT INTO Svetsläge VALUES (5, 'PE Överkant');
INSERT INTO Svetsläge VALUES (6, 'PF Vertikalt uppåt');
INSERT INTO Svetsläge VALUES (7, 'PG Vertikalt nedåt');
INSERT INTO Svetsläge VALUES (8, 'H-L045 Rör, uppåt, lutande 45°');

CREATE TABLE Wolfram (ID INTEGER PRIMARY KEY, Wolfram TEXT);
INSERT INTO Wolfram VALUES (1, 'WP (grön) rent wolfram');
INSERT INTO Wolfram VALUES (2, 'WC 20 (grå) 2 % ceriumoxid');
INSERT INTO Wolfram VALUES (3, 'WL 15 (guld) 1,5 % lantanoxid');
INSERT INTO Wolfram VALUES (4, 'WL 20 (blå) 2 % lantanoxid');
INSERT INTO Wolfram VALUES (5, 'WT 20 (röd) 2 % toriumoxid');
INSERT INTO Wolfram VALUES (6, 'WZ 8 (vit) 0,8 % zirkoniumoxid');

COMMIT;
