' Exposes the columns of the 740_058 table as typed properties on its row class, so callers read
' and write cells without indexing by column or converting values themselves. Each getter fetches
' the row's current cell through the column object on dt740_058. It hands that cell and the
' column's name to a base-class reader picked by the property's type: string, short, decimal or
' long. Each setter passes the new value, the same cell and the column name to the base SetField,
' which keeps conversion and storage in the base row type. Only the Calc_LM setter checks its
' input before storing.
Partial Public Class ds740_058
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_058Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every String property in this class follows this shape: the column object is looked up
        ''' on dt740_058 once to index the row and once for its name, and both go to the base class.
        ''' </summary>
        Public Property FLAG As String
            Get
                ' The base reader gets the raw cell from Me(column) plus the column name, and no
                ' conversion or empty-cell handling happens here. Any change to how a blank or
                ' missing text value comes back therefore belongs in GetFieldString, not in this
                ' property.
                Return MyBase.GetFieldString(Me(Me.dt740_058.FLAGColumn), Me.dt740_058.FLAGColumn.ColumnName)
            End Get
            Set
                ' The value is not checked here, so any string, Nothing included, reaches SetField
                ' unchanged.
                MyBase.SetField(Me(Me.dt740_058.FLAGColumn), value, Me.dt740_058.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_058.DatVarColumn), Me.dt740_058.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.DatVarColumn), value, Me.dt740_058.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_058.OraVarColumn), Me.dt740_058.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.OraVarColumn), value, Me.dt740_058.OraVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' FLAG and FlagEdit are separate columns, and writing one leaves the other as it was.
        ''' </summary>
        Public Property FlagEdit As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_058.FlagEditColumn), Me.dt740_058.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.FlagEditColumn), value, Me.dt740_058.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only this row's own cell is read or written. No other row is looked up from this value.
        ''' </summary>
        Public Property ChiavePadre As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_058.ChiavePadreColumn), Me.dt740_058.ChiavePadreColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.ChiavePadreColumn), value, Me.dt740_058.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_058.ChiaveCustomColumn), Me.dt740_058.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.ChiaveCustomColumn), value, Me.dt740_058.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ForzaQuadro accepts any string, unlike Calc_LM below, whose setter restricts the value.
        ''' </summary>
        Public Property ForzaQuadro As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_058.ForzaQuadroColumn), Me.dt740_058.ForzaQuadroColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.ForzaQuadroColumn), value, Me.dt740_058.ForzaQuadroColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short column whose setter is the only one in this class that validates before storing.
        ''' </summary>
        Public Property Calc_LM As Short
            Get
                ' Read through GetFieldShort, the same reader NumMod uses. The getter applies no
                ' restriction, so whatever the cell already holds is returned.
                Return MyBase.GetFieldShort(Me(Me.dt740_058.Calc_LMColumn), Me.dt740_058.Calc_LMColumn.ColumnName)
            End Get
            Set
                'controllo che il dato scritto corrisponda ad uno di quelli contenuti nel combo associato alla colonna
                If Not ("0|1".Contains(value.ToString())) Then
                    ' The test is a substring search in the text "0|1", so for a Short only 0 and
                    ' 1 pass. For example, 2 gives "2", which is absent, -1 gives "-1", also
                    ' absent, and 10 gives "10", absent as well. A rejected value shows a message
                    ' box and leaves the stored cell untouched. The setter then returns normally
                    ' without raising an exception.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_LM della tabella 740_058", value.ToString()))
                Else
                    ' Reached only for 0 or 1, so writes made through this property keep the
                    ' column to those two values. Writes that go straight to the cell do not pass
                    ' through this check.
                    MyBase.SetField(Me(Me.dt740_058.Calc_LMColumn), value, Me.dt740_058.Calc_LMColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Impresa, Autonomo, ImpFamBar and BarCon are plain text columns. Like FLAG, they store
        ''' any string with no allowed-value check.
        ''' </summary>
        Public Property Impresa As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_058.ImpresaColumn), Me.dt740_058.ImpresaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.ImpresaColumn), value, Me.dt740_058.ImpresaColumn.ColumnName)
            End Set
        End Property
        Public Property Autonomo As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_058.AutonomoColumn), Me.dt740_058.AutonomoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.AutonomoColumn), value, Me.dt740_058.AutonomoColumn.ColumnName)
            End Set
        End Property
        Public Property ImpFamBar As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_058.ImpFamBarColumn), Me.dt740_058.ImpFamBarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.ImpFamBarColumn), value, Me.dt740_058.ImpFamBarColumn.ColumnName)
            End Set
        End Property
        Public Property BarCon As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_058.BarConColumn), Me.dt740_058.BarConColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.BarConColumn), value, Me.dt740_058.BarConColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Decimal column. The plain getter always passes False as the flag to GetFieldDec, and the
        ''' read-only overload below lets callers choose.
        ''' </summary>
        Public Property PerPart As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_058.PerPartColumn), Me.dt740_058.PerPartColumn.ColumnName, False)
            End Get
            Set
                ' Writes exist only on this parameterless form, because the flagged overload is
                ' read-only.
                MyBase.SetField(Me(Me.dt740_058.PerPartColumn), value, Me.dt740_058.PerPartColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads the same cell and column as PerPart, and only the flag passed to GetFieldDec
        ''' differs. So PerPart and PerPart(False) return the same value, and any effect of True is
        ''' decided entirely in the base class.
        ''' </summary>
        Public ReadOnly Property PerPart(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_058.PerPartColumn), Me.dt740_058.PerPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column read with GetFieldShort. Unlike Calc_LM, its setter accepts any Short
        ''' value.
        ''' </summary>
        Public Property NumMod As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_058.NumModColumn), Me.dt740_058.NumModColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.NumModColumn), value, Me.dt740_058.NumModColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' LM1 is stored as String, while LM2 to LM9c2 are Long. LM1 is therefore read with
        ''' GetFieldString and has no bolNegative overload.
        ''' </summary>
        Public Property LM1 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_058.LM1Column), Me.dt740_058.LM1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.LM1Column), value, Me.dt740_058.LM1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long column read through GetFieldlong with the flag fixed at False. LM3 through LM9c1
        ''' repeat the same pair: a read-write property plus a read-only overload taking
        ''' bolNegative.
        ''' </summary>
        Public Property LM2 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM2Column), Me.dt740_058.LM2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.LM2Column), value, Me.dt740_058.LM2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' LM2(False) equals LM2, and LM2(True) differs only in the flag given to GetFieldlong.
        ''' What changes between the two results is settled in the base class, not here.
        ''' </summary>
        Public ReadOnly Property LM2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM2Column), Me.dt740_058.LM2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM3 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM3Column), Me.dt740_058.LM3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.LM3Column), value, Me.dt740_058.LM3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM3Column), Me.dt740_058.LM3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM4 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM4Column), Me.dt740_058.LM4Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.LM4Column), value, Me.dt740_058.LM4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM4Column), Me.dt740_058.LM4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' LM5_L208, LM5_Comma8, LM5_Comma9 and LM5_Comma10 are columns separate from LM5. No
        ''' property here derives LM5 from them or the reverse, so keeping their values consistent
        ''' is up to whoever sets them.
        ''' </summary>
        Public Property LM5_L208 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM5_L208Column), Me.dt740_058.LM5_L208Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.LM5_L208Column), value, Me.dt740_058.LM5_L208Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM5_L208(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM5_L208Column), Me.dt740_058.LM5_L208Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM5_Comma8 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM5_Comma8Column), Me.dt740_058.LM5_Comma8Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.LM5_Comma8Column), value, Me.dt740_058.LM5_Comma8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM5_Comma8(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM5_Comma8Column), Me.dt740_058.LM5_Comma8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM5_Comma9 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM5_Comma9Column), Me.dt740_058.LM5_Comma9Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.LM5_Comma9Column), value, Me.dt740_058.LM5_Comma9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM5_Comma9(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM5_Comma9Column), Me.dt740_058.LM5_Comma9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM5_Comma10 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM5_Comma10Column), Me.dt740_058.LM5_Comma10Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.LM5_Comma10Column), value, Me.dt740_058.LM5_Comma10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM5_Comma10(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM5_Comma10Column), Me.dt740_058.LM5_Comma10Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Setting LM5 stores only this column, and the LM5_ columns above keep their own values.
        ''' </summary>
        Public Property LM5 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM5Column), Me.dt740_058.LM5Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.LM5Column), value, Me.dt740_058.LM5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM5Column), Me.dt740_058.LM5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM6 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM6Column), Me.dt740_058.LM6Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.LM6Column), value, Me.dt740_058.LM6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM6Column), Me.dt740_058.LM6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' LM7c1 and LM7c2 are two distinct Long columns, each with its own read-only overload
        ''' taking the flag.
        ''' </summary>
        Public Property LM7c1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM7c1Column), Me.dt740_058.LM7c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.LM7c1Column), value, Me.dt740_058.LM7c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM7c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM7c1Column), Me.dt740_058.LM7c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property LM7c2 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM7c2Column), Me.dt740_058.LM7c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.LM7c2Column), value, Me.dt740_058.LM7c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM7c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM7c2Column), Me.dt740_058.LM7c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern as LM2: the plain getter passes False, and the overload below forwards the
        ''' caller's flag.
        ''' </summary>
        Public Property LM8 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM8Column), Me.dt740_058.LM8Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.LM8Column), value, Me.dt740_058.LM8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM8(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM8Column), Me.dt740_058.LM8Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' LM9c1 and LM9c2 are separate columns. LM9c1 has the flagged read-only overload like the
        ''' LM columns before it.
        ''' </summary>
        Public Property LM9c1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM9c1Column), Me.dt740_058.LM9c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_058.LM9c1Column), value, Me.dt740_058.LM9c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM9c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM9c1Column), Me.dt740_058.LM9c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' LM9c2 has no overload taking bolNegative, so every read through this class passes False
        ''' to GetFieldlong.
        ''' </summary>
        Public Property LM9c2 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM9c2Column), Me.dt740_058.LM9c2Column.ColumnName, False)
            End Get
            Set
                ' Any Long is stored as given, because no range or sign check runs before
                ' SetField.
                MyBase.SetField(Me(Me.dt740_058.LM9c2Column), value, Me.dt740_058.LM9c2Column.ColumnName)
            End Set
        End Property
    End Class
End Class
