' Extends the typed row of ds740_054 with strongly typed accessors over columns of the dt740_054
' table. Most named fields come as a pair: a read-write property with no arguments, and a
' read-only overload that takes a Boolean flag. Every getter reads the cell through the row's
' column indexer and hands that raw object, plus the column's name, to GetFieldlong, or to
' GetFieldDec for the one Decimal field. Every setter hands the value and the column name to
' SetField. The row holds no state of its own, so all reads and writes go to the underlying
' DataRow cells.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_054
    Inherits DataSetBase

    Partial Public Class _740_054Row
        Inherits DataRowBase

        ''' <summary>
        ''' Only the flagged read-only form of TotCod1Perdite appears here. The flag goes straight
        ''' through to GetFieldlong, so the caller decides it per read, and the same cell can be
        ''' read under either setting without changing the row.
        ''' </summary>
        Public Overloads ReadOnly Property TotCod1Perdite(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object and its name both come from TotCod1PerditeColumn, so the cell
                ' and the name given to the helper cannot disagree.
                Return GetFieldlong(Me(dt740_054.TotCod1PerditeColumn), dt740_054.TotCod1PerditeColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' VB picks between the two TotPerParCPB properties by their parameter lists.
        ''' row.TotPerParCPB binds to this read-write one, while row.TotPerParCPB(True) binds to the
        ''' read-only overload below.
        ''' </summary>
        Public Overloads Property TotPerParCPB() As Long
            Get
                ' The parameterless getters always pass False as the flag. Whatever GetFieldlong
                ' does for a True flag never happens through this form.
                Return GetFieldlong(Me(dt740_054.TotPerParCPBColumn), dt740_054.TotPerParCPBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go through SetField rather than assigning Me(column) directly. Any
                ' handling SetField applies therefore runs on every assignment made through these
                ' properties.
                SetField(Me(dt740_054.TotPerParCPBColumn), Value, dt740_054.TotPerParCPBColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For example, TotPerParCPB and TotPerParCPB(False) make identical calls to GetFieldlong
        ''' and so return the same value; only TotPerParCPB(True) can return something different.
        ''' </summary>
        Public Overloads ReadOnly Property TotPerParCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotPerParCPBColumn), dt740_054.TotPerParCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The same read-write/read-only pairing repeats for each field down to the end of the
        ''' class, always built on a column property of dt740_054 named after the field with a
        ''' Column suffix.
        ''' </summary>
        Public Overloads Property ProfessTotale() As Long
            Get
                Return GetFieldlong(Me(dt740_054.ProfessTotaleColumn), dt740_054.ProfessTotaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long is passed on as given. This property does no range check, rounding or
                ' sign change of its own before SetField.
                SetField(Me(dt740_054.ProfessTotaleColumn), Value, dt740_054.ProfessTotaleColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ProfessTotale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.ProfessTotaleColumn), dt740_054.ProfessTotaleColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotRedProfCPB, TotPerProfCPB and TotPerParCPB each address their own column, so setting
        ''' one leaves the others as they were.
        ''' </summary>
        Public Overloads Property TotRedProfCPB() As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotRedProfCPBColumn), dt740_054.TotRedProfCPBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.TotRedProfCPBColumn), Value, dt740_054.TotRedProfCPBColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A read-only overload has no setter, so an assignment such as row.TotRedProfCPB(True) = 5
        ''' does not compile; writes must use the parameterless property.
        ''' </summary>
        Public Overloads ReadOnly Property TotRedProfCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotRedProfCPBColumn), dt740_054.TotRedProfCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' When adding a field, keep both overloads and pass the same column to the indexer and to
        ''' ColumnName, as every pair here does.
        ''' </summary>
        Public Overloads Property TotPerProfCPB() As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotPerProfCPBColumn), dt740_054.TotPerProfCPBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.TotPerProfCPBColumn), Value, dt740_054.TotPerProfCPBColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotPerProfCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotPerProfCPBColumn), dt740_054.TotPerProfCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Me(column) uses the DataRow indexer that takes a DataColumn, so it reads the current
        ''' version of the cell as an Object and lets the helper convert it.
        ''' </summary>
        Public Overloads Property SocSempTotale() As Long
            Get
                Return GetFieldlong(Me(dt740_054.SocSempTotaleColumn), dt740_054.SocSempTotaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.SocSempTotaleColumn), Value, dt740_054.SocSempTotaleColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SocSempTotale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.SocSempTotaleColumn), dt740_054.SocSempTotaleColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter's result comes only from GetFieldlong over the stored cell. Reading right
        ''' after a set returns whatever GetFieldlong produces from what SetField stored.
        ''' </summary>
        Public Overloads Property TotSocSempCPB() As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotSocSempCPBColumn), dt740_054.TotSocSempCPBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.TotSocSempCPBColumn), Value, dt740_054.TotSocSempCPBColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotSocSempCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotSocSempCPBColumn), dt740_054.TotSocSempCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Short names such as H17_I are used as they stand; the only link to data is H17_IColumn,
        ''' which supplies both the cell and the name.
        ''' </summary>
        Public Overloads Property H17_I() As Long
            Get
                Return GetFieldlong(Me(dt740_054.H17_IColumn), dt740_054.H17_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.H17_IColumn), Value, dt740_054.H17_IColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property H17_I(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.H17_IColumn), dt740_054.H17_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' H18c2_I and H18_I below are separate fields backed by separate columns, H18c2_IColumn
        ''' and H18_IColumn, and neither accessor reads or writes the other's cell.
        ''' </summary>
        Public Overloads Property H18c2_I() As Long
            Get
                Return GetFieldlong(Me(dt740_054.H18c2_IColumn), dt740_054.H18c2_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.H18c2_IColumn), Value, dt740_054.H18c2_IColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property H18c2_I(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.H18c2_IColumn), dt740_054.H18c2_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property H18_I() As Long
            Get
                Return GetFieldlong(Me(dt740_054.H18_IColumn), dt740_054.H18_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.H18_IColumn), Value, dt740_054.H18_IColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property H18_I(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.H18_IColumn), dt740_054.H18_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Like the others, this pair returns Long. A caller that needs another numeric type
        ''' converts the result itself, since the property offers no other type.
        ''' </summary>
        Public Overloads Property H21_I() As Long
            Get
                Return GetFieldlong(Me(dt740_054.H21_IColumn), dt740_054.H21_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.H21_IColumn), Value, dt740_054.H21_IColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property H21_I(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.H21_IColumn), dt740_054.H21_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter and both getters all go through ImpContrEst_IColumn, so redirecting this
        ''' field to another column means changing all three places together.
        ''' </summary>
        Public Overloads Property ImpContrEst_I() As Long
            Get
                Return GetFieldlong(Me(dt740_054.ImpContrEst_IColumn), dt740_054.ImpContrEst_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.ImpContrEst_IColumn), Value, dt740_054.ImpContrEst_IColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpContrEst_I(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.ImpContrEst_IColumn), dt740_054.ImpContrEst_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotSoggIvs, TotSogg10 and TotSoggArtComm are independent columns; nothing in these
        ''' accessors keeps any sum or relation among them.
        ''' </summary>
        Public Overloads Property TotSoggIvs() As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotSoggIvsColumn), dt740_054.TotSoggIvsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.TotSoggIvsColumn), Value, dt740_054.TotSoggIvsColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotSoggIvs(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotSoggIvsColumn), dt740_054.TotSoggIvsColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotSogg10() As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotSogg10Column), dt740_054.TotSogg10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.TotSogg10Column), Value, dt740_054.TotSogg10Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotSogg10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotSogg10Column), dt740_054.TotSogg10Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotSoggArtComm() As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotSoggArtCommColumn), dt740_054.TotSoggArtCommColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.TotSoggArtCommColumn), Value, dt740_054.TotSoggArtCommColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotSoggArtComm(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotSoggArtCommColumn), dt740_054.TotSoggArtCommColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The _ZFU fields follow the same pattern with no extra logic. Their getters differ from
        ''' the others only in the column they pass.
        ''' </summary>
        Public Overloads Property TotReddOrd_I_ZFU() As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotReddOrd_I_ZFUColumn), dt740_054.TotReddOrd_I_ZFUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.TotReddOrd_I_ZFUColumn), Value, dt740_054.TotReddOrd_I_ZFUColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotReddOrd_I_ZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotReddOrd_I_ZFUColumn), dt740_054.TotReddOrd_I_ZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotPerdOrdIll_I_ZFU and TotPerdOrd_I_ZFU differ by one part of the name but point to
        ''' different columns, so choose the right one when reading or writing.
        ''' </summary>
        Public Overloads Property TotPerdOrdIll_I_ZFU() As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotPerdOrdIll_I_ZFUColumn), dt740_054.TotPerdOrdIll_I_ZFUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.TotPerdOrdIll_I_ZFUColumn), Value, dt740_054.TotPerdOrdIll_I_ZFUColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotPerdOrdIll_I_ZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotPerdOrdIll_I_ZFUColumn), dt740_054.TotPerdOrdIll_I_ZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotPerdOrd_I_ZFU() As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotPerdOrd_I_ZFUColumn), dt740_054.TotPerdOrd_I_ZFUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.TotPerdOrd_I_ZFUColumn), Value, dt740_054.TotPerdOrd_I_ZFUColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotPerdOrd_I_ZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotPerdOrd_I_ZFUColumn), dt740_054.TotPerdOrd_I_ZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotPartArtProfZFU() As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotPartArtProfZFUColumn), dt740_054.TotPartArtProfZFUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.TotPartArtProfZFUColumn), Value, dt740_054.TotPartArtProfZFUColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotPartArtProfZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotPartArtProfZFUColumn), dt740_054.TotPartArtProfZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the only Decimal-typed pair in this class. Both getters call GetFieldDec instead
        ''' of GetFieldlong, and the setter takes a Decimal, so this property does not drop the
        ''' fractional part before SetField.
        ''' </summary>
        Public Overloads Property TotQuoMaggAcc_I_CPB() As Decimal
            Get
                Return GetFieldDec(Me(dt740_054.TotQuoMaggAcc_I_CPBColumn), dt740_054.TotQuoMaggAcc_I_CPBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_054.TotQuoMaggAcc_I_CPBColumn), Value, dt740_054.TotQuoMaggAcc_I_CPBColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Storing this result in a Long converts it with VB's Decimal-to-Long rules, which round
        ''' half to even: 2.5 becomes 2 and 3.5 becomes 4. Keep Decimal variables to preserve the
        ''' fraction.
        ''' </summary>
        Public Overloads ReadOnly Property TotQuoMaggAcc_I_CPB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_054.TotQuoMaggAcc_I_CPBColumn), dt740_054.TotQuoMaggAcc_I_CPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotSogliaCPB_I and TotSogliaCPBc2_I below read and write distinct columns, so setting
        ''' one never changes the value returned by the other.
        ''' </summary>
        Public Overloads Property TotSogliaCPB_I() As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotSogliaCPB_IColumn), dt740_054.TotSogliaCPB_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.TotSogliaCPB_IColumn), Value, dt740_054.TotSogliaCPB_IColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotSogliaCPB_I(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotSogliaCPB_IColumn), dt740_054.TotSogliaCPB_IColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotSogliaCPBc2_I() As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotSogliaCPBc2_IColumn), dt740_054.TotSogliaCPBc2_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_054.TotSogliaCPBc2_IColumn), Value, dt740_054.TotSogliaCPBc2_IColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every flagged getter here, this has no setter. The value is written only through
        ''' the parameterless TotSogliaCPBc2_I, whose getter matches this one called with False.
        ''' </summary>
        Public Overloads ReadOnly Property TotSogliaCPBc2_I(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_054.TotSogliaCPBc2_IColumn), dt740_054.TotSogliaCPBc2_IColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
