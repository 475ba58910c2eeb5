DELIMITER //
-- BL Disbursements: the job type of the master picked (CONSOLIDATION, FCL...), by which the screen tells whether the
-- customer pays the disbursement. project.selectShipmentType passes pprojectid and reads ContainerprojectStatus
-- instead; that set cannot be served by the same procedure (MySql.Data needs every declared parameter), and no screen
-- reaches it.
CREATE PROCEDURE selectShipmentType(IN pmasterid INT)
BEGIN
  SELECT m.JobType ContainerStatus FROM oceanmasters m WHERE m.oceanmasterid = pmasterid;
END //
DELIMITER ;
