/*
 * Copies two sections of an imported declaration from temporary import rows into the archive
 * tables of the current declaration. For each target table the code builds the filter with
 * _PrepareCondition, loads through _objDsContanier, and reuses the first returned row or creates a
 * detached one keyed to _drAnagragrafica740. It then attaches the ColorId event handler and
 * assigns the fields. Only when AreaUpd is set does it add the row, mark sections in
 * _drQuadriCompilati740 and write the checklist, and it detaches the handler in every case. Both
 * methods end with _WriteDataChkListContab and dereference _drAnagragrafica740,
 * _drQuadriCompilati740 and _objTrasferimentiEventHandler.ColorId, so all three must already be
 * set when they are called.
 */
namespace RALNELIA.daltadex.Base.Doap_Tra740
{
    using System;
    using System.Data;
    using System.Windows.Forms;
    using Bridator.Framework.Base.Serv_DefBase;
    using Bridator.Framework.Base.Serv_Utility;
    using Bridator.daltadex.Base.Serv_Persistenza;
    using RALNELIA.Framework.CS.Base.Serv_Utility;
    using RALNELIA.daltadex.Base.Serv_PerSysTracont;

    public partial class DoapTra740 
    {
        /// <summary>
        /// Esegue il trasferimento del Quadro AC - Acconti
        /// </summary>
        void _QuadroAcc(DataRow dr)
        {
            Conditions conWhere;
            string strQuery4Ds;

            // Throws InvalidCastException unless dr belongs to the X813Acc table of dsTmpTraPF.
            dsTmpTraPF.X813AccRow drAcc = (dsTmpTraPF.X813AccRow)dr;

            ds740_030 ds740_030 = new ds740_030();
            _PrepareCondition(ds740_030._740_030.TableName, out conWhere, out strQuery4Ds);
            System.Data.DataRow[] drr;
            // Load returns the dataset used from here on, and drr receives the matching rows, of
            // which only the first is used.
            ds740_030 = (ds740_030)_objDsContanier.Load(ds740_030, ds740_030._740_030.TableName, conWhere, strQuery4Ds, out drr, true);
            ds740_030._740_030Row dr030;
            // With no stored row, a new detached row gets the 030 keys. int.Parse needs a numeric
            // KeyDic: "0016" gives Sys_NumDic 16, while a non-numeric key throws FormatException.
            // AreaUpd starts false, so this new row reaches the table only if AreaUpd is true at
            // the check further down.
            if (drr == null || drr.Length == 0)
            {
                dr030 = ds740_030._740_030.New_740_030Row();
                dr030.ChiavePadre = _drAnagragrafica740.KeyDic;
                dr030.ChiaveCustom = "030";
                dr030.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
                dr030.Sys_NumDic = int.Parse(dr030.ChiavePadre);
                dr030.AreaUpd = false;
            }
            else dr030 = (ds740_030._740_030Row)drr[0];

            // The handler is attached before any field assignment and removed only after the
            // AreaUpd check, so every assignment below is made while it is attached.
            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr030);

            if (!drAcc.X813_TraCre)
            {
                // Each amount is converted to text and parsed back through Calcoli.ValLong before
                // it is stored.
                dr030.N37 = Calcoli.ValLong(drAcc.X813_N37.ToString());
                dr030.LC1_c5 = Calcoli.ValLong(drAcc.X813_LC1_c5.ToString());
                dr030.LM44 = Calcoli.ValLong(drAcc.X813_LM44.ToString());
                dr030.V5 = Calcoli.ValLong(drAcc.X813_V5.ToString());
                dr030.V13 = Calcoli.ValLong(drAcc.X813_V13.ToString());

                dr030.LibProf_CrePrecF24 = Calcoli.ValLong(drAcc.X813_EccVerF24.ToString());

                dr030.Q49EccF24 = Calcoli.ValLong(drAcc.X813_Q49EccF24.ToString());
                dr030.M18c3 = Calcoli.ValLong(drAcc.X813_M18c3.ToString());
                dr030.M32c4 = Calcoli.ValLong(drAcc.X813_M32c4.ToString());
                dr030.W6EccComF24 = Calcoli.ValLong(drAcc.X813_W6EccComF24.ToString());
                dr030.W7EccComF24 = Calcoli.ValLong(drAcc.X813_W7EccComF24.ToString());
                dr030.X58CreImpF24 = Calcoli.ValLong(drAcc.X813_X58CreImpF24.ToString());

                dr030.CR7DiCui = Calcoli.ValLong(drAcc.X813_CR7DiCui.ToString());
                dr030.CR9DiCui = Calcoli.ValLong(drAcc.X813_CR9DiCui.ToString());
                dr030.CR12DiCuiF24 = Calcoli.ValLong(drAcc.X813_CR12DiCuiF24.ToString());
                dr030.CR13DiCuiF24 = Calcoli.ValLong(drAcc.X813_CR13DiCuiF24.ToString());
                dr030.CR16DiCui = Calcoli.ValLong(drAcc.X813_CR16DiCui.ToString());
                dr030.CR17DiCui = Calcoli.ValLong(drAcc.X813_CR17DiCui.ToString());
                dr030.CR30DiCui = Calcoli.ValLong(drAcc.X813_CR30DiCui.ToString());
                dr030.CR31DiCui = Calcoli.ValLong(drAcc.X813_CR31DiCui.ToString());
                dr030.CompF24RT = Calcoli.ValLong(drAcc.X813_CompF24RT.ToString());
                dr030.CreIvsUti = Calcoli.ValLong(drAcc.X813_CreIvsUti.ToString());
                // CreIvsF24 is copied as it is, without the ValLong conversion used for the other
                // fields in this group.
                dr030.CreIvsF24 = drAcc.X813_CreIvsF24;
            }

            if (!drAcc.X813_TraAcc)
            {
                dr030.IAcc = drAcc.X813_RN_IAcc;
                dr030.IIAcc = drAcc.X813_RN_IIAcc;
                dr030.LC1_IAcc = drAcc.X813_LC1_IAcc;
                dr030.LC1_IIAcc = drAcc.X813_LC1_IIAcc;
                dr030.IAcc_LM45 = drAcc.X813_IAcc_LM;
                dr030.IIAcc_LM45 = drAcc.X813_IIAcc_LM;
                dr030.V11DovutoDaPF = drAcc.X813_V11DovutoDaPF;

                dr030.LibProf_IAcc = drAcc.X813_CLP_R1_IAcc;
                dr030.LibProf_IIAcc = drAcc.X813_CLP_R1_IIAcc;

                dr030.Q49IAccdovuto = drAcc.X813_Q49IAccdovuto;
                dr030.Q49IIAccdovuto = drAcc.X813_Q49IIAccdovuto;
                dr030.M18IAccDov = drAcc.X813_M18IAccDov;
                dr030.M18IIAccDov = drAcc.X813_M18IIAccDov;
                dr030.M32IAccDov = drAcc.X813_M32IAccDov;
                dr030.M32IIAccDov = drAcc.X813_M32IIAccDov;
                dr030.W6IAccDov = drAcc.X813_W6IAccDov;
                dr030.W6IIAccDov = drAcc.X813_W6IIAccDov;
                dr030.W7IAccDov = drAcc.X813_W7IAccDov;
                dr030.W7IIAccDov = drAcc.X813_W7IIAccDov;

                // With _bolFlagDaFileTelem set, the same source amounts that fill the due fields
                // above are also written to the matching F24 fields. For example, X813_RN_IAcc =
                // 500 puts 500 into both IAcc and IAccF24.
                if (_bolFlagDaFileTelem)
                {
                    dr030.IAccF24 = drAcc.X813_RN_IAcc;
                    dr030.IIAccF24 = drAcc.X813_RN_IIAcc;
                    dr030.LC1_IAccF24 = drAcc.X813_LC1_IAcc;
                    dr030.LC1_IIAccF24 = drAcc.X813_LC1_IIAcc;
                    dr030.IAccF24_LM45 = drAcc.X813_IAcc_LM;
                    dr030.IIAccF24_LM45 = drAcc.X813_IIAcc_LM;

                    dr030.LibProf_IAccF24 = drAcc.X813_CLP_R1_IAcc;
                    dr030.LibProf_IIAccF24 = drAcc.X813_CLP_R1_IIAcc;

                    dr030.Q49IAccver = drAcc.X813_Q49IAccdovuto;
                    dr030.Q49IIAccver = drAcc.X813_Q49IIAccdovuto;
                    dr030.M18IAccVerF24 = drAcc.X813_M18IAccDov;
                    dr030.M18IIAccVerF24 = drAcc.X813_M18IIAccDov;
                    dr030.M32IAccVerF24 = drAcc.X813_M32IAccDov;
                    dr030.M32IIAccVerF24 = drAcc.X813_M32IIAccDov;
                    dr030.W6IAccVerF24 = drAcc.X813_W6IAccDov;
                    dr030.W6IIAccVerF24 = drAcc.X813_W6IIAccDov;
                    dr030.W7IAccVerF24 = drAcc.X813_W7IAccDov;
                    dr030.W7IIAccVerF24 = drAcc.X813_W7IIAccDov;
                }

                // V11VersatodaF24 is copied whenever X813_TraAcc is false, whatever the value of
                // _bolFlagDaFileTelem.
                dr030.V11VersatodaF24 = drAcc.X813_V11VersatodaF24;
            }
            // When AreaUpd is false, a new row is never added to the table, and the section flags
            // and the checklist are left as they were.
            if (dr030.AreaUpd)
            {

                // Detached means the row was created above. Rows returned by Load already belong
                // to the table, and DataTable refuses to add a row twice.
                if (dr030.RowState == System.Data.DataRowState.Detached)
                    ds740_030._740_030.Add_740_030Row(dr030);

                _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr030.ForzaQuadro, ds740_030);

                // "X" marks these sections as compiled and to be recalculated. _shrmTipoDich must
                // be copied before _WriteChkListContab runs.
                _drQuadriCompilati740.RichVers = "X";
                _drQuadriCompilati740.CompRedditi = "X";
                _drQuadriCompilati740.Ricalcola740 = "X";
                _shrmTipoDich = _shrTipoDichiarazione;
                _WriteChkListContab();
            }
            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr030);

            // Same load-or-create pattern for table 740_152, whose new row also carries ChiaveMov
            // "0001".
            ds740_152 ds740_152 = new ds740_152();
            _PrepareCondition(ds740_152._740_152.TableName, out conWhere, out strQuery4Ds);
            System.Data.DataRow[] drr152;
            ds740_152 = (ds740_152)_objDsContanier.Load(ds740_152, ds740_152._740_152.TableName, conWhere, strQuery4Ds, out drr152, true);
            ds740_152._740_152Row dr152;

            if (drr152 == null || drr152.Length == 0)
            {
                dr152 = ds740_152._740_152.New_740_152Row();
                dr152.ChiavePadre = _drAnagragrafica740.KeyDic;
                dr152.ChiaveCustom = "152";
                dr152.ChiaveMov = "0001";
                dr152.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
                dr152.Sys_NumDic = int.Parse(dr152.ChiavePadre);
                dr152.AreaUpd = false;
            }
            else
                dr152 = (ds740_152._740_152Row)drr152[0];

            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr152);

            // When Calc_Ivs equals 2, no 152 field is assigned from the source row.
            if (dr152.Calc_Ivs != 2)
            {
                if (!drAcc.X813_TraCre)
                {
                    dr152.CredAnnoPrecF24 = Calcoli.ValLong(drAcc.X813_CredAnnoPrecF24.ToString());
                    dr152.Old_CrePrecComp = Calcoli.ValLong(drAcc.X813_Old_CrePrecComp.ToString());
                }

                if (!drAcc.X813_TraAcc)
                {
                    // Here the test is the reverse of the 030 block: the old instalment fields are
                    // written only when _bolFlagDaFileTelem is false.
                    if (!_bolFlagDaFileTelem)
                    {
                        dr152.Old_IRata = drAcc.X813_IVS_Old_IRata;
                        dr152.Old_IIRata = drAcc.X813_IVS_Old_IIRata;
                    }
                }
            }

            // Unlike the 030 row, this table gets no ControllaForzaturaQuadro call before it is
            // flagged.
            if (dr152.AreaUpd)
            {
                if (dr152.RowState == System.Data.DataRowState.Detached)
                    ds740_152._740_152.Add_740_152Row(dr152);

                _drQuadriCompilati740.RichIvs = "X";
                _drQuadriCompilati740.Ricalcola740 = "X";
                _shrmTipoDich = _shrTipoDichiarazione;
                _WriteChkListContab();
            }

            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr152);
            // Runs once after both tables, whatever AreaUpd was for either of them.
            _WriteDataChkListContab();
        }

        /// <summary>
        /// Esegue il trasferimento del Quadro RD
        /// </summary>
        void CompileLandIncomeSection(DataRow dr)
        {
            Conditions conWhere;
            string strQuery4Ds;

            // Throws InvalidCastException unless dr belongs to the X814RD table of dsTmpTraPF.
            dsTmpTraPF.X814RDRow drRD = (dsTmpTraPF.X814RDRow)dr;

            ds740_110 ds740_110 = new ds740_110();
            _PrepareCondition(ds740_110._740_110.TableName, out conWhere, out strQuery4Ds);
            System.Data.DataRow[] drr;
            ds740_110 = (ds740_110)_objDsContanier.Load(ds740_110, ds740_110._740_110.TableName, conWhere, strQuery4Ds, out drr, true);
            ds740_110._740_110Row dr740_110;
            // New 110 row built under the same key and AreaUpd rules as the 030 row.
            if (drr == null || drr.Length == 0)
            {
                dr740_110 = ds740_110._740_110.New_740_110Row();
                dr740_110.ChiavePadre = _drAnagragrafica740.KeyDic;
                dr740_110.ChiaveCustom = "110";
                dr740_110.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
                dr740_110.Sys_NumDic = int.Parse(dr740_110.ChiavePadre);
                dr740_110.AreaUpd = false;
            }
            else dr740_110 = (ds740_110._740_110Row)drr[0];

            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr740_110);

            // Description and code are written for a new row, or for a stored one when
            // X814_RipCodif is set and X814_CodifNew is not blank after trimming. For example, a
            // stored row with RipCodif true and CodifNew "   " keeps its values.
            if (dr740_110.RowState == System.Data.DataRowState.Detached || (drRD.X814_RipCodif && !string.IsNullOrEmpty(drRD.X814_CodifNew.Trim())))
            {
                dr740_110.DesAtNew = drRD.X814_DesAtNew;
                dr740_110.CodifNew = drRD.X814_CodifNew;
            }

            // The cessation date is rewritten on every call, for new and stored rows alike.
            dr740_110.DatCessAtt = Tracont.DateTimeToString(drRD.X814_DatCessAtt);

            // BarCon and BarFam are converted with Tracont.OkBarr only on creation, so a stored
            // row keeps its values.
            if (dr740_110.RowState == System.Data.DataRowState.Detached)
            {
                dr740_110.BarCon = Tracont.OkBarr(drRD.X814_BarCon);
                dr740_110.BarFam = Tracont.OkBarr(drRD.X814_BarFam);
            }

            dr740_110.D10Agri = Calcoli.ValLong(drRD.X814_D10Agri.ToString());
            dr740_110.D10Prod = Calcoli.ValLong(drRD.X814_D10Prod.ToString());
            dr740_110.D10Forn = Calcoli.ValLong(drRD.X814_D10Forn.ToString());
            dr740_110.D10CommPiante = Calcoli.ValLong(drRD.X814_D10CommPiante.ToString());
            dr740_110.D10EnergiaRinnov = Calcoli.ValLong(drRD.X814_D10EnergiaRinnov.ToString());
            dr740_110.D10Enoturismo = Calcoli.ValLong(drRD.X814_D10Enoturismo.ToString());

            if (dr740_110.AreaUpd)
            {

                if (dr740_110.RowState == System.Data.DataRowState.Detached)
                    ds740_110._740_110.Add_740_110Row(dr740_110);

                // The force check here reads the Forza column, where the other two tables use
                // ForzaQuadro.
                _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr740_110.Forza, ds740_110);

                _drQuadriCompilati740.RichD = "X";
                _drQuadriCompilati740.CompRedditi = "X";
                _drQuadriCompilati740.Ricalcola740 = "X";
                _shrmTipoDich = _shrTipoDichiarazione;
                _WriteChkListContab();
            }
            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr740_110);

            // Load-or-create for table 740_035, with ChiaveCustom "035".
            ds740_035 ds740_035 = new ds740_035();
            _PrepareCondition(ds740_035._740_035.TableName, out conWhere, out strQuery4Ds);
            System.Data.DataRow[] drr35;
            ds740_035 = (ds740_035)_objDsContanier.Load(ds740_035, ds740_035._740_035.TableName, conWhere, strQuery4Ds, out drr35, true);
            ds740_035._740_035Row dr035;

            if (drr35 == null || drr35.Length == 0)
            {
                dr035 = ds740_035._740_035.New_740_035Row();
                dr035.ChiavePadre = _drAnagragrafica740.KeyDic;
                dr035.ChiaveCustom = "035";
                dr035.Sys_NumArc = _drAnagragrafica740.Sys_NumArc;
                dr035.Sys_NumDic = int.Parse(dr035.ChiavePadre);
                dr035.AreaUpd = false;
            }
            else
                dr035 = (ds740_035._740_035Row)drr35[0];

            // This assignment comes before AddEventHandler, so it is made while the handler is not
            // attached. Only the two S32 amounts below are assigned with it attached.
            dr035.S32PossessoDoc = Tracont.OkBarr(drRD.X814_S32PossessoDoc);

            _objTrasferimentiEventHandler.ColorId.AddEventHandler(dr035);

            dr035.S32CompPositivi = Calcoli.ValLong(drRD.X814_S32CompPositivi.ToString());
            dr035.S32CompNegativi = Calcoli.ValLong(drRD.X814_S32CompNegativi.ToString());

            if (dr035.AreaUpd)
            {
                if (dr035.RowState == System.Data.DataRowState.Detached)
                    ds740_035._740_035.Add_740_035Row(dr035);

                _objTrasferimentiEventHandler.ColorId.ControllaForzaturaQuadro(dr035.ForzaQuadro, ds740_035);

                // Same flagging as the 110 row, except that RichS is marked instead of RichD.
                _drQuadriCompilati740.RichS = "X";
                _drQuadriCompilati740.CompRedditi = "X";
                _drQuadriCompilati740.Ricalcola740 = "X";
                _shrmTipoDich = _shrTipoDichiarazione;
                _WriteChkListContab();
            }
            _objTrasferimentiEventHandler.ColorId.RemoveEventHandler(dr035);
            // Runs once after both tables, whatever AreaUpd was.
            _WriteDataChkListContab();
        }
    }
}
