Option Strict On
Option Explicit On


Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _F24_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '''<summary>
        '''Represents the value of Filler138 in the current row.
        '''</summary> 
        Public Property Filler138() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.Filler138Column), Me.dtF24_088.Filler138Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.Filler138Column), value, Me.dtF24_088.Filler138Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of PerUltimo in the current row.
        '''</summary> 
        Public Property PerUltimo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.PerUltimoColumn), Me.dtF24_088.PerUltimoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.PerUltimoColumn), value, Me.dtF24_088.PerUltimoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of FlagVarPer in the current row.
        '''</summary> 
        Public Property FlagVarPer() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.FlagVarPerColumn), Me.dtF24_088.FlagVarPerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.FlagVarPerColumn), value, Me.dtF24_088.FlagVarPerColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler068 in the current row.
        '''</summary> 
        Public Property Filler068() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler068Column), Me.dtF24_088.Filler068Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.Filler068Column), value, Me.dtF24_088.Filler068Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler069 in the current row.
        '''</summary> 
        Public Property Filler069() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler069Column), Me.dtF24_088.Filler069Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.Filler069Column), value, Me.dtF24_088.Filler069Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler070 in the current row.
        '''</summary> 
        Public Property Filler070() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.Filler070Column), Me.dtF24_088.Filler070Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.Filler070Column), value, Me.dtF24_088.Filler070Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of NumGG in the current row.
        '''</summary> 
        Public Property NumGG() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.NumGGColumn), Me.dtF24_088.NumGGColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.NumGGColumn), value, Me.dtF24_088.NumGGColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Magg in the current row.
        '''</summary> 
        Public Property Magg() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.MaggColumn), Me.dtF24_088.MaggColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.MaggColumn), value, Me.dtF24_088.MaggColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler071 in the current row.
        '''</summary> 
        Public Property Filler071() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler071Column), Me.dtF24_088.Filler071Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.Filler071Column), value, Me.dtF24_088.Filler071Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler072 in the current row.
        '''</summary> 
        Public Property Filler072() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler072Column), Me.dtF24_088.Filler072Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.Filler072Column), value, Me.dtF24_088.Filler072Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler073 in the current row.
        '''</summary> 
        Public Property Filler073() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.Filler073Column), Me.dtF24_088.Filler073Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.Filler073Column), value, Me.dtF24_088.Filler073Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of NumGGIva in the current row.
        '''</summary> 
        Public Property NumGGIva() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.NumGGIvaColumn), Me.dtF24_088.NumGGIvaColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.NumGGIvaColumn), value, Me.dtF24_088.NumGGIvaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of MaggIva in the current row.
        '''</summary> 
        Public Property MaggIva() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.MaggIvaColumn), Me.dtF24_088.MaggIvaColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.MaggIvaColumn), value, Me.dtF24_088.MaggIvaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of FlagVarIva in the current row.
        '''</summary> 
        Public Property FlagVarIva() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.FlagVarIvaColumn), Me.dtF24_088.FlagVarIvaColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.FlagVarIvaColumn), value, Me.dtF24_088.FlagVarIvaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler074 in the current row.
        '''</summary> 
        Public Property Filler074() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler074Column), Me.dtF24_088.Filler074Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.Filler074Column), value, Me.dtF24_088.Filler074Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler075 in the current row.
        '''</summary> 
        Public Property Filler075() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.Filler075Column), Me.dtF24_088.Filler075Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.Filler075Column), value, Me.dtF24_088.Filler075Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler076 in the current row.
        '''</summary> 
        Public Property Filler076() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.Filler076Column), Me.dtF24_088.Filler076Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.Filler076Column), value, Me.dtF24_088.Filler076Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler084 in the current row.
        '''</summary> 
        Public Property Filler084() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler084Column), Me.dtF24_088.Filler084Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.Filler084Column), value, Me.dtF24_088.Filler084Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler085 in the current row.
        '''</summary> 
        Public Property Filler085() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler085Column), Me.dtF24_088.Filler085Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.Filler085Column), value, Me.dtF24_088.Filler085Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler086 in the current row.
        '''</summary> 
        Public Property Filler086() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.Filler086Column), Me.dtF24_088.Filler086Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.Filler086Column), value, Me.dtF24_088.Filler086Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler087 in the current row.
        '''</summary> 
        Public Property Filler087() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.Filler087Column), Me.dtF24_088.Filler087Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.Filler087Column), value, Me.dtF24_088.Filler087Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler088 in the current row.
        '''</summary> 
        Public Property Filler088() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.Filler088Column), Me.dtF24_088.Filler088Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.Filler088Column), value, Me.dtF24_088.Filler088Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler089 in the current row.
        '''</summary> 
        Public Property Filler089() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler089Column), Me.dtF24_088.Filler089Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.Filler089Column), value, Me.dtF24_088.Filler089Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler090 in the current row.
        '''</summary> 
        Public Property Filler090() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler090Column), Me.dtF24_088.Filler090Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.Filler090Column), value, Me.dtF24_088.Filler090Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler091 in the current row.
        '''</summary> 
        Public Property Filler091() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.Filler091Column), Me.dtF24_088.Filler091Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.Filler091Column), value, Me.dtF24_088.Filler091Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler092 in the current row.
        '''</summary> 
        Public Property Filler092() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.Filler092Column), Me.dtF24_088.Filler092Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.Filler092Column), value, Me.dtF24_088.Filler092Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler093 in the current row.
        '''</summary> 
        Public Property Filler093() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.Filler093Column), Me.dtF24_088.Filler093Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.Filler093Column), value, Me.dtF24_088.Filler093Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of FlagVarUni in the current row.
        '''</summary> 
        Public Property FlagVarUni() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.FlagVarUniColumn), Me.dtF24_088.FlagVarUniColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.FlagVarUniColumn), value, Me.dtF24_088.FlagVarUniColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler094 in the current row.
        '''</summary> 
        Public Property Filler094() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler094Column), Me.dtF24_088.Filler094Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.Filler094Column), value, Me.dtF24_088.Filler094Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler097 in the current row.
        '''</summary> 
        Public Property Filler097() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler097Column), Me.dtF24_088.Filler097Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.Filler097Column), value, Me.dtF24_088.Filler097Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler098 in the current row.
        '''</summary> 
        Public Property Filler098() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler098Column), Me.dtF24_088.Filler098Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.Filler098Column), value, Me.dtF24_088.Filler098Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler099 in the current row.
        '''</summary> 
        Public Property Filler099() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler099Column), Me.dtF24_088.Filler099Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.Filler099Column), value, Me.dtF24_088.Filler099Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler100 in the current row.
        '''</summary> 
        Public Property Filler100() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler100Column), Me.dtF24_088.Filler100Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.Filler100Column), value, Me.dtF24_088.Filler100Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler106 in the current row.
        '''</summary> 
        Public Property Filler106() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler106Column), Me.dtF24_088.Filler106Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.Filler106Column), value, Me.dtF24_088.Filler106Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler095 in the current row.
        '''</summary> 
        Public Property Filler095() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.Filler095Column), Me.dtF24_088.Filler095Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.Filler095Column), value, Me.dtF24_088.Filler095Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler096 in the current row.
        '''</summary> 
        Public Property Filler096() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.Filler096Column), Me.dtF24_088.Filler096Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dtF24_088.Filler096Column), value, Me.dtF24_088.Filler096Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler101 in the current row.
        '''</summary> 
        Public Property Filler101() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler101Column), Me.dtF24_088.Filler101Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.Filler101Column), value, Me.dtF24_088.Filler101Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the value of Filler024 in the current row.
        '''</summary> 
        Public Property Filler024() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler024Column), Me.dtF24_088.Filler024Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_088.Filler024Column), value, Me.dtF24_088.Filler024Column.ColumnName)
            End Set
        End Property

    End Class

End Class
