/*
 * Keeps per-instance state for building PDFs from a folder of template files, and checks that all
 * ten expected template PDFs are present in a given folder. The constructor sets the state before
 * any other member runs.
 */
using System;
using System.IO;

using ADODB;
using Microsoft.VisualBasic;
using PDFCreatorPilotLib;
using System.Windows.Forms;

namespace DllModelli2018
{
    public partial class clsCreaModelli
    {
        /// <summary>
        /// Main PDF document object; starts null and is not created here.
        /// </summary>
        PDFDocument4 PDFPrincipale;
        string IDs;
        string StrTmp;
        string PathModelli;
        frmLista FrmL;

        public clsCreaModelli()
        {
            PDFPrincipale = null;
            IDs = "";
            // Temp folder taken from the TEMP environment variable; it is null if that variable is
            // unset.
            StrTmp = System.Environment.GetEnvironmentVariable("TEMP");
            PathModelli = "";
            FrmL = new frmLista();
        }

        /// <summary>
        /// Returns true only if all ten named files exist under Pathm, stopping at the first
        /// missing one; if AllegatoIII.pdf is absent, it returns false without checking the rest.
        /// </summary>
        bool ControllaEsistenzaModelli(string Pathm)
        {
            bool esistono = File.Exists(Pathm + @"\AllegatoI.pdf");
            if (!esistono) return esistono;
            esistono = File.Exists(Pathm + @"\AllegatoII.pdf");
            if (!esistono) return esistono;
            esistono = File.Exists(Pathm + @"\AllegatoIII.pdf");
            if (!esistono) return esistono;
            esistono = File.Exists(Pathm + @"\AllegatoIV-23febb.pdf");
            if (!esistono) return esistono;
            esistono = File.Exists(Pathm + @"\AllegatoV_1marzo.pdf");
            if (!esistono) return esistono;
            esistono = File.Exists(Pathm + @"\AllegatoVI.pdf");
            if (!esistono) return esistono;
            esistono = File.Exists(Pathm + @"\AllegatoVII.pdf");
            if (!esistono) return esistono;
            esistono = File.Exists(Pathm + @"\AllegatoVIII.pdf");
            if (!esistono) return esistono;
            esistono = File.Exists(Pathm + @"\AllegatoIX.pdf");
            if (!esistono) return esistono;
            esistono = File.Exists(Pathm + @"\AllegatoX.pdf");
            return esistono;
        }
    }
}
