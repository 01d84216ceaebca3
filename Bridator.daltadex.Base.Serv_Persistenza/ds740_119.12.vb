' Extends the typed row class of ds740_119 with typed accessors that each read or write one column
' of the row, finding the column through the column objects exposed by dt740_119. Reads go through
' the DataRowBase helpers GetFieldlong, GetFieldString and GetFieldShort, and writes go through
' SetField, so any conversion or null handling happens in those helpers and not here. Every Long
' column except S36Utilizzato comes as a pair: a read/write property whose getter passes False as
' bolNegative, and a read-only overload that lets the caller choose that flag. The row itself is
' the only shared state, and no accessor depends on another having been called first. Option
' Strict Off allows implicit narrowing conversions and late binding throughout the file, so
' argument types need not match the helpers' parameters exactly.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_119
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_119Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Only the flagged read-only form of S36Utilizzato is declared in this file, so here this
        ''' column can be read but not assigned, and every read must supply bolNegative.
        ''' </summary>
        Public ReadOnly Property S36Utilizzato(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) is the DataRow indexer keyed by the column object and returns the
                ' stored value for the row's default version as Object. The column name is passed
                ' alongside it, and bolNegative is forwarded unchanged, so GetFieldlong alone
                ' decides the resulting Long.
                Return Me.GetFieldlong(Me(Me.dt740_119.S36UtilizzatoColumn), Me.dt740_119.S36UtilizzatoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VB lets a property be overloaded by its parameter list, so S36Ceduto with no argument
        ''' binds to this read/write form and S36Ceduto(x) binds to the read-only one below.
        ''' </summary>
        Public Property S36Ceduto() As Long
            Get
                ' Passing False here makes this getter equivalent to the overload called with
                ' False: S36Ceduto and S36Ceduto(False) issue the same GetFieldlong call on the
                ' same column and return the same value.
                Return Me.GetFieldlong(Me(Me.dt740_119.S36CedutoColumn), Me.dt740_119.S36CedutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The first argument is the row indexer expression for the column itself; if
                ' SetField declares that parameter ByRef, VB copies the parameter's final value
                ' back into the column when the call returns.
                Me.SetField(Me(Me.dt740_119.S36CedutoColumn), Value, Me.dt740_119.S36CedutoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A parameterised property here has only a Get, so values for this column are written
        ''' through the parameterless S36Ceduto above.
        ''' </summary>
        Public ReadOnly Property S36Ceduto(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the same column as the getter above; only the bolNegative argument
                ' differs, so whatever True changes is decided inside GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt740_119.S36CedutoColumn), Me.dt740_119.S36CedutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pairing as S36Ceduto: both forms share one column, so a value assigned here is what
        ''' both getters read back, differing only by the flag's treatment in GetFieldlong.
        ''' </summary>
        Public Property S36Rimborso() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S36RimborsoColumn), Me.dt740_119.S36RimborsoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_119.S36RimborsoColumn), Value, Me.dt740_119.S36RimborsoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S36Rimborso(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S36RimborsoColumn), Me.dt740_119.S36RimborsoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Assigning this column leaves the other S36 columns untouched; nothing in this class
        ''' keeps them consistent with one another.
        ''' </summary>
        Public Property S36Trasferito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S36TrasferitoColumn), Me.dt740_119.S36TrasferitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_119.S36TrasferitoColumn), Value, Me.dt740_119.S36TrasferitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S36Trasferito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S36TrasferitoColumn), Me.dt740_119.S36TrasferitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The value is stored as given; no accessor here derives it from the other S36 columns, so
        ''' any relationship among them must be kept by the code that fills the row.
        ''' </summary>
        Public Property S36Residuo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S36ResiduoColumn), Me.dt740_119.S36ResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_119.S36ResiduoColumn), Value, Me.dt740_119.S36ResiduoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S36Residuo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S36ResiduoColumn), Me.dt740_119.S36ResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same read/write plus flagged read-only pattern as the other S36 columns, on
        ''' its own column.
        ''' </summary>
        Public Property S36Riversato() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S36RiversatoColumn), Me.dt740_119.S36RiversatoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_119.S36RiversatoColumn), Value, Me.dt740_119.S36RiversatoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S36Riversato(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S36RiversatoColumn), Me.dt740_119.S36RiversatoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns are read through GetFieldString, which takes no bolNegative flag, so they
        ''' have a single read/write property and no overload.
        ''' </summary>
        Public Property S147Comunicazione() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_119.S147ComunicazioneColumn), Me.dt740_119.S147ComunicazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_119.S147ComunicazioneColumn), Value, Me.dt740_119.S147ComunicazioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same single-property shape as S147Comunicazione, reading and writing its own column.
        ''' </summary>
        Public Property S147IdRuling() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_119.S147IdRulingColumn), Me.dt740_119.S147IdRulingColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_119.S147IdRulingColumn), Value, Me.dt740_119.S147IdRulingColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair again: the parameterless getter is fixed to bolNegative = False, and
        ''' S347ICasaUnder36(True) is the only way to read this column with the flag set.
        ''' </summary>
        Public Property S347ICasaUnder36() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S347ICasaUnder36Column), Me.dt740_119.S347ICasaUnder36Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_119.S347ICasaUnder36Column), Value, Me.dt740_119.S347ICasaUnder36Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S347ICasaUnder36(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S347ICasaUnder36Column), Me.dt740_119.S347ICasaUnder36Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Independent of the neighbouring S347 columns; a setter call changes only this column.
        ''' </summary>
        Public Property S347Sanif() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S347SanifColumn), Me.dt740_119.S347SanifColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_119.S347SanifColumn), Value, Me.dt740_119.S347SanifColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S347Sanif(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S347SanifColumn), Me.dt740_119.S347SanifColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S347Depuratori() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S347DepuratoriColumn), Me.dt740_119.S347DepuratoriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_119.S347DepuratoriColumn), Value, Me.dt740_119.S347DepuratoriColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S347Depuratori(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S347DepuratoriColumn), Me.dt740_119.S347DepuratoriColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S347DedErogLib19() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S347DedErogLib19Column), Me.dt740_119.S347DedErogLib19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_119.S347DedErogLib19Column), Value, Me.dt740_119.S347DedErogLib19Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S347DedErogLib19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S347DedErogLib19Column), Me.dt740_119.S347DedErogLib19Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The only Short column in this file: it is read through GetFieldShort with no flag and no
        ''' overload, and its setter hands the Short to the same SetField used for every other type.
        ''' </summary>
        Public Property S401Obbiettivo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_119.S401ObbiettivoColumn), Me.dt740_119.S401ObbiettivoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_119.S401ObbiettivoColumn), Value, Me.dt740_119.S401ObbiettivoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column with the same single read/write shape as the S147 properties.
        ''' </summary>
        Public Property S402AssImprUnica() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_119.S402AssImprUnicaColumn), Me.dt740_119.S402AssImprUnicaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_119.S402AssImprUnicaColumn), Value, Me.dt740_119.S402AssImprUnicaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each of the three S493 columns has its own pair of accessors and its own column object;
        ''' assigning S493ZES_Reddito or S493ZES_ReddAttr does not change S493ZES_Totale, which is
        ''' stored and read like any other column.
        ''' </summary>
        Public Property S493ZES_Reddito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S493ZES_RedditoColumn), Me.dt740_119.S493ZES_RedditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_119.S493ZES_RedditoColumn), Value, Me.dt740_119.S493ZES_RedditoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S493ZES_Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S493ZES_RedditoColumn), Me.dt740_119.S493ZES_RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S493ZES_ReddAttr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S493ZES_ReddAttrColumn), Me.dt740_119.S493ZES_ReddAttrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_119.S493ZES_ReddAttrColumn), Value, Me.dt740_119.S493ZES_ReddAttrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S493ZES_ReddAttr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S493ZES_ReddAttrColumn), Me.dt740_119.S493ZES_ReddAttrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read and written directly, like every column here; no computation combines the other
        ''' S493 values into it.
        ''' </summary>
        Public Property S493ZES_Totale() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S493ZES_TotaleColumn), Me.dt740_119.S493ZES_TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_119.S493ZES_TotaleColumn), Value, Me.dt740_119.S493ZES_TotaleColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S493ZES_Totale(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S493ZES_TotaleColumn), Me.dt740_119.S493ZES_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S530 Long columns each follow the paired pattern and are mutually independent, so
        ''' setting one never recalculates another.
        ''' </summary>
        Public Property S530Beni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S530BeniColumn), Me.dt740_119.S530BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_119.S530BeniColumn), Value, Me.dt740_119.S530BeniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S530Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S530BeniColumn), Me.dt740_119.S530BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S530Personale() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S530PersonaleColumn), Me.dt740_119.S530PersonaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_119.S530PersonaleColumn), Value, Me.dt740_119.S530PersonaleColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S530Personale(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S530PersonaleColumn), Me.dt740_119.S530PersonaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S530Ammortamenti() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S530AmmortamentiColumn), Me.dt740_119.S530AmmortamentiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_119.S530AmmortamentiColumn), Value, Me.dt740_119.S530AmmortamentiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S530Ammortamenti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S530AmmortamentiColumn), Me.dt740_119.S530AmmortamentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S530AltriCosti() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S530AltriCostiColumn), Me.dt740_119.S530AltriCostiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_119.S530AltriCostiColumn), Value, Me.dt740_119.S530AltriCostiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S530AltriCosti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S530AltriCostiColumn), Me.dt740_119.S530AltriCostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the other S530 Long columns, the parameterless getter passes False, so
        ''' S530CostiExtra equals S530CostiExtra(False).
        ''' </summary>
        Public Property S530CostiExtra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S530CostiExtraColumn), Me.dt740_119.S530CostiExtraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_119.S530CostiExtraColumn), Value, Me.dt740_119.S530CostiExtraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S530CostiExtra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S530CostiExtraColumn), Me.dt740_119.S530CostiExtraColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A String column placed among the S530 Long columns; it uses GetFieldString and therefore
        ''' has no bolNegative overload.
        ''' </summary>
        Public Property S530CodFisForn() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_119.S530CodFisFornColumn), Me.dt740_119.S530CodFisFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_119.S530CodFisFornColumn), Value, Me.dt740_119.S530CodFisFornColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Also a String column, with a single read/write property and no flag.
        ''' </summary>
        Public Property S530Comma10b() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_119.S530Comma10bColumn), Me.dt740_119.S530Comma10bColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_119.S530Comma10bColumn), Value, Me.dt740_119.S530Comma10bColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads S531BeniColumn, not S530BeniColumn, so despite the similar name this value is
        ''' independent of S530Beni.
        ''' </summary>
        Public Property S531Beni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S531BeniColumn), Me.dt740_119.S531BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_119.S531BeniColumn), Value, Me.dt740_119.S531BeniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged overload for S531Beni; like every such overload in the file it has only a
        ''' Get, and writes go through the parameterless S531Beni above.
        ''' </summary>
        Public ReadOnly Property S531Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_119.S531BeniColumn), Me.dt740_119.S531BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class


End Class
