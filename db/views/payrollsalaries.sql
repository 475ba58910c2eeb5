CREATE VIEW payrollsalaries AS
  SELECT p.*, MONTH(p.salarydate) salarymonth, YEAR(p.salarydate) salaryyear FROM payrollpayments p;
