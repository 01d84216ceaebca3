// Stand-in for the maker's framework (RALNELIA.Framework.CS.Base.Serv_Utility.ES529): not the real library,
// only what the 740 transfer uses: the kinds of declaration.
namespace RALNELIA.Framework.CS.Base.Serv_Utility
{
    public static class ES529
    {
        public enum TipoDichiarazione
        {
            Ordinaria = 1,
            Corretta = 2,
            Integrativa = 3,
            Rettificativa = 4,
            IntegrativaArt2c10 = 5
        }
    }
}
