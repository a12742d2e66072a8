-- The report database template AAPR.mdb. The build makes it beside the exe with
-- `sqlite3 AAPR.mdb < AAPR.sql`; the export copies it to C:\ExportData\AAPR\<year>AAPR<emis>.mdb.
-- Every tbl_ and lst_ table and column the program reads or writes, and the lookup rows its
-- screens list and its reports join.
-- Types: yes/no BOOLEAN holding -1 (true) or 0 (false); whole numbers INTEGER; decimals DOUBLE;
-- text TEXT. Columns that the code reads without a null check before anything has written them
-- default to 0, as Access's number and yes/no fields do.

CREATE TABLE tbl_GeneralInfo (
    NatEmis TEXT NOT NULL,
    DataYear INTEGER NOT NULL,
    ProvinceCd INTEGER,
    SchoolName TEXT,
    SAPOVillage TEXT,
    PostalBox TEXT,
    PrivateBag TEXT,
    PostOffice TEXT,
    PostCode TEXT,
    Building TEXT,
    StreetAddress TEXT,
    Town TEXT,
    PhysicalCode TEXT,
    Email TEXT,
    EducReg TEXT,
    EducDist TEXT,
    EducCirc TEXT,
    LevelCD INTEGER,
    Municipality TEXT,
    CircuitManager TEXT,
    SectionCD TEXT,
    GPS TEXT,
    Quintile TEXT,
    LOLT TEXT,
    LocationCD INTEGER DEFAULT 0,
    Fees BOOLEAN DEFAULT 0,
    PRIMARY KEY (NatEmis, DataYear)
);

CREATE TABLE tbl_Foreword (
    NatEmis TEXT,
    DataYear INTEGER,
    Introduction TEXT,
    Progress TEXT,
    Outlook TEXT
);

CREATE TABLE tbl_Enrolment (
    NatEmis TEXT,
    DataYear INTEGER,
    TotalEnrolment INTEGER,
    FEnrolment INTEGER,
    MEnrolment INTEGER,
    OEnrolment INTEGER,
    NutrionalProgramNr INTEGER,
    TransportNr INTEGER,
    FeeExemptNr INTEGER
);

CREATE TABLE tbl_Discipline (
    NatEmis TEXT,
    DataYear INTEGER,
    IncidentsNr INTEGER,
    ActionsNr INTEGER,
    HearingsNr INTEGER,
    SuspensionsNr INTEGER,
    ExpulsionsRecNr INTEGER,
    ExpulsionsConNr INTEGER
);

-- Each answer is the 1-based position of the chosen radio button in its group.
CREATE TABLE tbl_Social_ParentContext (
    NatEmis TEXT,
    DataYear INTEGER,
    CommunityInterest INTEGER,
    EmploymentProfile INTEGER,
    MortalityRate INTEGER,
    Homework INTEGER,
    GeneralMeetings INTEGER,
    SubjectMeetings INTEGER,
    ParentDays INTEGER
);

CREATE TABLE tbl_ExtraMural (
    NatEmis TEXT,
    DataYear INTEGER,
    ActivityCD INTEGER,
    ParticipationCD INTEGER
);

-- StaffTypeCD 1 educators, 2 other staff; EmploymentCD 1 paid by the state, 2 by the SGB;
-- NumberTypeCD 1 expected, 2 actual.
-- NumberTypeCD is text: the export's staff composition looks its rows up (DoUpdate) with
-- NumberTypeCD '2|', which a number column refuses with "Data type mismatch", ending the export.
CREATE TABLE tbl_StaffComposition (
    NatEmis TEXT,
    DataYear INTEGER,
    StaffTypeCD INTEGER,
    EmploymentCD INTEGER,
    NumberTypeCD TEXT,
    Nr INTEGER
);

CREATE TABLE tbl_StaffUtilization (
    NatEmis TEXT,
    DataYear INTEGER,
    QualifiedTeachers INTEGER,
    NotQualifiedTeachers INTEGER,
    TeachersTeachingQualified INTEGER,
    TeachersTeachingNotQualified INTEGER
);

CREATE TABLE tbl_EducatorSubjectQualification (
    NatEmis TEXT,
    DataYear INTEGER,
    EDID INTEGER,
    TeacherName TEXT,
    SubjectCD TEXT,
    Qualified BOOLEAN,
    Duration INTEGER
);

CREATE TABLE tbl_EducatorWorkshops (
    NatEmis TEXT,
    DataYear INTEGER,
    Workshop TEXT,
    NrAttended INTEGER,
    TrainingQualityCD INTEGER,
    Provider TEXT
);

CREATE TABLE tbl_Development (
    NatEmis TEXT,
    DataYear INTEGER,
    NrInvolved INTEGER
);

CREATE TABLE tbl_EducatorFormalQualification (
    NatEmis TEXT,
    DataYear INTEGER,
    FormalQualification TEXT,
    NrAttained INTEGER
);
-- One row a qualification: a second row of the same qualification is refused with Jet's
-- "duplicate values in the index" (fMain SaveEducatorFormal).
CREATE UNIQUE INDEX ix_EducatorFormalQualification
    ON tbl_EducatorFormalQualification (NatEmis, DataYear, FormalQualification);

CREATE TABLE tbl_StaffAttendance (
    NatEmis TEXT,
    DataYear INTEGER,
    EducatorAttendance DOUBLE,
    StaffAttendance DOUBLE,
    EducatorTurnoverReason TEXT,
    StaffTurnoverReason TEXT
);

CREATE TABLE tbl_ManagementOfAttendance (
    NatEmis TEXT,
    DataYear INTEGER,
    Answer TEXT
);

CREATE TABLE tbl_LearnerAttendance (
    NatEmis TEXT,
    DataYear INTEGER,
    GradeID INTEGER,
    Term INTEGER,
    Attendance DOUBLE
);

CREATE TABLE tbl_LearnerPerformance (
    NatEmis TEXT,
    DataYear INTEGER,
    Grade INTEGER,
    Learners INTEGER,
    No_Passed INTEGER,
    No_Failed INTEGER,
    PassPercentage DOUBLE
);

-- Grades 3, 6 and 9; CategorySubjectID from lst_PerformanceCategory (1 Mathematics,
-- 2 Home Language). LearnersAbove and LearnersBelow are whole percentages.
CREATE TABLE tbl_AcademicPerformance (
    NatEmis TEXT,
    DataYear INTEGER,
    GradeID INTEGER,
    CategorySubjectID INTEGER,
    Target INTEGER DEFAULT 0,
    Score DOUBLE,
    LearnersAbove INTEGER,
    LearnersBelow INTEGER
);

CREATE TABLE tbl_GoodSubjects (
    NatEmis TEXT,
    DataYear INTEGER,
    GradeID INTEGER,
    SubjectCode TEXT,
    Reason TEXT
);

CREATE TABLE tbl_BadSubjects (
    NatEmis TEXT,
    DataYear INTEGER,
    GradeID INTEGER,
    SubjectCode TEXT,
    Challenges TEXT,
    Reasons TEXT,
    Resources TEXT,
    Utilization TEXT
);

-- The subject's grade comes from lst_Subjects.Grade.
CREATE TABLE tbl_SubjectAchievements (
    NatEmis TEXT,
    DataYear INTEGER,
    SubjectCode TEXT,
    Target DOUBLE DEFAULT 0,
    Performance DOUBLE,
    c0_30 INTEGER,
    c30_40 INTEGER,
    c40_50 INTEGER,
    c50_60 INTEGER,
    c60_70 INTEGER,
    c70_80 INTEGER,
    c80_90 INTEGER,
    c90_100 INTEGER
);

CREATE TABLE tbl_SubjectsOffered (
    NatEmis TEXT,
    DataYear INTEGER,
    SubjectCode TEXT
);
-- The export passes over a subject already listed by catching "duplicate values in the index".
CREATE UNIQUE INDEX ix_SubjectsOffered ON tbl_SubjectsOffered (NatEmis, DataYear, SubjectCode);

CREATE TABLE tbl_TextbookShortages (
    NatEmis TEXT,
    DataYear INTEGER,
    GradeID INTEGER,
    SubjectCode TEXT,
    NrBooks INTEGER
);

-- QualificationCD 1 to 3; CategorySubjectID 3 promoted or 4 progressed learners.
CREATE TABLE tbl_Gr12LearnerAchievements (
    NatEmis TEXT,
    DataYear INTEGER,
    QualificationCD INTEGER,
    CategorySubjectID INTEGER,
    Target INTEGER,
    Score INTEGER,
    NrLearners INTEGER
);

CREATE TABLE tbl_Gr12Achievement (
    NatEmis TEXT,
    DataYear INTEGER,
    SubjectCode TEXT
);
CREATE UNIQUE INDEX ix_Gr12Achievement ON tbl_Gr12Achievement (NatEmis, DataYear, SubjectCode);

CREATE TABLE tbl_Resources (
    NatEmis TEXT,
    DataYear INTEGER,
    LearnerTextbook BOOLEAN,
    TextbookPolicy BOOLEAN,
    TextbookSystem BOOLEAN,
    NrRetrieved INTEGER,
    LearnerFurniture BOOLEAN,
    RepairSystem BOOLEAN,
    BrokenChairs INTEGER,
    BrokenTables INTEGER,
    BrokenDesks INTEGER,
    ShortageChairs INTEGER,
    ShortageTables INTEGER,
    ShortageDesks INTEGER
);

CREATE TABLE tbl_ICT (
    NatEmis TEXT,
    DataYear INTEGER,
    ICTSupportLT BOOLEAN,
    Laboratories BOOLEAN,
    ClassroomPC BOOLEAN,
    LibraryPC BOOLEAN,
    OfficePC BOOLEAN,
    ManagementPC BOOLEAN,
    TeacherPC BOOLEAN
);

-- Lookups.

-- One code a subject and grade, the same codes as the SA-SAMS Subjects.Code.
CREATE TABLE lst_Subjects (
    SubjectCD TEXT,
    SubjectName TEXT,
    Grade INTEGER
);
INSERT INTO lst_Subjects (SubjectCD, SubjectName, Grade) VALUES
    ('MAT03', 'Mathematics', 3),
    ('ENGHL03', 'English Home Language', 3),
    ('LSK03', 'Life Skills', 3),
    ('MAT06', 'Mathematics', 6),
    ('ENGHL06', 'English Home Language', 6),
    ('NST06', 'Natural Sciences and Technology', 6),
    ('MAT09', 'Mathematics', 9),
    ('ENGHL09', 'English Home Language', 9),
    ('NSC09', 'Natural Sciences', 9),
    ('MAT10', 'Mathematics', 10),
    ('ENGHL10', 'English Home Language', 10),
    ('MAT12', 'Mathematics', 12),
    ('ENGHL12', 'English Home Language', 12),
    ('PHS12', 'Physical Sciences', 12),
    ('LO12', 'Life Orientation', 12),
    ('AFRFAL12', 'Afrikaans First Additional Language', 12);

-- The codes are the SA-SAMS ExtraMurals.ExID values.
CREATE TABLE lst_ExtraMural (
    ActivityCD INTEGER,
    Activity TEXT
);
INSERT INTO lst_ExtraMural (ActivityCD, Activity) VALUES
    (1, 'Soccer'),
    (2, 'Netball'),
    (3, 'Athletics'),
    (4, 'Choir'),
    (5, 'Chess'),
    (6, 'Debating'),
    (7, 'Cricket'),
    (8, 'Rugby'),
    (9, 'Drama'),
    (10, 'Traditional Dance');

CREATE TABLE lst_Participation (
    LevelCD INTEGER,
    Level TEXT
);
INSERT INTO lst_Participation (LevelCD, Level) VALUES
    (1, 'Low'),
    (2, 'Moderate'),
    (3, 'High');

CREATE TABLE lst_TrainingQuality (
    TrainingQualityCD INTEGER,
    Quality TEXT
);
INSERT INTO lst_TrainingQuality (TrainingQualityCD, Quality) VALUES
    (1, 'Poor'),
    (2, 'Good'),
    (3, 'Excellent');

-- 1 and 2 for the grade 3, 6 and 9 subjects (tbl_AcademicPerformance), 3 and 4 for grade 12
-- (tbl_Gr12LearnerAchievements).
CREATE TABLE lst_PerformanceCategory (
    CategorySubjectID INTEGER,
    CategorySubject TEXT
);
INSERT INTO lst_PerformanceCategory (CategorySubjectID, CategorySubject) VALUES
    (1, 'Mathematics'),
    (2, 'Home Language'),
    (3, 'Promoted Learners'),
    (4, 'Progressed Learners');

-- The department's figures for a school, looked up by the number EMIS. Empty here: a school
-- that it does not list exports these fields empty.
CREATE TABLE lst_Dictionary (
    EMIS INTEGER,
    Municipality TEXT,
    SMG TEXT,
    Section TEXT,
    GPS TEXT,
    Quintile INTEGER
);
