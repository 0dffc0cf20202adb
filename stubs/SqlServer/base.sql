-- Applied by the superuser to each database the SQL Server stand-in serves: a dbo schema (first
-- on the login's search path), 1/0 taken for bit (boolean) columns as SQL Server takes them, and
-- citext for the columns that compare without case, as SQL Server's default collation does.
create schema if not exists dbo authorization lorravia;
update pg_cast set castcontext = 'i' where castsource = 'integer'::regtype and casttarget = 'boolean'::regtype;
create extension if not exists citext;
