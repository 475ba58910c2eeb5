DELIMITER //
CREATE PROCEDURE selectOtherIncomeByDate(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT incomeid, clientid, clientname, TransNo, otherincomedate, otherincomeamount, paymode, otherincomedescription, containerNo, ReferenceNo, incomeTypeID, incomeType
  FROM otherincome WHERE otherincomedate BETWEEN pdatefrom AND pdateto ORDER BY otherincomedate, incomeid;
END //
DELIMITER ;
