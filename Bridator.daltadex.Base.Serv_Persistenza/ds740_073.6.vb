' Adds typed properties to the row class of the ds740_073 dataset, one for each column of table
' dt740_073, so callers read and write numbers without casting the row's Object values. Each
' getter takes this row's cell from the DataRow indexer. It passes that cell, the column's name
' and the caller's bolNegative flag to GetFieldlong or GetFieldDec from DataRowBase. Each setter
' passes the cell, the new value and the column name to SetField(Of T). The properties keep no
' state of their own, so they can be read or written in any order.
Imports Bridator.Framework.Etichette

Partial Class ds740_073
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Class _740_073Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' The Optional bolNegative argument gives two forms: row.N6_ImpContrEst reads with the
        ''' flag False, and row.N6_ImpContrEst(True) sends True on to GetFieldlong. An assignment
        ''' accepts the argument too, but the setter never uses it.
        ''' </summary>
        Public Property N6_ImpContrEst(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Me(column) is the DataRow indexer, so the column object selects this row's cell.
                ' The column name is sent separately so the base getter has it as well.
                Return GetFieldlong(Me(dt740_073.N6_ImpContrEstColumn), dt740_073.N6_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' For example, row.N6_ImpContrEst = 1200 becomes SetField(Of Long)(current cell
                ' value, 1200, "N6_ImpContrEst" column name). The type argument fixes the value
                ' handled as Long.
                SetField(Of Long)(Me(dt740_073.N6_ImpContrEstColumn), Value, dt740_073.N6_ImpContrEstColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Follows the same read and write pattern as N6_ImpContrEst, with its own column. Renaming
        ''' the column on dt740_073 means changing both the getter and the setter here.
        ''' </summary>
        Public Property N6_QuoRedImpSostCPB(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_QuoRedImpSostCPBColumn), dt740_073.N6_QuoRedImpSostCPBColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.N6_QuoRedImpSostCPBColumn), Value, dt740_073.N6_QuoRedImpSostCPBColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same Long accessor shape; this value is not derived from N6_QuoRedImpSostCPB or any
        ''' other column in this class.
        ''' </summary>
        Public Property N6_QuoImpSostCPB(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_QuoImpSostCPBColumn), dt740_073.N6_QuoImpSostCPBColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.N6_QuoImpSostCPBColumn), Value, dt740_073.N6_QuoImpSostCPBColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read and written on its own. Nothing here links it to the threshold or reduction columns
        ''' around it.
        ''' </summary>
        Public Property N6_QuoRedEffettCPB(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_QuoRedEffettCPBColumn), dt740_073.N6_QuoRedEffettCPBColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.N6_QuoRedEffettCPBColumn), Value, dt740_073.N6_QuoRedEffettCPBColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same Long accessor over its own column of dt740_073.
        ''' </summary>
        Public Property N6_QuoSogliaCPB(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_QuoSogliaCPBColumn), dt740_073.N6_QuoSogliaCPBColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.N6_QuoSogliaCPBColumn), Value, dt740_073.N6_QuoSogliaCPBColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Unlike its Long neighbours, this column goes through GetFieldDec and SetField(Of
        ''' Decimal), so fractional values are kept. A type change must update the return type, the
        ''' getter helper and the SetField type argument together.
        ''' </summary>
        Public Property N6_QuoMaggAccCPB(Optional ByVal bolNegative As Boolean = False) As Decimal
            Get
                Return GetFieldDec(Me(dt740_073.N6_QuoMaggAccCPBColumn), dt740_073.N6_QuoMaggAccCPBColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_073.N6_QuoMaggAccCPBColumn), Value, dt740_073.N6_QuoMaggAccCPBColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long accessor over its own column, following the same pattern as the N6_ fields above.
        ''' </summary>
        Public Property N6_RedEffettCPB_Ires(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_RedEffettCPB_IresColumn), dt740_073.N6_RedEffettCPB_IresColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.N6_RedEffettCPB_IresColumn), Value, dt740_073.N6_RedEffettCPB_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Decimal, like N6_QuoMaggAccCPB, and read through GetFieldDec with the same optional
        ''' flag.
        ''' </summary>
        Public Property PerPart(Optional ByVal bolNegative As Boolean = False) As Decimal
            Get
                Return GetFieldDec(Me(dt740_073.PerPartColumn), dt740_073.PerPartColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt740_073.PerPartColumn), Value, dt740_073.PerPartColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long accessor. CredACEInn and its totals below are separate columns, so writing ACE does
        ''' not change them.
        ''' </summary>
        Public Property ACE(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.ACEColumn), dt740_073.ACEColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.ACEColumn), Value, dt740_073.ACEColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same Long pattern for another independent column.
        ''' </summary>
        Public Property ReddEseZFU(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.ReddEseZFUColumn), dt740_073.ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.ReddEseZFUColumn), Value, dt740_073.ReddEseZFUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Its own column, distinct from TotReddAgeZES and from the numbered N1_ to N6_ columns
        ''' that follow.
        ''' </summary>
        Public Property ReddAgeZES(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.ReddAgeZESColumn), dt740_073.ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.ReddAgeZESColumn), Value, dt740_073.ReddAgeZESColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Stored in its own column. Nothing in this class adds up N1_ReddAgeZES to N6_ReddAgeZES,
        ''' so writing one of them leaves this total as it was unless a caller sets it too.
        ''' </summary>
        Public Property TotReddAgeZES(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.TotReddAgeZESColumn), dt740_073.TotReddAgeZESColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.TotReddAgeZESColumn), Value, dt740_073.TotReddAgeZESColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' N1_ReddAgeZES through N6_ReddAgeZES are six separate columns with identical accessors.
        ''' Each one relies on a matching column property existing on dt740_073.
        ''' </summary>
        Public Property N1_ReddAgeZES(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N1_ReddAgeZESColumn), dt740_073.N1_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.N1_ReddAgeZESColumn), Value, dt740_073.N1_ReddAgeZESColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Second of the numbered series, reading and writing only its own column.
        ''' </summary>
        Public Property N2_ReddAgeZES(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N2_ReddAgeZESColumn), dt740_073.N2_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.N2_ReddAgeZESColumn), Value, dt740_073.N2_ReddAgeZESColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Third of the numbered series, with the same optional flag on read.
        ''' </summary>
        Public Property N3_ReddAgeZES(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N3_ReddAgeZESColumn), dt740_073.N3_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.N3_ReddAgeZESColumn), Value, dt740_073.N3_ReddAgeZESColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Fourth of the numbered series.
        ''' </summary>
        Public Property N4_ReddAgeZES(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N4_ReddAgeZESColumn), dt740_073.N4_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.N4_ReddAgeZESColumn), Value, dt740_073.N4_ReddAgeZESColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Fifth of the numbered series.
        ''' </summary>
        Public Property N5_ReddAgeZES(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N5_ReddAgeZESColumn), dt740_073.N5_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.N5_ReddAgeZESColumn), Value, dt740_073.N5_ReddAgeZESColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last of the numbered series. A seventh entry would need both a new column on dt740_073
        ''' and a new property like this one.
        ''' </summary>
        Public Property N6_ReddAgeZES(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_ReddAgeZESColumn), dt740_073.N6_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.N6_ReddAgeZESColumn), Value, dt740_073.N6_ReddAgeZESColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long accessor. Its value is independent of TotCredACEInn and the numbered N1_ and N2_
        ''' CredACEInn columns.
        ''' </summary>
        Public Property CredACEInn(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.CredACEInnColumn), dt740_073.CredACEInnColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.CredACEInnColumn), Value, dt740_073.CredACEInnColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Total kept in its own column. Like TotReddAgeZES, it is not recomputed when the numbered
        ''' CredACEInn values are written.
        ''' </summary>
        Public Property TotCredACEInn(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.TotCredACEInnColumn), dt740_073.TotCredACEInnColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.TotCredACEInnColumn), Value, dt740_073.TotCredACEInnColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is still optional here, so N1_CredACEInn(True) is valid on read.
        ''' </summary>
        Public Property N1_CredACEInn(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N1_CredACEInnColumn), dt740_073.N1_CredACEInnColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt740_073.N1_CredACEInnColumn), Value, dt740_073.N1_CredACEInnColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This property declares no parameter, so callers cannot write N2_CredACEInn(True), and
        ''' every read is made with the flag False.
        ''' </summary>
        Public Property N2_CredACEInn() As Long
            Get
                ' The literal False takes the place of the optional argument that the other
                ' getters receive from the caller.
                Return GetFieldlong(Me(dt740_073.N2_CredACEInnColumn), dt740_073.N2_CredACEInnColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter works the same way as the setters with a parameter, since they ignore
                ' the flag on write too.
                SetField(Of Long)(Me(dt740_073.N2_CredACEInnColumn), Value, dt740_073.N2_CredACEInnColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
