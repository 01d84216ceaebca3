' Gives typed access to one DataTable of the dsTraIMP_Anagrafica dataset and to its rows. The
' table class exposes each DataColumn through a read-only property and offers row creation,
' insertion, removal, lookup by a three-part key and enumeration. It also overrides the DataTable
' hooks so that every row it builds is an _IMP_088Row. Each _IMP_088Row keeps a reference to its
' owning table from construction and uses that table's column properties to read and write its
' cells as strings through the GetFieldString and SetField helpers of DataRowBase. A row from
' New_IMP_088Row stays detached until it is passed to Add_IMP_088Row, and FindByKey needs a
' primary key whose columns match its three arguments in order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase

    Partial Public Class _IMP_088DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column accessor returns the DataColumn object held in a field of this table
        ''' instance rather than looking the column up by name, so repeated calls give the same
        ''' object. Use the returned column as a row indexer or read its ColumnName for filters; the
        ''' row class reaches every cell through accessors of this form.
        ''' </summary>
        Public ReadOnly Property C_QuaRHColumn() As DataColumn
            Get
                Return dcC_QuaRH
            End Get
        End Property

        ''' <summary>
        ''' C_QuaRL follows the same pattern as C_QuaRH; the RH, RL, RT and RJ suffixes each return
        ''' their own column.
        ''' </summary>
        Public ReadOnly Property C_QuaRLColumn() As DataColumn
            Get
                Return dcC_QuaRL
            End Get
        End Property

        Public ReadOnly Property C_QuaRTColumn() As DataColumn
            Get
                Return dcC_QuaRT
            End Get
        End Property

        ''' <summary>
        ''' The C_Qua suffixes RH, RL, RT and RJ reappear below in C_OldQua and StatoMessaggi
        ''' columns, so one suffix can be reached through several columns of the same row.
        ''' </summary>
        Public ReadOnly Property C_QuaRJColumn() As DataColumn
            Get
                Return dcC_QuaRJ
            End Get
        End Property

        ''' <summary>
        ''' Filler18 through Filler26 are plain numbered columns with one accessor each; nothing in
        ''' this class gives them special handling.
        ''' </summary>
        Public ReadOnly Property Filler18Column() As DataColumn
            Get
                Return dcFiller18
            End Get
        End Property

        Public ReadOnly Property Filler19Column() As DataColumn
            Get
                Return dcFiller19
            End Get
        End Property

        Public ReadOnly Property Filler20Column() As DataColumn
            Get
                Return dcFiller20
            End Get
        End Property

        Public ReadOnly Property Filler21Column() As DataColumn
            Get
                Return dcFiller21
            End Get
        End Property

        ''' <summary>
        ''' A new FillerNN column needs its own accessor added in this same shape, because no
        ''' accessor computes a column from a number.
        ''' </summary>
        Public ReadOnly Property Filler22Column() As DataColumn
            Get
                Return dcFiller22
            End Get
        End Property

        Public ReadOnly Property Filler23Column() As DataColumn
            Get
                Return dcFiller23
            End Get
        End Property

        Public ReadOnly Property Filler24Column() As DataColumn
            Get
                Return dcFiller24
            End Get
        End Property

        Public ReadOnly Property Filler25Column() As DataColumn
            Get
                Return dcFiller25
            End Get
        End Property

        Public ReadOnly Property Filler26Column() As DataColumn
            Get
                Return dcFiller26
            End Get
        End Property

        ''' <summary>
        ''' Part, BilChius and ImpCaFi each have a ChkLst_ group of three separate columns ending in
        ''' Yes, No and UnNec, each with its own accessor, so each group spans three cells of a row.
        ''' </summary>
        Public ReadOnly Property ChkLst_PartYesColumn() As DataColumn
            Get
                Return dcChkLst_PartYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_PartNoColumn() As DataColumn
            Get
                Return dcChkLst_PartNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_PartUnNecColumn() As DataColumn
            Get
                Return dcChkLst_PartUnNec
            End Get
        End Property

        ''' <summary>
        ''' StatoMessaggiRedd is the single StatoMessaggi column placed among the checklist columns;
        ''' the rest of the StatoMessaggi family starts further down.
        ''' </summary>
        Public ReadOnly Property StatoMessaggiReddColumn() As DataColumn
            Get
                Return dcStatoMessaggiRedd
            End Get
        End Property

        Public ReadOnly Property ChkLst_BilChiusYesColumn() As DataColumn
            Get
                Return dcChkLst_BilChiusYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_BilChiusNoColumn() As DataColumn
            Get
                Return dcChkLst_BilChiusNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_BilChiusUnNecColumn() As DataColumn
            Get
                Return dcChkLst_BilChiusUnNec
            End Get
        End Property

        ''' <summary>
        ''' The date and the time for BilChius sit in two separate columns, Var_DataBilChius and
        ''' Var_OraBilChius, just as the row splits Var_Data from Var_Ora.
        ''' </summary>
        Public ReadOnly Property Var_DataBilChiusColumn() As DataColumn
            Get
                Return dcVar_DataBilChius
            End Get
        End Property

        Public ReadOnly Property Var_OraBilChiusColumn() As DataColumn
            Get
                Return dcVar_OraBilChius
            End Get
        End Property

        ''' <summary>
        ''' DatImpCorr, OraImpCorr and SiglaOpImpCorr form a date, time and SiglaOp group, with the
        ''' same shape as the row's DatCtrl, OraCtrl and SiglaOpCtrl and its Var_Data, Var_Ora and
        ''' Var_SiglaOp.
        ''' </summary>
        Public ReadOnly Property DatImpCorrColumn() As DataColumn
            Get
                Return dcDatImpCorr
            End Get
        End Property

        Public ReadOnly Property OraImpCorrColumn() As DataColumn
            Get
                Return dcOraImpCorr
            End Get
        End Property

        Public ReadOnly Property SiglaOpImpCorrColumn() As DataColumn
            Get
                Return dcSiglaOpImpCorr
            End Get
        End Property

        ''' <summary>
        ''' The C_OldQua columns carry the TR, RK, RU, CE, RH, RL, RT and RJ suffixes, so several of
        ''' them pair by suffix with a C_Qua column above and one row can hold both values side by
        ''' side.
        ''' </summary>
        Public ReadOnly Property C_OldQuaTRColumn() As DataColumn
            Get
                Return dcC_OldQuaTR
            End Get
        End Property

        Public ReadOnly Property C_OldQuaRKColumn() As DataColumn
            Get
                Return dcC_OldQuaRK
            End Get
        End Property

        Public ReadOnly Property C_OldQuaRUColumn() As DataColumn
            Get
                Return dcC_OldQuaRU
            End Get
        End Property

        Public ReadOnly Property C_OldQuaCEColumn() As DataColumn
            Get
                Return dcC_OldQuaCE
            End Get
        End Property

        Public ReadOnly Property C_OldQuaRHColumn() As DataColumn
            Get
                Return dcC_OldQuaRH
            End Get
        End Property

        Public ReadOnly Property C_OldQuaRLColumn() As DataColumn
            Get
                Return dcC_OldQuaRL
            End Get
        End Property

        Public ReadOnly Property C_OldQuaRTColumn() As DataColumn
            Get
                Return dcC_OldQuaRT
            End Get
        End Property

        Public ReadOnly Property C_OldQuaRJColumn() As DataColumn
            Get
                Return dcC_OldQuaRJ
            End Get
        End Property

        ''' <summary>
        ''' StatoMessaggi columns run from IMP to ACE, one per suffix, and each is reached only
        ''' through its own accessor. Code that handles all of them has to name each accessor,
        ''' because no collection of them is built here.
        ''' </summary>
        Public ReadOnly Property StatoMessaggiIMPColumn() As DataColumn
            Get
                Return dcStatoMessaggiIMP
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiANAColumn() As DataColumn
            Get
                Return dcStatoMessaggiANA
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiTERColumn() As DataColumn
            Get
                Return dcStatoMessaggiTER
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiFABColumn() As DataColumn
            Get
                Return dcStatoMessaggiFAB
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiFGColumn() As DataColumn
            Get
                Return dcStatoMessaggiFG
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiPLUColumn() As DataColumn
            Get
                Return dcStatoMessaggiPLU
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiSOPColumn() As DataColumn
            Get
                Return dcStatoMessaggiSOP
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiSPEColumn() As DataColumn
            Get
                Return dcStatoMessaggiSPE
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiSPPColumn() As DataColumn
            Get
                Return dcStatoMessaggiSPP
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiSPSColumn() As DataColumn
            Get
                Return dcStatoMessaggiSPS
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiMANColumn() As DataColumn
            Get
                Return dcStatoMessaggiMAN
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiCONColumn() As DataColumn
            Get
                Return dcStatoMessaggiCON
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiLEAColumn() As DataColumn
            Get
                Return dcStatoMessaggiLEA
            End Get
        End Property

        ''' <summary>
        ''' CA and CAC are distinct suffixes with distinct columns, so a match on the shorter name
        ''' must not pick up the longer one.
        ''' </summary>
        Public ReadOnly Property StatoMessaggiCAColumn() As DataColumn
            Get
                Return dcStatoMessaggiCA
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiCACColumn() As DataColumn
            Get
                Return dcStatoMessaggiCAC
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiINPColumn() As DataColumn
            Get
                Return dcStatoMessaggiINP
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiICFColumn() As DataColumn
            Get
                Return dcStatoMessaggiICF
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiQUIColumn() As DataColumn
            Get
                Return dcStatoMessaggiQUI
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiCNColumn() As DataColumn
            Get
                Return dcStatoMessaggiCN
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiGENColumn() As DataColumn
            Get
                Return dcStatoMessaggiGEN
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiUTPColumn() As DataColumn
            Get
                Return dcStatoMessaggiUTP
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiPERColumn() As DataColumn
            Get
                Return dcStatoMessaggiPER
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiSOCColumn() As DataColumn
            Get
                Return dcStatoMessaggiSOC
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRSColumn() As DataColumn
            Get
                Return dcStatoMessaggiRS
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRIEColumn() As DataColumn
            Get
                Return dcStatoMessaggiRIE
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRIVColumn() As DataColumn
            Get
                Return dcStatoMessaggiRIV
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiCEColumn() As DataColumn
            Get
                Return dcStatoMessaggiCE
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRLColumn() As DataColumn
            Get
                Return dcStatoMessaggiRL
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiIRAColumn() As DataColumn
            Get
                Return dcStatoMessaggiIRA
            End Get
        End Property

        ''' <summary>
        ''' The StatoMessaggi suffixes RK, RJ, TR, RU, RH and RT match suffixes of the C_OldQua
        ''' columns, and RH, RJ, RL and RT also match C_Qua ones.
        ''' </summary>
        Public ReadOnly Property StatoMessaggiRKColumn() As DataColumn
            Get
                Return dcStatoMessaggiRK
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRJColumn() As DataColumn
            Get
                Return dcStatoMessaggiRJ
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiTRColumn() As DataColumn
            Get
                Return dcStatoMessaggiTR
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRUColumn() As DataColumn
            Get
                Return dcStatoMessaggiRU
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRHColumn() As DataColumn
            Get
                Return dcStatoMessaggiRH
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRTColumn() As DataColumn
            Get
                Return dcStatoMessaggiRT
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiACEColumn() As DataColumn
            Get
                Return dcStatoMessaggiACE
            End Get
        End Property

        ''' <summary>
        ''' DatVarImpCaFi and OraVarImpCaFi keep date and time apart for the ImpCaFi group,
        ''' alongside the ChkLst_ImpCaFi triple that follows.
        ''' </summary>
        Public ReadOnly Property DatVarImpCaFiColumn() As DataColumn
            Get
                Return dcDatVarImpCaFi
            End Get
        End Property

        Public ReadOnly Property OraVarImpCaFiColumn() As DataColumn
            Get
                Return dcOraVarImpCaFi
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpCaFiYesColumn() As DataColumn
            Get
                Return dcChkLst_ImpCaFiYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpCaFiNoColumn() As DataColumn
            Get
                Return dcChkLst_ImpCaFiNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpCaFiUnNecColumn() As DataColumn
            Get
                Return dcChkLst_ImpCaFiUnNec
            End Get
        End Property

        ''' <summary>
        ''' ImpCasFiscEseguito, DichDaRedditi, ConsideraVersato and TipoBilancio are single columns
        ''' with no Yes/No/UnNec companions.
        ''' </summary>
        Public ReadOnly Property ImpCasFiscEseguitoColumn() As DataColumn
            Get
                Return dcImpCasFiscEseguito
            End Get
        End Property

        Public ReadOnly Property DichDaRedditiColumn() As DataColumn
            Get
                Return dcDichDaRedditi
            End Get
        End Property

        Public ReadOnly Property ConsideraVersatoColumn() As DataColumn
            Get
                Return dcConsideraVersato
            End Get
        End Property

        Public ReadOnly Property TipoBilancioColumn() As DataColumn
            Get
                Return dcTipoBilancio
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the third value FindByKey passes to Rows.Find, so lookups match only if
        ''' its column is the third primary key column, after ChiavePadre and ChiaveCustom.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity and Sys_NumDic are exposed like the other columns; they take no part in
        ''' FindByKey.
        ''' </summary>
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
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted,
        ''' so it can differ from the number of rows a caller sees as live.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Indexes Rows by position, from 0 to Count minus 1. An index outside that range makes
        ''' DataRowCollection throw, and the cast succeeds because NewRowFromBuilder makes every row
        ''' of this table an _IMP_088Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _IMP_088Row
            Get
                Return CType(Me.Rows(index), _IMP_088Row)
            End Get
        End Property
        ''' <summary>
        ''' Returns a schema copy with no rows, typed as this class, with its instance fields
        ''' prepared for the copy.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' MyBase.Clone builds the new table as an instance of this same class, so the cast to
            ' _IMP_088DataTable holds.
            Dim cln As _IMP_088DataTable = CType(MyBase.Clone, _IMP_088DataTable)
            ' InitVars runs on the copy before it is returned, so the column accessors read fields
            ' that belong to the clone. Leaving this step out would leave the copy's accessors
            ' without the setup that InitVars gives them.
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is an _IMP_088Row that carries this
        ''' table's schema and defaults but is detached: it is not in Rows or Count until
        ''' Add_IMP_088Row is called.
        ''' </summary>
        Public Function New_IMP_088Row() As _IMP_088Row
            Return CType(MyBase.NewRow, _IMP_088Row)
        End Function
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely rather than marking it Deleted,
        ''' so the removal leaves no Deleted row in GetChanges. Passing a row that is not in this
        ''' table makes the collection throw.
        ''' </summary>
        Public Sub Remove_IMP_088Row(ByVal row As _IMP_088Row)
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' The row must come from New_IMP_088Row on this table and must not already be attached;
        ''' otherwise Rows.Add throws. Adding a row whose key values repeat an existing row breaks
        ''' the primary key's uniqueness and raises a constraint error when constraints are
        ''' enforced.
        ''' </summary>
        Public Sub Add_IMP_088Row(ByVal row As _IMP_088Row)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Enumerates Rows as untyped objects, so a For Each loop whose variable is declared as
        ''' _IMP_088Row relies on the conversion that Option Strict Off allows; the collection must
        ''' not change during the loop.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' DataTable calls this whenever it needs a row object, for NewRow and while loading data,
        ''' which is why every row of this table is an _IMP_088Row and the casts in Item and
        ''' New_IMP_088Row succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IMP_088Row(builder)
        End Function
        ''' <summary>
        ''' Tells DataTable which row type to use when it builds row arrays, for example for Select,
        ''' so those arrays are typed as _IMP_088Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IMP_088Row)
        End Function
        ''' <summary>
        ''' Looks up a row by its three key values. It returns Nothing when no row matches, and the
        ''' call throws if the table has no primary key or the key has a different number of
        ''' columns.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IMP_088Row
            ' The values are passed in the order ChiavePadre, ChiaveCustom, Sys_NumArc and must
            ' follow the order of the primary key columns, because Find matches them by position.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IMP_088Row)
        End Function
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _IMP_088Row
        Inherits DataRowBase
        ''' <summary>
        ''' The debugger steps over this class's members. The constructor is Friend so that rows
        ''' come only from NewRowFromBuilder, which always passes a builder of an _IMP_088DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table with its own type so that every property below can reach its
            ' column objects without casting on each access; the cast would fail only for a
            ' builder from a table of another type.
            Me.dtIMP_088 = CType(Me.Table, _IMP_088DataTable)
        End Sub
        ''' <summary>
        ''' Each field property passes the current cell value and the column name to GetFieldString
        ''' to produce the String it returns, and passes the current cell value, the new value and
        ''' the column name to SetField to store a change. Reads and writes go through these
        ''' DataRowBase helpers rather than the row indexer alone.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.FLAGColumn), Me.dtIMP_088.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Any rule on what SetField accepts or converts applies to every setter here in
                ' the same way, since each one calls it with this three-argument shape.
                Me.SetField(Me(Me.dtIMP_088.FLAGColumn), Value, Me.dtIMP_088.FLAGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatVar and OraVar hold the date and the time in two separate String fields, so code
        ''' comparing or sorting them has to combine both.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.DatVarColumn), Me.dtIMP_088.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.DatVarColumn), Value, Me.dtIMP_088.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.OraVarColumn), Me.dtIMP_088.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.OraVarColumn), Value, Me.dtIMP_088.OraVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' FlagEdit is a second flag field, separate from FLAG; each is read and written on its
        ''' own.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.FlagEditColumn), Me.dtIMP_088.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.FlagEditColumn), Value, Me.dtIMP_088.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChiavePadre is the first value FindByKey searches on. On a row already in the table,
        ''' changing it changes that row's key, and a value that repeats another row's key can fail
        ''' the uniqueness constraint.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChiavePadreColumn), Me.dtIMP_088.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChiavePadreColumn), Value, Me.dtIMP_088.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChiaveCustom is the second key value for FindByKey, and the same uniqueness rule applies
        ''' when it is changed on an attached row.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChiaveCustomColumn), Me.dtIMP_088.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.ChiaveCustomColumn), Value, Me.dtIMP_088.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Var_Data, Var_Ora and Var_SiglaOp form one group of date, time and SiglaOp fields; set
        ''' them together so the three stay consistent with one another.
        ''' </summary>
        Public Property Var_Data() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_DataColumn), Me.dtIMP_088.Var_DataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.Var_DataColumn), Value, Me.dtIMP_088.Var_DataColumn.ColumnName)
            End Set
        End Property
        Public Property Var_Ora() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_OraColumn), Me.dtIMP_088.Var_OraColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.Var_OraColumn), Value, Me.dtIMP_088.Var_OraColumn.ColumnName)
            End Set
        End Property
        Public Property Var_SiglaOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_SiglaOpColumn), Me.dtIMP_088.Var_SiglaOpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.Var_SiglaOpColumn), Value, Me.dtIMP_088.Var_SiglaOpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatCtrl, OraCtrl and SiglaOpCtrl form a second date, time and SiglaOp group, kept in
        ''' fields separate from the Var_ group.
        ''' </summary>
        Public Property DatCtrl() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.DatCtrlColumn), Me.dtIMP_088.DatCtrlColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.DatCtrlColumn), Value, Me.dtIMP_088.DatCtrlColumn.ColumnName)
            End Set
        End Property
        Public Property OraCtrl() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.OraCtrlColumn), Me.dtIMP_088.OraCtrlColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.OraCtrlColumn), Value, Me.dtIMP_088.OraCtrlColumn.ColumnName)
            End Set
        End Property
        Public Property SiglaOpCtrl() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.SiglaOpCtrlColumn), Me.dtIMP_088.SiglaOpCtrlColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.SiglaOpCtrlColumn), Value, Me.dtIMP_088.SiglaOpCtrlColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' PronSta is exposed as String like every other field here, whatever the column's own data
        ''' type, so callers convert it themselves.
        ''' </summary>
        Public Property PronSta() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.PronStaColumn), Me.dtIMP_088.PronStaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.PronStaColumn), Value, Me.dtIMP_088.PronStaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DaCalcolare is likewise returned as text, and any test on its value compares strings.
        ''' </summary>
        Public Property DaCalcolare() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.DaCalcolareColumn), Me.dtIMP_088.DaCalcolareColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.DaCalcolareColumn), Value, Me.dtIMP_088.DaCalcolareColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The R_ fields from R_PlusPatr to R_CompAmm all follow the same String get and set
        ''' pattern; a new R_ field needs a matching column accessor on the table for its
        ''' FieldColumn reference to resolve.
        ''' </summary>
        Public Property R_PlusPatr() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_PlusPatrColumn), Me.dtIMP_088.R_PlusPatrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_PlusPatrColumn), Value, Me.dtIMP_088.R_PlusPatrColumn.ColumnName)
            End Set
        End Property
        Public Property R_LeaseBack() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_LeaseBackColumn), Me.dtIMP_088.R_LeaseBackColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_LeaseBackColumn), Value, Me.dtIMP_088.R_LeaseBackColumn.ColumnName)
            End Set
        End Property
        Public Property R_SoprAtt() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_SoprAttColumn), Me.dtIMP_088.R_SoprAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_SoprAttColumn), Value, Me.dtIMP_088.R_SoprAttColumn.ColumnName)
            End Set
        End Property
        Public Property R_SpeEs() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_SpeEsColumn), Me.dtIMP_088.R_SpeEsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_SpeEsColumn), Value, Me.dtIMP_088.R_SpeEsColumn.ColumnName)
            End Set
        End Property
        Public Property R_SpeStu() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_SpeStuColumn), Me.dtIMP_088.R_SpeStuColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_SpeStuColumn), Value, Me.dtIMP_088.R_SpeStuColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R_Manut sits among the R_ amount fields and is handled exactly like them.
        ''' </summary>
        Public Property R_Manut() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_ManutColumn), Me.dtIMP_088.R_ManutColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_ManutColumn), Value, Me.dtIMP_088.R_ManutColumn.ColumnName)
            End Set
        End Property
        Public Property R_ContrLib() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_ContrLibColumn), Me.dtIMP_088.R_ContrLibColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_ContrLibColumn), Value, Me.dtIMP_088.R_ContrLibColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R_CompAmm comes last among the R_ fields; its getter and setter reach its column through
        ''' the cached table reference set in the constructor.
        ''' </summary>
        Public Property R_CompAmm() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_CompAmmColumn), Me.dtIMP_088.R_CompAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIMP_088.R_CompAmmColumn), Value, Me.dtIMP_088.R_CompAmmColumn.ColumnName)
            End Set
        End Property
    End Class



End Class
