CREATE VIEW vwemployee AS
SELECT e.*, IFNULL(d.deptname, '') deptname
FROM employees e LEFT JOIN payrolldepts d ON d.deptid = e.deptid;
