-- Seed rows of the SEW community database, matching the hub stand-in's seed (stubs/HubStandIn/seed.xml); loaded only into empty tables.
INSERT IGNORE INTO terminals VALUES (4001,'SEWORG','STOCKHOLM','Sample0',801,'SA4001','7701','W'),(4002,'SEWORG','STOCKHOLM','Demo',802,'DE4002','7702','W'),(4003,'SEWORG','GOTEBORG','Harbour Bet',803,'HB4003','7703','W');
INSERT IGNORE INTO pinmap VALUES (4001,'SA4001','7701'),(4002,'DE4002','7702'),(4003,'HB4003','7703');
INSERT IGNORE INTO tracks VALUES ('RIV','Riverside Downs',3,8),('OAK','Oakfield Park',2,7),('HBD','Harbour Dogs',1,12);
INSERT INTO transactions (ser,tid,dat,tot,flg,sts,lid,amt)
  SELECT * FROM (SELECT '400500601','RIV',CURDATE(),1,3,'Lost',4001,40.00 UNION ALL
                 SELECT '400500603','RIV',CURDATE(),1,3,'Won',4002,10.00 UNION ALL
                 SELECT '400500604','RIV',CURDATE(),1,3,'Cancel',4002,5.00 UNION ALL
                 SELECT '400500605','RIV',CURDATE() - INTERVAL 1 DAY,1,3,'Won',4001,8.00 UNION ALL
                 SELECT '400500602','OAK',CURDATE(),1,1,'Active',4002,20.00) s
  WHERE NOT EXISTS (SELECT 1 FROM transactions);
