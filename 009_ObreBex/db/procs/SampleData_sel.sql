-- A small read for timing a round trip: the database's time and its number of applications.
SELECT datetime('now', 'localtime') AS ServerTime, (SELECT COUNT(*) FROM Application) AS Applications;
