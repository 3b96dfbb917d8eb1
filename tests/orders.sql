-- The tests' orders and menu. Ready times are minutes before now, in the it-IT form the program writes.
INSERT INTO Tavoli VALUES (1, 'BANCO');
INSERT INTO Tavoli_Ordini VALUES (3, 1, 3, NULL, strftime('%d/%m/%Y %H:%M:%S', 'now', 'localtime', '-20 minutes'), 'READY', 'A', '');
INSERT INTO Tavoli_Ordini VALUES (7, 1, 7, NULL, NULL, '', 'A', '');
INSERT INTO Tavoli_Ordini VALUES (9, 1, 9, NULL, NULL, '', 'A', '');
INSERT INTO Tavoli_Ordini VALUES (10, 1, 10, NULL, NULL, '', 'A', '');
INSERT INTO Tavoli_Ordini VALUES (11, 1, 11, NULL, NULL, '', 'D', 'WSIMPACT-11');
INSERT INTO Tavoli_Ordini VALUES (15, 1, 15, NULL, strftime('%d/%m/%Y %H:%M:%S', 'now', 'localtime', '-5 minutes'), 'READY', 'A', '');
INSERT INTO Tavoli_Ordini_Articoli VALUES (7, 101, 1, 'PIZZA', 'A', NULL);
INSERT INTO Tavoli_Ordini_Articoli VALUES (9, 1, 1, 'COPERTO', 'A', NULL);
INSERT INTO Tavoli_Ordini_Articoli VALUES (10, 102, 999, 'ACQUA', 'A', NULL);
INSERT INTO Tavoli_Ordini_Articoli VALUES (11, 103, 2, 'LASAGNA', 'A', NULL);
INSERT INTO ARTICOLI VALUES (1, 'MNU1', 'Pizza margherita', 8.5, 'GLUTINE, LATTE');
INSERT INTO ARTICOLI VALUES (2, 'mnu25', 'Patate', 3, 'NESSUNO');
INSERT INTO ARTICOLI VALUES (3, 'MNU02', 'Fuori menu', 1, 'NESSUNO');
INSERT INTO ARTICOLI VALUES (4, 'MNU3', 'Acqua', NULL, 'NESSUNO');
