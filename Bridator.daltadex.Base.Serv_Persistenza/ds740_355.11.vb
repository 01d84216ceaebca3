' Exposes the columns of a data row as typed properties, so callers read and write fields by name
' instead of indexing the row with column objects. Every accessor takes the same path: it picks a
' column object from dt740_355, reads the row's current value with the default indexer Me(column),
' and passes that value and the column's ColumnName to a base-class helper chosen by type. Reads
' go through GetFieldlong, GetFieldShort or GetFieldString, and writes go through SetField. Long
' columns come in pairs: a read-write property that passes False for the flag, and a read-only
' overload that forwards a caller-supplied bolNegative. Short and String columns have a single
' read-write property and no flag.
Partial Public Class ds740_355
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_355Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Read-write accessor for the Long column F62_ProvEse_c2. The getter hard-codes False for
        ''' the flag, so reading it yields the same result as F62_ProvEse_c2(False). Keep that
        ''' literal, so that the overload below stays the only way to pass True.
        ''' </summary>
        Public Property F62_ProvEse_c2() As Long
            Get
                ' The same column object supplies both the row value and the ColumnName. This way
                ' the value and the name handed to GetFieldlong always describe one column.
                Return Me.GetFieldlong(Me(Me.dt740_355.F62_ProvEse_c2Column), Me.dt740_355.F62_ProvEse_c2Column.ColumnName, False)
            End Get
            Set
                ' SetField receives the value now stored in the row ahead of the new value, so the
                ' base helper sees both the old and the new value. The setter never assigns
                ' Me(column) itself.
                Me.SetField(Me(Me.dt740_355.F62_ProvEse_c2Column), value, Me.dt740_355.F62_ProvEse_c2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload that shares its name with the property above. VB picks between them
        ''' by argument count: F62_ProvEse_c2 with no argument reaches the read-write form, and
        ''' F62_ProvEse_c2(True) reaches this one. With no setter, writes must use the parameterless
        ''' form.
        ''' </summary>
        Public ReadOnly Property F62_ProvEse_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' The only difference from the parameterless getter is that bolNegative is
                ' forwarded unchanged instead of the literal False. Any treatment of the flag
                ' therefore stays inside GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt740_355.F62_ProvEse_c2Column), Me.dt740_355.F62_ProvEse_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same Long pair pattern, bound to F63_ReddPerd_EncSpPfColumn. When adding a Long column,
        ''' copy both members and change all six column references together.
        ''' </summary>
        Public Property F63_ReddPerd_EncSpPf() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F63_ReddPerd_EncSpPfColumn), Me.dt740_355.F63_ReddPerd_EncSpPfColumn.ColumnName, False)
            End Get
            Set
                ' If this line named a different column than the getter, values would be written
                ' to one field and read back from another, with no error raised.
                Me.SetField(Me(Me.dt740_355.F63_ReddPerd_EncSpPfColumn), value, Me.dt740_355.F63_ReddPerd_EncSpPfColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F63_ReddPerd_EncSpPf(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F63_ReddPerd_EncSpPfColumn), Me.dt740_355.F63_ReddPerd_EncSpPfColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for F65_AgevACE. Its getter, setter and overload all use F65_AgevACEColumn.
        ''' </summary>
        Public Property F65_AgevACE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F65_AgevACEColumn), Me.dt740_355.F65_AgevACEColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F65_AgevACEColumn), value, Me.dt740_355.F65_AgevACEColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Passing False here gives exactly the value of the parameterless F65_AgevACE property.
        ''' </summary>
        Public ReadOnly Property F65_AgevACE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F65_AgevACEColumn), Me.dt740_355.F65_AgevACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for F98_ConiugalePF, following the same read, flag and write path as the
        ''' columns above.
        ''' </summary>
        Public Property F98_ConiugalePF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F98_ConiugalePFColumn), Me.dt740_355.F98_ConiugalePFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F98_ConiugalePFColumn), value, Me.dt740_355.F98_ConiugalePFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F98_ConiugalePF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F98_ConiugalePFColumn), Me.dt740_355.F98_ConiugalePFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for F99_ReddEstero. It is kept apart from F99_ReddImprPF below, even though
        ''' the two share the F99 prefix.
        ''' </summary>
        Public Property F99_ReddEstero() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F99_ReddEsteroColumn), Me.dt740_355.F99_ReddEsteroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F99_ReddEsteroColumn), value, Me.dt740_355.F99_ReddEsteroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F99_ReddEstero(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F99_ReddEsteroColumn), Me.dt740_355.F99_ReddEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for F99_ReddImprPF, bound to its own column object.
        ''' </summary>
        Public Property F99_ReddImprPF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F99_ReddImprPFColumn), Me.dt740_355.F99_ReddImprPFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F99_ReddImprPFColumn), value, Me.dt740_355.F99_ReddImprPFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F99_ReddImprPF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F99_ReddImprPFColumn), Me.dt740_355.F99_ReddImprPFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The first of three F100_PerditeComp columns, with suffixes c2, c3 and c4. Each suffix is
        ''' a separate column, so every reference in a pair must carry the same suffix.
        ''' </summary>
        Public Property F100_PerditeComp_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F100_PerditeComp_c2Column), Me.dt740_355.F100_PerditeComp_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F100_PerditeComp_c2Column), value, Me.dt740_355.F100_PerditeComp_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F100_PerditeComp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F100_PerditeComp_c2Column), Me.dt740_355.F100_PerditeComp_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for the c3 column. A copy-paste slip in the suffix would silently read or
        ''' write the c2 or c4 column.
        ''' </summary>
        Public Property F100_PerditeComp_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F100_PerditeComp_c3Column), Me.dt740_355.F100_PerditeComp_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F100_PerditeComp_c3Column), value, Me.dt740_355.F100_PerditeComp_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F100_PerditeComp_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F100_PerditeComp_c3Column), Me.dt740_355.F100_PerditeComp_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for the c4 column, the last of the three.
        ''' </summary>
        Public Property F100_PerditeComp_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F100_PerditeComp_c4Column), Me.dt740_355.F100_PerditeComp_c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F100_PerditeComp_c4Column), value, Me.dt740_355.F100_PerditeComp_c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F100_PerditeComp_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F100_PerditeComp_c4Column), Me.dt740_355.F100_PerditeComp_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for F101_Reddito_ENC_PF.
        ''' </summary>
        Public Property F101_Reddito_ENC_PF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F101_Reddito_ENC_PFColumn), Me.dt740_355.F101_Reddito_ENC_PFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F101_Reddito_ENC_PFColumn), value, Me.dt740_355.F101_Reddito_ENC_PFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F101_Reddito_ENC_PF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F101_Reddito_ENC_PFColumn), Me.dt740_355.F101_Reddito_ENC_PFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F102_Situazione is a Short column. It is read through GetFieldShort, which takes only
        ''' the value and the name, with no flag, so there is no overload. The setter still uses the
        ''' shared SetField call, here with a Short value.
        ''' </summary>
        Public Property F102_Situazione() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_355.F102_SituazioneColumn), Me.dt740_355.F102_SituazioneColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F102_SituazioneColumn), value, Me.dt740_355.F102_SituazioneColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The first of the Long F102 columns that follow F102_Situazione. Each one has the usual
        ''' read-write property plus a bolNegative overload.
        ''' </summary>
        Public Property F102_AV_CreFondC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F102_AV_CreFondC2Column), Me.dt740_355.F102_AV_CreFondC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F102_AV_CreFondC2Column), value, Me.dt740_355.F102_AV_CreFondC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F102_AV_CreFondC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F102_AV_CreFondC2Column), Me.dt740_355.F102_AV_CreFondC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for F102_AV_CreEsteroC2.
        ''' </summary>
        Public Property F102_AV_CreEsteroC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F102_AV_CreEsteroC2Column), Me.dt740_355.F102_AV_CreEsteroC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F102_AV_CreEsteroC2Column), value, Me.dt740_355.F102_AV_CreEsteroC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F102_AV_CreEsteroC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F102_AV_CreEsteroC2Column), Me.dt740_355.F102_AV_CreEsteroC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for F102_AV_CreAltriC2.
        ''' </summary>
        Public Property F102_AV_CreAltriC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F102_AV_CreAltriC2Column), Me.dt740_355.F102_AV_CreAltriC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F102_AV_CreAltriC2Column), value, Me.dt740_355.F102_AV_CreAltriC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F102_AV_CreAltriC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F102_AV_CreAltriC2Column), Me.dt740_355.F102_AV_CreAltriC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for F102_F52c5. Unlike its neighbours it has no AV_ segment in its name, yet
        ''' it follows the same pattern.
        ''' </summary>
        Public Property F102_F52c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F102_F52c5Column), Me.dt740_355.F102_F52c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F102_F52c5Column), value, Me.dt740_355.F102_F52c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F102_F52c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F102_F52c5Column), Me.dt740_355.F102_F52c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for F102_AV_RitC2.
        ''' </summary>
        Public Property F102_AV_RitC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F102_AV_RitC2Column), Me.dt740_355.F102_AV_RitC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F102_AV_RitC2Column), value, Me.dt740_355.F102_AV_RitC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F102_AV_RitC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F102_AV_RitC2Column), Me.dt740_355.F102_AV_RitC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for F102_AV_EccTrasC2. Its name differs from the next column only in its first
        ''' letters, so check the column reference when editing either one.
        ''' </summary>
        Public Property F102_AV_EccTrasC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F102_AV_EccTrasC2Column), Me.dt740_355.F102_AV_EccTrasC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F102_AV_EccTrasC2Column), value, Me.dt740_355.F102_AV_EccTrasC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F102_AV_EccTrasC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F102_AV_EccTrasC2Column), Me.dt740_355.F102_AV_EccTrasC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for F102_AV_AccTrasC2.
        ''' </summary>
        Public Property F102_AV_AccTrasC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F102_AV_AccTrasC2Column), Me.dt740_355.F102_AV_AccTrasC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F102_AV_AccTrasC2Column), value, Me.dt740_355.F102_AV_AccTrasC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F102_AV_AccTrasC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F102_AV_AccTrasC2Column), Me.dt740_355.F102_AV_AccTrasC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for F102_AV_ImpEstereC2, the last of the F102 Long group.
        ''' </summary>
        Public Property F102_AV_ImpEstereC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F102_AV_ImpEstereC2Column), Me.dt740_355.F102_AV_ImpEstereC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F102_AV_ImpEstereC2Column), value, Me.dt740_355.F102_AV_ImpEstereC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F102_AV_ImpEstereC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F102_AV_ImpEstereC2Column), Me.dt740_355.F102_AV_ImpEstereC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F130_Art167 is a Short column. Like F102_Situazione, it has a single read-write property
        ''' and no flag overload.
        ''' </summary>
        Public Property F130_Art167() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_355.F130_Art167Column), Me.dt740_355.F130_Art167Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F130_Art167Column), value, Me.dt740_355.F130_Art167Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A String column read through GetFieldString with only the value and the name. Whatever
        ''' the helper returns for an empty cell is what callers get; nothing here converts it.
        ''' </summary>
        Public Property F130_CodIdEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_355.F130_CodIdEstColumn), Me.dt740_355.F130_CodIdEstColumn.ColumnName)
            End Get
            Set
                ' String writes take the same SetField path as numeric ones, so the base helper
                ' handles every type through one call shape.
                Me.SetField(Me(Me.dt740_355.F130_CodIdEstColumn), value, Me.dt740_355.F130_CodIdEstColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A second String column, F130_CodEst, kept separate from F130_CodIdEst above.
        ''' </summary>
        Public Property F130_CodEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_355.F130_CodEstColumn), Me.dt740_355.F130_CodEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F130_CodEstColumn), value, Me.dt740_355.F130_CodEstColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' F130_Periodo5 is a Long column, so it gets the parameterless read-write property plus
        ''' the flag overload below.
        ''' </summary>
        Public Property F130_Periodo5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F130_Periodo5Column), Me.dt740_355.F130_Periodo5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_355.F130_Periodo5Column), value, Me.dt740_355.F130_Periodo5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The last accessor in the row. Like every overload here, it forwards bolNegative to
        ''' GetFieldlong and offers no way to write.
        ''' </summary>
        Public ReadOnly Property F130_Periodo5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_355.F130_Periodo5Column), Me.dt740_355.F130_Periodo5Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
