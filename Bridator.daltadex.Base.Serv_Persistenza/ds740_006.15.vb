' Exposes the columns of a dataset row as typed properties, and every read and write is handed to
' helpers inherited from DataRowBase. Each property finds its column through dt740_006. It then
' passes the row's current Item value for that column, plus the column's name, to GetFieldlong,
' GetFieldShort or SetField. Most columns come as a pair that shares one name: a read-write Long
' property whose getter always passes False as the last argument to GetFieldlong, and a read-only
' overload that passes a caller-chosen bolNegative instead. ProvenienzaBil is the one Short column
' and has no such overload.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_006
    Inherits DataSetBase
    
    Partial Public Class _740_006Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The parameterless getter hard-codes False as the flag, so ReddImprPFIres and
        ''' ReddImprPFIres(False) make exactly the same GetFieldlong call. Only ReddImprPFIres(True)
        ''' differs, and only because it passes True. Converting whatever the column holds into a
        ''' Long is left entirely to GetFieldlong.
        ''' </summary>
        Public Overloads Property ReddImprPFIres As Long
            Get
                ' One column object supplies both the Item lookup and the name passed with it, so
                ' the value and the name always refer to the same column. Keep them matched when
                ' copying this pattern for a new column.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ReddImprPFIresColumn), Me.dt740_006.ReddImprPFIresColumn.ColumnName, False)
            End Get
            Set
                ' The setter passes the currently stored value first, then the new Value, then the
                ' column name. Whether the write is converted, checked or skipped is decided
                ' inside SetField, not here.
                MyBase.SetField(MyBase.Item(Me.dt740_006.ReddImprPFIresColumn), Value, Me.dt740_006.ReddImprPFIresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This read-only form is declared with Overloads and a parameter list, so it shares its
        ''' name with the read-write property above. Visual Basic picks it whenever an argument is
        ''' supplied. Because it has no Set, a caller cannot assign through the flagged form.
        ''' </summary>
        Public Overloads ReadOnly Property ReddImprPFIres(ByVal bolNegative As Boolean) As Long
            Get
                ' This getter matches the one above except that bolNegative replaces the literal
                ' False. Any change to what the flag does belongs in GetFieldlong rather than in
                ' either accessor.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ReddImprPFIresColumn), Me.dt740_006.ReddImprPFIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ConReddMinIres keeps the same pair layout. Each get or set looks up ConReddMinIresColumn
        ''' twice, once to fetch the Item value and once to read its name.
        ''' </summary>
        Public Overloads Property ConReddMinIres As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ConReddMinIresColumn), Me.dt740_006.ConReddMinIresColumn.ColumnName, False)
            End Get
            Set
                ' Writes carry no flag argument, so bolNegative can only affect values read back,
                ' never what SetField receives.
                MyBase.SetField(MyBase.Item(Me.dt740_006.ConReddMinIresColumn), Value, Me.dt740_006.ConReddMinIresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' For example, row.ConReddMinIres(True) calls GetFieldlong with the column value, the
        ''' column name and True. Plain row.ConReddMinIres passes the same first two arguments with
        ''' False.
        ''' </summary>
        Public Overloads ReadOnly Property ConReddMinIres(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ConReddMinIresColumn), Me.dt740_006.ConReddMinIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ImprReddMinIres follows the identical pattern, so a change to how Long columns are read
        ''' or written here has to be repeated in every pair in this class.
        ''' </summary>
        Public Overloads Property ImprReddMinIres As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ImprReddMinIresColumn), Me.dt740_006.ImprReddMinIresColumn.ColumnName, False)
            End Get
            Set
                ' Value is the setter's implicit Long parameter, matching the getter's type, so
                ' SetField always receives a Long from this property.
                MyBase.SetField(MyBase.Item(Me.dt740_006.ImprReddMinIresColumn), Value, Me.dt740_006.ImprReddMinIresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Callers that need the flagged reading must use this form explicitly, since omitting the
        ''' argument silently selects the False path.
        ''' </summary>
        Public Overloads ReadOnly Property ImprReddMinIres(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ImprReddMinIresColumn), Me.dt740_006.ImprReddMinIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ConPerdNoCompIres is another Long pair whose getter and setter target the same column
        ''' object.
        ''' </summary>
        Public Overloads Property ConPerdNoCompIres As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ConPerdNoCompIresColumn), Me.dt740_006.ConPerdNoCompIresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.ConPerdNoCompIresColumn), Value, Me.dt740_006.ConPerdNoCompIresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other flagged forms, there is no matching setter, so the flag has no
        ''' counterpart on the write side.
        ''' </summary>
        Public Overloads ReadOnly Property ConPerdNoCompIres(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ConPerdNoCompIresColumn), Me.dt740_006.ConPerdNoCompIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ImpPerdNoCompIres uses its own ImpPerdNoCompIresColumn, and nothing here links it to
        ''' ConPerdNoCompIres. Any relationship between the two must be kept by the code that sets
        ''' them.
        ''' </summary>
        Public Overloads Property ImpPerdNoCompIres As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ImpPerdNoCompIresColumn), Me.dt740_006.ImpPerdNoCompIresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.ImpPerdNoCompIresColumn), Value, Me.dt740_006.ImpPerdNoCompIresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ImpPerdNoCompIres(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.ImpPerdNoCompIresColumn), Me.dt740_006.ImpPerdNoCompIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PerditePrecIres closes the group of Long pairs that precedes the single Short column.
        ''' </summary>
        Public Overloads Property PerditePrecIres As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.PerditePrecIresColumn), Me.dt740_006.PerditePrecIresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.PerditePrecIresColumn), Value, Me.dt740_006.PerditePrecIresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PerditePrecIres(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.PerditePrecIresColumn), Me.dt740_006.PerditePrecIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike its neighbours, this property is Short, is read through GetFieldShort without a
        ''' flag argument, and is declared without Overloads because no second form shares its name.
        ''' </summary>
        Public Property ProvenienzaBil As Short
            Get
                ' GetFieldShort takes only the value and the column name, so callers have no way
                ' to pass a flag when reading this column.
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_006.ProvenienzaBilColumn), Me.dt740_006.ProvenienzaBilColumn.ColumnName)
            End Get
            Set
                ' The same SetField name that receives Long values for the other columns receives
                ' a Short value here.
                MyBase.SetField(MyBase.Item(Me.dt740_006.ProvenienzaBilColumn), Value, Me.dt740_006.ProvenienzaBilColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The BILANCI_ columns start here and run through BILANCI_RatRiscAtt. Each follows the
        ''' Long pair layout unchanged and differs only in the column object it uses.
        ''' </summary>
        Public Overloads Property BILANCI_Ric85 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_Ric85Column), Me.dt740_006.BILANCI_Ric85Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.BILANCI_Ric85Column), Value, Me.dt740_006.BILANCI_Ric85Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flagged overload gives direct access to both GetFieldlong modes for this column
        ''' without changing the read-write property.
        ''' </summary>
        Public Overloads ReadOnly Property BILANCI_Ric85(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_Ric85Column), Me.dt740_006.BILANCI_Ric85Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BILANCI_Ric and BILANCI_Ric85 are separate columns, each with its own pair. Neither is
        ''' computed from the other here.
        ''' </summary>
        Public Overloads Property BILANCI_Ric As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_RicColumn), Me.dt740_006.BILANCI_RicColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.BILANCI_RicColumn), Value, Me.dt740_006.BILANCI_RicColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property BILANCI_Ric(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_RicColumn), Me.dt740_006.BILANCI_RicColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BILANCI_CostiDip and BILANCI_Costi are stored independently, and this class enforces no
        ''' sum or ordering between them.
        ''' </summary>
        Public Overloads Property BILANCI_CostiDip As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_CostiDipColumn), Me.dt740_006.BILANCI_CostiDipColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.BILANCI_CostiDipColumn), Value, Me.dt740_006.BILANCI_CostiDipColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property BILANCI_CostiDip(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_CostiDipColumn), Me.dt740_006.BILANCI_CostiDipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Reading BILANCI_Costi without an argument always takes the False path of GetFieldlong.
        ''' </summary>
        Public Overloads Property BILANCI_Costi As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_CostiColumn), Me.dt740_006.BILANCI_CostiColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.BILANCI_CostiColumn), Value, Me.dt740_006.BILANCI_CostiColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property BILANCI_Costi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_CostiColumn), Me.dt740_006.BILANCI_CostiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BILANCI_ImmImmat, BILANCI_ImmMat and BILANCI_ImmFin are three unrelated columns as far
        ''' as this code goes. Setting one leaves the others untouched.
        ''' </summary>
        Public Overloads Property BILANCI_ImmImmat As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_ImmImmatColumn), Me.dt740_006.BILANCI_ImmImmatColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.BILANCI_ImmImmatColumn), Value, Me.dt740_006.BILANCI_ImmImmatColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property BILANCI_ImmImmat(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_ImmImmatColumn), Me.dt740_006.BILANCI_ImmImmatColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BILANCI_FdoAmmort is read and written like the other Long columns. No arithmetic against
        ''' the asset columns happens in this class.
        ''' </summary>
        Public Overloads Property BILANCI_FdoAmmort As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_FdoAmmortColumn), Me.dt740_006.BILANCI_FdoAmmortColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.BILANCI_FdoAmmortColumn), Value, Me.dt740_006.BILANCI_FdoAmmortColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property BILANCI_FdoAmmort(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_FdoAmmortColumn), Me.dt740_006.BILANCI_FdoAmmortColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Renaming a column in dt740_006 requires updating all four references in the pair that
        ''' uses it, since each accessor names the column itself.
        ''' </summary>
        Public Overloads Property BILANCI_ImmMat As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_ImmMatColumn), Me.dt740_006.BILANCI_ImmMatColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.BILANCI_ImmMatColumn), Value, Me.dt740_006.BILANCI_ImmMatColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property BILANCI_ImmMat(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_ImmMatColumn), Me.dt740_006.BILANCI_ImmMatColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BILANCI_ImmFin keeps the standard pair, so its flagged read goes through the same
        ''' GetFieldlong path as every other Long column.
        ''' </summary>
        Public Overloads Property BILANCI_ImmFin As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_ImmFinColumn), Me.dt740_006.BILANCI_ImmFinColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.BILANCI_ImmFinColumn), Value, Me.dt740_006.BILANCI_ImmFinColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property BILANCI_ImmFin(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_ImmFinColumn), Me.dt740_006.BILANCI_ImmFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BILANCI_Rimanenze has the same getter and setter shape, with GetFieldlong responsible
        ''' for any missing or empty value in the row.
        ''' </summary>
        Public Overloads Property BILANCI_Rimanenze As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_RimanenzeColumn), Me.dt740_006.BILANCI_RimanenzeColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.BILANCI_RimanenzeColumn), Value, Me.dt740_006.BILANCI_RimanenzeColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property BILANCI_Rimanenze(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_RimanenzeColumn), Me.dt740_006.BILANCI_RimanenzeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BILANCI_CrClienti and BILANCI_AltriCred are stored in separate columns, and this class
        ''' never combines them.
        ''' </summary>
        Public Overloads Property BILANCI_CrClienti As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_CrClientiColumn), Me.dt740_006.BILANCI_CrClientiColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.BILANCI_CrClientiColumn), Value, Me.dt740_006.BILANCI_CrClientiColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property BILANCI_CrClienti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_CrClientiColumn), Me.dt740_006.BILANCI_CrClientiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property BILANCI_AltriCred As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_AltriCredColumn), Me.dt740_006.BILANCI_AltriCredColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.BILANCI_AltriCredColumn), Value, Me.dt740_006.BILANCI_AltriCredColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property BILANCI_AltriCred(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_AltriCredColumn), Me.dt740_006.BILANCI_AltriCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BILANCI_AttFinNoImm follows the pair layout. Its column is independent of BILANCI_ImmFin
        ''' despite the similar content suggested by the naming.
        ''' </summary>
        Public Overloads Property BILANCI_AttFinNoImm As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_AttFinNoImmColumn), Me.dt740_006.BILANCI_AttFinNoImmColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.BILANCI_AttFinNoImmColumn), Value, Me.dt740_006.BILANCI_AttFinNoImmColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property BILANCI_AttFinNoImm(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_AttFinNoImmColumn), Me.dt740_006.BILANCI_AttFinNoImmColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BILANCI_DispLiq's setter passes through to SetField with no local checks, so
        ''' out-of-range or unusual Long values reach SetField unchanged.
        ''' </summary>
        Public Overloads Property BILANCI_DispLiq As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_DispLiqColumn), Me.dt740_006.BILANCI_DispLiqColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.BILANCI_DispLiqColumn), Value, Me.dt740_006.BILANCI_DispLiqColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property BILANCI_DispLiq(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_DispLiqColumn), Me.dt740_006.BILANCI_DispLiqColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BILANCI_RatRiscAtt is the last BILANCI_ column before TotAttivo and uses the identical
        ''' pair of accessors.
        ''' </summary>
        Public Overloads Property BILANCI_RatRiscAtt As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_RatRiscAttColumn), Me.dt740_006.BILANCI_RatRiscAttColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.BILANCI_RatRiscAttColumn), Value, Me.dt740_006.BILANCI_RatRiscAttColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property BILANCI_RatRiscAtt(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.BILANCI_RatRiscAttColumn), Me.dt740_006.BILANCI_RatRiscAttColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotAttivo is stored in its own column and read like any other. Nothing here derives it
        ''' from the BILANCI_ columns, so keeping it consistent with them is up to whoever sets it.
        ''' </summary>
        Public Overloads Property TotAttivo As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.TotAttivoColumn), Me.dt740_006.TotAttivoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_006.TotAttivoColumn), Value, Me.dt740_006.TotAttivoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the flagged read of TotAttivo. With bolNegative set to False it makes the same
        ''' call as the plain property above.
        ''' </summary>
        Public Overloads ReadOnly Property TotAttivo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_006.TotAttivoColumn), Me.dt740_006.TotAttivoColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
