' Defines a strongly typed table and row for the 740_450 data. The table exposes its columns
' through properties backed by fields, and it creates, adds, removes, enumerates and looks up rows
' of the typed row class. The row class keeps a reference to its owning table from construction.
' Each row field property uses that reference to get its column, reads the raw value, and passes
' it through a base-class helper to produce a typed result. Setters pass the current raw value,
' the new value and the column name to SetField, then store whatever tValue holds afterwards. The
' column fields must already refer to the table's columns before any row property runs, and
' FindByKey needs a primary key made of ChiavePadre, ChiaveCustom and Sys_NumArc, in that order.
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Exception


Partial Public Class ds740_450
    Inherits DataSetBase

    'The following code block contains the strongly typed
    '_740_450DataTable class.
    Partial Public Class _740_450DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Each column property returns the DataColumn held in its matching dc field, so row
        ''' properties and callers reach a column by reference instead of looking it up by name. If
        ''' a field has not been assigned yet, the property returns Nothing. The row indexer that
        ''' then receives it throws ArgumentNullException, so every row property depends on these
        ''' fields being set first.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' DatVar and OraVar are handled as String by the row class through GetFieldString, not as
        ''' date or time types. Any format they carry is whatever text the column holds, and callers
        ''' must parse it themselves.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadre and ChiaveCustom, together with Sys_NumArcColumn further down, are the three
        ''' values that FindByKey passes to Rows.Find, in that order. Their row setters therefore
        ''' change which key a row is found under.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' Calcolo is the only column in this table whose row setter rejects values: it accepts
        ''' only 0 or 1. See the Calcolo property on the row class for the check and what happens on
        ''' rejection.
        ''' </summary>
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property SoggettoISAColumn() As DataColumn
            Get
                Return dcSoggettoISA
            End Get
        End Property

        ''' <summary>
        ''' From here the columns fall into runs that share suffixes. Names such as CreIRESDaRX,
        ''' CalcCredIRES, CreDimAcc, AccTot, IAcc, IIAcc and IrpCre recur under the prefixes X_, Q_,
        ''' M_, M2_, W_, W2_ and W3_, and with the suffixes _CS and _LM. Every occurrence is its own
        ''' field and its own column, so writing one leaves all the others unchanged.
        ''' </summary>
        Public ReadOnly Property X_HRitColumn() As DataColumn
            Get
                Return dcX_HRit
            End Get
        End Property


        ''' <summary>
        ''' X_CreIRESDaRX has two row properties: a read/write one, and a read-only overload that
        ''' takes a bolNegative flag. Both read this same column.
        ''' </summary>
        Public ReadOnly Property X_CreIRESDaRXColumn() As DataColumn
            Get
                Return dcX_CreIRESDaRX
            End Get
        End Property


        Public ReadOnly Property X_CalcCredIRESColumn() As DataColumn
            Get
                Return dcX_CalcCredIRES
            End Get
        End Property


        Public ReadOnly Property X_CreDimAccColumn() As DataColumn
            Get
                Return dcX_CreDimAcc
            End Get
        End Property


        Public ReadOnly Property X_TotCreF24_RUColumn() As DataColumn
            Get
                Return dcX_TotCreF24_RU
            End Get
        End Property


        Public ReadOnly Property X_CreDimAccRUColumn() As DataColumn
            Get
                Return dcX_CreDimAccRU
            End Get
        End Property


        Public ReadOnly Property X_Calc_AccColumn() As DataColumn
            Get
                Return dcX_Calc_Acc
            End Get
        End Property


        Public ReadOnly Property X_Ridetermina_IColumn() As DataColumn
            Get
                Return dcX_Ridetermina_I
            End Get
        End Property


        Public ReadOnly Property X_RideterminaColumn() As DataColumn
            Get
                Return dcX_Ridetermina
            End Get
        End Property


        Public ReadOnly Property X_ImpSogColumn() As DataColumn
            Get
                Return dcX_ImpSog
            End Get
        End Property


        Public ReadOnly Property X_Acc98Column() As DataColumn
            Get
                Return dcX_Acc98
            End Get
        End Property


        Public ReadOnly Property X_IAcc40Column() As DataColumn
            Get
                Return dcX_IAcc40
            End Get
        End Property


        Public ReadOnly Property X_Acc1Column() As DataColumn
            Get
                Return dcX_Acc1
            End Get
        End Property


        Public ReadOnly Property X_Acc1_VersColumn() As DataColumn
            Get
                Return dcX_Acc1_Vers
            End Get
        End Property


        Public ReadOnly Property X_IIAcc60Column() As DataColumn
            Get
                Return dcX_IIAcc60
            End Get
        End Property


        Public ReadOnly Property X_Acc2Column() As DataColumn
            Get
                Return dcX_Acc2
            End Get
        End Property


        Public ReadOnly Property X_AccRidColumn() As DataColumn
            Get
                Return dcX_AccRid
            End Get
        End Property


        Public ReadOnly Property X_IAccDovRidColumn() As DataColumn
            Get
                Return dcX_IAccDovRid
            End Get
        End Property


        Public ReadOnly Property X_IIAccDovRidColumn() As DataColumn
            Get
                Return dcX_IIAccDovRid
            End Get
        End Property


        Public ReadOnly Property X_IAccDaVersRidColumn() As DataColumn
            Get
                Return dcX_IAccDaVersRid
            End Get
        End Property


        Public ReadOnly Property X_IIAccDaVersRidColumn() As DataColumn
            Get
                Return dcX_IIAccDaVersRid
            End Get
        End Property


        Public ReadOnly Property X_IrpCreColumn() As DataColumn
            Get
                Return dcX_IrpCre
            End Get
        End Property


        Public ReadOnly Property N_N61CasiPartColumn() As DataColumn
            Get
                Return dcN_N61CasiPart
            End Get
        End Property


        Public ReadOnly Property N_N61RedCompColumn() As DataColumn
            Get
                Return dcN_N61RedComp
            End Get
        End Property


        Public ReadOnly Property N_N61ImpNettaColumn() As DataColumn
            Get
                Return dcN_N61ImpNetta
            End Get
        End Property


        Public ReadOnly Property N_N61DiffColumn() As DataColumn
            Get
                Return dcN_N61Diff
            End Get
        End Property


        Public ReadOnly Property N_N62IAccColumn() As DataColumn
            Get
                Return dcN_N62IAcc
            End Get
        End Property


        Public ReadOnly Property N_N62IIAccColumn() As DataColumn
            Get
                Return dcN_N62IIAcc
            End Get
        End Property


        ''' <summary>
        ''' The _CS run repeats most of the X_ names with a _CS suffix and adds N_IAcc_CS and
        ''' N_IIAcc_CS. Each is a separate column, so code that moves values between the plain X_
        ''' names and the _CS names must refer to both columns explicitly.
        ''' </summary>
        Public ReadOnly Property X_CreIRESDaRX_CSColumn() As DataColumn
            Get
                Return dcX_CreIRESDaRX_CS
            End Get
        End Property


        Public ReadOnly Property X_CalcCredIRES_CSColumn() As DataColumn
            Get
                Return dcX_CalcCredIRES_CS
            End Get
        End Property


        Public ReadOnly Property X_CreDimAcc_CSColumn() As DataColumn
            Get
                Return dcX_CreDimAcc_CS
            End Get
        End Property


        Public ReadOnly Property X_CalcAccContrMin_CSColumn() As DataColumn
            Get
                Return dcX_CalcAccContrMin_CS
            End Get
        End Property


        Public ReadOnly Property X_Ridetermina_CS_IColumn() As DataColumn
            Get
                Return dcX_Ridetermina_CS_I
            End Get
        End Property


        Public ReadOnly Property X_Ridetermina_CSColumn() As DataColumn
            Get
                Return dcX_Ridetermina_CS
            End Get
        End Property


        Public ReadOnly Property X_AccContrMin_CSColumn() As DataColumn
            Get
                Return dcX_AccContrMin_CS
            End Get
        End Property


        Public ReadOnly Property X_AccTot_CSColumn() As DataColumn
            Get
                Return dcX_AccTot_CS
            End Get
        End Property


        Public ReadOnly Property X_IAcc_CSColumn() As DataColumn
            Get
                Return dcX_IAcc_CS
            End Get
        End Property


        Public ReadOnly Property X_IAccDaVers_CSColumn() As DataColumn
            Get
                Return dcX_IAccDaVers_CS
            End Get
        End Property


        Public ReadOnly Property X_IAccDaVers_CS_VersColumn() As DataColumn
            Get
                Return dcX_IAccDaVers_CS_Vers
            End Get
        End Property


        Public ReadOnly Property X_IIAcc_CSColumn() As DataColumn
            Get
                Return dcX_IIAcc_CS
            End Get
        End Property


        Public ReadOnly Property X_IIAccDaVers_CSColumn() As DataColumn
            Get
                Return dcX_IIAccDaVers_CS
            End Get
        End Property


        Public ReadOnly Property X_AccRid_CSColumn() As DataColumn
            Get
                Return dcX_AccRid_CS
            End Get
        End Property


        Public ReadOnly Property X_IAccDovRid_CSColumn() As DataColumn
            Get
                Return dcX_IAccDovRid_CS
            End Get
        End Property


        Public ReadOnly Property X_IIAccDovRid_CSColumn() As DataColumn
            Get
                Return dcX_IIAccDovRid_CS
            End Get
        End Property


        Public ReadOnly Property X_IAccDaVersRid_CSColumn() As DataColumn
            Get
                Return dcX_IAccDaVersRid_CS
            End Get
        End Property


        Public ReadOnly Property X_IIAccDaVersRid_CSColumn() As DataColumn
            Get
                Return dcX_IIAccDaVersRid_CS
            End Get
        End Property


        Public ReadOnly Property X_IrpCre_CSColumn() As DataColumn
            Get
                Return dcX_IrpCre_CS
            End Get
        End Property


        Public ReadOnly Property N_IAcc_CSColumn() As DataColumn
            Get
                Return dcN_IAcc_CS
            End Get
        End Property


        Public ReadOnly Property N_IIAcc_CSColumn() As DataColumn
            Get
                Return dcN_IIAcc_CS
            End Get
        End Property


        ''' <summary>
        ''' This run mixes names ending in _LM with unsuffixed X_ names such as X_CalcAccContrMin,
        ''' X_AccTot, X_IAcc and X_IIAccDaVers. Those unsuffixed columns are distinct from their _CS
        ''' forms above, even though the two runs sit side by side and follow the same order.
        ''' </summary>
        Public ReadOnly Property X_CreIRESDaRX_LMColumn() As DataColumn
            Get
                Return dcX_CreIRESDaRX_LM
            End Get
        End Property


        Public ReadOnly Property X_CalcCredIRES_LMColumn() As DataColumn
            Get
                Return dcX_CalcCredIRES_LM
            End Get
        End Property


        Public ReadOnly Property X_CreDimAcc_LMColumn() As DataColumn
            Get
                Return dcX_CreDimAcc_LM
            End Get
        End Property


        Public ReadOnly Property X_CalcAccContrMinColumn() As DataColumn
            Get
                Return dcX_CalcAccContrMin
            End Get
        End Property


        Public ReadOnly Property X_Ridetermina_LM_IColumn() As DataColumn
            Get
                Return dcX_Ridetermina_LM_I
            End Get
        End Property


        Public ReadOnly Property X_Ridetermina_LMColumn() As DataColumn
            Get
                Return dcX_Ridetermina_LM
            End Get
        End Property


        Public ReadOnly Property X_AccContrMinColumn() As DataColumn
            Get
                Return dcX_AccContrMin
            End Get
        End Property


        Public ReadOnly Property X_AccTotColumn() As DataColumn
            Get
                Return dcX_AccTot
            End Get
        End Property


        Public ReadOnly Property X_IAccColumn() As DataColumn
            Get
                Return dcX_IAcc
            End Get
        End Property


        Public ReadOnly Property X_IAccDaVersColumn() As DataColumn
            Get
                Return dcX_IAccDaVers
            End Get
        End Property


        Public ReadOnly Property X_IAccDaVers_VersColumn() As DataColumn
            Get
                Return dcX_IAccDaVers_Vers
            End Get
        End Property


        Public ReadOnly Property X_IIAccColumn() As DataColumn
            Get
                Return dcX_IIAcc
            End Get
        End Property


        Public ReadOnly Property X_IIAccDaVersColumn() As DataColumn
            Get
                Return dcX_IIAccDaVers
            End Get
        End Property


        Public ReadOnly Property X_AccRid_LMColumn() As DataColumn
            Get
                Return dcX_AccRid_LM
            End Get
        End Property


        Public ReadOnly Property X_IAccDovRid_LMColumn() As DataColumn
            Get
                Return dcX_IAccDovRid_LM
            End Get
        End Property


        Public ReadOnly Property X_IIAccDovRid_LMColumn() As DataColumn
            Get
                Return dcX_IIAccDovRid_LM
            End Get
        End Property


        Public ReadOnly Property X_IAccDaVersRid_LMColumn() As DataColumn
            Get
                Return dcX_IAccDaVersRid_LM
            End Get
        End Property


        Public ReadOnly Property X_IIAccDaVersRid_LMColumn() As DataColumn
            Get
                Return dcX_IIAccDaVersRid_LM
            End Get
        End Property


        Public ReadOnly Property X_IrpCre_LMColumn() As DataColumn
            Get
                Return dcX_IrpCre_LM
            End Get
        End Property


        ''' <summary>
        ''' The Q_ run has eleven columns. It uses Q_CalcAcconti and Q_Imposta where the M_ and W_
        ''' runs below use Calc_Acc and Imposta, and it uses IAccDov and IIAccDov where those runs
        ''' use IAcc and IIAcc, so the names do not line up one to one.
        ''' </summary>
        Public ReadOnly Property Q_CreIRESDaRXColumn() As DataColumn
            Get
                Return dcQ_CreIRESDaRX
            End Get
        End Property


        Public ReadOnly Property Q_CalcCredIRESColumn() As DataColumn
            Get
                Return dcQ_CalcCredIRES
            End Get
        End Property


        Public ReadOnly Property Q_CreDimAccColumn() As DataColumn
            Get
                Return dcQ_CreDimAcc
            End Get
        End Property


        Public ReadOnly Property Q_CalcAccontiColumn() As DataColumn
            Get
                Return dcQ_CalcAcconti
            End Get
        End Property


        Public ReadOnly Property Q_ImpostaColumn() As DataColumn
            Get
                Return dcQ_Imposta
            End Get
        End Property


        Public ReadOnly Property Q_AccTotColumn() As DataColumn
            Get
                Return dcQ_AccTot
            End Get
        End Property


        Public ReadOnly Property Q_IAccDovColumn() As DataColumn
            Get
                Return dcQ_IAccDov
            End Get
        End Property


        Public ReadOnly Property Q_IAccDaVersColumn() As DataColumn
            Get
                Return dcQ_IAccDaVers
            End Get
        End Property


        Public ReadOnly Property Q_IIAccDovColumn() As DataColumn
            Get
                Return dcQ_IIAccDov
            End Get
        End Property


        Public ReadOnly Property Q_IIAccDaVersColumn() As DataColumn
            Get
                Return dcQ_IIAccDaVers
            End Get
        End Property


        Public ReadOnly Property Q_IrpCreColumn() As DataColumn
            Get
                Return dcQ_IrpCre
            End Get
        End Property


        ''' <summary>
        ''' The M_ run has eleven columns, with the suffixes CreIRESDaRX, CalcCredIRES, CreDimAcc,
        ''' Calc_Acc, Imposta, AccTot, IAcc, IAccDaVers, IIAcc, IIAccDaVers and IrpCre, in that
        ''' order. M2_, W_, W2_ and W3_ below repeat the same eleven suffixes in the same order.
        ''' </summary>
        Public ReadOnly Property M_CreIRESDaRXColumn() As DataColumn
            Get
                Return dcM_CreIRESDaRX
            End Get
        End Property


        Public ReadOnly Property M_CalcCredIRESColumn() As DataColumn
            Get
                Return dcM_CalcCredIRES
            End Get
        End Property


        Public ReadOnly Property M_CreDimAccColumn() As DataColumn
            Get
                Return dcM_CreDimAcc
            End Get
        End Property


        Public ReadOnly Property M_Calc_AccColumn() As DataColumn
            Get
                Return dcM_Calc_Acc
            End Get
        End Property


        Public ReadOnly Property M_ImpostaColumn() As DataColumn
            Get
                Return dcM_Imposta
            End Get
        End Property


        Public ReadOnly Property M_AccTotColumn() As DataColumn
            Get
                Return dcM_AccTot
            End Get
        End Property


        Public ReadOnly Property M_IAccColumn() As DataColumn
            Get
                Return dcM_IAcc
            End Get
        End Property


        Public ReadOnly Property M_IAccDaVersColumn() As DataColumn
            Get
                Return dcM_IAccDaVers
            End Get
        End Property


        Public ReadOnly Property M_IIAccColumn() As DataColumn
            Get
                Return dcM_IIAcc
            End Get
        End Property


        Public ReadOnly Property M_IIAccDaVersColumn() As DataColumn
            Get
                Return dcM_IIAccDaVers
            End Get
        End Property


        Public ReadOnly Property M_IrpCreColumn() As DataColumn
            Get
                Return dcM_IrpCre
            End Get
        End Property


        ''' <summary>
        ''' M2_ repeats the eleven M_ suffixes and adds M2_M37IAcc and M2_M37IIAcc at the end. These
        ''' have separate counterparts, Calc_M2_M37IAcc and Calc_M2_M37IIAcc, near the end of the
        ''' column list.
        ''' </summary>
        Public ReadOnly Property M2_CreIRESDaRXColumn() As DataColumn
            Get
                Return dcM2_CreIRESDaRX
            End Get
        End Property


        Public ReadOnly Property M2_CalcCredIRESColumn() As DataColumn
            Get
                Return dcM2_CalcCredIRES
            End Get
        End Property


        Public ReadOnly Property M2_CreDimAccColumn() As DataColumn
            Get
                Return dcM2_CreDimAcc
            End Get
        End Property


        Public ReadOnly Property M2_Calc_AccColumn() As DataColumn
            Get
                Return dcM2_Calc_Acc
            End Get
        End Property


        Public ReadOnly Property M2_ImpostaColumn() As DataColumn
            Get
                Return dcM2_Imposta
            End Get
        End Property


        Public ReadOnly Property M2_AccTotColumn() As DataColumn
            Get
                Return dcM2_AccTot
            End Get
        End Property


        Public ReadOnly Property M2_IAccColumn() As DataColumn
            Get
                Return dcM2_IAcc
            End Get
        End Property


        Public ReadOnly Property M2_IAccDaVersColumn() As DataColumn
            Get
                Return dcM2_IAccDaVers
            End Get
        End Property


        Public ReadOnly Property M2_IIAccColumn() As DataColumn
            Get
                Return dcM2_IIAcc
            End Get
        End Property


        Public ReadOnly Property M2_IIAccDaVersColumn() As DataColumn
            Get
                Return dcM2_IIAccDaVers
            End Get
        End Property


        Public ReadOnly Property M2_IrpCreColumn() As DataColumn
            Get
                Return dcM2_IrpCre
            End Get
        End Property


        Public ReadOnly Property M2_M37IAccColumn() As DataColumn
            Get
                Return dcM2_M37IAcc
            End Get
        End Property


        Public ReadOnly Property M2_M37IIAccColumn() As DataColumn
            Get
                Return dcM2_M37IIAcc
            End Get
        End Property


        ''' <summary>
        ''' W_, W2_ and W3_ each carry the same eleven suffixes as M_, in the same order. Between
        ''' W2_ and W3_ sit SimulaRide and SoggettoISA_Calc, so the prefix runs are not contiguous
        ''' in this list.
        ''' </summary>
        Public ReadOnly Property W_CreIRESDaRXColumn() As DataColumn
            Get
                Return dcW_CreIRESDaRX
            End Get
        End Property


        Public ReadOnly Property W_CalcCredIRESColumn() As DataColumn
            Get
                Return dcW_CalcCredIRES
            End Get
        End Property


        Public ReadOnly Property W_CreDimAccColumn() As DataColumn
            Get
                Return dcW_CreDimAcc
            End Get
        End Property


        Public ReadOnly Property W_Calc_AccColumn() As DataColumn
            Get
                Return dcW_Calc_Acc
            End Get
        End Property


        Public ReadOnly Property W_ImpostaColumn() As DataColumn
            Get
                Return dcW_Imposta
            End Get
        End Property


        Public ReadOnly Property W_AccTotColumn() As DataColumn
            Get
                Return dcW_AccTot
            End Get
        End Property


        Public ReadOnly Property W_IAccColumn() As DataColumn
            Get
                Return dcW_IAcc
            End Get
        End Property


        Public ReadOnly Property W_IAccDaVersColumn() As DataColumn
            Get
                Return dcW_IAccDaVers
            End Get
        End Property


        Public ReadOnly Property W_IIAccColumn() As DataColumn
            Get
                Return dcW_IIAcc
            End Get
        End Property


        Public ReadOnly Property W_IIAccDaVersColumn() As DataColumn
            Get
                Return dcW_IIAccDaVers
            End Get
        End Property


        Public ReadOnly Property W_IrpCreColumn() As DataColumn
            Get
                Return dcW_IrpCre
            End Get
        End Property


        Public ReadOnly Property W2_CreIRESDaRXColumn() As DataColumn
            Get
                Return dcW2_CreIRESDaRX
            End Get
        End Property


        Public ReadOnly Property W2_CalcCredIRESColumn() As DataColumn
            Get
                Return dcW2_CalcCredIRES
            End Get
        End Property


        Public ReadOnly Property W2_CreDimAccColumn() As DataColumn
            Get
                Return dcW2_CreDimAcc
            End Get
        End Property


        Public ReadOnly Property W2_Calc_AccColumn() As DataColumn
            Get
                Return dcW2_Calc_Acc
            End Get
        End Property


        Public ReadOnly Property W2_ImpostaColumn() As DataColumn
            Get
                Return dcW2_Imposta
            End Get
        End Property


        Public ReadOnly Property W2_AccTotColumn() As DataColumn
            Get
                Return dcW2_AccTot
            End Get
        End Property


        Public ReadOnly Property W2_IAccColumn() As DataColumn
            Get
                Return dcW2_IAcc
            End Get
        End Property


        Public ReadOnly Property W2_IAccDaVersColumn() As DataColumn
            Get
                Return dcW2_IAccDaVers
            End Get
        End Property


        Public ReadOnly Property W2_IIAccColumn() As DataColumn
            Get
                Return dcW2_IIAcc
            End Get
        End Property


        Public ReadOnly Property W2_IIAccDaVersColumn() As DataColumn
            Get
                Return dcW2_IIAccDaVers
            End Get
        End Property


        Public ReadOnly Property W2_IrpCreColumn() As DataColumn
            Get
                Return dcW2_IrpCre
            End Get
        End Property


        Public ReadOnly Property SimulaRideColumn() As DataColumn
            Get
                Return dcSimulaRide
            End Get
        End Property


        ''' <summary>
        ''' SoggettoISA_Calc is a separate column from SoggettoISA. Likewise, MetCalcIIAcc_Calc
        ''' below is separate from MetCalcIIAcc. Setting one member of either pair does not touch
        ''' the other.
        ''' </summary>
        Public ReadOnly Property SoggettoISA_CalcColumn() As DataColumn
            Get
                Return dcSoggettoISA_Calc
            End Get
        End Property

        Public ReadOnly Property W3_CreIRESDaRXColumn() As DataColumn
            Get
                Return dcW3_CreIRESDaRX
            End Get
        End Property

        Public ReadOnly Property W3_CalcCredIRESColumn() As DataColumn
            Get
                Return dcW3_CalcCredIRES
            End Get
        End Property

        Public ReadOnly Property W3_CreDimAccColumn() As DataColumn
            Get
                Return dcW3_CreDimAcc
            End Get
        End Property

        Public ReadOnly Property W3_Calc_AccColumn() As DataColumn
            Get
                Return dcW3_Calc_Acc
            End Get
        End Property

        Public ReadOnly Property W3_ImpostaColumn() As DataColumn
            Get
                Return dcW3_Imposta
            End Get
        End Property

        Public ReadOnly Property W3_AccTotColumn() As DataColumn
            Get
                Return dcW3_AccTot
            End Get
        End Property

        Public ReadOnly Property W3_IAccColumn() As DataColumn
            Get
                Return dcW3_IAcc
            End Get
        End Property

        Public ReadOnly Property W3_IAccDaVersColumn() As DataColumn
            Get
                Return dcW3_IAccDaVers
            End Get
        End Property

        Public ReadOnly Property W3_IIAccColumn() As DataColumn
            Get
                Return dcW3_IIAcc
            End Get
        End Property

        Public ReadOnly Property W3_IIAccDaVersColumn() As DataColumn
            Get
                Return dcW3_IIAccDaVers
            End Get
        End Property

        Public ReadOnly Property W3_IrpCreColumn() As DataColumn
            Get
                Return dcW3_IrpCre
            End Get
        End Property


        Public ReadOnly Property MetCalcIIAcc_CalcColumn() As DataColumn
            Get
                Return dcMetCalcIIAcc_Calc
            End Get
        End Property


        Public ReadOnly Property MetCalcIIAccColumn() As DataColumn
            Get
                Return dcMetCalcIIAcc
            End Get
        End Property


        Public ReadOnly Property MaggAccIrapColumn() As DataColumn
            Get
                Return dcMaggAccIrap
            End Get
        End Property


        Public ReadOnly Property MaggAccImpReddColumn() As DataColumn
            Get
                Return dcMaggAccImpRedd
            End Get
        End Property


        Public ReadOnly Property MaggImpSostCPBColumn() As DataColumn
            Get
                Return dcMaggImpSostCPB
            End Get
        End Property


        ''' <summary>
        ''' Calc_M2_M37IAcc and Calc_M2_M37IIAcc are distinct from M2_M37IAcc and M2_M37IIAcc above,
        ''' and each pair has its own backing field.
        ''' </summary>
        Public ReadOnly Property Calc_M2_M37IAccColumn() As DataColumn
            Get
                Return dcCalc_M2_M37IAcc
            End Get
        End Property


        Public ReadOnly Property Calc_M2_M37IIAccColumn() As DataColumn
            Get
                Return dcCalc_M2_M37IIAcc
            End Get
        End Property


        ''' <summary>
        ''' Sys_NumArc is the third value FindByKey passes to Rows.Find, after ChiavePadre and
        ''' ChiaveCustom.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property


        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property


        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property


        ''' <summary>
        ''' Count is Rows.Count, so it includes rows marked deleted but not yet accepted. For
        ''' example, with three rows where one has had Delete called, Count is still 3 until
        ''' AcceptChanges runs.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index goes straight to Rows, so an index below 0 or at or above Count throws
        ''' IndexOutOfRangeException. The cast to _740_450Row holds for every row this table
        ''' creates, because NewRowFromBuilder builds that type.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_450Row
            Get
                Return CType(Me.Rows(index), _740_450Row)
            End Get
        End Property


        ''' <summary>
        ''' Overrides DataTable.Clone so the copy is returned as the typed table, with InitVars
        ''' already run on it.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The base clone copies the structure and constraints but none of the rows. The cast
            ' succeeds because the copy is created as the same runtime type as this table.
            Dim cln As _740_450DataTable = CType(MyBase.Clone, _740_450DataTable)
            ' InitVars runs on the copy, not on this table. This is needed because the copy has
            ' its own column objects, and its per-instance setup must be done before its column
            ' properties or rows are used.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is a _740_450Row. The row is
        ''' detached: it is not in Rows and not counted until Add_740_450Row is called with it.
        ''' </summary>
        Public Function New_740_450Row() As _740_450Row
            Return CType(Me.NewRow, _740_450Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it deleted. As a result, no
        ''' pending delete is left behind for a later AcceptChanges or update pass to see.
        ''' </summary>
        Public Sub Remove_740_450Row(ByVal row As _740_450Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the table's constraints. A row whose key values duplicate an existing row's
        ''' primary key throws ConstraintException. A row that already belongs to a table throws
        ''' ArgumentException.
        ''' </summary>
        Public Sub Add_740_450Row(ByVal row As _740_450Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Implementing IEnumerable lets For Each run over the table directly. It yields the items
        ''' of Rows as Object, including rows marked deleted; reading a field of such a row throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function


        ''' <summary>
        ''' Overriding this factory is what makes NewRow, and rows loaded into the table, instances
        ''' of _740_450Row. The Item, New_740_450Row and FindByKey casts rely on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_450Row(builder)
        End Function

        ''' <summary>
        ''' Reports _740_450Row to the DataTable base so the row arrays it builds internally are
        ''' typed to match.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_450Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the values against the primary key columns in key order. It returns
        ''' Nothing when no row matches, and throws MissingPrimaryKeyException if the table has no
        ''' primary key. Passing the three values in a different order than the key columns finds
        ''' the wrong row or none.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_450Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_450Row)
        End Function

    End Class

    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_450Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The constructor is Friend, so rows come from the table's builder through
        ''' NewRowFromBuilder, not from outside code.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table as the typed class so each field property reaches its column
            ' through dt740_450 without casting Me.Table on every access.
            Me.dt740_450 = CType(Me.Table, _740_450DataTable)
        End Sub

#Region "Field"

        'FLAG
        Public Property FLAG() As String

            Get
                ' colIndex holds a DataColumn, not a number. Reading Me(colIndex) returns the
                ' row's current value, or DBNull when it is null, and throws
                ' DeletedRowInaccessibleException when the row has been deleted.
                Dim colIndex As DataColumn = dt740_450.FLAGColumn
                Dim tValue As system.Object = Me(colIndex)
                ' The property returns the String that GetFieldString produces from tValue and the
                ' column name, whether or not tValue is written back on the next line.
                Dim nReturn As String = GetFieldString(tValue, dt740_450.FLAGColumn.ColumnName)
                ' tValue is written back only when it no longer matches the column, so a plain
                ' read is not an assignment: it raises no column events and leaves the row as it
                ' was. Only a value changed by the helper is stored, with the same checks as a set.
                ' Every field property below follows this same pattern of read, convert
                ' through a base helper, then write back if changed.
                If Not Object.Equals(Me(colIndex), tValue) Then Me(colIndex) = tValue
                Return nReturn
            End Get


            Set(ByVal value As String)
                ' Setters read the current raw value first so SetField can work from it.
                Dim colIndex As DataColumn = dt740_450.FLAGColumn
                Dim tValue As System.Object = Me(colIndex)
                SetField(tValue, value, dt740_450.FLAGColumn.ColumnName)
                ' This assignment runs on every set, whatever SetField did, so column validation,
                ' constraints and change events on the table run each time.
                Me(colIndex) = tValue
            End Set
        End Property

        'DatVar
        Public Property DatVar() As String

            Get
                Dim colIndex As DataColumn = dt740_450.DatVarColumn
                Dim tValue As system.Object = Me(colIndex)
                Dim nReturn As String = GetFieldString(tValue, dt740_450.DatVarColumn.ColumnName)
                ' DatVar reads like FLAG: it converts through GetFieldString and writes back only
                ' a changed raw value.
                If Not Object.Equals(Me(colIndex), tValue) Then Me(colIndex) = tValue
                Return nReturn
            End Get


            Set(ByVal value As String)
                Dim colIndex As DataColumn = dt740_450.DatVarColumn
                Dim tValue As System.Object = Me(colIndex)
                SetField(tValue, value, dt740_450.DatVarColumn.ColumnName)
                Me(colIndex) = tValue
            End Set
        End Property

        'OraVar
        Public Property OraVar() As String

            Get
                Dim colIndex As DataColumn = dt740_450.OraVarColumn
                Dim tValue As system.Object = Me(colIndex)
                Dim nReturn As String = GetFieldString(tValue, dt740_450.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(colIndex), tValue) Then Me(colIndex) = tValue
                Return nReturn
            End Get


            Set(ByVal value As String)
                Dim colIndex As DataColumn = dt740_450.OraVarColumn
                Dim tValue As System.Object = Me(colIndex)
                SetField(tValue, value, dt740_450.OraVarColumn.ColumnName)
                Me(colIndex) = tValue
            End Set
        End Property

        'FlagEdit
        Public Property FlagEdit() As String

            Get
                Dim colIndex As DataColumn = dt740_450.FlagEditColumn
                Dim tValue As system.Object = Me(colIndex)
                Dim nReturn As String = GetFieldString(tValue, dt740_450.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(colIndex), tValue) Then Me(colIndex) = tValue
                Return nReturn
            End Get


            Set(ByVal value As String)
                Dim colIndex As DataColumn = dt740_450.FlagEditColumn
                Dim tValue As System.Object = Me(colIndex)
                SetField(tValue, value, dt740_450.FlagEditColumn.ColumnName)
                Me(colIndex) = tValue
            End Set
        End Property

        'ChiavePadre
        Public Property ChiavePadre() As String

            Get
                ' ChiavePadre is the first value FindByKey matches on.
                Dim colIndex As DataColumn = dt740_450.ChiavePadreColumn
                Dim tValue As system.Object = Me(colIndex)
                Dim nReturn As String = GetFieldString(tValue, dt740_450.ChiavePadreColumn.ColumnName)
                If Not Object.Equals(Me(colIndex), tValue) Then Me(colIndex) = tValue
                Return nReturn
            End Get


            Set(ByVal value As String)
                Dim colIndex As DataColumn = dt740_450.ChiavePadreColumn
                Dim tValue As System.Object = Me(colIndex)
                SetField(tValue, value, dt740_450.ChiavePadreColumn.ColumnName)
                ' For a row already in the table, storing a key value that matches another row's
                ' ChiavePadre, ChiaveCustom and Sys_NumArc throws ConstraintException here, if
                ' those columns form the primary key.
                Me(colIndex) = tValue
            End Set
        End Property

        'ChiaveCustom
        Public Property ChiaveCustom() As String

            Get
                Dim colIndex As DataColumn = dt740_450.ChiaveCustomColumn
                Dim tValue As system.Object = Me(colIndex)
                Dim nReturn As String = GetFieldString(tValue, dt740_450.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(colIndex), tValue) Then Me(colIndex) = tValue
                Return nReturn
            End Get


            Set(ByVal value As String)
                Dim colIndex As DataColumn = dt740_450.ChiaveCustomColumn
                Dim tValue As System.Object = Me(colIndex)
                SetField(tValue, value, dt740_450.ChiaveCustomColumn.ColumnName)
                ' ChiaveCustom is the second key value FindByKey passes, so the same duplicate-key
                ' rule as ChiavePadre applies when the row is in the table.
                Me(colIndex) = tValue
            End Set
        End Property

        'Calcolo
        Public Property Calcolo() As Short


            Get
                Dim colIndex As DataColumn = dt740_450.CalcoloColumn
                Dim tValue As system.Object = Me(colIndex)
                ' Calcolo converts through GetFieldShort rather than GetFieldString, so the getter
                ' returns a Short.
                Dim nReturn As Short = GetFieldShort(tValue, dt740_450.CalcoloColumn.ColumnName)
                If Not Object.Equals(Me(colIndex), tValue) Then Me(colIndex) = tValue
                Return nReturn
            End Get

            Set(ByVal value As Short)
                ' The test is a substring check on the text of value, which for a Short is digits
                ' or a minus sign followed by digits. Only 0 and 1 pass. For example, "10" and
                ' "-1" are not substrings of "0|1", so 10 and -1 are rejected.
                If Not "0|1".Contains(value.ToString()) Then
                    ' A rejected value opens a modal message box naming the value and the Calcolo
                    ' column of table 740_450. Execution blocks until the box is closed, and no
                    ' exception reaches the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_450", value.ToString()))
                    ' Returning here skips SetField and the assignment, so the row keeps its
                    ' previous Calcolo value and raises no column events.
                    Return
                End If
                Dim colIndex As DataColumn = dt740_450.CalcoloColumn
                Dim tValue As System.Object = Me(colIndex)
                ' value is passed as a Short, so SetField receives the same 0 or 1 that passed the
                ' check above.
                SetField(tValue, value, dt740_450.CalcoloColumn.ColumnName)
                Me(colIndex) = tValue
            End Set

        End Property

        'SoggettoISA
        Public Property SoggettoISA() As String


            Get
                ' SoggettoISA follows the same string read and write-back pattern as FLAG.
                Dim colIndex As DataColumn = dt740_450.SoggettoISAColumn
                Dim tValue As system.Object = Me(colIndex)
                Dim nReturn As String = GetFieldString(tValue, dt740_450.SoggettoISAColumn.ColumnName)
                If Not Object.Equals(Me(colIndex), tValue) Then Me(colIndex) = tValue
                Return nReturn
            End Get

            Set(ByVal value As String)
                Dim colIndex As DataColumn = dt740_450.SoggettoISAColumn
                Dim tValue As System.Object = Me(colIndex)
                SetField(tValue, value, dt740_450.SoggettoISAColumn.ColumnName)
                Me(colIndex) = tValue
            End Set

        End Property

        'X_HRit
        Public Property X_HRit() As Long
            Get
                Dim colIndex As DataColumn = dt740_450.X_HRitColumn
                Dim tValue As system.Object = Me(colIndex)
                ' GetFieldLong is called here with only the value and column name, while the
                ' X_CreIRESDaRX getter passes an explicit False. Visual Basic names are
                ' case-insensitive, so GetFieldLong and GetFieldlong are the same method, chosen
                ' among its overloads by argument count.
                Dim nReturn As Long = GetFieldLong(tValue, dt740_450.X_HRitColumn.ColumnName)
                If Not Object.Equals(Me(colIndex), tValue) Then Me(colIndex) = tValue
                Return nReturn
            End Get


            Set(ByVal Value As Long)
                Dim colIndex As DataColumn = dt740_450.X_HRitColumn
                Dim tValue As System.Object = Me(colIndex)
                ' The Long value goes through SetField like the String fields, and the row then
                ' stores the resulting tValue.
                SetField(tValue, Value, dt740_450.X_HRitColumn.ColumnName)
                Me(colIndex) = tValue
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload differs from X_HRit() only by its Boolean parameter, so callers
        ''' pick it by passing an argument, as in X_HRit(True).
        ''' </summary>
        Public ReadOnly Property X_HRit(ByVal bolNegative As Boolean) As Long

            Get
                Dim colIndex As DataColumn = dt740_450.X_HRitColumn
                Dim tValue As system.Object = Me(colIndex)
                ' bolNegative is passed through unchanged to GetFieldlong. The write-back check
                ' still applies, so this overload can store a changed raw value just like the
                ' plain getter.
                Dim nReturn As Long = GetFieldlong(tValue, dt740_450.X_HRitColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colIndex), tValue) Then Me(colIndex) = tValue
                Return nReturn
            End Get


        End Property

        'X_CreIRESDaRX
        Public Property X_CreIRESDaRX() As Long
            Get
                Dim colIndex As DataColumn = dt740_450.X_CreIRESDaRXColumn
                Dim tValue As system.Object = Me(colIndex)
                ' False is passed explicitly as the third argument, so this getter always uses the
                ' same GetFieldlong overload as the parameterized X_CreIRESDaRX(bolNegative) with
                ' bolNegative set to False.
                Dim nReturn As Long = GetFieldlong(tValue, dt740_450.X_CreIRESDaRXColumn.ColumnName, False)
                If Not Object.Equals(Me(colIndex), tValue) Then Me(colIndex) = tValue
                Return nReturn
            End Get


            Set(ByVal Value As Long)
                Dim colIndex As DataColumn = dt740_450.X_CreIRESDaRXColumn
                Dim tValue As System.Object = Me(colIndex)
                SetField(tValue, Value, dt740_450.X_CreIRESDaRXColumn.ColumnName)
                Me(colIndex) = tValue
            End Set
        End Property

        ''' <summary>
        ''' Same as the X_HRit overload: a read-only form taking bolNegative, with no setter, so
        ''' writes go through the parameterless X_CreIRESDaRX.
        ''' </summary>
        Public ReadOnly Property X_CreIRESDaRX(ByVal bolNegative As Boolean) As Long

            Get
                Dim colIndex As DataColumn = dt740_450.X_CreIRESDaRXColumn
                Dim tValue As system.Object = Me(colIndex)
                ' Passing bolNegative through is the only difference from the parameterless getter
                ' above, which fixes it at False.
                Dim nReturn As Long = GetFieldlong(tValue, dt740_450.X_CreIRESDaRXColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colIndex), tValue) Then Me(colIndex) = tValue
                Return nReturn
            End Get


        End Property


#End Region

    End Class


End Class
