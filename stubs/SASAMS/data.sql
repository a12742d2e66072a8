-- Stand-in data for the SA-SAMS database: one made-up school, EMIS 700400123, for the survey
-- year 2026 and the three years before it. Subject codes are those of src/AAPR.sql's
-- lst_Subjects, extra-mural codes those of its lst_ExtraMural. Rows marked "not counted" lie
-- outside what the export selects (another year, another category, a former learner or
-- educator), so that the export's filters show.

INSERT INTO General_Info (EmisCode, SchoolName, ProvincialDep, PostalAddressType, PostAddress1,
    PostAddress3, PostCode, Address1, Address3, AddressCode, EMail, Region, District, Circuit,
    SchoolLevel)
VALUES ('700400123', 'Sample Combined School', 'Limpopo', 'Box', 'PO Box 123',
    'Polokwane', '0700', '12 Main Road', 'Polokwane', '0699', 'office@sample-school.example',
    'Region 1', 'District 2', 'Circuit 3', 5);

INSERT INTO SchoolGrades (ID, SchoolGrade) VALUES
    (1, 'Yes'), (2, 'Yes'), (3, 'Yes'), (4, 'Yes'), (5, 'Yes'), (6, 'Yes'),
    (7, 'Yes'), (8, 'Yes'), (9, 'Yes'), (10, 'Yes'), (11, 'Yes'), (12, 'Yes');

INSERT INTO ReportLanguages (ID, Name) VALUES
    (1, 'English'), (2, 'Afrikaans'), (3, 'Sepedi');

-- Learners 1-20 are current (grades 3, 6, 9, 10 and 12); learner 21 left after 2025.
INSERT INTO Learner_Info (ID, Gender, Grade, Status, ReportLanguage, DeceasedParent, PSNP, Transport) VALUES
    (1, 'Male', 3, 'C', 1, 0, 1, 9),
    (2, 'Female', 3, 'C', 3, 3, 1, 1),
    (3, 'Male', 3, 'C', 1, 1, 0, 1),
    (4, 'Female', 3, 'C', 3, 0, 1, 9),
    (5, 'Female', 6, 'C', 1, 0, 1, 1),
    (6, 'Male', 6, 'C', 3, 3, 0, 9),
    (7, 'Female', 6, 'C', 1, 2, 0, 0),
    (8, 'Male', 6, 'C', 1, 0, 1, 0),
    (9, 'Female', 9, 'C', 3, 0, 0, 9),
    (10, 'Male', 9, 'C', 1, 3, 1, 0),
    (11, 'Female', 9, 'C', 1, 0, 0, 1),
    (12, 'Female', 9, 'C', 3, 0, 0, 0),
    (13, 'Male', 10, 'C', 1, 0, 1, 9),
    (14, 'Female', 10, 'C', 1, 0, 0, 0),
    (15, 'Male', 10, 'C', 3, 0, 0, 1),
    (16, 'Female', 10, 'C', 1, 3, 0, 0),
    (17, 'Female', 12, 'C', 1, 0, 0, 9),
    (18, 'Male', 12, 'C', 3, 0, 0, 0),
    (19, 'Female', 12, 'C', 1, 0, 0, 0),
    (20, 'Female', 12, 'C', 1, 0, 0, 0),
    (21, 'Male', 12, 'L', 2, 3, 1, 9);

-- Learners 1-20 enrolled in 2026; learners 1-12 and 21 in 2025 (not counted).
INSERT INTO LearnerProgression (LearnerID, AcademicYear) VALUES
    (1, 2026), (2, 2026), (3, 2026), (4, 2026), (5, 2026), (6, 2026), (7, 2026),
    (8, 2026), (9, 2026), (10, 2026), (11, 2026), (12, 2026), (13, 2026), (14, 2026),
    (15, 2026), (16, 2026), (17, 2026), (18, 2026), (19, 2026), (20, 2026),
    (1, 2025), (2, 2025), (3, 2025), (4, 2025), (5, 2025), (6, 2025), (7, 2025),
    (8, 2025), (9, 2025), (10, 2025), (11, 2025), (12, 2025), (21, 2025);

-- 2026 demerits: 3 without action, 2 detentions, 2 suspensions, 1 recommended for expulsion,
-- 1 expelled; then 2 merits and a 2025 demerit (not counted).
INSERT INTO DisciplinaryRecords (Type, Datayear, Option) VALUES
    ('Demerit', 2026, NULL),
    ('Demerit', 2026, NULL),
    ('Demerit', 2026, NULL),
    ('Demerit', 2026, 'Detention'),
    ('Demerit', 2026, 'Detention'),
    ('Demerit', 2026, 'Suspended'),
    ('Demerit', 2026, 'Suspended'),
    ('Demerit', 2026, 'Recommended for Expulsion'),
    ('Demerit', 2026, 'Expelled from this school'),
    ('Merit', 2026, NULL),
    ('Merit', 2026, NULL),
    ('Demerit', 2025, 'Suspended');

-- Educators 1-6 paid by the state, 7-8 by the SGB; 9 has left (not counted).
INSERT INTO Educators (EdID, Initials, SName, Qualification, Status, Remuneration) VALUES
    (1, 'T', 'Mokoena', 'REQV 14 B.Ed', 'C', 'Paid by State'),
    (2, 'L', 'Naidoo', 'REQV 13 Diploma in Education', 'C', 'Paid by State'),
    (3, 'S', 'Botha', 'REQV 15 B.Ed Honours', 'C', 'Paid by State'),
    (4, 'M', 'Dlamini', 'REQV 12 Teachers Certificate', 'C', 'Paid by State'),
    (5, 'P', 'Mahlangu', 'REQV 14 B.Sc and PGCE', 'C', 'Paid by State'),
    (6, 'N', 'Khumalo', 'REQV 13 Diploma in Education', 'C', 'Paid by State'),
    (7, 'J', 'Smith', 'REQV 11 Certificate', 'C', 'Paid by SGB'),
    (8, 'R', 'Pillay', 'REQV 10 Grade 12', 'C', 'Paid by SGB'),
    (9, 'K', 'Molefe', 'REQV 14 B.Ed', 'T', 'Paid by State');

INSERT INTO StaffMembers (Status, Remuneration) VALUES
    ('C', 'Paid by State'),
    ('C', 'Paid by State'),
    ('C', 'Paid by State'),
    ('C', 'Paid by SGB'),
    ('C', 'Paid by SGB'),
    ('T', 'Paid by State');

INSERT INTO Subjects (Id, Code, Name, SubjectGrade) VALUES
    (1, 'MAT03', 'Mathematics', 3),
    (2, 'ENGHL03', 'English Home Language', 3),
    (3, 'LSK03', 'Life Skills', 3),
    (4, 'MAT06', 'Mathematics', 6),
    (5, 'ENGHL06', 'English Home Language', 6),
    (6, 'NST06', 'Natural Sciences and Technology', 6),
    (7, 'MAT09', 'Mathematics', 9),
    (8, 'ENGHL09', 'English Home Language', 9),
    (9, 'NSC09', 'Natural Sciences', 9),
    (10, 'MAT10', 'Mathematics', 10),
    (11, 'ENGHL10', 'English Home Language', 10),
    (12, 'MAT12', 'Mathematics', 12),
    (13, 'ENGHL12', 'English Home Language', 12),
    (14, 'PHS12', 'Physical Sciences', 12),
    (15, 'LO12', 'Life Orientation', 12),
    (16, 'AFRFAL12', 'Afrikaans First Additional Language', 12);

-- Educators 1, 2, 3, 4 and 7 teach a subject they specialise in; 5 and 6 teach only subjects
-- they don't; 8 taught only in 2025 and 9 has left (not counted).
INSERT INTO SubjectSpecialisation (EducatorId, SubjectId) VALUES
    (1, 12), (1, 10),
    (2, 13),
    (3, 7),
    (4, 8),
    (5, 14),
    (7, 15),
    (9, 1);

INSERT INTO EducatorSubjectsTaught (EducatorId, SubjectId, DataYear) VALUES
    (1, 12, 2026), (1, 10, 2026),
    (2, 13, 2026), (2, 15, 2026),
    (3, 7, 2026), (3, 4, 2026),
    (4, 8, 2026), (4, 5, 2026),
    (5, 1, 2026), (5, 2, 2026),
    (6, 11, 2026),
    (7, 15, 2026),
    (9, 14, 2026),
    (8, 1, 2025);

-- Courses started inside 2026 by educators: 3 + 2 + 1. Not counted: one on 1 January (the
-- export's bounds are exclusive), one by other staff, one in 2025.
INSERT INTO TrainingAttended (Course, Provider, Fromdate, Staffcategory) VALUES
    ('CAPS Mathematics Orientation', 'District Office', '2026-03-10 00:00:00', 'Educator'),
    ('CAPS Mathematics Orientation', 'District Office', '2026-03-10 00:00:00', 'Educator'),
    ('CAPS Mathematics Orientation', 'District Office', '2026-03-10 00:00:00', 'Educator'),
    ('Assessment Moderation', 'Provincial Department', '2026-06-15 00:00:00', 'Educator'),
    ('Assessment Moderation', 'Provincial Department', '2026-06-15 00:00:00', 'Educator'),
    ('ICT Integration', 'Teacher Centre', '2026-08-20 00:00:00', 'Educator'),
    ('Assessment Moderation', 'Provincial Department', '2026-01-01 00:00:00', 'Educator'),
    ('First Aid', 'Teacher Centre', '2026-05-05 00:00:00', 'Non-Educator'),
    ('CAPS Mathematics Orientation', 'District Office', '2025-09-09 00:00:00', 'Educator');

-- Educators 114 of 120, other staff 47 of 50; the 2025 week is not counted.
INSERT INTO StaffAbsenteeStatistics (WeekId, Category, TotalAttended, PossAttended) VALUES
    ('2026-02-02 00:00:00', 'E', 38, 40),
    ('2026-05-04 00:00:00', 'E', 39, 40),
    ('2026-09-07 00:00:00', 'E', 37, 40),
    ('2026-02-02 00:00:00', 'N', 24, 25),
    ('2026-05-04 00:00:00', 'N', 23, 25),
    ('2025-11-03 00:00:00', 'E', 10, 40);

INSERT INTO SchoolTerms (CurrentYear, Term, StartDate, EndDate) VALUES
    (2026, 1, '2026-01-14 00:00:00', '2026-03-27 00:00:00'),
    (2026, 2, '2026-04-08 00:00:00', '2026-06-26 00:00:00'),
    (2026, 3, '2026-07-21 00:00:00', '2026-10-02 00:00:00'),
    (2026, 4, '2026-10-13 00:00:00', '2026-12-09 00:00:00'),
    (2025, 4, '2025-10-07 00:00:00', '2025-12-10 00:00:00');

-- A week in each 2026 term for grades 1-12, attended 200 - grade - term of 200 (the first on
-- the term's first day); grade 1 has a second week in term 1, 100 of 100. Not counted: grade 0,
-- a holiday week, a 2025 week.
INSERT INTO AbsenteeStatistics (WeekId, Grade, TotalAttended, PossAttended)
WITH Weeks (WeekId, Term) AS (
        VALUES ('2026-01-14 00:00:00', 1), ('2026-05-04 00:00:00', 2),
               ('2026-08-10 00:00:00', 3), ('2026-12-07 00:00:00', 4)),
    Grades (Grade) AS (
        VALUES (1), (2), (3), (4), (5), (6), (7), (8), (9), (10), (11), (12))
SELECT WeekId, Grade, 200 - Grade - Term, 200 FROM Weeks, Grades;
INSERT INTO AbsenteeStatistics (WeekId, Grade, TotalAttended, PossAttended) VALUES
    ('2026-03-23 00:00:00', 1, 100, 100),
    ('2026-01-14 00:00:00', 0, 50, 100),
    ('2026-07-06 00:00:00', 5, 0, 200),
    ('2025-11-03 00:00:00', 5, 0, 200);

-- Year-end promotions 2023-2026, grades 1-12: passed 30 + grade, repeated 2, not promoted
-- year - 2022. Grade 5 of 2026 comes in two classes. Not counted: 2022 and grade 0.
INSERT INTO Promotions (YearPromoted, Grade, Passed, Repeats, NotPromoted)
WITH Years (YearPromoted) AS (VALUES (2023), (2024), (2025), (2026)),
    Grades (Grade) AS (
        VALUES (1), (2), (3), (4), (5), (6), (7), (8), (9), (10), (11), (12))
SELECT YearPromoted, Grade, 30 + Grade, 2, YearPromoted - 2022 FROM Years, Grades
WHERE NOT (YearPromoted = 2026 AND Grade = 5);
INSERT INTO Promotions (YearPromoted, Grade, Passed, Repeats, NotPromoted) VALUES
    (2026, 5, 20, 1, 2),
    (2026, 5, 15, 1, 2),
    (2022, 1, 10, 10, 10),
    (2026, 0, 10, 10, 10);

-- Cycle 4 is the year-end report of 2026 (and of 2025); cycle 2 is the 2026 term 2 report.
INSERT INTO ReportCycles (CycleId, Datayear, Term, FinalPromotion) VALUES
    (2, 2026, 2, 0),
    (4, 2026, 4, -1),
    (4, 2025, 4, -1);

-- Year-end marks of 2026, OBEKey the rating of the mark (1: 0-29, 2: 30-39, ... 7: 80-100).
-- Learner 16 was absent for MAT10 (-1).
INSERT INTO ReportMarks (LearnerID, SubjectId, ReportId, Datayear, Mark, OBEKey) VALUES
    (1, 1, 4, 2026, 72, 6), (2, 1, 4, 2026, 55, 4), (3, 1, 4, 2026, 38, 2), (4, 1, 4, 2026, 45, 3),
    (1, 2, 4, 2026, 81, 7), (2, 2, 4, 2026, 64, 5), (3, 2, 4, 2026, 48, 3), (4, 2, 4, 2026, 52, 4),
    (1, 3, 4, 2026, 70, 6), (2, 3, 4, 2026, 66, 5), (3, 3, 4, 2026, 58, 4), (4, 3, 4, 2026, 61, 5),
    (5, 4, 4, 2026, 42, 3), (6, 4, 4, 2026, 35, 2), (7, 4, 4, 2026, 28, 1), (8, 4, 4, 2026, 50, 4),
    (5, 5, 4, 2026, 58, 4), (6, 5, 4, 2026, 47, 3), (7, 5, 4, 2026, 66, 5), (8, 5, 4, 2026, 39, 2),
    (5, 6, 4, 2026, 44, 3), (6, 6, 4, 2026, 41, 3), (7, 6, 4, 2026, 30, 2), (8, 6, 4, 2026, 47, 3),
    (9, 7, 4, 2026, 33, 2), (10, 7, 4, 2026, 61, 5), (11, 7, 4, 2026, 25, 1), (12, 7, 4, 2026, 38, 2),
    (9, 8, 4, 2026, 68, 5), (10, 8, 4, 2026, 74, 6), (11, 8, 4, 2026, 59, 4), (12, 8, 4, 2026, 90, 7),
    (9, 9, 4, 2026, 55, 4), (10, 9, 4, 2026, 49, 3), (11, 9, 4, 2026, 62, 5), (12, 9, 4, 2026, 51, 4),
    (13, 10, 4, 2026, 45, 3), (14, 10, 4, 2026, 31, 2), (15, 10, 4, 2026, 29, 1), (16, 10, 4, 2026, -1, NULL),
    (13, 11, 4, 2026, 60, 5), (14, 11, 4, 2026, 70, 6), (15, 11, 4, 2026, 80, 7), (16, 11, 4, 2026, 90, 7),
    (17, 12, 4, 2026, 56, 4), (18, 12, 4, 2026, 47, 3), (19, 12, 4, 2026, 63, 5), (20, 12, 4, 2026, 34, 2),
    (17, 13, 4, 2026, 71, 6), (18, 13, 4, 2026, 66, 5), (19, 13, 4, 2026, 58, 4), (20, 13, 4, 2026, 77, 6),
    (17, 14, 4, 2026, 39, 2), (18, 14, 4, 2026, 44, 3), (19, 14, 4, 2026, 52, 4), (20, 14, 4, 2026, 28, 1),
    (17, 15, 4, 2026, 80, 7), (18, 15, 4, 2026, 85, 7), (19, 15, 4, 2026, 75, 6), (20, 15, 4, 2026, 95, 7);

-- Term 2 of 2026 (not year-end): low MAT12 marks, and AFRFAL12, which has no year-end marks.
-- A 2025 year-end mark (not counted).
INSERT INTO ReportMarks (LearnerID, SubjectId, ReportId, Datayear, Mark, OBEKey) VALUES
    (17, 12, 2, 2026, 10, 1), (18, 12, 2, 2026, 10, 1), (19, 12, 2, 2026, 10, 1), (20, 12, 2, 2026, 10, 1),
    (17, 16, 2, 2026, 50, 4), (18, 16, 2, 2026, 60, 5), (19, 16, 2, 2026, 70, 6), (20, 16, 2, 2026, 80, 7),
    (21, 12, 4, 2025, 99, 7);

INSERT INTO ExtraMurals (ExID, ExName) VALUES
    (1, 'Soccer'), (2, 'Netball'), (3, 'Athletics'), (4, 'Choir'), (5, 'Chess'),
    (6, 'Debating'), (7, 'Cricket'), (8, 'Rugby'), (9, 'Drama'), (10, 'Traditional Dance');

-- 2026: soccer 5, netball 4, choir 3, chess 2 current learners. Not counted: athletics by the
-- learner who left, debating in 2025.
INSERT INTO ExtraMuralsLearners (ExID, LearnerID, DataYear) VALUES
    (1, 1, 2026), (1, 3, 2026), (1, 6, 2026), (1, 8, 2026), (1, 10, 2026),
    (2, 2, 2026), (2, 4, 2026), (2, 5, 2026), (2, 7, 2026),
    (4, 9, 2026), (4, 11, 2026), (4, 12, 2026),
    (5, 13, 2026), (5, 15, 2026),
    (3, 21, 2026),
    (6, 14, 2025), (6, 16, 2025), (6, 17, 2025), (6, 18, 2025), (6, 19, 2025), (6, 20, 2025);
