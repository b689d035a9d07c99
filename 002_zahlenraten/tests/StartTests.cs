/*
 * Runs the real startup from a test and inspects the window from a timer tick, because Main blocks
 * until that window closes. The tick checks the keys' layout, then closes the form so Main returns
 * and the asserts run.
 */
using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace zahlen_raten.Tests
{
    public class StartTests
    {
        [Fact]
        public void Main_oeffnet_Form1_als_Hauptfenster()
        {
            Form geoeffnet = null;
            // Both flags start at the failing value, so if Form1 is never found, both asserts
            // fail.
            bool allesDa = false, ueberlappt = true;
            // A Windows Forms timer ticks through the message loop, so it fires only once Main is
            // running the form.
            var uhr = new Timer { Interval = 200 };
            uhr.Tick += (sender, e) =>
            {
                uhr.Stop();
                geoeffnet = Application.OpenForms.Count > 0 ? Application.OpenForms[0] : null;
                if (geoeffnet is Form1 frm)
                {
                    // Every key, C, Neu and the info line lie inside the window, none hidden by another key.
                    Control[] tasten = { frm.CmdZ0, frm.CmdZ1, frm.CmdZ2, frm.CmdZ3, frm.CmdZ4, frm.CmdZ5, frm.CmdZ6, frm.CmdZ7, frm.CmdZ8, frm.CmdZ9, frm.CmdCE };
                    allesDa = tasten.Concat(new Control[] { frm.CmdNeu, frm.LblInfo })
                        .All(c => frm.Contains(c) && c.Parent.ClientRectangle.Contains(c.Bounds));
                    ueberlappt = tasten.Any(a => tasten.Any(b => a != b && a.Bounds.IntersectsWith(b.Bounds)));
                }
                // Closing the form ends the application run and lets Main return.
                geoeffnet?.Close();
            };
            uhr.Start();
            Program.Main(new string[0]);
            Assert.IsType<Form1>(geoeffnet);
            Assert.True(allesDa);
            Assert.False(ueberlappt);
        }
    }
}
