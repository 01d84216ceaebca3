' Holds the typed table and typed row for the 740_196 data, as one partial part of the ds740_196
' dataset. The table returns each of its columns through a read-only DataColumn property. It
' offers indexing, counting, adding, removing and key lookup over its Rows, and it overrides the
' DataTable row factory so that rows it builds are _740_196Row instances. When a row is built it
' caches its owning table as a _740_196DataTable, and its field properties hand that table's
' column objects to base-class helpers to read and write values. The Calcolo and CodOnere setters
' first check the value against a fixed list and show a message box instead of writing when it is
' not allowed.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_196
  Inherits DataSetBase

#Region " Typed DataTable "
  Partial Public Class _740_196DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

#Region " DataColumn public properties "
    ''' <summary>
    ''' Each property in this region returns the column object held in the table's matching dc field
    ''' as it stands, without creating or checking it. The row class reaches its own columns in the
    ''' same way, through properties on the table it caches.
    ''' </summary>
    Public ReadOnly Property CalcEC18Column() As DataColumn
      Get
        Return Me.dcCalcEC18
      End Get
    End Property
    ''' <summary>
    ''' TotaleSpesa and Aliquota form numbered pairs: an unsuffixed pair, then pairs with the
    ''' suffixes _2 to _5. Each member of a pair is backed by its own column field.
    ''' </summary>
    Public ReadOnly Property TotaleSpesaColumn() As DataColumn
      Get
        Return Me.dcTotaleSpesa
      End Get
    End Property
    Public ReadOnly Property AliquotaColumn() As DataColumn
      Get
        Return Me.dcAliquota
      End Get
    End Property
    Public ReadOnly Property TotaleSpesa_2Column() As DataColumn
      Get
        Return Me.dcTotaleSpesa_2
      End Get
    End Property
    Public ReadOnly Property Aliquota_2Column() As DataColumn
      Get
        Return Me.dcAliquota_2
      End Get
    End Property
    Public ReadOnly Property TotaleSpesa_3Column() As DataColumn
      Get
        Return Me.dcTotaleSpesa_3
      End Get
    End Property
    Public ReadOnly Property Aliquota_3Column() As DataColumn
      Get
        Return Me.dcAliquota_3
      End Get
    End Property
    Public ReadOnly Property TotaleSpesa_4Column() As DataColumn
      Get
        Return Me.dcTotaleSpesa_4
      End Get
    End Property
    Public ReadOnly Property Aliquota_4Column() As DataColumn
      Get
        Return Me.dcAliquota_4
      End Get
    End Property
    Public ReadOnly Property TotaleSpesa_5Column() As DataColumn
      Get
        Return Me.dcTotaleSpesa_5
      End Get
    End Property
    Public ReadOnly Property Aliquota_5Column() As DataColumn
      Get
        Return Me.dcAliquota_5
      End Get
    End Property
    Public ReadOnly Property Bar50Column() As DataColumn
      Get
        Return Me.dcBar50
      End Get
    End Property
    Public ReadOnly Property Detr50RKColumn() As DataColumn
      Get
        Return Me.dcDetr50RK
      End Get
    End Property
    ''' <summary>
    ''' The P8 properties from here to P8_Calc each return a distinct column field, so code that
    ''' works on one of them reads nothing from its neighbours.
    ''' </summary>
    Public ReadOnly Property P8ROColumn() As DataColumn
      Get
        Return Me.dcP8RO
      End Get
    End Property
    Public ReadOnly Property P8CalcTotIntColumn() As DataColumn
      Get
        Return Me.dcP8CalcTotInt
      End Get
    End Property
    Public ReadOnly Property P8NoAbPrincColumn() As DataColumn
      Get
        Return Me.dcP8NoAbPrinc
      End Get
    End Property
    Public ReadOnly Property P8CostoAcqImmoColumn() As DataColumn
      Get
        Return Me.dcP8CostoAcqImmo
      End Get
    End Property
    Public ReadOnly Property P8CapitaleMutuoColumn() As DataColumn
      Get
        Return Me.dcP8CapitaleMutuo
      End Get
    End Property
    Public ReadOnly Property P8InteressiPagatiColumn() As DataColumn
      Get
        Return Me.dcP8InteressiPagati
      End Get
    End Property
    Public ReadOnly Property P8OneriAccessoriColumn() As DataColumn
      Get
        Return Me.dcP8OneriAccessori
      End Get
    End Property
    Public ReadOnly Property P8MutuoContrColumn() As DataColumn
      Get
        Return Me.dcP8MutuoContr
      End Get
    End Property
    Public ReadOnly Property P8ManColumn() As DataColumn
      Get
        Return Me.dcP8Man
      End Get
    End Property
    Public ReadOnly Property P8AliColumn() As DataColumn
      Get
        Return Me.dcP8Ali
      End Get
    End Property
    Public ReadOnly Property P8_CalcColumn() As DataColumn
      Get
        Return Me.dcP8_Calc
      End Get
    End Property
    ''' <summary>
    ''' The P8B properties repeat the P8 names from CalcTotInt to _Calc with a B added. Each points
    ''' at a separate field, so values written through one set are not seen through the other.
    ''' </summary>
    Public ReadOnly Property P8BCalcTotIntColumn() As DataColumn
      Get
        Return Me.dcP8BCalcTotInt
      End Get
    End Property
    Public ReadOnly Property P8BNoAbPrincColumn() As DataColumn
      Get
        Return Me.dcP8BNoAbPrinc
      End Get
    End Property
    Public ReadOnly Property P8BCostoAcqImmoColumn() As DataColumn
      Get
        Return Me.dcP8BCostoAcqImmo
      End Get
    End Property
    Public ReadOnly Property P8BCapitaleMutuoColumn() As DataColumn
      Get
        Return Me.dcP8BCapitaleMutuo
      End Get
    End Property
    Public ReadOnly Property P8BInteressiPagatiColumn() As DataColumn
      Get
        Return Me.dcP8BInteressiPagati
      End Get
    End Property
    Public ReadOnly Property P8BOneriAccessoriColumn() As DataColumn
      Get
        Return Me.dcP8BOneriAccessori
      End Get
    End Property
    Public ReadOnly Property P8BMutuoContrColumn() As DataColumn
      Get
        Return Me.dcP8BMutuoContr
      End Get
    End Property
    Public ReadOnly Property P8BManColumn() As DataColumn
      Get
        Return Me.dcP8BMan
      End Get
    End Property
    Public ReadOnly Property P8BAliColumn() As DataColumn
      Get
        Return Me.dcP8BAli
      End Get
    End Property
    Public ReadOnly Property P8B_CalcColumn() As DataColumn
      Get
        Return Me.dcP8B_Calc
      End Get
    End Property
    ''' <summary>
    ''' P8_NumIns stands apart from both the P8 and the P8B sets and is backed by its own column
    ''' field.
    ''' </summary>
    Public ReadOnly Property P8_NumInsColumn() As DataColumn
      Get
        Return Me.dcP8_NumIns
      End Get
    End Property
    Public ReadOnly Property P9RKColumn() As DataColumn
      Get
        Return Me.dcP9RK
      End Get
    End Property
    Public ReadOnly Property CalcP9Column() As DataColumn
      Get
        Return Me.dcCalcP9
      End Get
    End Property
    Public ReadOnly Property P9IntPagatiColumn() As DataColumn
      Get
        Return Me.dcP9IntPagati
      End Get
    End Property
    Public ReadOnly Property P9CapMutoColumn() As DataColumn
      Get
        Return Me.dcP9CapMuto
      End Get
    End Property
    Public ReadOnly Property P9SpRistrColumn() As DataColumn
      Get
        Return Me.dcP9SpRistr
      End Get
    End Property
    Public ReadOnly Property P9SpAnniPrecColumn() As DataColumn
      Get
        Return Me.dcP9SpAnniPrec
      End Get
    End Property
    Public ReadOnly Property P9TotIntColumn() As DataColumn
      Get
        Return Me.dcP9TotInt
      End Get
    End Property
    Public ReadOnly Property P9OneriColumn() As DataColumn
      Get
        Return Me.dcP9Oneri
      End Get
    End Property
    Public ReadOnly Property P9AliColumn() As DataColumn
      Get
        Return Me.dcP9Ali
      End Get
    End Property
    Public ReadOnly Property P10IntPagatiColumn() As DataColumn
      Get
        Return Me.dcP10IntPagati
      End Get
    End Property
    Public ReadOnly Property P10CapMutoColumn() As DataColumn
      Get
        Return Me.dcP10CapMuto
      End Get
    End Property
    Public ReadOnly Property P10SpRistrColumn() As DataColumn
      Get
        Return Me.dcP10SpRistr
      End Get
    End Property
    Public ReadOnly Property P10SpAnniPrecColumn() As DataColumn
      Get
        Return Me.dcP10SpAnniPrec
      End Get
    End Property
    Public ReadOnly Property P10CapRimbColumn() As DataColumn
      Get
        Return Me.dcP10CapRimb
      End Get
    End Property
    Public ReadOnly Property P10CapNewMutuoColumn() As DataColumn
      Get
        Return Me.dcP10CapNewMutuo
      End Get
    End Property
    Public ReadOnly Property P10OneriColumn() As DataColumn
      Get
        Return Me.dcP10Oneri
      End Get
    End Property
    Public ReadOnly Property CalcP10Column() As DataColumn
      Get
        Return Me.dcCalcP10
      End Get
    End Property
    Public ReadOnly Property P10TotIntColumn() As DataColumn
      Get
        Return Me.dcP10TotInt
      End Get
    End Property
    Public ReadOnly Property P10AliColumn() As DataColumn
      Get
        Return Me.dcP10Ali
      End Get
    End Property
    Public ReadOnly Property P10CalcColumn() As DataColumn
      Get
        Return Me.dcP10Calc
      End Get
    End Property
    Public ReadOnly Property P10DetColumn() As DataColumn
      Get
        Return Me.dcP10Det
      End Get
    End Property
    ''' <summary>
    ''' The P10B properties repeat the P10 names from IntPagati to Det with a B added, each backed
    ''' by a separate column field.
    ''' </summary>
    Public ReadOnly Property P10BIntPagatiColumn() As DataColumn
      Get
        Return Me.dcP10BIntPagati
      End Get
    End Property
    Public ReadOnly Property P10BCapMutoColumn() As DataColumn
      Get
        Return Me.dcP10BCapMuto
      End Get
    End Property
    Public ReadOnly Property P10BSpRistrColumn() As DataColumn
      Get
        Return Me.dcP10BSpRistr
      End Get
    End Property
    Public ReadOnly Property P10BSpAnniPrecColumn() As DataColumn
      Get
        Return Me.dcP10BSpAnniPrec
      End Get
    End Property
    Public ReadOnly Property P10BCapRimbColumn() As DataColumn
      Get
        Return Me.dcP10BCapRimb
      End Get
    End Property
    Public ReadOnly Property P10BCapNewMutuoColumn() As DataColumn
      Get
        Return Me.dcP10BCapNewMutuo
      End Get
    End Property
    Public ReadOnly Property P10BOneriColumn() As DataColumn
      Get
        Return Me.dcP10BOneri
      End Get
    End Property
    Public ReadOnly Property CalcP10BColumn() As DataColumn
      Get
        Return Me.dcCalcP10B
      End Get
    End Property
    Public ReadOnly Property P10BTotIntColumn() As DataColumn
      Get
        Return Me.dcP10BTotInt
      End Get
    End Property
    Public ReadOnly Property P10BAliColumn() As DataColumn
      Get
        Return Me.dcP10BAli
      End Get
    End Property
    Public ReadOnly Property P10BCalcColumn() As DataColumn
      Get
        Return Me.dcP10BCalc
      End Get
    End Property
    Public ReadOnly Property P10BDetColumn() As DataColumn
      Get
        Return Me.dcP10BDet
      End Get
    End Property
    Public ReadOnly Property P10_NumInsColumn() As DataColumn
      Get
        Return Me.dcP10_NumIns
      End Get
    End Property
    Public ReadOnly Property P11RKColumn() As DataColumn
      Get
        Return Me.dcP11RK
      End Get
    End Property
    ''' <summary>
    ''' The P36, P38 and P39 columns come in pairs: a premium column followed by an ImportoDetr
    ''' column, each with its own field.
    ''' </summary>
    Public ReadOnly Property P36PremiVColumn() As DataColumn
      Get
        Return Me.dcP36PremiV
      End Get
    End Property
    Public ReadOnly Property P36ImportoDetrColumn() As DataColumn
      Get
        Return Me.dcP36ImportoDetr
      End Get
    End Property
    Public ReadOnly Property P38PremiDColumn() As DataColumn
      Get
        Return Me.dcP38PremiD
      End Get
    End Property
    Public ReadOnly Property P38ImportoDetrColumn() As DataColumn
      Get
        Return Me.dcP38ImportoDetr
      End Get
    End Property
    Public ReadOnly Property P39PremiRColumn() As DataColumn
      Get
        Return Me.dcP39PremiR
      End Get
    End Property
    Public ReadOnly Property P39ImportoDetrColumn() As DataColumn
      Get
        Return Me.dcP39ImportoDetr
      End Get
    End Property
    Public ReadOnly Property P14SpeseColumn() As DataColumn
      Get
        Return Me.dcP14Spese
      End Get
    End Property
    Public ReadOnly Property P14AliqColumn() As DataColumn
      Get
        Return Me.dcP14Aliq
      End Get
    End Property
    Public ReadOnly Property P15Imp1Column() As DataColumn
      Get
        Return Me.dcP15Imp1
      End Get
    End Property
    Public ReadOnly Property P15Perc1Column() As DataColumn
      Get
        Return Me.dcP15Perc1
      End Get
    End Property
    Public ReadOnly Property P15Imp2Column() As DataColumn
      Get
        Return Me.dcP15Imp2
      End Get
    End Property
    Public ReadOnly Property P15Perc2Column() As DataColumn
      Get
        Return Me.dcP15Perc2
      End Get
    End Property
    Public ReadOnly Property OnereDic2041Column() As DataColumn
      Get
        Return Me.dcOnereDic2041
      End Get
    End Property
    Public ReadOnly Property OnereSpe2041Column() As DataColumn
      Get
        Return Me.dcOnereSpe2041
      End Get
    End Property
    Public ReadOnly Property Oneri2041RKColumn() As DataColumn
      Get
        Return Me.dcOneri2041RK
      End Get
    End Property
    Public ReadOnly Property ProvenienzaColumn() As DataColumn
      Get
        Return Me.dcProvenienza
      End Get
    End Property
    Public ReadOnly Property ProCodFisColumn() As DataColumn
      Get
        Return Me.dcProCodFis
      End Get
    End Property
    Public ReadOnly Property ProStatoColumn() As DataColumn
      Get
        Return Me.dcProStato
      End Get
    End Property
    Public ReadOnly Property Oneri20RKColumn() As DataColumn
      Get
        Return Me.dcOneri20RK
      End Get
    End Property
    Public ReadOnly Property Oneri42DaSCColumn() As DataColumn
      Get
        Return Me.dcOneri42DaSC
      End Get
    End Property
    Public ReadOnly Property NumFamColumn() As DataColumn
      Get
        Return Me.dcNumFam
      End Get
    End Property
    Public ReadOnly Property SpeMaxTeoColumn() As DataColumn
      Get
        Return Me.dcSpeMaxTeo
      End Get
    End Property
    Public ReadOnly Property CalcSpeMaxTeoColumn() As DataColumn
      Get
        Return Me.dcCalcSpeMaxTeo
      End Get
    End Property
    Public ReadOnly Property P12SpesaFiglioColumn() As DataColumn
      Get
        Return Me.dcP12SpesaFiglio
      End Get
    End Property
    Public ReadOnly Property P12PercColumn() As DataColumn
      Get
        Return Me.dcP12Perc
      End Get
    End Property
    Public ReadOnly Property P12SpesaCFFiglioColumn() As DataColumn
      Get
        Return Me.dcP12SpesaCFFiglio
      End Get
    End Property
    Public ReadOnly Property P16TotSpesaColumn() As DataColumn
      Get
        Return Me.dcP16TotSpesa
      End Get
    End Property
    Public ReadOnly Property P16PercColumn() As DataColumn
      Get
        Return Me.dcP16Perc
      End Get
    End Property
    Public ReadOnly Property P16CodFiscaleColumn() As DataColumn
      Get
        Return Me.dcP16CodFiscale
      End Get
    End Property
    Public ReadOnly Property P16DatNasColumn() As DataColumn
      Get
        Return Me.dcP16DatNas
      End Get
    End Property
    Public ReadOnly Property SpeAccoIrpefColumn() As DataColumn
      Get
        Return Me.dcSpeAccoIrpef
      End Get
    End Property
    Public ReadOnly Property Oneri71ROColumn() As DataColumn
      Get
        Return Me.dcOneri71RO
      End Get
    End Property
    Public ReadOnly Property Oneri76ROColumn() As DataColumn
      Get
        Return Me.dcOneri76RO
      End Get
    End Property
    Public ReadOnly Property P40TotSpesaColumn() As DataColumn
      Get
        Return Me.dcP40TotSpesa
      End Get
    End Property
    Public ReadOnly Property P40PercColumn() As DataColumn
      Get
        Return Me.dcP40Perc
      End Get
    End Property
    Public ReadOnly Property ImportoxZoomColumn() As DataColumn
      Get
        Return Me.dcImportoxZoom
      End Get
    End Property
    Public ReadOnly Property SpesaDetraibileColumn() As DataColumn
      Get
        Return Me.dcSpesaDetraibile
      End Get
    End Property
    ''' <summary>
    ''' Sys_NumArc and Sys_Identity share their names with the last two parameters of FindByKey.
    ''' There Sys_NumArc is passed as a String and Sys_Identity as an Integer.
    ''' </summary>
    Public ReadOnly Property Sys_NumArcColumn() As DataColumn
      Get
        Return Me.dcSys_NumArc
      End Get
    End Property
    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return Me.dcSys_Identity
      End Get
    End Property
    Public ReadOnly Property Sys_NumDicColumn() As DataColumn
      Get
        Return Me.dcSys_NumDic
      End Get
    End Property
#End Region

#Region " DataTable collection based methods "
    ' funzioni specifiche per l'accesso ai dati
    Public ReadOnly Property Count() As Integer
      Get
        ' Rows.Count includes rows marked Deleted that have not yet been accepted. Rows taken out
        ' with Remove_740_196Row are no longer counted.
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' The index is zero-based into Rows. An index outside 0 to Count - 1 throws from the Rows
    ''' collection. The cast succeeds for rows created by this table, because NewRowFromBuilder
    ''' builds _740_196Row objects.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_196Row
      Get
        Return CType(Me.Rows(index), _740_196Row)
      End Get
    End Property

    ' override delle funzioni della collection
    Public Overrides Function Clone() As DataTable
      ' DataTable.Clone copies the schema, not the data, into a new instance of the same runtime
      ' type. That is why the cast to _740_196DataTable holds.
      Dim cln As _740_196DataTable = CType(MyBase.Clone, _740_196DataTable)
      ' InitVars runs on the copy, not on Me, so any setup it does applies to the clone before the
      ' clone is returned.
      cln.InitVars()
      Return cln
    End Function
#End Region

#Region " Factory methods "
    ''' <summary>
    ''' DataTable.NewRow goes through the NewRowFromBuilder override below, so the result is a
    ''' _740_196Row. The row is detached and carries the columns' default values. It joins Rows only
    ''' once it is passed to Add_740_196Row.
    ''' </summary>
    Public Function New_740_196Row() As _740_196Row
      Return CType(Me.NewRow, _740_196Row)
    End Function

    ' funzioni "factory" per la creazione delle righe che sanno agganciarsi automaticamente a questa collection
    Public Sub Remove_740_196Row(ByVal row As _740_196Row)
      ' DataRowCollection.Remove deletes the row and accepts that change at once. The row
      ' therefore leaves the table with no Deleted state behind it, and no pending delete remains
      ' to be written back. Calling Delete on the row is what keeps the removal tracked.
      Me.Rows.Remove(row)
    End Sub

    Public Sub Add_740_196Row(ByVal row As _740_196Row)
      ' Rows.Add throws an ArgumentException when the row already belongs to this table or to
      ' another one. It throws a constraint exception when the row's key values duplicate those of
      ' an existing row.
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Shadows hides any base member named GetEnumerator, so For Each over this table walks Rows
    ''' directly. The items come out as Object and need a cast to _740_196Row.
    ''' </summary>
    Public Shadows Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function
#End Region

#Region " overloadable DataTable methods "
    ' override delle factory methods
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      ' DataTable calls this whenever it creates a row, through NewRow or when loading or merging
      ' data. Building a _740_196Row here is what makes the casts in Item, New_740_196Row and
      ' FindByKey succeed.
      Return New _740_196Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      ' DataTable uses this type when it allocates row arrays, such as the result of Select. Those
      ' arrays can then be cast to _740_196Row arrays.
      Return GetType(_740_196Row)
    End Function
#End Region

#Region " Primary Key "
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_196Row
      ' The five values are packed in parameter order: ChiavePadreDic, ChiavePadreCustom,
      ' ChiaveCustom, Sys_NumArc, Sys_Identity. Rows.Find matches them against the primary key
      ' columns in the key's own order, so both orders must agree. Find returns Nothing when no
      ' row matches, and it throws if the table has no primary key.
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_196Row)
    End Function
#End Region

  End Class
#End Region

#Region " Typed DataRow "
  <DebuggerStepThrough()> _
  Partial Public Class _740_196Row
    Inherits DataRowBase

    ''' <summary>
    ''' The builder is the one DataTable passes to NewRowFromBuilder. This constructor is Friend, so
    ''' only code in the same assembly can create rows directly.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The owning table is cast once and cached, so every field property below can reach its
      ' column objects without casting Me.Table each time.
      Me.dt740_196 = CType(Me.Table, _740_196DataTable)
    End Sub

#Region " field property "
    ''' <summary>
    ''' Each field property follows one pattern. The getter hands the row's current value for the
    ''' column, plus the column name, to a base-class read helper for the property's type. The
    ''' setter hands the current value, the new value and the column name to SetField(Of T). Reading
    ''' a row in the Deleted state throws from the DataRow indexer before the helper runs.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return GetFieldString(Me(Me.dt740_196.FLAGColumn), Me.dt740_196.FLAGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Of String)(Me(Me.dt740_196.FLAGColumn), value, Me.dt740_196.FLAGColumn.ColumnName)
      End Set
    End Property
    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(Me.dt740_196.DatVarColumn), Me.dt740_196.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Of String)(Me(Me.dt740_196.DatVarColumn), value, Me.dt740_196.DatVarColumn.ColumnName)
      End Set
    End Property
    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(Me.dt740_196.OraVarColumn), Me.dt740_196.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Of String)(Me(Me.dt740_196.OraVarColumn), value, Me.dt740_196.OraVarColumn.ColumnName)
      End Set
    End Property
    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(Me.dt740_196.FlagEditColumn), Me.dt740_196.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Of String)(Me(Me.dt740_196.FlagEditColumn), value, Me.dt740_196.FlagEditColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' ChiavePadreDic, ChiavePadreCustom and ChiaveCustom share their names with the first three
    ''' parameters of FindByKey. Changing them on a row already in the table changes the values that
    ''' lookup compares against.
    ''' </summary>
    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(Me(Me.dt740_196.ChiavePadreDicColumn), Me.dt740_196.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Of String)(Me(Me.dt740_196.ChiavePadreDicColumn), value, Me.dt740_196.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property
    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(Me(Me.dt740_196.ChiavePadreCustomColumn), Me.dt740_196.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Of String)(Me(Me.dt740_196.ChiavePadreCustomColumn), value, Me.dt740_196.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property
    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(Me.dt740_196.ChiaveCustomColumn), Me.dt740_196.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Of String)(Me(Me.dt740_196.ChiaveCustomColumn), value, Me.dt740_196.ChiaveCustomColumn.ColumnName)
      End Set
    End Property
    Public Property Calcolo() As Short
      Get
        Return GetFieldShort(Me(Me.dt740_196.CalcoloColumn), Me.dt740_196.CalcoloColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' The check is a substring test on "0|1". A Short's text never contains "|", so only "0"
        ' and "1" can match. For example, 1 gives "1" and passes, while 10 gives "10" and -1 gives
        ' "-1", and both fail.
        If Not "0|1".Contains(value.ToString) Then
          ' On rejection nothing is written and no exception is raised, so the stored value stays
          ' as it was. The caller sees only the message box.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_196", value.ToString))
        Else
          Me.SetField(Of Short)(Me(Me.dt740_196.CalcoloColumn), value, Me.dt740_196.CalcoloColumn.ColumnName)
        End If
      End Set
    End Property
    Public Property CodOnere() As Short
      Get
        Return GetFieldShort(Me(Me.dt740_196.CodOnereColumn), Me.dt740_196.CodOnereColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' Wrapping the value's text in pipes forces a match on a whole list entry. For example, 8
        ' becomes "|8|" and is found. A value of 1 becomes "|1|" and is not found, even though
        ' "10" and "11" start with 1. A value of -8 becomes "|-8|" and also fails.
        If Not "|0|8|9|10|11|12|13|14|15|16|17|18|20|21|22|24|25|26|27|28|29|30|31|32|33|35|36|38|39|40|43|44|45|46|47|61|62|71|76|81|99|".Contains("|" & value.ToString & "|") Then
          ' As with Calcolo, a rejected value only shows the message. The field keeps its previous
          ' content and the setter returns normally.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodOnere della tabella 740_196", value.ToString))
        Else
          Me.SetField(Of Short)(Me(Me.dt740_196.CodOnereColumn), value, Me.dt740_196.CodOnereColumn.ColumnName)
        End If
      End Set
    End Property
    ''' <summary>
    ''' The parameterless getter passes False to GetFieldDec. It returns the same result as
    ''' OnereDic(False) from the overload below.
    ''' </summary>
    Public Property OnereDic() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_196.OnereDicColumn), Me.dt740_196.OnereDicColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Of Decimal)(Me(Me.dt740_196.OnereDicColumn), value, Me.dt740_196.OnereDicColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This overload lets the caller choose the bolNegative flag handed to GetFieldDec. It is
    ''' read-only, so writes always go through the parameterless property.
    ''' </summary>
    Public ReadOnly Property OnereDic(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_196.OnereDicColumn), Me.dt740_196.OnereDicColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' OnereSpe is held as Int64 and read through GetFieldlong, unlike OnereDic, which is read as
    ''' Decimal. Values assigned here must fit Int64 before SetField(Of Int64) receives them.
    ''' </summary>
    Public Property OnereSpe() As Int64
      Get
        Return GetFieldlong(Me(Me.dt740_196.OnereSpeColumn), Me.dt740_196.OnereSpeColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Of Int64)(Me(Me.dt740_196.OnereSpeColumn), value, Me.dt740_196.OnereSpeColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This overload matches OnereSpe but forwards the caller's bolNegative to GetFieldlong instead
    ''' of the fixed False.
    ''' </summary>
    Public ReadOnly Property OnereSpe(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt740_196.OnereSpeColumn), Me.dt740_196.OnereSpeColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' AltriOneri, AltriOneriSC and Detr36RK each pair a read-write Decimal property, which passes
    ''' False to GetFieldDec, with a read-only overload that takes bolNegative.
    ''' </summary>
    Public Property AltriOneri() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_196.AltriOneriColumn), Me.dt740_196.AltriOneriColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Of Decimal)(Me(Me.dt740_196.AltriOneriColumn), value, Me.dt740_196.AltriOneriColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AltriOneri(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_196.AltriOneriColumn), Me.dt740_196.AltriOneriColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property AltriOneriSC() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_196.AltriOneriSCColumn), Me.dt740_196.AltriOneriSCColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Of Decimal)(Me(Me.dt740_196.AltriOneriSCColumn), value, Me.dt740_196.AltriOneriSCColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AltriOneriSC(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_196.AltriOneriSCColumn), Me.dt740_196.AltriOneriSCColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Detr36RK() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_196.Detr36RKColumn), Me.dt740_196.Detr36RKColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Of Decimal)(Me(Me.dt740_196.Detr36RKColumn), value, Me.dt740_196.Detr36RKColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Detr36RK(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt740_196.Detr36RKColumn), Me.dt740_196.Detr36RKColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' BarCost is read and written as a String with no check on the value. The only setters here
    ''' that validate are Calcolo and CodOnere.
    ''' </summary>
    Public Property BarCost() As String
      Get
        Return GetFieldString(Me(Me.dt740_196.BarCostColumn), Me.dt740_196.BarCostColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Of String)(Me(Me.dt740_196.BarCostColumn), value, Me.dt740_196.BarCostColumn.ColumnName)
      End Set
    End Property
#End Region

  End Class
#End Region

End Class
