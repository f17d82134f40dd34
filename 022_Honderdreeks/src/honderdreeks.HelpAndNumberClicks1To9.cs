/*
 * Handles clicks on the help button and on the nine number labels lb1 to lb9. Each number handler
 * checks the current text of lbTel1, then lbTel2, then lbTel3. When the clicked label is accepted
 * for the number one of those labels holds, the handler writes the next number into that label,
 * puts a fixed string into one lbNa label, and shows a goed label together with goedx. When no
 * branch matches, fout1 and foutx are shown and no text changes. All state lives in the Text and
 * Visible properties of the form's controls, so a match needs the lbTel texts to be exact digit
 * strings as listed here.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Windows.Forms;
namespace Honderdreeks
{
    public partial class honderdreeks : Form
    {
        /// <summary>
        /// Swaps the error message for the help control. It hides fout1 but leaves foutx as it is,
        /// so a foutx shown by an earlier wrong click stays visible. The button also hides itself,
        /// and no handler in this file shows bthulp again.
        /// </summary>
        private void bthulp_Click(object sender, EventArgs e)
        {
            fout1.Visible = false;
            hulp.Visible = true;
            bthulp.Visible = false;
        }
        /// <summary>
        /// Each branch pairs a value of one lbTel label with its effect. A match advances that
        /// label by exactly one, writes a fixed string into one lbNa label, and shows a goed label
        /// plus goedx. The goed label follows the lbNa label's number in every branch of this file:
        /// goed1 for odd numbers (lb1a, lb3a and so on up to lb19a), goed2 for even numbers up to
        /// lb18a, and goed3 for lb20a only. When adding a branch, keep this pairing so it matches
        /// the others.
        /// </summary>
        private void lb1_Click(object sender, EventArgs e)
        {
            // CompareString with TextCompare false is a binary, case-sensitive comparison that
            // returns 0 only for identical strings. The text must therefore be exactly "3": "03"
            // or "3 " would not match and would fall through to the error branch.
            if (Operators.CompareString(lbTel1.Text, "3", false) == 0)
            {
                // The new text is always the checked value plus one, written as a literal rather
                // than computed. Trace: lbTel1 reads "3" and lb1 is clicked, so lbTel1 becomes
                // "4", lb3a shows "12", and goed1 and goedx become visible. A second click on lb1
                // then needs some other accepted value, because "4" is not in this handler's list
                // for lbTel1.
                lbTel1.Text = "4";
                lb3a.Text = "12";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "33", false) == 0)
            {
                lbTel1.Text = "34";
                lb13a.Text = "12";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "45", false) == 0)
            {
                lbTel1.Text = "46";
                lb5a.Text = "44";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "55", false) == 0)
            {
                lbTel1.Text = "56";
                lb15a.Text = "44";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "65", false) == 0)
            {
                lbTel1.Text = "66";
                lb5a.Text = "34";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "5", false) == 0)
            {
                // The lbTel2 branches are reached only when lbTel1 holds none of this handler's
                // five accepted values (3, 33, 45, 55, 65). lbTel1 always takes precedence.
                lbTel2.Text = "6";
                lb5a.Text = "75";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "33", false) == 0)
            {
                // Trace of the precedence: if lbTel1 and lbTel2 both read "33", the earlier lbTel1
                // branch fires. Only lbTel1 becomes "34" and lb13a gets "12", while lbTel2 stays
                // at "33" until a later click.
                lbTel2.Text = "34";
                lb13a.Text = "87";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "48", false) == 0)
            {
                lbTel2.Text = "49";
                lb8a.Text = "62";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "65", false) == 0)
            {
                lbTel2.Text = "66";
                lb5a.Text = "52";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "3", false) == 0)
            {
                // The lbTel3 checks come last, so they apply only when neither lbTel1 nor lbTel2
                // holds a value listed for lb1.
                lbTel3.Text = "4";
                lb3a.Text = "57";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "25", false) == 0)
            {
                lbTel3.Text = "26";
                lb5a.Text = "49";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "46", false) == 0)
            {
                lbTel3.Text = "47";
                lb6a.Text = "50";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "62", false) == 0)
            {
                lbTel3.Text = "63";
                lb2a.Text = "71";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else
            {
                // This fallthrough changes no lbTel or lbNa text. It only makes the two error
                // labels visible, and nothing in this handler hides goed labels shown earlier.
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }
        /// <summary>
        /// This handler follows the same lbTel1, lbTel2, lbTel3 order as lb1_Click with its own
        /// table of accepted values. Within this file, none of its lbTel1 values (10, 40, 52, 71)
        /// is accepted by another number handler.
        /// </summary>
        private void lb2_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(lbTel1.Text, "10", false) == 0)
            {
                lbTel1.Text = "11";
                lb10a.Text = "19";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "40", false) == 0)
            {
                lbTel1.Text = "41";
                // lb20a is the one label paired with goed3, both here and in lb9_Click.
                lb20a.Text = "19";
                goed3.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "52", false) == 0)
            {
                lbTel1.Text = "53";
                lb12a.Text = "41";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "71", false) == 0)
            {
                lbTel1.Text = "72";
                // The string is written as "03" with its leading zero, and it goes only into the
                // lbNa label. The lbTel labels always receive digit strings without a leading
                // zero, which keeps the exact-match checks above working.
                lb11a.Text = "03";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "15", false) == 0)
            {
                lbTel2.Text = "16";
                lb15a.Text = "57";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "37", false) == 0)
            {
                lbTel2.Text = "38";
                lb17a.Text = "83";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "56", false) == 0)
            {
                lbTel2.Text = "57";
                lb16a.Text = "46";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "69", false) == 0)
            {
                lbTel2.Text = "70";
                lb9a.Text = "12";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "11", false) == 0)
            {
                lbTel3.Text = "12";
                // Two different lbTel3 values, "11" here and "31" below, both write into lb11a,
                // but with different strings. Whichever branch fired last decides what lb11a
                // shows.
                lb11a.Text = "95";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "31", false) == 0)
            {
                lbTel3.Text = "32";
                lb11a.Text = "90";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "52", false) == 0)
            {
                lbTel3.Text = "53";
                lb12a.Text = "09";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "72", false) == 0)
            {
                lbTel3.Text = "73";
                lb12a.Text = "17";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else
            {
                // This is the same error path as in lb1_Click. No counter advances, so the player
                // can click another label while the lbTel texts stay unchanged.
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }
        /// <summary>
        /// This handler uses the same three-stage lookup as the others. The lbTel2 table has five
        /// entries here against four for lbTel1 and lbTel3, so the number of branches per lbTel
        /// label is not fixed across handlers.
        /// </summary>
        private void lb3_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(lbTel1.Text, "17", false) == 0)
            {
                lbTel1.Text = "18";
                lb17a.Text = "61";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "27", false) == 0)
            {
                lbTel1.Text = "28";
                lb7a.Text = "61";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "56", false) == 0)
            {
                lbTel1.Text = "57";
                lb16a.Text = "45";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "75", false) == 0)
            {
                lbTel1.Text = "76";
                lb15a.Text = "43";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "11", false) == 0)
            {
                lbTel2.Text = "12";
                lb11a.Text = "97";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "27", false) == 0)
            {
                lbTel2.Text = "28";
                lb7a.Text = "38";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "44", false) == 0)
            {
                lbTel2.Text = "45";
                // lbTel2 values "44" and "54" both write "66", but into different labels (lb4a and
                // lb14a). A shared string does not mean a shared target.
                lb4a.Text = "66";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "54", false) == 0)
            {
                lbTel2.Text = "55";
                lb14a.Text = "66";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "66", false) == 0)
            {
                lbTel2.Text = "67";
                lb6a.Text = "42";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "10", false) == 0)
            {
                lbTel3.Text = "11";
                lb10a.Text = "50";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "27", false) == 0)
            {
                lbTel3.Text = "28";
                lb7a.Text = "69";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "57", false) == 0)
            {
                lbTel3.Text = "58";
                // "04" keeps its leading zero in lb17a. Only lbTel labels need plain digits for
                // the comparisons; the lbNa labels are written but never compared in this file.
                lb17a.Text = "04";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "69", false) == 0)
            {
                lbTel3.Text = "70";
                lb9a.Text = "78";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else
            {
                // This is reached when all three lbTel labels miss the lb3 table. Only Visible
                // flags change.
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }
        /// <summary>
        /// This handler has the same structure as the handlers above. Its lbTel1 values are 5, 35,
        /// 48 and 66, and each accepted click advances the matched lbTel label by one.
        /// </summary>
        private void lb4_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(lbTel1.Text, "5", false) == 0)
            {
                lbTel1.Text = "6";
                lb5a.Text = "14";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "35", false) == 0)
            {
                lbTel1.Text = "36";
                lb15a.Text = "14";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "48", false) == 0)
            {
                lbTel1.Text = "49";
                lb8a.Text = "74";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "66", false) == 0)
            {
                lbTel1.Text = "67";
                lb6a.Text = "35";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "16", false) == 0)
            {
                lbTel2.Text = "17";
                lb16a.Text = "47";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "30", false) == 0)
            {
                lbTel2.Text = "31";
                // The string "08" goes into lb10a with its leading zero kept. lb10a is an
                // even-numbered label, so it pairs with goed2.
                lb10a.Text = "08";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "57", false) == 0)
            {
                lbTel2.Text = "58";
                lb17a.Text = "36";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "74", false) == 0)
            {
                lbTel2.Text = "75";
                lb14a.Text = "26";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "6", false) == 0)
            {
                // The lbTel3 value "6" is a single digit, and the stored text becomes "7". These
                // labels carry no zero padding, so "06" would not match this branch.
                lbTel3.Text = "7";
                lb6a.Text = "54";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "34", false) == 0)
            {
                lbTel3.Text = "35";
                lb14a.Text = "93";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "53", false) == 0)
            {
                lbTel3.Text = "54";
                lb13a.Text = "08";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "71", false) == 0)
            {
                lbTel3.Text = "72";
                lb11a.Text = "07";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else
            {
                // This is the error path for lb4 and mirrors the other handlers.
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }
        /// <summary>
        /// Unlike the other handlers, every branch here writes into lb1a and shows goed1. Each
        /// lbTel label is accepted at the same four values (1, 21, 41, 61). Because lbTel1 is
        /// checked first, when lbTel1 and lbTel2 both read "1", only lbTel1 advances to "2" and
        /// lb1a shows "10".
        /// </summary>
        private void lb5_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(lbTel1.Text, "1", false) == 0)
            {
                lbTel1.Text = "2";
                lb1a.Text = "10";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "21", false) == 0)
            {
                lbTel1.Text = "22";
                lb1a.Text = "01";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "41", false) == 0)
            {
                lbTel1.Text = "42";
                lb1a.Text = "04";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "61", false) == 0)
            {
                lbTel1.Text = "62";
                lb1a.Text = "30";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "1", false) == 0)
            {
                lbTel2.Text = "2";
                lb1a.Text = "79";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "21", false) == 0)
            {
                lbTel2.Text = "22";
                lb1a.Text = "98";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "41", false) == 0)
            {
                lbTel2.Text = "42";
                lb1a.Text = "69";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "61", false) == 0)
            {
                lbTel2.Text = "62";
                lb1a.Text = "92";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "1", false) == 0)
            {
                lbTel3.Text = "2";
                lb1a.Text = "59";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "21", false) == 0)
            {
                lbTel3.Text = "22";
                lb1a.Text = "09";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "41", false) == 0)
            {
                lbTel3.Text = "42";
                // "100" is the only three-character string written in this file. It is stored as
                // text like the rest, so no numeric width limit applies.
                lb1a.Text = "100";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "61", false) == 0)
            {
                lbTel3.Text = "62";
                lb1a.Text = "70";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else
            {
                // This is reached when no lbTel label holds 1, 21, 41 or 61. lb1a and the counters
                // keep their current text.
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }
        /// <summary>
        /// This handler has the same three-stage lookup. Its lbTel3 branches write into lb12a,
        /// lb16a, lb15a and lb14a, and each write carries the goed label that matches that lbNa
        /// number's parity.
        /// </summary>
        private void lb6_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(lbTel1.Text, "16", false) == 0)
            {
                lbTel1.Text = "17";
                lb16a.Text = "51";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "26", false) == 0)
            {
                lbTel1.Text = "27";
                lb6a.Text = "51";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "54", false) == 0)
            {
                lbTel1.Text = "55";
                lb14a.Text = "43";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "73", false) == 0)
            {
                lbTel1.Text = "74";
                lb13a.Text = "23";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "18", false) == 0)
            {
                lbTel2.Text = "19";
                lb18a.Text = "27";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "31", false) == 0)
            {
                lbTel2.Text = "32";
                lb11a.Text = "89";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "52", false) == 0)
            {
                lbTel2.Text = "53";
                lb12a.Text = "86";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "72", false) == 0)
            {
                lbTel2.Text = "73";
                // lb12a is written by both lbTel2 branches "52" and "72" and by lbTel3 "12", each
                // with a different string. The last accepted click decides its text.
                lb12a.Text = "28";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "12", false) == 0)
            {
                lbTel3.Text = "13";
                lb12a.Text = "85";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "36", false) == 0)
            {
                lbTel3.Text = "37";
                lb16a.Text = "95";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "55", false) == 0)
            {
                lbTel3.Text = "56";
                lb15a.Text = "06";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "74", false) == 0)
            {
                lbTel3.Text = "75";
                lb14a.Text = "37";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else
            {
                // This is the error path for lb6. fout1 stays visible until bthulp_Click hides it.
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }
        /// <summary>
        /// This handler has the longest lbTel1 table in this file, with six values. "2" and "22"
        /// both write "11" into lb2a, and "12" and "32" both write "11" into lb12a, so lb2a and
        /// lb12a end with the same text whichever of their branches fires.
        /// </summary>
        private void lb7_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(lbTel1.Text, "2", false) == 0)
            {
                lbTel1.Text = "3";
                lb2a.Text = "11";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "12", false) == 0)
            {
                lbTel1.Text = "13";
                lb12a.Text = "11";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "22", false) == 0)
            {
                lbTel1.Text = "23";
                lb2a.Text = "11";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "32", false) == 0)
            {
                lbTel1.Text = "33";
                lb12a.Text = "11";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "58", false) == 0)
            {
                // Trace: lbTel1 "58" and a click on lb7 give lbTel1 "59", lb18a "47", and goed2
                // plus goedx shown.
                lbTel1.Text = "59";
                lb18a.Text = "47";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "78", false) == 0)
            {
                lbTel1.Text = "79";
                lb18a.Text = "73";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "6", false) == 0)
            {
                lbTel2.Text = "7";
                lb6a.Text = "74";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "25", false) == 0)
            {
                lbTel2.Text = "26";
                lb5a.Text = "58";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "46", false) == 0)
            {
                lbTel2.Text = "47";
                lb6a.Text = "64";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "75", false) == 0)
            {
                lbTel2.Text = "76";
                lb15a.Text = "25";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "9", false) == 0)
            {
                // The text grows from one digit to two here ("9" becomes "10"). Because the
                // comparison is on strings, a later handler must list "10", not "010", to accept
                // the next click.
                lbTel3.Text = "10";
                lb9a.Text = "51";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "38", false) == 0)
            {
                lbTel3.Text = "39";
                lb18a.Text = "97";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "44", false) == 0)
            {
                lbTel3.Text = "45";
                lb4a.Text = "70";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "65", false) == 0)
            {
                lbTel3.Text = "66";
                lb5a.Text = "74";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else
            {
                // This is reached when none of the fourteen lb7 branches matches. No lbTel text
                // advances.
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }
        /// <summary>
        /// This handler has the same lookup order. The lbTel1 values 43 and 63 both write into lb3a
        /// with different strings, and lbTel3 "48" writes into lb8a, as does lbTel1 "28".
        /// </summary>
        private void lb8_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(lbTel1.Text, "18", false) == 0)
            {
                lbTel1.Text = "19";
                lb18a.Text = "71";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "28", false) == 0)
            {
                lbTel1.Text = "29";
                lb8a.Text = "71";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "43", false) == 0)
            {
                lbTel1.Text = "44";
                lb3a.Text = "24";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "63", false) == 0)
            {
                lbTel1.Text = "64";
                lb3a.Text = "32";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "14", false) == 0)
            {
                lbTel2.Text = "15";
                lb14a.Text = "67";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "36", false) == 0)
            {
                lbTel2.Text = "37";
                lb16a.Text = "84";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "49", false) == 0)
            {
                lbTel2.Text = "50";
                lb9a.Text = "61";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "67", false) == 0)
            {
                lbTel2.Text = "68";
                lb7a.Text = "32";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "2", false) == 0)
            {
                lbTel3.Text = "3";
                lb2a.Text = "58";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "32", false) == 0)
            {
                lbTel3.Text = "33";
                lb12a.Text = "91";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "48", false) == 0)
            {
                lbTel3.Text = "49";
                // lb8a can receive "71" from lbTel1 "28", "74" from lbTel1 "48" in lb4_Click, or
                // "30" from lbTel3 "48" here. Its final text depends on click order.
                lb8a.Text = "30";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "77", false) == 0)
            {
                lbTel3.Text = "78";
                lb17a.Text = "67";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else
            {
                // This is the error path for lb8 and changes only Visible flags.
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }
        /// <summary>
        /// This is the last handler in this file, with the same order as the rest. Four of its
        /// branches (lbTel1 "80", lbTel2 "20" and "40", lbTel3 "80") write into lb20a and therefore
        /// show goed3 instead of goed1 or goed2.
        /// </summary>
        private void lb9_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(lbTel1.Text, "14", false) == 0)
            {
                lbTel1.Text = "15";
                lb14a.Text = "31";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "24", false) == 0)
            {
                lbTel1.Text = "25";
                lb4a.Text = "31";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "57", false) == 0)
            {
                lbTel1.Text = "58";
                lb17a.Text = "46";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel1.Text, "80", false) == 0)
            {
                lbTel1.Text = "81";
                lb20a.Text = "93";
                goed3.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "20", false) == 0)
            {
                lbTel2.Text = "21";
                lb20a.Text = "07";
                goed3.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "40", false) == 0)
            {
                // lbTel2 "20" above and "40" here both target lb20a, with "07" and "80"
                // respectively. Which string remains depends on which branch fired last.
                lbTel2.Text = "41";
                lb20a.Text = "80";
                goed3.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "51", false) == 0)
            {
                lbTel2.Text = "52";
                lb11a.Text = "96";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel2.Text, "73", false) == 0)
            {
                lbTel2.Text = "74";
                lb13a.Text = "27";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "19", false) == 0)
            {
                lbTel3.Text = "20";
                lb19a.Text = "15";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "24", false) == 0)
            {
                lbTel3.Text = "25";
                lb4a.Text = "39";
                goed2.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "59", false) == 0)
            {
                lbTel3.Text = "60";
                // Both lbTel3 branches "19" and "59" write into lb19a, with "15" and "02", and
                // each shows goed1 because 19 is odd.
                lb19a.Text = "02";
                goed1.Visible = true;
                goedx.Visible = true;
            }
            else if (Operators.CompareString(lbTel3.Text, "80", false) == 0)
            {
                lbTel3.Text = "81";
                lb20a.Text = "97";
                goed3.Visible = true;
                goedx.Visible = true;
            }
            else
            {
                // This is the error path for lb9. As in every number handler here, a wrong click
                // leaves all lbTel and lbNa text untouched.
                fout1.Visible = true;
                foutx.Visible = true;
            }
        }
    }
}
