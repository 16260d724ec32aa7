-- The audit statistics of an agency's program year (every agency for @AgencyKey 0 or less): applications,
-- pulled and completed audits, each with its share of the applications.
WITH apps AS (SELECT a.ApplicationKey, COALESCE(u.AgencyPulled, 0) AS AgencyPulled, COALESCE(u.StatePulled, 0) AS StatePulled,
                     COALESCE(u.AgencyCompleted, 0) AS AgencyCompleted, COALESCE(u.StateCompleted, 0) AS StateCompleted
              FROM Application a LEFT JOIN ApplicationAudits u ON u.ApplicationKey = a.ApplicationKey
              WHERE a.ProgramYear = @ProgramYear AND (COALESCE(@AgencyKey, 0) <= 0 OR a.AgencyKey = @AgencyKey)),
     tot AS (SELECT COUNT(*) AS n FROM apps),
     st (ListOrder, Descr, LongDescr, AppCount, IsState) AS (
       SELECT 1, 'Applications', 'Applications of the program year', COUNT(*), 0 FROM apps
       UNION ALL SELECT 2, 'Agency pulled', 'Applications pulled for an agency audit', SUM(AgencyPulled), 0 FROM apps
       UNION ALL SELECT 3, 'Agency completed', 'Agency audits completed', SUM(AgencyCompleted), 0 FROM apps
       UNION ALL SELECT 4, 'State pulled', 'Applications pulled for a state audit', SUM(StatePulled), 1 FROM apps
       UNION ALL SELECT 5, 'State completed', 'State audits completed', SUM(StateCompleted), 1 FROM apps)
SELECT st.ListOrder, st.Descr, st.LongDescr, COALESCE(st.AppCount, 0) AS AppCount,
       CASE WHEN tot.n = 0 THEN 0.0 ELSE ROUND(100.0 * COALESCE(st.AppCount, 0) / tot.n, 2) END AS PercentEAP,
       1 AS Show, st.IsState
FROM st, tot ORDER BY st.ListOrder;
