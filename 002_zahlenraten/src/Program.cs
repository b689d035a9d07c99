namespace zahlen_raten
{
    internal static class Program
    {
        // My.MyApplication makes Form1 the main form and runs it until it is closed.
        [global::System.STAThread]
        internal static void Main(string[] args)
        {
            new My.MyApplication().Run(args);
        }
    }
}
