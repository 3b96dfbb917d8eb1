-- The NetFood tables, with the columns that the program reads and writes.
CREATE TABLE Tavoli (Id_sys INT PRIMARY KEY, Tag_Nominativo NVARCHAR(100));
CREATE TABLE Tavoli_Ordini (id_sys INT PRIMARY KEY, Id_tav INT, Progressivo_Giornaliero INT, Data DATETIME, Data_Asporto DATETIME, Note NVARCHAR(255), stato NVARCHAR(1), GuidCloud NVARCHAR(100));
CREATE TABLE Tavoli_Ordini_Articoli (id_ord INT, id_art INT, id_rep INT, Articolo NVARCHAR(100), StatoComanda NVARCHAR(1), DataComandaPronta DATETIME);
CREATE TABLE ARTICOLI (id_sys INT PRIMARY KEY, Barcode NVARCHAR(50), Articolo NVARCHAR(100), Listino1 DECIMAL(10,2), Allergeni NVARCHAR(255));
