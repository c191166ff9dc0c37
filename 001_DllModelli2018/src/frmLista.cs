using System.Windows.Forms;

namespace DllModelli2018
{
    /// <summary>
    /// The list form that clsCreaModelli creates with itself.
    /// </summary>
    public class frmLista : Form
    {
    }
}
