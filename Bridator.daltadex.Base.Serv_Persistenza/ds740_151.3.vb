' Defines a typed ADO.NET table and row pair for the 740_151 record set. The table exposes its
' DataColumn objects as properties and makes every row it builds a _740_151Row through
' NewRowFromBuilder and GetRowType. It also offers index access, enumeration, add, remove and a
' four-part key lookup. Each row stores its owning table when it is constructed, then routes every
' property read and write through base-class helpers, passing the column object and its name taken
' from that table. Several setters accept only a fixed list of values; for anything else they show
' a message box and store nothing. A row obtained from New_740_151Row must be added with
' Add_740_151Row before Count, Item, enumeration or FindByKey can see it.
Option Strict Off
Option Explicit On



Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_151
    Inherits DataSetBase


    Partial Public Class _740_151DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each ...Column property returns one of this table's DataColumn fields unchanged, with no
        ''' checks. Row properties reach their columns through accessors of this kind and take both
        ''' the column object and its ColumnName from them.
        ''' </summary>
        Public ReadOnly Property IRataIIIColumn() As DataColumn 
            Get
                Return dcIRataIII
            End Get
        End Property

        Public ReadOnly Property IRata_VerIIIColumn() As DataColumn 
            Get
                Return dcIRata_VerIII
            End Get
        End Property

        Public ReadOnly Property IIRataIIIColumn() As DataColumn 
            Get
                Return dcIIRataIII
            End Get
        End Property

        Public ReadOnly Property IIRata_VerIIIColumn() As DataColumn 
            Get
                Return dcIIRata_VerIII
            End Get
        End Property

        Public ReadOnly Property R9ReddSoggContrColumn() As DataColumn 
            Get
                Return dcR9ReddSoggContr
            End Get
        End Property

        Public ReadOnly Property InsManIIIColumn() As DataColumn 
            Get
                Return dcInsManIII
            End Get
        End Property

        Public ReadOnly Property NumIns_RR9Column() As DataColumn 
            Get
                Return dcNumIns_RR9
            End Get
        End Property

        Public ReadOnly Property R9c8FlagColumn() As DataColumn 
            Get
                Return dcR9c8Flag
            End Get
        End Property

        Public ReadOnly Property R12c1Column() As DataColumn 
            Get
                Return dcR12c1
            End Get
        End Property

        Public ReadOnly Property R12c2Column() As DataColumn 
            Get
                Return dcR12c2
            End Get
        End Property

        Public ReadOnly Property R12c3Column() As DataColumn 
            Get
                Return dcR12c3
            End Get
        End Property

        Public ReadOnly Property R12c4Column() As DataColumn 
            Get
                Return dcR12c4
            End Get
        End Property

        Public ReadOnly Property R12c5Column() As DataColumn 
            Get
                Return dcR12c5
            End Get
        End Property

        Public ReadOnly Property R12c6Column() As DataColumn 
            Get
                Return dcR12c6
            End Get
        End Property

        Public ReadOnly Property R12c7Column() As DataColumn 
            Get
                Return dcR12c7
            End Get
        End Property

        Public ReadOnly Property R12c8Column() As DataColumn 
            Get
                Return dcR12c8
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is also the fourth value FindByKey passes to Rows.Find, after the three
        ''' Chiave keys.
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
        ''' Rows.Count includes rows marked Deleted that have not yet been accepted, so this count
        ''' includes them too.
        ''' </summary>
        Public ReadOnly Property Count As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based into Rows, and an index outside 0 to Count-1 throws
        ''' IndexOutOfRangeException from the row collection. The CType cannot fail, because
        ''' NewRowFromBuilder makes every row of this table a _740_151Row. A row in the Deleted
        ''' state is still returned.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_151Row
            Get
                Return CType(Me.Rows(index), _740_151Row)
            End Get

        End Property

        ''' <summary>
        ''' DataTable.Clone copies the schema but no rows, and creates the copy through
        ''' CreateInstance, which by default builds an instance of the same runtime type, so the
        ''' cast holds. InitVars then runs on the copy before any caller receives it.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln as _740_151DataTable = CType(MyBase.Clone,_740_151DataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' NewRow gives a Detached row that carries this table's schema and column defaults. Until
        ''' Add_740_151Row is called, the row is absent from Rows, so Count, Item and FindByKey do
        ''' not see it.
        ''' </summary>
        Public Function New_740_151Row() As _740_151Row
            Return CType(Me.NewRow,_740_151Row)
        End Function

        ''' <summary>
        ''' DataRowCollection.Remove deletes the row and accepts that change in one step. The row
        ''' therefore leaves the collection at once instead of staying in the Deleted state, so a
        ''' later adapter update does not see it as a deletion. Passing a row that is not in this
        ''' collection throws ArgumentException.
        ''' </summary>
        Public Sub Remove_740_151Row(ByVal row As _740_151Row)
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Rows.Add throws if the row already belongs to this or another table. If a primary key is
        ''' defined, adding a second row with the same four key values that FindByKey uses raises a
        ''' ConstraintException on that second Add.
        ''' </summary>
        Public Sub Add_740_151Row(ByVal row As _740_151Row)
            Me.Rows.Add(row)
        End Sub


        ''' <summary>
        ''' Items come back typed as Object and can be cast to _740_151Row. Adding or removing rows
        ''' while a For Each is still running makes the enumerator throw InvalidOperationException.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this every time it builds a row, whether through NewRow, loading or
        ''' importing. That is why the casts in Item, New_740_151Row and FindByKey all succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_151Row(builder)
        End Function

        ''' <summary>
        ''' DataTable uses the type reported here when it allocates row arrays, so results such as
        ''' those from Select are arrays of _740_151Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_151Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the array against the PrimaryKey columns position by position. The key
        ''' must therefore be four columns in the order ChiavePadre, ChiaveCustom, ChiaveMov,
        ''' Sys_NumArc. When nothing matches, Find returns Nothing and CType passes it through. With
        ''' no primary key set, Find throws MissingPrimaryKeyException, and a key of a different
        ''' length throws ArgumentException.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_151Row                
                                                                        Return CType(Me.Rows.Find(New Object() { ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}),_740_151Row)
                                                End Function


    End Class 'End DataTable Class

    '''<summary>
    '''Definizione della classe _740_151Row.
    '''	[740_151]: Dati della Colonna dei Redditi 740_151.
    '''	<list type="bullet">
    '''	<item>"FLAG": FLAG.</item>
    '''	<item>"DatVar": Data Variazione.</item>
    '''	<item>"OraVar": OraVariazione.</item>
    '''	<item>"FlagEdit": FlagEdit.</item>
    '''	<item>"ChiavePadre": Chiave padre.</item>
    '''	<item>"ChiaveCustom": Chiave MultiCase Editor.</item>
    '''	<item>"ChiaveMov": Chiave Movimenti.</item>
    '''	<item>"R1CodAzINPS": Codice azienda attribuito dall'INPS.</item>
    '''	<item>"R1CodSede": Codice sede.</item>
    '''	<item>"NumProspetti": Numero progressivo Prospetto.</item>
    '''	<item>"TipoIscritto": Tipo Iscritto.</item>
    '''	<item>"Riporto_R": Riporto riga R.</item>
    '''	<item>"Calc_R": Calcolo riga R.</item>
    '''	<item>"Categ": Categoria.</item>
    '''	<item>"TitoNonAtti": Titolo non attivi.</item>
    '''	<item>"R1SedeINPS": Sede INPS.</item>
    '''	<item>"R1Affitta": Affitta.</item>
    '''	<item>"QuoPart": Quota particolare.</item>
    '''	<item>"R1RedEffQuota": R1 Reddito effettivo quota.</item>
    '''	<item>"R2CodiceINPS": Codice INPS.</item>
    '''	<item>"R2PerDal": Periodo dal.</item>
    '''	<item>"R2PerAl": Periodo al.</item>
    '''	<item>"R2NoAnz": Non concorso formaz.reddito.</item>
    '''	<item>"R2Tipo": Tipo.</item>
    '''	<item>"R2DecDal": Decorrenza dal.</item>
    '''	<item>"R2DecAl": Decorrenza al.</item>
    '''	<item>"R2Red": Imponibile.</item>
    '''	<item>"R2Quota": Ritenute.</item>
    '''	</list>
    '''</summary>
    <DebuggerStepThrough()> _
    Partial Public Class _740_151Row
        Inherits DataRowBase

        ''' <summary>
        ''' Because the constructor is Friend, rows are built only inside this assembly, in practice
        ''' by the table's NewRowFromBuilder. A DataRow's Table never changes after creation, so the
        ''' reference stored here stays valid for the row's life. Every property below reads its
        ''' columns through it.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            Me.dt740_151 = CType(Me.Table, _740_151DataTable)

        End Sub

        ''' <summary>
        ''' String properties share one pattern. The getter passes the current cell value and the
        ''' column name to GetFieldString. The setter passes the current value, the new Value and
        ''' the name to SetField, which handles the assignment.
        ''' </summary>
        Public Property FLAG As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.FLAGColumn), Me.dt740_151.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.FLAGColumn), Value, Me.dt740_151.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.DatVarColumn), Me.dt740_151.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.DatVarColumn), Value, Me.dt740_151.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.OraVarColumn), Me.dt740_151.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.OraVarColumn), Value, Me.dt740_151.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.FlagEditColumn), Me.dt740_151.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.FlagEditColumn), Value, Me.dt740_151.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and ChiaveMov are the first three values FindByKey looks up.
        ''' Changing one on a row already in the table changes which key finds that row. If they
        ''' form the primary key, a change that duplicates another row's key is rejected by the
        ''' table.
        ''' </summary>
        Public Property ChiavePadre As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.ChiavePadreColumn), Me.dt740_151.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.ChiavePadreColumn), Value, Me.dt740_151.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.ChiaveCustomColumn), Me.dt740_151.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.ChiaveCustomColumn), Value, Me.dt740_151.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.ChiaveMovColumn), Me.dt740_151.ChiaveMovColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.ChiaveMovColumn), Value, Me.dt740_151.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property R1CodAzINPS As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.R1CodAzINPSColumn), Me.dt740_151.R1CodAzINPSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R1CodAzINPSColumn), Value, Me.dt740_151.R1CodAzINPSColumn.ColumnName)
            End Set
        End Property

        Public Property R1CodSede As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.R1CodSedeColumn), Me.dt740_151.R1CodSedeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R1CodSedeColumn), Value, Me.dt740_151.R1CodSedeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short properties follow the same pattern as the string ones, but read through
        ''' GetFieldShort.
        ''' </summary>
        Public Property NumProspetti As short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_151.NumProspettiColumn), Me.dt740_151.NumProspettiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.NumProspettiColumn), Value, Me.dt740_151.NumProspettiColumn.ColumnName)
            End Set
        End Property

        Public Property TipoIscritto As short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_151.TipoIscrittoColumn), Me.dt740_151.TipoIscrittoColumn.ColumnName)
            End Get
            Set
                ' Contains tests for a substring of "0|1|2|3". A short's text is only digits with
                ' an optional minus sign, so just 0, 1, 2 and 3 match. For example, 2 becomes "2",
                ' which is found, so it is stored. A value of 4 or -1 is not found, so a modal
                ' message box appears and the cell keeps its old value. Either way the setter
                ' returns normally and throws nothing.
                If Not "0|1|2|3".Contains (Value.ToString) Then
                   MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoIscritto della tabella 740_151", Value.ToString))
                Else
                       Me.SetField(Me(Me.dt740_151.TipoIscrittoColumn), Value, Me.dt740_151.TipoIscrittoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Riporto_R As short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_151.Riporto_RColumn), Me.dt740_151.Riporto_RColumn.ColumnName)
            End Get
            Set
                ' The same substring test against "0|1" stores only 0 or 1. For example, 10
                ' becomes "10", which does not occur in "0|1", so it is rejected with the message.
                If Not "0|1".Contains (Value.ToString) Then
                   MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Riporto_R della tabella 740_151", Value.ToString))
                Else
                       Me.SetField(Me(Me.dt740_151.Riporto_RColumn), Value, Me.dt740_151.Riporto_RColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Calc_R As short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_151.Calc_RColumn), Me.dt740_151.Calc_RColumn.ColumnName)
            End Get
            Set
                ' Calc_R uses the same rule as Riporto_R: only 0 or 1 are stored, and any other
                ' value shows the message and leaves the cell unchanged.
                If Not "0|1".Contains (Value.ToString) Then
                   MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_R della tabella 740_151", Value.ToString))
                Else
                       Me.SetField(Me(Me.dt740_151.Calc_RColumn), Value, Me.dt740_151.Calc_RColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Categ As short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_151.CategColumn), Me.dt740_151.CategColumn.ColumnName)
            End Get
            Set
                ' Only 0, 1 and 2 pass. For example, 3 becomes "3", which is absent from "0|1|2",
                ' so the message is shown and nothing is stored.
                If Not "0|1|2".Contains (Value.ToString) Then
                   MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Categ della tabella 740_151", Value.ToString))
                Else
                       Me.SetField(Me(Me.dt740_151.CategColumn), Value, Me.dt740_151.CategColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property TitoNonAtti As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.TitoNonAttiColumn), Me.dt740_151.TitoNonAttiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.TitoNonAttiColumn), Value, Me.dt740_151.TitoNonAttiColumn.ColumnName)
            End Set
        End Property

        Public Property R1SedeINPS As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.R1SedeINPSColumn), Me.dt740_151.R1SedeINPSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R1SedeINPSColumn), Value, Me.dt740_151.R1SedeINPSColumn.ColumnName)
            End Set
        End Property

        Public Property R1Affitta As short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_151.R1AffittaColumn), Me.dt740_151.R1AffittaColumn.ColumnName)
            End Get
            Set
                ' R1Affitta uses the same accepted list as Categ: only 0, 1 and 2.
                If Not "0|1|2".Contains (Value.ToString) Then
                   MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1Affitta della tabella 740_151", Value.ToString))
                Else
                       Me.SetField(Me(Me.dt740_151.R1AffittaColumn), Value, Me.dt740_151.R1AffittaColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The decimal value is read through GetFieldDec with just the cell value and the column
        ''' name.
        ''' </summary>
        Public Property QuoPart As decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_151.QuoPartColumn), Me.dt740_151.QuoPartColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.QuoPartColumn), Value, Me.dt740_151.QuoPartColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload reads the same QuoPart column but also passes bolNegative to
        ''' GetFieldDec as a third argument. Writes still go through the parameterless QuoPart.
        ''' </summary>
        Public ReadOnly Property QuoPart (ByVal bolNegative As Boolean) As decimal
            Get
                Return Me.GetFieldDec (Me (Me.dt740_151.QuoPartColumn), Me.dt740_151.QuoPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R1RedEffQuota As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.R1RedEffQuotaColumn), Me.dt740_151.R1RedEffQuotaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R1RedEffQuotaColumn), Value, Me.dt740_151.R1RedEffQuotaColumn.ColumnName)
            End Set
        End Property

        Public Property R2CodiceINPS As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.R2CodiceINPSColumn), Me.dt740_151.R2CodiceINPSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2CodiceINPSColumn), Value, Me.dt740_151.R2CodiceINPSColumn.ColumnName)
            End Set
        End Property

        Public Property R2PerDal As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.R2PerDalColumn), Me.dt740_151.R2PerDalColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2PerDalColumn), Value, Me.dt740_151.R2PerDalColumn.ColumnName)
            End Set
        End Property

        Public Property R2PerAl As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.R2PerAlColumn), Me.dt740_151.R2PerAlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2PerAlColumn), Value, Me.dt740_151.R2PerAlColumn.ColumnName)
            End Set
        End Property

        Public Property R2NoAnz As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.R2NoAnzColumn), Me.dt740_151.R2NoAnzColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2NoAnzColumn), Value, Me.dt740_151.R2NoAnzColumn.ColumnName)
            End Set
        End Property

        Public Property R2Tipo As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.R2TipoColumn), Me.dt740_151.R2TipoColumn.ColumnName)
            End Get
            Set
                ' String Contains is ordinal and case-sensitive. "B" is stored, while "b" or "E"
                ' triggers the message and leaves the cell unchanged. A single space passes,
                ' because the list begins with one.
                If Value <> "" AndAlso Not " |A|B|C|D".Contains (Value) Then
                   ' Nothing and the empty string skip the list test and are stored, and the
                   ' message formats Value directly.
                   MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R2Tipo della tabella 740_151", Value))
                Else
                       Me.SetField(Me(Me.dt740_151.R2TipoColumn), Value, Me.dt740_151.R2TipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property R2DecDal As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.R2DecDalColumn), Me.dt740_151.R2DecDalColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2DecDalColumn), Value, Me.dt740_151.R2DecDalColumn.ColumnName)
            End Set
        End Property

        Public Property R2DecAl As string
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.R2DecAlColumn), Me.dt740_151.R2DecAlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2DecAlColumn), Value, Me.dt740_151.R2DecAlColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long amounts are read through GetFieldlong and written through the same SetField call as
        ''' the other properties.
        ''' </summary>
        Public Property R2Red As long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2RedColumn), Me.dt740_151.R2RedColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2RedColumn), Value, Me.dt740_151.R2RedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload reads the R2Red column and passes bolNegative through to
        ''' GetFieldlong, the same pattern as the QuoPart overload.
        ''' </summary>
        Public ReadOnly Property R2Red (ByVal bolNegative As Boolean) As long
            Get
                Return Me.GetFieldlong (Me (Me.dt740_151.R2RedColumn), Me.dt740_151.R2RedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R2Quota follows the same long pattern as R2Red.
        ''' </summary>
        Public Property R2Quota As long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2QuotaColumn), Me.dt740_151.R2QuotaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2QuotaColumn), Value, Me.dt740_151.R2QuotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload reads R2Quota and forwards bolNegative to GetFieldlong.
        ''' Assignments still use the parameterless R2Quota.
        ''' </summary>
        Public ReadOnly Property R2Quota (ByVal bolNegative As Boolean) As long
            Get
                Return Me.GetFieldlong (Me (Me.dt740_151.R2QuotaColumn), Me.dt740_151.R2QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class 'chiude la classe _740_151Row

End Class
