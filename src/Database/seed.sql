-- Menu: groups and the buttons that open each view (ObjectName, SQL mode or query, FormName)
INSERT INTO dbo.MenuGroups (ID, GroupName, ImageNumber) VALUES ('2f8c5207-eeed-47e6-8722-ba502fe64d04', 'Distinte', 0);
GO
INSERT INTO dbo.MenuGroups (ID, GroupName, ImageNumber) VALUES ('fe88ac5c-4c23-4a8a-9468-de93aa253c8f', 'Magazzino', 0);
GO
INSERT INTO dbo.MenuGroups (ID, GroupName, ImageNumber) VALUES ('e4616652-73af-4ecc-b345-8a6be9862996', 'Produzione', 0);
GO
INSERT INTO dbo.MenuGroups (ID, GroupName, ImageNumber) VALUES ('a3ebcc15-d183-479c-b7bd-0dfeb09ce577', 'Tabelle', 0);
GO
INSERT INTO dbo.MenuButtons (ID, ID_Group, ButtonName, ImageNumber, ObjectName, SQL, FormName, seq)
  VALUES ('25972acd-23d1-4c2b-b6e1-503b4f84c288', '2f8c5207-eeed-47e6-8722-ba502fe64d04', 'Distinte base', 0, 'GalriDor.DistintaView', 'AT', NULL, 1);
GO
INSERT INTO dbo.MenuButtons (ID, ID_Group, ButtonName, ImageNumber, ObjectName, SQL, FormName, seq)
  VALUES ('b0a06cd1-1cf3-4d57-ac55-fb5501e46a03', '2f8c5207-eeed-47e6-8722-ba502fe64d04', 'Distinte obsolete', 0, 'GalriDor.DistintaView', 'OB', NULL, 2);
GO
INSERT INTO dbo.MenuButtons (ID, ID_Group, ButtonName, ImageNumber, ObjectName, SQL, FormName, seq)
  VALUES ('0b121b82-2c3c-4a19-8d27-abd1e57ae85a', '2f8c5207-eeed-47e6-8722-ba502fe64d04', 'Componenti', 0, 'GalriDor.SQLQueryView2', 'SELECT codice, descrizione, prezzo_acq, prezzo_vendita, flg_EscludiStampa FROM Rs_An_Distinta ORDER BY codice', NULL, 3);
GO
INSERT INTO dbo.MenuButtons (ID, ID_Group, ButtonName, ImageNumber, ObjectName, SQL, FormName, seq)
  VALUES ('9672d91a-b68d-489e-b65c-a6861559f24d', 'fe88ac5c-4c23-4a8a-9468-de93aa253c8f', 'Magazzino', 0, 'GalriDor.SQLQueryView2', 'SELECT ID, Data, NumeroRiferimento, CausaleDocumento, Magazzino, DataIns, UserIns, DataMod, UserMod FROM Documento ORDER BY ID DESC', NULL, 1);
GO
INSERT INTO dbo.MenuButtons (ID, ID_Group, ButtonName, ImageNumber, ObjectName, SQL, FormName, seq)
  VALUES ('7669dba1-e96c-48c4-b734-0000c3bfd6b6', 'fe88ac5c-4c23-4a8a-9468-de93aa253c8f', 'Previsione produzione', 0, 'GalriDor.SQLQueryView2', 'SELECT ID, codice, descrizione, data, qta, dataIns FROM Rs_Previsione_Produzione_2 ORDER BY data', 'GalriDor.MonitorQtaPrevisioneProduzione', 2);
GO
INSERT INTO dbo.MenuButtons (ID, ID_Group, ButtonName, ImageNumber, ObjectName, SQL, FormName, seq)
  VALUES ('6781a564-7b30-4fe9-a978-81d5d29a1fb9', 'e4616652-73af-4ecc-b345-8a6be9862996', 'Ordini fornitore', 0, 'GalriDor.ProduzioneView', 'PT', NULL, 1);
GO
INSERT INTO dbo.MenuButtons (ID, ID_Group, ButtonName, ImageNumber, ObjectName, SQL, FormName, seq)
  VALUES ('8ad96dd9-dd34-4a7f-879a-ed431216a54f', 'e4616652-73af-4ecc-b345-8a6be9862996', 'Ordini fornitore 60 gg', 0, 'GalriDor.ProduzioneView', 'P60', NULL, 2);
GO
INSERT INTO dbo.MenuButtons (ID, ID_Group, ButtonName, ImageNumber, ObjectName, SQL, FormName, seq)
  VALUES ('a80bf138-ab56-4fe0-9e8a-a595b170d2c1', 'e4616652-73af-4ecc-b345-8a6be9862996', 'Ordini di produzione', 0, 'GalriDor.OrdineProduzioneView', 'TT', 'GalriDor.OrdineDataForm', 3);
GO
INSERT INTO dbo.MenuButtons (ID, ID_Group, ButtonName, ImageNumber, ObjectName, SQL, FormName, seq)
  VALUES ('a814df37-a29b-4d91-99f6-cb4776c11227', 'e4616652-73af-4ecc-b345-8a6be9862996', 'Ordini di produzione 60 gg', 0, 'GalriDor.OrdineProduzioneView', 'O60', 'GalriDor.OrdineDataForm', 4);
GO
INSERT INTO dbo.MenuButtons (ID, ID_Group, ButtonName, ImageNumber, ObjectName, SQL, FormName, seq)
  VALUES ('5043ca9a-50d6-4165-915a-1180a9d6ce20', 'a3ebcc15-d183-479c-b7bd-0dfeb09ce577', 'Valori tabellari', 0, 'GalriDor.SQLQueryView2', 'SELECT ID, Chiave, Sequenza, Tag, Descrizione, Codice, UserIns, DtaIns FROM Desvar ORDER BY Chiave, Sequenza', NULL, 1);
GO
-- Counters that ContatoreManager.getNext asks for (the yearly counter "<yyyy>" is created on first use)
INSERT INTO dbo.Contatori (Tipo, Prefisso, Contatore, Incremento, Formato) VALUES ('nodi_distinta', '', 0, 1, '');
GO
INSERT INTO dbo.Contatori (Tipo, Prefisso, Contatore, Incremento, Formato) VALUES ('articolo_distinta', '', 0, 1, '');
GO
INSERT INTO dbo.Contatori (Tipo, Prefisso, Contatore, Incremento, Formato) VALUES ('distinta', '', 0, 1, '');
GO
INSERT INTO dbo.Contatori (Tipo, Prefisso, Contatore, Incremento, Formato) VALUES ('An_Distinta', '', 0, 1, '');
GO
INSERT INTO dbo.Contatori (Tipo, Prefisso, Contatore, Incremento, Formato) VALUES ('ordine_produzione', '', 0, 1, '');
GO
INSERT INTO dbo.Contatori (Tipo, Prefisso, Contatore, Incremento, Formato) VALUES ('BOLLA_RS', '', 0, 1, '');
GO
-- Value lists (Desvar: Tag is the stored code, Descrizione the caption)
INSERT INTO dbo.Desvar (ID, Chiave, Sequenza, Descrizione, Tag, UserIns, DtaIns) VALUES (NEWID(), 'STATO_PRODUZIONE', 0, 'Nuovo', '0', 'setup', GETDATE());
GO
INSERT INTO dbo.Desvar (ID, Chiave, Sequenza, Descrizione, Tag, UserIns, DtaIns) VALUES (NEWID(), 'STATO_PRODUZIONE', 1, 'Da produrre', '1', 'setup', GETDATE());
GO
INSERT INTO dbo.Desvar (ID, Chiave, Sequenza, Descrizione, Tag, UserIns, DtaIns) VALUES (NEWID(), 'STATO_PRODUZIONE', 2, 'Prodotto', '2', 'setup', GETDATE());
GO
INSERT INTO dbo.Desvar (ID, Chiave, Sequenza, Descrizione, Tag, UserIns, DtaIns) VALUES (NEWID(), 'STATO_PRODUZIONE', 3, 'Da consegnare', '3', 'setup', GETDATE());
GO
INSERT INTO dbo.Desvar (ID, Chiave, Sequenza, Descrizione, Tag, UserIns, DtaIns) VALUES (NEWID(), 'STATO_PRODUZIONE', 4, 'Consegnato', '4', 'setup', GETDATE());
GO
INSERT INTO dbo.Desvar (ID, Chiave, Sequenza, Descrizione, Tag, UserIns, DtaIns) VALUES (NEWID(), 'STATO_PRODUZIONE_INC', 0, 'Nuovo', '0', 'setup', GETDATE());
GO
INSERT INTO dbo.Desvar (ID, Chiave, Sequenza, Descrizione, Tag, UserIns, DtaIns) VALUES (NEWID(), 'STATO_PRODUZIONE_INC', 1, 'Da produrre', '1', 'setup', GETDATE());
GO
INSERT INTO dbo.Desvar (ID, Chiave, Sequenza, Descrizione, Tag, UserIns, DtaIns) VALUES (NEWID(), 'STATO_PRODUZIONE_INC', 2, 'Prodotto', '2', 'setup', GETDATE());
GO
INSERT INTO dbo.Desvar (ID, Chiave, Sequenza, Descrizione, Tag, UserIns, DtaIns) VALUES (NEWID(), 'STATO_ORDINE', 1, 'Non modificato', '1', 'setup', GETDATE());
GO
INSERT INTO dbo.Desvar (ID, Chiave, Sequenza, Descrizione, Tag, UserIns, DtaIns) VALUES (NEWID(), 'STATO_ORDINE', 2, 'Modificato', '2', 'setup', GETDATE());
GO
INSERT INTO dbo.Desvar (ID, Chiave, Sequenza, Descrizione, Tag, UserIns, DtaIns) VALUES (NEWID(), 'STATO_ORDINE', 3, 'Bloccato', '3', 'setup', GETDATE());
GO
INSERT INTO dbo.Desvar (ID, Chiave, Sequenza, Descrizione, Tag, UserIns, DtaIns) VALUES (NEWID(), 'STATO_ORDINE', 4, 'Modificato e bloccato', '4', 'setup', GETDATE());
GO
INSERT INTO dbo.Desvar (ID, Chiave, Sequenza, Descrizione, Tag, UserIns, DtaIns) VALUES (NEWID(), 'STATO_ORDINE', 5, 'Stato C (prodotto)', '5', 'setup', GETDATE());
GO
-- Warehouse and stock causes (CM0003 is the cause of the documents written for delivered production orders)
INSERT INTO dbo.Magazzino (ID, Codice, Sequenza, Descrizione) VALUES (NEWID(), 'MG000', 1, 'Magazzino principale');
GO
INSERT INTO dbo.CausaleMagazzino (ID, Codice, Descrizione, TipoMovimento, UserIns, DtaIns) VALUES (NEWID(), 'CM0001', 'Carico', 'CARICO', 'setup', GETDATE());
GO
INSERT INTO dbo.CausaleMagazzino (ID, Codice, Descrizione, TipoMovimento, UserIns, DtaIns) VALUES (NEWID(), 'CM0002', 'Scarico', 'SCARICO', 'setup', GETDATE());
GO
INSERT INTO dbo.CausaleMagazzino (ID, Codice, Descrizione, TipoMovimento, UserIns, DtaIns) VALUES (NEWID(), 'CM0003', 'Scarico per ordine di produzione', 'SCARICO', 'setup', GETDATE());
GO
-- Box-label symbols (SpedizioneDialog): one Webdings character each; Codice NULL offers them for every kit
INSERT INTO dbo.Desvar (ID, Chiave, Sequenza, Descrizione, Tag, Codice, UserIns, DtaIns) VALUES (NEWID(), 'SIMBOLO', 1, 'n', 'n', NULL, 'setup', GETDATE());
GO
INSERT INTO dbo.Desvar (ID, Chiave, Sequenza, Descrizione, Tag, Codice, UserIns, DtaIns) VALUES (NEWID(), 'SIMBOLO', 2, 'l', 'l', NULL, 'setup', GETDATE());
GO
INSERT INTO dbo.Desvar (ID, Chiave, Sequenza, Descrizione, Tag, Codice, UserIns, DtaIns) VALUES (NEWID(), 'SIMBOLO', 3, 'u', 'u', NULL, 'setup', GETDATE());
GO
-- The seal bag that both bill imports add to every kit (creaNodoBusta)
INSERT INTO dbo.Rs_An_Distinta (id, codice, descrizione, flg_nuovo, flg_EscludiStampa) VALUES (0, '760690719', 'Busta sigillo', 0, 0);
GO
