-- The system database (BDLog, FabrikamSistema): users, profiles, their menus and the log.
create table USR_GALRANEX_T1003Perfis (
    IntT1003IdPerfil serial primary key,
    StrT1003NomePerfil varchar(100),
    BitT1003Activo boolean default true
);

create table USR_GALRANEX_T1001Utilizadores (
    IntT1001IdUtilizador serial primary key,
    StrT1001Login citext,
    StrT1001Utilizador varchar(100),
    IntT1001IdPerfil integer,
    IntT1001IdEticadata integer default 0,
    Str1001Lingua varchar(20) default '',
    StrT1001Password citext default '',
    Str1001Email varchar(100) default '',
    Str1001Telefone varchar(30) default '',
    Str1001Telemovel varchar(30) default '',
    Str1001VoipUser varchar(50) default '',
    Str1001VoipPassword varchar(50) default '',
    Bln1001SuperUtilizador boolean default false
);

create table USR_GALRANEX_T1002AcessosMenus (
    IntT1002Id serial primary key,
    IntT1002IdPerfil integer,
    StrT1002NomeMenu varchar(100),
    BitT1002Activo boolean default true
);

create table USR_GALRANEX_T000_Logs (
    IntT1000Id serial primary key,
    BitT1000In boolean,
    IntT1000IdUtilizador integer,
    StrT1000Login varchar(50),
    DtmT1000DataHora timestamp,
    StrT1000Servidor varchar(100),
    StrT1000BD varchar(100),
    StrT1000NomePC varchar(100),
    StrT1000Username varchar(100),
    StrT1000Texto text
);

-- The first user (admin / admin), its profile and its menus.
insert into USR_GALRANEX_T1003Perfis (StrT1003NomePerfil, BitT1003Activo) values ('Administrador', true);
insert into USR_GALRANEX_T1001Utilizadores (StrT1001Login, StrT1001Utilizador, IntT1001IdPerfil, IntT1001IdEticadata, StrT1001Password, Bln1001SuperUtilizador)
    values ('admin', 'Administrador', 1, 0, 'admin', true);
insert into USR_GALRANEX_T1002AcessosMenus (IntT1002IdPerfil, StrT1002NomeMenu, BitT1002Activo)
    select 1, nome, true from unnest(array['TestesDesenvolvimento', 'Adm_Utilizadores', 'Adm_AlterarPassword', 'Adm_LogOff', 'Adm_Exit',
        'Rec_Entradas', 'Arm_ConsultaStocks', 'Arm_TransferenciasArmazem', 'Plan_ProducaoExpedicao', 'Prod_Paletizacao',
        'Prod_Producao', 'ListasDeMateriaisToolStripMenuItem', 'VinagreiraToolStripMenuItem', 'Exp_Expedicao',
        'DevoluçoesAFornecedorToolStripMenuItem', 'TabelasToolStripMenuItem', 'LaboratorioToolStripMenuItem',
        'Util_Lembretes', 'Util_Mensagens', 'Util_Calculadora', 'Util_X64', 'Util_SelectImpressora']) as nome;
