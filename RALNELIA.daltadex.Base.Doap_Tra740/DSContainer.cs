/*
 * Caches data sets by name and records which name plus current DichCorr pairs have already been
 * read. Load serves a repeated pair from the cache, merges a fresh read into an existing set when
 * DichCorr differs, or reads and stores a new set. DichCorr should be set before calling Load,
 * since it forms part of the read key.
 */
using System.Collections.Generic;
using Bridator.daltadex.Base.Serv_Persistenza;
using System.Data;
using Bridator.Framework.Base.Serv_DefBase;
using Bridator.Framework.Base.Acda_Accesso;
using System.Windows.Forms;
using System.Linq;
using Bridator.Framework.Base.Serv_Utility;

namespace RALNELIA.daltadex.Base.Doap_Tra740
{
  public class DSContainer
  {
    public Dictionary<string, DataSetBase> colContainer = new Dictionary<string, DataSetBase>();
    public List<string> lstLockedDich = new List<string>();
    public List<string> lstRecIdx = new List<string>();
    public string DichCorr = "";
    public DSContainer()
    {
    }

    public DataSetBase Load(DataSetBase ds, string strTableName, Conditions objConditions, string strQuery4Ds, out DataRow[] aDrOut, bool bolFirst = false)
    {
      DataSetBase objDsRet = null;
      aDrOut = null;
      // A set is read from storage once per name and DichCorr value, while colContainer itself is
      // keyed by name only.
      string strKey = ds.DataSetName + DichCorr;
      if (lstRecIdx.Contains(strKey))
      {
        objDsRet = colContainer[ds.DataSetName];
        aDrOut = objDsRet.Tables[strTableName].Select(strQuery4Ds);
      }
      else
      {
        if (colContainer.ContainsKey(ds.DataSetName))
        {
          objDsRet = colContainer[ds.DataSetName];
          DataSetBase objNewDs = AcdaGenerico.FindBy(ds, strTableName, objConditions);
          // When the new read has no rows, the cached set is returned unchanged and aDrOut stays
          // null.
          if (objNewDs.Tables[strTableName].Rows != null && objNewDs.Tables[strTableName].Rows.Count > 0)
          {
            objDsRet = GestioneDataSet.EseguiMerge(objDsRet, objNewDs);
            aDrOut = objDsRet.Tables[strTableName].Select(strQuery4Ds);
          }
        }
        else
        {
          objDsRet = AcdaGenerico.FindBy(ds, strTableName, objConditions);
          // Rebuilding the dictionary puts this entry ahead of the existing ones in enumeration
          // order.
          if (bolFirst) colContainer = new Dictionary<string, DataSetBase>() { { ds.DataSetName, objDsRet } }.Concat(colContainer).ToDictionary(k => k.Key, v => v.Value);
          else colContainer.Add(ds.DataSetName, objDsRet);
          // A first read returns every row of the table, not the strQuery4Ds subset.
          aDrOut = objDsRet.Tables[strTableName].Select();
        }
        if (lstRecIdx.Contains(strKey)) MessageBox.Show(strKey);
        lstRecIdx.Add(strKey);
      }
      return objDsRet;
    }

  }
  /// <summary>
  /// Plain holder of strings and flags, with empty or false defaults.
  /// </summary>
  internal class clsExtDicInfo
  {
    internal string KeyNumDic = "";
    internal bool PronSta = false;
    internal bool CheckPassed = false;
    internal string InitialPeriod = "";
    internal string FinalPeriod = "";
    internal string IniPerPrec = "";
    internal string FinPerPrec = "";
    internal string SoloUnico = "";
  }
}
