-- The views of VELLELOR_Database, run by the first-run installer (frmBaseInst) after SQLQueryTables.sql.
USE [VELLELOR_Database]
GO
CREATE VIEW [dbo].[viewKontakti] AS
SELECT k.IDkontakta, k.NazivProjekta, k.DatumZadnjegKontakta, k.DatumSljedecegKontakta, p.NazivFirme,
       kk.KategorijaNaziv, u.Ime + N' ' + u.Prezime AS Djelatnik, pr.ProgramNaziv, p.UlicaKbr, p.PostanskiBroj,
       g.NazivGrada, d.Drzava, k.ProgramID, k.KategorijaID, k.PratiDjelatnikID, k.PartnerID, p.ID_Drzava,
       p.ID_Grad, p.Napomena
FROM dbo.tblKontakti AS k
     INNER JOIN dbo.tblPartner AS p ON k.PartnerID = p.ID_Partner
     INNER JOIN dbo.tblKategorijaKontakti AS kk ON k.KategorijaID = kk.IDkategorijaKontakti
     INNER JOIN dbo.tblAppUsers AS u ON k.PratiDjelatnikID = u.ID_Djelatnik
     INNER JOIN dbo.tblProgrami AS pr ON k.ProgramID = pr.IDprogram
     INNER JOIN dbo.tblGrad AS g ON p.ID_Grad = g.ID_Grad
     INNER JOIN dbo.tblDrzava AS d ON p.ID_Drzava = d.ID_Drzava
GO
CREATE VIEW [dbo].[viewAdresarPartnera1] AS
SELECT p.ID_Partner, p.NazivFirme, p.UlicaKbr, g.NazivGrada, d.Drzava, p.PostanskiBroj, p.ID_Drzava, p.ID_Grad,
       p.Dobavljac, p.Kupac, p.Obrt, p.ID_Djelatnost, d.PozivniBroj, g.PozivniBroj AS PozivniGrad, p.PorezniBroj,
       p.DjelatnostDodOpis, p.Web, p.VlasnikObrta, p.Email, p.TelBr1, p.FaxBr1, p.Napomena, dj.NazivDjelatnosti
FROM dbo.tblPartner AS p
     INNER JOIN dbo.tblDrzava AS d ON p.ID_Drzava = d.ID_Drzava
     INNER JOIN dbo.tblGrad AS g ON p.ID_Grad = g.ID_Grad
     INNER JOIN dbo.tblDjelatnost AS dj ON p.ID_Djelatnost = dj.ID_Djelatnost
GO
CREATE VIEW [dbo].[vievOsobeKontaktiKontakti] AS
SELECT ok.IDpodatka, ok.IDkontakta, ok.ID_PartnerKontaktOsoba, ok.Napomena, p.ID_Partner, o.Ime, o.Prezime,
       o.Polozaj, o.Titula, o.Email, o.TelBr1, o.GSMBr1, o.Fax, o.Aktivna, d.PozivniBroj,
       g.PozivniBroj AS EXPR1, o.Napomena AS EXPR2
FROM dbo.tblOsobeKontakti AS ok
     INNER JOIN dbo.tblPartnerKontaktOsoba AS o ON ok.ID_PartnerKontaktOsoba = o.ID_PartnerKontaktOsoba
     INNER JOIN dbo.tblPartner AS p ON o.ID_Partner = p.ID_Partner
     INNER JOIN dbo.tblDrzava AS d ON p.ID_Drzava = d.ID_Drzava
     INNER JOIN dbo.tblGrad AS g ON p.ID_Grad = g.ID_Grad
GO
CREATE VIEW [dbo].[viewImenikKontaktOsoba] AS
SELECT p.ID_Partner, p.NazivFirme, p.UlicaKbr, p.ID_Djelatnost, p.Dobavljac, p.Kupac, p.Obrt, g.ID_Grad,
       g.NazivGrada, g.PozivniBroj, d.ID_Drzava, d.Drzava, d.PozivniBroj AS EXPR1, o.Ime, o.Prezime, o.Titula,
       o.Polozaj, o.Email, o.TelBr1, o.GSMBr1, o.Fax, o.Aktivna, p.PostanskiBroj
FROM dbo.tblPartner AS p
     INNER JOIN dbo.tblGrad AS g ON p.ID_Grad = g.ID_Grad
     INNER JOIN dbo.tblDrzava AS d ON p.ID_Drzava = d.ID_Drzava
     INNER JOIN dbo.tblPartnerKontaktOsoba AS o ON p.ID_Partner = o.ID_Partner
GO
CREATE VIEW [dbo].[viewKontaktOsobaPartner] AS
SELECT o.ID_PartnerKontaktOsoba, o.ID_Partner, o.Email, o.TelBr1, o.GSMBr1, o.Fax, o.Prezime, o.Ime,
       d.PozivniBroj, g.PozivniBroj AS PozivniGrad, o.Napomena, o.Aktivna, o.Polozaj, o.Titula
FROM dbo.tblPartnerKontaktOsoba AS o
     INNER JOIN dbo.tblPartner AS p ON o.ID_Partner = p.ID_Partner
     INNER JOIN dbo.tblDrzava AS d ON p.ID_Drzava = d.ID_Drzava
     INNER JOIN dbo.tblGrad AS g ON p.ID_Grad = g.ID_Grad
GO
CREATE VIEW [dbo].[viewKontaktPartnerList] AS
SELECT ID_Partner, NazivFirme, PostanskiBroj, ID_Drzava, ID_Grad
FROM dbo.tblPartner
GO
CREATE VIEW [dbo].[viewKontaktPartner] AS
SELECT p.ID_Partner, p.NazivFirme, p.PostanskiBroj, p.UlicaKbr, d.Drzava, g.NazivGrada, d.DrzavaSkraceno,
       p.ID_Drzava, p.ID_Grad
FROM dbo.tblPartner AS p
     INNER JOIN dbo.tblDrzava AS d ON p.ID_Drzava = d.ID_Drzava
     INNER JOIN dbo.tblGrad AS g ON p.ID_Grad = g.ID_Grad
GO
CREATE VIEW [dbo].[viewAdresarPartnera] AS
SELECT p.ID_Partner, p.NazivFirme, p.UlicaKbr, g.NazivGrada, d.Drzava, p.PostanskiBroj, p.Dobavljac, p.Kupac,
       p.Obrt, dj.NazivDjelatnosti
FROM dbo.tblPartner AS p
     INNER JOIN dbo.tblDrzava AS d ON p.ID_Drzava = d.ID_Drzava
     INNER JOIN dbo.tblGrad AS g ON p.ID_Grad = g.ID_Grad
     INNER JOIN dbo.tblDjelatnost AS dj ON p.ID_Djelatnost = dj.ID_Djelatnost
GO
CREATE VIEW [dbo].[viewAdresarKontakOsobePartner] AS
SELECT o.ID_Partner, p.NazivFirme, p.UlicaKbr, d.Drzava, g.NazivGrada, o.ID_PartnerKontaktOsoba, o.Titula,
       o.Prezime, o.Ime, o.Polozaj, o.Email, o.TelBr1, o.GSMBr1, o.Fax, o.Aktivna, p.PostanskiBroj
FROM dbo.tblPartnerKontaktOsoba AS o
     LEFT OUTER JOIN dbo.tblPartner AS p ON o.ID_Partner = p.ID_Partner
     LEFT OUTER JOIN dbo.tblDrzava AS d ON p.ID_Drzava = d.ID_Drzava
     LEFT OUTER JOIN dbo.tblGrad AS g ON p.ID_Grad = g.ID_Grad
GO
CREATE VIEW [dbo].[VIEW1] AS
SELECT k.IDkontakta, k.NazivProjekta, p.NazivFirme, k.DatumZadnjegKontakta, k.DatumSljedecegKontakta, u.Ime,
       u.Prezime, u.ID_Djelatnik
FROM dbo.tblKontakti AS k
     INNER JOIN dbo.tblPartner AS p ON k.PartnerID = p.ID_Partner
     INNER JOIN dbo.tblAppUsers AS u ON k.PratiDjelatnikID = u.ID_Djelatnik
GO
CREATE VIEW [dbo].[viewKontaktiUperiodu1] AS
SELECT k.IDkontakta, k.NazivProjekta, p.NazivFirme, k.DatumZadnjegKontakta, k.DatumSljedecegKontakta, u.Ime,
       u.Prezime, u.ID_Djelatnik
FROM dbo.tblKontakti AS k
     INNER JOIN dbo.tblPartner AS p ON k.PartnerID = p.ID_Partner
     INNER JOIN dbo.tblAppUsers AS u ON k.PratiDjelatnikID = u.ID_Djelatnik
GO
CREATE VIEW [dbo].[viewNeobavljeniKontakti1] AS
SELECT k.IDkontakta, k.NazivProjekta, p.NazivFirme, k.DatumSljedecegKontakta, u.Ime, u.Prezime, u.ID_Djelatnik
FROM dbo.tblKontakti AS k
     INNER JOIN dbo.tblPartner AS p ON k.PartnerID = p.ID_Partner
     INNER JOIN dbo.tblAppUsers AS u ON k.PratiDjelatnikID = u.ID_Djelatnik
WHERE k.DatumSljedecegKontakta < GETDATE()
GO
CREATE VIEW [dbo].[viewDistinctKontakti] AS
SELECT DISTINCT NazivProjekta
FROM dbo.tblKontakti
GO
CREATE VIEW [dbo].[viewGradovi] AS
SELECT d.ID_Drzava, d.Drzava, d.DrzavaSkraceno, d.PozivniBroj, g.ID_Grad, g.ID_Drzava AS IDdrz, g.NazivGrada,
       g.PozivniBroj AS PostalCode
FROM dbo.tblGrad AS g
     LEFT OUTER JOIN dbo.tblDrzava AS d ON g.ID_Drzava = d.ID_Drzava
GO
CREATE VIEW [dbo].[viewOsobeKontakti] AS
SELECT ok.ID_PartnerKontaktOsoba, ok.IDkontakta, ok.IDpodatka, o.Titula, o.Prezime, o.Ime, o.Polozaj, o.Email,
       o.TelBr1, o.GSMBr1, o.Fax, o.ID_Partner, p.NazivFirme
FROM dbo.tblOsobeKontakti AS ok
     LEFT OUTER JOIN dbo.tblPartnerKontaktOsoba AS o ON ok.ID_PartnerKontaktOsoba = o.ID_PartnerKontaktOsoba
     LEFT OUTER JOIN dbo.tblPartner AS p ON o.ID_Partner = p.ID_Partner
GO
CREATE VIEW [dbo].[viewOsobePartneriList] AS
SELECT ID_PartnerKontaktOsoba, ID_Partner, Ime, Prezime
FROM dbo.tblPartnerKontaktOsoba
GO
CREATE VIEW [dbo].[vievOsobeKontaktiList] AS
SELECT ok.IDpodatka, o.Ime, o.Prezime, o.ID_Partner, ok.IDkontakta
FROM dbo.tblOsobeKontakti AS ok
     INNER JOIN dbo.tblPartnerKontaktOsoba AS o ON ok.ID_PartnerKontaktOsoba = o.ID_PartnerKontaktOsoba
GO
CREATE VIEW [dbo].[viewPopisKontakata3Glavni] AS
SELECT k.IDkontakta, k.NazivProjekta, pr.ProgramNaziv, kk.KategorijaNaziv, k.DatumZadnjegKontakta,
       k.DatumSljedecegKontakta, k.PratiDjelatnikID, u.Ime AS ImeDjelatnik, u.Prezime AS PrezimeDjelatnik,
       k.PartnerID, p.NazivFirme, p.UlicaKbr, p.PostanskiBroj, g.NazivGrada, d.Drzava, ok.ID_PartnerKontaktOsoba,
       p.Napomena AS NapomenaPartner, o.Titula, o.Ime, o.Prezime, o.Polozaj, o.Email, o.TelBr1, o.GSMBr1, o.Fax,
       o.Aktivna, ok.Napomena AS NapomenaOsoba
FROM dbo.tblKontakti AS k
     LEFT OUTER JOIN dbo.tblProgrami AS pr ON k.ProgramID = pr.IDprogram
     LEFT OUTER JOIN dbo.tblKategorijaKontakti AS kk ON k.KategorijaID = kk.IDkategorijaKontakti
     LEFT OUTER JOIN dbo.tblAppUsers AS u ON k.PratiDjelatnikID = u.ID_Djelatnik
     LEFT OUTER JOIN dbo.tblPartner AS p ON k.PartnerID = p.ID_Partner
     LEFT OUTER JOIN dbo.tblGrad AS g ON p.ID_Grad = g.ID_Grad
     LEFT OUTER JOIN dbo.tblDrzava AS d ON p.ID_Drzava = d.ID_Drzava
     LEFT OUTER JOIN dbo.tblOsobeKontakti AS ok ON k.IDkontakta = ok.IDkontakta
     LEFT OUTER JOIN dbo.tblPartnerKontaktOsoba AS o ON ok.ID_PartnerKontaktOsoba = o.ID_PartnerKontaktOsoba
GO
CREATE VIEW [dbo].[viewPopisKontakata3Biljeske] AS
SELECT ID_kontakta, Datum, BiljeskaKontakta
FROM dbo.tbkBiljeskeKontakti
GO
CREATE VIEW [dbo].[viewSamoKontekti] AS
SELECT IDkontakta, NazivProjekta
FROM dbo.tblKontakti
GO
CREATE VIEW [dbo].[ViewBiljeske] AS
SELECT ID_BiljeskaKontakta, ID_kontakta, Datum, BiljeskaKontakta
FROM dbo.tbkBiljeskeKontakti
GO
