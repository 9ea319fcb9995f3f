-- IxleLin database (SQL Server). Batches are separated by GO lines; files load in name order.
CREATE TABLE Master_Company (ID int PRIMARY KEY, Name nvarchar(100), Address1 nvarchar(100), Address2 nvarchar(100),
  City nvarchar(100), District nvarchar(100), Phone nvarchar(100), Headmaster nvarchar(100), RevenueDistrict nvarchar(100),
  EducationDistrict nvarchar(100), Logo varbinary(max));
CREATE TABLE Master_User (ID int IDENTITY(1,1) PRIMARY KEY, Username nvarchar(50), Password nvarchar(50), UserType nvarchar(20));
CREATE TABLE General_Settings (ID int IDENTITY(1,1) PRIMARY KEY, Description nvarchar(50), Value1 nvarchar(250),
  Value2 nvarchar(250), Value3 nvarchar(250), Value4 nvarchar(250));
CREATE TABLE Generalfees_Settings (ID int IDENTITY(1,1) PRIMARY KEY, Feestype nvarchar(50), Feesname nvarchar(100), SNo int,
  Startdate datetime, EndDate datetime, FeesCategory nvarchar(30), Management decimal(18,2), Councelling decimal(18,2),
  CouncellingFG decimal(18,2));
CREATE TABLE GridAdjustment (ID int IDENTITY(1,1) PRIMARY KEY, GridName nvarchar(50), Field nvarchar(50), Width int,
  LabelName nvarchar(50), Visiblity nvarchar(5), Display_At int, Readonlyfield int);
CREATE TABLE Grouptable (ID int IDENTITY(1,1) PRIMARY KEY, Type nvarchar(20), GroupName nvarchar(100), Description nvarchar(250));
CREATE TABLE Master_Account (ID bigint IDENTITY(1,1) PRIMARY KEY, Name nvarchar(100) NOT NULL, AccountType int, IsGroup int,
  Parent nvarchar(100) NOT NULL, Root nvarchar(20));
CREATE TABLE S_AccountLedger (ID bigint IDENTITY(1,1) PRIMARY KEY, AccountID bigint, Date datetime, Usertype nvarchar(20),
  Credit decimal(18,2), Debit decimal(18,2), VNo nvarchar(50), Remarks nvarchar(250));
CREATE TABLE Staffpayroll (ID bigint IDENTITY(1,1) PRIMARY KEY, Account bigint, Day nvarchar(9), Present bigint, Monthnames nvarchar(20));
CREATE TABLE Staffattendance (ID bigint IDENTITY(1,1) PRIMARY KEY, Account bigint, Day nvarchar(21), Present decimal(18,2),
  Monthnames nvarchar(20));
CREATE TABLE Master_Class (ID int IDENTITY(1,1) PRIMARY KEY, Name nvarchar(50), ControllerName nvarchar(20), Remarks nvarchar(250));
CREATE TABLE Master_Section (ID int IDENTITY(1,1) PRIMARY KEY, Name nvarchar(50), Class int, Tutorname nvarchar(100),
  RoomNo nvarchar(50), RoomName nvarchar(50), FloorName nvarchar(50), Assert nvarchar(100), Remarks nvarchar(250));
CREATE TABLE Master_Bus (ID int IDENTITY(1,1) PRIMARY KEY, Name nvarchar(50), Driver int, Conductor int, BusNo nvarchar(20),
  FCDate datetime, Totalseat int, Busfor nvarchar(100));
CREATE TABLE Master_BusRoute (ID int IDENTITY(1,1) PRIMARY KEY, Name nvarchar(50), BusNo int, Distance decimal(18,2),
  Duration datetime, Area nvarchar(100), Amount decimal(18,2), Remarks nvarchar(250));
CREATE TABLE Master_Hostelroom (ID int IDENTITY(1,1) PRIMARY KEY, Name nvarchar(50), Warden int, Amount decimal(18,2),
  MaxPersons int, Assert nvarchar(100), RoomSize nvarchar(50), Remarks nvarchar(250));
CREATE TABLE Master_Student (ID bigint IDENTITY(1,1) PRIMARY KEY, AdmissionNo nvarchar(20), Name nvarchar(50), RollNo nvarchar(20),
  Class int, Section int, Gender nvarchar(15), DOB datetime, DOBName nvarchar(100), AdmissionDate datetime,
  AdmissionDatename nvarchar(50), AdmissionClass nvarchar(100), AdmissionType nvarchar(20), Quota nvarchar(20),
  AcademicYear nvarchar(100), CurrentACYear nvarchar(20), LastClass nvarchar(50), Promotedstatus int, Father nvarchar(50),
  Fathername nvarchar(100), Fatherdetails nvarchar(150), Mother nvarchar(50), Motherdetails nvarchar(150), Phone nvarchar(50),
  MailID nvarchar(50), Presentaddress nvarchar(250), Permanentaddress nvarchar(250), City nvarchar(100), Caste nvarchar(50),
  Subcaste nvarchar(50), Religion nvarchar(50), Mothertongue nvarchar(100), MediumofInstruction nvarchar(100),
  Blood nvarchar(50), IdentityMarks nvarchar(100), IDentityMarks2 nvarchar(150), Physicalstatus nvarchar(100),
  Tamilname nvarchar(100), Aadhar nvarchar(20), Emis nvarchar(50), Income nvarchar(50), Graduate nvarchar(10),
  RTE nvarchar(20), Study nvarchar(100), Standardstudied nvarchar(50), Markinfo nvarchar(200), Course1 nvarchar(50),
  Course2 nvarchar(50), Course3 nvarchar(50), CourseDetails1 nvarchar(150), CourseDetails2 nvarchar(150),
  CourseDetails3 nvarchar(150), Generalcourse nvarchar(250), Vocationalcourse nvarchar(250), COURSEOFFER nvarchar(250),
  Groupfield nvarchar(100), Bus int, BusRoute int, BusJoinDate datetime, Othertransport nvarchar(50), Hostel int,
  HostelRoomNo int, HostelJoindate datetime, TC int, Birthcertificate int, Communitycertificate int, Marksheet int,
  Images varbinary(max), ReleaveClass nvarchar(100), ReleaveDate datetime, Promotion nvarchar(100), Scholorship nvarchar(100),
  MedicalInspection nvarchar(100), Conduct nvarchar(100), Attendance decimal(18,2), TCApplyDate datetime, TCDate datetime,
  RegisterNo nvarchar(50), CertificateNo nvarchar(250), TMRCodeNo nvarchar(250), SerialNo bigint, TCAdmitted int,
  TCAdmittedYear int, TCSerialNo bigint, TCRegister bigint, AdvanceReceipt decimal(18,2), AdvanceDate datetime,
  AdvanceNotes nvarchar(250), AdvancePayment decimal(18,2), Remarks nvarchar(250));
CREATE TABLE Master_Exam (ID int IDENTITY(1,1) PRIMARY KEY, Name nvarchar(200), Remarks nvarchar(250));
CREATE TABLE Master_Examsubject (ID int IDENTITY(1,1) PRIMARY KEY, Name nvarchar(250), Subjectcode nvarchar(20), Min decimal(6,2),
  Max decimal(6,2), Remarks nvarchar(250), Class int);
CREATE TABLE Exams_Marklist (ID int IDENTITY(1,1) PRIMARY KEY, Exam int, Student bigint, Subject int, Mark decimal(6,2),
  Remarks nvarchar(250));
CREATE TABLE Marklist_Gradeslab (ID int IDENTITY(1,1) PRIMARY KEY, Name nvarchar(10), Type nvarchar(20), Min decimal(6,2),
  Max decimal(6,2));
CREATE TABLE Master_Classfees (ID int IDENTITY(1,1) PRIMARY KEY, Name nvarchar(100), Class int, Groupname nvarchar(30),
  Description nvarchar(250), Startdate datetime, LastDate datetime, PenaltyRate decimal(18,2), Amount decimal(18,2),
  Remarks nvarchar(250), Financialyear nvarchar(20), Feestype nvarchar(50), Feesterm nvarchar(50), FeesCategory nvarchar(30),
  RouteID int);
-- Stored part of each student's fee line; the view Master_StudentClassfees adds what receipts and vouchers make of it.
CREATE TABLE Studentclassfees_Data (ID bigint IDENTITY(1,1) PRIMARY KEY, Student bigint, Class int, Classfees int, RouteID int,
  GroupName nvarchar(30), Description nvarchar(250), Feestype nvarchar(50), FeesTerm nvarchar(50), AcademicYear nvarchar(20),
  ReasonofDiscount nvarchar(250), Startdate datetime, Amount decimal(18,2) DEFAULT 0, Openingbalance decimal(18,2) DEFAULT 0,
  Discount decimal(18,2) DEFAULT 0, Penaltyamount decimal(18,2) DEFAULT 0, Openingreceipt decimal(18,2) DEFAULT 0);
CREATE TABLE Feesreceipt_Header (ID bigint IDENTITY(1,1) PRIMARY KEY, VNo nvarchar(50), Date datetime, Time nvarchar(20),
  Student bigint, Amount decimal(18,2), Cashreceipt decimal(18,2), Cashrefund decimal(18,2), Payerdetails nvarchar(250),
  Username int, Type nvarchar(10), Mode nvarchar(20), Contra bigint, Total decimal(18,2), Advance decimal(18,2));
CREATE TABLE Feesreceipt_Body (ID bigint IDENTITY(1,1) PRIMARY KEY, VNo nvarchar(50), Date datetime, Studentfees bigint,
  Amount decimal(18,2), Time nvarchar(20), Username int, Type nvarchar(10), Student bigint, Classfees int);
CREATE TABLE Voucher_Body (ID int IDENTITY(1,1) PRIMARY KEY, VNo nvarchar(50), Date datetime, Studentfees bigint,
  Amount decimal(18,2), Time nvarchar(20), Username int, Type nvarchar(10), Student bigint, Classfees int, Remarks nvarchar(250));
CREATE TABLE Studentattendance_Body (ID bigint IDENTITY(1,1) PRIMARY KEY, Student bigint, Date datetime, Status int);
CREATE TABLE Master_DaIlyactivities (ID bigint IDENTITY(1,1) PRIMARY KEY, Date datetime, Time datetime DEFAULT GETDATE(),
  Head nvarchar(100), Message nvarchar(250), Remarks nvarchar(100));
CREATE TABLE Master_Studentactivities (ID bigint IDENTITY(1,1) PRIMARY KEY, Student bigint, Date datetime,
  Time datetime DEFAULT GETDATE(), Head nvarchar(100), Message nvarchar(250), Remarks nvarchar(100));
GO
