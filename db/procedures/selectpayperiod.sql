DELIMITER $$
CREATE PROCEDURE selectpayperiod(IN pdate1 DATE, IN pdate2 DATE)
BEGIN
  SELECT sp.employeepayid, sp.employeeid, e.employeename, sp.salaryamountpaid, sp.salarybalance, sp.datepaid, sp.chequenumber, sp.paymentmode,
    IFNULL((SELECT SUM(pp.loans) FROM payrollpayments pp WHERE pp.employeeid = sp.employeeid AND YEAR(pp.salarydate) = YEAR(sp.salarydate) AND MONTH(pp.salarydate) = MONTH(sp.salarydate)), 0) loans,
    sp.userid, sp.salaryamountdue
  FROM payrollsalarypayments sp INNER JOIN employees e ON e.employeeid = sp.employeeid
  WHERE sp.datepaid BETWEEN pdate1 AND pdate2 ORDER BY sp.datepaid, e.employeename;
END$$
DELIMITER ;
