// Start of the transfer from accounting: hands the command line to DoapTra740.Run.
static class Program
{
    [System.STAThread]
    static int Main()
    {
        return new RALNELIA.daltadex.Base.Doap_Tra740.DoapTra740().Run(System.Environment.GetCommandLineArgs()) ? 0 : 1;
    }
}
