' Exposes the numeric columns of a dt740_030 table row as Long properties on the typed row class.
' Reads go through the inherited GetFieldlong helper and writes through SetField; the row keeps no
' state of its own beyond its cells. Most columns get two overloads: a parameterless read/write
' property whose getter always passes False as the flag, and a read-only property that takes
' bolNegative and forwards it unchanged. Each call uses the same column object from dt740_030
' twice: once to index the row for the raw cell and once for its ColumnName. This keeps the value
' and the name passed to the helpers in agreement.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_030
    Inherits DataSetBase


    Partial Public Class _740_030Row
        Inherits DataRowBase


        ''' <summary>
        ''' This is a read-only overload with no setter, so CR9DiCui cannot be assigned through it.
        ''' The caller's bolNegative reaches GetFieldlong unchanged.
        ''' </summary>
        Public Overloads ReadOnly Property CR9DiCui(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) indexes this row by the column object and yields the raw cell value.
                ' Turning that value into a Long, and applying the flag, is left entirely to
                ' GetFieldlong.
                Return GetFieldlong(Me(dt740_030.CR9DiCuiColumn), dt740_030.CR9DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VB binds to this parameterless form when no argument is given, and only this form can be
        ''' assigned to. For example, row.CR10ResPrecDich = 5 runs the Set block below.
        ''' </summary>
        Public Overloads Property CR10ResPrecDich() As Long
            Get
                ' The getter always passes False, so CR10ResPrecDich and CR10ResPrecDich(False)
                ' return the same value for the same cell.
                Return GetFieldlong(Me(dt740_030.CR10ResPrecDichColumn), dt740_030.CR10ResPrecDichColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing hands SetField the current cell, the new value and the column name
                ' instead of assigning through the indexer. Any change to how these Long values
                ' are stored belongs in SetField rather than in each property.
                SetField(Me(dt740_030.CR10ResPrecDichColumn), value, dt740_030.CR10ResPrecDichColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload resolution picks this form whenever a Boolean argument is supplied.
        ''' CR10ResPrecDich(True) differs from the parameterless read only in the flag GetFieldlong
        ''' receives.
        ''' </summary>
        Public Overloads ReadOnly Property CR10ResPrecDich(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR10ResPrecDichColumn), dt740_030.CR10ResPrecDichColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This read/write pair follows the same pattern for CR12ResPrec. Renaming the column in
        ''' dt740_030 means updating both the indexer argument and the ColumnName argument in every
        ''' accessor here.
        ''' </summary>
        Public Overloads Property CR12ResPrec() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR12ResPrecColumn), dt740_030.CR12ResPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter takes a Long, so a caller passing a wider or fractional value relies
                ' on VB's implicit conversion before SetField is reached.
                SetField(Me(dt740_030.CR12ResPrecColumn), value, dt740_030.CR12ResPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Being ReadOnly, this overload keeps flagged reads from being mistaken for an assignment
        ''' target. Only the parameterless CR12ResPrec accepts writes.
        ''' </summary>
        Public Overloads ReadOnly Property CR12ResPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR12ResPrecColumn), dt740_030.CR12ResPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column object is looked up on dt740_030 at every access rather than cached in the
        ''' row. The property therefore always uses whatever that member returns at the time of the
        ''' call.
        ''' </summary>
        Public Overloads Property CR12DiCuiF24() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR12DiCuiF24Column), dt740_030.CR12DiCuiF24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR12DiCuiF24Column), value, dt740_030.CR12DiCuiF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is the only input that varies between calls. Two calls with the same
        ''' bolNegative on an unchanged cell return the same Long.
        ''' </summary>
        Public Overloads ReadOnly Property CR12DiCuiF24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR12DiCuiF24Column), dt740_030.CR12DiCuiF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The CR13ResPrec pair mirrors CR12ResPrec, but it reads and writes its own column.
        ''' Copying code between these blocks is safe only if each column reference is changed in
        ''' all four places.
        ''' </summary>
        Public Overloads Property CR13ResPrec() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR13ResPrecColumn), dt740_030.CR13ResPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR13ResPrecColumn), value, dt740_030.CR13ResPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative passes straight through; no check or default is applied here before
        ''' GetFieldlong sees it.
        ''' </summary>
        Public Overloads ReadOnly Property CR13ResPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR13ResPrecColumn), dt740_030.CR13ResPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The CR13DiCuiF24 getter and setter touch the same cell. Assigning 7 and then reading
        ''' without a flag returns whatever GetFieldlong makes of the stored 7 with False.
        ''' </summary>
        Public Overloads Property CR13DiCuiF24() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR13DiCuiF24Column), dt740_030.CR13DiCuiF24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR13DiCuiF24Column), value, dt740_030.CR13DiCuiF24Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CR13DiCuiF24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR13DiCuiF24Column), dt740_030.CR13DiCuiF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CR14Residuo uses the same get/set pairing. The Overloads keyword is required on both
        ''' declarations because the name is declared more than once in this class.
        ''' </summary>
        Public Overloads Property CR14Residuo() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR14ResiduoColumn), dt740_030.CR14ResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR14ResiduoColumn), value, dt740_030.CR14ResiduoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only overload shares the name but not the Set path. A write always goes through
        ''' the parameterless CR14Residuo.
        ''' </summary>
        Public Overloads ReadOnly Property CR14Residuo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR14ResiduoColumn), dt740_030.CR14ResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CR14IIRata stores a Long through SetField. Null or missing cells are handled, if at all,
        ''' inside GetFieldlong, since nothing here tests the raw value.
        ''' </summary>
        Public Overloads Property CR14IIRata() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR14IIRataColumn), dt740_030.CR14IIRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR14IIRataColumn), value, dt740_030.CR14IIRataColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CR14IIRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR14IIRataColumn), dt740_030.CR14IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CR14RataCredito follows the pattern. Both accessors pass the column's ColumnName so the
        ''' helpers receive a readable name alongside the cell.
        ''' </summary>
        Public Overloads Property CR14RataCredito() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR14RataCreditoColumn), dt740_030.CR14RataCreditoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR14RataCreditoColumn), value, dt740_030.CR14RataCreditoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CR14RataCredito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR14RataCreditoColumn), dt740_030.CR14RataCreditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CR15Residuo keeps the same contract: a parameterless read equals a read with False.
        ''' </summary>
        Public Overloads Property CR15Residuo() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR15ResiduoColumn), dt740_030.CR15ResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR15ResiduoColumn), value, dt740_030.CR15ResiduoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CR15Residuo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR15ResiduoColumn), dt740_030.CR15ResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The CR16DiCui getter reads through the row indexer each time, so it reflects the cell's
        ''' current value rather than one captured earlier.
        ''' </summary>
        Public Overloads Property CR16DiCui() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR16DiCuiColumn), dt740_030.CR16DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR16DiCuiColumn), value, dt740_030.CR16DiCuiColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CR16DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR16DiCuiColumn), dt740_030.CR16DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CR17Credito and CR17DiCui below are independent columns. Writing one does not touch the
        ''' other, since each setter names only its own column.
        ''' </summary>
        Public Overloads Property CR17Credito() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR17CreditoColumn), dt740_030.CR17CreditoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR17CreditoColumn), value, dt740_030.CR17CreditoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CR17Credito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR17CreditoColumn), dt740_030.CR17CreditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CR17DiCui follows the same pattern as the other read/write properties.
        ''' </summary>
        Public Overloads Property CR17DiCui() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR17DiCuiColumn), dt740_030.CR17DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR17DiCuiColumn), value, dt740_030.CR17DiCuiColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CR17DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR17DiCuiColumn), dt740_030.CR17DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CR30Prec follows the usual pair; the flag overload is below.
        ''' </summary>
        Public Overloads Property CR30Prec() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR30PrecColumn), dt740_030.CR30PrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR30PrecColumn), value, dt740_030.CR30PrecColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CR30Prec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR30PrecColumn), dt740_030.CR30PrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CR30DiCui writes only through SetField; the read-only overload below offers no way to
        ''' change the cell.
        ''' </summary>
        Public Overloads Property CR30DiCui() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR30DiCuiColumn), dt740_030.CR30DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR30DiCuiColumn), value, dt740_030.CR30DiCuiColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CR30DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR30DiCuiColumn), dt740_030.CR30DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The CR31 group starts here. Each CR31 property maps to a separate column, so values are
        ''' neither summed nor cross-checked in this class.
        ''' </summary>
        Public Overloads Property CR31Prec() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31PrecColumn), dt740_030.CR31PrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR31PrecColumn), value, dt740_030.CR31PrecColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CR31Prec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31PrecColumn), dt740_030.CR31PrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CR31DiCui reads and writes only its own column, as with the other CR31 properties.
        ''' </summary>
        Public Overloads Property CR31DiCui() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31DiCuiColumn), dt740_030.CR31DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR31DiCuiColumn), value, dt740_030.CR31DiCuiColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CR31DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31DiCuiColumn), dt740_030.CR31DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CR31DiCuiCod10 follows the usual pair; its name is used exactly as the column is named
        ''' in dt740_030.
        ''' </summary>
        Public Overloads Property CR31DiCuiCod10() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31DiCuiCod10Column), dt740_030.CR31DiCuiCod10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR31DiCuiCod10Column), value, dt740_030.CR31DiCuiCod10Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CR31DiCuiCod10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31DiCuiCod10Column), dt740_030.CR31DiCuiCod10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CR31AllSoc follows the pattern with its own column object in both accessors.
        ''' </summary>
        Public Overloads Property CR31AllSoc() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31AllSocColumn), dt740_030.CR31AllSocColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR31AllSocColumn), value, dt740_030.CR31AllSocColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CR31AllSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31AllSocColumn), dt740_030.CR31AllSocColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CR31DiCuiCod14 follows the same pattern as CR31DiCuiCod10, on a different column.
        ''' </summary>
        Public Overloads Property CR31DiCuiCod14() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31DiCuiCod14Column), dt740_030.CR31DiCuiCod14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR31DiCuiCod14Column), value, dt740_030.CR31DiCuiCod14Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CR31DiCuiCod14(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31DiCuiCod14Column), dt740_030.CR31DiCuiCod14Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The CR31Sanificazione getter passes False and the setter delegates to SetField, matching
        ''' every other parameterless property here.
        ''' </summary>
        Public Overloads Property CR31Sanificazione() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31SanificazioneColumn), dt740_030.CR31SanificazioneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR31SanificazioneColumn), value, dt740_030.CR31SanificazioneColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CR31Sanificazione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31SanificazioneColumn), dt740_030.CR31SanificazioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CR31Depuratori follows the pattern; the flag overload is below.
        ''' </summary>
        Public Overloads Property CR31Depuratori() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31DepuratoriColumn), dt740_030.CR31DepuratoriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR31DepuratoriColumn), value, dt740_030.CR31DepuratoriColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CR31Depuratori(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31DepuratoriColumn), dt740_030.CR31DepuratoriColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CR31BonificaRes mirrors the other CR31 properties, reading and writing its own column.
        ''' </summary>
        Public Overloads Property CR31BonificaRes() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31BonificaResColumn), dt740_030.CR31BonificaResColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR31BonificaResColumn), value, dt740_030.CR31BonificaResColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CR31BonificaRes(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31BonificaResColumn), dt740_030.CR31BonificaResColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CR31AttFisAdat is the last read/write pair in this class. New columns added after it
        ''' should keep both the parameterless and the flag overloads so callers get the same
        ''' choices.
        ''' </summary>
        Public Overloads Property CR31AttFisAdat() As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31AttFisAdatColumn), dt740_030.CR31AttFisAdatColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_030.CR31AttFisAdatColumn), value, dt740_030.CR31AttFisAdatColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flag overload for CR31AttFisAdat, forwarding bolNegative unchanged like the
        ''' other read-only properties.
        ''' </summary>
        Public Overloads ReadOnly Property CR31AttFisAdat(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_030.CR31AttFisAdatColumn), dt740_030.CR31AttFisAdatColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class


End Class
