Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
  Partial Public Class _IMP_280Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
#Region "Dichiaration"
    'Campi della tabella collegati
#End Region

#Region "Properties"
    ''' <summary>
    ''' Every amount property in this row follows one pattern. The cell is read into objValue,
    ''' handed to a base helper together with the column name, and objValue is then written back to
    ''' the same column. They all go through dtIMP_280, so that table reference must be set before
    ''' any property is used. Otherwise each get and set fails with a NullReferenceException.
    ''' </summary>
    Public Overloads Property CostiMatPrime() As Int64
      Get
        ' The raw cell value is taken as it stands, so the helper receives DBNull.Value when the
        ' cell is empty.
        Dim objValue As Object = Me(Me.dtIMP_280.CostiMatPrimeColumn)
        ' The write-back stores objValue again after the conversion. If GetFieldlong replaces
        ' objValue, a plain read also changes the row. Even an unchanged value goes through the
        ' DataRow indexer, so the table's column-change events fire on every read, not only on
        ' writes.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.CostiMatPrimeColumn.ColumnName, False) : Me(Me.dtIMP_280.CostiMatPrimeColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        ' The current cell value is passed to SetField rather than a new object, so SetField works
        ' from what the row holds now.
        Dim objValue As Object = Me(Me.dtIMP_280.CostiMatPrimeColumn)
        ' The row only receives what SetField leaves in objValue; Value is never assigned to the
        ' cell directly. If SetField leaves objValue as it was, the cell keeps its old content.
        SetField(objValue, Value, Me.dtIMP_280.CostiMatPrimeColumn.ColumnName) : Me(Me.dtIMP_280.CostiMatPrimeColumn) = objValue
      End Set
    End Property
    ''' <summary>
    ''' The parameterless getter is this same call with bolNegative set to False, so CostiMatPrime()
    ''' and CostiMatPrime(False) always return the same number.
    ''' </summary>
    Public Overloads ReadOnly Property CostiMatPrime(ByVal bolNegative As Boolean) As Int64
      Get
        ' The indexer reads the row's default version. On a row that has been deleted, this read
        ' throws DeletedRowInaccessibleException before GetFieldlong is reached, so neither
        ' overload of CostiMatPrime can be read from a deleted row.
        Dim objValue As Object = Me(Me.dtIMP_280.CostiMatPrimeColumn)
        ' This overload has no setter. Only the flag differs from the getter above, and the
        ' write-back has the same side effects on the row.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.CostiMatPrimeColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.CostiMatPrimeColumn) = objValue : Return temp
      End Get
    End Property


    ''' <summary>
    ''' The column appears in every get, set and flag overload of a property. When copying a block
    ''' for a new field, each of those places must name the same column, or one column is read and
    ''' another is written.
    ''' </summary>
    Public Overloads Property AltriCompPosImp() As Int64
      Get
        ' The read, write-back and flag rules described for CostiMatPrime apply unchanged to every
        ' property from here on.
        Dim objValue As Object = Me(Me.dtIMP_280.AltriCompPosImpColumn)
        ' temp is taken from GetFieldlong before the cell is written back, so the number returned
        ' comes from the helper and not from a second read of the cell. If the write-back throws,
        ' the caller gets the exception and no value at all.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltriCompPosImpColumn.ColumnName, False) : Me(Me.dtIMP_280.AltriCompPosImpColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        ' A setter starts with a read. On a deleted row it therefore fails here, before SetField
        ' is ever called, and the cell is left untouched.
        Dim objValue As Object = Me(Me.dtIMP_280.AltriCompPosImpColumn)
        ' The name argument is taken from the column object itself. Renaming AltriCompPosImpColumn
        ' in the table therefore keeps the name given to SetField in step with the column that is
        ' actually written.
        SetField(objValue, Value, Me.dtIMP_280.AltriCompPosImpColumn.ColumnName) : Me(Me.dtIMP_280.AltriCompPosImpColumn) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Passing True or False here only changes the flag given to GetFieldlong. What the flag does
    ''' to the returned number is decided there, not in this row.
    ''' </summary>
    Public Overloads ReadOnly Property AltriCompPosImp(ByVal bolNegative As Boolean) As Int64
      Get
        ' This overload is reached by calling AltriCompPosImp with one Boolean argument, for
        ' example row.AltriCompPosImp(True). Visual Basic picks the overload by the argument list,
        ' so a call with no argument goes to the read-write property above.
        Dim objValue As Object = Me(Me.dtIMP_280.AltriCompPosImpColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltriCompPosImpColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.AltriCompPosImpColumn) = objValue : Return temp
      End Get
    End Property


    ''' <summary>
    ''' CostiProdServ names CostiProdServColumn in six places: the getter's read and write-back, the
    ''' setter's read and write, and the flag overload's read and write-back.
    ''' </summary>
    Public Overloads Property CostiProdServ() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.CostiProdServColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.CostiProdServColumn.ColumnName, False) : Me(Me.dtIMP_280.CostiProdServColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.CostiProdServColumn)
        ' The write goes through the DataRow indexer, so ColumnChanging and ColumnChanged fire for
        ' CostiProdServColumn with whatever SetField left in objValue as the proposed value. The
        ' column's own settings, such as AllowDBNull, are applied to that value and not to Value.
        SetField(objValue, Value, Me.dtIMP_280.CostiProdServColumn.ColumnName) : Me(Me.dtIMP_280.CostiProdServColumn) = objValue
      End Set
    End Property
    ''' <summary>
    ''' Being ReadOnly, this overload cannot be the target of an assignment: row.CostiProdServ(True)
    ''' = x does not compile. Writes must go through the parameterless CostiProdServ.
    ''' </summary>
    Public Overloads ReadOnly Property CostiProdServ(ByVal bolNegative As Boolean) As Int64
      Get
        ' CostiProdServColumn must belong to the very table that holds this row. A DataColumn from
        ' another table instance makes the DataRow indexer throw ArgumentException at this read.
        Dim objValue As Object = Me(Me.dtIMP_280.CostiProdServColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.CostiProdServColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.CostiProdServColumn) = objValue : Return temp
      End Get
    End Property


    ''' <summary>
    ''' AltroSpAcqServ works on AltroSpAcqServColumn alone. Reading or writing it never touches
    ''' another column of the row, so the amount properties can be used in any order.
    ''' </summary>
    Public Overloads Property AltroSpAcqServ() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltroSpAcqServColumn)
        ' If AltroSpAcqServColumn is marked ReadOnly, this write-back throws ReadOnlyException for
        ' a row that has already been added to a table, so even a plain read of the amount fails.
        ' A detached row from NewRow is not held to that check.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltroSpAcqServColumn.ColumnName, False) : Me(Me.dtIMP_280.AltroSpAcqServColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.AltroSpAcqServColumn)
        ' Setting AltroSpAcqServ to the amount it already holds still goes through SetField and
        ' the indexer. The events fire and the row records an edit, just as for a new amount.
        SetField(objValue, Value, Me.dtIMP_280.AltroSpAcqServColumn.ColumnName) : Me(Me.dtIMP_280.AltroSpAcqServColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property AltroSpAcqServ(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltroSpAcqServColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltroSpAcqServColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.AltroSpAcqServColumn) = objValue : Return temp
      End Get
    End Property


    Public Overloads Property AltriCostiServ() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltriCostiServColumn)
        ' Between BeginEdit and EndEdit the indexer returns the proposed version. This getter then
        ' returns the amount edited but not yet committed, and its write-back joins that pending
        ' edit, so CancelEdit discards both.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltriCostiServColumn.ColumnName, False) : Me(Me.dtIMP_280.AltriCostiServColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.AltriCostiServColumn)
        ' Value is an Int64, so a caller's Integer or Short widens to it without loss. A number
        ' beyond the Int64 maximum of 9,223,372,036,854,775,807 fails in the caller's own
        ' conversion before this setter runs.
        SetField(objValue, Value, Me.dtIMP_280.AltriCostiServColumn.ColumnName) : Me(Me.dtIMP_280.AltriCostiServColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property AltriCostiServ(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltriCostiServColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltriCostiServColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.AltriCostiServColumn) = objValue : Return temp
      End Get
    End Property


    Public Overloads Property LeasingBeniMob() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.LeasingBeniMobColumn)
        ' A ColumnChanged handler that reads LeasingBeniMob sets the cell again here and so raises
        ' ColumnChanged again. Unless the handler guards against re-entry, the two keep calling
        ' each other until the stack runs out.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.LeasingBeniMobColumn.ColumnName, False) : Me(Me.dtIMP_280.LeasingBeniMobColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.LeasingBeniMobColumn)
        ' The setter reads before it writes, so SetField sees the old LeasingBeniMob cell in
        ' objValue and the new amount in Value at the same moment.
        SetField(objValue, Value, Me.dtIMP_280.LeasingBeniMobColumn.ColumnName) : Me(Me.dtIMP_280.LeasingBeniMobColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property LeasingBeniMob(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.LeasingBeniMobColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.LeasingBeniMobColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.LeasingBeniMobColumn) = objValue : Return temp
      End Get
    End Property


    Public Overloads Property GodBMobNoFin() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.GodBMobNoFinColumn)
        ' The getter never asks for DataRowVersion.Original, so after an edit GodBMobNoFin returns
        ' the current amount. To compare with the value first loaded, read the column through the
        ' indexer with that version.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.GodBMobNoFinColumn.ColumnName, False) : Me(Me.dtIMP_280.GodBMobNoFinColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.GodBMobNoFinColumn)
        ' A ColumnChanging handler that rejects the proposed value by throwing stops the
        ' assignment at this write. Because the getters write too, the same handler can make a
        ' mere read of GodBMobNoFin throw.
        SetField(objValue, Value, Me.dtIMP_280.GodBMobNoFinColumn.ColumnName) : Me(Me.dtIMP_280.GodBMobNoFinColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property GodBMobNoFin(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.GodBMobNoFinColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.GodBMobNoFinColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.GodBMobNoFinColumn) = objValue : Return temp
      End Get
    End Property


    Public Overloads Property LeaOltreDurata() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.LeaOltreDurataColumn)
        ' On a detached row from NewRow the read and the write-back behave the same way. The row
        ' stays Detached, because setting a cell never adds the row to its table.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.LeaOltreDurataColumn.ColumnName, False) : Me(Me.dtIMP_280.LeaOltreDurataColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.LeaOltreDurataColumn)
        ' The setter itself places no limit on Value. Any range or sign rule for LeaOltreDurata is
        ' applied by SetField or by the column's own settings.
        SetField(objValue, Value, Me.dtIMP_280.LeaOltreDurataColumn.ColumnName) : Me(Me.dtIMP_280.LeaOltreDurataColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property LeaOltreDurata(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.LeaOltreDurataColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.LeaOltreDurataColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.LeaOltreDurataColumn) = objValue : Return temp
      End Get
    End Property


    Public Overloads Property AltriCostiGodBeni() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltriCostiGodBeniColumn)
        ' Every access reads the cell afresh, and nothing is cached in the row object. A value
        ' changed through the indexer or through another reference to this row shows up on the
        ' next call.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltriCostiGodBeniColumn.ColumnName, False) : Me(Me.dtIMP_280.AltriCostiGodBeniColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.AltriCostiGodBeniColumn)
        ' The statements joined by colons run left to right. If SetField raises an exception,
        ' execution stops before the write, and AltriCostiGodBeniColumn keeps its previous
        ' content.
        SetField(objValue, Value, Me.dtIMP_280.AltriCostiGodBeniColumn.ColumnName) : Me(Me.dtIMP_280.AltriCostiGodBeniColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property AltriCostiGodBeni(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltriCostiGodBeniColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltriCostiGodBeniColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.AltriCostiGodBeniColumn) = objValue : Return temp
      End Get
    End Property


    Public Overloads Property AltreSpProfEst() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltreSpProfEstColumn)
        ' Reads on the same row are not free of effects. Two calls to AltreSpProfEst raise two
        ' rounds of column-change events, so a loop that needs the amount repeatedly can keep it
        ' in a local.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltreSpProfEstColumn.ColumnName, False) : Me(Me.dtIMP_280.AltreSpProfEstColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.AltreSpProfEstColumn)
        ' The column name is the helper's only link to AltreSpProfEstColumn. The write itself uses
        ' the column object, not that name.
        SetField(objValue, Value, Me.dtIMP_280.AltreSpProfEstColumn.ColumnName) : Me(Me.dtIMP_280.AltreSpProfEstColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property AltreSpProfEst(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltreSpProfEstColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltreSpProfEstColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.AltreSpProfEstColumn) = objValue : Return temp
      End Get
    End Property


    Public Overloads Property AltreSpCoCoCo() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltreSpCoCoCoColumn)
        ' DataRow does not allow a row to be edited from inside its own RowChanging handler, and
        ' this getter edits the row. Reading AltreSpCoCoCo from such a handler therefore raises an
        ' exception.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltreSpCoCoCoColumn.ColumnName, False) : Me(Me.dtIMP_280.AltreSpCoCoCoColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.AltreSpCoCoCoColumn)
        SetField(objValue, Value, Me.dtIMP_280.AltreSpCoCoCoColumn.ColumnName) : Me(Me.dtIMP_280.AltreSpCoCoCoColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property AltreSpCoCoCo(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltreSpCoCoCoColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltreSpCoCoCoColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.AltreSpCoCoCoColumn) = objValue : Return temp
      End Get
    End Property


    Public Overloads Property AltreSpP_Terzi() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltreSpP_TerziColumn)
        ' Each get costs one read and one write of AltreSpP_TerziColumn, and a set costs the same.
        ' A get followed by a set therefore edits the row twice.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltreSpP_TerziColumn.ColumnName, False) : Me(Me.dtIMP_280.AltreSpP_TerziColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.AltreSpP_TerziColumn)
        ' A later read of AltreSpP_Terzi passes the stored objValue back through GetFieldlong. The
        ' number read back is GetFieldlong's view of what SetField stored, which need not equal
        ' Value.
        SetField(objValue, Value, Me.dtIMP_280.AltreSpP_TerziColumn.ColumnName) : Me(Me.dtIMP_280.AltreSpP_TerziColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property AltreSpP_Terzi(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltreSpP_TerziColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltreSpP_TerziColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.AltreSpP_TerziColumn) = objValue : Return temp
      End Get
    End Property


    Public Overloads Property AltreSpLavDip() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltreSpLavDipColumn)
        ' The write-back from a read counts as an edit, so it is committed or undone together with
        ' real edits. RejectChanges restores the original AltreSpLavDip cell, and AcceptChanges
        ' makes the written-back value the new original.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltreSpLavDipColumn.ColumnName, False) : Me(Me.dtIMP_280.AltreSpLavDipColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.AltreSpLavDipColumn)
        ' Nothing cannot reach SetField through Value, because an Int64 cannot hold it. In Visual
        ' Basic, Nothing assigned to this property becomes 0 before the setter runs.
        SetField(objValue, Value, Me.dtIMP_280.AltreSpLavDipColumn.ColumnName) : Me(Me.dtIMP_280.AltreSpLavDipColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property AltreSpLavDip(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltreSpLavDipColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltreSpLavDipColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.AltreSpLavDipColumn) = objValue : Return temp
      End Get
    End Property


    Public Overloads Property SpBeni516Euro() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.SpBeni516EuroColumn)
        ' This row applies no bound or sign rule of its own to SpBeni516Euro. What comes back is
        ' decided by GetFieldlong alone.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.SpBeni516EuroColumn.ColumnName, False) : Me(Me.dtIMP_280.SpBeni516EuroColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.SpBeni516EuroColumn)
        SetField(objValue, Value, Me.dtIMP_280.SpBeni516EuroColumn.ColumnName) : Me(Me.dtIMP_280.SpBeni516EuroColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property SpBeni516Euro(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.SpBeni516EuroColumn)
        ' SpBeni516Euro(True) and SpBeni516Euro(False) read the same cell and write the same
        ' objValue back. Only the returned number can differ.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.SpBeni516EuroColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.SpBeni516EuroColumn) = objValue : Return temp
      End Get
    End Property


    Public Overloads Property AmmBeniStrum() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AmmBeniStrumColumn)
        ' AmmBeniStrum always returns an Int64, so a caller cannot tell from it whether the cell
        ' is empty. IsNull on AmmBeniStrumColumn answers that without any write-back.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AmmBeniStrumColumn.ColumnName, False) : Me(Me.dtIMP_280.AmmBeniStrumColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.AmmBeniStrumColumn)
        SetField(objValue, Value, Me.dtIMP_280.AmmBeniStrumColumn.ColumnName) : Me(Me.dtIMP_280.AmmBeniStrumColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property AmmBeniStrum(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AmmBeniStrumColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AmmBeniStrumColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.AmmBeniStrumColumn) = objValue : Return temp
      End Get
    End Property


    Public Overloads Property AltreQuoteAmm() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltreQuoteAmmColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltreQuoteAmmColumn.ColumnName, False) : Me(Me.dtIMP_280.AltreQuoteAmmColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.AltreQuoteAmmColumn)
        ' bolNegative exists only for reading. AltreQuoteAmm is stored with the same SetField call
        ' whatever flag a later read passes.
        SetField(objValue, Value, Me.dtIMP_280.AltreQuoteAmmColumn.ColumnName) : Me(Me.dtIMP_280.AltreQuoteAmmColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property AltreQuoteAmm(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltreQuoteAmmColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltreQuoteAmmColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.AltreQuoteAmmColumn) = objValue : Return temp
      End Get
    End Property


    Public Overloads Property Accantonamenti() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AccantonamentiColumn)
        ' Example: after a fill and AcceptChanges this row is Unchanged. One read of
        ' Accantonamenti passes through this write-back, which the row records as an edit even
        ' when the stored value is the same, so RowState can turn Modified and GetChanges can
        ' include the row.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AccantonamentiColumn.ColumnName, False) : Me(Me.dtIMP_280.AccantonamentiColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.AccantonamentiColumn)
        ' Assigning Accantonamenti from another row's Accantonamenti reads that row too. The
        ' source row then goes through its own write-back and events as well.
        SetField(objValue, Value, Me.dtIMP_280.AccantonamentiColumn.ColumnName) : Me(Me.dtIMP_280.AccantonamentiColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property Accantonamenti(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AccantonamentiColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AccantonamentiColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.AccantonamentiColumn) = objValue : Return temp
      End Get
    End Property


    Public Overloads Property AbRivisteGiornali() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AbRivisteGiornaliColumn)
        ' A DataView sorted or filtered on AbRivisteGiornaliColumn is notified of this write-back
        ' like any other edit. If GetFieldlong changes objValue, a read can move the row within
        ' such a view.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AbRivisteGiornaliColumn.ColumnName, False) : Me(Me.dtIMP_280.AbRivisteGiornaliColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.AbRivisteGiornaliColumn)
        SetField(objValue, Value, Me.dtIMP_280.AbRivisteGiornaliColumn.ColumnName) : Me(Me.dtIMP_280.AbRivisteGiornaliColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property AbRivisteGiornali(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AbRivisteGiornaliColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AbRivisteGiornaliColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.AbRivisteGiornaliColumn) = objValue : Return temp
      End Get
    End Property


    Public Overloads Property AltriOneriGest() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltriOneriGestColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltriOneriGestColumn.ColumnName, False) : Me(Me.dtIMP_280.AltriOneriGestColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.AltriOneriGestColumn)
        SetField(objValue, Value, Me.dtIMP_280.AltriOneriGestColumn.ColumnName) : Me(Me.dtIMP_280.AltriOneriGestColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property AltriOneriGest(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltriOneriGestColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltriOneriGestColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.AltriOneriGestColumn) = objValue : Return temp
      End Get
    End Property


    Public Overloads Property AssSoloLavoro() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AssSoloLavoroColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AssSoloLavoroColumn.ColumnName, False) : Me(Me.dtIMP_280.AssSoloLavoroColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.AssSoloLavoroColumn)
        SetField(objValue, Value, Me.dtIMP_280.AssSoloLavoroColumn.ColumnName) : Me(Me.dtIMP_280.AssSoloLavoroColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property AssSoloLavoro(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AssSoloLavoroColumn)
        ' Calling AssSoloLavoro with a Boolean variable lets the caller choose the flag at run
        ' time. Every other step is the same as in the parameterless getter.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AssSoloLavoroColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.AssSoloLavoroColumn) = objValue : Return temp
      End Get
    End Property


    Public Overloads Property AltriCompNeg() As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltriCompNegColumn)
        ' AltriCompNeg is read with False here, as every parameterless getter is. Any other value
        ' of the flag reaches GetFieldlong only through the overload below.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltriCompNegColumn.ColumnName, False) : Me(Me.dtIMP_280.AltriCompNegColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        Dim objValue As Object = Me(Me.dtIMP_280.AltriCompNegColumn)
        SetField(objValue, Value, Me.dtIMP_280.AltriCompNegColumn.ColumnName) : Me(Me.dtIMP_280.AltriCompNegColumn) = objValue
      End Set
    End Property
    Public Overloads ReadOnly Property AltriCompNeg(ByVal bolNegative As Boolean) As Int64
      Get
        Dim objValue As Object = Me(Me.dtIMP_280.AltriCompNegColumn)
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltriCompNegColumn.ColumnName, bolNegative) : Me(Me.dtIMP_280.AltriCompNegColumn) = objValue : Return temp
      End Get
    End Property


    ''' <summary>
    ''' This is the only amount without a bolNegative overload, so it is always read with False.
    ''' With a single signature it carries no Overloads modifier.
    ''' </summary>
    Public Property AltroGestFin() As Int64
      Get
        ' AltroGestFin can only be called without an argument, so code that reads every amount
        ' with a bolNegative argument must treat this one apart. Like the others, this read throws
        ' on a deleted row and on a column from another table.
        Dim objValue As Object = Me(Me.dtIMP_280.AltroGestFinColumn)
        ' Reading AltroGestFin still writes the cell back like every other getter, so it raises
        ' the same column-change events.
        Dim temp As Int64 = GetFieldlong(objValue, Me.dtIMP_280.AltroGestFinColumn.ColumnName, False) : Me(Me.dtIMP_280.AltroGestFinColumn) = objValue : Return temp
      End Get
      Set(ByVal Value As Int64)
        ' Because this read comes first, SetField sees the current AltroGestFin cell. A get right
        ' after the set returns GetFieldlong's reading of what SetField stored.
        Dim objValue As Object = Me(Me.dtIMP_280.AltroGestFinColumn)
        ' As with the other setters, AltroGestFinColumn gets whatever SetField leaves in objValue,
        ' not Value itself.
        SetField(objValue, Value, Me.dtIMP_280.AltroGestFinColumn.ColumnName) : Me(Me.dtIMP_280.AltroGestFinColumn) = objValue
      End Set
    End Property
#End Region

  End Class

End Class
