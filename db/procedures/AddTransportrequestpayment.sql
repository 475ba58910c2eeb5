DELIMITER //
-- 3rd Party Transport, Save: the transport payment requested on a house BL.
CREATE PROCEDURE AddTransportrequestpayment(IN pChequeNo VARCHAR(50), IN PDepositDate DATE, IN PuserID INT, IN pPaymentAmount DECIMAL(16,2), IN pnorrarixID INT,
  IN pThirdPartyPayment DECIMAL(16,2), IN pDatePaid DATE, IN pThirdPartyChequeNo VARCHAR(50), IN pRemarks VARCHAR(500))
BEGIN
  INSERT INTO transportrequestpayments (norrarixID, PaymentAmount, ChequeNo, DepositDate, ThirdPartyPayment, ThirdPartyChequeNo, DatePaid, Remarks, Userid)
  VALUES (pnorrarixID, pPaymentAmount, IFNULL(pChequeNo, ''), PDepositDate, IFNULL(pThirdPartyPayment, 0), IFNULL(pThirdPartyChequeNo, ''), pDatePaid, IFNULL(pRemarks, ''), PuserID);
END //
DELIMITER ;
