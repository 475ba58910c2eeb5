CREATE TABLE payroll_loanmonthlydeductions (
  employeeid INT NOT NULL PRIMARY KEY,
  MonthlyDeduct DECIMAL(16,2) NOT NULL DEFAULT 0
);
