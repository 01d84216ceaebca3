' Gives the ds740_072 dataset's row type typed access to its columns, and each property reads or
' writes one column of the table object held in dt740_072. Every getter fetches the raw value
' through the DataRow indexer, keyed by the column, and passes it with the column name to the base
' helper GetFieldlong or GetFieldShort. Every setter passes the current value, the new value and
' the column name to SetField. No property computes or caches anything, so each value lives only
' in the underlying DataRow.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_072
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


  '''<summary>
  ''' Represent strongly named DataRow class.
  '''</summary>
  Partial Public Class _740_072Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Most Long columns below have a read/write property and a read-only overload that takes a
    ''' Boolean. Overloads lets both share one name because their parameter lists differ. A caller
    ''' that needs a different Boolean than the default uses the overload, and only the
    ''' parameterless form can be assigned.
    ''' </summary>
    Public Overloads Property BeniInf516Euro() As Long
      Get
        ' Me(column) is the DataRow indexer, which returns the stored value as Object. With Option
        ' Strict Off, the helper's result becomes the declared Long by implicit conversion, so a
        ' type mismatch surfaces at run time rather than at compile time. The hard-coded False is
        ' the only difference from the overload below.
        Return Me.GetFieldlong(Me(Me.dt740_072.BeniInf516EuroColumn), Me.dt740_072.BeniInf516EuroColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' SetField receives the field's present value before the new one, so it can see both the
        ' old and the new value for this column. The column name is passed separately, even though
        ' the column object already carries it.
        Me.SetField(Me(Me.dt740_072.BeniInf516EuroColumn), value, Me.dt740_072.BeniInf516EuroColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The column is the same as in the property above, and the caller's flag goes straight to
    ''' GetFieldlong as its third argument. For example, BeniInf516Euro(False) and BeniInf516Euro
    ''' make the identical helper call, so they return the same value for the same row.
    ''' </summary>
    Public Overloads ReadOnly Property BeniInf516Euro(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.BeniInf516EuroColumn), Me.dt740_072.BeniInf516EuroColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' This pair follows the same read/write and read-only layout. Each Long pair from here on
    ''' differs only in the column object it passes to the helpers.
    ''' </summary>
    Public Overloads Property AmmNoDedBeniNoMat() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.AmmNoDedBeniNoMatColumn), Me.dt740_072.AmmNoDedBeniNoMatColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.AmmNoDedBeniNoMatColumn), value, Me.dt740_072.AmmNoDedBeniNoMatColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property AmmNoDedBeniNoMat(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.AmmNoDedBeniNoMatColumn), Me.dt740_072.AmmNoDedBeniNoMatColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' AmmNoDed_c1, AmmNoDed104 and AmmNoDedBeniNoMat each write only their own column. Nothing in
    ''' these accessors keeps AmmNoDedTOT in step with them, so a total has to be assigned through
    ''' its own setter.
    ''' </summary>
    Public Overloads Property AmmNoDed_c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.AmmNoDed_c1Column), Me.dt740_072.AmmNoDed_c1Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.AmmNoDed_c1Column), value, Me.dt740_072.AmmNoDed_c1Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property AmmNoDed_c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.AmmNoDed_c1Column), Me.dt740_072.AmmNoDed_c1Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Like every other accessor here, this one depends on dt740_072 exposing AmmNoDed104Column. If
    ''' the column is renamed or removed in the table definition, the property stops compiling
    ''' instead of silently reading a different field.
    ''' </summary>
    Public Overloads Property AmmNoDed104() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.AmmNoDed104Column), Me.dt740_072.AmmNoDed104Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.AmmNoDed104Column), value, Me.dt740_072.AmmNoDed104Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property AmmNoDed104(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.AmmNoDed104Column), Me.dt740_072.AmmNoDed104Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' AltriAmmoInded holds a Long column of its own. It is distinct from the Short FlagAmmInded
    ''' column that follows, even though both concern the same group of values.
    ''' </summary>
    Public Overloads Property AltriAmmoInded() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.AltriAmmoIndedColumn), Me.dt740_072.AltriAmmoIndedColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.AltriAmmoIndedColumn), value, Me.dt740_072.AltriAmmoIndedColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property AltriAmmoInded(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.AltriAmmoIndedColumn), Me.dt740_072.AltriAmmoIndedColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' FlagAmmInded breaks the pattern: it is Short, it reads through GetFieldShort with only the
    ''' value and the column name, and it has no Boolean overload. Because Option Strict is off,
    ''' assigning a Long here narrows implicitly. A value outside the Short range of -32768 to
    ''' 32767, such as 40000, fails with an overflow instead of being stored.
    ''' </summary>
    Public Overloads Property FlagAmmInded() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt740_072.FlagAmmIndedColumn), Me.dt740_072.FlagAmmIndedColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        Me.SetField(Me(Me.dt740_072.FlagAmmIndedColumn), value, Me.dt740_072.FlagAmmIndedColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' AmmNoDedTOT is stored data, not a sum. Reading it returns whatever was last written to its
    ''' column, even if the individual AmmNoDed columns above have changed since.
    ''' </summary>
    Public Overloads Property AmmNoDedTOT() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.AmmNoDedTOTColumn), Me.dt740_072.AmmNoDedTOTColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.AmmNoDedTOTColumn), value, Me.dt740_072.AmmNoDedTOTColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The read-only overload for the total accepts the same Boolean as the other Long overloads.
    ''' Code that reads the total with a non-default flag must use this form, because the
    ''' parameterless getter always sends False.
    ''' </summary>
    Public Overloads ReadOnly Property AmmNoDedTOT(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.AmmNoDedTOTColumn), Me.dt740_072.AmmNoDedTOTColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' SpeDedParziale and SpeDedParziale75 map to two separate columns. Writing one leaves the
    ''' other unchanged within this class.
    ''' </summary>
    Public Overloads Property SpeDedParziale() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeDedParzialeColumn), Me.dt740_072.SpeDedParzialeColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.SpeDedParzialeColumn), value, Me.dt740_072.SpeDedParzialeColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property SpeDedParziale(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeDedParzialeColumn), Me.dt740_072.SpeDedParzialeColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property SpeDedParziale75() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeDedParziale75Column), Me.dt740_072.SpeDedParziale75Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.SpeDedParziale75Column), value, Me.dt740_072.SpeDedParziale75Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property SpeDedParziale75(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeDedParziale75Column), Me.dt740_072.SpeDedParziale75Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' SpeAlb, SpeRappInded and SpeRappDed100 repeat the pattern. Each setter affects only the
    ''' column named in its own SetField call.
    ''' </summary>
    Public Overloads Property SpeAlb() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeAlbColumn), Me.dt740_072.SpeAlbColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.SpeAlbColumn), value, Me.dt740_072.SpeAlbColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property SpeAlb(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeAlbColumn), Me.dt740_072.SpeAlbColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property SpeRappInded() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeRappIndedColumn), Me.dt740_072.SpeRappIndedColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.SpeRappIndedColumn), value, Me.dt740_072.SpeRappIndedColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property SpeRappInded(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeRappIndedColumn), Me.dt740_072.SpeRappIndedColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property SpeRappDed100() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeRappDed100Column), Me.dt740_072.SpeRappDed100Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.SpeRappDed100Column), value, Me.dt740_072.SpeRappDed100Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property SpeRappDed100(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeRappDed100Column), Me.dt740_072.SpeRappDed100Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' SpeseNewCost uses the same helper arguments as the preceding pairs. Adding a new column
    ''' means copying one of these pairs and changing only the column reference in all four places.
    ''' </summary>
    Public Overloads Property SpeseNewCost() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeseNewCostColumn), Me.dt740_072.SpeseNewCostColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.SpeseNewCostColumn), value, Me.dt740_072.SpeseNewCostColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property SpeseNewCost(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeseNewCostColumn), Me.dt740_072.SpeseNewCostColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' In each pair, the column object appears twice per accessor: once for the indexer and once
    ''' for its ColumnName. Editing only one of the two would read the value of one column while
    ''' reporting another column's name to the helper.
    ''' </summary>
    Public Overloads Property RicGestCaratt() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.RicGestCarattColumn), Me.dt740_072.RicGestCarattColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.RicGestCarattColumn), value, Me.dt740_072.RicGestCarattColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property RicGestCaratt(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.RicGestCarattColumn), Me.dt740_072.RicGestCarattColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' RapprLimDed is read and written the same way as its neighbours. Any limit its name suggests
    ''' is not enforced here, because the setter forwards any Long to SetField unchanged.
    ''' </summary>
    Public Overloads Property RapprLimDed() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.RapprLimDedColumn), Me.dt740_072.RapprLimDedColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.RapprLimDedColumn), value, Me.dt740_072.RapprLimDedColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property RapprLimDed(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.RapprLimDedColumn), Me.dt740_072.RapprLimDedColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property SpesePiuEs() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpesePiuEsColumn), Me.dt740_072.SpesePiuEsColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.SpesePiuEsColumn), value, Me.dt740_072.SpesePiuEsColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property SpesePiuEs(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpesePiuEsColumn), Me.dt740_072.SpesePiuEsColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' CostiInd, AltreSpSost and AltreSpese are independent Long columns, each with its own
    ''' read/write accessor and flag-taking overload.
    ''' </summary>
    Public Overloads Property CostiInd() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.CostiIndColumn), Me.dt740_072.CostiIndColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.CostiIndColumn), value, Me.dt740_072.CostiIndColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property CostiInd(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.CostiIndColumn), Me.dt740_072.CostiIndColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property AltreSpSost() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.AltreSpSostColumn), Me.dt740_072.AltreSpSostColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.AltreSpSostColumn), value, Me.dt740_072.AltreSpSostColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property AltreSpSost(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.AltreSpSostColumn), Me.dt740_072.AltreSpSostColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property AltreSpese() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.AltreSpeseColumn), Me.dt740_072.AltreSpeseColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.AltreSpeseColumn), value, Me.dt740_072.AltreSpeseColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property AltreSpese(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.AltreSpeseColumn), Me.dt740_072.AltreSpeseColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' SpeseRapp_c1 and SpeseRapp_c2 are two distinct columns, so setting one does not touch the
    ''' other.
    ''' </summary>
    Public Overloads Property SpeseRapp_c1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeseRapp_c1Column), Me.dt740_072.SpeseRapp_c1Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.SpeseRapp_c1Column), value, Me.dt740_072.SpeseRapp_c1Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property SpeseRapp_c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeseRapp_c1Column), Me.dt740_072.SpeseRapp_c1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property SpeseRapp_c2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeseRapp_c2Column), Me.dt740_072.SpeseRapp_c2Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.SpeseRapp_c2Column), value, Me.dt740_072.SpeseRapp_c2Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property SpeseRapp_c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeseRapp_c2Column), Me.dt740_072.SpeseRapp_c2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' SpeseTOT, like AmmNoDedTOT, is a plain stored column. These accessors never derive it from
    ''' the SpeseRapp or Altre columns, so callers that change those must write the total
    ''' themselves.
    ''' </summary>
    Public Overloads Property SpeseTOT() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeseTOTColumn), Me.dt740_072.SpeseTOTColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.SpeseTOTColumn), value, Me.dt740_072.SpeseTOTColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This overload lets the caller choose the Boolean passed when reading the expense total,
    ''' mirroring the one for AmmNoDedTOT.
    ''' </summary>
    Public Overloads ReadOnly Property SpeseTOT(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpeseTOTColumn), Me.dt740_072.SpeseTOTColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' SpManutenzione ends the row with only a read/write Long property and no Boolean overload.
    ''' Its getter therefore always sends False, and a caller cannot choose another value for this
    ''' column.
    ''' </summary>
    Public Overloads Property SpManutenzione() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt740_072.SpManutenzioneColumn), Me.dt740_072.SpManutenzioneColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt740_072.SpManutenzioneColumn), value, Me.dt740_072.SpManutenzioneColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
