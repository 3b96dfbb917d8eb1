-- Example orders for the README: 7 and 12 (from the web, WSIMPACT) in preparation, 9 has only a cover charge.
INSERT INTO Tavoli VALUES (1, 'ASPORTO');
INSERT INTO Tavoli_Ordini VALUES (7, 1, 7, '16/12/2026 09:30:00', NULL, '', 'A', '');
INSERT INTO Tavoli_Ordini VALUES (9, 1, 9, '16/12/2026 09:35:00', NULL, '', 'A', '');
INSERT INTO Tavoli_Ordini VALUES (12, 1, 12, '16/12/2026 09:40:00', NULL, '', 'D', 'WSIMPACT-12');
INSERT INTO Tavoli_Ordini_Articoli VALUES (7, 101, 1, 'PIZZA MARGHERITA', 'A', NULL);
INSERT INTO Tavoli_Ordini_Articoli VALUES (9, 1, 1, 'COPERTO', 'A', NULL);
INSERT INTO Tavoli_Ordini_Articoli VALUES (12, 102, 2, 'LASAGNA', 'A', NULL);
