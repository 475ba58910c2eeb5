-- The delay reasons Clearing Delays offers (norrarix.selectDelayReasons reads DelayReason): those given to houses before.
CREATE VIEW delayreasons AS
SELECT DISTINCT DelayReason FROM norrarix WHERE IFNULL(DelayReason, '') <> '';
