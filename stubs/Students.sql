-- Stand-in for the Access Students database (Students.mdb): its Departments table, as SQLite.
CREATE TABLE Departments (
    DepartmentID INTEGER PRIMARY KEY,
    DepartmentName VARCHAR(50),
    DepartmentNumber INTEGER,
    DepartmentManager VARCHAR(30),
    DepartmentChairperson VARCHAR(50)
);
