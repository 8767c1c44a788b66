-- Main database (db\sfdb.mdb; connections cn and cnPendencias) at version 3.00, where the
-- program's upgrade chain (frmAtualizacao, 3.00 to 4.70) begins. Jet type names (LONGTEXT for memo, so that SQLite keeps its text as text); dates as
-- 'yyyy-MM-dd HH:mm:ss', booleans as -1/0. Run with: sqlite3 sfdb.mdb < sfdb.sql

BEGIN;
CREATE TABLE acesso_guias (
  chaveguia LONG PRIMARY KEY,
  descricao TEXT(25)
);
CREATE TABLE acesso_opcoes (
  chaveguia   LONG NOT NULL,
  chaveopcao  LONG NOT NULL,
  subguia     TEXT(50),
  descricao   TEXT(100),
  PRIMARY KEY (chaveguia, chaveopcao)
);
CREATE TABLE acesso_usuarios (
  chaveacesso INTEGER PRIMARY KEY AUTOINCREMENT,
  codusuario  LONG,
  chaveguia   LONG,
  chaveopcao  LONG
);
CREATE TABLE acessorios (
  chaveacessorio    INTEGER PRIMARY KEY AUTOINCREMENT,
  descr             TEXT(30),
  codgrupoacessorio LONG
);
CREATE TABLE apoiobanco (
  codigo    LONG PRIMARY KEY,
  descricao TEXT(25)
);
CREATE TABLE apoiocamposcliente (
  codigo    INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao TEXT(25),
  tipo      TEXT(1),
  pessoa    TEXT(1),
  ordem     LONG,
  excluir   TEXT(1)
);
CREATE TABLE apoiocampossegurocapa (
  chavecampo INTEGER PRIMARY KEY AUTOINCREMENT,
  codramo    LONG,
  descricao  TEXT(25),
  tipodado   TEXT(1)
);
CREATE TABLE apoiocamposseguroitem (
  chavecampo INTEGER PRIMARY KEY AUTOINCREMENT,
  codramo    LONG,
  descricao  TEXT(25),
  tipodado   TEXT(1)
);
CREATE TABLE apoioecivil (
  codigo    INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao TEXT(10),
  ordem     LONG
);
CREATE TABLE apoioendereco (
  codigo    INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao TEXT(20),
  tipo      TEXT(1),
  pessoa    TEXT(1),
  ordem     LONG,
  excluir   TEXT(1)
);
CREATE TABLE apoioenvelope (
  codigo    INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao TEXT(30),
  largura   LONG,
  altura    LONG
);
CREATE TABLE apoioestado (
  sigla     TEXT(2),
  descricao TEXT(40)
);
CREATE TABLE apoiofone (
  codigo    INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao TEXT(20),
  tipo      TEXT(1),
  pessoa    TEXT(1),
  ordem     LONG,
  excluir   TEXT(1)
);
CREATE TABLE apoioformapag (
  codigo    INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao TEXT(15)
);
CREATE TABLE apoiogrupoacessorio (
  codgrupoacessorio LONG PRIMARY KEY,
  descr             TEXT(15)
);
CREATE TABLE apoiointernet (
  codigo    INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao TEXT(20),
  tipo      TEXT(1),
  pessoa    TEXT(1),
  ordem     LONG,
  excluir   TEXT(1)
);
CREATE TABLE apoiokitgas (
  codkit   INTEGER PRIMARY KEY AUTOINCREMENT,
  descrkit TEXT(25)
);
CREATE TABLE apoionaorenova (
  codigo    INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao TEXT(20),
  tipo      TEXT(1),
  pessoa    TEXT(1),
  ordem     LONG,
  excluir   TEXT(1)
);
CREATE TABLE apoiorastreador (
  codigo    INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao TEXT(20)
);
CREATE TABLE apoiorelacao (
  codigo    INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao TEXT(20),
  tipo      TEXT(1),
  pessoa    TEXT(1),
  ordem     LONG,
  excluir   TEXT(1)
);
CREATE TABLE apoiostatuscliente (
  codigo    INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao TEXT(20),
  tipo      TEXT(1),
  pessoa    TEXT(1),
  ordem     LONG,
  excluir   TEXT(1)
);
CREATE TABLE apoiostatusprospect (
  codigo    INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao TEXT(20)
);
CREATE TABLE apoiostatussinistro (
  codigo    INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao TEXT(30),
  ordem     LONG
);
CREATE TABLE apoiotipocarta (
  codtipocarta   INTEGER PRIMARY KEY AUTOINCREMENT,
  descrtipocarta TEXT(30)
);
CREATE TABLE apoiotipodocumento (
  codigo    INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao TEXT(20),
  tipo      TEXT(1),
  pessoa    TEXT(1),
  ordem     LONG,
  excluir   TEXT(1)
);
CREATE TABLE apoiotipoendosso (
  codtipoendosso       INTEGER PRIMARY KEY AUTOINCREMENT,
  descricaotipoendosso TEXT(25),
  codramo              LONG,
  cancela              TEXT(1)
);
CREATE TABLE apoiotipofranquia (
  codfranquia   INTEGER PRIMARY KEY AUTOINCREMENT,
  descrfranquia TEXT(20)
);
CREATE TABLE apoiotipologradouro (
  codigo    INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao TEXT(10),
  ordem     LONG
);
CREATE TABLE apoiotipomovimento (
  codtipomovimento   LONG PRIMARY KEY,
  descrtipomovimento TEXT(50)
);
CREATE TABLE apoiotipoproposta (
  codtipoproposta       LONG PRIMARY KEY,
  descricaotipoproposta TEXT(15)
);
CREATE TABLE camposcliente (
  chave     INTEGER PRIMARY KEY AUTOINCREMENT,
  codcli    LONG,
  codcampo  SHORT,
  descricao TEXT(30),
  data      DATETIME
);
CREATE TABLE campossegurocapa (
  chave     INTEGER PRIMARY KEY AUTOINCREMENT,
  codorigem LONG,
  codcampo  LONG,
  data      DATETIME,
  descricao TEXT(30)
);
CREATE TABLE camposseguroitem (
  chave     INTEGER PRIMARY KEY AUTOINCREMENT,
  codorigem LONG,
  codramo   LONG,
  codcampo  LONG,
  descricao TEXT(30),
  data      DATETIME
);
CREATE TABLE cartas (
  codcarta    INTEGER PRIMARY KEY AUTOINCREMENT,
  tipocarta   LONG,
  titulo      TEXT(60),
  descricao   LONGTEXT,
  alinhamento TEXT(1),
  letra       LONG
);
CREATE TABLE cartas_cores (
  codcor       INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao    TEXT(20),
  letracliente TEXT(25),
  letracarta   TEXT(25),
  fundocliente TEXT(25),
  fundocarta   TEXT(25),
  borda        TEXT(25),
  padrao       TEXT(1)
);
CREATE TABLE cartas_envio (
  codcarta   LONG,
  codcliente LONG,
  dataemail  DATETIME
);
CREATE TABLE clausulas (
  chaveclausula INTEGER PRIMARY KEY AUTOINCREMENT,
  codramo       LONG,
  descr         TEXT(40),
  usopadrao     TEXT(1),
  ordem         LONG
);
CREATE TABLE clientes (
  codcli       INTEGER PRIMARY KEY AUTOINCREMENT,
  nome         TEXT(60),
  cpf          TEXT(14),
  cnpj         TEXT(18),
  pessoa       TEXT(1),
  tipodoc      LONG,
  numdoc       TEXT(15),
  datadoc      DATETIME,
  orgaodoc     TEXT(10),
  nascimento   DATETIME,
  obs          LONGTEXT,
  contato      TEXT(50),
  sexo         TEXT(1),
  ecivil       LONG,
  status       LONG,
  produtor     LONG,
  datacadastro DATETIME
);
CREATE TABLE coberturas (
  codramo        LONG,
  chavecobertura INTEGER PRIMARY KEY AUTOINCREMENT,
  descr          TEXT(40),
  vlpadrao       SINGLE,
  usopadrao      TEXT(1),
  ordem          LONG
);
CREATE TABLE com_extra (
  chaveextra    INTEGER PRIMARY KEY AUTOINCREMENT,
  codprod       LONG,
  valor         SINGLE,
  data          DATETIME,
  referente     TEXT(50),
  nparcela      LONG,
  status        LONG DEFAULT 0,
  dtrecebimento DATETIME,
  vlrecebido    SINGLE
);
CREATE TABLE com_extrato (
  chaveextrato   INTEGER PRIMARY KEY AUTOINCREMENT,
  codprod        LONG,
  dtlanca        DATETIME,
  descrlanca     TEXT(150),
  vllanca        SINGLE,
  tipodc         TEXT(1),
  vlsaldo        SINGLE,
  tipolancamento TEXT(1),
  origem         LONG,
  pagamento      TEXT(1)
);
CREATE TABLE com_parcelas (
  chavecomissao   INTEGER PRIMARY KEY AUTOINCREMENT,
  chaveproposta   LONG,
  chavefatura     LONG DEFAULT 0,
  seq             LONG DEFAULT 0,
  nparcela        LONG,
  valor           DOUBLE,
  data            DATETIME,
  status          BYTE DEFAULT 0,
  propostacancela LONG,
  dtrecebimento   DATETIME,
  vlrecebido      SINGLE DEFAULT 0,
  gerouparcela    LONG DEFAULT 0,
  parcelaextra    TEXT(1) DEFAULT 'N',
  rateioigual     TEXT(1) DEFAULT 'S',
  codprodextra    LONG DEFAULT 0,
  refextra        TEXT(20)
);
CREATE TABLE com_rateio (
  codprod          LONG,
  porcentagem      SINGLE,
  chaveproposta    LONG,
  chavefatura      LONG DEFAULT 0,
  seq              LONG DEFAULT 0,
  porcentagemgrade SINGLE
);
CREATE TABLE contascliente (
  chave    INTEGER PRIMARY KEY AUTOINCREMENT,
  codcli   LONG,
  codbanco LONG,
  agencia  TEXT(10),
  conta    TEXT(15),
  pessoa   TEXT(1),
  cpf      TEXT(14),
  cnpj     TEXT(18),
  obs      TEXT(20)
);
CREATE TABLE controle (
  primeira         TEXT(1),
  registro         TEXT(20),
  serial           TEXT(20),
  serialregistrada TEXT(1),
  datapregistro    DATETIME,
  datawebservice   DATETIME,
  validade         DATETIME,
  conferencia      TEXT(50),
  bloqueio         TEXT(1),
  migrouwinseg     LONG DEFAULT 0
);
CREATE TABLE cores (
  codcor  INTEGER PRIMARY KEY AUTOINCREMENT,
  nomecor TEXT(20),
  ordem   LONG
);
CREATE TABLE digital (
  chave                INTEGER PRIMARY KEY AUTOINCREMENT,
  chaveextensao        LONG,
  extensaodesconhecida TEXT(10),
  origem               LONG,
  codorigem            LONG,
  descricao            TEXT(70),
  data                 DATETIME,
  coddoc               LONG
);
CREATE TABLE digital_doc (
  codigo    INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao TEXT(30),
  tipouso   LONG,
  ordem     LONG
);
CREATE TABLE digital_extensao (
  chaveextensao  LONG PRIMARY KEY,
  extensao       TEXT(10),
  programa       TEXT(100),
  programapadrao TEXT(1),
  tipodoc        LONG
);
CREATE TABLE enderecoscliente (
  chave           INTEGER PRIMARY KEY AUTOINCREMENT,
  codcli          LONG,
  codtipoendereco SHORT,
  cep             TEXT(9),
  tipologradouro  TEXT(10),
  logradouro      TEXT(60),
  numero          TEXT(10),
  complemento     TEXT(20),
  bairro          TEXT(40),
  cidade          TEXT(40),
  estado          TEXT(2),
  padrao          TEXT(1)
);
CREATE TABLE enderecosprodutor (
  chave           INTEGER PRIMARY KEY AUTOINCREMENT,
  codtipoendereco SHORT,
  cep             TEXT(9),
  tipologradouro  TEXT(10),
  logradouro      TEXT(60),
  numero          TEXT(10),
  complemento     TEXT(20),
  bairro          TEXT(40),
  cidade          TEXT(40),
  estado          TEXT(2),
  padrao          TEXT(1),
  codprod         LONG
);
CREATE TABLE enderecosseguradora (
  chave           INTEGER PRIMARY KEY AUTOINCREMENT,
  codtipoendereco SHORT,
  cep             TEXT(9),
  tipologradouro  TEXT(10),
  logradouro      TEXT(60),
  numero          TEXT(10),
  complemento     TEXT(20),
  bairro          TEXT(40),
  cidade          TEXT(40),
  estado          TEXT(2),
  padrao          TEXT(1),
  codseg          LONG
);
CREATE TABLE faturas (
  chavefatura   INTEGER PRIMARY KEY AUTOINCREMENT,
  chaveproposta LONG,
  dtlancamento  DATETIME,
  optdatas      BYTE,
  automatica    TEXT(1)
);
CREATE TABLE fonescliente (
  chave           INTEGER PRIMARY KEY AUTOINCREMENT,
  codcli          LONG,
  codtipotelefone SHORT,
  telefone        TEXT(20),
  obs             TEXT(20)
);
CREATE TABLE fonesprodutor (
  chave           INTEGER PRIMARY KEY AUTOINCREMENT,
  codtipotelefone SHORT,
  telefone        TEXT(20),
  obs             TEXT(20),
  codprod         LONG
);
CREATE TABLE fonesseguradora (
  chave           INTEGER PRIMARY KEY AUTOINCREMENT,
  codtipotelefone SHORT,
  telefone        TEXT(20),
  obs             TEXT(20),
  codseg          LONG
);
CREATE TABLE grades (
  chavegrade INTEGER PRIMARY KEY AUTOINCREMENT,
  codramo    LONG,
  codseg     LONG,
  nomegrade  TEXT(20)
);
CREATE TABLE gradescomissao (
  chave      INTEGER PRIMARY KEY AUTOINCREMENT,
  chavegrade LONG,
  parcela    BYTE,
  comissao   SINGLE
);
CREATE TABLE help (
  nomeformulario TEXT(50),
  nomehtm        TEXT(10),
  obs            TEXT(100)
);
CREATE TABLE internetcliente (
  chave           INTEGER PRIMARY KEY AUTOINCREMENT,
  codcli          LONG,
  codtipointernet SHORT,
  internet        TEXT(50),
  obs             TEXT(20),
  padrao          TEXT(1)
);
CREATE TABLE internetprodutor (
  chave           INTEGER PRIMARY KEY AUTOINCREMENT,
  codtipointernet SHORT,
  internet        TEXT(50),
  obs             TEXT(20),
  padrao          TEXT(1),
  codprod         LONG
);
CREATE TABLE internetseguradora (
  chave           INTEGER PRIMARY KEY AUTOINCREMENT,
  codtipointernet SHORT,
  internet        TEXT(50),
  obs             TEXT(20),
  padrao          TEXT(1),
  codseg          LONG
);
CREATE TABLE parametros (
  nome             TEXT(60),
  endereco         TEXT(60),
  bairro           TEXT(40),
  cidade           TEXT(40),
  estado           TEXT(2),
  cep              TEXT(9),
  fone             TEXT(30),
  fax              TEXT(30),
  website          TEXT(100),
  email            TEXT(100),
  versao           TEXT(10),
  usuariologin     LONG DEFAULT 0,
  relatorio        LONG DEFAULT 0,
  suporte          TEXT(100),
  qualsmtp         TEXT(1),
  esmtp            TEXT(100),
  eusername        TEXT(100),
  epassword        TEXT(50),
  chkconfirmaemail LONG DEFAULT 0,
  ecopia           TEXT(100),
  nomelogo         TEXT(255),
  nomelogoe        TEXT(255),
  corpadraoimp     LONG DEFAULT 0,
  corpadraoemail   LONG DEFAULT 0,
  databackup       DATETIME
);
CREATE TABLE parametros_opcoes (
  codigo    LONG PRIMARY KEY,
  descricao TEXT(200),
  valor     TEXT(1),
  ok        BIT
);
CREATE TABLE pen_historico (
  chavehistorico INTEGER PRIMARY KEY AUTOINCREMENT,
  chavepedido    LONG,
  datahistorico  DATETIME,
  horahistorico  TEXT(5),
  descricao      LONGTEXT
);
CREATE TABLE pen_pedido (
  chavepedido      INTEGER PRIMARY KEY AUTOINCREMENT,
  codtipopendencia LONG,
  remetente        LONG,
  datapedido       DATETIME,
  horapedido       TEXT(5),
  destinatario     LONG,
  descricao        LONGTEXT,
  dataresolucao    DATETIME,
  tipofechamento   TEXT(1),
  status           BYTE
);
CREATE TABLE pen_tipo (
  codtipopendencia   INTEGER PRIMARY KEY AUTOINCREMENT,
  descrtipopendencia TEXT(40)
);
CREATE TABLE perfil_pergunta (
  chavepergunta INTEGER PRIMARY KEY AUTOINCREMENT,
  pergunta      TEXT(50),
  tipopergunta  BYTE,
  ativo         BYTE
);
CREATE TABLE perfil_quest (
  chavequest INTEGER PRIMARY KEY AUTOINCREMENT,
  nomequest  TEXT(30)
);
CREATE TABLE perfil_questpergunta (
  chavequestpergunta INTEGER PRIMARY KEY AUTOINCREMENT,
  chavequest         LONG,
  chavepergunta      LONG,
  ordem              LONG
);
CREATE TABLE perfil_resposta (
  chaveresposta INTEGER PRIMARY KEY AUTOINCREMENT,
  chavepergunta LONG,
  resposta      TEXT(50)
);
CREATE TABLE perfil_seguradora (
  chaveseguradora INTEGER PRIMARY KEY AUTOINCREMENT,
  codseg          LONG,
  chavequest      LONG,
  ordem           LONG
);
CREATE TABLE produtores (
  codprod      INTEGER PRIMARY KEY AUTOINCREMENT,
  nome         TEXT(20),
  corretora    TEXT(1),
  nomecompleto TEXT(50),
  cpf          TEXT(14),
  cnpj         TEXT(18),
  pessoa       TEXT(1),
  obs          LONGTEXT,
  ordem        LONG,
  porcentagem  SINGLE,
  logoi        TEXT(25),
  logoe        TEXT(25),
  nomeassi     TEXT(30),
  chkassi      BYTE DEFAULT 0,
  chkasse      BYTE DEFAULT 0
);
CREATE TABLE prospect_extra (
  chaveprospect     INTEGER PRIMARY KEY AUTOINCREMENT,
  dtcontato         DATETIME,
  clientecadastrado TEXT(1),
  codcli            LONG,
  nomecliente       TEXT(60),
  fonescliente      TEXT(100),
  codprod           LONG,
  codramo           LONG,
  descrseguro       TEXT(100),
  statusprospect    LONG,
  obs               LONGTEXT
);
CREATE TABLE prospect_historico (
  chavehistorico INTEGER PRIMARY KEY AUTOINCREMENT,
  tipoorigem     BYTE,
  chaveprospect  LONG,
  dthistorico    DATETIME,
  horahistorico  TEXT(5),
  descrhistorico LONGTEXT
);
CREATE TABLE ramos (
  codramo      INTEGER PRIMARY KEY AUTOINCREMENT,
  nomeramo     TEXT(20),
  tiporamo     TEXT(1),
  tiporamoitem TEXT(50),
  excluir      TEXT(1),
  ordem        LONG,
  iof          SINGLE
);
CREATE TABLE relacaocliente (
  chave                 INTEGER PRIMARY KEY AUTOINCREMENT,
  codcli                LONG,
  codtiporelacionamento LONG,
  nome                  TEXT(60),
  nascimento            DATETIME,
  sexo                  TEXT(1),
  codtipoendereco       LONG,
  cep                   TEXT(9),
  tipologradouro        TEXT(10),
  logradouro            TEXT(60),
  numero                TEXT(10),
  complemento           TEXT(20),
  bairro                TEXT(40),
  cidade                TEXT(40),
  estado                TEXT(2),
  codtipotelefone1      LONG,
  telefone1             TEXT(20),
  codtipotelefone2      LONG,
  telefone2             TEXT(20),
  email                 TEXT(100)
);
CREATE TABLE seg_dependentes (
  chaveitem   LONG,
  dependente  TEXT(60),
  nascimento  DATETIME,
  ecivil      LONG,
  sexo        TEXT(1),
  dtinclusao  DATETIME,
  dtiniciovig DATETIME,
  dtexclusao  DATETIME,
  dtfinalvig  DATETIME,
  status      TEXT(1),
  relacao     LONG,
  nomemae     TEXT(60),
  ordem       INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE seg_itensacessorio (
  chaveitem      LONG,
  chaveacessorio LONG,
  valorsegurado  SINGLE,
  ordem          LONG
);
CREATE TABLE seg_itensauto (
  chaveitem     INTEGER PRIMARY KEY AUTOINCREMENT,
  chaveproposta LONG,
  nitem         LONG,
  descr         TEXT(100),
  anofab        SHORT,
  anomod        SHORT,
  zero          TEXT(1),
  portas        BYTE,
  placa         TEXT(9),
  chassi        TEXT(20),
  combustivel   LONG,
  cor           LONG,
  uso           LONG,
  passageiros   BYTE,
  bonus         BYTE,
  tipofranquia  LONG,
  vlfranquia    SINGLE,
  kitgas        LONG,
  rastreador    LONG,
  blindado      TEXT(255),
  chavequest    LONG,
  obsitem       LONGTEXT,
  licenciamento BYTE,
  finalplaca    TEXT(1)
);
CREATE TABLE seg_itensclausula (
  codramo       LONG,
  chaveitem     LONG,
  chaveclausula LONG
);
CREATE TABLE seg_itenscobertura (
  codramo        LONG,
  chaveitem      LONG,
  chavecobertura LONG,
  valorsegurado  DOUBLE
);
CREATE TABLE seg_itenscondutor (
  chaveitem  LONG,
  nome       TEXT(60),
  nascimento DATETIME,
  cpf        TEXT(14),
  rg         TEXT(15),
  sexo       TEXT(1),
  ecivil     LONG,
  relacao    LONG,
  ordem      INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE seg_itensperfil (
  chaveitem     LONG,
  chavepergunta LONG,
  respostatexto TEXT(20),
  chaveresposta LONG
);
CREATE TABLE seg_itenspessoas (
  chaveitem     INTEGER PRIMARY KEY AUTOINCREMENT,
  chaveproposta LONG,
  obsitem       LONGTEXT,
  titular       TEXT(60),
  nascimento    DATETIME,
  ecivil        LONG,
  sexo          TEXT(1),
  dtinclusao    DATETIME,
  dtiniciovig   DATETIME,
  dtexclusao    DATETIME,
  dtfinalvig    DATETIME,
  nomemae       TEXT(60),
  status        TEXT(1)
);
CREATE TABLE seg_itensre (
  chaveitem      INTEGER PRIMARY KEY AUTOINCREMENT,
  chaveproposta  LONG,
  nitem          LONG,
  obsitem        LONGTEXT,
  cep            TEXT(9),
  tipologradouro TEXT(10),
  logradouro     TEXT(150),
  numero         TEXT(10),
  complemento    TEXT(20),
  bairro         TEXT(40),
  cidade         TEXT(40),
  estado         TEXT(2)
);
CREATE TABLE seg_movimento (
  chaveitem          LONG,
  datamovimento      DATETIME,
  descricaomovimento TEXT(100)
);
CREATE TABLE seg_parcelas (
  chaveparcela    INTEGER PRIMARY KEY AUTOINCREMENT,
  chaveproposta   LONG,
  chavefatura     LONG,
  nparcela        BYTE,
  vencimento      DATETIME,
  valor           DOUBLE,
  formapag        LONG,
  codbanco        LONG,
  agencia         TEXT(10),
  conta           TEXT(15),
  pessoa          TEXT(1),
  cpfcnpj         TEXT(18),
  status          BYTE,
  propostacancela LONG,
  dtpagamento     DATETIME,
  impostoretido   SINGLE
);
CREATE TABLE seg_pasta (
  chavepasta INTEGER PRIMARY KEY AUTOINCREMENT,
  codramo    LONG,
  codcli     LONG
);
CREATE TABLE seg_proposta (
  chaveproposta   INTEGER PRIMARY KEY AUTOINCREMENT,
  origem          LONG,
  chavepasta      LONG,
  codseg          LONG,
  codprod         LONG,
  tipoproposta    LONG,
  tipoendosso     LONG,
  cmpendosso      TEXT(20),
  dtemissao       DATETIME,
  automatica      TEXT(1) DEFAULT 'N',
  dtiniciovig     DATETIME,
  dtfinalvig      DATETIME,
  nproposta       TEXT(25),
  napolice        TEXT(20),
  nendosso        TEXT(20),
  desccorretor    SINGLE DEFAULT 0,
  emitido         BYTE,
  frota           TEXT(1),
  obs             LONGTEXT,
  tipomovimento   LONG,
  premioliquido   DOUBLE DEFAULT 0,
  comissaotrab    SINGLE DEFAULT 0,
  impostoretido   SINGLE DEFAULT 0,
  qtdparccomissao BYTE DEFAULT 0,
  dtparccomissao  DATETIME,
  qtdparcseguro   BYTE DEFAULT 0,
  tipovencimento  BYTE,
  status          BYTE,
  motivonaorenova LONG DEFAULT 0,
  prospect        TEXT(1),
  dataprospect    DATETIME,
  obsprospect     TEXT(100),
  statusprospect  LONG,
  ca              SINGLE DEFAULT 0,
  adicional       SINGLE DEFAULT 0,
  iof             SINGLE DEFAULT 0
);
CREATE TABLE seguradoras (
  codseg      INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao   TEXT(20),
  razao       TEXT(50),
  cnpj        TEXT(18),
  obs         LONGTEXT,
  tipocalculo TEXT(1),
  ordem       LONG
);
CREATE TABLE seguradorascomissao (
  codramo   LONG,
  codseg    LONG,
  pcomissao SINGLE,
  ca        SINGLE
);
CREATE TABLE seguradorasextra (
  chave      INTEGER PRIMARY KEY AUTOINCREMENT,
  codramo    LONG,
  codseg     LONG,
  descrextra TEXT(20),
  vlextra    SINGLE
);
CREATE TABLE seguradorasfluxo (
  codseg        LONG,
  qtdp          BYTE,
  qtdc          BYTE,
  tipofluxo     TEXT(1),
  pliquida      SINGLE,
  pagaadicional TEXT(1),
  simples       TEXT(1),
  por01         SINGLE,
  por02         SINGLE,
  por03         SINGLE,
  por04         SINGLE,
  por05         SINGLE,
  por06         SINGLE,
  por07         SINGLE,
  por08         SINGLE,
  por09         SINGLE,
  por10         SINGLE,
  por11         SINGLE,
  por12         SINGLE
);
CREATE TABLE seguradorasramosfluxo (
  codramo       LONG,
  codseg        LONG,
  qtdp          BYTE,
  qtdc          BYTE,
  tipofluxo     TEXT(1),
  pliquida      SINGLE,
  pagaadicional TEXT(1),
  simples       TEXT(1),
  por01         SINGLE,
  por02         SINGLE,
  por03         SINGLE,
  por04         SINGLE,
  por05         SINGLE,
  por06         SINGLE,
  por07         SINGLE,
  por08         SINGLE,
  por09         SINGLE,
  por10         SINGLE,
  por11         SINGLE,
  por12         SINGLE
);
CREATE TABLE sinistro_historico (
  chavehistorico INTEGER PRIMARY KEY AUTOINCREMENT,
  chavesinistro  LONG,
  dthistorico    DATETIME,
  horahistorico  TEXT(5),
  descrhistorico LONGTEXT
);
CREATE TABLE sinistro_natureza (
  codigo    INTEGER PRIMARY KEY AUTOINCREMENT,
  descricao TEXT(30),
  tiporamo  TEXT(1)
);
CREATE TABLE sinistro_processo (
  chavesinistro    INTEGER PRIMARY KEY AUTOINCREMENT,
  status           LONG,
  chaveproposta    LONG,
  chaveitem        LONG,
  dtsinistro       DATETIME,
  naturezasinistro LONG,
  avisosinistro    TEXT(20),
  vistoriasinistro TEXT(20),
  obssinistro      LONGTEXT
);
CREATE TABLE usoveiculo (
  coduso   INTEGER PRIMARY KEY AUTOINCREMENT,
  descruso TEXT(20),
  ordem    LONG
);
CREATE TABLE usuarios (
  codusuario   INTEGER PRIMARY KEY AUTOINCREMENT,
  nomeusuario  TEXT(20),
  tipousuario  BYTE,
  codprodutor  LONG,
  senhausuario TEXT(30),
  ordem        LONG,
  adm          TEXT(1)
);
-- Rows of a fresh installation at version 3.00 (the upgrade chain adds the rest).
-- The "none" rows an Auto item starts from (Rastreador.NaoFez = 1).
INSERT INTO apoiokitgas (codkit, descrkit) VALUES (1,'NÃO POSSUI');
INSERT INTO apoiorastreador (codigo, descricao) VALUES (1,'NÃO POSSUI');
-- The status a prospect starts from (frmAlterarStatusProposta sets statusprospect=1; the prospect lists join on it).
INSERT INTO apoiostatusprospect (codigo, descricao) VALUES (1,'EM ABERTO');
-- The movement types of a proposal's premium (frmFinanceiroProposta: 1 FATURAMENTO, 2 and 5 ESTORNO E DEVOLUCAO, 3 and 4 ADESAO E REATIVACAO).
INSERT INTO apoiotipomovimento (codtipomovimento, descrtipomovimento) VALUES (1,'FATURAMENTO'),(2,'ESTORNO'),(3,'ADESÃO'),(4,'REATIVAÇÃO'),(5,'DEVOLUÇÃO');
-- The reasons a proposal is not renewed for (frmAlterarStatusProposta preselects the first one).
INSERT INTO apoionaorenova (codigo, descricao, tipo, pessoa, ordem, excluir) VALUES (1,'PREÇO',NULL,'A',1,'N'),(2,'OUTRA SEGURADORA',NULL,'A',2,'N'),(3,'VENDEU O BEM',NULL,'A',3,'N');
-- The brokerage itself is producer 1 (the mail and digital forms read it as such), and one letter colour set.
INSERT INTO produtores (codprod, nome, corretora, nomecompleto, pessoa, ordem, porcentagem) VALUES (1,'CORRETORA','1','CORRETORA','J',1,0);
INSERT INTO cartas_cores (codcor, descricao, letracliente, letracarta, fundocliente, fundocarta, borda, padrao) VALUES (1,'PADRÃO','Black','Black','White','White','Black','S');
-- The extensions whose keys the program names (frmScanner: 13 GIF, 11 JPG, 5 PDF); tipodoc 1 = documentos, else imagens.
INSERT INTO digital_extensao (chaveextensao, extensao, programa, programapadrao, tipodoc) VALUES (5,'PDF','DOCUMENTO PDF','',1),(11,'JPG','IMAGEM JPG','',2),(13,'GIF','IMAGEM GIF','',2);
-- Key 0 answers the files whose extension the table lacks (frmArqDigital stores them with chaveextensao 0 and extensaodesconhecida, copied to documentos).
INSERT INTO digital_extensao (chaveextensao, extensao, programa, programapadrao, tipodoc) VALUES (0,'','EXTENSÃO DESCONHECIDA','',1);
INSERT INTO parametros (nome, cidade, versao, usuariologin, relatorio, suporte, qualsmtp, chkconfirmaemail, corpadraoimp, corpadraoemail) VALUES ('', '', '3.00', 0, 0, 'suporte@suporte.example', 'C', 0, 0, 0);
-- Unregistered: first access, no registration number, no serial, and a validity long past that no conference value matches.
INSERT INTO controle (primeira, registro, serial, serialregistrada, datapregistro, datawebservice, validade, conferencia, bloqueio, migrouwinseg) VALUES ('1', NULL, NULL, 'N', NULL, NULL, '2000-01-01 00:00:00', '', 'N', 0);
-- Administrator (tipousuario 1 = ADM), password 1234 stored as Criptografa_Senha("1234", codusuario 1).
INSERT INTO usuarios (codusuario, nomeusuario, tipousuario, codprodutor, senhausuario, ordem, adm) VALUES (1, 'ADMINISTRADOR', 1, 0, '90048', 1, 'S');
INSERT INTO parametros_opcoes (codigo, descricao, valor, ok) VALUES
 (10, 'Permitir alterar o produtor de um cliente já cadastrado.', 'S', 0),
 (30, 'Permitir escolher o produtor nos lançamentos.', 'S', 0),
 (40, 'Permitir rateio de comissão entre produtores.', 'S', 0),
 (50, 'Permitir alterar o percentual do rateio de comissão.', 'S', 0),
 (60, 'Lançar faturas como movimento de estruturamento.', 'N', 0),
 (70, 'Exibir aviso de cópia de segurança.', 'S', 0);
INSERT INTO apoioestado (sigla, descricao) VALUES ('AC','ACRE'),('AL','ALAGOAS'),('AP','AMAPÁ'),('AM','AMAZONAS'),('BA','BAHIA'),('CE','CEARÁ'),('DF','DISTRITO FEDERAL'),('ES','ESPÍRITO SANTO'),('GO','GOIÁS'),('MA','MARANHÃO'),('MT','MATO GROSSO'),('MS','MATO GROSSO DO SUL'),('MG','MINAS GERAIS'),('PA','PARÁ'),('PB','PARAÍBA'),('PR','PARANÁ'),('PE','PERNAMBUCO'),('PI','PIAUÍ'),('RJ','RIO DE JANEIRO'),('RN','RIO GRANDE DO NORTE'),('RS','RIO GRANDE DO SUL'),('RO','RONDÔNIA'),('RR','RORAIMA'),('SC','SANTA CATARINA'),('SP','SÃO PAULO'),('SE','SERGIPE'),('TO','TOCANTINS');
INSERT INTO apoioecivil (codigo, descricao, ordem) VALUES (1,'SOLTEIRO',1),(2,'CASADO',2),(3,'VIÚVO',3),(4,'SEPARADO',4),(5,'DIVORCIADO',5),(6,'OUTROS',6);
INSERT INTO apoiotipologradouro (codigo, descricao, ordem) VALUES (1,'RUA',1),(2,'AVENIDA',2),(3,'TRAVESSA',3),(4,'ALAMEDA',4),(5,'PRAÇA',5),(6,'RODOVIA',6),(7,'ESTRADA',7);
INSERT INTO apoioendereco (codigo, descricao, tipo, pessoa, ordem, excluir) VALUES (1,'RESIDENCIAL',NULL,'F',1,'N'),(2,'COMERCIAL',NULL,'A',2,'N'),(3,'COBRANÇA',NULL,'A',3,'N');
INSERT INTO apoiofone (codigo, descricao, tipo, pessoa, ordem, excluir) VALUES (1,'RESIDENCIAL',NULL,'F',1,'N'),(2,'COMERCIAL',NULL,'A',2,'N'),(3,'CELULAR',NULL,'A',3,'N'),(4,'FAX',NULL,'A',4,'N');
INSERT INTO apoiointernet (codigo, descricao, tipo, pessoa, ordem, excluir) VALUES (1,'E-MAIL',NULL,'A',1,'N'),(2,'SITE',NULL,'A',2,'N');
INSERT INTO apoiotipodocumento (codigo, descricao, tipo, pessoa, ordem, excluir) VALUES (1,'RG',NULL,'F',1,'N'),(2,'CNH',NULL,'F',2,'N'),(3,'INSCR. ESTADUAL',NULL,'J',3,'N');
INSERT INTO apoiostatuscliente (codigo, descricao, tipo, pessoa, ordem, excluir) VALUES (1,'ATIVO',NULL,'A',1,'N'),(2,'INATIVO',NULL,'A',2,'N');
INSERT INTO apoiorelacao (codigo, descricao, tipo, pessoa, ordem, excluir) VALUES (1,'CÔNJUGE',NULL,'F',1,'N'),(2,'FILHO(A)',NULL,'F',2,'N'),(3,'PAI/MÃE',NULL,'F',3,'N'),(4,'SÓCIO',NULL,'J',4,'N'),(5,'OUTROS',NULL,'A',5,'N');
INSERT INTO apoiotipoproposta (codtipoproposta, descricaotipoproposta) VALUES (1,'SEGURO NOVO'),(2,'RENOVAÇÃO'),(3,'ENDOSSO'),(4,'CANCELAMENTO');
INSERT INTO apoioformapag (codigo, descricao) VALUES (1,'CARNÊ'),(2,'DÉBITO'),(3,'CARTÃO'),(4,'BOLETO'),(5,'CHEQUE'),(6,'À VISTA');
INSERT INTO apoiobanco (codigo, descricao) VALUES (1,'BANCO DO BRASIL'),(33,'SANTANDER'),(104,'CAIXA ECONÔMICA'),(237,'BRADESCO'),(341,'ITAÚ');
INSERT INTO ramos (codramo, nomeramo, tiporamo, tiporamoitem, excluir, ordem, iof) VALUES (1,'AUTOMÓVEL','A','D','N',1,7.38),(2,'RESIDENCIAL','R','D','N',2,7.38),(3,'VIDA','P','D','N',3,0.38);
INSERT INTO usoveiculo (coduso, descruso, ordem) VALUES (1,'PARTICULAR',10),(2,'PROFISSIONAL',20);
INSERT INTO cores (codcor, nomecor, ordem) VALUES (1,'BRANCO',1),(2,'PRETO',2),(3,'PRATA',3),(4,'CINZA',4),(5,'VERMELHO',5),(6,'AZUL',6),(7,'OUTRA',7);
COMMIT;
