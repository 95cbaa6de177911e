-- Stand-in for the restaurant server (the real server can't be had): schema and seed data of its
-- SQLite database. RestaurantServer.exe runs this script when the database file does not exist.
-- Booleans are INTEGER 0/1; times are TEXT 'yyyy-MM-dd HH:mm:ss' (local time); decimals are DOUBLE
-- (Mono.Data.Sqlite reads a column declared REAL as Single).

CREATE TABLE clienti (clie_cod INTEGER PRIMARY KEY, clie_name TEXT NOT NULL, clie_codfi TEXT NOT NULL,
    clie_local TEXT NOT NULL, clie_strad TEXT NOT NULL, clie_nr TEXT NOT NULL, clie_jud TEXT NOT NULL);
-- a restaurant unit (setting CodUhr is uhr_id); wzona_cod: the zone its bill screen follows;
-- clie_cod: the customer its bills are made out to
CREATE TABLE unitati (uhr_cod INTEGER PRIMARY KEY, uhr_id TEXT NOT NULL UNIQUE, uhr_name TEXT NOT NULL,
    wzona_cod INTEGER NOT NULL, clie_cod INTEGER NOT NULL REFERENCES clienti);
CREATE TABLE zone (zona_cod INTEGER PRIMARY KEY, zona_name TEXT NOT NULL, uhr_cod INTEGER NOT NULL REFERENCES unitati);
CREATE TABLE mese (masa_cod INTEGER PRIMARY KEY, masa_name TEXT NOT NULL, zona_cod INTEGER NOT NULL REFERENCES zone);
CREATE TABLE chelneri (ch_cod INTEGER PRIMARY KEY, ch_id TEXT NOT NULL, ch_name TEXT NOT NULL, ch_pin TEXT NOT NULL,
    ch_super INTEGER NOT NULL DEFAULT 0, uhr_cod INTEGER NOT NULL REFERENCES unitati);
-- products sold: price with VAT, VAT percent as text ('19.00'), unit, receipt group
CREATE TABLE produse (msto_cod INTEGER PRIMARY KEY, descriere TEXT NOT NULL, pret_a DOUBLE NOT NULL,
    ptva TEXT NOT NULL, masu_id TEXT NOT NULL, grps_id TEXT NOT NULL);
-- menu trees: a root (parent_cod 0) per tree_id; msto_cod 0 on categories; value NULL takes the product's name
CREATE TABLE mstocat (cod INTEGER PRIMARY KEY, tree_id TEXT NOT NULL, parent_cod INTEGER NOT NULL,
    value TEXT, msto_cod INTEGER NOT NULL DEFAULT 0, ord INTEGER NOT NULL DEFAULT 0);
-- recipe articles and the recipes of products
CREATE TABLE articole (apro_cod INTEGER PRIMARY KEY, descriere TEXT NOT NULL, masu_id TEXT NOT NULL);
CREATE TABLE am_prod (msto_cod INTEGER NOT NULL REFERENCES produse, apro_cod INTEGER NOT NULL REFERENCES articole,
    cantret DOUBLE NOT NULL, cantitate DOUBLE NOT NULL, cantitc DOUBLE NOT NULL, ord INTEGER NOT NULL);
CREATE TABLE vouchere (vou_cod INTEGER PRIMARY KEY, vou_id TEXT NOT NULL UNIQUE, vou_name TEXT NOT NULL);
-- bills (note de plata): np_type 0 cash, 1 voucher, 2 credit; plecat/dt_p sent, sosit/dt_s arrived;
-- bf_imprimat: fiscal receipt printed
CREATE TABLE _15notadeplata (np_cod INTEGER PRIMARY KEY AUTOINCREMENT, nr_evid INTEGER NOT NULL UNIQUE,
    dt TEXT NOT NULL, uhr_cod INTEGER NOT NULL, zona_cod INTEGER NOT NULL, masa_cod INTEGER NOT NULL,
    ch_cod INTEGER NOT NULL, clie_cod INTEGER NOT NULL REFERENCES clienti, np_type INTEGER NOT NULL DEFAULT 0,
    vou_cod INTEGER, plecat INTEGER NOT NULL DEFAULT 0, dt_p TEXT, sosit INTEGER NOT NULL DEFAULT 0, dt_s TEXT,
    bf_imprimat INTEGER NOT NULL DEFAULT 0, dt_bf TEXT, total DOUBLE NOT NULL DEFAULT 0);
-- order lines; open while np_cod is NULL
CREATE TABLE acomenzi (acome_cod INTEGER PRIMARY KEY AUTOINCREMENT, zona_cod INTEGER NOT NULL, masa_cod INTEGER NOT NULL,
    ch_cod INTEGER NOT NULL, nr_client INTEGER NOT NULL, msto_cod INTEGER NOT NULL REFERENCES produse,
    descriere TEXT NOT NULL, cantitate DOUBLE NOT NULL, pret_v DOUBLE NOT NULL, mesaj TEXT NOT NULL DEFAULT '',
    procesat INTEGER NOT NULL DEFAULT 1, livrat INTEGER NOT NULL DEFAULT 0, dt TEXT NOT NULL, dt_livrat TEXT,
    np_cod INTEGER REFERENCES _15notadeplata);
-- recipe lines of order lines (kept in recipe order by aacome_cod)
CREATE TABLE aacomenzi (aacome_cod INTEGER PRIMARY KEY AUTOINCREMENT, acome_cod INTEGER NOT NULL,
    apro_cod INTEGER NOT NULL, msto_cod INTEGER NOT NULL, descriere TEXT NOT NULL, masu_id TEXT NOT NULL,
    cantitate DOUBLE NOT NULL, cantret DOUBLE NOT NULL, cantitc DOUBLE NOT NULL);
CREATE TABLE secvente (nume TEXT PRIMARY KEY, valoare INTEGER NOT NULL);

-- first codes handed out: order lines 101, bills 501, evidence numbers 1001
INSERT INTO sqlite_sequence (name, seq) VALUES ('acomenzi', 100), ('_15notadeplata', 500);
INSERT INTO secvente VALUES ('NR_EVID', 1000);

INSERT INTO clienti VALUES
 (1, 'CLIENT FINAL', '0000000000000', 'Cluj-Napoca', 'Str. Memorandumului', '12', 'CJ'),
 (2, 'SC BISTRO CENTRU SRL', 'RO12345678', 'Cluj-Napoca', 'Str. Horea', '5A', 'CJ');
INSERT INTO unitati VALUES (1, 'REST1', 'Restaurant Salon si Terasa', 1, 1), (2, 'REST2', 'Bistro Centru', 0, 2);
INSERT INTO zone VALUES (1, 'Salon', 1), (2, 'Terasa', 1);
INSERT INTO mese VALUES (11, 'Masa 1', 1), (12, 'Masa 2', 1), (13, 'Masa 3', 1), (14, 'Masa 4', 1),
 (21, 'Terasa 1', 2), (22, 'Terasa 2', 2), (23, 'Terasa 3', 2);
INSERT INTO chelneri VALUES (1, 'Ion', 'Ion Popescu', '1111', 0, 1), (2, 'Maria', 'Maria Ionescu', '2222', 0, 1),
 (3, 'Sef', 'Vasile Sef de sala', '9999', 1, 1), (4, 'Dan', 'Dan Georgescu', '3333', 0, 2);

INSERT INTO produse VALUES
 (1001, 'Ciorba de burta', 14.5, '9.00', 'BUC', 'BUCATARIE'),
 (1002, 'Ciorba de perisoare', 13, '9.00', 'BUC', 'BUCATARIE'),
 (1003, 'Sarmale cu mamaliga', 22, '9.00', 'BUC', 'BUCATARIE'),
 (1004, 'Friptura de porc cu cartofi', 25, '9.00', 'BUC', 'BUCATARIE'),
 (1005, 'Platou traditional romanesc cu mititei si cartofi prajiti', 45, '9.00', 'BUC', 'GRATAR'),
 (1006, 'Mici', 3.5, '9.00', 'BUC', 'GRATAR'),
 (1007, 'Pastrav la gratar', 60, '9.00', 'KG', 'GRATAR'),
 (1008, 'Ceafa de porc la gratar', 28, '9.00', 'BUC', 'GRATAR'),
 (1101, 'Apa plata 0.5l', 6, '9.00', 'BUC', 'BAR'),
 (1102, 'Apa minerala 0.5l', 6, '9.00', 'BUC', 'BAR'),
 (1103, 'Coca-Cola 0.33l', 8, '19.00', 'BUC', 'BAR'),
 (1104, 'Fanta 0.33l', 8, '19.00', 'BUC', 'BAR'),
 (1105, 'Sprite 0.33l', 8, '19.00', 'BUC', 'BAR'),
 (1106, 'Suc de portocale', 10, '19.00', 'BUC', 'BAR'),
 (1107, 'Limonada', 12, '9.00', 'BUC', 'BAR'),
 (1108, 'Cafea espresso', 7, '9.00', 'BUC', 'BAR'),
 (1109, 'Cafea cu lapte', 9, '9.00', 'BUC', 'BAR'),
 (1110, 'Ceai', 6, '9.00', 'BUC', 'BAR'),
 (1111, 'Bere Ursus 0.5l', 10, '19.00', 'BUC', 'BAR'),
 (1112, 'Bere Timisoreana 0.5l', 10, '19.00', 'BUC', 'BAR'),
 (1113, 'Vin rosu la pahar', 15, '19.00', 'BUC', 'BAR'),
 (1114, 'Vin alb la pahar', 15, '19.00', 'BUC', 'BAR'),
 (1201, 'Papanasi cu smantana', 18, '9.00', 'BUC', 'PATISERIE'),
 (1202, 'Clatite cu dulceata', 14, '9.00', 'BUC', 'PATISERIE'),
 (1301, 'Paine de casa', 2.5, '5.00', 'BUC', 'BRUTARIE'),
 (1401, 'Salata de vinete', 12, '9.00', 'BUC', 'BUCATARIE'),
 (1402, 'Bruschete', 11, '9.00', 'BUC', 'BUCATARIE'),
 (1403, 'Cartofi prajiti', 9, '9.00', 'BUC', 'BUCATARIE'),
 (1404, 'Pizza Margherita', 24, '9.00', 'BUC', 'BUCATARIE'),
 (1405, 'Paste carbonara', 26, '9.00', 'BUC', 'BUCATARIE'),
 (1406, 'Omleta', 10, '9.00', 'BUC', 'BUCATARIE'),
 (1407, 'Mamaliguta cu branza', 15, '9.00', 'BUC', 'BUCATARIE'),
 (1408, 'Inghetata', 9, '9.00', 'BUC', 'PATISERIE'),
 (1409, 'Tuica', 8, '19.00', 'BUC', 'BAR');

-- tree MENIU: root 1; top level (fourteen entries, for its pages) Mancare (2), Bauturi (3, fourteen
-- entries), Deserturi (4), 'Specialitatile casei la gratar' (5), the product Paine de casa (6) and
-- the categories 7 to 15;
-- Mancare holds the sub-categories Ciorbe (20) and Feluri principale (21) and the product Mici (22)
INSERT INTO mstocat (cod, tree_id, parent_cod, value, msto_cod, ord) VALUES
 (1, 'MENIU', 0, 'MENIU', 0, 0),
 (2, 'MENIU', 1, 'Mancare', 0, 1),
 (3, 'MENIU', 1, 'Bauturi', 0, 2),
 (4, 'MENIU', 1, 'Deserturi', 0, 3),
 (5, 'MENIU', 1, 'Specialitatile casei la gratar', 0, 4),
 (6, 'MENIU', 1, NULL, 1301, 5),
 (7, 'MENIU', 1, 'Salate', 0, 6), (8, 'MENIU', 1, 'Gustari', 0, 7), (9, 'MENIU', 1, 'Garnituri', 0, 8),
 (10, 'MENIU', 1, 'Pizza', 0, 9), (11, 'MENIU', 1, 'Paste', 0, 10), (12, 'MENIU', 1, 'Mic dejun', 0, 11),
 (13, 'MENIU', 1, 'Traditionale', 0, 12), (14, 'MENIU', 1, 'Inghetata', 0, 13), (15, 'MENIU', 1, 'Tarie', 0, 14),
 (701, 'MENIU', 7, NULL, 1401, 1), (801, 'MENIU', 8, NULL, 1402, 1), (901, 'MENIU', 9, NULL, 1403, 1),
 (1001, 'MENIU', 10, NULL, 1404, 1), (1101, 'MENIU', 11, NULL, 1405, 1), (1201, 'MENIU', 12, NULL, 1406, 1),
 (1301, 'MENIU', 13, NULL, 1407, 1), (1401, 'MENIU', 14, NULL, 1408, 1), (1501, 'MENIU', 15, NULL, 1409, 1),
 (20, 'MENIU', 2, 'Ciorbe', 0, 1),
 (21, 'MENIU', 2, 'Feluri principale', 0, 2),
 (22, 'MENIU', 2, NULL, 1006, 3),
 (201, 'MENIU', 20, NULL, 1001, 1), (202, 'MENIU', 20, NULL, 1002, 2),
 (211, 'MENIU', 21, NULL, 1003, 1), (212, 'MENIU', 21, NULL, 1004, 2), (213, 'MENIU', 21, NULL, 1007, 3),
 (301, 'MENIU', 3, NULL, 1101, 1), (302, 'MENIU', 3, NULL, 1102, 2), (303, 'MENIU', 3, NULL, 1103, 3),
 (304, 'MENIU', 3, NULL, 1104, 4), (305, 'MENIU', 3, NULL, 1105, 5), (306, 'MENIU', 3, NULL, 1106, 6),
 (307, 'MENIU', 3, NULL, 1107, 7), (308, 'MENIU', 3, NULL, 1108, 8), (309, 'MENIU', 3, NULL, 1109, 9),
 (310, 'MENIU', 3, NULL, 1110, 10), (311, 'MENIU', 3, NULL, 1111, 11), (312, 'MENIU', 3, NULL, 1112, 12),
 (313, 'MENIU', 3, NULL, 1113, 13), (314, 'MENIU', 3, NULL, 1114, 14),
 (401, 'MENIU', 4, NULL, 1201, 1), (402, 'MENIU', 4, NULL, 1202, 2),
 (501, 'MENIU', 5, NULL, 1005, 1), (502, 'MENIU', 5, NULL, 1008, 2),
-- tree BAR, a second tree to show the filter by tree id
 (1900, 'BAR', 0, 'BAR', 0, 0), (1901, 'BAR', 1900, NULL, 1108, 1), (1902, 'BAR', 1900, NULL, 1101, 2);

INSERT INTO articole VALUES (1, 'Varza murata', 'KG'), (2, 'Carne tocata porc', 'KG'), (3, 'Orez', 'KG'),
 (4, 'Malai', 'KG'), (5, 'Ceafa de porc', 'KG'), (6, 'Cartofi', 'KG'), (7, 'Cafea boabe', 'KG'),
 (8, 'Zahar plic', 'BUC'), (9, 'Lapte', 'L'), (10, 'Carne mici', 'KG'), (11, 'Ulei', 'L');
-- recipes of Sarmale (1003), Friptura (1004), Mici (1006), Cafea espresso (1108), Cafea cu lapte (1109)
INSERT INTO am_prod (msto_cod, apro_cod, cantret, cantitate, cantitc, ord) VALUES
 (1003, 1, 1, 0.15, 0.15, 1), (1003, 2, 1, 0.12, 0.12, 2), (1003, 3, 1, 0.02, 0.02, 3), (1003, 4, 1, 0.1, 0.1, 4),
 (1004, 5, 1, 0.25, 0.25, 1), (1004, 6, 1, 0.2, 0.2, 2), (1004, 11, 1, 0.02, 0.02, 3),
 (1006, 10, 1, 0.06, 0.06, 1),
 (1108, 7, 1, 0.008, 0.008, 1), (1108, 8, 1, 1, 1, 2),
 (1109, 7, 1, 0.008, 0.008, 1), (1109, 9, 2, 0.1, 0.1, 2), (1109, 8, 1, 1, 1, 3);

INSERT INTO vouchere VALUES (71, 'V100', 'Voucher cadou 100 lei');
