DELIMITER //
CREATE PROCEDURE selectpettycashRequestsByUserID(IN pdatefrom DATE, IN pdateto DATE, IN pUserID INT, IN pCurrencyId INT)
BEGIN
  -- The expense requests a user made in the period, in the currency given (a request saved without one is in the local currency).
  SELECT r.pettycashRequestid, r.descriptionid chargeid, IFNULL(ch.chargename, '') chargeName, IFNULL(ch.chargetype, '') chargeType, IFNULL(ch.accountID, 0) accountID,
    IFNULL(a.accountName, '') AccountName, IFNULL(ch.accountItemID, 0) accountItemID, r.expenseamount expenseAmount, r.oceanmasterid, IFNULL(m.BillOfLading, '') BillofLading,
    IFNULL(n.HouseBillOfLading, r.BillofLading) hbilloflading, r.expenseuserid, IFNULL(u.username, '') username, r.transtype, r.account, r.expensedate,
    r.recipientid employeeid, IFNULL(e.employeename, '') recipientname, IFNULL(e.employeelastname, '') recipientLname, IFNULL(e.employeemiddlename, '') recipientMname,
    r.customerid pettycashcustomerid, r.TransCustomerid TransCustID, r.BillofLading TransBLNo, r.carnumber Carnumber, r.Description, r.RequestStatus,
    r.employeeid DriverID, '' FlagInfo, r.ContainerID, r.ContainerNumber, r.VoucherNo, r.Interchange, r.TransNo,
    0 PaymentAccountItemId, '' PaymentAccountItemName, 0 PaymentAccountId, '' PaymentAccountName,
    r.norrarixid NorrarixId, IFNULL(c.clientname, '') BLClientName, IFNULL(c.clientnumber, '') BLClientNumber, IFNULL(n.ReferenceNumber, '') ReferenceNumber
  FROM pettycashrequests r
    LEFT JOIN charges ch ON ch.chargeid = r.descriptionid
    LEFT JOIN accounts a ON a.accountid = ch.accountID
    LEFT JOIN oceanmasters m ON m.oceanmasterid = r.oceanmasterid
    LEFT JOIN norrarix n ON n.norrarixid = r.norrarixid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN users u ON u.userid = r.expenseuserid
    LEFT JOIN employees e ON e.employeeid = r.recipientid
  WHERE DATE(r.expensedate) BETWEEN pdatefrom AND pdateto AND (IFNULL(pCurrencyId, 0) = 0 OR r.CurrencyId IN (0, pCurrencyId)) AND r.expenseuserid = pUserID
  ORDER BY r.expensedate, r.pettycashRequestid;
END //
DELIMITER ;
