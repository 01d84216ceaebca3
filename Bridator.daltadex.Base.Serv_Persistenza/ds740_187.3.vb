' Defines the strongly typed table and row classes nested in the ds740_187 data set.
' _740_187DataTable exposes each of its columns as a DataColumn property and wraps the row
' collection with a count, an index, add, remove, enumeration and a three-part key lookup.
' _740_187Row reads and writes single fields through those same column properties. Rows are built
' through the table's NewRowFromBuilder override, which is why every cast to _740_187Row in the
' table holds, and each row keeps its owning typed table from the moment it is built. Of the row
' properties, only the Calcolo setter checks its value before writing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_187
 Inherits DataSetBase

     Partial Public Class _740_187DataTable
         Inherits DataTableBase
         Implements IEnumerable

#Region "  accessors  "
         ''' <summary>
         ''' Each accessor in this region returns the DataColumn held in its matching dc field. The
         ''' row properties below pass these column objects, not column names, to the field helpers,
         ''' so they depend on these fields being set on the table that owns the row.
         ''' </summary>
         Public ReadOnly Property FLAGColumn() As DataColumn
             Get
                 Return dcFLAG
             End Get
         End Property
           ''' <summary>
           ''' DatVar and OraVar are plain String columns on the row side. No date or time parsing
           ''' happens in this file, so any format they follow is set by whoever writes them.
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
           ''' ChiavePadre is the first of the three values that FindByKey passes to Rows.Find, so
           ''' it has to stay first in the primary key's column order.
           ''' </summary>
           Public ReadOnly Property ChiavePadreColumn() As DataColumn
             Get
                 Return dcChiavePadre
             End Get
         End Property
           ''' <summary>
           ''' ChiaveCustom is the second key value passed by FindByKey. Together with ChiavePadre
           ''' and Sys_NumArc it selects at most one row, since Rows.Find matches on the primary
           ''' key, which a DataTable keeps unique.
           ''' </summary>
           Public ReadOnly Property ChiaveCustomColumn() As DataColumn
             Get
                 Return dcChiaveCustom
             End Get
         End Property
           ''' <summary>
           ''' This column backs the Calcolo row property, whose setter accepts only 0 or 1. A value
           ''' written straight through this column with the DataRow indexer does not pass through
           ''' that check.
           ''' </summary>
           Public ReadOnly Property CalcoloColumn() As DataColumn
             Get
                 Return dcCalcolo
             End Get
         End Property
           Public ReadOnly Property PassaHColumn() As DataColumn
             Get
                 Return dcPassaH
             End Get
         End Property
           Public ReadOnly Property CodifColumn() As DataColumn
             Get
                 Return dcCodif
             End Get
         End Property
           Public ReadOnly Property DesAtColumn() As DataColumn
             Get
                 Return dcDesAt
             End Get
         End Property
           ''' <summary>
           ''' RedImp, QuoAgev and PercTit are the columns whose row properties come in pairs: a
           ''' read-write form and a read-only form taking bolNegative.
           ''' </summary>
           Public ReadOnly Property RedImpColumn() As DataColumn
             Get
                 Return dcRedImp
             End Get
         End Property
           Public ReadOnly Property QuoAgevColumn() As DataColumn
             Get
                 Return dcQuoAgev
             End Get
         End Property
           Public ReadOnly Property PercTitColumn() As DataColumn
             Get
                 Return dcPercTit
             End Get
         End Property
           ''' <summary>
           ''' The Tot columns share the suffixes QuoImp, QuoDIT, QuoRit, QuoCre and DiCuiNoUti with
           ''' each of the N1 to N4 groups. Nothing in this file computes one from the others, so
           ''' keeping them consistent falls to the code that fills the row.
           ''' </summary>
           Public ReadOnly Property TotQuoImpColumn() As DataColumn
             Get
                 Return dcTotQuoImp
             End Get
         End Property
           Public ReadOnly Property TotQuoDITColumn() As DataColumn
             Get
                 Return dcTotQuoDIT
             End Get
         End Property
           Public ReadOnly Property TotQuoRitColumn() As DataColumn
             Get
                 Return dcTotQuoRit
             End Get
         End Property
           Public ReadOnly Property TotQuoCreColumn() As DataColumn
             Get
                 Return dcTotQuoCre
             End Get
         End Property
           Public ReadOnly Property TotDiCuiNoUtiColumn() As DataColumn
             Get
                 Return dcTotDiCuiNoUti
             End Get
         End Property
           ''' <summary>
           ''' N1, N2, N3 and N4 each expose the same run of columns, from CodAna to DiCuiNoUti, in
           ''' the same order, with only the prefix differing.
           ''' </summary>
           Public ReadOnly Property N1_CodAnaColumn() As DataColumn
             Get
                 Return dcN1_CodAna
             End Get
         End Property
           Public ReadOnly Property N1_DatVarAnaColumn() As DataColumn
             Get
                 Return dcN1_DatVarAna
             End Get
         End Property
           Public ReadOnly Property N1_OraVarAnaColumn() As DataColumn
             Get
                 Return dcN1_OraVarAna
             End Get
         End Property
           Public ReadOnly Property N1_DatVarCarColumn() As DataColumn
             Get
                 Return dcN1_DatVarCar
             End Get
         End Property
           Public ReadOnly Property N1_OraVarCarColumn() As DataColumn
             Get
                 Return dcN1_OraVarCar
             End Get
         End Property
           Public ReadOnly Property N1_CodFisColumn() As DataColumn
             Get
                 Return dcN1_CodFis
             End Get
         End Property
           Public ReadOnly Property N1_CognomeColumn() As DataColumn
             Get
                 Return dcN1_Cognome
             End Get
         End Property
           Public ReadOnly Property N1_NomeColumn() As DataColumn
             Get
                 Return dcN1_Nome
             End Get
         End Property
           Public ReadOnly Property N1_TelefonoColumn() As DataColumn
             Get
                 Return dcN1_Telefono
             End Get
         End Property
           Public ReadOnly Property N1_CodComNColumn() As DataColumn
             Get
                 Return dcN1_CodComN
             End Get
         End Property
           Public ReadOnly Property N1_ComNasColumn() As DataColumn
             Get
                 Return dcN1_ComNas
             End Get
         End Property
           Public ReadOnly Property N1_ProNasColumn() As DataColumn
             Get
                 Return dcN1_ProNas
             End Get
         End Property
           Public ReadOnly Property N1_DatNasColumn() As DataColumn
             Get
                 Return dcN1_DatNas
             End Get
         End Property
           Public ReadOnly Property N1_SessoColumn() As DataColumn
             Get
                 Return dcN1_Sesso
             End Get
         End Property
           Public ReadOnly Property N1_CodComRColumn() As DataColumn
             Get
                 Return dcN1_CodComR
             End Get
         End Property
           Public ReadOnly Property N1_ComResColumn() As DataColumn
             Get
                 Return dcN1_ComRes
             End Get
         End Property
           Public ReadOnly Property N1_ProResColumn() As DataColumn
             Get
                 Return dcN1_ProRes
             End Get
         End Property
           Public ReadOnly Property N1_IndResColumn() As DataColumn
             Get
                 Return dcN1_IndRes
             End Get
         End Property
           Public ReadOnly Property N1_CapResColumn() As DataColumn
             Get
                 Return dcN1_CapRes
             End Get
         End Property
           Public ReadOnly Property N1_CodComDColumn() As DataColumn
             Get
                 Return dcN1_CodComD
             End Get
         End Property
           Public ReadOnly Property N1_ComDomColumn() As DataColumn
             Get
                 Return dcN1_ComDom
             End Get
         End Property
           Public ReadOnly Property N1_ProDomColumn() As DataColumn
             Get
                 Return dcN1_ProDom
             End Get
         End Property
           Public ReadOnly Property N1_IndDomColumn() As DataColumn
             Get
                 Return dcN1_IndDom
             End Get
         End Property
           Public ReadOnly Property N1_CapDomColumn() As DataColumn
             Get
                 Return dcN1_CapDom
             End Get
         End Property
           Public ReadOnly Property N1_QuotaColumn() As DataColumn
             Get
                 Return dcN1_Quota
             End Get
         End Property
           Public ReadOnly Property N1_QuoImpColumn() As DataColumn
             Get
                 Return dcN1_QuoImp
             End Get
         End Property
           Public ReadOnly Property N1_QuoDITColumn() As DataColumn
             Get
                 Return dcN1_QuoDIT
             End Get
         End Property
           Public ReadOnly Property N1_QuoRitColumn() As DataColumn
             Get
                 Return dcN1_QuoRit
             End Get
         End Property
           Public ReadOnly Property N1_QuoCreColumn() As DataColumn
             Get
                 Return dcN1_QuoCre
             End Get
         End Property
           Public ReadOnly Property N1_DiCuiNoUtiColumn() As DataColumn
             Get
                 Return dcN1_DiCuiNoUti
             End Get
         End Property
           ''' <summary>
           ''' This is the second group, identical in layout to the N1 block above; only the N2
           ''' prefix differs.
           ''' </summary>
           Public ReadOnly Property N2_CodAnaColumn() As DataColumn
             Get
                 Return dcN2_CodAna
             End Get
         End Property
           Public ReadOnly Property N2_DatVarAnaColumn() As DataColumn
             Get
                 Return dcN2_DatVarAna
             End Get
         End Property
           Public ReadOnly Property N2_OraVarAnaColumn() As DataColumn
             Get
                 Return dcN2_OraVarAna
             End Get
         End Property
           Public ReadOnly Property N2_DatVarCarColumn() As DataColumn
             Get
                 Return dcN2_DatVarCar
             End Get
         End Property
           Public ReadOnly Property N2_OraVarCarColumn() As DataColumn
             Get
                 Return dcN2_OraVarCar
             End Get
         End Property
           Public ReadOnly Property N2_CodFisColumn() As DataColumn
             Get
                 Return dcN2_CodFis
             End Get
         End Property
           Public ReadOnly Property N2_CognomeColumn() As DataColumn
             Get
                 Return dcN2_Cognome
             End Get
         End Property
           Public ReadOnly Property N2_NomeColumn() As DataColumn
             Get
                 Return dcN2_Nome
             End Get
         End Property
           Public ReadOnly Property N2_TelefonoColumn() As DataColumn
             Get
                 Return dcN2_Telefono
             End Get
         End Property
           Public ReadOnly Property N2_CodComNColumn() As DataColumn
             Get
                 Return dcN2_CodComN
             End Get
         End Property
           Public ReadOnly Property N2_ComNasColumn() As DataColumn
             Get
                 Return dcN2_ComNas
             End Get
         End Property
           Public ReadOnly Property N2_ProNasColumn() As DataColumn
             Get
                 Return dcN2_ProNas
             End Get
         End Property
           Public ReadOnly Property N2_DatNasColumn() As DataColumn
             Get
                 Return dcN2_DatNas
             End Get
         End Property
           Public ReadOnly Property N2_SessoColumn() As DataColumn
             Get
                 Return dcN2_Sesso
             End Get
         End Property
           Public ReadOnly Property N2_CodComRColumn() As DataColumn
             Get
                 Return dcN2_CodComR
             End Get
         End Property
           Public ReadOnly Property N2_ComResColumn() As DataColumn
             Get
                 Return dcN2_ComRes
             End Get
         End Property
           Public ReadOnly Property N2_ProResColumn() As DataColumn
             Get
                 Return dcN2_ProRes
             End Get
         End Property
           Public ReadOnly Property N2_IndResColumn() As DataColumn
             Get
                 Return dcN2_IndRes
             End Get
         End Property
           Public ReadOnly Property N2_CapResColumn() As DataColumn
             Get
                 Return dcN2_CapRes
             End Get
         End Property
           Public ReadOnly Property N2_CodComDColumn() As DataColumn
             Get
                 Return dcN2_CodComD
             End Get
         End Property
           Public ReadOnly Property N2_ComDomColumn() As DataColumn
             Get
                 Return dcN2_ComDom
             End Get
         End Property
           Public ReadOnly Property N2_ProDomColumn() As DataColumn
             Get
                 Return dcN2_ProDom
             End Get
         End Property
           Public ReadOnly Property N2_IndDomColumn() As DataColumn
             Get
                 Return dcN2_IndDom
             End Get
         End Property
           Public ReadOnly Property N2_CapDomColumn() As DataColumn
             Get
                 Return dcN2_CapDom
             End Get
         End Property
           Public ReadOnly Property N2_QuotaColumn() As DataColumn
             Get
                 Return dcN2_Quota
             End Get
         End Property
           Public ReadOnly Property N2_QuoImpColumn() As DataColumn
             Get
                 Return dcN2_QuoImp
             End Get
         End Property
           Public ReadOnly Property N2_QuoDITColumn() As DataColumn
             Get
                 Return dcN2_QuoDIT
             End Get
         End Property
           Public ReadOnly Property N2_QuoRitColumn() As DataColumn
             Get
                 Return dcN2_QuoRit
             End Get
         End Property
           Public ReadOnly Property N2_QuoCreColumn() As DataColumn
             Get
                 Return dcN2_QuoCre
             End Get
         End Property
           Public ReadOnly Property N2_DiCuiNoUtiColumn() As DataColumn
             Get
                 Return dcN2_DiCuiNoUti
             End Get
         End Property
           ''' <summary>
           ''' This is the third group, with the same layout and order as N1 and N2.
           ''' </summary>
           Public ReadOnly Property N3_CodAnaColumn() As DataColumn
             Get
                 Return dcN3_CodAna
             End Get
         End Property
           Public ReadOnly Property N3_DatVarAnaColumn() As DataColumn
             Get
                 Return dcN3_DatVarAna
             End Get
         End Property
           Public ReadOnly Property N3_OraVarAnaColumn() As DataColumn
             Get
                 Return dcN3_OraVarAna
             End Get
         End Property
           Public ReadOnly Property N3_DatVarCarColumn() As DataColumn
             Get
                 Return dcN3_DatVarCar
             End Get
         End Property
           Public ReadOnly Property N3_OraVarCarColumn() As DataColumn
             Get
                 Return dcN3_OraVarCar
             End Get
         End Property
           Public ReadOnly Property N3_CodFisColumn() As DataColumn
             Get
                 Return dcN3_CodFis
             End Get
         End Property
           Public ReadOnly Property N3_CognomeColumn() As DataColumn
             Get
                 Return dcN3_Cognome
             End Get
         End Property
           Public ReadOnly Property N3_NomeColumn() As DataColumn
             Get
                 Return dcN3_Nome
             End Get
         End Property
           Public ReadOnly Property N3_TelefonoColumn() As DataColumn
             Get
                 Return dcN3_Telefono
             End Get
         End Property
           Public ReadOnly Property N3_CodComNColumn() As DataColumn
             Get
                 Return dcN3_CodComN
             End Get
         End Property
           Public ReadOnly Property N3_ComNasColumn() As DataColumn
             Get
                 Return dcN3_ComNas
             End Get
         End Property
           Public ReadOnly Property N3_ProNasColumn() As DataColumn
             Get
                 Return dcN3_ProNas
             End Get
         End Property
           Public ReadOnly Property N3_DatNasColumn() As DataColumn
             Get
                 Return dcN3_DatNas
             End Get
         End Property
           Public ReadOnly Property N3_SessoColumn() As DataColumn
             Get
                 Return dcN3_Sesso
             End Get
         End Property
           Public ReadOnly Property N3_CodComRColumn() As DataColumn
             Get
                 Return dcN3_CodComR
             End Get
         End Property
           Public ReadOnly Property N3_ComResColumn() As DataColumn
             Get
                 Return dcN3_ComRes
             End Get
         End Property
           Public ReadOnly Property N3_ProResColumn() As DataColumn
             Get
                 Return dcN3_ProRes
             End Get
         End Property
           Public ReadOnly Property N3_IndResColumn() As DataColumn
             Get
                 Return dcN3_IndRes
             End Get
         End Property
           Public ReadOnly Property N3_CapResColumn() As DataColumn
             Get
                 Return dcN3_CapRes
             End Get
         End Property
           Public ReadOnly Property N3_CodComDColumn() As DataColumn
             Get
                 Return dcN3_CodComD
             End Get
         End Property
           Public ReadOnly Property N3_ComDomColumn() As DataColumn
             Get
                 Return dcN3_ComDom
             End Get
         End Property
           Public ReadOnly Property N3_ProDomColumn() As DataColumn
             Get
                 Return dcN3_ProDom
             End Get
         End Property
           Public ReadOnly Property N3_IndDomColumn() As DataColumn
             Get
                 Return dcN3_IndDom
             End Get
         End Property
           Public ReadOnly Property N3_CapDomColumn() As DataColumn
             Get
                 Return dcN3_CapDom
             End Get
         End Property
           Public ReadOnly Property N3_QuotaColumn() As DataColumn
             Get
                 Return dcN3_Quota
             End Get
         End Property
           Public ReadOnly Property N3_QuoImpColumn() As DataColumn
             Get
                 Return dcN3_QuoImp
             End Get
         End Property
           Public ReadOnly Property N3_QuoDITColumn() As DataColumn
             Get
                 Return dcN3_QuoDIT
             End Get
         End Property
           Public ReadOnly Property N3_QuoRitColumn() As DataColumn
             Get
                 Return dcN3_QuoRit
             End Get
         End Property
           Public ReadOnly Property N3_QuoCreColumn() As DataColumn
             Get
                 Return dcN3_QuoCre
             End Get
         End Property
           Public ReadOnly Property N3_DiCuiNoUtiColumn() As DataColumn
             Get
                 Return dcN3_DiCuiNoUti
             End Get
         End Property
           ''' <summary>
           ''' This is the fourth group, with the same layout and order as the other three.
           ''' </summary>
           Public ReadOnly Property N4_CodAnaColumn() As DataColumn
             Get
                 Return dcN4_CodAna
             End Get
         End Property
           Public ReadOnly Property N4_DatVarAnaColumn() As DataColumn
             Get
                 Return dcN4_DatVarAna
             End Get
         End Property
           Public ReadOnly Property N4_OraVarAnaColumn() As DataColumn
             Get
                 Return dcN4_OraVarAna
             End Get
         End Property
           Public ReadOnly Property N4_DatVarCarColumn() As DataColumn
             Get
                 Return dcN4_DatVarCar
             End Get
         End Property
           Public ReadOnly Property N4_OraVarCarColumn() As DataColumn
             Get
                 Return dcN4_OraVarCar
             End Get
         End Property
           Public ReadOnly Property N4_CodFisColumn() As DataColumn
             Get
                 Return dcN4_CodFis
             End Get
         End Property
           Public ReadOnly Property N4_CognomeColumn() As DataColumn
             Get
                 Return dcN4_Cognome
             End Get
         End Property
           Public ReadOnly Property N4_NomeColumn() As DataColumn
             Get
                 Return dcN4_Nome
             End Get
         End Property
           Public ReadOnly Property N4_TelefonoColumn() As DataColumn
             Get
                 Return dcN4_Telefono
             End Get
         End Property
           Public ReadOnly Property N4_CodComNColumn() As DataColumn
             Get
                 Return dcN4_CodComN
             End Get
         End Property
           Public ReadOnly Property N4_ComNasColumn() As DataColumn
             Get
                 Return dcN4_ComNas
             End Get
         End Property
           Public ReadOnly Property N4_ProNasColumn() As DataColumn
             Get
                 Return dcN4_ProNas
             End Get
         End Property
           Public ReadOnly Property N4_DatNasColumn() As DataColumn
             Get
                 Return dcN4_DatNas
             End Get
         End Property
           Public ReadOnly Property N4_SessoColumn() As DataColumn
             Get
                 Return dcN4_Sesso
             End Get
         End Property
           Public ReadOnly Property N4_CodComRColumn() As DataColumn
             Get
                 Return dcN4_CodComR
             End Get
         End Property
           Public ReadOnly Property N4_ComResColumn() As DataColumn
             Get
                 Return dcN4_ComRes
             End Get
         End Property
           Public ReadOnly Property N4_ProResColumn() As DataColumn
             Get
                 Return dcN4_ProRes
             End Get
         End Property
           Public ReadOnly Property N4_IndResColumn() As DataColumn
             Get
                 Return dcN4_IndRes
             End Get
         End Property
           Public ReadOnly Property N4_CapResColumn() As DataColumn
             Get
                 Return dcN4_CapRes
             End Get
         End Property
           Public ReadOnly Property N4_CodComDColumn() As DataColumn
             Get
                 Return dcN4_CodComD
             End Get
         End Property
           Public ReadOnly Property N4_ComDomColumn() As DataColumn
             Get
                 Return dcN4_ComDom
             End Get
         End Property
           Public ReadOnly Property N4_ProDomColumn() As DataColumn
             Get
                 Return dcN4_ProDom
             End Get
         End Property
           Public ReadOnly Property N4_IndDomColumn() As DataColumn
             Get
                 Return dcN4_IndDom
             End Get
         End Property
           Public ReadOnly Property N4_CapDomColumn() As DataColumn
             Get
                 Return dcN4_CapDom
             End Get
         End Property
           Public ReadOnly Property N4_QuotaColumn() As DataColumn
             Get
                 Return dcN4_Quota
             End Get
         End Property
           Public ReadOnly Property N4_QuoImpColumn() As DataColumn
             Get
                 Return dcN4_QuoImp
             End Get
         End Property
           Public ReadOnly Property N4_QuoDITColumn() As DataColumn
             Get
                 Return dcN4_QuoDIT
             End Get
         End Property
           Public ReadOnly Property N4_QuoRitColumn() As DataColumn
             Get
                 Return dcN4_QuoRit
             End Get
         End Property
           Public ReadOnly Property N4_QuoCreColumn() As DataColumn
             Get
                 Return dcN4_QuoCre
             End Get
         End Property
           Public ReadOnly Property N4_DiCuiNoUtiColumn() As DataColumn
             Get
                 Return dcN4_DiCuiNoUti
             End Get
         End Property
           ''' <summary>
           ''' Like the N groups, ForzaQuadro is read and written on a row through this column
           ''' object, for example row(table.ForzaQuadroColumn).
           ''' </summary>
           Public ReadOnly Property ForzaQuadroColumn() As DataColumn
             Get
                 Return dcForzaQuadro
             End Get
         End Property
           ''' <summary>
           ''' Sys_NumArc is the third key value in FindByKey, which passes it as a String in that
           ''' lookup.
           ''' </summary>
           Public ReadOnly Property Sys_NumArcColumn() As DataColumn
             Get
                 Return dcSys_NumArc
             End Get
         End Property
           ''' <summary>
           ''' Sys_Identity and Sys_NumDic take no part in FindByKey. Looking a row up by either of
           ''' them means going through Select or a loop over the rows.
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

#End Region

#Region "  collection interface  "
             ''' <summary>
             ''' Count is Rows.Count, which also counts rows marked Deleted but not yet accepted. It
             ''' can therefore be larger than the number of rows a caller treats as live.
             ''' </summary>
             Public ReadOnly Property Count() As Integer
                 Get
                     Return Rows.Count
                 End Get
             End Property

             ''' <summary>
             ''' This is the default property, so table(i) works. The index goes straight to the row
             ''' collection, which throws for any index outside 0 to Count - 1. The cast holds
             ''' because this table builds its rows through NewRowFromBuilder.
             ''' </summary>
             Default Public ReadOnly Property Item(ByVal index As Integer) As _740_187Row
                 Get
                     Return CType(Rows(index), _740_187Row)
                 End Get
             End Property

             ''' <summary>
             ''' This copies the table's structure without its rows, as DataTable.Clone does, and
             ''' returns it typed as this table.
             ''' </summary>
             Public Overrides Function Clone() As DataTable
                 ' The cast relies on the base Clone creating an instance of this class. If it
                 ' produced a plain DataTable, the CType would throw an InvalidCastException.
                 Dim obj As _740_187DataTable = CType(MyBase.Clone, _740_187DataTable)
                 ' InitVars is called on the copy, not on Me, so the setup applies to the new
                 ' table before it is returned.
                 obj.InitVars()
                 Return obj
             End Function

         ''' <summary>
         ''' NewRow goes through NewRowFromBuilder, so the cast succeeds. The returned row is
         ''' detached, carries the columns' default values, and is not in Rows until Add_740_187Row
         ''' is called with it.
         ''' </summary>
         Public Function New_740_187Row() As _740_187Row
             Return CType(NewRow, _740_187Row)
         End Function

         ''' <summary>
         ''' Rows.Remove takes the row out of the collection at once, as Delete followed by
         ''' AcceptChanges would, so an adapter update will not see it as a deletion. The row's own
         ''' Delete method is the one that marks it Deleted instead.
         ''' </summary>
         Public Sub Remove_740_187Row(ByVal row As _740_187Row)
             Rows.Remove(row)
         End Sub

         ''' <summary>
         ''' Rows.Add attaches a row made by New_740_187Row. It throws if the row already belongs to
         ''' a table, or if its key values duplicate an existing row's while a primary key is set.
         ''' </summary>
         Public Sub Add_740_187Row(ByVal row As _740_187Row)
             Rows.Add(row)
         End Sub

         ''' <summary>
         ''' This lets For Each run directly over the table. Items come out as Object in collection
         ''' order, each one a _740_187Row that can be cast back.
         ''' </summary>
         Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
             Return Rows.GetEnumerator
         End Function

         ''' <summary>
         ''' The DataTable calls this for each row it creates, including rows from NewRow, so this
         ''' is the one place that decides the row's runtime type.
         ''' </summary>
         Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
             Return New _740_187Row(builder)
         End Function

         ''' <summary>
         ''' This reports the row type to the DataTable, and it has to match the type built in
         ''' NewRowFromBuilder just above.
         ''' </summary>
         Protected Overrides Function GetRowType() As System.Type
             Return GetType(_740_187Row)
         End Function

#End Region

#Region "  construction  "
            ''' <summary>
            ''' This looks up one row by its three key parts. Rows.Find returns Nothing when no row
            ''' matches and throws MissingPrimaryKeyException if the table has no primary key. The
            ''' array order ChiavePadre, ChiaveCustom, Sys_NumArc must follow the primary key's
            ''' column order, or the values are compared against the wrong columns. FindByKey(p, c,
            ''' n) returns the row whose three key fields equal p, c and n, and a miss stays Nothing
            ''' through the CType.
            ''' </summary>
            Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_187Row
             Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_187Row)
         End Function
#End Region

     End Class

     <DebuggerStepThrough()> _
     Partial Public Class _740_187Row
         Inherits DataRowBase

         ''' <summary>
         ''' Being Friend, this constructor can only be called from code in this assembly, such as
         ''' NewRowFromBuilder above. Because the class is marked DebuggerStepThrough, the debugger
         ''' steps over this constructor and the properties below.
         ''' </summary>
         Friend Sub New(ByVal rb As DataRowBuilder)
             MyBase.New(rb)

             ' Table is only set once MyBase.New has run, so the typed table is cached after the
             ' base call. Every property below reads its column through this field rather than
             ' casting Table again.
             Me.dt740_187 = CType(Table, _740_187DataTable)
         End Sub

#Region "  accessors  "
            ''' <summary>
            ''' The String properties all follow one pattern: the getter reads through
            ''' GetFieldString with the table's column object, and the setter hands Value to
            ''' SetField with no check of its own.
            ''' </summary>
            Property FLAG() As String
           Get
                Return  Me.GetFieldString(dt740_187.FLAGColumn)
           End Get
           Set(ByVal Value As String)
                Me.SetField(dt740_187.FLAGColumn, Value)
           End Set
       End Property

            Property DatVar() As String
           Get
                Return  Me.GetFieldString(dt740_187.DatVarColumn)
           End Get
           Set(ByVal Value As String)
                Me.SetField(dt740_187.DatVarColumn, Value)
           End Set
       End Property

            Property OraVar() As String
           Get
                Return  Me.GetFieldString(dt740_187.OraVarColumn)
           End Get
           Set(ByVal Value As String)
                Me.SetField(dt740_187.OraVarColumn, Value)
           End Set
       End Property

            Property FlagEdit() As String
           Get
                Return  Me.GetFieldString(dt740_187.FlagEditColumn)
           End Get
           Set(ByVal Value As String)
                Me.SetField(dt740_187.FlagEditColumn, Value)
           End Set
       End Property

            ''' <summary>
            ''' ChiavePadre, ChiaveCustom and Sys_NumArc together form the values that FindByKey
            ''' searches by. Editing one of them on a stored row changes which key finds that row.
            ''' </summary>
            Property ChiavePadre() As String
           Get
                Return  Me.GetFieldString(dt740_187.ChiavePadreColumn)
           End Get
           Set(ByVal Value As String)
                Me.SetField(dt740_187.ChiavePadreColumn, Value)
           End Set
       End Property

            Property ChiaveCustom() As String
           Get
                Return  Me.GetFieldString(dt740_187.ChiaveCustomColumn)
           End Get
           Set(ByVal Value As String)
                Me.SetField(dt740_187.ChiaveCustomColumn, Value)
           End Set
       End Property

            ''' <summary>
            ''' Calcolo is read with GetFieldShort and is the only Short column among these row
            ''' properties.
            ''' </summary>
            Property Calcolo() As Short
           Get
                Return  Me.GetFieldShort(dt740_187.CalcoloColumn)
           End Get
           Set(ByVal Value As Short)
      ' The check is a substring test of Value's text against "0|1". For example, 1 gives "1",
      ' which is found, so the value is written. The values 2 ("2"), 10 ("10") and -1 ("-1") are
      ' not found, so they are refused. Only 0 and 1 pass.
      If Not "0|1".Contains(Value.ToString()) Then
         ' A refused value shows a modal message box naming the value, the Calcolo column and the
         ' table. The caller gets no exception and nothing that tells it the write was skipped.
         MsgBox (String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_187", Value.ToString()))
         ' Leaving here keeps the column's previous value, so after setting 2, a read of Calcolo
         ' still returns what was there before.
         Exit Property
      End If
                ' This line is reached only for 0 or 1.
                Me.SetField(dt740_187.CalcoloColumn, Value)
           End Set
       End Property

            ''' <summary>
            ''' PassaH, Codif and DesAt use the same String pattern, with no validation before
            ''' SetField.
            ''' </summary>
            Property PassaH() As String
           Get
                Return  Me.GetFieldString(dt740_187.PassaHColumn)
           End Get
           Set(ByVal Value As String)
                Me.SetField(dt740_187.PassaHColumn, Value)
           End Set
       End Property

            Property Codif() As String
           Get
                Return  Me.GetFieldString(dt740_187.CodifColumn)
           End Get
           Set(ByVal Value As String)
                Me.SetField(dt740_187.CodifColumn, Value)
           End Set
       End Property

            Property DesAt() As String
           Get
                Return  Me.GetFieldString(dt740_187.DesAtColumn)
           End Get
           Set(ByVal Value As String)
                Me.SetField(dt740_187.DesAtColumn, Value)
           End Set
       End Property

            ''' <summary>
            ''' Long columns are read through GetFieldlong, and the setter passes the Long to
            ''' SetField as it is.
            ''' </summary>
            Property RedImp() As Long
           Get
                 Return Me.GetFieldlong(dt740_187.RedImpColumn)
           End Get
           Set(ByVal Value As Long)
                Me.SetField(dt740_187.RedImpColumn, Value)
           End Set
       End Property

           ''' <summary>
           ''' This overloads RedImp by parameter. VB lets a read-only parameterised property sit
           ''' beside the parameterless read-write one, so row.RedImp and row.RedImp(True) are
           ''' different calls. bolNegative is passed through to the two-argument GetFieldlong,
           ''' which decides what it changes.
           ''' </summary>
           Public ReadOnly Property RedImp(ByVal bolNegative As Boolean) As Long
           Get
                 Return Me.GetFieldlong(dt740_187.RedImpColumn,bolNegative)
           End Get
            End Property

            ''' <summary>
            ''' QuoAgev forms the same pair as RedImp, on the QuoAgev column.
            ''' </summary>
            Property QuoAgev() As Long
           Get
                 Return Me.GetFieldlong(dt740_187.QuoAgevColumn)
           End Get
           Set(ByVal Value As Long)
                Me.SetField(dt740_187.QuoAgevColumn, Value)
           End Set
       End Property

           ''' <summary>
           ''' This is the read-only companion of QuoAgev. It cannot be assigned, so writes go
           ''' through the parameterless form.
           ''' </summary>
           Public ReadOnly Property QuoAgev(ByVal bolNegative As Boolean) As Long
           Get
                 Return Me.GetFieldlong(dt740_187.QuoAgevColumn,bolNegative)
           End Get
            End Property

            ''' <summary>
            ''' PercTit is the Decimal member of the pattern, read through GetFieldDec and written
            ''' with SetField.
            ''' </summary>
            Property PercTit() As Decimal
           Get
                 Return Me.GetFieldDec(dt740_187.PercTitColumn)
           End Get
           Set(ByVal Value As Decimal)
                Me.SetField(dt740_187.PercTitColumn, Value)
           End Set
       End Property

           ''' <summary>
           ''' In this read-only Decimal overload, bolNegative is handed to GetFieldDec unchanged.
           ''' </summary>
           Public ReadOnly Property PercTit(ByVal bolNegative As Boolean) As Decimal
           Get
                 Return Me.GetFieldDec(dt740_187.PercTitColumn,bolNegative)
           End Get
            End Property


#End Region

     End Class


 End Class
