' Extends the typed row of the ds740_073 dataset with accessors that read and write single columns
' of the current row through the dt740_073 table's column objects. Each whole-number column gets a
' read/write property that always reads with the flag False, plus a read-only overload of the same
' name that forwards a caller-chosen bolNegative flag to GetFieldlong. The one Decimal column
' follows the same pattern with GetFieldDec and SetField(Of Decimal). The N3 text columns have
' only a plain read/write property through GetFieldString, with no flag. None of these accessors
' keeps its own copy of a value: every get and set goes straight to the row's cell, so reads
' reflect whatever was last stored there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_073
    Inherits DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_073Row
        Inherits DataRowBase

        ''' <summary>
        ''' N2_UtiCreLim appears in this file only in its flagged, read-only form, so code here
        ''' offers no way to assign it, and callers choose bolNegative on every read.
        ''' </summary>
        Public ReadOnly Property N2_UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) fetches the cell by its DataColumn object rather than by name; the
                ' column name travels separately to GetFieldlong along with the flag.
                Return GetFieldlong(Me(dt740_073.N2_UtiCreLimColumn), dt740_073.N2_UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless property and the bolNegative overload below share one name, and VB
        ''' chooses between them by argument count. For example, row.N2_EccImp reads exactly as
        ''' row.N2_EccImp(False) does, while row.N2_EccImp(True) binds to the read-only overload.
        ''' </summary>
        Public Property N2_EccImp() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_EccImpColumn), dt740_073.N2_EccImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter hands SetField the cell's present value, the new value and the column
                ' name, in that order. The Of Long type argument keeps writes in the same type the
                ' getter returns.
                Me.SetField(Of Long)(Me(dt740_073.N2_EccImpColumn), value, dt740_073.N2_EccImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only this overload lets a caller pick the flag; the read/write form above has False
        ''' fixed.
        ''' </summary>
        Public ReadOnly Property N2_EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_EccImpColumn), dt740_073.N2_EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern as N2_EccImp. Keep both names identical, so that both call styles keep
        ''' resolving to this column.
        ''' </summary>
        Public Property N2_AccVers() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_AccVersColumn), dt740_073.N2_AccVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_073.N2_AccVersColumn), value, dt740_073.N2_AccVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same cell as the property above; only the flag passed to GetFieldlong differs.
        ''' </summary>
        Public ReadOnly Property N2_AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_AccVersColumn), dt740_073.N2_AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every getter and setter in this pair refers to N2_QuoImp_IresColumn. When copying the
        ''' pattern for a new column, all four references must change together, or reads and writes
        ''' will hit different cells.
        ''' </summary>
        Public Property N2_QuoImp_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_QuoImp_IresColumn), dt740_073.N2_QuoImp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_073.N2_QuoImp_IresColumn), value, dt740_073.N2_QuoImp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_QuoImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_QuoImp_IresColumn), dt740_073.N2_QuoImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write access with the flag fixed to False; use the overload below for a
        ''' caller-chosen flag.
        ''' </summary>
        Public Property N2_QuoMin() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_QuoMinColumn), dt740_073.N2_QuoMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_073.N2_QuoMinColumn), value, dt740_073.N2_QuoMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_QuoMin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_QuoMinColumn), dt740_073.N2_QuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same column-object and column-name pairing as the other N2 properties, here for
        ''' N2_QuoMin_IresColumn.
        ''' </summary>
        Public Property N2_QuoMin_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_QuoMin_IresColumn), dt740_073.N2_QuoMin_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_073.N2_QuoMin_IresColumn), value, dt740_073.N2_QuoMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_QuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_QuoMin_IresColumn), dt740_073.N2_QuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Getter and setter both resolve the cell through dt740_073.N2_DiCuiNoUtiColumn, so a
        ''' change to that column object affects both directions at once.
        ''' </summary>
        Public Property N2_DiCuiNoUti() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_DiCuiNoUtiColumn), dt740_073.N2_DiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_073.N2_DiCuiNoUtiColumn), value, dt740_073.N2_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_DiCuiNoUtiColumn), dt740_073.N2_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the read/write plus flagged read-only pattern; the setter takes no flag, so
        ''' bolNegative affects reads only.
        ''' </summary>
        Public Property N2_ACE() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_ACEColumn), dt740_073.N2_ACEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_073.N2_ACEColumn), value, dt740_073.N2_ACEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_ACEColumn), dt740_073.N2_ACEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long accessor pair, bound to N2_ImpContrEstColumn.
        ''' </summary>
        Public Property N2_ImpContrEst() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_ImpContrEstColumn), dt740_073.N2_ImpContrEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_073.N2_ImpContrEstColumn), value, dt740_073.N2_ImpContrEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_ImpContrEstColumn), dt740_073.N2_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The CPB group of properties starts here and uses the same Long pattern, except for
        ''' N2_QuoMaggAccCPB further down, which is Decimal.
        ''' </summary>
        Public Property N2_QuoRedImpSostCPB() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_QuoRedImpSostCPBColumn), dt740_073.N2_QuoRedImpSostCPBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_073.N2_QuoRedImpSostCPBColumn), value, dt740_073.N2_QuoRedImpSostCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_QuoRedImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_QuoRedImpSostCPBColumn), dt740_073.N2_QuoRedImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reading with no argument is the same as passing False to the overload below.
        ''' </summary>
        Public Property N2_QuoImpSostCPB() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_QuoImpSostCPBColumn), dt740_073.N2_QuoImpSostCPBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_073.N2_QuoImpSostCPBColumn), value, dt740_073.N2_QuoImpSostCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_QuoImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_QuoImpSostCPBColumn), dt740_073.N2_QuoImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter writes through SetField(Of Long); the getter reads through GetFieldlong with
        ''' False.
        ''' </summary>
        Public Property N2_QuoRedEffettCPB() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_QuoRedEffettCPBColumn), dt740_073.N2_QuoRedEffettCPBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_073.N2_QuoRedEffettCPBColumn), value, dt740_073.N2_QuoRedEffettCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_QuoRedEffettCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_QuoRedEffettCPBColumn), dt740_073.N2_QuoRedEffettCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pair, bound to N2_QuoSogliaCPBColumn.
        ''' </summary>
        Public Property N2_QuoSogliaCPB() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_QuoSogliaCPBColumn), dt740_073.N2_QuoSogliaCPBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_073.N2_QuoSogliaCPBColumn), value, dt740_073.N2_QuoSogliaCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_QuoSogliaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_QuoSogliaCPBColumn), dt740_073.N2_QuoSogliaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the only Decimal column among the N2 properties. Reads go through GetFieldDec
        ''' instead of GetFieldlong, and writes use SetField(Of Decimal), so fractional values keep
        ''' their digits instead of being typed as Long.
        ''' </summary>
        Public Property N2_QuoMaggAccCPB() As Decimal
            Get
                Return GetFieldDec(Me(dt740_073.N2_QuoMaggAccCPBColumn), dt740_073.N2_QuoMaggAccCPBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_073.N2_QuoMaggAccCPBColumn), value, dt740_073.N2_QuoMaggAccCPBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal counterpart of the flagged overloads: bolNegative is forwarded unchanged to
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property N2_QuoMaggAccCPB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_073.N2_QuoMaggAccCPBColumn), dt740_073.N2_QuoMaggAccCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Back to the Long pattern for the last N2 column; note that the name ends in _Ires after
        ''' CPB, unlike N2_QuoImp_Ires.
        ''' </summary>
        Public Property N2_RedEffettCPB_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_RedEffettCPB_IresColumn), dt740_073.N2_RedEffettCPB_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_073.N2_RedEffettCPB_IresColumn), value, dt740_073.N2_RedEffettCPB_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read-only overload for N2_RedEffettCPB_Ires, with the flag passed through
        ''' unchanged.
        ''' </summary>
        Public ReadOnly Property N2_RedEffettCPB_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_RedEffettCPB_IresColumn), dt740_073.N2_RedEffettCPB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The N3 properties are String-typed and have no bolNegative overload, so each column has
        ''' exactly one accessor here.
        ''' </summary>
        Public Property N3_CodAna() As String
            Get
                ' GetFieldString receives only the cell value and the column name; unlike the
                ' numeric readers, it takes no flag.
                Return GetFieldString(Me(dt740_073.N3_CodAnaColumn), dt740_073.N3_CodAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_073.N3_CodAnaColumn), value, dt740_073.N3_CodAnaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Kept as String, so no date parsing or format check happens in this accessor; whatever
        ''' text is set is what SetField receives.
        ''' </summary>
        Public Property N3_DatVarAna() As String
            Get
                Return GetFieldString(Me(dt740_073.N3_DatVarAnaColumn), dt740_073.N3_DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_073.N3_DatVarAnaColumn), value, dt740_073.N3_DatVarAnaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Also plain String, with no parsing; it is stored and read back through the same column
        ''' object as text.
        ''' </summary>
        Public Property N3_OraVarAna() As String
            Get
                Return GetFieldString(Me(dt740_073.N3_OraVarAnaColumn), dt740_073.N3_OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_073.N3_OraVarAnaColumn), value, dt740_073.N3_OraVarAnaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same String accessor shape as N3_DatVarAna, bound to N3_DatVarCarColumn.
        ''' </summary>
        Public Property N3_DatVarCar() As String
            Get
                Return GetFieldString(Me(dt740_073.N3_DatVarCarColumn), dt740_073.N3_DatVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_073.N3_DatVarCarColumn), value, dt740_073.N3_DatVarCarColumn.ColumnName)
            End Set
        End Property

        Public Property N3_OraVarCar() As String
            Get
                Return GetFieldString(Me(dt740_073.N3_OraVarCarColumn), dt740_073.N3_OraVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_073.N3_OraVarCarColumn), value, dt740_073.N3_OraVarCarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No length or format validation happens here; the value goes to SetField(Of String) as
        ''' given.
        ''' </summary>
        Public Property N3_CodFis() As String
            Get
                Return GetFieldString(Me(dt740_073.N3_CodFisColumn), dt740_073.N3_CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_073.N3_CodFisColumn), value, dt740_073.N3_CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String accessor pair for N3_CognomeColumn, with getter and setter sharing the column
        ''' object.
        ''' </summary>
        Public Property N3_Cognome() As String
            Get
                Return GetFieldString(Me(dt740_073.N3_CognomeColumn), dt740_073.N3_CognomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_073.N3_CognomeColumn), value, dt740_073.N3_CognomeColumn.ColumnName)
            End Set
        End Property

        Public Property N3_Nome() As String
            Get
                Return GetFieldString(Me(dt740_073.N3_NomeColumn), dt740_073.N3_NomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_073.N3_NomeColumn), value, dt740_073.N3_NomeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as String, so leading zeros or symbols in the value are not altered by numeric
        ''' conversion in this accessor.
        ''' </summary>
        Public Property N3_Telefono() As String
            Get
                Return GetFieldString(Me(dt740_073.N3_TelefonoColumn), dt740_073.N3_TelefonoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_073.N3_TelefonoColumn), value, dt740_073.N3_TelefonoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same String pattern, for N3_CodComNColumn.
        ''' </summary>
        Public Property N3_CodComN() As String
            Get
                Return GetFieldString(Me(dt740_073.N3_CodComNColumn), dt740_073.N3_CodComNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_073.N3_CodComNColumn), value, dt740_073.N3_CodComNColumn.ColumnName)
            End Set
        End Property

        Public Property N3_ComNas() As String
            Get
                Return GetFieldString(Me(dt740_073.N3_ComNasColumn), dt740_073.N3_ComNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_073.N3_ComNasColumn), value, dt740_073.N3_ComNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last accessor in the row class; it uses the same GetFieldString and SetField(Of String)
        ''' pairing as the other N3 columns.
        ''' </summary>
        Public Property N3_ProNas() As String
            Get
                Return GetFieldString(Me(dt740_073.N3_ProNasColumn), dt740_073.N3_ProNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_073.N3_ProNasColumn), value, dt740_073.N3_ProNasColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
