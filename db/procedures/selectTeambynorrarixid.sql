DELIMITER //
CREATE PROCEDURE selectTeambynorrarixid(IN pnorrarixid INT)
BEGIN
  -- A job's team with each member's role. Staff come with Internal 1; an agent comes with Internal 0, its id and name in the
  -- employee columns and its contact person as the last name, as the team screen reads them back.
  SELECT t.teammemberid, t.norrarixid, t.userid, t.roleID roleid, IFNULL(r.rolename, '') rolename,
    IF(t.shippingagentID <> 0, t.shippingagentID, t.employeeid) employeeid,
    IF(t.shippingagentID <> 0, IFNULL(a.shippingagentname, ''), IFNULL(e.employeename, '')) employeename,
    IF(t.shippingagentID <> 0, t.ContactPerson, IFNULL(e.employeelastname, '')) employeeLastname,
    IF(t.shippingagentID <> 0, '', IFNULL(e.employeemiddlename, '')) employeeMiddleName,
    IF(t.shippingagentID <> 0, '', IFNULL(e.employeetitle, '')) employeetitle, IF(t.shippingagentID <> 0, 0, 1) Internal
  FROM teammembers t
    LEFT JOIN employees e ON e.employeeid = t.employeeid
    LEFT JOIN shippingagents a ON a.shippingagentid = t.shippingagentID
    LEFT JOIN roles r ON r.roleid = t.roleID
  WHERE t.norrarixid = pnorrarixid
  ORDER BY t.teammemberid;
END //
DELIMITER ;
