' Defines the in-memory shape of one table of the ds740_450 data set. The nested _740_450DataTable
' builds its columns in InitClass and then ties three of them into a unique primary key. No data
' is computed here. The product is the table's schema, and values later put into rows are checked
' against the types, length limits, null rules and key set up in this file. Columns are added one
' at a time in a fixed sequence, and the constraint comes last because it can only reference
' columns already in the table. With Option Strict On, code in this file must convert Object
' column values explicitly.
option Explicit On
option Strict On

imports System.Data
imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_450
    Inherits DataSetBase

#Region "Classe TableAdapter personalizzati"
#End Region

#Region "Classe DataTable"

    Partial Public Class _740_450DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Must run only once per table instance: a second call would hit Columns.Add with names
        ''' already present and fail with DuplicateNameException. Each block follows the same steps.
        ''' It constructs a column with a name, a .NET type, no expression and Element mapping,
        ''' applies any length or null rule, and then appends it. Because Add appends, ordinals
        ''' follow this sequence: FLAG is 0, DatVar 1, OraVar 2, and so on. Inserting a column
        ''' midway shifts the ordinal of every later one, which matters to code that reads by index
        ''' or loads rows from value arrays.
        ''' </summary>
        Private Sub InitClass()
            ' Passing Nothing as the expression keeps the column as stored data rather than a
            ' computed one. MappingType.Element makes WriteXml emit the value as a child element
            ' named after the column, and a row whose value is DBNull omits that element.
            ' MaxLength 1 allows a single character: assigning "S" works, while assigning "SI"
            ' throws ArgumentException instead of truncating.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)

            ' MaxLength applies only to String columns. Here six characters are accepted and a
            ' seventh causes the assignment to be rejected. Shorter values are not padded, so
            ' "123" stays three characters long.
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            ' Same rule with a limit of 4: "1230" fits, "12300" is rejected on assignment.
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            ' The "PK" entry is only metadata in ExtendedProperties, and DataTable itself does not
            ' act on it. The key is enforced by the UniqueConstraint added at the end of this
            ' method. Only ChiavePadre and ChiaveCustom carry this marker, while the enforced key
            ' also includes Sys_NumArc. Code that finds key columns through the marker therefore
            ' sees two of the three.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)

            ' Limit of 3 characters. As part of the primary key built below, this column stops
            ' accepting DBNull once that constraint is added.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            ' First Short column. It stores Int16, so values outside -32768 to 32767 cannot be
            ' held. Numeric columns get no MaxLength and no DefaultValue, so a new row starts with
            ' DBNull in them, and outside the key they keep accepting DBNull.
            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcCalcolo)

            dcSoggettoISA = New DataColumn("SoggettoISA", GetType(String), Nothing, MappingType.Element)
            dcSoggettoISA.MaxLength = 1
            Me.Columns.Add(dcSoggettoISA)

            ' Long columns hold Int64 whole numbers only. Any amount that needs a fractional part
            ' has to live in one of the Decimal columns instead.
            dcX_HRit = New DataColumn("X_HRit", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_HRit)

            dcX_CreIRESDaRX = New DataColumn("X_CreIRESDaRX", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_CreIRESDaRX)

            dcX_CalcCredIRES = New DataColumn("X_CalcCredIRES", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_CalcCredIRES)

            dcX_CreDimAcc = New DataColumn("X_CreDimAcc", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_CreDimAcc)

            ' Decimal rather than Long: a value such as 1234.56 is kept exactly here, whereas the
            ' neighbouring Long columns can hold only whole values.
            dcX_TotCreF24_RU = New DataColumn("X_TotCreF24_RU", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_TotCreF24_RU)

            dcX_CreDimAccRU = New DataColumn("X_CreDimAccRU", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_CreDimAccRU)

            dcX_Calc_Acc = New DataColumn("X_Calc_Acc", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_Calc_Acc)

            ' X_Ridetermina_I and X_Ridetermina form a pair of one-character String columns. The
            ' same pairing, with the _I column first and its plain counterpart second, repeats
            ' later with the _CS and _LM suffixes.
            dcX_Ridetermina_I = New DataColumn("X_Ridetermina_I", GetType(String), Nothing, MappingType.Element)
            dcX_Ridetermina_I.MaxLength = 1
            Me.Columns.Add(dcX_Ridetermina_I)

            dcX_Ridetermina = New DataColumn("X_Ridetermina", GetType(String), Nothing, MappingType.Element)
            dcX_Ridetermina.MaxLength = 1
            Me.Columns.Add(dcX_Ridetermina)

            dcX_ImpSog = New DataColumn("X_ImpSog", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_ImpSog)

            dcX_Acc98 = New DataColumn("X_Acc98", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_Acc98)

            dcX_IAcc40 = New DataColumn("X_IAcc40", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IAcc40)

            dcX_Acc1 = New DataColumn("X_Acc1", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_Acc1)

            ' Each _Vers column is a one-character String placed right after the Decimal column
            ' whose name it extends: X_Acc1 here, and later X_IAccDaVers_CS and X_IAccDaVers. The
            ' pairing exists only through name and position, since nothing in the schema links the
            ' two values.
            dcX_Acc1_Vers = New DataColumn("X_Acc1_Vers", GetType(String), Nothing, MappingType.Element)
            dcX_Acc1_Vers.MaxLength = 1
            Me.Columns.Add(dcX_Acc1_Vers)

            dcX_IIAcc60 = New DataColumn("X_IIAcc60", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IIAcc60)

            dcX_Acc2 = New DataColumn("X_Acc2", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_Acc2)

            dcX_AccRid = New DataColumn("X_AccRid", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_AccRid)

            dcX_IAccDovRid = New DataColumn("X_IAccDovRid", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IAccDovRid)

            dcX_IIAccDovRid = New DataColumn("X_IIAccDovRid", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IIAccDovRid)

            dcX_IAccDaVersRid = New DataColumn("X_IAccDaVersRid", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IAccDaVersRid)

            dcX_IIAccDaVersRid = New DataColumn("X_IIAccDaVersRid", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IIAccDaVersRid)

            dcX_IrpCre = New DataColumn("X_IrpCre", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IrpCre)

            ' The N_ columns start here. N_N61CasiPart is the only String among them, and the
            ' remaining N_ columns, including N_IAcc_CS and N_IIAcc_CS further down, are Long.
            dcN_N61CasiPart = New DataColumn("N_N61CasiPart", GetType(String), Nothing, MappingType.Element)
            dcN_N61CasiPart.MaxLength = 1
            Me.Columns.Add(dcN_N61CasiPart)

            dcN_N61RedComp = New DataColumn("N_N61RedComp", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcN_N61RedComp)

            dcN_N61ImpNetta = New DataColumn("N_N61ImpNetta", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcN_N61ImpNetta)

            dcN_N61Diff = New DataColumn("N_N61Diff", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcN_N61Diff)

            dcN_N62IAcc = New DataColumn("N_N62IAcc", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcN_N62IAcc)

            dcN_N62IIAcc = New DataColumn("N_N62IIAcc", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcN_N62IIAcc)

            ' The _CS group opens with the same three columns and types as the X_ group: Long
            ' CreIRESDaRX, Short CalcCredIRES and Long CreDimAcc. A value held in X_CreIRESDaRX
            ' therefore fits X_CreIRESDaRX_CS without conversion.
            dcX_CreIRESDaRX_CS = New DataColumn("X_CreIRESDaRX_CS", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_CreIRESDaRX_CS)

            dcX_CalcCredIRES_CS = New DataColumn("X_CalcCredIRES_CS", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_CalcCredIRES_CS)

            dcX_CreDimAcc_CS = New DataColumn("X_CreDimAcc_CS", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_CreDimAcc_CS)

            dcX_CalcAccContrMin_CS = New DataColumn("X_CalcAccContrMin_CS", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_CalcAccContrMin_CS)

            dcX_Ridetermina_CS_I = New DataColumn("X_Ridetermina_CS_I", GetType(String), Nothing, MappingType.Element)
            dcX_Ridetermina_CS_I.MaxLength = 1
            Me.Columns.Add(dcX_Ridetermina_CS_I)

            dcX_Ridetermina_CS = New DataColumn("X_Ridetermina_CS", GetType(String), Nothing, MappingType.Element)
            dcX_Ridetermina_CS.MaxLength = 1
            Me.Columns.Add(dcX_Ridetermina_CS)

            dcX_AccContrMin_CS = New DataColumn("X_AccContrMin_CS", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_AccContrMin_CS)

            dcX_AccTot_CS = New DataColumn("X_AccTot_CS", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_AccTot_CS)

            dcX_IAcc_CS = New DataColumn("X_IAcc_CS", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IAcc_CS)

            dcX_IAccDaVers_CS = New DataColumn("X_IAccDaVers_CS", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IAccDaVers_CS)

            dcX_IAccDaVers_CS_Vers = New DataColumn("X_IAccDaVers_CS_Vers", GetType(String), Nothing, MappingType.Element)
            dcX_IAccDaVers_CS_Vers.MaxLength = 1
            Me.Columns.Add(dcX_IAccDaVers_CS_Vers)

            dcX_IIAcc_CS = New DataColumn("X_IIAcc_CS", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IIAcc_CS)

            dcX_IIAccDaVers_CS = New DataColumn("X_IIAccDaVers_CS", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IIAccDaVers_CS)

            dcX_AccRid_CS = New DataColumn("X_AccRid_CS", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_AccRid_CS)

            dcX_IAccDovRid_CS = New DataColumn("X_IAccDovRid_CS", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IAccDovRid_CS)

            dcX_IIAccDovRid_CS = New DataColumn("X_IIAccDovRid_CS", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IIAccDovRid_CS)

            dcX_IAccDaVersRid_CS = New DataColumn("X_IAccDaVersRid_CS", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IAccDaVersRid_CS)

            dcX_IIAccDaVersRid_CS = New DataColumn("X_IIAccDaVersRid_CS", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IIAccDaVersRid_CS)

            dcX_IrpCre_CS = New DataColumn("X_IrpCre_CS", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IrpCre_CS)

            ' Unlike the Decimal X_IAcc_CS and X_IIAcc_CS above, these two similarly named columns
            ' are Long. A value such as 150.75 therefore cannot keep its fraction here.
            dcN_IAcc_CS = New DataColumn("N_IAcc_CS", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcN_IAcc_CS)

            dcN_IIAcc_CS = New DataColumn("N_IIAcc_CS", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcN_IIAcc_CS)

            ' The _LM group again opens with Long, Short, Long columns. Several columns placed
            ' among the _LM ones carry no suffix at all: X_CalcAccContrMin, X_AccContrMin,
            ' X_AccTot, X_IAcc, X_IAccDaVers, X_IIAcc and X_IIAccDaVers. The suffix alone
            ' therefore does not identify every column in this stretch of the sequence.
            dcX_CreIRESDaRX_LM = New DataColumn("X_CreIRESDaRX_LM", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_CreIRESDaRX_LM)

            dcX_CalcCredIRES_LM = New DataColumn("X_CalcCredIRES_LM", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_CalcCredIRES_LM)

            dcX_CreDimAcc_LM = New DataColumn("X_CreDimAcc_LM", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_CreDimAcc_LM)

            dcX_CalcAccContrMin = New DataColumn("X_CalcAccContrMin", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_CalcAccContrMin)

            dcX_Ridetermina_LM_I = New DataColumn("X_Ridetermina_LM_I", GetType(String), Nothing, MappingType.Element)
            dcX_Ridetermina_LM_I.MaxLength = 1
            Me.Columns.Add(dcX_Ridetermina_LM_I)

            dcX_Ridetermina_LM = New DataColumn("X_Ridetermina_LM", GetType(String), Nothing, MappingType.Element)
            dcX_Ridetermina_LM.MaxLength = 1
            Me.Columns.Add(dcX_Ridetermina_LM)

            dcX_AccContrMin = New DataColumn("X_AccContrMin", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_AccContrMin)

            dcX_AccTot = New DataColumn("X_AccTot", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_AccTot)

            dcX_IAcc = New DataColumn("X_IAcc", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IAcc)

            dcX_IAccDaVers = New DataColumn("X_IAccDaVers", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IAccDaVers)

            dcX_IAccDaVers_Vers = New DataColumn("X_IAccDaVers_Vers", GetType(String), Nothing, MappingType.Element)
            dcX_IAccDaVers_Vers.MaxLength = 1
            Me.Columns.Add(dcX_IAccDaVers_Vers)

            dcX_IIAcc = New DataColumn("X_IIAcc", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IIAcc)

            dcX_IIAccDaVers = New DataColumn("X_IIAccDaVers", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IIAccDaVers)

            dcX_AccRid_LM = New DataColumn("X_AccRid_LM", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_AccRid_LM)

            dcX_IAccDovRid_LM = New DataColumn("X_IAccDovRid_LM", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IAccDovRid_LM)

            dcX_IIAccDovRid_LM = New DataColumn("X_IIAccDovRid_LM", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IIAccDovRid_LM)

            dcX_IAccDaVersRid_LM = New DataColumn("X_IAccDaVersRid_LM", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IAccDaVersRid_LM)

            dcX_IIAccDaVersRid_LM = New DataColumn("X_IIAccDaVersRid_LM", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IIAccDaVersRid_LM)

            dcX_IrpCre_LM = New DataColumn("X_IrpCre_LM", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcX_IrpCre_LM)

            ' The Q_, M_, M2_, W_, W2_ and W3_ groups that follow share one eleven-column layout
            ' in the same order. It is Long CreIRESDaRX, Short CalcCredIRES, Long CreDimAcc, a
            ' Short calculation column (CalcAcconti here, Calc_Acc elsewhere), and Long Imposta.
            ' Six Decimal columns follow: AccTot, the first account column, IAccDaVers, the second
            ' account column, IIAccDaVers and IrpCre.
            dcQ_CreIRESDaRX = New DataColumn("Q_CreIRESDaRX", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ_CreIRESDaRX)

            dcQ_CalcCredIRES = New DataColumn("Q_CalcCredIRES", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ_CalcCredIRES)

            dcQ_CreDimAcc = New DataColumn("Q_CreDimAcc", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ_CreDimAcc)

            dcQ_CalcAcconti = New DataColumn("Q_CalcAcconti", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ_CalcAcconti)

            dcQ_Imposta = New DataColumn("Q_Imposta", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ_Imposta)

            dcQ_AccTot = New DataColumn("Q_AccTot", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ_AccTot)

            dcQ_IAccDov = New DataColumn("Q_IAccDov", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ_IAccDov)

            dcQ_IAccDaVers = New DataColumn("Q_IAccDaVers", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ_IAccDaVers)

            dcQ_IIAccDov = New DataColumn("Q_IIAccDov", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ_IIAccDov)

            dcQ_IIAccDaVers = New DataColumn("Q_IIAccDaVers", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ_IIAccDaVers)

            dcQ_IrpCre = New DataColumn("Q_IrpCre", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ_IrpCre)

            dcM_CreIRESDaRX = New DataColumn("M_CreIRESDaRX", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcM_CreIRESDaRX)

            dcM_CalcCredIRES = New DataColumn("M_CalcCredIRES", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcM_CalcCredIRES)

            dcM_CreDimAcc = New DataColumn("M_CreDimAcc", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcM_CreDimAcc)

            dcM_Calc_Acc = New DataColumn("M_Calc_Acc", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcM_Calc_Acc)

            dcM_Imposta = New DataColumn("M_Imposta", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcM_Imposta)

            dcM_AccTot = New DataColumn("M_AccTot", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcM_AccTot)

            dcM_IAcc = New DataColumn("M_IAcc", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcM_IAcc)

            dcM_IAccDaVers = New DataColumn("M_IAccDaVers", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcM_IAccDaVers)

            dcM_IIAcc = New DataColumn("M_IIAcc", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcM_IIAcc)

            dcM_IIAccDaVers = New DataColumn("M_IIAccDaVers", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcM_IIAccDaVers)

            dcM_IrpCre = New DataColumn("M_IrpCre", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcM_IrpCre)

            dcM2_CreIRESDaRX = New DataColumn("M2_CreIRESDaRX", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcM2_CreIRESDaRX)

            dcM2_CalcCredIRES = New DataColumn("M2_CalcCredIRES", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcM2_CalcCredIRES)

            dcM2_CreDimAcc = New DataColumn("M2_CreDimAcc", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcM2_CreDimAcc)

            dcM2_Calc_Acc = New DataColumn("M2_Calc_Acc", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcM2_Calc_Acc)

            dcM2_Imposta = New DataColumn("M2_Imposta", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcM2_Imposta)

            dcM2_AccTot = New DataColumn("M2_AccTot", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcM2_AccTot)

            dcM2_IAcc = New DataColumn("M2_IAcc", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcM2_IAcc)

            dcM2_IAccDaVers = New DataColumn("M2_IAccDaVers", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcM2_IAccDaVers)

            dcM2_IIAcc = New DataColumn("M2_IIAcc", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcM2_IIAcc)

            dcM2_IIAccDaVers = New DataColumn("M2_IIAccDaVers", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcM2_IIAccDaVers)

            dcM2_IrpCre = New DataColumn("M2_IrpCre", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcM2_IrpCre)

            ' M2_M37IAcc and M2_M37IIAcc extend only the M2_ group, taking it to thirteen columns.
            ' Both are Long, and each has a Short companion, Calc_M2_M37IAcc or Calc_M2_M37IIAcc,
            ' added much later near the end of the sequence.
            dcM2_M37IAcc = New DataColumn("M2_M37IAcc", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcM2_M37IAcc)

            dcM2_M37IIAcc = New DataColumn("M2_M37IIAcc", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcM2_M37IIAcc)

            dcW_CreIRESDaRX = New DataColumn("W_CreIRESDaRX", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcW_CreIRESDaRX)

            dcW_CalcCredIRES = New DataColumn("W_CalcCredIRES", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcW_CalcCredIRES)

            dcW_CreDimAcc = New DataColumn("W_CreDimAcc", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcW_CreDimAcc)

            dcW_Calc_Acc = New DataColumn("W_Calc_Acc", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcW_Calc_Acc)

            dcW_Imposta = New DataColumn("W_Imposta", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcW_Imposta)

            dcW_AccTot = New DataColumn("W_AccTot", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW_AccTot)

            dcW_IAcc = New DataColumn("W_IAcc", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW_IAcc)

            dcW_IAccDaVers = New DataColumn("W_IAccDaVers", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW_IAccDaVers)

            dcW_IIAcc = New DataColumn("W_IIAcc", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW_IIAcc)

            dcW_IIAccDaVers = New DataColumn("W_IIAccDaVers", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW_IIAccDaVers)

            dcW_IrpCre = New DataColumn("W_IrpCre", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW_IrpCre)

            dcW2_CreIRESDaRX = New DataColumn("W2_CreIRESDaRX", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcW2_CreIRESDaRX)

            dcW2_CalcCredIRES = New DataColumn("W2_CalcCredIRES", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcW2_CalcCredIRES)

            dcW2_CreDimAcc = New DataColumn("W2_CreDimAcc", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcW2_CreDimAcc)

            dcW2_Calc_Acc = New DataColumn("W2_Calc_Acc", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcW2_Calc_Acc)

            dcW2_Imposta = New DataColumn("W2_Imposta", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcW2_Imposta)

            dcW2_AccTot = New DataColumn("W2_AccTot", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW2_AccTot)

            dcW2_IAcc = New DataColumn("W2_IAcc", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW2_IAcc)

            dcW2_IAccDaVers = New DataColumn("W2_IAccDaVers", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW2_IAccDaVers)

            dcW2_IIAcc = New DataColumn("W2_IIAcc", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW2_IIAcc)

            dcW2_IIAccDaVers = New DataColumn("W2_IIAccDaVers", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW2_IIAccDaVers)

            dcW2_IrpCre = New DataColumn("W2_IrpCre", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW2_IrpCre)

            ' SimulaRide and SoggettoISA_Calc are Short columns placed between the W2_ and W3_
            ' groups, so W3_ does not follow W2_ directly in ordinal order. SoggettoISA_Calc is
            ' Short while SoggettoISA near the top is a one-character String, so a value cannot
            ' move between them without conversion.
            dcSimulaRide = New DataColumn("SimulaRide", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcSimulaRide)

            dcSoggettoISA_Calc = New DataColumn("SoggettoISA_Calc", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcSoggettoISA_Calc)

            dcW3_CreIRESDaRX = New DataColumn("W3_CreIRESDaRX", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcW3_CreIRESDaRX)

            dcW3_CalcCredIRES = New DataColumn("W3_CalcCredIRES", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcW3_CalcCredIRES)

            dcW3_CreDimAcc = New DataColumn("W3_CreDimAcc", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcW3_CreDimAcc)

            dcW3_Calc_Acc = New DataColumn("W3_Calc_Acc", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcW3_Calc_Acc)

            dcW3_Imposta = New DataColumn("W3_Imposta", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcW3_Imposta)

            dcW3_AccTot = New DataColumn("W3_AccTot", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW3_AccTot)

            dcW3_IAcc = New DataColumn("W3_IAcc", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW3_IAcc)

            dcW3_IAccDaVers = New DataColumn("W3_IAccDaVers", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW3_IAccDaVers)

            dcW3_IIAcc = New DataColumn("W3_IIAcc", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW3_IIAcc)

            dcW3_IIAccDaVers = New DataColumn("W3_IIAccDaVers", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW3_IIAccDaVers)

            dcW3_IrpCre = New DataColumn("W3_IrpCre", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcW3_IrpCre)

            ' MetCalcIIAcc_Calc comes before MetCalcIIAcc, and both are Short, which limits them
            ' to Int16 values.
            dcMetCalcIIAcc_Calc = New DataColumn("MetCalcIIAcc_Calc", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcMetCalcIIAcc_Calc)

            dcMetCalcIIAcc = New DataColumn("MetCalcIIAcc", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcMetCalcIIAcc)

            ' The three Magg columns are Decimal with no default, so a new row holds DBNull in
            ' them. Readers must test for DBNull before converting, or the conversion throws.
            dcMaggAccIrap = New DataColumn("MaggAccIrap", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcMaggAccIrap)

            dcMaggAccImpRedd = New DataColumn("MaggAccImpRedd", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcMaggAccImpRedd)

            dcMaggImpSostCPB = New DataColumn("MaggImpSostCPB", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcMaggImpSostCPB)

            dcCalc_M2_M37IAcc = New DataColumn("Calc_M2_M37IAcc", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcCalc_M2_M37IAcc)

            dcCalc_M2_M37IIAcc = New DataColumn("Calc_M2_M37IIAcc", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(dcCalc_M2_M37IIAcc)

            ' Sys_NumArc is a String of at most 3 characters and the third column of the unique
            ' key below. It becomes non-nullable once that constraint is added, even though
            ' AllowDBNull is not set here.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            ' Sys_Identity never accepts DBNull. AutoIncrement with seed 1 and step 1 fills it
            ' when this table creates rows, giving 1, 2, 3 in creation order. The counter belongs
            ' to this DataTable instance, so each new instance starts again at 1 and the numbers
            ' are unique only within one table.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            ' Sys_NumDic has neither AutoIncrement nor a DefaultValue but rejects DBNull. A caller
            ' must set it on each new row before Rows.Add, otherwise the add fails with
            ' NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' Added last because every column it names must already belong to this table. Passing
            ' True marks it as the primary key, so PrimaryKey becomes ChiavePadre, ChiaveCustom
            ' and Sys_NumArc, and those columns stop allowing DBNull. Uniqueness applies to the
            ' combination. Rows ("A001","001","001") and ("A001","001","002") can coexist, but
            ' adding a second ("A001","001","001") raises ConstraintException. Sys_Identity is not
            ' part of this key.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_450", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub

    End Class
#End Region

End Class
