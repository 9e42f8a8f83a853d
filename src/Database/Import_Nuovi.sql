CREATE TABLE [din_Anagrafica_Nuovi] ([UserId] GUID NOT NULL PRIMARY KEY, [IdAnag] LONG, [CodAnag] TEXT(6), [Tipo] BYTE, [CodListino] TEXT(4));
CREATE TABLE [din_Anagrafica_Spedizioni_Nuovi] ([IdAnagSped] GUID NOT NULL PRIMARY KEY, [IdSped] LONG, [CodSped] TEXT(3));
CREATE TABLE [din_Ordini_Nuovi] ([IdOrdine] GUID NOT NULL PRIMARY KEY, [IdOrd] LONG);
CREATE TABLE [din_Ordini_Righe_Nuovi] ([IdRigaOrdine] GUID NOT NULL PRIMARY KEY, [IdSottoOrd] LONG);
