' Typed accessors on a DataSet row class, where each property reads or writes one column of the
' current row. Each accessor takes the row's current cell through the DataRow indexer, using a
' column object from dt740_006, and passes that cell and the column's name to helpers inherited
' from the base row class. Long columns come in pairs: a read/write property that always passes
' False as the last argument of GetFieldlong, and a read-only overload that passes the caller's
' bolNegative unchanged. String, Short and Integer columns have only the read/write form. Every
' setter goes through SetField with the same cell-and-name arguments, and the properties keep no
' state of their own.
Option Strict Off
Option Explicit On

Partial Public Class ds740_006
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' For a given row, the getter's fixed False makes S37Diff and S37Diff(False) return the
        ''' same value.
        ''' </summary>
        Public Property S37Diff() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.S37DiffColumn), Me.dt740_006.S37DiffColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The current cell value goes to SetField along with the new value and the column
                ' name. Both references must name the same column, or a write would target one
                ' column and report another.
                Me.SetField(Me(Me.dt740_006.S37DiffColumn), value, Me.dt740_006.S37DiffColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloading by parameter lets the flagged read share the property's name. Because this
        ''' form is ReadOnly, any assignment has to use the parameterless S37Diff.
        ''' </summary>
        Public ReadOnly Property S37Diff(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.S37DiffColumn), Me.dt740_006.S37DiffColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S37PatrNetto() As Long
            Get
                ' The column object supplies both the indexer key and the name string, so renaming
                ' the column in dt740_006 keeps the two in step.
                Return Me.GetFieldlong(Me(Me.dt740_006.S37PatrNettoColumn), Me.dt740_006.S37PatrNettoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_006.S37PatrNettoColumn), value, Me.dt740_006.S37PatrNettoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S37PatrNetto(bolNegative As Boolean) As Long
            Get
                ' This getter and the one above read the same cell and differ only in the flag
                ' passed to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt740_006.S37PatrNettoColumn), Me.dt740_006.S37PatrNettoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S37MinImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.S37MinImpColumn), Me.dt740_006.S37MinImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter takes a Long even when called on a row obtained elsewhere, and it
                ' writes through SetField like every other column here.
                Me.SetField(Me(Me.dt740_006.S37MinImpColumn), value, Me.dt740_006.S37MinImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S37MinImp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.S37MinImpColumn), Me.dt740_006.S37MinImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S37Rend() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.S37RendColumn), Me.dt740_006.S37RendColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_006.S37RendColumn), value, Me.dt740_006.S37RendColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S37Rend(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.S37RendColumn), Me.dt740_006.S37RendColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S37EccRiportata and S37EccRip below are bound to different column objects, so writing
        ''' one does not change the other.
        ''' </summary>
        Public Property S37EccRiportata() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.S37EccRiportataColumn), Me.dt740_006.S37EccRiportataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_006.S37EccRiportataColumn), value, Me.dt740_006.S37EccRiportataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S37EccRiportata(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.S37EccRiportataColumn), Me.dt740_006.S37EccRiportataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Nothing in this class derives S37RendTot from S37Rend or S37RendUt, so whatever fills
        ''' the row must set it directly.
        ''' </summary>
        Public Property S37RendTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.S37RendTotColumn), Me.dt740_006.S37RendTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_006.S37RendTotColumn), value, Me.dt740_006.S37RendTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S37RendTot(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.S37RendTotColumn), Me.dt740_006.S37RendTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S37RendUt() As Long
            Get
                ' S37RendUt is read with the flag fixed at False, the same as every other
                ' parameterless Long getter in this class.
                Return Me.GetFieldlong(Me(Me.dt740_006.S37RendUtColumn), Me.dt740_006.S37RendUtColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_006.S37RendUtColumn), value, Me.dt740_006.S37RendUtColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S37RendUt(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.S37RendUtColumn), Me.dt740_006.S37RendUtColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S37EccRip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.S37EccRipColumn), Me.dt740_006.S37EccRipColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_006.S37EccRipColumn), value, Me.dt740_006.S37EccRipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S37EccRip(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.S37EccRipColumn), Me.dt740_006.S37EccRipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GetFieldString takes only the cell and the name, so this text column has no bolNegative
        ''' overload.
        ''' </summary>
        Public Property S37CodEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.S37CodEstColumn), Me.dt740_006.S37CodEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_006.S37CodEstColumn), value, Me.dt740_006.S37CodEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AgevACE follows the same Long pair pattern as the S37 columns, with a read/write form
        ''' and a flagged read-only form.
        ''' </summary>
        Public Property AgevACE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.AgevACEColumn), Me.dt740_006.AgevACEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_006.AgevACEColumn), value, Me.dt740_006.AgevACEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AgevACE(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.AgevACEColumn), Me.dt740_006.AgevACEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The property type is Short, so values outside the Short range cannot be stored through
        ''' this setter without a conversion at the caller.
        ''' </summary>
        Public Property ErogLib_c2_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_006.ErogLib_c2_FlagColumn), Me.dt740_006.ErogLib_c2_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_006.ErogLib_c2_FlagColumn), value, Me.dt740_006.ErogLib_c2_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is read and written as text, unlike the Integer system columns Sys_Identity
        ''' and Sys_NumDic that follow.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.Sys_NumArcColumn), Me.dt740_006.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_006.Sys_NumArcColumn), value, Me.dt740_006.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter is public and goes through the same SetField path as the data columns.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_006.Sys_IdentityColumn), Me.dt740_006.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt740_006.Sys_IdentityColumn), value, Me.dt740_006.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                ' GetFieldInt, like GetFieldShort, takes no flag argument, so Integer and Short
                ' columns have no overload.
                Return Me.GetFieldInt(Me(Me.dt740_006.Sys_NumDicColumn), Me.dt740_006.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt740_006.Sys_NumDicColumn), value, Me.dt740_006.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
