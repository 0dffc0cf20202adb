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
