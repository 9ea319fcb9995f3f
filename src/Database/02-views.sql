-- Views: what receipts, vouchers, marks and attendance make of the tables.
-- Paid and Balance of a fee line follow Feesreceipt_Body and Voucher_Body (Carriedby = vouchers).
CREATE VIEW Master_StudentClassfees AS
SELECT ID, Student, Class, Classfees, RouteID, GroupName, Description, Feestype, FeesTerm, AcademicYear, ReasonofDiscount,
  Startdate, Amount, Openingbalance, Discount, Penaltyamount, Openingreceipt,
  (SELECT SUM(Amount) FROM Voucher_Body WHERE Studentfees = F.ID) AS Carriedby,
  (SELECT SUM(Amount) FROM Feesreceipt_Body WHERE Studentfees = F.ID) AS Feesreceipt,
  ISNULL(Openingreceipt, 0) + ISNULL((SELECT SUM(Amount) FROM Feesreceipt_Body WHERE Studentfees = F.ID), 0) AS Paid,
  ISNULL(Openingbalance, 0) + ISNULL((SELECT SUM(Amount) FROM Voucher_Body WHERE Studentfees = F.ID), 0) + ISNULL(Amount, 0)
    - ISNULL(Discount, 0) + ISNULL(Penaltyamount, 0) - ISNULL(Openingreceipt, 0)
    - ISNULL((SELECT SUM(Amount) FROM Feesreceipt_Body WHERE Studentfees = F.ID), 0) AS Balance
FROM Studentclassfees_Data F
GO
CREATE VIEW View_Studentbalance AS
SELECT F.ID AS FeesID, S.AdmissionNo AS AdmNo, F.Description, F.Openingbalance, F.Amount, F.Discount, F.Penaltyamount,
  F.Paid, F.Balance
FROM Master_StudentClassfees F LEFT JOIN Master_Student S ON S.ID = F.Student
GO
CREATE VIEW View_Studentledgerinfo AS
SELECT 'R' AS ID, B.Student, B.VNo, CF.Name AS Ledger, S.AdmissionNo AS Name, B.Date, D.Description, B.Amount,
  H.Payerdetails AS Remarks
FROM Feesreceipt_Body B LEFT JOIN Feesreceipt_Header H ON H.VNo = B.VNo LEFT JOIN Master_Student S ON S.ID = B.Student
  LEFT JOIN Studentclassfees_Data D ON D.ID = B.Studentfees LEFT JOIN Master_Classfees CF ON CF.ID = B.Classfees
UNION ALL
SELECT 'V', V.Student, V.VNo, CF.Name, S.AdmissionNo, V.Date, D.Description, V.Amount, V.Remarks
FROM Voucher_Body V LEFT JOIN Master_Student S ON S.ID = V.Student
  LEFT JOIN Studentclassfees_Data D ON D.ID = V.Studentfees LEFT JOIN Master_Classfees CF ON CF.ID = V.Classfees
GO
CREATE VIEW View_Studentmarklist AS
SELECT X.Name AS Exam, S.ID AS StudentID, S.Section, ISNULL(S.Name, '') + ' (' + ISNULL(S.AdmissionNo, '') + ')' AS Student,
  J.Name AS Subject, J.Min AS Minimum, J.Max AS Maximum, CONVERT(nvarchar(20), E.Mark) AS Mark,
  CASE WHEN E.Mark >= J.Min THEN 'PASS' ELSE 'FAIL' END AS Result
FROM Exams_Marklist E JOIN Master_Exam X ON X.ID = E.Exam JOIN Master_Student S ON S.ID = E.Student
  JOIN Master_Examsubject J ON J.ID = E.Subject
GO
CREATE VIEW VIEW_Student_Master AS
SELECT S.ID, C.Name AS SchoolName, C.Address1 AS SchoolAddress1, C.Address2 AS SchoolAddress2, C.Logo, S.AdmissionNo, S.Name,
  CONVERT(nvarchar(20), S.AdmissionDate, 103) AS AdmissionDate, S.RollNo, S.Phone, MC.Name AS Class, MS.Name AS Section,
  S.Gender, ISNULL(S.RollNo, '') + ' ' + ISNULL(S.Name, '') AS Groupdata,
  CASE WHEN S.Bus = 1 THEN 'Yes' ELSE 'No' END AS Bus, R.Name AS BusRoute,
  CONVERT(nvarchar(20), S.BusJoinDate, 103) AS BusJoinDate, CASE WHEN S.Hostel = 1 THEN 'Yes' ELSE 'No' END AS Hostel,
  H.Name AS HostelRoomNo, S.HostelJoindate, S.Father, S.Mother, ISNULL(S.Father, '') + ' & ' + ISNULL(S.Mother, '') AS Parents,
  S.Fatherdetails, S.Motherdetails, S.Course1, S.Course2, S.Course3, S.Coursedetails1, S.Coursedetails2, S.Coursedetails3,
  S.Caste, S.Subcaste, ISNULL(S.Caste, '') + ' ' + ISNULL(S.Subcaste, '') AS Community, S.Religion,
  CONVERT(nvarchar(20), S.DOB, 103) AS dob, S.MailID, S.Blood, S.IdentityMarks, S.Presentaddress, S.Permanentaddress,
  S.Physicalstatus, S.Study, S.Images, S.DOBName, S.AdmissionClass, S.ReleaveClass,
  CONVERT(nvarchar(20), S.ReleaveDate, 103) AS ReleaveDate, S.Promotion, S.Scholorship, S.MedicalInspection,
  CONVERT(nvarchar(20), S.TCApplyDate, 103) AS TCApplyDate, CONVERT(nvarchar(20), S.TCDate, 103) AS TCDate, S.AcademicYear,
  S.Mothertongue, S.MediumofInstruction, S.AdmissionDatename, S.Standardstudied, S.SerialNo,
  CASE WHEN S.TC = 1 THEN 'Yes' ELSE 'No' END AS TC, CASE WHEN S.Birthcertificate = 1 THEN 'Yes' ELSE 'No' END AS Birthcertificate,
  CASE WHEN S.Communitycertificate = 1 THEN 'Yes' ELSE 'No' END AS Communitycertificate,
  CASE WHEN S.Marksheet = 1 THEN 'Yes' ELSE 'No' END AS Marksheet,
  'Certified that the particulars of ' + ISNULL(S.Name, '') + ' given above are correct.' AS Certify,
  CASE WHEN S.TC = 1 THEN 'TC ' ELSE '' END + CASE WHEN S.Birthcertificate = 1 THEN 'Birth ' ELSE '' END
    + CASE WHEN S.Communitycertificate = 1 THEN 'Community ' ELSE '' END + CASE WHEN S.Marksheet = 1 THEN 'Marksheet' ELSE '' END
    AS Certificatestatus,
  S.Markinfo, S.Tamilname, S.Conduct, S.City, S.Groupfield, S.Fathername, S.RTE
FROM Master_Student S LEFT JOIN Master_Company C ON C.ID = 1 LEFT JOIN Master_Class MC ON MC.ID = S.Class
  LEFT JOIN Master_Section MS ON MS.ID = S.Section LEFT JOIN Master_BusRoute R ON R.ID = S.BusRoute
  LEFT JOIN Master_Hostelroom H ON H.ID = S.HostelRoomNo
GO
CREATE VIEW BONOFIDE AS
SELECT S.ID, S.AdmissionNo, MC.Name AS Class, CASE WHEN S.Gender LIKE 'F%' THEN 'Miss' ELSE 'Master' END AS Gender,
  MS.Name AS Section, C.Name AS Schoolname, C.Address1, C.Address2, S.Name, S.RollNo, S.AcademicYear, S.Father, S.Mother,
  S.Permanentaddress, S.Presentaddress,
  'This is to certify that ' + ISNULL(S.Name, '') + CASE WHEN S.Gender LIKE 'F%' THEN ', daughter of ' ELSE ', son of ' END
    + ISNULL(S.Father, '') + ', is a bonafide student of this school, studying in ' + ISNULL(MC.Name, '') + ' '
    + ISNULL(MS.Name, '') + ' during the academic year #accademic#.' AS Descriptions,
  C.Headmaster
FROM Master_Student S LEFT JOIN Master_Company C ON C.ID = 1 LEFT JOIN Master_Class MC ON MC.ID = S.Class
  LEFT JOIN Master_Section MS ON MS.ID = S.Section
GO
CREATE VIEW ATTENDANCECERTIFICATE AS
SELECT ID, AdmissionNo, Class, Gender, Section, Schoolname, Address1, Address2, Name, RollNo, AcademicYear, Father, Mother,
  Permanentaddress, Presentaddress,
  'This is to certify that ' + ISNULL(Name, '') + ' of ' + ISNULL(Class, '') + ' ' + ISNULL(Section, '') + ' attended the school on '
    + CONVERT(nvarchar(20), (SELECT COUNT(*) FROM Studentattendance_Body WHERE Student = B.ID AND Status = 1))
    + ' days during the academic year #accademic#.' AS Descriptions,
  Headmaster
FROM BONOFIDE B
GO
CREATE VIEW CONDUCTCERTIFICATE AS
SELECT ID, AdmissionNo, Class, Gender, Section, Schoolname, Address1, Address2, Name, RollNo, AcademicYear, Father, Mother,
  Permanentaddress, Presentaddress,
  'This is to certify that ' + ISNULL(Name, '') + ' studied in ' + ISNULL(Class, '') + ' ' + ISNULL(Section, '')
    + ' during the academic year #accademic#. ' + CASE WHEN Gender = 'Miss' THEN 'Her' ELSE 'His' END
    + ' conduct and character were #personality#.' AS Descriptions,
  Headmaster
FROM BONOFIDE B
GO
CREATE VIEW TransferCertificate AS
SELECT CONVERT(nvarchar(20), S.ID) AS SNo, S.AdmissionNo, S.Permanentaddress AS Address, S.Father, S.Name,
  MC.Name AS Class, S.Gender AS GENDER, MS.Name AS Section, S.RollNo, C.Name AS School, C.District,
  ISNULL(S.Caste, '') + ' ' + ISNULL(S.Subcaste, '') AS Caste, S.Images,
  CASE WHEN S.Caste IN ('SC', 'ST') THEN ISNULL(NULLIF(S.Subcaste, ''), S.Caste) ELSE '' END AS SC,
  CASE WHEN S.Caste IN ('BC', 'BCM', 'BCC') THEN ISNULL(NULLIF(S.Subcaste, ''), S.Caste) ELSE '' END AS BC,
  CASE WHEN S.Caste = 'MBC' THEN ISNULL(NULLIF(S.Subcaste, ''), S.Caste) ELSE '' END AS MBC,
  CASE WHEN S.Caste = 'SC' AND S.Religion LIKE 'CHRIST%' THEN 'Yes' ELSE 'No' END AS CCTOSC,
  CASE WHEN S.Caste = 'OC' THEN ISNULL(NULLIF(S.Subcaste, ''), S.Caste) ELSE '' END AS OC, C.Logo, S.IdentityMarks AS IDentityMarks,
  S.IDentityMarks2, CONVERT(nvarchar(20), S.DOB, 103) + ' [' + ISNULL(S.DOBName, '') + ']' AS DOB,
  CONVERT(nvarchar(20), S.AdmissionDate, 103) + ' [' + ISNULL(S.AdmissionDatename, '') + '] ' + ISNULL(S.AdmissionClass, '')
    AS AdmissionDate,
  ISNULL(S.ReleaveClass, '') AS Releaveclass, ISNULL(S.Promotion, '') AS Promotion, ISNULL(S.Scholorship, '') AS Scholorship,
  ISNULL(S.MedicalInspection, '') AS MedicalInspection, CONVERT(nvarchar(20), S.ReleaveDate, 103) AS Releavedate,
  C.Phone AS Contact, CONVERT(nvarchar(20), S.TCApplyDate, 103) AS TCApplyDate, CONVERT(nvarchar(20), S.TCDate, 103) AS TCDate,
  ISNULL(C.Name, '') + ', ' + ISNULL(C.City, '') AS Studiedschool, ISNULL(S.CurrentACYear, '') AS Studiedyear,
  ISNULL(S.Standardstudied, '') AS Studiedclass, ISNULL(S.Mothertongue, '') AS Firstlanguage, S.CertificateNo,
  ISNULL(S.MediumofInstruction, '') AS Medium, CONVERT(nvarchar(20), S.TCDate, 103) AS CertificateDate, S.RegisterNo AS Registerno,
  S.TMRCodeNo, S.Vocationalcourse AS VOCATIONALCOURSE, S.Generalcourse AS GENERALCOURSE, S.COURSEOFFER, S.Emis,
  CASE WHEN S.Caste = 'DNC' THEN ISNULL(NULLIF(S.Subcaste, ''), S.Caste) ELSE '' END AS DNC, C.RevenueDistrict, C.EducationDistrict,
  S.TCAdmittedYear, S.TCSerialNo, S.TCRegister
FROM Master_Student S LEFT JOIN Master_Company C ON C.ID = 1 LEFT JOIN Master_Class MC ON MC.ID = S.Class
  LEFT JOIN Master_Section MS ON MS.ID = S.Section
GO
CREATE VIEW Studentattendance AS
SELECT C.Name AS School, ISNULL(C.Address1, '') + ' ' + ISNULL(C.City, '') AS Address1,
  ISNULL(S.Name, '') + ' (' + ISNULL(S.AdmissionNo, '') + ')' AS Student, S.AdmissionNo, MS.Name AS Section, MS.Name AS Description,
  CONVERT(nvarchar(20), A.Y) + '-' + CONVERT(nvarchar(20), A.M) AS Month, A.Present, A.Absent, A.Holiday, A.Totaldays,
  CONVERT(decimal(18,2), A.Present * 100.0 / A.Totaldays) AS Average, '' AS Remarks,
  [1], [2], [3], [4], [5], [6], [7], [8], [9], [10], [11], [12], [13], [14], [15], [16], [17], [18], [19], [20], [21], [22], [23],
  [24], [25], [26], [27], [28], [29], [30], [31]
FROM (SELECT Student, YEAR(Date) AS Y, MONTH(Date) AS M, SUM(CASE WHEN Status = 1 THEN 1 ELSE 0 END) AS Present,
    SUM(CASE WHEN Status = 0 THEN 1 ELSE 0 END) AS Absent, SUM(CASE WHEN Status IN (0, 1) THEN 0 ELSE 1 END) AS Holiday,
    COUNT(*) AS Totaldays,
    MAX(CASE WHEN DAY(Date) = 1 THEN Status END) AS [1], MAX(CASE WHEN DAY(Date) = 2 THEN Status END) AS [2],
    MAX(CASE WHEN DAY(Date) = 3 THEN Status END) AS [3], MAX(CASE WHEN DAY(Date) = 4 THEN Status END) AS [4],
    MAX(CASE WHEN DAY(Date) = 5 THEN Status END) AS [5], MAX(CASE WHEN DAY(Date) = 6 THEN Status END) AS [6],
    MAX(CASE WHEN DAY(Date) = 7 THEN Status END) AS [7], MAX(CASE WHEN DAY(Date) = 8 THEN Status END) AS [8],
    MAX(CASE WHEN DAY(Date) = 9 THEN Status END) AS [9], MAX(CASE WHEN DAY(Date) = 10 THEN Status END) AS [10],
    MAX(CASE WHEN DAY(Date) = 11 THEN Status END) AS [11], MAX(CASE WHEN DAY(Date) = 12 THEN Status END) AS [12],
    MAX(CASE WHEN DAY(Date) = 13 THEN Status END) AS [13], MAX(CASE WHEN DAY(Date) = 14 THEN Status END) AS [14],
    MAX(CASE WHEN DAY(Date) = 15 THEN Status END) AS [15], MAX(CASE WHEN DAY(Date) = 16 THEN Status END) AS [16],
    MAX(CASE WHEN DAY(Date) = 17 THEN Status END) AS [17], MAX(CASE WHEN DAY(Date) = 18 THEN Status END) AS [18],
    MAX(CASE WHEN DAY(Date) = 19 THEN Status END) AS [19], MAX(CASE WHEN DAY(Date) = 20 THEN Status END) AS [20],
    MAX(CASE WHEN DAY(Date) = 21 THEN Status END) AS [21], MAX(CASE WHEN DAY(Date) = 22 THEN Status END) AS [22],
    MAX(CASE WHEN DAY(Date) = 23 THEN Status END) AS [23], MAX(CASE WHEN DAY(Date) = 24 THEN Status END) AS [24],
    MAX(CASE WHEN DAY(Date) = 25 THEN Status END) AS [25], MAX(CASE WHEN DAY(Date) = 26 THEN Status END) AS [26],
    MAX(CASE WHEN DAY(Date) = 27 THEN Status END) AS [27], MAX(CASE WHEN DAY(Date) = 28 THEN Status END) AS [28],
    MAX(CASE WHEN DAY(Date) = 29 THEN Status END) AS [29], MAX(CASE WHEN DAY(Date) = 30 THEN Status END) AS [30],
    MAX(CASE WHEN DAY(Date) = 31 THEN Status END) AS [31]
  FROM Studentattendance_Body GROUP BY Student, YEAR(Date), MONTH(Date)) A
  JOIN Master_Student S ON S.ID = A.Student LEFT JOIN Master_Section MS ON MS.ID = S.Section LEFT JOIN Master_Company C ON C.ID = 1
GO
-- Months in which a student was present on less than 75% of the recorded days.
CREATE VIEW Shortattendance AS
SELECT School, AdmissionNo, Address1, Student, Section, Description, Month, Present, Absent, Holiday, Average, Totaldays
FROM Studentattendance WHERE Average < 75
GO
CREATE VIEW Consolidatefeespending AS
SELECT C.Name AS Schoolname, C.Address1, C.Address2, ISNULL(S.Name, '') + ' (' + ISNULL(S.AdmissionNo, '') + ')' AS Student,
  MC.Name AS Class, SUM(F.Amount) AS Amount, SUM(F.Paid) AS Paid, SUM(F.Balance) AS Balance, F.Feestype AS Fees,
  SUM(F.Discount) AS Discount
FROM Master_StudentClassfees F JOIN Master_Student S ON S.ID = F.Student LEFT JOIN Master_Class MC ON MC.ID = S.Class
  LEFT JOIN Master_Company C ON C.ID = 1
GROUP BY C.Name, C.Address1, C.Address2, S.ID, S.Name, S.AdmissionNo, MC.Name, F.Feestype
HAVING SUM(F.Balance) <> 0
GO
