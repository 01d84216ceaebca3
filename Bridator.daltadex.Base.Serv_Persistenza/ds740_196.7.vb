' Typed accessors for one row of the 740_196 table, where each property reads or writes a single
' column found on dt740_196 through helpers inherited from DataRowBase. Getters pass the current
' cell from Me.Item, with the column name, to a typed reader: GetFieldDec, GetFieldlong,
' GetFieldString or GetFieldInt. Setters pass that cell, the new value and the column name to
' SetField. Each numeric column has two forms: a read-write property that passes False as the last
' argument, and a read-only overload where the caller picks that flag.
Imports Microsoft.VisualBasic
Imports  Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_196
    Inherits DataSetBase

    Partial Public Class _740_196Row
        Inherits DataRowBase

#Region " Private Variables "
#End Region
        ''' <summary>
        ''' Reads the cell as Decimal with the flag fixed at False, so it returns the same value as
        ''' P40TotSpesa(False).
        ''' </summary>
        Public Property P40TotSpesa() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_196.P40TotSpesaColumn), Me.dt740_196.P40TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField gets the current cell as well as the new value and column name, so both
                ' the old and the new value are in hand when it writes.
                Me.SetField(Me.Item(Me.dt740_196.P40TotSpesaColumn), Value, Me.dt740_196.P40TotSpesaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes bolNegative unchanged to GetFieldDec; any different result for True comes from
        ''' that helper, not from this property.
        ''' </summary>
        Public ReadOnly Property P40TotSpesa(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_196.P40TotSpesaColumn), Me.dt740_196.P40TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' P40Perc and ImportoxZoom repeat the P40TotSpesa pattern on their own columns: a Decimal
        ''' read with False, plus a flag-taking read-only overload.
        ''' </summary>
        Public Property P40Perc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_196.P40PercColumn), Me.dt740_196.P40PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_196.P40PercColumn), Value, Me.dt740_196.P40PercColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P40Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_196.P40PercColumn), Me.dt740_196.P40PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImportoxZoom() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_196.ImportoxZoomColumn), Me.dt740_196.ImportoxZoomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_196.ImportoxZoomColumn), Value, Me.dt740_196.ImportoxZoomColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImportoxZoom(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_196.ImportoxZoomColumn), Me.dt740_196.ImportoxZoomColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This column is typed Long, not Decimal, so it is read through GetFieldlong, with the
        ''' same False default and flag overload.
        ''' </summary>
        Public Property SpesaDetraibile() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_196.SpesaDetraibileColumn), Me.dt740_196.SpesaDetraibileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt740_196.SpesaDetraibileColumn), Value, Me.dt740_196.SpesaDetraibileColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpesaDetraibile(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_196.SpesaDetraibileColumn), Me.dt740_196.SpesaDetraibileColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Sys_ columns have no flag and no overload; their readers take only the cell and the
        ''' column name.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_196.Sys_NumArcColumn), Me.dt740_196.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_196.Sys_NumArcColumn), Value, Me.dt740_196.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read as Integer through GetFieldInt; Sys_NumDic below follows the same pattern.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt740_196.Sys_IdentityColumn), Me.dt740_196.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me.Item(Me.dt740_196.Sys_IdentityColumn), Value, Me.dt740_196.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt740_196.Sys_NumDicColumn), Me.dt740_196.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me.Item(Me.dt740_196.Sys_NumDicColumn), Value, Me.dt740_196.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
