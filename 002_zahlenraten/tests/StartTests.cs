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
            var uhr = new Timer { Interval = 200 };
            uhr.Tick += (sender, e) =>
            {
                uhr.Stop();
                geoeffnet = Application.OpenForms.Count > 0 ? Application.OpenForms[0] : null;
                geoeffnet?.Close();
            };
            uhr.Start();
            Program.Main(new string[0]);
            Assert.IsType<Form1>(geoeffnet);
        }
    }
}
