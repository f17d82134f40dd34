using System;
using System.Data.SqlServerCe;

namespace Deeltallenveld_2
{
    // The counters and the result row, as the wiskunde parts' Module_1 holds them.
    static class Module_1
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
            using (SqlCeConnection connectie = new SqlCeConnection("Data Source=C:\\Cyrono-cd\\Databanken\\wiskundepunten.sdf;Persist Security Info=False;"))
            {
                connectie.Open();
                SqlCeCommand commando = new SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", connectie);
                commando.Parameters.AddWithValue("@proef", proef);
                commando.Parameters.AddWithValue("@goed", goed);
                commando.Parameters.AddWithValue("@fout", fout);
                commando.Parameters.AddWithValue("@datum", DateTime.Now);
                commando.Parameters.AddWithValue("@achternaam", achternaam);
                commando.Parameters.AddWithValue("@voornaam", voornaam);
                commando.Parameters.AddWithValue("@voldoende", voldoende);
                commando.Parameters.AddWithValue("@tijd", Tijd);
                commando.Parameters.AddWithValue("@tempo", tempo);
                commando.ExecuteNonQuery();
            }
        }
    }
}
