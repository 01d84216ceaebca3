' Adds typed accessors for more IVA_001 row columns, plus the column fields and constructors of
' the IVA_011 table, to the typed dataset dsTraIva_Dichiarazione. Every row property reads a cell
' through the indexer Me(column) and passes the raw value with the column name to a typed getter
' of DataRowBase. Every setter passes the current cell, the new value and the column name to
' SetField, so all conversion and change handling stays in the base classes. The column objects
' come from the row's dtIVA_001 reference, and the two child-row functions follow named relations
' from IVA_001 to IVA_011 and IVA_088. The IVA_011 table keeps one private DataColumn field per
' column, and its constructors set the database name, year, schema, update order and program
' namespace.
Option Explicit On
Option Infer Off
Option Strict On

Imports System
Imports System.Diagnostics
Imports System.Collections
Imports System.Data
Imports System.Data.SqlTypes

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

#Region "Table Structure"

    Partial Public Class _IVA_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' ComNasInc5 and each property down to Sys_Identity use one pattern. The DataColumn is
        ''' taken from dtIVA_001, Me(column) fetches the cell, and the column name is passed along
        ''' so the base helper knows which field it handles. Adding a column here means adding a
        ''' property with the same pattern and a matching column on dtIVA_001.
        ''' </summary>
        Public Property ComNasInc5() As String
            Get
                ' The indexer returns DBNull.Value for an empty cell, and that object is handed
                ' over unconverted. Turning DBNull or any other stored type into a String is left
                ' entirely to GetFieldString.
                Return Me.GetFieldString(Me(Me.dtIVA_001.ComNasInc5Column), Me.dtIVA_001.ComNasInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField gets the value currently in the cell as well as the new one, so the
                ' base method sees old and new together with the column name. This property does
                ' not compare or validate the two values itself.
                Me.SetField(Me(Me.dtIVA_001.ComNasInc5Column), Value, Me.dtIVA_001.ComNasInc5Column.ColumnName)
            End Set
        End Property
        Public Property ProNasInc5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.ProNasInc5Column), Me.dtIVA_001.ProNasInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.ProNasInc5Column), Value, Me.dtIVA_001.ProNasInc5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TipoSoggInc5 is the first Short column in this file. Its getter uses GetFieldShort and
        ''' its setter takes a Short, so the getter helper and the setter parameter type must change
        ''' together if the column type changes. VariazioneCF and the StatoTel properties follow the
        ''' same pairing.
        ''' </summary>
        Public Property TipoSoggInc5() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_001.TipoSoggInc5Column), Me.dtIVA_001.TipoSoggInc5Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Option Strict On is in force, so Value reaches SetField as a Short with no
                ' implicit narrowing from a wider type at the call site.
                Me.SetField(Me(Me.dtIVA_001.TipoSoggInc5Column), Value, Me.dtIVA_001.TipoSoggInc5Column.ColumnName)
            End Set
        End Property
        Public Property CodComResInc5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CodComResInc5Column), Me.dtIVA_001.CodComResInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.CodComResInc5Column), Value, Me.dtIVA_001.CodComResInc5Column.ColumnName)
            End Set
        End Property
        Public Property ComResInc5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.ComResInc5Column), Me.dtIVA_001.ComResInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.ComResInc5Column), Value, Me.dtIVA_001.ComResInc5Column.ColumnName)
            End Set
        End Property
        Public Property ProResInc5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.ProResInc5Column), Me.dtIVA_001.ProResInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.ProResInc5Column), Value, Me.dtIVA_001.ProResInc5Column.ColumnName)
            End Set
        End Property
        Public Property IndResInc5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.IndResInc5Column), Me.dtIVA_001.IndResInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.IndResInc5Column), Value, Me.dtIVA_001.IndResInc5Column.ColumnName)
            End Set
        End Property
        Public Property CapResInc5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CapResInc5Column), Me.dtIVA_001.CapResInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.CapResInc5Column), Value, Me.dtIVA_001.CapResInc5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every String column here, the telephone value is stored as whatever text is given.
        ''' This property applies no format or length rule, so any such check would come from the
        ''' base class or the database.
        ''' </summary>
        Public Property TelefonoInc5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.TelefonoInc5Column), Me.dtIVA_001.TelefonoInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.TelefonoInc5Column), Value, Me.dtIVA_001.TelefonoInc5Column.ColumnName)
            End Set
        End Property
        Public Property CodAnaSocD() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CodAnaSocDColumn), Me.dtIVA_001.CodAnaSocDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.CodAnaSocDColumn), Value, Me.dtIVA_001.CodAnaSocDColumn.ColumnName)
            End Set
        End Property
        Public Property DenSocDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.DenSocDicColumn), Me.dtIVA_001.DenSocDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.DenSocDicColumn), Value, Me.dtIVA_001.DenSocDicColumn.ColumnName)
            End Set
        End Property
        Public Property MailInviataSaldo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.MailInviataSaldoColumn), Me.dtIVA_001.MailInviataSaldoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.MailInviataSaldoColumn), Value, Me.dtIVA_001.MailInviataSaldoColumn.ColumnName)
            End Set
        End Property
        Public Property MailInviataCirc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.MailInviataCircColumn), Me.dtIVA_001.MailInviataCircColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.MailInviataCircColumn), Value, Me.dtIVA_001.MailInviataCircColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' IVA_011 also has a ForzaDati column (dcForzaDati). This property reads and writes only
        ''' the IVA_001 cell, and setting it does not change the child table.
        ''' </summary>
        Public Property ForzaDati() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.ForzaDatiColumn), Me.dtIVA_001.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.ForzaDatiColumn), Value, Me.dtIVA_001.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        Public Property VariazioneCF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_001.VariazioneCFColumn), Me.dtIVA_001.VariazioneCFColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIVA_001.VariazioneCFColumn), Value, Me.dtIVA_001.VariazioneCFColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' StartUp is a String column on IVA_001, while IVA_011 declares its own dcStartup field.
        ''' The two are separate columns in separate tables, and neither is copied to the other by
        ''' this code.
        ''' </summary>
        Public Property StartUp() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.StartUpColumn), Me.dtIVA_001.StartUpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.StartUpColumn), Value, Me.dtIVA_001.StartUpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' StatoTelDichIva, StatoTelDichIva26 and StatoTelDichIva74 are three independent Short
        ''' columns. Changing one through its setter leaves the other two untouched.
        ''' </summary>
        Public Property StatoTelDichIva() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_001.StatoTelDichIvaColumn), Me.dtIVA_001.StatoTelDichIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIVA_001.StatoTelDichIvaColumn), Value, Me.dtIVA_001.StatoTelDichIvaColumn.ColumnName)
            End Set
        End Property
        Public Property StatoTelDichIva26() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_001.StatoTelDichIva26Column), Me.dtIVA_001.StatoTelDichIva26Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIVA_001.StatoTelDichIva26Column), Value, Me.dtIVA_001.StatoTelDichIva26Column.ColumnName)
            End Set
        End Property
        Public Property StatoTelDichIva74() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_001.StatoTelDichIva74Column), Me.dtIVA_001.StatoTelDichIva74Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIVA_001.StatoTelDichIva74Column), Value, Me.dtIVA_001.StatoTelDichIva74Column.ColumnName)
            End Set
        End Property
        Public Property MailInviataVers() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.MailInviataVersColumn), Me.dtIVA_001.MailInviataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.MailInviataVersColumn), Value, Me.dtIVA_001.MailInviataVersColumn.ColumnName)
            End Set
        End Property
        Public Property CodCafCassFisc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.CodCafCassFiscColumn), Me.dtIVA_001.CodCafCassFiscColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.CodCafCassFiscColumn), Value, Me.dtIVA_001.CodCafCassFiscColumn.ColumnName)
            End Set
        End Property
        Public Property StatoOTPImpTelIva() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_001.StatoOTPImpTelIvaColumn), Me.dtIVA_001.StatoOTPImpTelIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIVA_001.StatoOTPImpTelIvaColumn), Value, Me.dtIVA_001.StatoOTPImpTelIvaColumn.ColumnName)
            End Set
        End Property
        Public Property DatIniAtt() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.DatIniAttColumn), Me.dtIVA_001.DatIniAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.DatIniAttColumn), Value, Me.dtIVA_001.DatIniAttColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumArc also appears on IVA_011 as dcSys_NumArc. Each table keeps its own copy, and
        ''' this getter reads only the IVA_001 value.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_001.Sys_NumArcColumn), Me.dtIVA_001.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_001.Sys_NumArcColumn), Value, Me.dtIVA_001.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_Identity is the only Integer property in this file. It goes through GetFieldInt and
        ''' an Integer setter, so a value that fits an Integer but not a Short is kept whole.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtIVA_001.Sys_IdentityColumn), Me.dtIVA_001.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dtIVA_001.Sys_IdentityColumn), Value, Me.dtIVA_001.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Returns the IVA_011 rows linked to this row, found through the relation named
        ''' "IVA_001IVA_011" in the table's ChildRelations collection. The name must match a
        ''' relation registered on the dataset exactly. If the row has no children, GetChildRows
        ''' gives an empty array rather than Nothing.
        ''' </summary>
        Public Function GetIVA_011Rows() As _IVA_011Row()
            ' CType converts the whole array, not each element. The conversion therefore needs the
            ' array built by GetChildRows to be of type _IVA_011Row(), which depends on how the
            ' child table creates its row arrays.
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("IVA_001IVA_011")), _IVA_011Row())
        End Function
        ''' <summary>
        ''' Same lookup as GetIVA_011Rows, but over the relation "IVA_001IVA_088" with a cast to
        ''' _IVA_088Row(). Renaming either relation breaks the matching function.
        ''' </summary>
        Public Function GetIVA_088Rows() As _IVA_088Row()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("IVA_001IVA_088")), _IVA_088Row())
        End Function

    End Class

    <DebuggerStepThrough()> _
    Partial Public Class _IVA_011DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each field holds the DataColumn for one IVA_011 column, and the row accessors reach
        ''' cells through these objects. Nothing in the constructors shown assigns them, so they are
        ''' only usable after the table structure has been built.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcForzaDati As DataColumn
        ''' <summary>
        ''' dcCalcA and dcCalcA15 are ordinary columns next to dcA15 and the other A-prefixed
        ''' fields. Nothing in this file computes or links their values.
        ''' </summary>
        Private dcCalcA As DataColumn
        Private dcA1ParIva As DataColumn
        Private dcDataFus As DataColumn
        Private dcA1Bar As DataColumn
        Private dcA1Bar2 As DataColumn
        Private dcA1ParIva2 As DataColumn
        Private dcA1Cred As DataColumn
        Private dcA2Codifica As DataColumn
        Private dcA2DesAtt As DataColumn
        Private dcA3 As DataColumn
        Private dcA4c1 As DataColumn
        Private dcA4c2 As DataColumn
        Private dcA4ParIva As DataColumn
        Private dcA5Acqc1 As DataColumn
        Private dcA5Acqc2 As DataColumn
        Private dcA5Serc1 As DataColumn
        Private dcA5Serc2 As DataColumn
        Private dcA10 As DataColumn
        Private dcA11 As DataColumn
        Private dcA12Anno As DataColumn
        Private dcA12Imp As DataColumn
        Private dcA13 As DataColumn
        Private dcA14Bar As DataColumn
        Private dcCalcA15 As DataColumn
        Private dcA15 As DataColumn
        Private dcF31_Studi As DataColumn
        Private dcF32_Studi As DataColumn
        Private dcF33_Studi As DataColumn
        Private dcF35_StudiA As DataColumn
        Private dcF35_StudiB As DataColumn
        Private dcBarNoVG As DataColumn
        Private dcAttPrev As DataColumn
        Private dcImpresaSociale As DataColumn
        Private dcStartup As DataColumn
        Private dcScioglimento As DataColumn
        Private dcSoggNoObb As DataColumn
        Private dcSituaz As DataColumn
        Private dcCausaEscl As DataColumn
        Private dcDisSocComodo As DataColumn
        Private dcSocNonOp As DataColumn
        Private dcIrap As DataColumn
        Private dcIVA As DataColumn
        Private dcCasiPart As DataColumn
        ''' <summary>
        ''' The Ac1, Ac2 and Ac3 groups each have ten columns with the same suffixes, from _GG to
        ''' _Comuni. The Med group has the same suffixes except _GG, so it holds nine. Keep the
        ''' suffix sets aligned when adding a column to one group.
        ''' </summary>
        Private dcAc1_GG As DataColumn
        Private dcAc1_Beni As DataColumn
        Private dcAc1_ImmA10 As DataColumn
        Private dcAc1_ImmAb As DataColumn
        Private dcAc1_Imm As DataColumn
        Private dcAc1_Altre As DataColumn
        Private dcAc1_Ricavi As DataColumn
        Private dcAc1_IncRim As DataColumn
        Private dcAc1_Prov As DataColumn
        Private dcAc1_Comuni As DataColumn
        Private dcAc2_GG As DataColumn
        Private dcAc2_Beni As DataColumn
        Private dcAc2_ImmA10 As DataColumn
        Private dcAc2_ImmAb As DataColumn
        Private dcAc2_Imm As DataColumn
        Private dcAc2_Altre As DataColumn
        Private dcAc2_Ricavi As DataColumn
        Private dcAc2_IncRim As DataColumn
        Private dcAc2_Prov As DataColumn
        Private dcAc2_Comuni As DataColumn
        Private dcAc3_GG As DataColumn
        Private dcAc3_Beni As DataColumn
        Private dcAc3_ImmA10 As DataColumn
        Private dcAc3_ImmAb As DataColumn
        Private dcAc3_Imm As DataColumn
        Private dcAc3_Altre As DataColumn
        Private dcAc3_Ricavi As DataColumn
        Private dcAc3_IncRim As DataColumn
        Private dcAc3_Prov As DataColumn
        Private dcAc3_Comuni As DataColumn
        Private dcMed_Beni As DataColumn
        Private dcMed_ImmA10 As DataColumn
        Private dcMed_ImmAb As DataColumn
        Private dcMed_Imm As DataColumn
        Private dcMed_Altre As DataColumn
        Private dcMed_Ricavi As DataColumn
        Private dcMed_IncRim As DataColumn
        Private dcMed_Prov As DataColumn
        Private dcMed_Comuni As DataColumn
        ''' <summary>
        ''' The S columns follow the pattern S&lt;n&gt;_c&lt;m&gt;. S7 has c2 and c3 but no c1, and
        ''' S2A_c1 is declared further down beside the Art8bis columns.
        ''' </summary>
        Private dcS1_c1 As DataColumn
        Private dcS2_c1 As DataColumn
        Private dcS3_c1 As DataColumn
        Private dcS4_c1 As DataColumn
        Private dcS5_c1 As DataColumn
        Private dcS6_c1 As DataColumn
        Private dcS7_c2 As DataColumn
        Private dcS7_c3 As DataColumn
        Private dcRicPresIPerPrec As DataColumn
        Private dcRicPresIIPerPrec As DataColumn
        Private dcNoAdeg As DataColumn
        Private dcNoAdegIPerPrec As DataColumn
        Private dcNoAdegIIPerPrec As DataColumn
        Private dcVolAffPerCorr As DataColumn
        Private dcVolAffIPerPrec As DataColumn
        Private dcVolAffIIPerPrec As DataColumn
        Private dcRipSezVer As DataColumn
        Private dcFlag_VolAffPerCorr As DataColumn
        Private dcF24_Studi As DataColumn
        Private dcF25_Studi_c1 As DataColumn
        Private dcF25_Studi_c2 As DataColumn
        Private dcF25_Studi_c3 As DataColumn
        Private dcF26_Studi As DataColumn
        Private dcF27_Studi As DataColumn
        ''' <summary>
        ''' The Sys_ columns (NumArc, Identity, NumDic) sit among the data columns. They are
        ''' separate from the Sys_ columns of IVA_001 even where the names match.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        Private dcS2A_c1 As DataColumn
        ''' <summary>
        ''' Each of the four groups (Ac1, Ac2, Ac3, Med) has its own Art8bis column, declared after
        ''' the Sys_ columns and not inside its group.
        ''' </summary>
        Private dcAc1_Art8bis As DataColumn
        Private dcAc2_Art8bis As DataColumn
        Private dcAc3_Art8bis As DataColumn
        Private dcMed_Art8bis As DataColumn

        ''' <summary>
        ''' The default constructor names the table "IVA_011" through the base constructor, then
        ''' builds the structure, then applies the settings. It is Friend, so only code in the same
        ''' assembly can create the table this way.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_011")
            ' InitClass runs before the settings below, so column creation cannot see
            ' NomeDatabase, Schema or the other values set afterwards. Moving those assignments
            ' above this call would change what InitClass can read.
            Me.InitClass()
            ' NomeDatabase and YearForDbUnico are fixed text literals and must be kept consistent
            ' with each other. Both constructors repeat them, so a change has to be made in both
            ' places.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""    'se necessario inserire il nome dello schema
            ' OrdineAggiornamento is set to 1 here and in the other constructor. This file does
            ' not show how the value is used.
            Me.OrdineAggiornamento = 1
            Me.ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' This constructor takes only the TableName of the given DataTable. It does not call
        ''' InitClass and does not copy the columns or rows of the argument, so any structure must
        ''' come from elsewhere. A Nothing argument fails at table.TableName before the base
        ''' constructor runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' The name is read from the argument, so the resulting table can carry a name other
            ' than "IVA_011".
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            ' The settings mirror the default constructor exactly, so a table gets the same
            ' database, year, schema, order and namespace whichever constructor creates it.
            Me.Schema = ""    'se necessario inserire il nome dello schema
            Me.OrdineAggiornamento = 1
            Me.ProgramNs = "daltadex"
        End Sub

    End Class
#End Region

End Class
