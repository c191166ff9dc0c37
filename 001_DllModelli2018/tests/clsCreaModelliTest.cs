using System.Reflection;
using System.Windows.Forms;
using Xunit;

namespace DllModelli2018.Tests
{
    public class clsCreaModelliTest
    {
        // Windows Forms needs an X display: the README's test command runs this under xvfb-run.
        [Fact]
        public void Creato_HaLaSuaFormDellaLista()
        {
            var modelli = new clsCreaModelli();

            var lista = typeof(clsCreaModelli).GetField("FrmL", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(modelli);
            Assert.IsAssignableFrom<Form>(lista);
        }
    }
}
