-- Reports.accdb: the list of printable forms, here a SQLite file standing in for the Access one
-- (the OleDb stand-in in stubs/OleDb opens it); the build runs this script into a new file beside
-- the program. Yes/No columns hold -1/0 and, as in Access, are never Null (an empty one is No).

CREATE TABLE Reports_Mast (
    Sr_No INTEGER PRIMARY KEY AUTOINCREMENT,
    yojna TEXT(255),
    Set_Type TEXT(255),
    ReportTitle TEXT(255),
    RDLC_Name TEXT(255),
    On_Off YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Effect1 TEXT(255),
    EffectOn_Off1 YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Effect2 TEXT(255),
    EffectOn_Off2 YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Effect3 TEXT(255),
    EffectOn_Off3 YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

-- The report buttons of frm_Print for the scheme (yojna) and set type of the open record: the
-- set type's own rows and the 'Common' ones; the machinery set types share the 'यांत्रिकीकरण' rows.
-- RDLC_Name is a file in ReportsM (महा DBT, machinery) or ReportsP (पोकरा) beside the program.
INSERT INTO Reports_Mast (yojna, Set_Type, ReportTitle, RDLC_Name, On_Off) VALUES
    ('महा DBT', 'ठिबक', 'बिल', 'Rpt_Bill.rdlc', -1),
    ('महा DBT', 'तुषार', 'बिल', 'Rpt_TusharBill.rdlc', -1),
    ('महा DBT', 'मायक्रो-स्प्रिंकलर', 'बिल', 'Rpt_Bill.rdlc', -1),
    ('महा DBT', 'मिनी-स्प्रिंकलर', 'बिल', 'Rpt_Bill.rdlc', -1),
    ('महा DBT', 'रेन गन', 'बिल', 'Rpt_Bill.rdlc', -1),
    ('महा DBT', 'एचडीपीई पाईप', 'बिल', 'Rpt_Bill.rdlc', -1),
    ('महा DBT', 'पिव्हीसी पाईप', 'बिल', 'Rpt_Bill.rdlc', -1),
    ('महा DBT', 'मोटर पंप', 'बिल', 'Rpt_Bill.rdlc', -1),
    ('महा DBT', 'इतर', 'बिल', 'Rpt_Bill.rdlc', -1),
    ('महा DBT', 'Common', 'हमीपत्र', 'Rpt_Parishist7_Q.rdlc', -1),
    ('महा DBT', 'Common', 'अपाक शपथपत्र', 'Rpt_Parishist_Apak.rdlc', -1),
    ('महा DBT', 'Common', 'स्वयं घोषणापत्र', 'Rpt_Praptra-A-SelfDeclaration.rdlc', -1),
    ('महा DBT', 'Common', 'सामाईक क्षेत्र संमतीपत्र', 'Rpt_Parishisht15_sammatiPatra.rdlc', -1),
    ('महा DBT', 'Common', 'ओलिताचे घोषणापत्र', 'Rpt_Olita_SelfDeclaration.rdlc', -1),
    ('महा DBT', 'Common', 'DC', 'Rpt_d.c.rdlc', -1),
    ('महा DBT', 'यांत्रिकीकरण', 'बिल', 'Rpt_Bill_PT.rdlc', -1),
    ('महा DBT', 'यांत्रिकीकरण', 'DC', 'Rpt_dc_PT.rdlc', -1),
    ('महा DBT', 'यांत्रिकीकरण', 'हमीपत्र यांत्रिकीकरण', 'Rpt_PT_Hamipatra5.rdlc', -1),
    ('पोकरा', 'Common', 'बिल', 'Rpt_Bill.rdlc', -1),
    ('पोकरा', 'Common', 'सामाईक क्षेत्र संमतीपत्र', 'PRpt_Parishisht15_sammatiPatra.rdlc', -1);
