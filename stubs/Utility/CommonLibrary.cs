// Stand-in for the maker's framework (RALNELIA.Framework.CS.Base.Serv_Utility.CommonLibrary): not the real library,
// only the members that the 740 transfer calls: the working folders of the program and its years.
namespace RALNELIA.Framework.CS.Base.Serv_Utility
{
    public static class CommonLibrary
    {
        /// <summary>Folders of the program, without drive; the program sets them at start.</summary>
        public static class Path
        {
            public static string Prg { get; set; } = "";
            public static string Tab { get; set; } = "";
            public static string Log { get; set; } = "";
            public static string Elab { get; set; } = "";
            public static string Tmp { get; set; } = "";
            public static string Cfg { get; set; } = "";
            /// <summary>Folder of one archive; "xxx" stands for the archive number.</summary>
            public static string Arc { get; set; } = "";
        }

        /// <summary>The years the program works on (its archives are TELROTRO-2025, its previous year's TELROTRO-2024).</summary>
        public static class Ambient
        {
            public static string Anno_Corr { get; set; } = "2025";
            public static string Anno_Prec { get; set; } = "2024";
        }
    }
}
