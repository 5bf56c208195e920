-- VELLELOR_Database: run on the server by the first-run installer (frmBaseInst), which replaces
-- each "D:" below with its database folder before running the script.
CREATE DATABASE [VELLELOR_Database] ON PRIMARY
( NAME = N'VELLELOR_Database_Data', FILENAME = N'D:VELLELOR_Database_Data.mdf' )
LOG ON
( NAME = N'VELLELOR_Database_Log', FILENAME = N'D:VELLELOR_Database_Log.ldf' )
GO
ALTER DATABASE [VELLELOR_Database] SET RECOVERY SIMPLE
GO
