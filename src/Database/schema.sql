-- Contact: menu, grid layouts, users, value lists, counters (the Contact tables no code touches are left out)
CREATE TABLE dbo.MenuGroups (
  ID uniqueidentifier NOT NULL, GroupName nvarchar(50), ImageNumber int,
  CONSTRAINT PK_MenuGroups PRIMARY KEY (ID) );
GO
CREATE TABLE dbo.MenuButtons (
  ID uniqueidentifier NOT NULL, ID_Group uniqueidentifier, ButtonName nvarchar(50), ImageNumber int,
  ObjectName nvarchar(50), SQL nvarchar(max), StartFilter nvarchar(max), FormName nvarchar(100), seq int,
  CONSTRAINT PK_MenuButtons PRIMARY KEY (ID) );
GO
CREATE TABLE dbo.Layout (
  ID uniqueidentifier NOT NULL, Utente nvarchar(50) NOT NULL, UserIns nvarchar(50) NOT NULL,
  DtaIns datetime NOT NULL, UserMod nvarchar(50), DtaMod datetime, Form nvarchar(50) NOT NULL,
  NomeObj nvarchar(50) NOT NULL, Layout xml NOT NULL, layout_key nvarchar(50) NOT NULL, flg_default bit,
  CONSTRAINT PK_Layout PRIMARY KEY (ID) );
GO
CREATE TABLE dbo.Utenti (
  ID uniqueidentifier NOT NULL, Nome nvarchar(255) NOT NULL, Password nvarchar(255), Gruppo nvarchar(50),
  Note ntext, Livello int, UserIns nvarchar(50), DtaIns datetime, UserMod nvarchar(50), DtaMod datetime,
  CONSTRAINT PK_Utenti PRIMARY KEY (Nome) );
GO
CREATE TABLE dbo.Desvar (
  ID uniqueidentifier NOT NULL, Chiave nvarchar(50), Sequenza int, Descrizione nvarchar(50),
  Tag nvarchar(50), Note ntext, Codice nvarchar(50), UserIns nvarchar(50) NOT NULL,
  DtaIns datetime NOT NULL, UserMod nvarchar(50), DtaMod datetime, CONSTRAINT PK_Desvar PRIMARY KEY (ID) );
GO
CREATE TABLE dbo.Contatori (
  Tipo nvarchar(50) NOT NULL, Prefisso nvarchar(50) NOT NULL, Contatore int NOT NULL,
  Incremento int NOT NULL, Formato nvarchar(50) NOT NULL, CONSTRAINT PK_Contatori PRIMARY KEY (Tipo) );
GO
-- RSDataSet: bills of materials, supplier orders, production orders, forecasts
CREATE TABLE dbo.Rs_An_Distinta (
  id int NOT NULL, codice nvarchar(50) NOT NULL, descrizione nvarchar(50), flg_nuovo bit, dta_ins datetime,
  dta_mod datetime, user_ins nvarchar(50), user_mod nvarchar(50), prezzo_acq decimal(18,4),
  prezzo_vendita decimal(18,4), flg_EscludiStampa int NOT NULL DEFAULT 0,
  CONSTRAINT PK_Rs_An_Distinta PRIMARY KEY (codice) );
GO
CREATE TABLE dbo.Rs_Distinta (
  id int NOT NULL, codice nvarchar(50) NOT NULL, descrizione nvarchar(50) NOT NULL, id_nodo_fk int NOT NULL,
  flgCanc bit, dta_ins datetime, dta_mod datetime, user_ins nvarchar(50), user_mod nvarchar(50),
  flg_nuovo bit, flg_modifica bit, prezzo_busta decimal(18,4), prezzo_lavoro decimal(18,4),
  flg_obsoleto bit, CONSTRAINT PK_Rs_Distinta PRIMARY KEY (id) );
GO
CREATE TABLE dbo.Rs_Nodi_Distinta (
  id int NOT NULL, id_padre_fk int NOT NULL, id_articolo nvarchar(50) NOT NULL, seq int, qta int NOT NULL,
  CONSTRAINT PK_Rs_Nodi_Distinta PRIMARY KEY (id) );
GO
CREATE TABLE dbo.Rs_Articolo_Distinta (
  id int NOT NULL, codice_articolo nvarchar(50) NOT NULL, codice_libretto nvarchar(50) NOT NULL,
  dta_ins datetime, dta_mod datetime, user_ins nvarchar(50), user_mod nvarchar(50), flg_nuovo bit,
  flg_modifica bit, linea_produzione int, CONSTRAINT PK_Rs_Articolo_Distinta PRIMARY KEY (codice_articolo) );
GO
CREATE TABLE dbo.Rs_Nodi_Distinta_Storico (
  id int NOT NULL, data datetime NOT NULL, id_padre_fk int NOT NULL, id_articolo nvarchar(50) NOT NULL,
  seq int, qta int NOT NULL, CONSTRAINT PK_Rs_Nodi_Distinta_Storico PRIMARY KEY (id, data) );
GO
CREATE TABLE dbo.Rs_Articolo_Distinta_Storico (
  id int NOT NULL, codice_articolo nvarchar(50) NOT NULL, data datetime NOT NULL,
  codice_libretto nvarchar(50) NOT NULL, flg_nuovo bit, dta_ins datetime, dta_mod datetime,
  user_ins nvarchar(50), user_mod nvarchar(50), flg_modifica bit,
  CONSTRAINT PK_Rs_Articolo_Distinta_Storico PRIMARY KEY (codice_articolo, data) );
GO
CREATE TABLE dbo.Rs_TMP_Produzione_Ixrolix (
  num_ordine nvarchar(7) NOT NULL, data_ordine nvarchar(8), valore_scelta nvarchar(1),
  codice_articolo nvarchar(6), data_inizio_produzione nvarchar(17), codice_stabilimento nvarchar(2),
  linea_produzione nvarchar(2), qta int, descrizione_articolo nvarchar(20), codice_ean nvarchar(13),
  versione_disegno nvarchar(1), flag_blocco nvarchar(1), stato_ordine nvarchar(1),
  filename nvarchar(50) NOT NULL, data_ins datetime, data_mod datetime, data_file datetime,
  user_ins nvarchar(50), user_mod nvarchar(50), dimensione_file int,
  CONSTRAINT PK_Rs_TMP_Produzione_Ixrolix PRIMARY KEY (num_ordine, filename) );
GO
CREATE TABLE dbo.Rs_Produzione_Ixrolix (
  num_ordine nvarchar(7) NOT NULL, data_ordine datetime, valore_scelta nvarchar(1),
  codice_articolo nvarchar(6), data_inizio_produzione datetime, codice_stabilimento nvarchar(2),
  linea_produzione nvarchar(2), qta int, descrizione_articolo nvarchar(20), codice_ean nvarchar(13),
  versione_disegno nvarchar(1), flag_blocco nvarchar(1), flag_nuovo bit, flag_eliminato bit,
  data_ins datetime, user_ins nvarchar(50), data_mod datetime, user_mod nvarchar(50), stato_produzione int,
  stato_ordine nvarchar(1), stato int, id_ordine_produzione_rs int,
  CONSTRAINT PK_Rs_Produzione_Ixrolix PRIMARY KEY (num_ordine) );
GO
CREATE TABLE dbo.Rs_Ordine_Produzione (
  id int NOT NULL, stato int, data_ins datetime, user_ins nvarchar(50), data_mod datetime,
  user_mod nvarchar(50), ConAccessori int, Numeratore nvarchar(20), StampaCartacea int, ConfMan int,
  ConfKit int, Bolla int, CONSTRAINT PK_Rs_Ordine_Produzione PRIMARY KEY (id) );
GO
CREATE TABLE dbo.Rs_Ordine_Produzione_stampa (
  id_ordine_produzione_dk int NOT NULL, data datetime NOT NULL, simbolo nvarchar(1) NOT NULL,
  id bigint NOT NULL IDENTITY(1,1), codice_articolo nvarchar(50) NOT NULL,
  CONSTRAINT PK_Rs_Ordine_Produzione_stampa PRIMARY KEY (id) );
GO
CREATE TABLE dbo.Rs_TMP_Previsione_Produzione (
  tipo_riga nvarchar(1), numero_ordine nvarchar(7) NOT NULL, data_registrazione nvarchar(8),
  utente nvarchar(10), codice_articolo nvarchar(15), des_articolo nvarchar(25), cod_fornitore nvarchar(8),
  settimana_prev nvarchar(2), data_consegna_previsionale nvarchar(8), qta_previsionale_uma93 nvarchar(9),
  um_acq nvarchar(2), data_consegna nvarchar(8), qta_da_consegnare_uma93 nvarchar(9),
  um_interna nvarchar(2), qta_da_consegnare_in_um_interna nvarchar(9), vecchia_qta_consegna_uma nvarchar(9),
  vecchia_data_consegna nvarchar(8), vecchia_versione_disegno nvarchar(1),
  qta_ordine_progr_annuo93 nvarchar(9), ultima_bolla_ricevuta nvarchar(15),
  data_ultima_bolla_ricevuta nvarchar(8), qta_non_evasa93 nvarchar(9), prog_riga_commento nvarchar(2),
  riga_commento nvarchar(50), versione_disegno nvarchar(1), fine nvarchar(1),
  file_name nvarchar(50) NOT NULL, ID int NOT NULL, data_file datetime NOT NULL,
  dimensioni_file bigint NOT NULL, data_ins datetime NOT NULL,
  CONSTRAINT PK_Rs_TMP_Previsione_Produzione PRIMARY KEY (file_name, ID) );
GO
CREATE TABLE dbo.Rs_Previsione_Produzione_Ixrolix (
  tipo_riga nvarchar(1), numero_ordine nvarchar(7) NOT NULL, data_registrazione datetime,
  utente nvarchar(10), codice_articolo nvarchar(50), des_articolo nvarchar(50), cod_fornitore nvarchar(50),
  settimana_prev int, data_consegna_previsionale datetime, qta_previsionale_uma93 int, um_acq nvarchar(2),
  data_consegna datetime, qta_da_consegnare_uma93 int, um_interna nvarchar(2),
  qta_da_consegnare_in_um_interna int, vecchia_qta_consegna_uma int, vecchia_data_consegna datetime,
  vecchia_versione_disegno nvarchar(1), qta_ordine_progr_annuo93 int, ultima_bolla_ricevuta nvarchar(15),
  data_ultima_bolla_ricevuta nvarchar(8), qta_non_evasa93 int, prog_riga_commento nvarchar(2),
  riga_commento nvarchar(50), versione_disegno nvarchar(1), file_name nvarchar(50) NOT NULL,
  ID int NOT NULL, data_file datetime NOT NULL, dimensioni_file bigint NOT NULL, data_ins datetime NOT NULL,
  flg_elaborato bit NOT NULL, flg_canc bit NOT NULL, id_progressivo bigint NOT NULL IDENTITY(1,1),
  CodicePresente nvarchar(50), CONSTRAINT PK_Rs_Previsione_Produzione_Ixrolix PRIMARY KEY (id_progressivo) );
GO
-- View: the imported forecast rows by bill (codice joins Rs_Distinta.codice; CodicePresente is the bill of the article, NULL when it has none)
CREATE VIEW dbo.Rs_Previsione_Produzione_2 AS
SELECT P.id_progressivo AS ID, COALESCE(A.codice_libretto, P.codice_articolo) AS codice, P.des_articolo AS descrizione,
  P.data_consegna_previsionale AS data, P.qta_previsionale_uma93 AS qta, P.data_ins AS dataIns, A.codice_libretto AS CodicePresente
FROM dbo.Rs_Previsione_Produzione_Ixrolix P LEFT OUTER JOIN dbo.Rs_Articolo_Distinta A ON A.codice_articolo = P.codice_articolo
WHERE P.flg_canc = 0;
GO
-- RSDataSetMagazzino: warehouses, causes, stock documents and movements
CREATE TABLE dbo.Magazzino (
  ID uniqueidentifier, Codice nvarchar(50) NOT NULL, Sequenza int, Descrizione nvarchar(255),
  Note nvarchar(255), Tag nvarchar(50), CONSTRAINT PK_Magazzino PRIMARY KEY (Codice) );
GO
CREATE TABLE dbo.CausaleMagazzino (
  ID uniqueidentifier NOT NULL, Codice nvarchar(50) NOT NULL, Descrizione nvarchar(50) NOT NULL,
  TipoMovimento nvarchar(50) NOT NULL, UserIns nvarchar(50) NOT NULL, DtaIns datetime NOT NULL,
  UserMod nvarchar(50), DtaMod datetime, CONSTRAINT PK_CausaleMagazzino PRIMARY KEY (Codice) );
GO
CREATE TABLE dbo.Documento (
  ID bigint NOT NULL IDENTITY(1,1), Data datetime NOT NULL, NumeroRiferimento nvarchar(50),
  CausaleDocumento nvarchar(50) NOT NULL, DataIns datetime, UserIns nvarchar(50), DataMod datetime,
  UserMod nvarchar(50), Magazzino nvarchar(50), CONSTRAINT PK_Documento PRIMARY KEY (ID) );
GO
CREATE TABLE dbo.Movimento (
  Magazzino nvarchar(50), DataMovimento datetime, TipoMovimento nvarchar(50), CausaleMovimento nvarchar(50),
  TipoDocumento nvarchar(50), DataDocumento datetime NOT NULL, NumeroDocumento nvarchar(50) NOT NULL,
  CodiceArticolo nvarchar(50) NOT NULL, DescrizioneArticolo nvarchar(255), UM nvarchar(50),
  PXC int NOT NULL, Qta int NOT NULL, Prezzo float, Sconto1 float, Sconto2 float, Sconto3 float,
  Valore float, Lotto nvarchar(50), Ubicazione nvarchar(50), Posizione nvarchar(50),
  UserIns nvarchar(50) NOT NULL, DtaIns datetime NOT NULL, UserMod nvarchar(50), Documento bigint,
  DtaMod datetime, ID bigint NOT NULL IDENTITY(1,1), CONSTRAINT PK_Movimento PRIMARY KEY (ID) );
GO
CREATE TABLE dbo.Rs_TMP_PrevisioneProduzioneStampa (
  ID nvarchar(50) NOT NULL, CONSTRAINT PK_Rs_TMP_PrevisioneProduzioneStampa PRIMARY KEY (ID) );
GO
-- View: value and component counts of each bill (children of root id_padre_fk; 760690719 is the seal bag)
CREATE VIEW dbo.vwValoreDistinta AS
SELECT N.id_padre_fk, SUM(N.qta * A.prezzo_vendita) AS Valore,
  SUM(CASE WHEN N.id_articolo = '760690719' THEN 0 ELSE N.qta END) AS sommaComponenti,
  SUM(CASE WHEN N.id_articolo <> '760690719' AND A.prezzo_vendita > 0 THEN N.qta ELSE 0 END) AS sommaComponentiGt0,
  SUM(N.qta) AS sommaComponentiConImbust
FROM Rs_Nodi_Distinta N LEFT JOIN Rs_An_Distinta A ON A.codice = N.id_articolo
WHERE N.id <> N.id_padre_fk
GROUP BY N.id_padre_fk;
GO
