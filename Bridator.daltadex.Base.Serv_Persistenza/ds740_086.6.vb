' Adds typed accessors to the row class of ds740_086 for five of its columns, reaching each column
' through the table object held in dt740_086. Each getter passes the row's current cell and the
' column name to a DataRowBase read helper for the property's type. Each setter passes the new
' value and the column name to SetField.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_086
    Inherits DataSetBase

    Partial Public Class _740_086Row
        Inherits DataRowBase

        ''' <summary>
        ''' Numero Modelli Compatibilita' Previdenziale
        ''' </summary>
        Public Property D_NumModCP() As Short
            Get
                Return GetFieldShort(Me(dt740_086.D_NumModCPColumn), dt740_086.D_NumModCPColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Writes go through the same column object and name that the getter reads, so both
                ' directions always address the same cell.
                SetField(Me(dt740_086.D_NumModCPColumn), Value, dt740_086.D_NumModCPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Codice Compatibilita' Previdenziale
        ''' </summary>
        Public Property D_CP() As Decimal
            Get
                ' Passes False as the flag, so reading D_CP gives the same result as D_CP(False).
                Return GetFieldDec(Me(dt740_086.D_CPColumn), dt740_086.D_CPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_086.D_CPColumn), Value, dt740_086.D_CPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that forwards the caller's flag to GetFieldDec; values are written
        ''' only through the parameterless D_CP.
        ''' </summary>
        Public ReadOnly Property D_CP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_086.D_CPColumn), dt740_086.D_CPColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_086.Sys_NumArcColumn), dt740_086.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_086.Sys_NumArcColumn), Value, dt740_086.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt740_086.Sys_IdentityColumn), dt740_086.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt740_086.Sys_IdentityColumn), Value, dt740_086.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt740_086.Sys_NumDicColumn), dt740_086.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt740_086.Sys_NumDicColumn), Value, dt740_086.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
