// Stand-in for the maker's framework: namespaces that the 740 transfer imports (using) without calling anything
// in them. Each holds only an empty class, so that the namespace exists.
namespace RALNELIA.Framework.CS.Base.Serv_Utility.Extensions.DataSet
{
    /// <summary>Extensions of the data sets: none is called by the 740 parts.</summary>
    public static class DataSetExtensions { }
}

namespace Bridator.Framework.Base.Serv_Utility.Style
{
    /// <summary>Styles of the forms: none is used by the 740 parts.</summary>
    public static class Stili { }
}
