/*
 * Holds static score counters that the exercise form reads and resets, and writes one finished
 * result as a row in a local SQL Server Compact database. Each score method changes one counter
 * and returns its new value for the caller to show, so GoedScore or FoutScore must run before
 * TotaalScore and OpScore for those to see the new count.
 */
using System;
using System.Data.SqlServerCe;

/// <summary>
/// The counters and the results insert that the wiskunde parts share (their Module_1), for the C# parts (022, 049, 077).
/// Totaal counts only right answers, while op holds right plus wrong.
/// </summary>
internal static class Module_1
{
    public static short Goed, Fout, Totaal, op;

    public static short GoedScore()
    {
        Goed += 1;
        return Goed;
    }

    public static short FoutScore()
    {
        Fout += 1;
        return Fout;
    }

    public static short TotaalScore()
    {
        Totaal = Goed;
        return Totaal;
    }

    public static short OpScore()
    {
        op = (short)(Goed + Fout);
        return op;
    }

    public static void resultaat_invoegen(string proef, string achternaam, string voornaam, int goed, int fout, string voldoende, int Tijd, string tempo)
    {
        // Each insert opens and disposes its own connection to a fixed file path; an exception
        // from Open or ExecuteNonQuery reaches the caller, as nothing here catches it.
        using (SqlCeConnection verbinding = new SqlCeConnection(@"Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;"))
        {
            verbinding.Open();
            SqlCeCommand opdracht = new SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", verbinding);
            opdracht.Parameters.AddWithValue("@proef", proef);
            opdracht.Parameters.AddWithValue("@goed", goed);
            opdracht.Parameters.AddWithValue("@fout", fout);
            // The date comes from the local clock at insert time and is not a parameter of the
            // method.
            opdracht.Parameters.AddWithValue("@datum", DateTime.Now);
            opdracht.Parameters.AddWithValue("@achternaam", achternaam);
            opdracht.Parameters.AddWithValue("@voornaam", voornaam);
            opdracht.Parameters.AddWithValue("@voldoende", voldoende);
            opdracht.Parameters.AddWithValue("@tijd", Tijd);
            opdracht.Parameters.AddWithValue("@tempo", tempo);
            opdracht.ExecuteNonQuery();
        }
    }
}
