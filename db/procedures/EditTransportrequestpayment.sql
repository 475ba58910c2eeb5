DELIMITER //
-- 3rd Party Transport, Update: the request's amounts, cheques, dates and remarks amended.
CREATE PROCEDURE EditTransportrequestpayment(IN PTransportPayID INT, IN pChequeNo VARCHAR(50), IN PDepositDate DATE, IN PuserID INT, IN pPaymentAmount DECIMAL(16,2),
  IN pnorrarixID INT, IN pThirdPartyPayment DECIMAL(16,2), IN pDatePaid DATE, IN pThirdPartyChequeNo VARCHAR(50), IN pRemarks VARCHAR(500))
BEGIN
  UPDATE transportrequestpayments SET ChequeNo = IFNULL(pChequeNo, ''), DepositDate = PDepositDate, Userid = PuserID, PaymentAmount = pPaymentAmount,
    norrarixID = pnorrarixID, ThirdPartyPayment = IFNULL(pThirdPartyPayment, 0), DatePaid = pDatePaid, ThirdPartyChequeNo = IFNULL(pThirdPartyChequeNo, ''),
    Remarks = IFNULL(pRemarks, '')
  WHERE TransportPayID = PTransportPayID;
END //
DELIMITER ;
