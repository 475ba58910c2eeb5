DELIMITER //
CREATE PROCEDURE addnorrarixTeammemberTask(IN pemployeeid INT, IN pJob VARCHAR(150), IN pnorrarixid INT, IN puserid INT)
BEGIN
  -- a staff member picked for a job's task joins the job's team once (Tasks and tracking with
  -- All Employees ticked); pJob is passed empty by every caller and is not kept
  IF NOT EXISTS (SELECT 1 FROM teammembers WHERE norrarixid = pnorrarixid AND employeeid = pemployeeid AND shippingagentID = 0) THEN
    INSERT INTO teammembers (norrarixid, employeeid, shippingagentID, userid) VALUES (pnorrarixid, IFNULL(pemployeeid, 0), 0, IFNULL(puserid, 0));
  END IF;
END //
DELIMITER ;
