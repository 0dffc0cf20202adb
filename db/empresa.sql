-- The company database (BDados): the program's own tables and views beside the ERP's.
create table USR_Galranex_Lembretes (
    IntLembrete serial primary key,
    IntIdUtilizador integer,
    DtmDataDoLembrete date,
    StrTexto text,
    BitPendente boolean default true
);

-- Pending reminders per user and day, the day as the program sends it (dd-MM-yyyy).
create view USR_Galranex_View_NumeroLembretesPendentes as
    select cast(IntIdUtilizador as varchar) as utilizador, to_char(DtmDataDoLembrete, 'DD-MM-YYYY') as DataDoLembrete, count(*) as qtdLembretes
    from USR_Galranex_Lembretes where BitPendente group by IntIdUtilizador, DtmDataDoLembrete;

create table USR_LorraVia_ValoresPorDefeitoNoModulo (
    strT2010Codigo varchar(20) primary key,
    intT2007IdDocumento integer,
    strT2007Abreviatura varchar(20),
    intT2006IdDepartamento integer,
    strT2006Descricao varchar(100)
);

create view USR_LorraVia_view_ValoresPorDefeitoNoModulo as
    select strT2010Codigo, intT2007IdDocumento, strT2007Abreviatura, intT2006IdDepartamento, strT2006Descricao
    from USR_LorraVia_ValoresPorDefeitoNoModulo;

-- Pallets (SSCC): the header of each pallet and, for production, the lines taken from others.
create table USR_Galranex_M2003_SSCC_Cab (
    intM2003IdCab serial primary key,
    strM2003IA_00_SSCC varchar(18) unique,
    strM2003ArtigoCodigo varchar(50),
    strM2003ArtigoDescricao varchar(100),
    intM2003ArtigoId integer,
    dtmM2003DataRegisto timestamp,
    strM2003IA_01_GTIN varchar(20),
    strM2003IA_10_Lote varchar(36),
    strM2003IA_11_DataProducao varchar(20),
    strM2003IA_15_DataMinValidade varchar(20),
    strM2003IA_17_DataMaxValidade varchar(20),
    strM2003Modulo varchar(20),
    fltM2003QtdInicial float,
    fltM2003QtdActual float,
    intM2003CodTipoMovimento integer,
    bitM2003Producao boolean,
    strM2003LinhaProducao varchar(50),
    strCodArmazem varchar(8),
    StrM2003Localizacao varchar(50),
    dtmM2003Abertura timestamp,
    dtmM2003DataAlteracao timestamp,
    strM2003UserAlteracao varchar(50),
    StrM2003DocumentoSAP varchar(20)
);

create table USR_Galranex_M2004_SSCC_Lin (
    intM2004IdLin serial primary key,
    intM2003IdCab integer,
    StrM2003SSCCCab varchar(18),
    intM2004LineNum integer,
    strM2004SSCCOrigem varchar(18),
    strM2004CodArtigo varchar(50),
    intM2004ArtigoId integer,
    strM2004Lote varchar(36),
    fltM2004Qtd float,
    dtmM2004DataRegisto timestamp,
    strM2004Utilizador varchar(50),
    strM2004DocumentoSAP varchar(20)
);

-- Lots, with their expiry.
create table USR_Galranex_M2005_Lotes (
    intM2005IdLote serial primary key,
    strM2005Lote varchar(36),
    strM2005CodArtigo varchar(50),
    dtmM2005DataMinValidade timestamp,
    dtmM2005DataMaxValidade timestamp
);

-- Receipts from suppliers: the header of each entry and a line per pallet received.
create table USR_Galranex_M2001_EntradasCab (
    intM2001IdCab serial primary key,
    intM2001IdTipoDocumento integer,
    intM2001NumEntrada integer,
    strM2001TipoDocumento varchar(50),
    strM2001NumDocumento varchar(50),
    strM2001NumFornecedor varchar(15),
    dtmM2001DataDocumento timestamp,
    strM2001Utilizador varchar(50),
    strM2001Matricula varchar(20),
    intM2001IdDepartamento integer,
    dtmM2001DataRegisto timestamp
);

create table USR_Galranex_M2002_EntradasLin (
    intM2002IdLin serial primary key,
    intM2002IdTipoLinha integer,
    intM2001IdCab integer,
    strM2002NumLinha varchar(10),
    intM2002IdLinEncomenda integer,
    intM2002NumEncomenda integer,
    strM2002SSCC varchar(18),
    strM2002LoteFornecedor varchar(36),
    strM2002LoteInterno varchar(36),
    intM2005IdLote integer,
    fltM2002Quantidade float,
    bitM2002Anulado boolean,
    strM2002Utilizador varchar(50),
    dtmM2002DataRegisto timestamp,
    strM2002CodArtigo varchar(50),
    strM2002CodArmazem varchar(8)
);

-- A produced pallet's lines per component, and per lot.
create view USR_LorraVia_View_ConsultaSSCCLinAgrupado as
    select StrM2003SSCCCab, intM2004LineNum, strM2004CodArtigo, sum(fltM2004Qtd) as Qtd
    from USR_Galranex_M2004_SSCC_Lin group by StrM2003SSCCCab, intM2004LineNum, strM2004CodArtigo order by StrM2003SSCCCab, intM2004LineNum;

create view USR_LorraVia_View_ConsultaSSCCLinAgrupado_Lotes as
    select StrM2003SSCCCab, strM2004CodArtigo, strM2004Lote, sum(fltM2004Qtd) as Qtd
    from USR_Galranex_M2004_SSCC_Lin group by StrM2003SSCCCab, strM2004CodArtigo, strM2004Lote;

-- What reversing a produced pallet returns: its components with the warehouse of the pallet
-- each came from, and per lot.
create view USR_LorraVia_View_ConsultaLinhasSSCCEliminar as
    select l.StrM2003SSCCCab as strM2003SSCCCab, l.strM2004CodArtigo, sum(l.fltM2004Qtd) as Qtd, o.strCodArmazem
    from USR_Galranex_M2004_SSCC_Lin l left join USR_Galranex_M2003_SSCC_Cab o on o.strM2003IA_00_SSCC = l.strM2004SSCCOrigem
    group by l.StrM2003SSCCCab, l.strM2004CodArtigo, o.strCodArmazem;

create view USR_LorraVia_View_ConsultaLinhasSSCCEliminarLotes as
    select StrM2003SSCCCab as strM2003SSCCCab, strM2004CodArtigo, sum(fltM2004Qtd) as Qtd, strM2004Lote as strM2003IA_10_Lote
    from USR_Galranex_M2004_SSCC_Lin group by StrM2003SSCCCab, strM2004CodArtigo, strM2004Lote;

-- Stock of the pallets by article, depot (warehouse) and lot.
create view USR_LorraVia_View_StockVinagreiraGeral as
    select strM2003ArtigoCodigo, strM2003ArtigoDescricao, sum(fltM2003QtdActual) as Stock
    from USR_Galranex_M2003_SSCC_Cab where fltM2003QtdActual > 0 group by strM2003ArtigoCodigo, strM2003ArtigoDescricao;

create view USR_LorraVia_View_StockVinagreiraPorDeposito as
    select strM2003ArtigoCodigo, strM2003ArtigoDescricao, sum(fltM2003QtdActual) as Stock, strCodArmazem as StrM2003Deposito
    from USR_Galranex_M2003_SSCC_Cab where fltM2003QtdActual > 0 group by strM2003ArtigoCodigo, strM2003ArtigoDescricao, strCodArmazem;

create view USR_LorraVia_View_StockVinagreiraPorLote as
    select strM2003ArtigoCodigo, strM2003ArtigoDescricao, sum(fltM2003QtdActual) as Stock, strM2003IA_10_Lote, strCodArmazem as StrM2003Deposito
    from USR_Galranex_M2003_SSCC_Cab where fltM2003QtdActual > 0 group by strM2003ArtigoCodigo, strM2003ArtigoDescricao, strM2003IA_10_Lote, strCodArmazem;

-- The locations that pallets stand in.
create view USR_LorraVia_View_ListaLocalizacoes as
    select distinct StrM2003Localizacao from USR_Galranex_M2003_SSCC_Cab where StrM2003Localizacao <> '' order by StrM2003Localizacao;

-- Shipments: the pallets shipped per order line, until integrated into an ERP delivery note.
create table USR_Galranex_M2011_MovimentosExpedicao_lin (
    intM2011IdLin serial primary key,
    intM2011NumEncomenda integer,
    intM2011IdEncLin integer,
    strM2011SSCC varchar(18),
    strM2011CodArtigo varchar(50),
    strM2011LoteInterno varchar(36),
    fltM2011QtdExpedida float,
    bitM2011Bonus boolean default false,
    bitM2011Integrado boolean default false,
    strM2011DocSAP varchar(20)
);

-- Shipment lines not yet integrated, per order line, and per internal lot.
create view USR_LorraVia_View_ExpedicaoIntegrar_Lin as
    select intM2011NumEncomenda, intM2011IdEncLin, bitM2011Bonus as bonus, sum(fltM2011QtdExpedida) as Qtd_Expedida
    from USR_Galranex_M2011_MovimentosExpedicao_lin where not bitM2011Integrado group by intM2011NumEncomenda, intM2011IdEncLin, bitM2011Bonus;

create view USR_LorraVia_View_ExpedicaoIntegrar_Lin_lotes as
    select intM2011NumEncomenda, intM2011IdEncLin, strM2011LoteInterno, sum(fltM2011QtdExpedida) as Qtd_Expedida
    from USR_Galranex_M2011_MovimentosExpedicao_lin where not bitM2011Integrado group by intM2011NumEncomenda, intM2011IdEncLin, strM2011LoteInterno;

-- Quality: product (lot) types, their physical-chemical specifications, and lot analyses.
create table USR_Galranex_T2015_QualidadeTiposLote (
    StrCodigo varchar(4) primary key,
    StrDescricao varchar(100),
    StrValidade varchar(20),
    StrMascaraLote varchar(50)
);

create table USR_Galranex_T2016_EspecificacoesFQ (
    IntId serial primary key,
    StrParametro varchar(50),
    StrCodTipoLote varchar(4),
    FltValorMin float,
    FltValorMax float,
    StrObs varchar(254),
    BitBA boolean
);

create table USR_Galranex_M2019_QualidadeAnalisesLoteCab (
    IntId serial primary key,
    StrCodTipoLote varchar(4),
    StrLote varchar(36),
    DtmDataHora timestamp,
    StrDescricao varchar(254),
    BitBoletimAnalise boolean,
    StrResposnsavel varchar(50)
);

create table USR_Galranex_M2020_QualidadeAnalisesLoteLin (
    IntId serial primary key,
    IntIdCab integer,
    StrCodParametro varchar(50),
    FltValor float,
    StrDescricao varchar(254),
    StrObs varchar(254)
);

-- Each analysis header, its date as the grid shows it (dd-MM-yyyy HH:mm).
create view USR_LorraVia_View_ConsultaAnalises as
    select IntId, StrCodTipoLote, StrLote, to_char(DtmDataHora, 'DD-MM-YYYY HH24:MI') as DataAnalise, BitBoletimAnalise
    from USR_Galranex_M2019_QualidadeAnalisesLoteCab;

create view USR_LorraVia_View_MovimentosAnaliseLinha as
    select IntId, IntIdCab, StrCodParametro, FltValor, StrDescricao, StrObs from USR_Galranex_M2020_QualidadeAnalisesLoteLin;

-- The parameters specified for each product type.
create view USR_LorraVia_View_ParametrosPorProduto as
    select distinct StrCodTipoLote as StrCodigo, StrParametro from USR_Galranex_T2016_EspecificacoesFQ;
