// Stand-in for the maker's framework (Bridator.Framework.Base.Serv_Utility.GestioneDataSet): not the real library,
// only the members that the 740 parts call.
using Bridator.Framework.Base.Serv_DefBase;

namespace Bridator.Framework.Base.Serv_Utility
{
    public static class GestioneDataSet
    {
        /// <summary>Merges the rows of dsOrigine into dsDestinazione (same key: the origin's values win) and returns dsDestinazione.</summary>
        public static DataSetBase EseguiMerge(DataSetBase dsDestinazione, DataSetBase dsOrigine)
        {
            dsDestinazione.Merge(dsOrigine);
            return dsDestinazione;
        }
    }
}
