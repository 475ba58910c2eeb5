CREATE TABLE log_activities (
  activityid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  activity VARCHAR(255) NOT NULL,
  activitytype VARCHAR(100) NOT NULL DEFAULT ''
);
-- The Activity screen offers as types only those its activities already have, and no screen adds a type: one activity of
-- each type the log book keeps (export container bookings, transport trips).
INSERT INTO log_activities (activity, activitytype) VALUES ('Empty Container Booking', 'EXPORT'), ('Delivery', 'TRANSPORT');
