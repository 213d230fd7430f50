-- Schema of Tax.mdb, the program's database, built as an SQLite file (see stubs/OleDb.vb).
-- Dates and codes are kept as the text the forms pass. A company's logo starts as a blank 1x1 PNG: Mono's
-- WinForms binding cannot show a NULL one (FrmCompany's LOGOPictureBox).
CREATE TABLE TblSociete (Cod_Soc TEXT PRIMARY KEY NOT NULL, Lib_Soc TEXT, Abr_Soc TEXT, Adr_Soc1 TEXT, Adr_Soc2 TEXT, Tel_Soc TEXT, Fax_Soc TEXT, Mail_Soc TEXT, Id_Soc TEXT, Type_Id TEXT, Res_Soc TEXT, Nat_Soc TEXT, Dat_Deb TEXT, Dat_Fin TEXT, Act_Soc TEXT, Resp_Soc TEXT, Com_Soc TEXT, Logo BLOB DEFAULT X'89504E470D0A1A0A0000000D49484452000000010000000108060000001F15C4890000000B4944415408D7636000020000050001E226059B0000000049454E44AE426082');
CREATE TABLE TblExercice (Cod_Soc TEXT NOT NULL, Lib_Ex TEXT NOT NULL, Dat_Deb TEXT, Dat_Fin TEXT, Res_Ex TEXT, PRIMARY KEY (Cod_Soc, Lib_Ex));
CREATE TABLE TblDocument (Cod_Doc TEXT PRIMARY KEY NOT NULL, Lib_Doc TEXT);
CREATE TABLE TblRubrique (Cod_Rub TEXT PRIMARY KEY NOT NULL, Lib_Rub TEXT, Cod_Doc TEXT, Obs_Rub TEXT, Fac_Rub TEXT, Gen_Rub TEXT, Num_Int TEXT);
CREATE TABLE TblRubCpt (Cod_Rub TEXT, Lib_Rub TEXT, Num_Cpt TEXT, Sens_Cpt TEXT);
CREATE TABLE TblData (Cod_Soc TEXT, Lib_Ex TEXT, Cod_Doc TEXT, Cod_Rub TEXT, Mnt_Rub REAL);
CREATE TABLE TblBalance (Num_Cpt TEXT, Lib_Cpt TEXT, Debit REAL, Credit REAL);
CREATE TABLE TblUser (IDUser INTEGER PRIMARY KEY AUTOINCREMENT, User_Login TEXT, Pass TEXT, Ty_pe TEXT);
CREATE VIEW V_Data AS SELECT d.Cod_Soc, d.Lib_Ex, d.Cod_Doc, d.Cod_Rub, r.Lib_Rub, d.Mnt_Rub FROM TblData d LEFT JOIN TblRubrique r ON r.Cod_Rub = d.Cod_Rub;
CREATE VIEW V_Rubrique AS SELECT r.Cod_Rub, r.Lib_Rub, r.Cod_Doc, d.Lib_Doc FROM TblRubrique r LEFT JOIN TblDocument d ON d.Cod_Doc = r.Cod_Doc;
INSERT INTO TblUser (User_Login, Pass, Ty_pe) VALUES ('admin', 'admin', 'admin');
