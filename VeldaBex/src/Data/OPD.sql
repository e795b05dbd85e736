-- OPD database of VeldaBex: the tables and views that the program's table adapters read and write,
-- and the rows it needs before anyone types anything. The program's own database file
-- (Data\OPD.mdf) is missing; this script stands in its place.
-- Plain T-SQL, one statement per ";": the SQL Server stand-in (stubs/SqlServer) runs it through
-- SQLite when it makes a new database. Column types follow the program's typed DataSets.

-- Tables

CREATE TABLE dbo.Abook (
    AbookID int IDENTITY(1,1) PRIMARY KEY,
    Aname nvarchar(50) NOT NULL,
    BOD nvarchar(50),
    Gender nvarchar(50),
    Title nvarchar(50),
    Address ntext,
    City nvarchar(50),
    State nvarchar(50),
    Zip nvarchar(50),
    Country nvarchar(50),
    Phonep nvarchar(50),
    Phonea nvarchar(50),
    Web ntext,
    Email ntext,
    Dipartment nvarchar(50),
    Job nvarchar(50),
    Company ntext,
    Caddress ntext,
    Ccity nvarchar(50),
    Cstate nvarchar(50),
    Czip nvarchar(50),
    Ccountry nvarchar(50),
    Cphonep nvarchar(50),
    Cphonea nvarchar(50),
    Cweb ntext,
    Cemail ntext,
    Note ntext,
    image image
);

CREATE TABLE dbo.AccNature (
    NatureID int NOT NULL PRIMARY KEY,
    NatureName nvarchar(50)
);

CREATE TABLE dbo.Admit (
    AdmitID int IDENTITY(1,1) PRIMARY KEY,
    OPDID int NOT NULL,
    BedID nvarchar(10) NOT NULL,
    AdmitDate datetime NOT NULL,
    Time nvarchar(50) NOT NULL,
    Dignosis ntext NOT NULL,
    Ward nvarchar(50) NOT NULL,
    wcharge decimal(18,2) NOT NULL
);

CREATE TABLE dbo.Adrugtreat (
    Atreat int IDENTITY(1,1) PRIMARY KEY,
    ATreatID int,
    DurgName nvarchar(50) NOT NULL,
    DrugType nvarchar(50) NOT NULL,
    Dose nvarchar(50),
    Method nvarchar(50),
    Days nvarchar(50),
    Instructions ntext
);

CREATE TABLE dbo.Appointment (
    AppointmentID int IDENTITY(1,1) PRIMARY KEY,
    AppDate datetime NOT NULL,
    AbookID int NOT NULL,
    DoctID int NOT NULL,
    Subject ntext NOT NULL,
    Venue ntext NOT NULL,
    Time nvarchar(50) NOT NULL,
    Edate datetime NOT NULL
);

CREATE TABLE dbo.AtreatDB (
    ATreatID int IDENTITY(1,1) PRIMARY KEY,
    AdmitID int NOT NULL,
    Note ntext,
    Edate datetime NOT NULL,
    symptom ntext NOT NULL,
    Examination ntext NOT NULL,
    Gnadvace ntext NOT NULL,
    Assessment ntext NOT NULL,
    Planning ntext NOT NULL,
    Drvisit nvarchar(50) NOT NULL
);

CREATE TABLE dbo.Bed (
    BedID int IDENTITY(1,1) PRIMARY KEY,
    WardID int NOT NULL,
    BedName nvarchar(50) NOT NULL,
    Detail ntext,
    Edate datetime NOT NULL,
    Status nvarchar(50),
    ID int
);

CREATE TABLE dbo.ClinicInformtion (
    SrNo int IDENTITY(1,1) PRIMARY KEY,
    ClinicName nvarchar(250) NOT NULL,
    Address ntext NOT NULL,
    City nvarchar(50) NOT NULL,
    State nvarchar(50) NOT NULL,
    Country nvarchar(50),
    Pin nvarchar(50) NOT NULL,
    Phone nvarchar(50) NOT NULL,
    Fax nvarchar(50),
    Pan nvarchar(50),
    Reg nvarchar(50),
    Email ntext,
    Website nvarchar(50),
    Img image,
    BooksBeginning datetime
);

CREATE TABLE dbo.DTypes (
    DTypeId int IDENTITY(1,1) PRIMARY KEY,
    Type ntext NOT NULL
);

CREATE TABLE dbo.DeathCertificate (
    CerID int NOT NULL PRIMARY KEY,
    OPDID int NOT NULL,
    attime nvarchar(50) NOT NULL,
    ondate datetime NOT NULL,
    RegA ntext,
    RegB ntext,
    RegC ntext,
    DisDate datetime NOT NULL,
    Time nvarchar(50) NOT NULL
);

CREATE TABLE dbo.Department (
    DepID int IDENTITY(1,1) PRIMARY KEY,
    Department nvarchar(50) NOT NULL
);

CREATE TABLE dbo.DignosisMaster (
    DigID int IDENTITY(1,1) PRIMARY KEY,
    Disnosis ntext NOT NULL
);

CREATE TABLE dbo.Discharge (
    DischargeID int IDENTITY(1,1) PRIMARY KEY,
    DisDate datetime NOT NULL,
    dtime nvarchar(50) NOT NULL,
    AdmitID int NOT NULL,
    Dignosis ntext NOT NULL,
    BP nvarchar(50),
    Weight nvarchar(50),
    TreatduringAdd ntext,
    Fundascopy ntext,
    Bloodgroup nvarchar(50),
    HB nvarchar(50),
    PCV nvarchar(50),
    ESR nvarchar(50),
    WBC nvarchar(50),
    Diff nvarchar(50),
    P nvarchar(50),
    L nvarchar(50),
    M nvarchar(50),
    E nvarchar(50),
    Urine nvarchar(50),
    Stool nvarchar(50),
    Sputam nvarchar(50),
    Urea nvarchar(50),
    Creatinnie nvarchar(50),
    SugarF nvarchar(50),
    SugarPP nvarchar(50),
    Cholest nvarchar(50),
    Lipid nvarchar(50),
    ProtainT nvarchar(50),
    ProtainA nvarchar(50),
    ProtainG nvarchar(50),
    ESF ntext,
    Bacteriology ntext,
    Rediology ntext,
    ECG ntext,
    Treatmentdischarge ntext,
    Specialinvestigation ntext,
    LetterRefDoc ntext,
    Age nvarchar(50)
);

CREATE TABLE dbo.DocDB (
    DoctID int IDENTITY(1,1) PRIMARY KEY,
    DocName nvarchar(50) NOT NULL,
    BOD nvarchar(50),
    Gender nvarchar(50),
    Title nvarchar(50),
    Address ntext,
    City nvarchar(50),
    State nvarchar(50),
    Zip nvarchar(50),
    Country nvarchar(50),
    Phonep nvarchar(50),
    Phonea nvarchar(50),
    Web ntext,
    Email ntext,
    Type int NOT NULL,
    Job nvarchar(50),
    Education ntext,
    Caddress ntext,
    Ccity nvarchar(50),
    Cstate nvarchar(50),
    Czip nvarchar(50),
    Ccountry nvarchar(50),
    Cphonep nvarchar(50),
    Cphonea nvarchar(50),
    Cweb ntext,
    Cemail ntext,
    Note ntext,
    image image,
    Entrydate datetime NOT NULL,
    LedgerID int
);

CREATE TABLE dbo.DrugsTreatDB (
    Dtreat int IDENTITY(1,1) PRIMARY KEY,
    TreatID int,
    DurgName nvarchar(50) NOT NULL,
    DrugType nvarchar(50) NOT NULL,
    Dose nvarchar(50),
    Method nvarchar(50),
    Days nvarchar(50),
    Instructions ntext
);

CREATE TABLE dbo.EmployeeDB (
    EmployeeID int IDENTITY(1,1) PRIMARY KEY,
    EName nvarchar(50) NOT NULL,
    BOD nvarchar(50),
    Gender nvarchar(50),
    Title nvarchar(50),
    Address ntext,
    City nvarchar(50),
    State nvarchar(50),
    Zip nvarchar(50),
    Country nvarchar(50),
    Phonep nvarchar(50),
    Phonea nvarchar(50),
    Web ntext,
    Email ntext,
    Department ntext NOT NULL,
    Job nvarchar(50),
    Education ntext,
    Hdate datetime,
    Salary nvarchar(50),
    OT nvarchar(50),
    Hworks nvarchar(50),
    Note ntext,
    image image,
    Entrydate datetime NOT NULL,
    LedgerID int
);

CREATE TABLE dbo.Enquiry (
    EnquiryID int IDENTITY(1,1) PRIMARY KEY,
    Date datetime NOT NULL,
    Time nvarchar(50) NOT NULL,
    EName nvarchar(50) NOT NULL,
    Subject ntext NOT NULL,
    Edate datetime NOT NULL,
    Contact nvarchar(50)
);

CREATE TABLE dbo.FDDrugHead (
    DrugID int IDENTITY(1,1) PRIMARY KEY,
    DrugName ntext NOT NULL,
    MfgName ntext,
    CatID int NOT NULL
);

CREATE TABLE dbo.FDTDrugType (
    DrugID int NOT NULL,
    DrugTypeID int IDENTITY(1,1) PRIMARY KEY,
    DrugName ntext NOT NULL,
    Dose nvarchar(50),
    Method nvarchar(50),
    Days nvarchar(50),
    Instruction ntext,
    DrugDescription ntext,
    DtypeID int NOT NULL
);

CREATE TABLE dbo.FDrugCategary (
    CatID int IDENTITY(1,1) PRIMARY KEY,
    Categary ntext NOT NULL
);

CREATE TABLE dbo.FHdesign (
    FHHeadID int IDENTITY(1,1) PRIMARY KEY,
    HName nvarchar(50) NOT NULL,
    Description ntext NOT NULL,
    TypeID int NOT NULL
);

CREATE TABLE dbo.FTdesign (
    FHHeadID int NOT NULL,
    FTTitleID int IDENTITY(1,1) PRIMARY KEY,
    FTName nvarchar(50) NOT NULL,
    TDesc ntext NOT NULL
);

CREATE TABLE dbo.GExamDB (
    GEID int IDENTITY(1,1) PRIMARY KEY,
    OPDID int NOT NULL,
    VisitDate datetime NOT NULL,
    Height nvarchar(50),
    Weight nvarchar(50),
    Build nvarchar(50),
    Oedema nvarchar(50),
    Lymphadenopathy nvarchar(50),
    Nutritional nvarchar(50),
    Pallar nvarchar(50),
    Stigmata nvarchar(50),
    Appearance nvarchar(50),
    Blood nvarchar(50),
    Tempreture nvarchar(50),
    Pule nvarchar(50),
    Respiration nvarchar(50)
);

CREATE TABLE dbo.IDGenerator (
    DocID int NOT NULL PRIMARY KEY,
    DocName nvarchar(50),
    NextNo int
);

CREATE TABLE dbo.InvLAB (
    INVLABID int IDENTITY(1,1) PRIMARY KEY,
    OPDID int NOT NULL,
    LabName nvarchar(50) NOT NULL,
    Address ntext,
    City nvarchar(50) NOT NULL,
    Pin nvarchar(50),
    Phone nvarchar(50),
    Note ntext,
    Tdate datetime,
    Edate datetime NOT NULL
);

CREATE TABLE dbo.InvOPDParticular (
    Sr int NOT NULL PRIMARY KEY,
    Particular nvarchar(250) NOT NULL,
    Amount decimal(18,2) NOT NULL,
    Tax decimal(18,2) NOT NULL,
    Discount decimal(18,2) NOT NULL
);

-- Made before the bills' tables, whose keys reference it.
CREATE TABLE dbo.Transactions (
    TransID int IDENTITY(1,1) PRIMARY KEY,
    DocNo nvarchar(50),
    TransDate datetime,
    VouType nvarchar(50),
    ChequeNo nvarchar(50),
    ChequeDate nvarchar(50),
    Remarks nvarchar(250),
    LastModifiedDate datetime DEFAULT (GETDATE())
);

CREATE TABLE dbo.Invoice (
    InvoiceID int IDENTITY(1,1) PRIMARY KEY,
    TransID int NOT NULL CONSTRAINT FK_Invoice_Transactions1 REFERENCES dbo.Transactions (TransID) ON DELETE CASCADE,
    Reference nvarchar(150),
    LastModifiedDate datetime DEFAULT (GETDATE()),
    Tax decimal(18,2) NOT NULL,
    Discount decimal(18,2) NOT NULL,
    Amount decimal(18,2) NOT NULL,
    Remark nvarchar(250) NOT NULL,
    Other decimal(18,2) NOT NULL,
    LedID int NOT NULL,
    ALedID int NOT NULL
);

CREATE TABLE dbo.InvItems (
    InvID int IDENTITY(1,1) PRIMARY KEY,
    InvoiceID int NOT NULL CONSTRAINT FK_InvItems_Invoice REFERENCES dbo.Invoice (InvoiceID) ON DELETE CASCADE,
    ApartID int NOT NULL,
    Rate decimal(18,2) NOT NULL,
    Tax decimal(18,2) NOT NULL,
    Discount decimal(18,2) NOT NULL,
    Ldate datetime DEFAULT (GETDATE())
);

CREATE TABLE dbo.InvoiceAbillparticular (
    ApartID int IDENTITY(1,1) PRIMARY KEY,
    Particular nvarchar(250) NOT NULL,
    Rate decimal(18,2) NOT NULL,
    Tax decimal(18,2) NOT NULL,
    Discount decimal(18,2) NOT NULL
);

CREATE TABLE dbo.Jobtitle (
    JobID int IDENTITY(1,1) PRIMARY KEY,
    Jobtitle nvarchar(50) NOT NULL
);

CREATE TABLE dbo.[Key] (
    id int IDENTITY(1,1) PRIMARY KEY,
    Pass ntext NOT NULL
);

CREATE TABLE dbo.LabTemplate (
    LTID int IDENTITY(1,1) PRIMARY KEY,
    LabName nvarchar(50) NOT NULL,
    Address ntext NOT NULL,
    City nvarchar(50) NOT NULL,
    Pin nvarchar(50) NOT NULL,
    Phone nvarchar(50) NOT NULL
);

CREATE TABLE dbo.Labparticulars (
    LParticularID int IDENTITY(1,1) PRIMARY KEY,
    INVLABID int,
    Testtype nvarchar(50) NOT NULL,
    Subtest nvarchar(50) NOT NULL,
    Remark ntext
);

CREATE TABLE dbo.LeavCertificate (
    CerID int NOT NULL PRIMARY KEY,
    OPDID int NOT NULL,
    IllnessDetails ntext NOT NULL,
    FromDate datetime NOT NULL,
    todate datetime NOT NULL,
    Text nvarchar(50),
    DisDate datetime NOT NULL,
    Time nvarchar(50) NOT NULL
);

CREATE TABLE dbo.LedgerGroups (
    LedGroupID int IDENTITY(1,1) PRIMARY KEY,
    DocNo nvarchar(50),
    GroupName nvarchar(50),
    GroupUnder int,
    PriGroupID int,
    GroupLevel int,
    NatureID int,
    Remarks ntext,
    PreDefined nvarchar(1),
    LastModifiedDate datetime DEFAULT (GETDATE())
);

CREATE TABLE dbo.Ledgers (
    LedgerID int IDENTITY(1,1) PRIMARY KEY,
    DocNo nvarchar(50),
    EnrollmentDate datetime,
    LedType nvarchar(50),
    LedgerName nvarchar(50),
    LedGroupID int,
    Remarks ntext,
    Name nvarchar(50),
    Address ntext,
    City nvarchar(50),
    State nvarchar(50),
    PinCode nvarchar(50),
    Phone_P nvarchar(50),
    Phone_A nvarchar(50),
    Fax nvarchar(50),
    Web nvarchar(100),
    Email nvarchar(100),
    ContactPerson nvarchar(100),
    BankAccount nvarchar(50),
    BranchName nvarchar(100),
    BSRCode nvarchar(50),
    PAN nvarchar(50),
    TIN nvarchar(50),
    Picture image,
    PreDefined nvarchar(1),
    LastModifiedDate datetime DEFAULT (GETDATE())
);

CREATE TABLE dbo.LoginHistory (
    Lhistory int IDENTITY(1,1) PRIMARY KEY,
    UserID int NOT NULL,
    LDate datetime NOT NULL,
    Louttime datetime NOT NULL
);

CREATE TABLE dbo.MedCertificate (
    CerID int NOT NULL PRIMARY KEY,
    OPDID int NOT NULL,
    IllnessDetails ntext NOT NULL,
    Text nvarchar(50),
    DisDate datetime NOT NULL,
    Time nvarchar(50) NOT NULL
);

CREATE TABLE dbo.MedicalRecord (
    MNR int IDENTITY(1,1) PRIMARY KEY,
    Date datetime NOT NULL,
    Time nvarchar(50) NOT NULL,
    PatID int NOT NULL,
    Remark ntext,
    Status nvarchar(50) NOT NULL,
    PName nvarchar(255) NOT NULL
);

CREATE TABLE dbo.OPDDB (
    OPDID int IDENTITY(1,1) PRIMARY KEY,
    PatientID int NOT NULL,
    DoctID int NOT NULL,
    Details ntext,
    Edate datetime NOT NULL,
    Etime nvarchar(50) NOT NULL,
    MRNID int NOT NULL
);

CREATE TABLE dbo.PHistoryDB (
    PHistoryID int IDENTITY(1,1) PRIMARY KEY,
    OPDID int NOT NULL,
    Note ntext NOT NULL,
    Edate datetime NOT NULL
);

CREATE TABLE dbo.Particular (
    ParticularID int IDENTITY(1,1) PRIMARY KEY,
    PHistoryID int NOT NULL,
    Heading ntext NOT NULL,
    Title ntext NOT NULL,
    Des ntext
);

CREATE TABLE dbo.PatientDB (
    PatientID int IDENTITY(1,1) PRIMARY KEY,
    PName nvarchar(50) NOT NULL,
    BOD nvarchar(50),
    Gender nvarchar(50),
    Title nvarchar(50),
    Address ntext,
    City nvarchar(50),
    State nvarchar(50),
    Zip nvarchar(50),
    Country nvarchar(50),
    Phonep nvarchar(50),
    Phonea nvarchar(50),
    Web ntext,
    Email ntext,
    Dipartment nvarchar(50),
    Job nvarchar(50),
    Company ntext,
    Caddress ntext,
    Ccity nvarchar(50),
    Cstate nvarchar(50),
    Czip nvarchar(50),
    Ccountry nvarchar(50),
    Cphonep nvarchar(50),
    Cphonea nvarchar(50),
    Cweb ntext,
    Cemail ntext,
    Note ntext,
    image image,
    Entrydate datetime,
    LedgerID int NOT NULL
);

CREATE TABLE dbo.RefLetter (
    CerID int NOT NULL PRIMARY KEY,
    OPDID int NOT NULL,
    PatientHistory ntext NOT NULL,
    DisDate datetime NOT NULL,
    Time nvarchar(50) NOT NULL
);

CREATE TABLE dbo.SEHistoryDB (
    SEHistoryDB int IDENTITY(1,1) PRIMARY KEY,
    OPDID int NOT NULL,
    Note ntext NOT NULL,
    Edate datetime NOT NULL
);

CREATE TABLE dbo.SEParticular (
    SEParticularID int IDENTITY(1,1) PRIMARY KEY,
    SEHistoryDB int,
    Heading nvarchar(50) NOT NULL,
    Title nvarchar(50) NOT NULL,
    Des ntext
);

CREATE TABLE dbo.SettingA (
    setID int IDENTITY(1,1) PRIMARY KEY,
    City nvarchar(50) NOT NULL,
    State nvarchar(50) NOT NULL,
    Zip nvarchar(50) NOT NULL,
    Country int NOT NULL
);

CREATE TABLE dbo.Template (
    TemplateID int IDENTITY(1,1) PRIMARY KEY,
    TemplateName nvarchar(50) NOT NULL,
    sym ntext NOT NULL,
    Examination ntext NOT NULL,
    Gnadv ntext NOT NULL,
    Assessment ntext NOT NULL,
    Planning ntext NOT NULL,
    Dnote ntext NOT NULL
);

CREATE TABLE dbo.TransactionDetails (
    TransDetID int IDENTITY(1,1) PRIMARY KEY,
    TransID int CONSTRAINT FK_TransactionDetails_Transactions REFERENCES dbo.Transactions (TransID) ON DELETE CASCADE,
    TranType nvarchar(2) NOT NULL,
    LedgerID int NOT NULL,
    DR decimal(18,2) NOT NULL,
    CR decimal(18,2) NOT NULL,
    LastModifiedDate datetime DEFAULT (GETDATE())
);

CREATE TABLE dbo.TreatDB (
    TreatID int IDENTITY(1,1) PRIMARY KEY,
    OPDID int NOT NULL,
    Note ntext,
    Edate datetime NOT NULL,
    Dignosis nvarchar(50) NOT NULL
);

CREATE TABLE dbo.UserForms (
    UID int IDENTITY(1,1) PRIMARY KEY,
    Form nvarchar(50) NOT NULL,
    AddData int,
    ModifyData int,
    DeleteData int
);

CREATE TABLE dbo.UserPermissions (
    UPerID int IDENTITY(1,1) PRIMARY KEY,
    UserID int NOT NULL,
    Form nvarchar(50) NOT NULL,
    AddData int NOT NULL,
    ModifyData int NOT NULL,
    DeleteData int NOT NULL
);

CREATE TABLE dbo.Users (
    UserID int IDENTITY(1,1) PRIMARY KEY,
    UserName nvarchar(50) NOT NULL,
    Pass nvarchar(50) NOT NULL,
    Status int NOT NULL
);

CREATE TABLE dbo.Ward (
    WardID int IDENTITY(1,1) PRIMARY KEY,
    Type nvarchar(50) NOT NULL,
    Details ntext NOT NULL,
    Edate datetime NOT NULL,
    wcharge decimal(18,2) NOT NULL
);

-- Views. Each returns the columns of the DataTable of the same name, read through
-- "SELECT <columns> FROM dbo.<view>" with the Fill's key as a WHERE on one of them.
-- Written so that SQLite runs them too: plain joins, sums, CASE, COALESCE, CAST and SUBSTRING.
-- Dates are compared and cut as text ("yyyy-MM-dd ..."), the form the stand-in stores them in.
-- Computed amounts are floats, which the DataTables take into their Decimal columns.

-- Patients, visits and doctors

CREATE VIEW dbo.Pview AS
SELECT o.OPDID, o.Edate, p.Title, p.PName, p.Address, p.City, p.Phonep, d.DocName
FROM dbo.OPDDB o
INNER JOIN dbo.PatientDB p ON p.PatientID = o.PatientID
LEFT JOIN dbo.DocDB d ON d.DoctID = o.DoctID;

CREATE VIEW dbo.Pdetailsreportview AS
SELECT o.OPDID, p.Title, p.PName, p.Address, p.City, p.Zip, p.Phonep, p.Email, d.DocName, o.Edate, o.Etime
FROM dbo.OPDDB o
INNER JOIN dbo.PatientDB p ON p.PatientID = o.PatientID
LEFT JOIN dbo.DocDB d ON d.DoctID = o.DoctID;

CREATE VIEW dbo.Popdview1 AS
SELECT p.PatientID, p.Title, p.PName, p.Entrydate, p.image, o.OPDID, o.Edate
FROM dbo.PatientDB p
LEFT JOIN dbo.OPDDB o ON o.PatientID = p.PatientID;

CREATE VIEW dbo.Docview AS
SELECT d.DoctID, d.Title, d.DocName, o.OPDID, d.image, d.Entrydate
FROM dbo.DocDB d
LEFT JOIN dbo.OPDDB o ON o.DoctID = d.DoctID;

CREATE VIEW dbo.Empview AS
SELECT EmployeeID, Title, EName, Department, Job, Hdate, Salary, Hworks, Note, image
FROM dbo.EmployeeDB;

CREATE VIEW dbo.abookview AS
SELECT b.AbookID, b.Title, b.Aname, b.image, a.AppointmentID, a.AppDate
FROM dbo.Abook b
LEFT JOIN dbo.Appointment a ON a.AbookID = b.AbookID;

CREATE VIEW dbo.AppointmentView AS
SELECT a.AppointmentID, b.Aname, d.DocName, a.AppDate, a.Time
FROM dbo.Appointment a
LEFT JOIN dbo.Abook b ON b.AbookID = a.AbookID
LEFT JOIN dbo.DocDB d ON d.DoctID = a.DoctID;

-- One row per visit and per entry of each kind made at that visit (none: one row of NULLs).

CREATE VIEW dbo.OPDHistory AS
SELECT o.OPDID, p.Title, p.PName, d.DocName, h.PHistoryID, h.Edate, p.image
FROM dbo.OPDDB o
INNER JOIN dbo.PatientDB p ON p.PatientID = o.PatientID
LEFT JOIN dbo.DocDB d ON d.DoctID = o.DoctID
LEFT JOIN dbo.PHistoryDB h ON h.OPDID = o.OPDID;

CREATE VIEW dbo.OpdGEview AS
SELECT o.OPDID, g.GEID, g.VisitDate
FROM dbo.OPDDB o
LEFT JOIN dbo.GExamDB g ON g.OPDID = o.OPDID;

CREATE VIEW dbo.OpdSEview AS
SELECT o.OPDID, s.SEHistoryDB, s.Edate
FROM dbo.OPDDB o
LEFT JOIN dbo.SEHistoryDB s ON s.OPDID = o.OPDID;

CREATE VIEW dbo.opdtreatview AS
SELECT o.OPDID, l.INVLABID, l.Tdate
FROM dbo.OPDDB o
LEFT JOIN dbo.InvLAB l ON l.OPDID = o.OPDID;

CREATE VIEW dbo.opdtreatmentview AS
SELECT o.OPDID, t.TreatID, t.Edate
FROM dbo.OPDDB o
LEFT JOIN dbo.TreatDB t ON t.OPDID = o.OPDID;

CREATE VIEW dbo.OPDDis AS
SELECT o.OPDID, o.Edate, p.PName, d.DocName, a.AdmitDate, s.DisDate, a.AdmitID
FROM dbo.OPDDB o
INNER JOIN dbo.PatientDB p ON p.PatientID = o.PatientID
LEFT JOIN dbo.DocDB d ON d.DoctID = o.DoctID
LEFT JOIN dbo.Admit a ON a.OPDID = o.OPDID
LEFT JOIN dbo.Discharge s ON s.AdmitID = a.AdmitID;

-- Examination, lab and prescription reports of a visit

CREATE VIEW dbo.SEreport AS
SELECT o.OPDID, h.OPDID AS Expr1, s.SEParticularID, h.SEHistoryDB, s.Heading, s.Title, s.Des, h.Edate, h.Note
FROM dbo.OPDDB o
INNER JOIN dbo.SEHistoryDB h ON h.OPDID = o.OPDID
LEFT JOIN dbo.SEParticular s ON s.SEHistoryDB = h.SEHistoryDB;

CREATE VIEW dbo.Labtestreport AS
SELECT o.OPDID, l.OPDID AS Expr1, p.LParticularID, l.INVLABID, p.Testtype, p.Subtest, p.Remark, l.Note, l.Tdate
FROM dbo.OPDDB o
INNER JOIN dbo.InvLAB l ON l.OPDID = o.OPDID
LEFT JOIN dbo.Labparticulars p ON p.INVLABID = l.INVLABID;

CREATE VIEW dbo.Tretviewreport AS
SELECT o.OPDID, p.PName, d.DocName, t.TreatID, t.Dignosis, t.Note, t.Edate,
       g.DurgName, g.DrugType, g.Dose, g.Method, g.Days, g.Instructions, p.Title
FROM dbo.TreatDB t
INNER JOIN dbo.OPDDB o ON o.OPDID = t.OPDID
INNER JOIN dbo.PatientDB p ON p.PatientID = o.PatientID
LEFT JOIN dbo.DocDB d ON d.DoctID = o.DoctID
LEFT JOIN dbo.DrugsTreatDB g ON g.TreatID = t.TreatID;

CREATE VIEW dbo.AllTretviewrpt AS
SELECT o.OPDID, p.PName, d.DocName, t.TreatID, t.Dignosis, t.Note, t.Edate,
       g.DurgName, g.DrugType, g.Dose, g.Method, g.Days, g.Instructions, p.Title
FROM dbo.TreatDB t
INNER JOIN dbo.OPDDB o ON o.OPDID = t.OPDID
INNER JOIN dbo.PatientDB p ON p.PatientID = o.PatientID
LEFT JOIN dbo.DocDB d ON d.DoctID = o.DoctID
LEFT JOIN dbo.DrugsTreatDB g ON g.TreatID = t.TreatID;

-- Certificates with the patient they were made for

CREATE VIEW dbo.MC AS
SELECT m.CerID, m.OPDID, p.PName, m.DisDate, o.PatientID
FROM dbo.MedCertificate m
INNER JOIN dbo.OPDDB o ON o.OPDID = m.OPDID
INNER JOIN dbo.PatientDB p ON p.PatientID = o.PatientID;

CREATE VIEW dbo.LC AS
SELECT m.CerID, m.OPDID, p.PName, m.DisDate, o.PatientID
FROM dbo.LeavCertificate m
INNER JOIN dbo.OPDDB o ON o.OPDID = m.OPDID
INNER JOIN dbo.PatientDB p ON p.PatientID = o.PatientID;

CREATE VIEW dbo.PC AS
SELECT m.CerID, m.OPDID, p.PName, m.DisDate, o.PatientID
FROM dbo.RefLetter m
INNER JOIN dbo.OPDDB o ON o.OPDID = m.OPDID
INNER JOIN dbo.PatientDB p ON p.PatientID = o.PatientID;

CREATE VIEW dbo.DC AS
SELECT m.CerID, m.OPDID, p.PName, m.DisDate, o.PatientID
FROM dbo.DeathCertificate m
INNER JOIN dbo.OPDDB o ON o.OPDID = m.OPDID
INNER JOIN dbo.PatientDB p ON p.PatientID = o.PatientID;

-- Admissions, round notes and discharges

CREATE VIEW dbo.Admitview AS
SELECT a.AdmitID, a.OPDID, p.PName, d.DocName, a.AdmitDate, s.DischargeID, a.BedID
FROM dbo.Admit a
INNER JOIN dbo.OPDDB o ON o.OPDID = a.OPDID
INNER JOIN dbo.PatientDB p ON p.PatientID = o.PatientID
LEFT JOIN dbo.DocDB d ON d.DoctID = o.DoctID
LEFT JOIN dbo.Discharge s ON s.AdmitID = a.AdmitID;

CREATE VIEW dbo.APview AS
SELECT a.AdmitID, a.OPDID, a.AdmitDate, p.Title, p.PName, p.Address, p.City, p.Phonep, d.DocName, a.BedID, a.Dignosis, a.Ward
FROM dbo.Admit a
INNER JOIN dbo.OPDDB o ON o.OPDID = a.OPDID
INNER JOIN dbo.PatientDB p ON p.PatientID = o.PatientID
LEFT JOIN dbo.DocDB d ON d.DoctID = o.DoctID;

CREATE VIEW dbo.adviewreport AS
SELECT a.AdmitID, a.OPDID, p.Title, p.PName, p.Address, p.City, p.Zip, p.Phonep, p.Email, d.DocName, a.AdmitDate, a.Time, a.BedID, a.Dignosis
FROM dbo.Admit a
INNER JOIN dbo.OPDDB o ON o.OPDID = a.OPDID
INNER JOIN dbo.PatientDB p ON p.PatientID = o.PatientID
LEFT JOIN dbo.DocDB d ON d.DoctID = o.DoctID;

CREATE VIEW dbo.Atreatviews AS
SELECT a.AdmitID, t.ATreatID, t.Edate
FROM dbo.Admit a
LEFT JOIN dbo.AtreatDB t ON t.AdmitID = a.AdmitID;

CREATE VIEW dbo.CRRoundnote AS
SELECT t.AdmitID, t.ATreatID, t.Drvisit, t.Edate, t.symptom, t.Examination, t.Gnadvace, t.Assessment, t.Planning, t.Note,
       g.Atreat, g.DurgName, g.DrugType, g.Dose, g.Method, g.Days, g.Instructions
FROM dbo.AtreatDB t
LEFT JOIN dbo.Adrugtreat g ON g.ATreatID = t.ATreatID;

CREATE VIEW dbo.AllRoundnote AS
SELECT t.AdmitID, t.ATreatID, t.Drvisit, t.Edate, t.symptom, t.Examination, t.Gnadvace, t.Assessment, t.Planning, t.Note,
       g.Atreat, g.DurgName, g.DrugType, g.Dose, g.Method, g.Days, g.Instructions
FROM dbo.AtreatDB t
LEFT JOIN dbo.Adrugtreat g ON g.ATreatID = t.ATreatID;

CREATE VIEW dbo.Dischargereport AS
SELECT DischargeID, DisDate, dtime, AdmitID, Dignosis, BP, Weight, TreatduringAdd, Fundascopy, Bloodgroup, HB, PCV, ESR, WBC, Diff,
       P, L, M, E, Urine, Stool, Sputam, Urea, Creatinnie, SugarF, SugarPP, Cholest, Lipid, ProtainT, ProtainA, ProtainG, ESF,
       Bacteriology, Rediology, ECG, Treatmentdischarge, Specialinvestigation, LetterRefDoc, Age
FROM dbo.Discharge;

CREATE VIEW dbo.Disview AS
SELECT s.DischargeID, a.AdmitID, a.OPDID, a.AdmitDate, s.DisDate, p.PName, d.DocName, a.BedID
FROM dbo.Discharge s
LEFT JOIN dbo.Admit a ON a.AdmitID = s.AdmitID
LEFT JOIN dbo.OPDDB o ON o.OPDID = a.OPDID
LEFT JOIN dbo.PatientDB p ON p.PatientID = o.PatientID
LEFT JOIN dbo.DocDB d ON d.DoctID = o.DoctID;

-- Login history

CREATE VIEW dbo.LHview AS
SELECT h.Lhistory, u.UserName, h.LDate, h.Louttime
FROM dbo.LoginHistory h
LEFT JOIN dbo.Users u ON u.UserID = h.UserID;

-- Accounts. A voucher is a Transactions row with its TransactionDetails lines (DR, CR on a ledger).
-- LedgerBalance sums the lines of each ledger. Every group's PriGroupID is its primary group
-- (its own ID for a primary group, whose GroupUnder is 0).

CREATE VIEW dbo.LedgerBalance AS
SELECT LedgerID, SUM(DR) AS DR, SUM(CR) AS CR
FROM dbo.TransactionDetails
GROUP BY LedgerID;

CREATE VIEW dbo.OPD_Cr_Dr AS
SELECT o.OPDID, p.PName, d.DocName, o.Edate, p.LedgerID,
       CAST(COALESCE(b.DR, 0) AS float) AS Expr1, CAST(COALESCE(b.CR, 0) AS float) AS Expr2
FROM dbo.OPDDB o
INNER JOIN dbo.PatientDB p ON p.PatientID = o.PatientID
LEFT JOIN dbo.DocDB d ON d.DoctID = o.DoctID
LEFT JOIN dbo.LedgerBalance b ON b.LedgerID = p.LedgerID;

CREATE VIEW dbo.AdmitCr_Dr AS
SELECT a.AdmitID, a.OPDID, p.PName, d.DocName, a.AdmitDate, p.LedgerID,
       CAST(COALESCE(b.DR, 0) AS float) AS Expr1, CAST(COALESCE(b.CR, 0) AS float) AS Expr2
FROM dbo.Admit a
INNER JOIN dbo.OPDDB o ON o.OPDID = a.OPDID
INNER JOIN dbo.PatientDB p ON p.PatientID = o.PatientID
LEFT JOIN dbo.DocDB d ON d.DoctID = o.DoctID
LEFT JOIN dbo.LedgerBalance b ON b.LedgerID = p.LedgerID;

CREATE VIEW dbo.OPDbillingview AS
SELECT o.OPDID, o.PatientID, p.PName, p.LedgerID, l.LedgerName,
       CAST(COALESCE(b.DR, 0) - COALESCE(b.CR, 0) AS float) AS OBal
FROM dbo.OPDDB o
INNER JOIN dbo.PatientDB p ON p.PatientID = o.PatientID
LEFT JOIN dbo.Ledgers l ON l.LedgerID = p.LedgerID
LEFT JOIN dbo.LedgerBalance b ON b.LedgerID = p.LedgerID;

CREATE VIEW dbo.Admitviewforbilling AS
SELECT a.AdmitID, p.PatientID, p.PName, p.LedgerID, a.BedID, a.Ward, a.wcharge, l.LedgerName,
       CAST(COALESCE(b.DR, 0) - COALESCE(b.CR, 0) AS float) AS Bal
FROM dbo.Admit a
INNER JOIN dbo.OPDDB o ON o.OPDID = a.OPDID
INNER JOIN dbo.PatientDB p ON p.PatientID = o.PatientID
LEFT JOIN dbo.Ledgers l ON l.LedgerID = p.LedgerID
LEFT JOIN dbo.LedgerBalance b ON b.LedgerID = p.LedgerID;

CREATE VIEW dbo.InviceDocview AS
SELECT i.InvoiceID, t.DocNo
FROM dbo.Invoice i
INNER JOIN dbo.Transactions t ON t.TransID = i.TransID;

-- A bill: Amount less Discount % (DIS), plus Tax % of the rest (TAmt), plus Other (Final).
-- InvAmt is the amount the voucher charged to the patient's ledger (LedID).
CREATE VIEW dbo.OPDBillReport AS
SELECT i.InvoiceID, i.LastModifiedDate, i.LedID, p.PName, i.Amount, i.Discount, i.Tax, i.Other,
       CAST(i.Amount * i.Discount / 100 AS float) AS DIS,
       CAST((i.Amount - i.Amount * i.Discount / 100) * i.Tax / 100 AS float) AS TAmt,
       CAST(i.Amount - i.Amount * i.Discount / 100 + (i.Amount - i.Amount * i.Discount / 100) * i.Tax / 100 + i.Other AS float) AS Final,
       (SELECT MAX(o.OPDID) FROM dbo.OPDDB o WHERE o.PatientID = p.PatientID) AS OPDID,
       (SELECT CAST(SUM(d.DR) AS float) FROM dbo.TransactionDetails d WHERE d.TransID = i.TransID) AS InvAmt
FROM dbo.Invoice i
LEFT JOIN dbo.PatientDB p ON p.LedgerID = i.LedID;

-- An IPD bill's admission: the patient's latest admission on or before the bill's date.
CREATE VIEW dbo.AdmitReportviewforprint AS
SELECT i.InvoiceID, a.AdmitID, o.OPDID, p.Title, p.PName, p.Address, p.City, p.Phonep, d.DocName,
       a.AdmitDate, a.Time, a.BedID, a.Ward, a.wcharge
FROM dbo.Invoice i
INNER JOIN dbo.PatientDB p ON p.LedgerID = i.LedID
INNER JOIN dbo.OPDDB o ON o.PatientID = p.PatientID
INNER JOIN dbo.Admit a ON a.OPDID = o.OPDID
LEFT JOIN dbo.DocDB d ON d.DoctID = o.DoctID
WHERE a.AdmitDate = (SELECT MAX(a2.AdmitDate) FROM dbo.Admit a2 INNER JOIN dbo.OPDDB o2 ON o2.OPDID = a2.OPDID
                   WHERE o2.PatientID = p.PatientID AND SUBSTRING(a2.AdmitDate, 1, 10) <= SUBSTRING(i.LastModifiedDate, 1, 10));

-- Day book: one row a voucher (its first line's ledger and amounts), in a date range chosen by the Fill.
CREATE VIEW dbo.DayBook AS
SELECT t.TransID, t.TransDate, l.LedgerName, t.VouType, t.DocNo, d.TranType, d.DR AS Debit, d.CR AS Credit
FROM dbo.Transactions t
INNER JOIN dbo.TransactionDetails d ON d.TransDetID = (SELECT MIN(d1.TransDetID) FROM dbo.TransactionDetails d1 WHERE d1.TransID = t.TransID)
INNER JOIN dbo.Ledgers l ON l.LedgerID = d.LedgerID;

-- Vouchers of one ledger (LedgerID): Particulars is the other ledger of the voucher.
CREATE VIEW dbo.LedgerVouchers AS
SELECT t.TransID, t.TransDate,
       COALESCE((SELECT MIN(l2.LedgerName) FROM dbo.TransactionDetails d2
                 INNER JOIN dbo.Ledgers l2 ON l2.LedgerID = d2.LedgerID
                 WHERE d2.TransID = d.TransID AND d2.LedgerID <> d.LedgerID), l.LedgerName) AS LedgerName,
       t.VouType, d.DR AS Debit, d.CR AS Credit, t.DocNo,
       CASE SUBSTRING(t.TransDate, 6, 2) WHEN '01' THEN 'January' WHEN '02' THEN 'February' WHEN '03' THEN 'March'
            WHEN '04' THEN 'April' WHEN '05' THEN 'May' WHEN '06' THEN 'June' WHEN '07' THEN 'July' WHEN '08' THEN 'August'
            WHEN '09' THEN 'September' WHEN '10' THEN 'October' WHEN '11' THEN 'November' ELSE 'December' END AS MonthN,
       CAST(SUBSTRING(t.TransDate, 1, 4) AS int) AS Year,
       d.LedgerID
FROM dbo.Transactions t
INNER JOIN dbo.TransactionDetails d ON d.TransID = t.TransID
INNER JOIN dbo.Ledgers l ON l.LedgerID = d.LedgerID;

-- Month by month totals of each ledger: OBal is the balance before the month, CBal after it.
CREATE VIEW dbo.LedgerMonths AS
SELECT d.LedgerID, SUBSTRING(t.TransDate, 1, 7) AS Ym, SUM(d.DR) AS DR, SUM(d.CR) AS CR, MIN(t.TransDate) AS Date
FROM dbo.TransactionDetails d
INNER JOIN dbo.Transactions t ON t.TransID = d.TransID
GROUP BY d.LedgerID, SUBSTRING(t.TransDate, 1, 7);

CREATE VIEW dbo.Balance AS
SELECT m.LedgerID, l.LedgerName, CAST(m.DR AS float) AS DR, CAST(m.CR AS float) AS CR,
       CAST(m.DR - m.CR AS float) AS VAL,
       CAST(COALESCE((SELECT SUM(e.DR - e.CR) FROM dbo.LedgerMonths e WHERE e.LedgerID = m.LedgerID AND e.Ym < m.Ym), 0) AS float) AS OBal,
       m.Date,
       CAST(SUBSTRING(m.Ym, 6, 2) AS int) AS Mn,
       CAST(COALESCE((SELECT SUM(e.DR - e.CR) FROM dbo.LedgerMonths e WHERE e.LedgerID = m.LedgerID AND e.Ym <= m.Ym), 0) AS float) AS CBal,
       CASE SUBSTRING(m.Ym, 6, 2) WHEN '01' THEN 'January' WHEN '02' THEN 'February' WHEN '03' THEN 'March'
            WHEN '04' THEN 'April' WHEN '05' THEN 'May' WHEN '06' THEN 'June' WHEN '07' THEN 'July' WHEN '08' THEN 'August'
            WHEN '09' THEN 'September' WHEN '10' THEN 'October' WHEN '11' THEN 'November' ELSE 'December' END AS Month,
       CAST(SUBSTRING(m.Ym, 1, 4) AS int) AS Year
FROM dbo.LedgerMonths m
INNER JOIN dbo.Ledgers l ON l.LedgerID = m.LedgerID;

-- Trial balance: each group with the closing balance of all ledgers in it and in its sub-groups
-- (Parent is GroupUnder, 0 for a primary group), and each ledger (Parent is its group).
CREATE VIEW dbo.TrialBalance AS
SELECT g.LedGroupID AS ID, g.GroupName AS Particular, g.GroupUnder AS Parent,
       CAST(CASE WHEN SUM(d.DR) > SUM(d.CR) THEN SUM(d.DR) - SUM(d.CR) ELSE 0 END AS float) AS Debit,
       CAST(CASE WHEN SUM(d.CR) > SUM(d.DR) THEN SUM(d.CR) - SUM(d.DR) ELSE 0 END AS float) AS Credit,
       n.NatureName AS Nature
FROM dbo.LedgerGroups g
INNER JOIN dbo.AccNature n ON n.NatureID = g.NatureID
INNER JOIN dbo.LedgerGroups lg ON lg.LedGroupID = g.LedGroupID OR lg.GroupUnder = g.LedGroupID OR lg.PriGroupID = g.LedGroupID
INNER JOIN dbo.Ledgers l ON l.LedGroupID = lg.LedGroupID
INNER JOIN dbo.TransactionDetails d ON d.LedgerID = l.LedgerID
GROUP BY g.LedGroupID, g.GroupName, g.GroupUnder, n.NatureName;

CREATE VIEW dbo.LedHistory AS
SELECT l.LedgerID AS ID, l.LedgerName AS Particular, l.LedGroupID AS Parent,
       CAST(CASE WHEN b.DR > b.CR THEN b.DR - b.CR ELSE 0 END AS float) AS Debit,
       CAST(CASE WHEN b.CR > b.DR THEN b.CR - b.DR ELSE 0 END AS float) AS Credit,
       n.NatureName AS Nature
FROM dbo.Ledgers l
INNER JOIN dbo.LedgerBalance b ON b.LedgerID = l.LedgerID
LEFT JOIN dbo.LedgerGroups g ON g.LedGroupID = l.LedGroupID
LEFT JOIN dbo.AccNature n ON n.NatureID = g.NatureID;

-- Primary groups with the totals of every ledger under them, for the balance sheet and the
-- profit and loss account.
CREATE VIEW dbo.PrimaryGroupTotals AS
SELECT g.LedGroupID, g.GroupName, g.NatureID, g.GroupLevel,
       CAST(COALESCE((SELECT SUM(d.DR) FROM dbo.TransactionDetails d
                      INNER JOIN dbo.Ledgers l ON l.LedgerID = d.LedgerID
                      INNER JOIN dbo.LedgerGroups lg ON lg.LedGroupID = l.LedGroupID
                      WHERE lg.PriGroupID = g.LedGroupID), 0) AS float) AS Debit,
       CAST(COALESCE((SELECT SUM(d.CR) FROM dbo.TransactionDetails d
                      INNER JOIN dbo.Ledgers l ON l.LedgerID = d.LedgerID
                      INNER JOIN dbo.LedgerGroups lg ON lg.LedGroupID = l.LedGroupID
                      WHERE lg.PriGroupID = g.LedGroupID), 0) AS float) AS Credit
FROM dbo.LedgerGroups g
WHERE g.GroupUnder = 0;

CREATE VIEW dbo.BalsheetAsset AS
SELECT LedGroupID, GroupName, Credit, Debit, NatureID, GroupLevel, CAST(Debit - Credit AS float) AS TA
FROM dbo.PrimaryGroupTotals
WHERE NatureID = 1;

CREATE VIEW dbo.BalsheetLiability AS
SELECT LedGroupID, GroupName, Credit, Debit, NatureID, GroupLevel, CAST(Credit - Debit AS float) AS TotalLib
FROM dbo.PrimaryGroupTotals
WHERE NatureID = 2;

CREATE VIEW dbo.PLIncome AS
SELECT LedGroupID, GroupName, Credit, Debit, NatureID, CAST(Credit - Debit AS float) AS ETotalIncome
FROM dbo.PrimaryGroupTotals
WHERE NatureID = 3;

CREATE VIEW dbo.PLExpenses AS
SELECT LedGroupID, GroupName, Credit, Debit, NatureID, CAST(Debit - Credit AS float) AS ETExpense
FROM dbo.PrimaryGroupTotals
WHERE NatureID = 4;

-- Bank book: ledgers of the groups Bank Accounts (1) and Cash-in-hand (5).
CREATE VIEW dbo.BanBookBankAccs AS
SELECT l.LedgerID, l.LedgerName, l.LedGroupID,
       CAST(COALESCE(b.DR, 0) AS float) AS Expr1, CAST(COALESCE(b.CR, 0) AS float) AS Expr2,
       CAST(COALESCE(b.DR, 0) - COALESCE(b.CR, 0) AS float) AS BTot
FROM dbo.Ledgers l
LEFT JOIN dbo.LedgerBalance b ON b.LedgerID = l.LedgerID
WHERE l.LedGroupID = 1;

CREATE VIEW dbo.BbookCashinHandledgers AS
SELECT l.LedgerID, l.LedgerName, l.LedGroupID,
       CAST(COALESCE(b.DR, 0) AS float) AS Expr1, CAST(COALESCE(b.CR, 0) AS float) AS Expr2,
       CAST(COALESCE(b.DR, 0) - COALESCE(b.CR, 0) AS float) AS Cashvw
FROM dbo.Ledgers l
LEFT JOIN dbo.LedgerBalance b ON b.LedgerID = l.LedgerID
WHERE l.LedGroupID = 5;

-- Rows the program needs before anyone types anything.

-- Settings row 1: the defaults of new addresses (Country is an index into the forms' country
-- lists, 99 = India).
INSERT INTO dbo.SettingA (City, State, Zip, Country) VALUES ('Mumbai', 'Maharashtra', '400001', 99);

-- Clinic details row 1, edited in ClinicInformation.
INSERT INTO dbo.ClinicInformtion (ClinicName, Address, City, State, Country, Pin, Phone, BooksBeginning)
VALUES ('Clinic', 'Address', 'Mumbai', 'Maharashtra', 'India', '400001', '0', '2024-04-01 00:00:00');

-- The local key row that registration writes the machine key into. It is empty until then and
-- nothing checks it.
INSERT INTO dbo.[Key] (Pass) VALUES ('');

-- User 1 is the administrator (MDIParent1 shows the admin menus to UserID 1), password admin as
-- ClsFunctions.HashPassword keeps it. Status 0 = Active.
INSERT INTO dbo.Users (UserName, Pass, Status) VALUES ('Admin', '/GpXZiW5Imp4sDZgozSBb+3g5Wqnkmneq53RM2Sr6zY=', 0);

-- The screens that rights are given for, in the order MDIParent1 reads them by position
-- (UserPermissions rows 0 to 13; nothing reads row 12). New users copy these rows.
INSERT INTO dbo.UserForms (Form, AddData, ModifyData, DeleteData) VALUES ('Patient Registration', 1, 1, 1);
INSERT INTO dbo.UserForms (Form, AddData, ModifyData, DeleteData) VALUES ('Address Book', 1, 1, 1);
INSERT INTO dbo.UserForms (Form, AddData, ModifyData, DeleteData) VALUES ('Employees', 1, 1, 1);
INSERT INTO dbo.UserForms (Form, AddData, ModifyData, DeleteData) VALUES ('Doctor Registration', 1, 1, 1);
INSERT INTO dbo.UserForms (Form, AddData, ModifyData, DeleteData) VALUES ('Enquiry', 1, 1, 1);
INSERT INTO dbo.UserForms (Form, AddData, ModifyData, DeleteData) VALUES ('Appointment', 1, 1, 1);
INSERT INTO dbo.UserForms (Form, AddData, ModifyData, DeleteData) VALUES ('Examination, Lab and Drugs', 1, 1, 1);
INSERT INTO dbo.UserForms (Form, AddData, ModifyData, DeleteData) VALUES ('Certificates', 1, 1, 1);
INSERT INTO dbo.UserForms (Form, AddData, ModifyData, DeleteData) VALUES ('Case Paper', 1, 1, 1);
INSERT INTO dbo.UserForms (Form, AddData, ModifyData, DeleteData) VALUES ('OPD Management', 1, 1, 1);
INSERT INTO dbo.UserForms (Form, AddData, ModifyData, DeleteData) VALUES ('Admit Treatment Details', 1, 1, 1);
INSERT INTO dbo.UserForms (Form, AddData, ModifyData, DeleteData) VALUES ('Discharge', 1, 1, 1);
INSERT INTO dbo.UserForms (Form, AddData, ModifyData, DeleteData) VALUES ('Accounts', 1, 1, 1);
INSERT INTO dbo.UserForms (Form, AddData, ModifyData, DeleteData) VALUES ('Medical Record', 1, 1, 1);

INSERT INTO dbo.UserPermissions (UserID, Form, AddData, ModifyData, DeleteData) VALUES (1, 'Patient Registration', 1, 1, 1);
INSERT INTO dbo.UserPermissions (UserID, Form, AddData, ModifyData, DeleteData) VALUES (1, 'Address Book', 1, 1, 1);
INSERT INTO dbo.UserPermissions (UserID, Form, AddData, ModifyData, DeleteData) VALUES (1, 'Employees', 1, 1, 1);
INSERT INTO dbo.UserPermissions (UserID, Form, AddData, ModifyData, DeleteData) VALUES (1, 'Doctor Registration', 1, 1, 1);
INSERT INTO dbo.UserPermissions (UserID, Form, AddData, ModifyData, DeleteData) VALUES (1, 'Enquiry', 1, 1, 1);
INSERT INTO dbo.UserPermissions (UserID, Form, AddData, ModifyData, DeleteData) VALUES (1, 'Appointment', 1, 1, 1);
INSERT INTO dbo.UserPermissions (UserID, Form, AddData, ModifyData, DeleteData) VALUES (1, 'Examination, Lab and Drugs', 1, 1, 1);
INSERT INTO dbo.UserPermissions (UserID, Form, AddData, ModifyData, DeleteData) VALUES (1, 'Certificates', 1, 1, 1);
INSERT INTO dbo.UserPermissions (UserID, Form, AddData, ModifyData, DeleteData) VALUES (1, 'Case Paper', 1, 1, 1);
INSERT INTO dbo.UserPermissions (UserID, Form, AddData, ModifyData, DeleteData) VALUES (1, 'OPD Management', 1, 1, 1);
INSERT INTO dbo.UserPermissions (UserID, Form, AddData, ModifyData, DeleteData) VALUES (1, 'Admit Treatment Details', 1, 1, 1);
INSERT INTO dbo.UserPermissions (UserID, Form, AddData, ModifyData, DeleteData) VALUES (1, 'Discharge', 1, 1, 1);
INSERT INTO dbo.UserPermissions (UserID, Form, AddData, ModifyData, DeleteData) VALUES (1, 'Accounts', 1, 1, 1);
INSERT INTO dbo.UserPermissions (UserID, Form, AddData, ModifyData, DeleteData) VALUES (1, 'Medical Record', 1, 1, 1);

-- Document numbers (DocHandler): the next number of each code.
INSERT INTO dbo.IDGenerator (DocID, DocName, NextNo) VALUES (5, 'OPD Bill', 1);
INSERT INTO dbo.IDGenerator (DocID, DocName, NextNo) VALUES (6, 'IPD Bill', 1);
INSERT INTO dbo.IDGenerator (DocID, DocName, NextNo) VALUES (8, 'Contra', 1);
INSERT INTO dbo.IDGenerator (DocID, DocName, NextNo) VALUES (9, 'Payment', 1);
INSERT INTO dbo.IDGenerator (DocID, DocName, NextNo) VALUES (10, 'Receipt', 1);
INSERT INTO dbo.IDGenerator (DocID, DocName, NextNo) VALUES (11, 'Journal', 1);
INSERT INTO dbo.IDGenerator (DocID, DocName, NextNo) VALUES (12, 'Credit Note', 1);
INSERT INTO dbo.IDGenerator (DocID, DocName, NextNo) VALUES (13, 'Debit Note', 1);
INSERT INTO dbo.IDGenerator (DocID, DocName, NextNo) VALUES (17, 'Ledger Group', 1);
INSERT INTO dbo.IDGenerator (DocID, DocName, NextNo) VALUES (18, 'Ledger', 1);
INSERT INTO dbo.IDGenerator (DocID, DocName, NextNo) VALUES (19, 'Patient', 1);
INSERT INTO dbo.IDGenerator (DocID, DocName, NextNo) VALUES (20, 'Doctor', 1);
INSERT INTO dbo.IDGenerator (DocID, DocName, NextNo) VALUES (21, 'Employee', 1);

-- The OPD bill's particular: Invoice reads row 0 of this list (amount, tax %, discount %).
INSERT INTO dbo.InvOPDParticular (Sr, Particular, Amount, Tax, Discount) VALUES (1, 'Consultation Charges', 0, 0, 0);

-- Account natures, in the order of the account trees (NatureID = tree tag).
INSERT INTO dbo.AccNature (NatureID, NatureName) VALUES (1, 'Assets');
INSERT INTO dbo.AccNature (NatureID, NatureName) VALUES (2, 'Liabilities');
INSERT INTO dbo.AccNature (NatureID, NatureName) VALUES (3, 'Income');
INSERT INTO dbo.AccNature (NatureID, NatureName) VALUES (4, 'Expenses');

-- The predefined ledger groups, LedGroupID 1 to 28 in this order. The forms use these IDs:
-- 1 Bank Accounts and 5 Cash-in-hand (Contra, Receipt, Payment...), 25 Sundry Creditors (doctors
-- and employees), 26 Sundry Debtors (patients), and the primary groups of the account trees
-- (GroupUnder 0, each its own PriGroupID) under the nature the trees show them in.
-- Their DocNo stays empty: generator 17 numbers the groups that users add.
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Bank Accounts', 6, 6, 2, 1, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Bank OD A/c', 17, 17, 2, 2, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Branch / Divisions', 0, 3, 1, 2, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Capital Account', 0, 4, 1, 2, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Cash-in-hand', 6, 6, 2, 1, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Current Assets', 0, 6, 1, 1, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Current Liabilities', 0, 7, 1, 2, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Deposits (Asset)', 6, 6, 2, 1, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Direct Expenses', 0, 9, 1, 4, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Direct Incomes', 0, 10, 1, 3, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Duties & Taxes', 7, 7, 2, 2, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Fixed Assets', 0, 12, 1, 1, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Indirect Expenses', 0, 13, 1, 4, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Indirect Incomes', 0, 14, 1, 3, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Investments', 0, 15, 1, 1, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Loans & Advances (Asset)', 6, 6, 2, 1, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Loans (Liability)', 0, 17, 1, 2, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Misc. Expenses (ASSET)', 0, 18, 1, 2, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Provisions', 7, 7, 2, 2, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Purchase Accounts', 0, 20, 1, 4, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Reserves & Surplus', 4, 4, 2, 2, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Sales Accounts', 0, 22, 1, 3, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Secured Loans', 17, 17, 2, 2, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Stock-in-hand', 6, 6, 2, 1, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Sundry Creditors', 7, 7, 2, 2, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Sundry Debtors', 6, 6, 2, 1, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Suspense A/c', 0, 27, 1, 2, '', 'Y');
INSERT INTO dbo.LedgerGroups (GroupName, GroupUnder, PriGroupID, GroupLevel, NatureID, Remarks, PreDefined) VALUES ('Unsecured Loans', 17, 17, 2, 2, '', 'Y');

-- The predefined ledgers, LedgerID 1 to 4: the two sales registers that the bills credit
-- (income groups, NatureID 3), Cash (3), which receipts debit (OPDCrdr, AdmitCrdr), and a bank
-- account (4): the cash and bank book sums the ledgers of groups 5 and 1 and needs one of each.
INSERT INTO dbo.Ledgers (EnrollmentDate, LedType, LedgerName, LedGroupID, Remarks, Name, PreDefined) VALUES ('2024-04-01 00:00:00', '', 'OPD Charges', 22, '', 'OPD Charges', 'Y');
INSERT INTO dbo.Ledgers (EnrollmentDate, LedType, LedgerName, LedGroupID, Remarks, Name, PreDefined) VALUES ('2024-04-01 00:00:00', '', 'IPD Charges', 22, '', 'IPD Charges', 'Y');
INSERT INTO dbo.Ledgers (EnrollmentDate, LedType, LedgerName, LedGroupID, Remarks, Name, PreDefined) VALUES ('2024-04-01 00:00:00', '', 'Cash', 5, '', 'Cash', 'Y');
INSERT INTO dbo.Ledgers (EnrollmentDate, LedType, LedgerName, LedGroupID, Remarks, Name, PreDefined) VALUES ('2024-04-01 00:00:00', '', 'Bank Account', 1, '', 'Bank Account', 'Y');
