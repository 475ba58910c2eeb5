CREATE TABLE log_activities (
  activityid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  activity VARCHAR(255) NOT NULL,
  activitytype VARCHAR(100) NOT NULL DEFAULT ''
);
-- The Activity screen offers as types only those of the activities kept (LoadActivitytype) and no screen adds a type,
-- so the two transport directions ship here, each with one activity of it.
INSERT INTO log_activities (activity, activitytype) VALUES ('CONTAINER BOOKING', 'EXPORT'), ('CONTAINER DELIVERY', 'IMPORT');
