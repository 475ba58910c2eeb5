CREATE VIEW employeepaygrade AS SELECT * FROM employeepaygrades;
