-- Stored procedures of VELLELOR_Database, run by the first-run installer (frmBaseInst) after
-- SQLQueryViews.sql. The program calls no stored procedure, so there is none to create.
USE [VELLELOR_Database]
GO
