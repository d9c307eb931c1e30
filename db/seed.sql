-- A small seed: branch B1 with its OP parameter row, branch B2 without one, counter C1 of each,
-- patient types and a few rows in each master table. Loaded by scripts/db.sh after schema.sql.
INSERT INTO hospital VALUES ('H1', 'City Hospital', 'Y');
INSERT INTO mst_branch VALUES ('B1', 'Main Branch', 'Y'), ('B2', 'North Branch', 'N');
INSERT INTO mst_counter VALUES
    ('B1', 'C1', 'OP Counter 1', 'Y', 'Y', 'N', 'N', 'PH1', 'PC1', 'N', 'BS1'),
    ('B1', 'C2', 'OP Counter 2', 'Y', 'N', 'N', 'N', NULL, NULL, 'N', NULL),
    ('B2', 'C1', 'North Counter', 'Y', 'N', 'N', 'N', NULL, NULL, 'N', NULL);
INSERT INTO mst_outlet VALUES ('OU1', 'B1', 'OP Outlet'), ('OU2', 'B1', 'Casualty Outlet'), ('OU3', 'B2', 'North Outlet');
INSERT INTO mst_billoutlet VALUES ('BO1', 'B1', 'Procedure Outlet'), ('BO2', 'B1', 'Lab Outlet'), ('BO3', 'B2', 'North Procedure Outlet');
INSERT INTO mst_procedure VALUES
    ('P01', 'B1', 'REGISTRATION FEE'), ('P02', 'B1', 'CONSULTATION FEE'), ('P03', 'B1', 'RENEWAL FEE'),
    ('P04', 'B1', 'ADVANCE BOOKING FEE'), ('P05', 'B1', 'SPECIAL FEE'), ('P06', 'B1', 'MLC FEE'),
    ('P07', 'B1', 'CROSS CONSULTATION'), ('P08', 'B1', 'OBSTETRIC REGISTRATION'), ('P09', 'B1', 'THEATRE CHARGE'),
    ('P10', 'B1', 'OPERATION CHARGE'), ('P11', 'B1', 'PHARMACY CHARGE'), ('P12', 'B1', 'SURGEON FEE'),
    ('P13', 'B1', 'ASSISTANT FEE'), ('P14', 'B1', 'ANAESTHESIA FEE'), ('P15', 'B2', 'NORTH REGISTRATION FEE');
INSERT INTO mst_pharmacy VALUES ('PH1', 'B1', 'Main Pharmacy'), ('PH2', 'B1', 'OP Pharmacy'), ('PH3', 'B2', 'North Pharmacy');
INSERT INTO mst_pharmacycounter VALUES ('PC1', 'B1', 'Pharmacy Counter 1'), ('PC2', 'B1', 'Pharmacy Counter 2'), ('PC3', 'B2', 'North Pharmacy Counter');
INSERT INTO mst_billserial VALUES ('BS1', 'B1', 'OP Bill Serial'), ('BS2', 'B1', 'Casualty Bill Serial'), ('BS3', 'B2', 'North Bill Serial');
INSERT INTO mst_scheme VALUES ('SC1', 'Foreigner Scheme'), ('SC2', 'Staff Scheme'), ('SC3', 'General Scheme');
INSERT INTO mst_creditcompany VALUES ('CR1', 'Staff Welfare Account'), ('CR2', 'National Insurance');
INSERT INTO mst_patienttype VALUES ('GEN', 'General'), ('SEN', 'Senior Citizen'), ('STF', 'Staff');
INSERT INTO mst_nationality VALUES ('IND', 'Indian'), ('UAE', 'Emirati'), ('GBR', 'British');

INSERT INTO op_parameter (opc_mhcode, opc_char, opc_first, opc_oucode, opc_billoutlet, opc_billcounter,
    mhc_retassamebilltype, opc_docstopalertinterval, opc_sep_cashcollection, opc_issunew, opn_regfee, opn_renfee,
    opn_renprd, opc_rentype, opn_advfee, opn_splfee, opc_obproccode, opn_laopno, opn_vsno, opn_mlc, opn_advbook,
    opn_pettyno, opc_billsl, opc_allvisitsel_consolidate, opc_listall, opn_holiday, opc_patnogenmode,
    opc_takenuserreq, opn_backdays, opc_backdayseditmode, opc_autocharout, opc_oprecord, opc_chartroomwise,
    opc_acceptdiscountcategory, opc_acceptauthority, opc_foreignsccode, opc_refundwithreq, opc_markmessage,
    opc_docattach_consolidate, mhc_depositbankreq, opc_token_chk, opc_visit_graceminutes, opn_lastvisit,
    opc_appointmentsms, opc_mrdyearlyserno_req, opc_resetmrdyearlyserno, opc_issfiletype2, opc_regvisit, opc_nation,
    opc_patinfofromcardreader, opc_regreq_newreg, opc_mobilereq_newreg, opn_crossconsultdays, opc_showimage,
    opc_ptcode, opc_newregtype, dob_autocal, opn_sencitizen_agelimit, opc_sencitizen_ptcode, opc_patnamesplit,
    mhc_docwiseregren, opc_admisschk, opc_passreq, opd_mindob, opc_passreq_consolidate, opc_regcode, opc_concode,
    opc_rencode, opc_advcode, opc_splcode, opc_mlccode, opc_crosscode, opc_zerobillpdcode, opc_recprint,
    opc_barcodeprint, opc_billprint, opc_preprint, opc_billport, opc_recport, opc_barcodeport, opn_forward,
    opn_billforward, opn_forwrec, sticker_fw, opn_backward, opn_billbackward, opn_backrec, sticker_bw,
    opc_card_regscreen, opc_prerec, opc_print, opc_barcode_regscreen, opc_visitbasedopcredit, opc_oper, opc_ther,
    opc_anest, opc_anest2, opc_medccode, opc_chief, opc_1stasst, opc_2ndasst, opc_3rdasst, opc_guest, opc_docfees,
    opc_docvisit, opc_inspaymode, opc_payroll, opc_staffcrcocode, opc_staffsccode, opc_modifyconsult,
    opc_modifyadvbook, opc_modifyrate_billing, opc_modifyadmfees, opc_modifysplfee, opc_tokenentry,
    opc_cptentryinbilling, opc_inscardpath, opc_inscardsavemode, opc_patientimagepath, opn_visitclosedays,
    opc_ptbillfeeback, opc_nationalidformat, opc_mobilenoformat, mhc_advancerefundreq, opc_rounding, opc_rndtype,
    opn_round, opc_blockconsolbillpend, opc_billhdroutlet, opc_billhdrcounter, opc_feemarkconsult)
VALUES ('B1', 'Y', 'OP', 'OU1', 'BO1', 'C1',
    'Y', '15', 'N', 'A', '150', '100',
    '12', 'M', '50', '200', 'P08', '1001', '5001', '301', '401',
    '601', 'C', 'Y', 'N', '7', 'A',
    'Y', '3', 'D', 'N', 'C', 'N',
    'Y', 'N', 'SC1', 'Y', 'Y',
    'N', 'Y', 'T', '10', '30',
    'R', 'Y', 'N', 'Y', 'Y', 'IND',
    'N', 'Y', 'Y', '7', 'Y',
    'GEN', 'C', 'Y', '60', 'SEN', 'Y',
    'N', 'Y', 'N', '1900-01-01', 'Y', 'P01', 'P02',
    'P03', 'P04', 'P05', 'P06', 'P07', 'P02', 'Y',
    'N', 'Y', 'N', 'LPT1', 'LPT2', 'COM1', '1',
    '2', '3', '4', '1', '2', '3', '4',
    'Y', 'N', 'N', 'Y', 'N', 'P10', 'P09',
    'P14', 'P14', 'P11', 'P12', 'P13', 'P13', 'P13', 'P12', 'N',
    'Y', 'R', 'Y', 'CR1', 'SC2', 'Y',
    'N', 'Y', 'N', 'Y', 'N',
    'Y', '/data/inscards', 'F', '/data/photos', '30',
    'Y', '999-9999-9999999-9', '05X-XXXXXXX', 'Y', 'Y', 'F',
    5, 'N', 'BO1', 'C1', 'N');
