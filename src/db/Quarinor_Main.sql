-- Schema and seed rows of db\Quarinor_Main.mdb. The Jet stand-in (stubs/OleDb) creates the
-- database from this script, as SQLite, when the file is missing. Saved queries are views.
CREATE TABLE Schools (school_id INTEGER PRIMARY KEY AUTOINCREMENT, schoolName TEXT, edartTalim TEXT, mktabTalim TEXT, number_wzarh TEXT, almrhalah TEXT, sex_school TEXT, NoA_school TEXT, NoA_Talem TEXT, mstgl_moshtrk TEXT, mstgl_moshtrk_edarh TEXT, NameSchoolMoshtrk TEXT, NoA_Building TEXT, SLTAT_School TEXT, school_email TEXT, Region TEXT, city TEXT, address TEXT, manager_name TEXT, manager_Moahl TEXT, manager_Tkss TEXT, manager_year_Talem TEXT, manager_year_manager TEXT, manager_mobile TEXT, Name_Mosrf_1 TEXT, Name_Mosrf_2 TEXT, Name_Mosrf_3 TEXT, Main_school BOOLEAN DEFAULT 0);
CREATE TABLE employees (emp_id INTEGER PRIMARY KEY AUTOINCREMENT, empName TEXT, empJob TEXT, school_id INTEGER);
CREATE TABLE job_tsnif (job_id INTEGER PRIMARY KEY AUTOINCREMENT, jobName TEXT);
CREATE TABLE Teachers (teacher_id INTEGER PRIMARY KEY AUTOINCREMENT, number_hwyh TEXT, teacher_name TEXT, Tkss TEXT, madh_tdreas TEXT, alMoahl TEXT, years_job TEXT, mobile TEXT, school_id INTEGER);
CREATE TABLE School_Build (Build_id INTEGER PRIMARY KEY AUTOINCREMENT, Build_NoA TEXT, date_Tasis TEXT, Fosl_Add TEXT, student_average_add TEXT, Maml_add TEXT, Msader_add TEXT, sport_salh_add TEXT, Edri_add TEXT, Mosque TEXT, Fnyh_add TEXT, Fosol_soaobat TEXT, Other TEXT, school_id INTEGER);
CREATE TABLE School_Build_details (School_Build_details_id INTEGER PRIMARY KEY AUTOINCREMENT, School_Build_id INTEGER, item_name TEXT, item_Wsf TEXT);
CREATE TABLE School_Statistic (school_statistic_id INTEGER PRIMARY KEY AUTOINCREMENT, school_id INTEGER, add_Fosol INTEGER, add_student INTEGER, add_empTalem INTEGER, add_empOkla INTEGER, add_empMoktbr INTEGER, add_teachers_Mrkas INTEGER, add_empMrshid INTEGER, add_empEdari INTEGER, add_teachers INTEGER, add_teachers_ndb_or_tklif INTEGER, add_teachers_dblom INTEGER, Average_teachers_dblom INTEGER, add_teachers_bklaruws INTEGER, Average_teachers_bklaruws INTEGER, add_teachers_magstr INTEGER, Average_teachers_magstr INTEGER, add_teachers_doctor INTEGER, Average_teachers_doctor INTEGER);
CREATE TABLE School_student_info (ID INTEGER PRIMARY KEY AUTOINCREMENT, school_id INTEGER);
CREATE TABLE MJAL_db (Mjal_id INTEGER PRIMARY KEY AUTOINCREMENT, Mjal_name TEXT);
CREATE TABLE MAYAR_db (Mayar_id INTEGER PRIMARY KEY AUTOINCREMENT, Mayar_name TEXT, Mgal_id INTEGER);
CREATE TABLE MJAL_ESHRAF_db (MJAL_Eshraf_id INTEGER PRIMARY KEY, MJAL_Eshraf TEXT);
CREATE TABLE Elements_ESHRAF_db (Elament_id INTEGER PRIMARY KEY AUTOINCREMENT, ElementName TEXT, MJAL_Eshraf_id INTEGER);
CREATE TABLE Elements_data (ID INTEGER PRIMARY KEY AUTOINCREMENT, Ehtyag TEXT, Ejra TEXT, esloob TEXT, Element_id INTEGER);
CREATE TABLE tb_Moashrat_db (Moashr_id INTEGER PRIMARY KEY AUTOINCREMENT, Rmz TEXT, name_m_a_m TEXT, Mgal_id INTEGER, Miyar_id INTEGER, MJAL_Eshraf_id INTEGER DEFAULT 0, Elament_id INTEGER DEFAULT 0, school_kas BOOLEAN DEFAULT 0);
CREATE TABLE EJRA_SHWAHD_Moasher_db (EJRA_ID INTEGER PRIMARY KEY AUTOINCREMENT, AL_EJRA TEXT, Moasher_id INTEGER, MJAL_Eshraf_id INTEGER);
CREATE TABLE tb_Modah (Modah_id INTEGER PRIMARY KEY AUTOINCREMENT, Modah TEXT);
CREATE TABLE tb_Ehtyg (Ehtyg_id INTEGER PRIMARY KEY AUTOINCREMENT, Ehtyg TEXT);
CREATE TABLE tb_Eslob (Eslob_id INTEGER PRIMARY KEY AUTOINCREMENT, Eslob TEXT);
CREATE TABLE Priority_db (Priority_id INTEGER PRIMARY KEY AUTOINCREMENT, PriorityName TEXT);
CREATE TABLE Level_Quarinor_db (Level_id INTEGER PRIMARY KEY AUTOINCREMENT, Level TEXT, Info TEXT);
CREATE TABLE Procedures_db (procedure_id INTEGER PRIMARY KEY AUTOINCREMENT, Moashr_id INTEGER, Moashr_name TEXT, Mgal_id INTEGER, Mayar_id INTEGER, procedure_NoA TEXT, procedureName TEXT, procedure_wsf TEXT, ehtyg TEXT, Eslob TEXT, Msool TEXT, Modh TEXT, Mizanyh INTEGER, school_id INTEGER);
CREATE TABLE Rport_Quarinor_main (Report_Quarinor_ID INTEGER PRIMARY KEY AUTOINCREMENT, Report_Quarinor TEXT, TypeQuarinor TEXT, Nsbah_school DOUBLE, Level_school TEXT, Report_date TEXT, mgal_edarh_madl DOUBLE, mgal_edarh_level TEXT, mgal_Talem_madl DOUBLE, mgal_Talem_level TEXT, mgal_NwatgTalem_madl DOUBLE, mgal_NwatgTalem_level TEXT, mgal_biah_madl DOUBLE, mgal_biah_level TEXT, school_id INTEGER);
CREATE TABLE Rport_Quarinor_detales (Rep_Quarinor_detales_id INTEGER PRIMARY KEY AUTOINCREMENT, Report_Quarinor_ID INTEGER, Moashr_id INTEGER, Rmz TEXT, Moashr_name TEXT, Mgal_id INTEGER, Miyar_id INTEGER, MJAL_Eshraf_id INTEGER, NSBH DOUBLE, Moashr_Level TEXT, school_id INTEGER, Is_select BOOLEAN DEFAULT 0);
CREATE TABLE KOTH_Main (KOTH_Main_ID INTEGER PRIMARY KEY AUTOINCREMENT, KOTH_Name TEXT, Laval_ReportLast TEXT, Laval_NWTG TEXT, Date_Koth TEXT, Suggestions TEXT, school_id INTEGER);
CREATE TABLE Koth_Moashrat (Kotah_Moasher_ID INTEGER PRIMARY KEY AUTOINCREMENT, koth_main_id INTEGER, MJAL_Eshraf_id INTEGER, Mgal_id INTEGER, Miyar_id INTEGER, Moashr_id INTEGER, Rmz TEXT, MoashrName TEXT, Lavel_now TEXT, Nsbah_moasher DOUBLE, Priority_id INTEGER, Strengths_Weaknesses TEXT, Lavel_wanted TEXT, Modah TEXT, date_in_hjri TEXT, date_in_eng TEXT, date_to_hjri TEXT, date_to_eng TEXT, Twsyh_1 TEXT, Twsyh_2 TEXT, Twsyh_3 TEXT, school_id INTEGER);
CREATE TABLE KOTH_Procedures (ID INTEGER PRIMARY KEY AUTOINCREMENT, KOTH_Main_id INTEGER, Kotah_Moashrat_id INTEGER, Element_id INTEGER, Procedure_id INTEGER, ProcedureName TEXT, procedure_NoA TEXT, Ehtyg TEXT, Eslob TEXT, Msool TEXT, Modh TEXT, Mizanyh DOUBLE, Do_program BOOLEAN DEFAULT 0, DrgaT_engaz TEXT, HadF_status TEXT, NeedSupport BOOLEAN DEFAULT 0, DAM_ligan TEXT, DAM_mshref TEXT);
CREATE TABLE KOTH_Eshraf_Suggestions (ID INTEGER PRIMARY KEY AUTOINCREMENT, KOTH_Main_id INTEGER, MJAL_Eshraf_id INTEGER, Suggestion TEXT, Suggestion_2 TEXT);
CREATE TABLE Mjalat_Analysis (Mjalat_Analysis_id INTEGER PRIMARY KEY AUTOINCREMENT, Mgal_id INTEGER, mjalName TEXT, madl_Strengths DOUBLE, madl_Weaknesses DOUBLE, koth_main_id INTEGER);
CREATE TABLE Mjalat_Analysis_Eshraf (Mjalat_Analysis_id INTEGER PRIMARY KEY AUTOINCREMENT, MJAL_Eshraf_id INTEGER, mjalName TEXT, madl_Strengths DOUBLE, madl_Weaknesses DOUBLE, koth_main_id INTEGER);
CREATE TABLE Tools_quarinor (Tool_id INTEGER PRIMARY KEY AUTOINCREMENT, Toll_name TEXT);
CREATE TABLE Tools_quarinor_fkrat (fkarh_id INTEGER PRIMARY KEY AUTOINCREMENT, Tool_id INTEGER, fkarh TEXT, fkarh_status TEXT, shwahd TEXT, Source TEXT);

CREATE VIEW ALL_Moasher AS SELECT m.Moashr_id, m.Mgal_id, m.Miyar_id, m.Rmz, m.name_m_a_m, j.Mjal_name, y.Mayar_name, m.school_kas, m.MJAL_Eshraf_id
  FROM tb_Moashrat_db m LEFT JOIN MJAL_db j ON j.Mjal_id = m.Mgal_id LEFT JOIN MAYAR_db y ON y.Mayar_id = m.Miyar_id;
CREATE VIEW ALL_MoasherEshraf AS SELECT m.Moashr_id, m.Rmz, m.name_m_a_m, m.Mgal_id, m.Miyar_id, m.MJAL_Eshraf_id, e.MJAL_Eshraf
  FROM tb_Moashrat_db m LEFT JOIN MJAL_ESHRAF_db e ON e.MJAL_Eshraf_id = m.MJAL_Eshraf_id;
CREATE VIEW Sql_Koth_Moashrat AS SELECT k.*, y.Mayar_name, j.Mjal_name, p.PriorityName
  FROM Koth_Moashrat k LEFT JOIN MAYAR_db y ON y.Mayar_id = k.Miyar_id LEFT JOIN MJAL_db j ON j.Mjal_id = k.Mgal_id LEFT JOIN Priority_db p ON p.Priority_id = k.Priority_id;
CREATE VIEW Sql_KOTH_Moashrat_Eshraf AS SELECT e.MJAL_Eshraf, y.Mayar_name, j.Mjal_name, p.PriorityName, k.*
  FROM Koth_Moashrat k LEFT JOIN MJAL_ESHRAF_db e ON e.MJAL_Eshraf_id = k.MJAL_Eshraf_id LEFT JOIN MAYAR_db y ON y.Mayar_id = k.Miyar_id LEFT JOIN MJAL_db j ON j.Mjal_id = k.Mgal_id LEFT JOIN Priority_db p ON p.Priority_id = k.Priority_id;
CREATE VIEW Sql_Koth_Procedures AS SELECT p.*, k.Moashr_id, k.MJAL_Eshraf_id, k.Mgal_id, k.Miyar_id, el.ElementName, j.Mjal_name, y.Mayar_name, e.MJAL_Eshraf
  FROM KOTH_Procedures p LEFT JOIN Koth_Moashrat k ON k.Kotah_Moasher_ID = p.Kotah_Moashrat_id LEFT JOIN Elements_ESHRAF_db el ON el.Elament_id = p.Element_id
  LEFT JOIN MJAL_db j ON j.Mjal_id = k.Mgal_id LEFT JOIN MAYAR_db y ON y.Mayar_id = k.Miyar_id LEFT JOIN MJAL_ESHRAF_db e ON e.MJAL_Eshraf_id = k.MJAL_Eshraf_id;
CREATE VIEW Sql_Koth_Report AS SELECT km.KOTH_Main_ID, km.KOTH_Name, km.Laval_ReportLast, km.Laval_NWTG, km.Date_Koth, km.Suggestions, km.school_id, y.Mayar_name, j.Mjal_name,
  k.Moashr_id, k.Rmz, k.MoashrName, k.Lavel_now, k.Nsbah_moasher, k.Priority_id, k.Strengths_Weaknesses, k.Lavel_wanted, k.Modah,
  p.Element_id, p.Procedure_id, p.ProcedureName, p.Ehtyg, p.Eslob, p.Msool, p.Modh, p.Do_program, p.DrgaT_engaz, p.HadF_status, p.NeedSupport, p.DAM_ligan, p.DAM_mshref,
  s.schoolName, s.edartTalim, s.mktabTalim, s.number_wzarh, s.almrhalah, s.sex_school, s.NoA_school, s.NoA_Talem, s.mstgl_moshtrk, s.NoA_Building, s.SLTAT_School, s.school_email, s.manager_name,
  k.MJAL_Eshraf_id, s.mstgl_moshtrk_edarh, s.NameSchoolMoshtrk, p.procedure_NoA, k.Mgal_id, k.Miyar_id
  FROM KOTH_Main km JOIN Koth_Moashrat k ON k.koth_main_id = km.KOTH_Main_ID LEFT JOIN KOTH_Procedures p ON p.Kotah_Moashrat_id = k.Kotah_Moasher_ID
  LEFT JOIN Schools s ON s.school_id = km.school_id LEFT JOIN MAYAR_db y ON y.Mayar_id = k.Miyar_id LEFT JOIN MJAL_db j ON j.Mjal_id = k.Mgal_id;
CREATE VIEW Sql_KothEshrafReport AS SELECT r.*, e.MJAL_Eshraf, el.ElementName
  FROM Sql_Koth_Report r LEFT JOIN MJAL_ESHRAF_db e ON e.MJAL_Eshraf_id = r.MJAL_Eshraf_id LEFT JOIN Elements_ESHRAF_db el ON el.Elament_id = r.Element_id;
CREATE VIEW Sql_Mjal_Analysis_Report AS SELECT km.KOTH_Name, k.Rmz, k.MoashrName, k.Lavel_now, k.Nsbah_moasher, a.mjalName, a.madl_Strengths, a.madl_Weaknesses, km.KOTH_Main_ID, a.MJAL_Eshraf_id
  FROM KOTH_Main km JOIN Mjalat_Analysis_Eshraf a ON a.koth_main_id = km.KOTH_Main_ID LEFT JOIN Koth_Moashrat k ON k.koth_main_id = km.KOTH_Main_ID AND k.MJAL_Eshraf_id = a.MJAL_Eshraf_id;
CREATE VIEW Sql_ReportQuarinor AS SELECT r.Report_Quarinor_ID, r.Report_Quarinor, r.TypeQuarinor, r.Nsbah_school, r.Level_school, r.Report_date, r.school_id,
  d.Rmz, d.Moashr_name, d.NSBH, d.Moashr_Level, d.Mgal_id, d.Rep_Quarinor_detales_id, y.Mayar_name, j.Mjal_name, d.MJAL_Eshraf_id, d.Is_select
  FROM Rport_Quarinor_main r JOIN Rport_Quarinor_detales d ON d.Report_Quarinor_ID = r.Report_Quarinor_ID LEFT JOIN MAYAR_db y ON y.Mayar_id = d.Miyar_id LEFT JOIN MJAL_db j ON j.Mjal_id = d.Mgal_id;

INSERT INTO Schools (school_id, schoolName, edartTalim, mktabTalim, number_wzarh, almrhalah, sex_school, manager_name, Main_school) VALUES (1, 'مدرستي', 'الإدارة العامة للتعليم', 'مكتب التعليم', '', 'الابتدائية', 'بنين', 'مدير المدرسة', 1);
INSERT INTO MJAL_db (Mjal_id, Mjal_name) VALUES (1, 'الإدارة المدرسية'), (2, 'التعليم والتعلم'), (3, 'نواتج التعلم'), (4, 'البيئة المدرسية');
INSERT INTO MAYAR_db (Mayar_id, Mayar_name, Mgal_id) VALUES (1, 'القيادة', 1), (2, 'التخطيط', 1), (3, 'التدريس', 2), (4, 'التقويم', 2), (5, 'التحصيل الدراسي', 3), (6, 'المبنى المدرسي', 4);
INSERT INTO MJAL_ESHRAF_db (MJAL_Eshraf_id, MJAL_Eshraf) VALUES (0, 'بدون'), (1, 'الإشراف الإداري'), (2, 'الإشراف الفني'), (3, 'الإشراف الطلابي');
INSERT INTO Elements_ESHRAF_db (ElementName, MJAL_Eshraf_id) VALUES ('الخطط', 1), ('السجلات', 1), ('الزيارات الصفية', 2), ('الأنشطة', 3);
INSERT INTO tb_Moashrat_db (Rmz, name_m_a_m, Mgal_id, Miyar_id, MJAL_Eshraf_id) VALUES
  ('1-1-1', 'تقود الإدارة المدرسية العمل بفاعلية', 1, 1, 1), ('1-1-2', 'توزع المهام على العاملين', 1, 1, 1), ('1-2-1', 'تعد المدرسة خطة تشغيلية', 1, 2, 1),
  ('2-1-1', 'ينوع المعلمون استراتيجيات التدريس', 2, 3, 2), ('2-2-1', 'يستخدم المعلمون أدوات تقويم متنوعة', 2, 4, 2),
  ('3-1-1', 'يحقق الطلاب مستويات تحصيل مرتفعة', 3, 5, 2), ('4-1-1', 'المبنى آمن ومهيأ للتعلم', 4, 6, 3);
INSERT INTO Priority_db (Priority_id, PriorityName) VALUES (1, 'عال'), (2, 'متوسط'), (3, 'منخفظ');
INSERT INTO tb_Modah (Modah) VALUES ('شهر'), ('فصل دراسي'), ('عام دراسي');
INSERT INTO tb_Ehtyg (Ehtyg) VALUES ('تدريب'), ('تجهيزات');
INSERT INTO tb_Eslob (Eslob) VALUES ('ورشة عمل'), ('زيارة');
INSERT INTO job_tsnif (jobName) VALUES ('معلم'), ('مدير المدرسة'), ('وكيل الشؤون التعليمية'), ('موجه طلابي'), ('إداري');
INSERT INTO Level_Quarinor_db (Level, Info) VALUES ('التهيئة', ''), ('الانطلاق', ''), ('التقدم', ''), ('التميز', '');
INSERT INTO Tools_quarinor (Toll_name) VALUES ('استبانة رضا المستفيدين'), ('بطاقة ملاحظة');
INSERT INTO Tools_quarinor_fkrat (Tool_id, fkarh, fkarh_status, shwahd, Source) VALUES
  (1, 'رضا أولياء الأمور عن المدرسة', '', '', ''), (1, 'رضا الطلاب عن البيئة المدرسية', '', '', ''), (2, 'تنوع أساليب التدريس', '', '', '');
