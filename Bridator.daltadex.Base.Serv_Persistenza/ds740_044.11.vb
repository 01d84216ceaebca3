' Exposes the columns of one row type in this data set as typed properties, so callers read and
' write Long and Short values instead of going through the raw row indexer. Every access goes
' through the base row class. Getters hand GetFieldlong or GetFieldShort the row's value for a
' column plus that column's name, and setters hand SetField the same cell, the new value and the
' name. Most Long fields come in pairs that share one column: a read-write property whose getter
' fixes the sign flag to False, and a read-only overload that forwards a caller-supplied
' bolNegative flag. The column objects are taken from dt740_044, so each property reads and writes
' only the column whose name matches its own. Option Strict Off lets implicit narrowing
' conversions and late-bound calls compile anywhere in this file.
Option Strict Off
Option Explicit On

Partial Public Class ds740_044
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _740_044Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Read-write form: reading with no argument always asks the base getter for the
    ''' non-negative-flag variant, and assignments can only target this overload, because the
    ''' Boolean overload has no setter.
    ''' </summary>
    Public Property PerditeComp_c3_Ires() As Long
      Get
        ' Me(column) looks the cell up by column object rather than by name. The name is still
        ' passed separately, so the base method receives both the value and the field it came
        ' from.
        Return MyBase.GetFieldlong(Me(dt740_044.PerditeComp_c3_IresColumn), dt740_044.PerditeComp_c3_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' The write goes through SetField rather than straight into Me(column), so whatever the
        ' base class does on assignment happens for every field set through these properties.
        MyBase.SetField(Me(dt740_044.PerditeComp_c3_IresColumn), Value, dt740_044.PerditeComp_c3_IresColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only overload with the same name. Visual Basic picks it whenever an argument is
    ''' supplied. For example, row.PerditeComp_c3_Ires(True) reaches GetFieldlong with True, while
    ''' row.PerditeComp_c3_Ires reaches it with False, and both read the same cell.
    ''' </summary>
    Public ReadOnly Property PerditeComp_c3_Ires(ByVal bolNegative As Boolean) As Long
      Get
        ' bolNegative is passed through untouched; this property adds no logic of its own around
        ' the flag.
        Return MyBase.GetFieldlong(Me(dt740_044.PerditeComp_c3_IresColumn), dt740_044.PerditeComp_c3_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Same getter, setter and flag pattern as the previous field, bound to the c4 column. Changing
    ''' the column reference here means changing it in all three accessors, or the overloads would
    ''' read a different cell from the one the setter writes.
    ''' </summary>
    Public Property PerditeComp_c4_Ires() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.PerditeComp_c4_IresColumn), dt740_044.PerditeComp_c4_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.PerditeComp_c4_IresColumn), Value, dt740_044.PerditeComp_c4_IresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PerditeComp_c4_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.PerditeComp_c4_IresColumn), dt740_044.PerditeComp_c4_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Stored as Long like its neighbours. The getter's result type and the setter's parameter type
    ''' must stay Long together so that reads and writes round-trip through the same type.
    ''' </summary>
    Public Property Reddito_ENC_PF_Ires() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.Reddito_ENC_PF_IresColumn), dt740_044.Reddito_ENC_PF_IresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.Reddito_ENC_PF_IresColumn), Value, dt740_044.Reddito_ENC_PF_IresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Reddito_ENC_PF_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.Reddito_ENC_PF_IresColumn), dt740_044.Reddito_ENC_PF_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' First of two PlusvRat columns. Each has its own column object on dt740_044, so c1 and c2
    ''' never share a cell.
    ''' </summary>
    Public Property PlusvRat_c1() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.PlusvRat_c1Column), dt740_044.PlusvRat_c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.PlusvRat_c1Column), Value, dt740_044.PlusvRat_c1Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Flag-forwarding overload for PlusvRat_c1. Callers that need the caller-chosen flag must use
    ''' this form, because the parameterless getter hard-codes False.
    ''' </summary>
    Public ReadOnly Property PlusvRat_c1(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.PlusvRat_c1Column), dt740_044.PlusvRat_c1Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property PlusvRat_c2() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.PlusvRat_c2Column), dt740_044.PlusvRat_c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.PlusvRat_c2Column), Value, dt740_044.PlusvRat_c2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PlusvRat_c2(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.PlusvRat_c2Column), dt740_044.PlusvRat_c2Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' QuotaPlusv_c1 and QuotaPlusv_c2 repeat the pair layout: one read-write accessor plus one
    ''' read-only accessor that takes the flag.
    ''' </summary>
    Public Property QuotaPlusv_c1() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.QuotaPlusv_c1Column), dt740_044.QuotaPlusv_c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.QuotaPlusv_c1Column), Value, dt740_044.QuotaPlusv_c1Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property QuotaPlusv_c1(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.QuotaPlusv_c1Column), dt740_044.QuotaPlusv_c1Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property QuotaPlusv_c2() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.QuotaPlusv_c2Column), dt740_044.QuotaPlusv_c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.QuotaPlusv_c2Column), Value, dt740_044.QuotaPlusv_c2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property QuotaPlusv_c2(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.QuotaPlusv_c2Column), dt740_044.QuotaPlusv_c2Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Short field. Unlike the Long fields, it has no bolNegative overload, and its getter calls
    ''' GetFieldShort with only the cell and the name, so no sign flag is involved.
    ''' </summary>
    Public Property NumModUtiliEst() As Short
      Get
        Return MyBase.GetFieldShort(Me(dt740_044.NumModUtiliEstColumn), dt740_044.NumModUtiliEstColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Value is a Short here. It goes to the same SetField used for Long values, so SetField
        ' must accept both widths.
        MyBase.SetField(Me(dt740_044.NumModUtiliEstColumn), Value, dt740_044.NumModUtiliEstColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Long field again, so it returns to the paired layout with a False-flag getter and a
    ''' flag-forwarding overload.
    ''' </summary>
    Public Property TotUtiliDistribuiti() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.TotUtiliDistribuitiColumn), dt740_044.TotUtiliDistribuitiColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.TotUtiliDistribuitiColumn), Value, dt740_044.TotUtiliDistribuitiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TotUtiliDistribuiti(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.TotUtiliDistribuitiColumn), dt740_044.TotUtiliDistribuitiColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The two-accessor pattern holds here too. Removing either overload changes which calls
    ''' compile, because existing callers may pass the flag argument.
    ''' </summary>
    Public Property TotCredRedditi() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.TotCredRedditiColumn), dt740_044.TotCredRedditiColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.TotCredRedditiColumn), Value, dt740_044.TotCredRedditiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TotCredRedditi(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.TotCredRedditiColumn), dt740_044.TotCredRedditiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TotCredUtiliDist() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.TotCredUtiliDistColumn), dt740_044.TotCredUtiliDistColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.TotCredUtiliDistColumn), Value, dt740_044.TotCredUtiliDistColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TotCredUtiliDist(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.TotCredUtiliDistColumn), dt740_044.TotCredUtiliDistColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Second Short field. Like NumModUtiliEst, it is read through GetFieldShort with no flag and
    ''' has a single read-write property.
    ''' </summary>
    Public Property NumModAccCeduto() As Short
      Get
        Return MyBase.GetFieldShort(Me(dt740_044.NumModAccCedutoColumn), dt740_044.NumModAccCedutoColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        MyBase.SetField(Me(dt740_044.NumModAccCedutoColumn), Value, dt740_044.NumModAccCedutoColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Long counterpart following the Short NumModAccCeduto field, with the usual flag overload.
    ''' </summary>
    Public Property TotAccontoCeduto() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.TotAccontoCedutoColumn), dt740_044.TotAccontoCedutoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.TotAccontoCedutoColumn), Value, dt740_044.TotAccontoCedutoColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TotAccontoCeduto(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.TotAccontoCedutoColumn), dt740_044.TotAccontoCedutoColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Begins a group of four SpNewCost columns, EsPrec, EsCorr, ImpDed and Residuo. Each is stored
    ''' separately, and nothing in these accessors derives one from another, so a value written here
    ''' never updates a sibling field.
    ''' </summary>
    Public Property SpNewCostEsPrec() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.SpNewCostEsPrecColumn), dt740_044.SpNewCostEsPrecColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.SpNewCostEsPrecColumn), Value, dt740_044.SpNewCostEsPrecColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property SpNewCostEsPrec(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.SpNewCostEsPrecColumn), dt740_044.SpNewCostEsPrecColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property SpNewCostEsCorr() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.SpNewCostEsCorrColumn), dt740_044.SpNewCostEsCorrColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.SpNewCostEsCorrColumn), Value, dt740_044.SpNewCostEsCorrColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property SpNewCostEsCorr(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.SpNewCostEsCorrColumn), dt740_044.SpNewCostEsCorrColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The getter returns the stored cell as it is; no arithmetic on the other SpNewCost fields
    ''' happens here.
    ''' </summary>
    Public Property SpNewCostImpDed() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.SpNewCostImpDedColumn), dt740_044.SpNewCostImpDedColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.SpNewCostImpDedColumn), Value, dt740_044.SpNewCostImpDedColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property SpNewCostImpDed(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.SpNewCostImpDedColumn), dt740_044.SpNewCostImpDedColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' SpNewCostResiduo is read and written like any other column. Any relation to the preceding
    ''' SpNewCost fields has to be kept by the code that sets them.
    ''' </summary>
    Public Property SpNewCostResiduo() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.SpNewCostResiduoColumn), dt740_044.SpNewCostResiduoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.SpNewCostResiduoColumn), Value, dt740_044.SpNewCostResiduoColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property SpNewCostResiduo(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.SpNewCostResiduoColumn), dt740_044.SpNewCostResiduoColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Same Long pair pattern. Its column object comes from dt740_044, as it does for every other
    ''' field.
    ''' </summary>
    Public Property IncrLavInterni() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.IncrLavInterniColumn), dt740_044.IncrLavInterniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.IncrLavInterniColumn), Value, dt740_044.IncrLavInterniColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property IncrLavInterni(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.IncrLavInterniColumn), dt740_044.IncrLavInterniColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Read-write Long accessor; the getter's False flag matches the flag used by every other
    ''' parameterless Long getter in this class.
    ''' </summary>
    Public Property UtPerdLeaseBack() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.UtPerdLeaseBackColumn), dt740_044.UtPerdLeaseBackColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.UtPerdLeaseBackColumn), Value, dt740_044.UtPerdLeaseBackColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property UtPerdLeaseBack(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.UtPerdLeaseBackColumn), dt740_044.UtPerdLeaseBackColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Long field with paired accessors; the overload below reads the same PlusvPartImp cell.
    ''' </summary>
    Public Property PlusvPartImp() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.PlusvPartImpColumn), dt740_044.PlusvPartImpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.PlusvPartImpColumn), Value, dt740_044.PlusvPartImpColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PlusvPartImp(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.PlusvPartImpColumn), dt740_044.PlusvPartImpColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Paired accessors for AltriCompPos. Reading through the overload with False gives the same
    ''' call as the parameterless getter.
    ''' </summary>
    Public Property AltriCompPos() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.AltriCompPosColumn), dt740_044.AltriCompPosColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.AltriCompPosColumn), Value, dt740_044.AltriCompPosColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AltriCompPos(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.AltriCompPosColumn), dt740_044.AltriCompPosColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' CompNoAff has its own column, separate from CompNoAffNoAmm below, despite the shared prefix.
    ''' </summary>
    Public Property CompNoAff() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.CompNoAffColumn), dt740_044.CompNoAffColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        MyBase.SetField(Me(dt740_044.CompNoAffColumn), Value, dt740_044.CompNoAffColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CompNoAff(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.CompNoAffColumn), dt740_044.CompNoAffColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Read-write Long property for CompNoAffNoAmm. Its getter passes False for the flag, like the
    ''' other parameterless Long getters.
    ''' </summary>
    Public Property CompNoAffNoAmm() As Long
      Get
        Return MyBase.GetFieldlong(Me(dt740_044.CompNoAffNoAmmColumn), dt740_044.CompNoAffNoAmmColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Like every setter here, this one writes through SetField, passing the cell, the new
        ' value and the column name.
        MyBase.SetField(Me(dt740_044.CompNoAffNoAmmColumn), Value, dt740_044.CompNoAffNoAmmColumn.ColumnName)
      End Set
    End Property
  End Class

End Class
