Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SQL_Abfragen
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ' Statements of SQL_Anweisung (@Datum, @Team, @Schicht): one archived shift of a team in
    ' NG_Historie_ALT. They are used only when the shift is no longer in NG_Historie. A shift is
    ' identified by the day it began: Datum minus Tagwechsel days.
    Private Const Schichtfilter As String = "e.TeamName = @Team AND h.Schicht = @Schicht AND DATEADD(day, 0 - h.Tagwechsel, h.Datum) = CAST(@Datum AS date)"
    ' Statements of SQL_AnweisungBereich (@StartDatum, @EndeDatum, @Team, @StartSchicht,
    ' @EndeSchicht, @Werkstueck, @Gruppe, @Vorgang): a range of shift days and shifts in both
    ' history tables (view NG_Historie_Auswertung), for one team or for the teams of a group
    ' ('%' = all teams). @Werkstueck is a LIKE pattern on the workpiece name.
    Private Const BereichTeam As String = "Schichtdatum BETWEEN CAST(@StartDatum AS date) AND CAST(@EndeDatum AS date) AND Schicht BETWEEN @StartSchicht AND @EndeSchicht AND Werkstueck LIKE @Werkstueck AND TeamName = @Team"
    Private Const BereichGruppe As String = "Schichtdatum BETWEEN CAST(@StartDatum AS date) AND CAST(@EndeDatum AS date) AND Schicht BETWEEN @StartSchicht AND @EndeSchicht AND Werkstueck LIKE @Werkstueck AND (Gruppe1 LIKE @Gruppe OR Gruppe2 LIKE @Gruppe)"
    ' Weight of a time in the shift totals: the head-count when the times of the mode count per
    ' worker (Modus > 3), as on the monitor.
    Private Const Gewicht As String = "(CASE WHEN h.Modus > 3 THEN h.Mitarbeiter ELSE 1 END)"

    ' The rows of the shift in time order (as NG_Historie.Get_IST_Verlauf).
    Public TextVerlauf As String =
        "SELECT h.IDNummer, h.Datum, h.Zeit, h.TeamID, e.TeamName, h.produktiv, h.Vorgang, h.Dauer, h.Text, h.Schicht, " &
        "h.Mitarbeiter, h.Tagwechsel, h.Modus, h.Stueck, h.WerkstueckID " &
        "FROM NG_Historie_ALT h INNER JOIN NG_Einstellungen e ON e.IDNummer = h.TeamID " &
        "WHERE " & Schichtfilter & " ORDER BY h.Datum, h.Zeit, h.IDNummer"
    ' Stoppage reasons of the shift with their total seconds, longest last (top three = last rows).
    Public TextStoerungen As String =
        "SELECT h.Text, SUM(h.Dauer) AS SummeZeit, COUNT(*) AS Anzahl, h.Vorgang " &
        "FROM NG_Historie_ALT h INNER JOIN NG_Einstellungen e ON e.IDNummer = h.TeamID " &
        "WHERE " & Schichtfilter & " AND h.produktiv = 0 AND h.Vorgang BETWEEN 1 AND 4 " &
        "GROUP BY h.Text, h.Vorgang ORDER BY SummeZeit ASC"
    ' Totals of the shift, one row per Reihe: PZ productive, GEPLST planned stoppage, NOK planned
    ' stoppage beyond its allowance, EZ everything but breaks (seconds, weighted); STK good pieces,
    ' STORNO scrap pieces.
    Public TextSummen As String =
        "SELECT 'PZ' AS Reihe, ISNULL(SUM(h.Dauer * " & Gewicht & "), 0) AS Summe " &
        "FROM NG_Historie_ALT h INNER JOIN NG_Einstellungen e ON e.IDNummer = h.TeamID " &
        "WHERE " & Schichtfilter & " AND h.produktiv = 1 " &
        "UNION ALL SELECT 'GEPLST' AS Reihe, ISNULL(SUM(h.Dauer * " & Gewicht & "), 0) AS Summe " &
        "FROM NG_Historie_ALT h INNER JOIN NG_Einstellungen e ON e.IDNummer = h.TeamID " &
        "WHERE " & Schichtfilter & " AND h.produktiv = 0 AND h.Vorgang = 3 " &
        "UNION ALL SELECT 'NOK' AS Reihe, ISNULL(SUM((CASE WHEN h.Dauer > ISNULL(s.maxgeplant, 0) * 60 THEN h.Dauer - ISNULL(s.maxgeplant, 0) * 60 ELSE 0 END) * " & Gewicht & "), 0) AS Summe " &
        "FROM NG_Historie_ALT h INNER JOIN NG_Einstellungen e ON e.IDNummer = h.TeamID LEFT JOIN NG_Stoergrundliste s ON s.Team = e.TeamName AND s.Stoergrund = h.Text AND s.Stoertyp = 3 " &
        "WHERE " & Schichtfilter & " AND h.produktiv = 0 AND h.Vorgang = 3 " &
        "UNION ALL SELECT 'EZ' AS Reihe, ISNULL(SUM(h.Dauer * " & Gewicht & "), 0) AS Summe " &
        "FROM NG_Historie_ALT h INNER JOIN NG_Einstellungen e ON e.IDNummer = h.TeamID " &
        "WHERE " & Schichtfilter & " AND h.Vorgang <> 5 " &
        "UNION ALL SELECT 'STK' AS Reihe, ISNULL(SUM(h.Stueck), 0) AS Summe " &
        "FROM NG_Historie_ALT h INNER JOIN NG_Einstellungen e ON e.IDNummer = h.TeamID " &
        "WHERE " & Schichtfilter & " AND h.produktiv = 1 " &
        "UNION ALL SELECT 'STORNO' AS Reihe, ISNULL(SUM(h.Stueck), 0) AS Summe " &
        "FROM NG_Historie_ALT h INNER JOIN NG_Einstellungen e ON e.IDNummer = h.TeamID " &
        "WHERE " & Schichtfilter & " AND h.Vorgang = 6"
    ' IDs of the shift's first cycle (MIN), start row (Start) and last cycle (MAX); always three
    ' rows, ID 0 when there is none.
    Public TextMAXMIN As String =
        "SELECT 'MIN' AS Reihe, ISNULL(MIN(h.IDNummer), 0) AS IDNummer " &
        "FROM NG_Historie_ALT h INNER JOIN NG_Einstellungen e ON e.IDNummer = h.TeamID " &
        "WHERE " & Schichtfilter & " AND h.Vorgang NOT IN (6, 10, 11) " &
        "UNION ALL SELECT 'Start' AS Reihe, ISNULL(MIN(h.IDNummer), 0) AS IDNummer " &
        "FROM NG_Historie_ALT h INNER JOIN NG_Einstellungen e ON e.IDNummer = h.TeamID " &
        "WHERE " & Schichtfilter & " AND h.Vorgang IN (10, 11) " &
        "UNION ALL SELECT 'MAX' AS Reihe, ISNULL(MAX(h.IDNummer), 0) AS IDNummer " &
        "FROM NG_Historie_ALT h INNER JOIN NG_Einstellungen e ON e.IDNummer = h.TeamID " &
        "WHERE " & Schichtfilter & " AND h.Vorgang NOT IN (6, 10, 11)"
    ' Trend values of one team: per Reihe, shift day and shift (Stunde 0). Summe in seconds,
    ' SummeMA in seconds times head-count, Stueck pieces, Takte cycles.
    Public TextWerteTeam As String =
        "SELECT 'EZ' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, 0 AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND Vorgang <> 5 " &
        "GROUP BY TeamName, Schichtdatum, Schicht " &
        "UNION ALL SELECT 'PZ' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, SUM(Stueck) AS Stueck, COUNT(*) AS Takte, " &
        "Schichtdatum AS Datum, Schicht, 0 AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 1 " &
        "GROUP BY TeamName, Schichtdatum, Schicht " &
        "UNION ALL SELECT 'ORGST' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, 0 AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 0 AND Vorgang = 1 " &
        "GROUP BY TeamName, Schichtdatum, Schicht " &
        "UNION ALL SELECT 'TECHST' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, 0 AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 0 AND Vorgang = 2 " &
        "GROUP BY TeamName, Schichtdatum, Schicht " &
        "UNION ALL SELECT 'GEPLST' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, 0 AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 0 AND Vorgang = 3 " &
        "GROUP BY TeamName, Schichtdatum, Schicht " &
        "UNION ALL SELECT 'NOK' AS Reihe, SUM(CASE WHEN Dauer > Planzeit THEN Dauer - Planzeit ELSE 0 END) AS Summe, SUM((CASE WHEN Dauer > Planzeit THEN Dauer - Planzeit ELSE 0 END) * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, 0 AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 0 AND Vorgang = 3 " &
        "GROUP BY TeamName, Schichtdatum, Schicht " &
        "UNION ALL SELECT 'LFZEIT' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, 0 AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 0 AND Dauer > 0 AND Vorgang NOT IN (5, 6) AND Dauer < LFZeit " &
        "GROUP BY TeamName, Schichtdatum, Schicht " &
        "UNION ALL SELECT 'PAUSE' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, 0 AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND Vorgang = 5 " &
        "GROUP BY TeamName, Schichtdatum, Schicht " &
        "UNION ALL SELECT 'STORNO' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, SUM(Stueck) AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, 0 AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND Vorgang = 6 " &
        "GROUP BY TeamName, Schichtdatum, Schicht"
    ' Trend values of the teams of @Gruppe, per Reihe, team, shift day, shift and hour.
    Public TextWerteGruppe As String =
        "SELECT 'EZ' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND Vorgang <> 5 " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit) " &
        "UNION ALL SELECT 'PZ' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, SUM(Stueck) AS Stueck, COUNT(*) AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND produktiv = 1 " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit) " &
        "UNION ALL SELECT 'ORGST' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND produktiv = 0 AND Vorgang = 1 " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit) " &
        "UNION ALL SELECT 'TECHST' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND produktiv = 0 AND Vorgang = 2 " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit) " &
        "UNION ALL SELECT 'GEPLST' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND produktiv = 0 AND Vorgang = 3 " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit) " &
        "UNION ALL SELECT 'NOK' AS Reihe, SUM(CASE WHEN Dauer > Planzeit THEN Dauer - Planzeit ELSE 0 END) AS Summe, SUM((CASE WHEN Dauer > Planzeit THEN Dauer - Planzeit ELSE 0 END) * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND produktiv = 0 AND Vorgang = 3 " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit) " &
        "UNION ALL SELECT 'LFZEIT' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND produktiv = 0 AND Dauer > 0 AND Vorgang NOT IN (5, 6) AND Dauer < LFZeit " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit) " &
        "UNION ALL SELECT 'PAUSE' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND Vorgang = 5 " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit) " &
        "UNION ALL SELECT 'STORNO' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, SUM(Stueck) AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND Vorgang = 6 " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit)"
    ' Same statement as TextWerteGruppe, which already breaks the values down by hour.
    Public TextWerteGruppeStunde As String = TextWerteGruppe
    ' Trend values of one team per Reihe, shift day, shift and hour (hour of the row's end).
    Public TextWerteTeamStunde As String =
        "SELECT 'EZ' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND Vorgang <> 5 " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit) " &
        "UNION ALL SELECT 'PZ' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, SUM(Stueck) AS Stueck, COUNT(*) AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 1 " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit) " &
        "UNION ALL SELECT 'ORGST' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 0 AND Vorgang = 1 " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit) " &
        "UNION ALL SELECT 'TECHST' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 0 AND Vorgang = 2 " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit) " &
        "UNION ALL SELECT 'GEPLST' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 0 AND Vorgang = 3 " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit) " &
        "UNION ALL SELECT 'NOK' AS Reihe, SUM(CASE WHEN Dauer > Planzeit THEN Dauer - Planzeit ELSE 0 END) AS Summe, SUM((CASE WHEN Dauer > Planzeit THEN Dauer - Planzeit ELSE 0 END) * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 0 AND Vorgang = 3 " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit) " &
        "UNION ALL SELECT 'LFZEIT' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 0 AND Dauer > 0 AND Vorgang NOT IN (5, 6) AND Dauer < LFZeit " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit) " &
        "UNION ALL SELECT 'PAUSE' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND Vorgang = 5 " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit) " &
        "UNION ALL SELECT 'STORNO' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, SUM(Stueck) AS Stueck, 0 AS Takte, " &
        "Schichtdatum AS Datum, Schicht, DATEPART(hour, Zeit) AS Stunde, TeamName AS Team " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND Vorgang = 6 " &
        "GROUP BY TeamName, Schichtdatum, Schicht, DATEPART(hour, Zeit)"
    ' The cycle list of one team, with the columns of the grid DGVTakte.
    Public TextFilterTeam As String =
        "SELECT IDNummer, Datum, Zeit, TeamName, produktiv, Vorgang, Dauer, Text, Schicht, Mitarbeiter, Tagwechsel, Modus, Stueck, Werkstueck " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " ORDER BY Datum, Zeit, IDNummer"
    ' Totals of one team, one row per Reihe (as TextWerteTeam without the breakdown).
    Public TextSummenTeam As String =
        "SELECT 'EZ' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND Vorgang <> 5 GROUP BY TeamName " &
        "UNION ALL SELECT 'PZ' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, SUM(Stueck) AS Stueck, COUNT(*) AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 1 GROUP BY TeamName " &
        "UNION ALL SELECT 'ORGST' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 0 AND Vorgang = 1 GROUP BY TeamName " &
        "UNION ALL SELECT 'TECHST' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 0 AND Vorgang = 2 GROUP BY TeamName " &
        "UNION ALL SELECT 'GEPLST' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 0 AND Vorgang = 3 GROUP BY TeamName " &
        "UNION ALL SELECT 'NOK' AS Reihe, SUM(CASE WHEN Dauer > Planzeit THEN Dauer - Planzeit ELSE 0 END) AS Summe, SUM((CASE WHEN Dauer > Planzeit THEN Dauer - Planzeit ELSE 0 END) * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 0 AND Vorgang = 3 GROUP BY TeamName " &
        "UNION ALL SELECT 'LFZEIT' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 0 AND Dauer > 0 AND Vorgang NOT IN (5, 6) AND Dauer < LFZeit GROUP BY TeamName " &
        "UNION ALL SELECT 'PAUSE' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND Vorgang = 5 GROUP BY TeamName " &
        "UNION ALL SELECT 'STORNO' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, SUM(Stueck) AS Stueck, 0 AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND Vorgang = 6 GROUP BY TeamName"
    ' Totals of the teams of @Gruppe, one row per Reihe and team.
    Public TextSummenGruppe As String =
        "SELECT 'EZ' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND Vorgang <> 5 GROUP BY TeamName " &
        "UNION ALL SELECT 'PZ' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, SUM(Stueck) AS Stueck, COUNT(*) AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND produktiv = 1 GROUP BY TeamName " &
        "UNION ALL SELECT 'ORGST' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND produktiv = 0 AND Vorgang = 1 GROUP BY TeamName " &
        "UNION ALL SELECT 'TECHST' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND produktiv = 0 AND Vorgang = 2 GROUP BY TeamName " &
        "UNION ALL SELECT 'GEPLST' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND produktiv = 0 AND Vorgang = 3 GROUP BY TeamName " &
        "UNION ALL SELECT 'NOK' AS Reihe, SUM(CASE WHEN Dauer > Planzeit THEN Dauer - Planzeit ELSE 0 END) AS Summe, SUM((CASE WHEN Dauer > Planzeit THEN Dauer - Planzeit ELSE 0 END) * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND produktiv = 0 AND Vorgang = 3 GROUP BY TeamName " &
        "UNION ALL SELECT 'LFZEIT' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND produktiv = 0 AND Dauer > 0 AND Vorgang NOT IN (5, 6) AND Dauer < LFZeit GROUP BY TeamName " &
        "UNION ALL SELECT 'PAUSE' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, 0 AS Stueck, 0 AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND Vorgang = 5 GROUP BY TeamName " &
        "UNION ALL SELECT 'STORNO' AS Reihe, SUM(Dauer) AS Summe, SUM(Dauer * Mitarbeiter) AS SummeMA, SUM(Stueck) AS Stueck, 0 AS Takte " &
        "FROM NG_Historie_Auswertung WHERE " & BereichGruppe & " AND Vorgang = 6 GROUP BY TeamName"
    ' Stoppage reasons of one team (Vorgang 1 to 4) with total seconds and count, longest last.
    Public TextStoerungAlle As String =
        "SELECT Text, SUM(Dauer) AS SummeZeit, COUNT(*) AS Anzahl, Vorgang " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 0 AND Vorgang BETWEEN 1 AND 4 " &
        "GROUP BY Text, Vorgang ORDER BY SummeZeit ASC"
    ' As TextStoerungAlle for the stoppage type @Vorgang only.
    Public TextSoerungenFilter As String =
        "SELECT Text, SUM(Dauer) AS SummeZeit, COUNT(*) AS Anzahl, Vorgang " &
        "FROM NG_Historie_Auswertung WHERE " & BereichTeam & " AND produktiv = 0 AND Vorgang = @Vorgang " &
        "GROUP BY Text, Vorgang ORDER BY SummeZeit ASC"
End Class
