CREATE VIEW payrollbasic AS
SELECT * FROM payrollbasicsalary;
