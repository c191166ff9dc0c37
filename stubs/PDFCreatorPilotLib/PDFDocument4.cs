// Stand-in for the COM PDF library PDFCreatorPilotLib, which can't be had here: only the type that
// DllModelli2018 declares. No member of it is called, so it has none.
namespace PDFCreatorPilotLib
{
    public class PDFDocument4
    {
    }
}
