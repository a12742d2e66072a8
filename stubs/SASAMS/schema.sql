-- Stand-in for the SA-SAMS database (an Access database of the school-administration program),
-- which the export (src/fExportScreen.vb) reads. Only the tables and columns that the export SQL
-- names. Types: yes/no BOOLEAN holding -1 (true) or 0 (false); whole numbers INTEGER; decimals
-- DOUBLE; text TEXT; dates DATETIME holding 'YYYY-MM-DD HH:MM:SS'.

-- The school. ProvincialDep is a province's name; PostalAddressType is Village, Box, PBag or
-- Building, and says which address field PostAddress1 fills; SchoolLevel 1 pre-primary,
-- 2 primary, 3 secondary, 4 intermediate, 5 combined.
CREATE TABLE General_Info (
    EmisCode TEXT,
    SchoolName TEXT,
    ProvincialDep TEXT,
    PostalAddressType TEXT,
    PostAddress1 TEXT,
    PostAddress3 TEXT,
    PostCode TEXT,
    Address1 TEXT,
    Address3 TEXT,
    AddressCode TEXT,
    EMail TEXT,
    Region TEXT,
    District TEXT,
    Circuit TEXT,
    SchoolLevel INTEGER
);

-- One row a grade (ID 1 to 12); SchoolGrade is 'Yes' when the school has that grade, 'No' when not.
CREATE TABLE SchoolGrades (
    ID INTEGER,
    SchoolGrade TEXT
);

-- A subject of one grade.
CREATE TABLE Subjects (
    Id INTEGER,
    Code TEXT,
    Name TEXT,
    SubjectGrade INTEGER
);

-- A report (CycleId) of a year; FinalPromotion marks the year-end one.
CREATE TABLE ReportCycles (
    CycleId INTEGER,
    Datayear INTEGER,
    Term INTEGER,
    FinalPromotion BOOLEAN
);

-- A learner's mark (a percentage, -1 when absent) and rating code (OBEKey, 1 to 7) in a subject
-- on a report.
CREATE TABLE ReportMarks (
    LearnerID INTEGER,
    SubjectId INTEGER,
    ReportId INTEGER,
    Datayear INTEGER,
    Mark INTEGER,
    OBEKey INTEGER
);

CREATE TABLE SchoolTerms (
    CurrentYear INTEGER,
    Term INTEGER,
    StartDate DATETIME,
    EndDate DATETIME
);

-- Learners' attendance, a row a grade and week (WeekId is the week's first day).
CREATE TABLE AbsenteeStatistics (
    WeekId DATETIME,
    Grade INTEGER,
    TotalAttended INTEGER,
    PossAttended INTEGER
);

-- Staff attendance, a row a category ('E' educators, others staff) and week.
CREATE TABLE StaffAbsenteeStatistics (
    WeekId DATETIME,
    Category TEXT,
    TotalAttended INTEGER,
    PossAttended INTEGER
);

-- A course one staff member attended.
CREATE TABLE TrainingAttended (
    Course TEXT,
    Provider TEXT,
    Fromdate DATETIME,
    Staffcategory TEXT
);

-- Status 'C' for current staff. Qualification starts with its REQV level: 'REQV 14 ...',
-- characters 6-7 being the level.
CREATE TABLE Educators (
    EdID INTEGER,
    Initials TEXT,
    SName TEXT,
    Qualification TEXT,
    Status TEXT,
    Remuneration TEXT
);

CREATE TABLE StaffMembers (
    Status TEXT,
    Remuneration TEXT
);

-- The subjects an educator is trained to teach.
CREATE TABLE SubjectSpecialisation (
    EducatorId INTEGER,
    SubjectId INTEGER
);

-- The subjects an educator teaches in a year.
CREATE TABLE EducatorSubjectsTaught (
    EducatorId INTEGER,
    SubjectId INTEGER,
    DataYear INTEGER
);

CREATE TABLE ExtraMurals (
    ExID INTEGER,
    ExName TEXT
);

CREATE TABLE ExtraMuralsLearners (
    ExID INTEGER,
    LearnerID INTEGER,
    DataYear INTEGER
);

-- Status 'C' for current learners. DeceasedParent 3, PSNP 1 and Transport 9 are the codes the
-- enrolment counts.
CREATE TABLE Learner_Info (
    ID INTEGER,
    Gender TEXT,
    Grade INTEGER,
    Status TEXT,
    ReportLanguage INTEGER,
    DeceasedParent INTEGER,
    PSNP INTEGER,
    Transport INTEGER
);

-- The years a learner was enrolled.
CREATE TABLE LearnerProgression (
    LearnerID INTEGER,
    AcademicYear INTEGER
);

-- Year-end promotion counts of a grade (or a class of it).
CREATE TABLE Promotions (
    YearPromoted INTEGER,
    Grade INTEGER,
    Passed INTEGER,
    Repeats INTEGER,
    NotPromoted INTEGER
);

CREATE TABLE ReportLanguages (
    ID INTEGER,
    Name TEXT
);

-- Type 'Demerit' or 'Merit'; Option is the action taken, null when none.
CREATE TABLE DisciplinaryRecords (
    Type TEXT,
    Datayear INTEGER,
    Option TEXT
);
