// Stand-in for the maker's framework (RALNELIA.Framework.CS.Base.Serv_Utility.Profile): not the real library,
// only the members that the 740 transfer calls: it times the steps of a run.
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;

namespace RALNELIA.Framework.CS.Base.Serv_Utility
{
    public class Profile
    {
        private readonly Stack<Stopwatch> _stkTempi = new Stack<Stopwatch>();
        private bool _bolAbilitato;
        private string _strFileLog;

        /// <summary>Turns the timing on; each step goes as a line to strFileLog, or to the trace when it is null.</summary>
        public void EnableLogTiming_Net(string strFileLog)
        {
            _bolAbilitato = true;
            _strFileLog = strFileLog;
        }

        /// <summary>Starts timing a step (steps nest).</summary>
        public void BeginTime_Net()
        {
            _stkTempi.Push(Stopwatch.StartNew());
        }

        /// <summary>Ends the step begun last and logs "strDescrizione: N ms".</summary>
        public void EndTime_Net(string strDescrizione)
        {
            long lngMs = _stkTempi.Count > 0 ? _stkTempi.Pop().ElapsedMilliseconds : 0;
            if (!_bolAbilitato)
                return;
            string strRiga = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") + " " + strDescrizione + ": " + lngMs + " ms";
            if (_strFileLog == null)
                Trace.WriteLine(strRiga);
            else
                File.AppendAllText(Utils.PercorsoLocale(_strFileLog), strRiga + Environment.NewLine);
        }
    }
}
