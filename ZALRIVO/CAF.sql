-- Esquema do banco do CAF (SQLite). CCafGen.GetStringConexao cria o arquivo a partir dele quando falta.
CREATE TABLE CAFFISCAL (nroIntFiscal INTEGER PRIMARY KEY, nomeFiscal TEXT, nroMatriculaId INTEGER, cpfFiscal TEXT,
  codOperKsca01 TEXT, siglaClienteKsca01 TEXT, nroCelular TEXT, email TEXT);
CREATE TABLE CAFEQUIPE (nroIntEquipe INTEGER PRIMARY KEY, descricao TEXT, seqAtu INTEGER, tpSituacao INTEGER);
CREATE TABLE CAFEQUIPEFISCAL (nroIntEquipe INTEGER, nroIntFiscal INTEGER, dthFinalVigencia DATETIME);
CREATE TABLE CAFFISCALIZACAO (nroIntFiscalizacao INTEGER PRIMARY KEY, nroIntEquipe INTEGER);
CREATE TABLE CAFTIPODENUNCIA (nroIntTipoDenuncia INTEGER PRIMARY KEY, descricao TEXT);
CREATE TABLE TIPO_DESTINO (codigo INTEGER PRIMARY KEY, descricao TEXT);
CREATE TABLE TIPO_MIDIA (codigo INTEGER PRIMARY KEY, descricao TEXT);
-- Domínios lidos por GDDtrataBD.DescrDominio (TABELA = nome do domínio) e os tipos fixos usados pelas telas.
CREATE TABLE DOMINIO (TABELA TEXT NOT NULL, CODIGO INTEGER NOT NULL, DESCRICAO TEXT, PRIMARY KEY (TABELA, CODIGO));
INSERT INTO DOMINIO VALUES ('TPCREDEN', 1, 'CFC Centro de Formação de Condutores'), ('TPCREDEN', 5, 'CRVA Centro de Reg de Veic Automotores'),
  ('TPCREDEN', 10, 'CRD Centro de Remoção e Depósito'), ('TPCREDEN', 14, 'Despachante de Trânsito'),
  ('TPCREDEN', 20, 'FPT Fábrica de Placas e Tarjetas'), ('TPCREDEN', 24, 'CDV Centro de Desmanche Veicular');
INSERT INTO DOMINIO VALUES ('TPSITCREDEN', 1, 'Credenciado'), ('TPSITCREDEN', 2, 'Descredenciado'), ('TPSITPROFIS', 1, 'Ativo'),
  ('TPSITPROFIS', 2, 'Inativo'), ('TIPO_FISCALIZACAO', 2, 'Expediente'), ('TIPO_EXPEDIENTE', 3, 'Verificação de Revisita'),
  ('TIPO_EXPEDIENTE', 4, 'Credenciado com Restrição');
INSERT INTO TIPO_DESTINO VALUES (1, 'Pendência'), (2, 'Apontamento'), (3, 'Infração');
INSERT INTO TIPO_MIDIA VALUES (1, 'Imagem'), (3, 'Áudio'), (4, 'Documento');
