-- The tables of VELLELOR_Database, run by the first-run installer (frmBaseInst) after SQLDataBase.sql.
USE [VELLELOR_Database]
GO
CREATE TABLE [dbo].[tblUserGroups] (
    [ID_UserGroup] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UserGroup] [nvarchar](50) NULL,
    [Administracija] [bit] NULL,
    [Pregled] [bit] NULL,
    [Izmjena] [bit] NULL,
    [Dodavanje] [bit] NULL,
    [Brisanje] [bit] NULL,
    [Izvjestaji] [bit] NULL
)
GO
CREATE TABLE [dbo].[tblAppUsers] (
    [ID_Djelatnik] [bigint] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Ime] [nvarchar](100) NOT NULL,
    [Prezime] [nvarchar](100) NOT NULL,
    [username] [nvarchar](255) NOT NULL,
    [password] [nvarchar](255) NOT NULL,
    [EmailBuisness] [nvarchar](50) NULL,
    [Aktivan] [bit] NOT NULL,
    [Jezik] [nvarchar](50) NOT NULL,
    [Telefon] [nvarchar](50) NULL,
    [GSM] [nvarchar](50) NULL,
    [ID_UserGroup] [int] NOT NULL CONSTRAINT [FK_tblAppUsers_tblUserGroups] REFERENCES [dbo].[tblUserGroups] ([ID_UserGroup])
)
GO
CREATE TABLE [dbo].[tblVELLELOROsnovno] (
    [ID_VELLELOROsnovno] [bigint] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [KratkiNazivFirme] [nvarchar](100) NOT NULL,
    [PuniNazivFirme] [nvarchar](200) NULL,
    [Obrt] [bit] NULL,
    [Titula] [nvarchar](50) NULL,
    [Ime] [nvarchar](100) NULL,
    [Prezime] [nvarchar](100) NULL,
    [PorezniBroj] [nvarchar](50) NULL,
    [UlicaKbr] [nvarchar](150) NULL,
    [PostanskiBroj] [nvarchar](10) NULL,
    [Drzava] [nvarchar](100) NULL,
    [Grad] [nvarchar](50) NULL,
    [DatumOsnivanja] [datetime] NULL,
    [TelBr1] [nvarchar](50) NULL,
    [FaxBr1] [nvarchar](50) NULL,
    [Web] [nvarchar](200) NULL,
    [Email] [nvarchar](150) NULL,
    [LogotipFirme] [image] NULL,
    [Jezik] [nvarchar](50) NULL
)
GO
CREATE TABLE [dbo].[tblLic] (
    [IDLic] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Naziv] [nvarchar](50) NULL,
    [Identitet] [nvarchar](50) NULL
)
GO
CREATE TABLE [dbo].[tblDjelatnost] (
    [ID_Djelatnost] [bigint] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [NazivDjelatnosti] [nvarchar](100) NOT NULL
)
GO
CREATE TABLE [dbo].[tblDrzava] (
    [ID_Drzava] [bigint] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Drzava] [nvarchar](100) NOT NULL,
    [DrzavaSkraceno] [nvarchar](3) NOT NULL,
    [PozivniBroj] [nvarchar](4) NULL
)
GO
CREATE TABLE [dbo].[tblGrad] (
    [ID_Grad] [bigint] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ID_Drzava] [bigint] NOT NULL CONSTRAINT [FK_tblGrad_tblDrzava] REFERENCES [dbo].[tblDrzava] ([ID_Drzava]),
    [NazivGrada] [nvarchar](100) NOT NULL,
    [PozivniBroj] [nvarchar](5) NULL
)
GO
CREATE TABLE [dbo].[tblKategorijaKontakti] (
    [IDkategorijaKontakti] [bigint] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [KategorijaNaziv] [nvarchar](100) NOT NULL
)
GO
CREATE TABLE [dbo].[tblProgrami] (
    [IDprogram] [bigint] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ProgramNaziv] [nvarchar](100) NOT NULL
)
GO
CREATE TABLE [dbo].[tblPartner] (
    [ID_Partner] [bigint] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [NazivFirme] [nvarchar](100) NOT NULL,
    [VlasnikObrta] [nvarchar](50) NULL,
    [PorezniBroj] [nvarchar](50) NULL,
    [PostanskiBroj] [nvarchar](10) NULL,
    [ID_Drzava] [bigint] NOT NULL CONSTRAINT [FK_tblPartner_tblDrzava] REFERENCES [dbo].[tblDrzava] ([ID_Drzava]),
    [ID_Grad] [bigint] NOT NULL CONSTRAINT [FK_tblPartner_tblGrad] REFERENCES [dbo].[tblGrad] ([ID_Grad]),
    [UlicaKbr] [nvarchar](150) NULL,
    [ID_Djelatnost] [bigint] NOT NULL CONSTRAINT [FK_tblPartner_tblDjelatnost] REFERENCES [dbo].[tblDjelatnost] ([ID_Djelatnost]),
    [DjelatnostDodOpis] [nvarchar](150) NULL,
    [Dobavljac] [bit] NULL CONSTRAINT [DF_tblPartner_Dobavljac] DEFAULT ((0)),
    [Kupac] [bit] NULL CONSTRAINT [DF_tblPartner_Kupac] DEFAULT ((0)),
    [Obrt] [bit] NULL CONSTRAINT [DF_tblPartner_Obrt] DEFAULT ((0)),
    [Web] [nvarchar](200) NULL,
    [Email] [nvarchar](100) NULL,
    [TelBr1] [nvarchar](50) NULL,
    [FaxBr1] [nvarchar](50) NULL,
    [Napomena] [nvarchar](300) NULL
)
GO
CREATE TABLE [dbo].[tblPartnerKontaktOsoba] (
    [ID_PartnerKontaktOsoba] [bigint] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ID_Partner] [bigint] NOT NULL CONSTRAINT [FK_tblPartnerKontaktOsoba_tblPartner] REFERENCES [dbo].[tblPartner] ([ID_Partner]) ON DELETE CASCADE,
    [Titula] [nvarchar](50) NULL,
    [Ime] [nvarchar](50) NULL,
    [Prezime] [nvarchar](50) NOT NULL,
    [Polozaj] [nvarchar](50) NULL,
    [Email] [nvarchar](100) NULL,
    [TelBr1] [nvarchar](50) NULL,
    [GSMBr1] [nvarchar](50) NULL,
    [Fax] [nvarchar](50) NULL,
    [Aktivna] [bit] NOT NULL CONSTRAINT [DF_tblPartnerKontaktOsoba_Aktivna] DEFAULT ((1)),
    [Napomena] [nvarchar](150) NULL
)
GO
CREATE TABLE [dbo].[tblKontakti] (
    [IDkontakta] [bigint] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [NazivProjekta] [nvarchar](50) NULL,
    [PartnerID] [bigint] NOT NULL CONSTRAINT [FK_tblKontakti_tblPartner] REFERENCES [dbo].[tblPartner] ([ID_Partner]),
    [PratiDjelatnikID] [bigint] NOT NULL CONSTRAINT [FK_tblKontakti_tblDjelatnik] REFERENCES [dbo].[tblAppUsers] ([ID_Djelatnik]),
    [KategorijaID] [bigint] NOT NULL CONSTRAINT [FK_tblKontakti_tblKategorijaKontakti] REFERENCES [dbo].[tblKategorijaKontakti] ([IDkategorijaKontakti]),
    [ProgramID] [bigint] NOT NULL CONSTRAINT [FK_tblKontakti_zblProgrami] REFERENCES [dbo].[tblProgrami] ([IDprogram]),
    [DatumZadnjegKontakta] [datetime] NULL,
    [DatumSljedecegKontakta] [datetime] NULL
)
GO
CREATE TABLE [dbo].[tblOsobeKontakti] (
    [IDpodatka] [bigint] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [IDkontakta] [bigint] NOT NULL CONSTRAINT [FK_tblOsobeKontakti_tblKontakti] REFERENCES [dbo].[tblKontakti] ([IDkontakta]) ON DELETE CASCADE,
    [ID_PartnerKontaktOsoba] [bigint] NOT NULL CONSTRAINT [FK_tblOsobeKontakti_tblPartnerKontaktOsoba] REFERENCES [dbo].[tblPartnerKontaktOsoba] ([ID_PartnerKontaktOsoba]),
    [Napomena] [nvarchar](200) NULL
)
GO
CREATE TABLE [dbo].[tbkBiljeskeKontakti] (
    [ID_BiljeskaKontakta] [bigint] IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ID_kontakta] [bigint] NOT NULL CONSTRAINT [FK_tbkBiljeskeKontakti_tblKontakti] REFERENCES [dbo].[tblKontakti] ([IDkontakta]) ON DELETE CASCADE,
    [Datum] [datetime] NOT NULL,
    [BiljeskaKontakta] [nvarchar](2000) NOT NULL
)
GO
