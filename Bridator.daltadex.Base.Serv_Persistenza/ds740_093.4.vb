' Adds strongly typed properties for the columns of the ds740_093 row. Each property looks up its
' column through dt740_093 and reads the raw value with the row's default indexer. It then passes
' that value and the column name to a typed helper inherited from DataRowBase: GetFieldlong,
' GetFieldShort, GetFieldInt or GetFieldString on read, and SetField on write. Every Long column
' has two properties: a read-write one that passes False as GetFieldlong's third argument, and a
' read-only overload taking bolNegative that passes the caller's flag instead. The Short, Integer
' and String columns have one read-write property each, with no flag, and every property reads and
' writes through the row itself.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_093
    Inherits DataSetBase
    
    Partial Public Class _740_093Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Read-write accessor for the U522c3 column; because its getter fixes the GetFieldlong
        ''' flag at False, a caller that wants the other flag value must use the overload below.
        ''' </summary>
        Public Property U522c3() As Long
            Get
                ' The raw cell value and the column name both come from the same column object in
                ' dt740_093, so they can't drift apart if that column is redefined.
                Return Me.GetFieldlong(Me(Me.dt740_093.U522c3Column), Me.dt740_093.U522c3Column.ColumnName, False)
            End Get
            Set
                ' Writes go through the inherited SetField with the current cell value, the new
                ' value and the column name; every setter in this class uses this same
                ' three-argument form.
                Me.SetField(Me(Me.dt740_093.U522c3Column), value, Me.dt740_093.U522c3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Differs from the property above only in passing bolNegative on to GetFieldlong, so
        ''' calling it with bolNegative = False returns the same as U522c3(); being ReadOnly, all
        ''' writes go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property U522c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U522c3Column), Me.dt740_093.U522c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pair pattern as U522c3: the parameterless property reads with the flag False and
        ''' writes through SetField.
        ''' </summary>
        Public Property SezIIIC_3_TotResiduo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.SezIIIC_3_TotResiduoColumn), Me.dt740_093.SezIIIC_3_TotResiduoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.SezIIIC_3_TotResiduoColumn), value, Me.dt740_093.SezIIIC_3_TotResiduoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Pass True here to get the GetFieldlong result for bolNegative = True; the value stored
        ''' in the row is the same either way.
        ''' </summary>
        Public ReadOnly Property SezIIIC_3_TotResiduo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.SezIIIC_3_TotResiduoColumn), Me.dt740_093.SezIIIC_3_TotResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read-write accessor with the flag fixed at False, like the other parameterless Long
        ''' properties.
        ''' </summary>
        Public Property SezIIIC_4_TotAmmEcc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.SezIIIC_4_TotAmmEccColumn), Me.dt740_093.SezIIIC_4_TotAmmEccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.SezIIIC_4_TotAmmEccColumn), value, Me.dt740_093.SezIIIC_4_TotAmmEccColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding overload for SezIIIC_4_TotAmmEcc; only the third GetFieldlong argument
        ''' differs from the getter above.
        ''' </summary>
        Public ReadOnly Property SezIIIC_4_TotAmmEcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.SezIIIC_4_TotAmmEccColumn), Me.dt740_093.SezIIIC_4_TotAmmEccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pair pattern, for SezIIIC_4_TotResiduoColumn.
        ''' </summary>
        Public Property SezIIIC_4_TotResiduo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.SezIIIC_4_TotResiduoColumn), Me.dt740_093.SezIIIC_4_TotResiduoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.SezIIIC_4_TotResiduoColumn), value, Me.dt740_093.SezIIIC_4_TotResiduoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only, so assignments to SezIIIC_4_TotResiduo resolve to the parameterless property.
        ''' </summary>
        Public ReadOnly Property SezIIIC_4_TotResiduo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.SezIIIC_4_TotResiduoColumn), Me.dt740_093.SezIIIC_4_TotResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Last Long column before the Short ones; same pair pattern as above.
        ''' </summary>
        Public Property SezIIIC_5_TotAmmEcc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.SezIIIC_5_TotAmmEccColumn), Me.dt740_093.SezIIIC_5_TotAmmEccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.SezIIIC_5_TotAmmEccColumn), value, Me.dt740_093.SezIIIC_5_TotAmmEccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SezIIIC_5_TotAmmEcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.SezIIIC_5_TotAmmEccColumn), Me.dt740_093.SezIIIC_5_TotAmmEccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short columns are read with GetFieldShort, which takes no flag, so NumSezI and the
        ''' NumSez properties after it have no bolNegative overload.
        ''' </summary>
        Public Property NumSezI() As Short
            Get
                ' GetFieldShort gets only the raw value and the column name; unlike the Long
                ' getters, there is no third argument.
                Return Me.GetFieldShort(Me(Me.dt740_093.NumSezIColumn), Me.dt740_093.NumSezIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.NumSezIColumn), value, Me.dt740_093.NumSezIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same single-property pattern as NumSezI.
        ''' </summary>
        Public Property NumSezIIIA() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_093.NumSezIIIAColumn), Me.dt740_093.NumSezIIIAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.NumSezIIIAColumn), value, Me.dt740_093.NumSezIIIAColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumSezIIIB() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_093.NumSezIIIBColumn), Me.dt740_093.NumSezIIIBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.NumSezIIIBColumn), value, Me.dt740_093.NumSezIIIBColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The NumSezIIIC_3, _4 and _5 counters match the SezIIIC_3, _4 and _5 Long columns by name
        ''' only; this code does not tie their values together.
        ''' </summary>
        Public Property NumSezIIIC_3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_093.NumSezIIIC_3Column), Me.dt740_093.NumSezIIIC_3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.NumSezIIIC_3Column), value, Me.dt740_093.NumSezIIIC_3Column.ColumnName)
            End Set
        End Property
        
        Public Property NumSezIIIC_4() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_093.NumSezIIIC_4Column), Me.dt740_093.NumSezIIIC_4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.NumSezIIIC_4Column), value, Me.dt740_093.NumSezIIIC_4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the Short columns.
        ''' </summary>
        Public Property NumSezIIIC_5() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_093.NumSezIIIC_5Column), Me.dt740_093.NumSezIIIC_5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.NumSezIIIC_5Column), value, Me.dt740_093.NumSezIIIC_5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The four _Rip columns go back to the Long pair pattern: a parameterless read-write
        ''' property plus a read-only bolNegative overload.
        ''' </summary>
        Public Property U7LMAcc_Rip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U7LMAcc_RipColumn), Me.dt740_093.U7LMAcc_RipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.U7LMAcc_RipColumn), value, Me.dt740_093.U7LMAcc_RipColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards bolNegative unchanged; with False it is the same as U7LMAcc_Rip().
        ''' </summary>
        Public ReadOnly Property U7LMAcc_Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U7LMAcc_RipColumn), Me.dt740_093.U7LMAcc_RipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pair pattern, for U7LMSal_RipColumn.
        ''' </summary>
        Public Property U7LMSal_Rip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U7LMSal_RipColumn), Me.dt740_093.U7LMSal_RipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.U7LMSal_RipColumn), value, Me.dt740_093.U7LMSal_RipColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U7LMSal_Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U7LMSal_RipColumn), Me.dt740_093.U7LMSal_RipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pair pattern, for U7IresAcc_RipColumn.
        ''' </summary>
        Public Property U7IresAcc_Rip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U7IresAcc_RipColumn), Me.dt740_093.U7IresAcc_RipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.U7IresAcc_RipColumn), value, Me.dt740_093.U7IresAcc_RipColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U7IresAcc_Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U7IresAcc_RipColumn), Me.dt740_093.U7IresAcc_RipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Last Long column in the class; its overload follows below.
        ''' </summary>
        Public Property U7IresSal_Rip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U7IresSal_RipColumn), Me.dt740_093.U7IresSal_RipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.U7IresSal_RipColumn), value, Me.dt740_093.U7IresSal_RipColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U7IresSal_Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_093.U7IresSal_RipColumn), Me.dt740_093.U7IresSal_RipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The only String column here; it is read with GetFieldString, and the setter passes the
        ''' String to SetField as it is.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_093.Sys_NumArcColumn), Me.dt740_093.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.Sys_NumArcColumn), value, Me.dt740_093.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Integer columns are read with GetFieldInt and, like the Short ones, have no flag.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_093.Sys_IdentityColumn), Me.dt740_093.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                ' Nothing in this class stops Sys_Identity from being assigned; writes to it go
                ' through SetField like every other column.
                Me.SetField(Me(Me.dt740_093.Sys_IdentityColumn), value, Me.dt740_093.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A new column added to dt740_093 needs a property here that calls the helper matching its
        ''' type, and a flag overload if it is Long.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_093.Sys_NumDicColumn), Me.dt740_093.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_093.Sys_NumDicColumn), value, Me.dt740_093.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
