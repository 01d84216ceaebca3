// Stand-in for the maker's framework (RALNELIA.Framework.CS.Base.Serv_Utility.Configuration): not the real library,
// only the members that the 740 transfer calls: the database settings, the message texts, the users service.
using System;
using System.Collections.Generic;
using System.IO;
using System.Xml;
using Bridator.Framework.Base.Pres_Utenti;
using Bridator.Framework.Base.Serv_DefBase;

namespace RALNELIA.Framework.CS.Base.Serv_Utility
{
    public class Configuration
    {
        /// <summary>Name of the settings file that InitializeDbConfig reads in the folder it is given.</summary>
        public const string NomeFileDbConfig = "DBCONFIG.INI";

        private readonly Dictionary<string, string> _dicMessaggi = new Dictionary<string, string>();

        /// <summary>The users service the procedure works with (PrepareUtenti).</summary>
        public static object Utenti { get; private set; }

        /// <summary>
        /// Reads strDir\DBCONFIG.INI, lines "Key=Value" (';' starts a comment): TipoSql (SqlServer, MySql, Oracle,
        /// Access), Server, Port, User, Password, DbUnico (1/0), NomeDbUnico. Keys left out keep DbConfig's defaults.
        /// The result becomes DbConfig.Current, the configuration the data access connects with.
        /// </summary>
        public static DbConfig InitializeDbConfig(string strDir)
        {
            DbConfig objConfig = new DbConfig();
            foreach (string strRiga in File.ReadAllLines(Utils.PercorsoLocale(strDir.TrimEnd('\\', '/') + "\\" + NomeFileDbConfig)))
            {
                int intUguale = strRiga.IndexOf('=');
                if (strRiga.TrimStart().StartsWith(";") || intUguale < 0)
                    continue;
                string strValore = strRiga.Substring(intUguale + 1).Trim();
                switch (strRiga.Substring(0, intUguale).Trim().ToUpperInvariant())
                {
                    case "TIPOSQL": objConfig.TipoSql = (DbConfig.enSupportedSql)Enum.Parse(typeof(DbConfig.enSupportedSql), strValore, true); break;
                    case "SERVER": objConfig.Server = strValore; break;
                    case "PORT": objConfig.Port = int.Parse(strValore); break;
                    case "USER": objConfig.User = strValore; break;
                    case "PASSWORD": objConfig.Password = strValore; break;
                    case "DBUNICO": objConfig.DbUnico = strValore == "1" || strValore.ToUpperInvariant() == "TRUE"; break;
                    case "NOMEDBUNICO": objConfig.NomeDbUnico = strValore; break;
                }
            }
            DbConfig.Current = objConfig;
            return objConfig;
        }

        /// <summary>
        /// Loads the messages of strFile: a root element holding elements &lt;Messaggio Codice="..."&gt;text&lt;/Messaggio&gt;.
        /// A file that does not exist loads none.
        /// </summary>
        public void LoadMsgFromXml(string strFile)
        {
            string strPercorso = Utils.PercorsoLocale(strFile);
            if (!File.Exists(strPercorso))
                return;
            XmlDocument doc = new XmlDocument();
            doc.Load(strPercorso);
            foreach (XmlNode nodo in doc.DocumentElement.SelectNodes("Messaggio"))
                _dicMessaggi[nodo.Attributes["Codice"].Value] = nodo.InnerText.Trim();
        }

        /// <summary>The text of the message strCodice; for one not loaded, "Messaggio " + strCodice.</summary>
        public string GetStringa(string strCodice)
        {
            string strTesto;
            return _dicMessaggi.TryGetValue(strCodice, out strTesto) ? strTesto : "Messaggio " + strCodice;
        }

        /// <summary>Keeps the users service objUtenti for the procedure; false when there is none.</summary>
        public static bool PrepareUtenti(object objUtenti, SHRGestioneUtenti.Procedure enProcedura, SHRGestioneUtenti.ProcedureAnno enAnno)
        {
            Utenti = objUtenti;
            return objUtenti != null;
        }
    }
}
