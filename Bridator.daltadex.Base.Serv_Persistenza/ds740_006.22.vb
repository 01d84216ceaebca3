' Exposes each column of the 740_006 table as a pair of Long properties on the typed row, built on
' helpers inherited from DataRowBase. The read-write property finds its column through the row's
' dt740_006 reference and reads the cell with Me.Item. It passes that cell and the column name to
' GetFieldlong with a fixed False, or to SetField together with the new value. The ReadOnly
' overload with a Boolean argument forwards that Boolean as the same third argument, so the plain
' getter equals the overload called with False. The properties shown keep no state of their own
' and can be called in any order.
Partial Public Class ds740_006
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Read-write Long view of the Finanz_c2 column. The column object and its ColumnName come
        ''' from the same dt740_006 accessor, so the name handed to the base helpers names the cell
        ''' being read or written.
        ''' </summary>
        Public Property Finanz_c2() As Long
            Get
                ' Reads the raw cell through Me.Item, and GetFieldlong turns it into a Long. The
                ' third argument is fixed at False, so this getter returns the same value as
                ' Finanz_c2(False).
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.Finanz_c2Column), Me.dt740_006.Finanz_c2Column.ColumnName, False)
            End Get
            Set
                ' SetField takes the current cell value first, then the incoming Long, then the
                ' column name. Every setter in this class uses this same three-argument order.
                MyBase.SetField(Me.Item(Me.dt740_006.Finanz_c2Column), value, Me.dt740_006.Finanz_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks this overload by its argument list, for example row.Finanz_c2(True). It is
        ''' ReadOnly, so an assignment must use the form without arguments.
        ''' </summary>
        Public ReadOnly Property Finanz_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Matches the plain getter, except that the caller's bolNegative replaces the
                ' fixed False as the third argument. The base method decides what the flag
                ' changes.
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.Finanz_c2Column), Me.dt740_006.Finanz_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each pair names its column six times: twice in the getter, twice in the setter and twice
        ''' in the overload. When a pair is copied for a new column, all six references must change,
        ''' or a value would be read from one column while another column's name is reported.
        ''' </summary>
        Public Property Anticipi_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.Anticipi_c1Column), Me.dt740_006.Anticipi_c1Column.ColumnName, False)
            End Get
            Set
                ' The new value goes into the column's cell through SetField, not through a direct
                ' Me.Item assignment. Any handling the base class applies on write therefore also
                ' covers this column.
                MyBase.SetField(Me.Item(Me.dt740_006.Anticipi_c1Column), value, Me.dt740_006.Anticipi_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Use this form with True or False when the caller needs to choose the third argument that
        ''' GetFieldlong receives.
        ''' </summary>
        Public ReadOnly Property Anticipi_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.Anticipi_c1Column), Me.dt740_006.Anticipi_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A separate column with its own accessor, Anticipi_c2Column, alongside Anticipi_c1. The
        ''' two properties share no code path beyond the base helpers.
        ''' </summary>
        Public Property Anticipi_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.Anticipi_c2Column), Me.dt740_006.Anticipi_c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.Anticipi_c2Column), value, Me.dt740_006.Anticipi_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same forwarding pattern as the other overloads: only the Boolean differs from the
        ''' read-write getter above.
        ''' </summary>
        Public ReadOnly Property Anticipi_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.Anticipi_c2Column), Me.dt740_006.Anticipi_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Passivita_c1 and Passivita_c2 follow the same layout as the Anticipi pair, each bound
        ''' only to its own column accessor.
        ''' </summary>
        Public Property Passivita_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.Passivita_c1Column), Me.dt740_006.Passivita_c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.Passivita_c1Column), value, Me.dt740_006.Passivita_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only variant that passes bolNegative through unchanged.
        ''' </summary>
        Public ReadOnly Property Passivita_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.Passivita_c1Column), Me.dt740_006.Passivita_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Values are typed Long end to end, so anything stored here is limited to the 64-bit
        ''' signed range.
        ''' </summary>
        Public Property Passivita_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.Passivita_c2Column), Me.dt740_006.Passivita_c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.Passivita_c2Column), value, Me.dt740_006.Passivita_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Passivita_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.Passivita_c2Column), Me.dt740_006.Passivita_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ricavi is read and written straight from its own cell. Nothing in these accessors
        ''' relates it to RicaviDest or AltriRicaviDest.
        ''' </summary>
        Public Property Ricavi() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.RicaviColumn), Me.dt740_006.RicaviColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.RicaviColumn), value, Me.dt740_006.RicaviColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ricavi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.RicaviColumn), Me.dt740_006.RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltriRic has its own column, distinct from AltriRicaviDest further down. Check the
        ''' accessor name when editing either of them.
        ''' </summary>
        Public Property AltriRic() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.AltriRicColumn), Me.dt740_006.AltriRicColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.AltriRicColumn), value, Me.dt740_006.AltriRicColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriRic(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.AltriRicColumn), Me.dt740_006.AltriRicColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarRimanenze is stored as a plain Long like the rest. This getter applies no sign or
        ''' conversion of its own beyond what GetFieldlong does with the fixed False.
        ''' </summary>
        Public Property VarRimanenze() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.VarRimanenzeColumn), Me.dt740_006.VarRimanenzeColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.VarRimanenzeColumn), value, Me.dt740_006.VarRimanenzeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarRimanenze(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.VarRimanenzeColumn), Me.dt740_006.VarRimanenzeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' MateriePrime, CostiDip, SvalAmm and AltriCosti are each stored in their own column.
        ''' Writing one of them does not touch CostiTot in this code.
        ''' </summary>
        Public Property MateriePrime() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.MateriePrimeColumn), Me.dt740_006.MateriePrimeColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.MateriePrimeColumn), value, Me.dt740_006.MateriePrimeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MateriePrime(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.MateriePrimeColumn), Me.dt740_006.MateriePrimeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read/write pair as above, bound to CostiDipColumn.
        ''' </summary>
        Public Property CostiDip() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.CostiDipColumn), Me.dt740_006.CostiDipColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.CostiDipColumn), value, Me.dt740_006.CostiDipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiDip(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.CostiDipColumn), Me.dt740_006.CostiDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SvalAmm reads and writes through SvalAmmColumn only.
        ''' </summary>
        Public Property SvalAmm() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.SvalAmmColumn), Me.dt740_006.SvalAmmColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.SvalAmmColumn), value, Me.dt740_006.SvalAmmColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SvalAmm(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.SvalAmmColumn), Me.dt740_006.SvalAmmColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltriCosti is a different column from AltriCostiOp further down, despite the shared
        ''' prefix.
        ''' </summary>
        Public Property AltriCosti() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.AltriCostiColumn), Me.dt740_006.AltriCostiColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.AltriCostiColumn), value, Me.dt740_006.AltriCostiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriCosti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.AltriCostiColumn), Me.dt740_006.AltriCostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CostiTot is a stored value, not a sum. These accessors do not derive it from the
        ''' individual cost columns, so whatever code fills the row must set it explicitly.
        ''' </summary>
        Public Property CostiTot() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.CostiTotColumn), Me.dt740_006.CostiTotColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.CostiTotColumn), value, Me.dt740_006.CostiTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload that lets the caller choose GetFieldlong's third argument when reading the
        ''' stored total.
        ''' </summary>
        Public ReadOnly Property CostiTot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.CostiTotColumn), Me.dt740_006.CostiTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RicaviDest and CostiDest are independent columns. Setting one leaves the other and
        ''' UtLordo unchanged here.
        ''' </summary>
        Public Property RicaviDest() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.RicaviDestColumn), Me.dt740_006.RicaviDestColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.RicaviDestColumn), value, Me.dt740_006.RicaviDestColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RicaviDest(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.RicaviDestColumn), Me.dt740_006.RicaviDestColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CostiDest() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.CostiDestColumn), Me.dt740_006.CostiDestColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.CostiDestColumn), value, Me.dt740_006.CostiDestColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiDest(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.CostiDestColumn), Me.dt740_006.CostiDestColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' UtLordo is stored, not calculated. Reading it returns whatever was last written through
        ''' this setter or loaded into the row, not a difference of RicaviDest and CostiDest.
        ''' </summary>
        Public Property UtLordo() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.UtLordoColumn), Me.dt740_006.UtLordoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.UtLordoColumn), value, Me.dt740_006.UtLordoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtLordo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.UtLordoColumn), Me.dt740_006.UtLordoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to AltriRicaviDestColumn, which is separate from AltriRicColumn above.
        ''' </summary>
        Public Property AltriRicaviDest() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.AltriRicaviDestColumn), Me.dt740_006.AltriRicaviDestColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.AltriRicaviDestColumn), value, Me.dt740_006.AltriRicaviDestColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriRicaviDest(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.AltriRicaviDestColumn), Me.dt740_006.AltriRicaviDestColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CostiDistrib, CostiAmm and AltriCostiOp each map to one column through their matching
        ''' ...Column accessor.
        ''' </summary>
        Public Property CostiDistrib() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.CostiDistribColumn), Me.dt740_006.CostiDistribColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.CostiDistribColumn), value, Me.dt740_006.CostiDistribColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiDistrib(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.CostiDistribColumn), Me.dt740_006.CostiDistribColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CostiAmm() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.CostiAmmColumn), Me.dt740_006.CostiAmmColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.CostiAmmColumn), value, Me.dt740_006.CostiAmmColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiAmm(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.CostiAmmColumn), Me.dt740_006.CostiAmmColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltriCostiOp is separate from AltriCosti above. Mixing the two accessors would write to
        ''' the wrong cell while reporting the other column's name.
        ''' </summary>
        Public Property AltriCostiOp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.AltriCostiOpColumn), Me.dt740_006.AltriCostiOpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.AltriCostiOpColumn), value, Me.dt740_006.AltriCostiOpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriCostiOp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.AltriCostiOpColumn), Me.dt740_006.AltriCostiOpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RisGestOp is also a stored value. Nothing here recomputes it from the operating revenue
        ''' and cost columns.
        ''' </summary>
        Public Property RisGestOp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.RisGestOpColumn), Me.dt740_006.RisGestOpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.RisGestOpColumn), value, Me.dt740_006.RisGestOpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only form, forwarding bolNegative as the third argument like every other overload
        ''' in this class.
        ''' </summary>
        Public ReadOnly Property RisGestOp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.RisGestOpColumn), Me.dt740_006.RisGestOpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ProvFinanz follows the same pattern: the read-write property fixes the flag at False,
        ''' and the overload below lets the caller supply it.
        ''' </summary>
        Public Property ProvFinanz() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.ProvFinanzColumn), Me.dt740_006.ProvFinanzColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_006.ProvFinanzColumn), value, Me.dt740_006.ProvFinanzColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ProvFinanz(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.ProvFinanzColumn), Me.dt740_006.ProvFinanzColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S2c1 is the last pair. A new column would be added after it with the same getter, setter
        ''' and read-only overload shape, each bound to its own accessor on dt740_006.
        ''' </summary>
        Public Property S2c1() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.S2c1Column), Me.dt740_006.S2c1Column.ColumnName, False)
            End Get
            Set
                ' Same SetField call as every other setter. Only the column accessor differs.
                MyBase.SetField(Me.Item(Me.dt740_006.S2c1Column), value, Me.dt740_006.S2c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Closes the pattern: the caller's Boolean reaches GetFieldlong unchanged for S2c1.
        ''' </summary>
        Public ReadOnly Property S2c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_006.S2c1Column), Me.dt740_006.S2c1Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
