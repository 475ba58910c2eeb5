DELIMITER //
-- What is owed to the principals: every freight's principal share (freight less line share and commissions) less the
-- PRINCIPAL payments.
CREATE PROCEDURE freightPrincipalsummary(OUT PrincipalFreightLiability DECIMAL(16,2))
BEGIN
  SELECT IFNULL(SUM(GREATEST(f.freight - f.LineFreight - f.FreightCommission - f.freightDocumentCommission, 0)), 0) - IFNULL((SELECT SUM(amountpaid) FROM freightpayments WHERE PaymentType = 'PRINCIPAL'), 0) INTO PrincipalFreightLiability
  FROM freights f;
END //
DELIMITER ;
