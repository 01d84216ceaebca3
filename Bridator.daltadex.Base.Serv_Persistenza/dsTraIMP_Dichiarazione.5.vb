' Gives typed access to the columns of one IMP_044 row, reading through the base-class helpers
' GetFieldlong, GetFieldString, GetFieldShort and GetFieldInt and writing through SetField. Each
' accessor passes the helper both the row's raw cell value and that column's name. Int64 columns
' come in pairs: a read/write property that passes False as the helper's last argument, and a
' read-only overload that forwards the caller's bolNegative flag instead. The CausaEsclStudi
' setter screens the value against a fixed list before writing, and a relation property links the
' row to its IMP_001 parent row.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IMP_044Row
        Inherits DataRowBase

#Region " Proprietà "

        ''' <summary>
        ''' The getter hands GetFieldlong the cell's raw value, which may be DBNull, together with
        ''' the column name, and always passes False as the flag. How that flag changes the returned
        ''' number is decided inside GetFieldlong.
        ''' </summary>
        Public Property CostiMatPrime() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.CostiMatPrimeColumn), Me.dtIMP_044.CostiMatPrimeColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                ' Writes go through SetField rather than the row indexer, so the base class
                ' handles every assignment for this column.
                MyBase.SetField(Me(Me.dtIMP_044.CostiMatPrimeColumn), Value, Me.dtIMP_044.CostiMatPrimeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses the same column as the property above but lets the caller choose the flag. Because
        ''' it has no setter, writes must go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property CostiMatPrime(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.CostiMatPrimeColumn), Me.dtIMP_044.CostiMatPrimeColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Follows the CostiMatPrime pattern exactly. The getter, setter and overload must all name
        ''' the same dtIMP_044 column, or reads and writes would touch different cells.
        ''' </summary>
        Public Property SpeRappDed100() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.SpeRappDed100Column), Me.dtIMP_044.SpeRappDed100Column.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dtIMP_044.SpeRappDed100Column), Value, Me.dtIMP_044.SpeRappDed100Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeRappDed100(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.SpeRappDed100Column), Me.dtIMP_044.SpeRappDed100Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property SpeDedParziale() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.SpeDedParzialeColumn), Me.dtIMP_044.SpeDedParzialeColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dtIMP_044.SpeDedParzialeColumn), Value, Me.dtIMP_044.SpeDedParzialeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeDedParziale(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.SpeDedParzialeColumn), Me.dtIMP_044.SpeDedParzialeColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' This is a separate column from SpeDedParziale, even though the property names share a
        ''' prefix.
        ''' </summary>
        Public Property SpeDedParziale75() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.SpeDedParziale75Column), Me.dtIMP_044.SpeDedParziale75Column.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dtIMP_044.SpeDedParziale75Column), Value, Me.dtIMP_044.SpeDedParziale75Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeDedParziale75(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.SpeDedParziale75Column), Me.dtIMP_044.SpeDedParziale75Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property RicGestCaratt() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.RicGestCarattColumn), Me.dtIMP_044.RicGestCarattColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dtIMP_044.RicGestCarattColumn), Value, Me.dtIMP_044.RicGestCarattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RicGestCaratt(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.RicGestCarattColumn), Me.dtIMP_044.RicGestCarattColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property RapprLimDed() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.RapprLimDedColumn), Me.dtIMP_044.RapprLimDedColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dtIMP_044.RapprLimDedColumn), Value, Me.dtIMP_044.RapprLimDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RapprLimDed(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.RapprLimDedColumn), Me.dtIMP_044.RapprLimDedColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' The SpeAlb and SpeAlbDed pairs each bind to their own column; editing one never affects
        ''' the other.
        ''' </summary>
        Public Property SpeAlb() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.SpeAlbColumn), Me.dtIMP_044.SpeAlbColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dtIMP_044.SpeAlbColumn), Value, Me.dtIMP_044.SpeAlbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeAlb(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.SpeAlbColumn), Me.dtIMP_044.SpeAlbColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property SpeAlbDed() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.SpeAlbDedColumn), Me.dtIMP_044.SpeAlbDedColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dtIMP_044.SpeAlbDedColumn), Value, Me.dtIMP_044.SpeAlbDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeAlbDed(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.SpeAlbDedColumn), Me.dtIMP_044.SpeAlbDedColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' This text column has no bolNegative overload, because GetFieldString takes no flag
        ''' argument.
        ''' </summary>
        Public Property RegForfSucc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIMP_044.RegForfSuccColumn), Me.dtIMP_044.RegForfSuccColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIMP_044.RegForfSuccColumn), Value, Me.dtIMP_044.RegForfSuccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the same Int64 pair pattern, bound to SpPubblicitaColumn.
        ''' </summary>
        Public Property SpPubblicita() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.SpPubblicitaColumn), Me.dtIMP_044.SpPubblicitaColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dtIMP_044.SpPubblicitaColumn), Value, Me.dtIMP_044.SpPubblicitaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpPubblicita(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.SpPubblicitaColumn), Me.dtIMP_044.SpPubblicitaColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' The positive (CompPos) and negative (CompNeg) components are stored in two distinct
        ''' columns. The parameterless getter of each passes False, like the other Int64 columns.
        ''' </summary>
        Public Property CompPosDivAltAPF() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.CompPosDivAltAPFColumn), Me.dtIMP_044.CompPosDivAltAPFColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dtIMP_044.CompPosDivAltAPFColumn), Value, Me.dtIMP_044.CompPosDivAltAPFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPosDivAltAPF(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.CompPosDivAltAPFColumn), Me.dtIMP_044.CompPosDivAltAPFColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property CompNegDivAltAPF() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.CompNegDivAltAPFColumn), Me.dtIMP_044.CompNegDivAltAPFColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dtIMP_044.CompNegDivAltAPFColumn), Value, Me.dtIMP_044.CompNegDivAltAPFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompNegDivAltAPF(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.CompNegDivAltAPFColumn), Me.dtIMP_044.CompNegDivAltAPFColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' This Int16 column is read through GetFieldShort, which takes no flag, so there is no
        ''' overload.
        ''' </summary>
        Public Property CausaEsclStudi() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dtIMP_044.CausaEsclStudiColumn), Me.dtIMP_044.CausaEsclStudiColumn.ColumnName)
            End Get

            Set(ByVal Value As Int16)
                ' The check is a substring test on the pipe-joined text. Because that text holds
                ' only digits and bars, a value passes exactly when its decimal form is 0 through
                ' 7 or 14. For example, 14 and 4 pass, while 8, 10 and -1 fail, since "10" and "-"
                ' never occur in the list.
                If Not "0|1|2|3|4|5|6|7|14".Contains(Value.ToString) Then
                    ' A rejected value produces a modal message box naming the value and the
                    ' column. No exception is raised, so the caller cannot tell from the call that
                    ' the write was skipped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CausaEsclStudi della tabella IMP_044", Value.ToString), MsgBoxStyle.OkOnly, Nothing)
                    ' Leaving here skips SetField, so the column keeps its previous value.
                    Exit Property
                End If
                ' Only values that passed the list check reach this write.
                MyBase.SetField(Me(Me.dtIMP_044.CausaEsclStudiColumn), Value, Me.dtIMP_044.CausaEsclStudiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Sys_ columns use the same getter and setter pattern, with String and Int32 helpers,
        ''' and no validation.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIMP_044.Sys_NumArcColumn), Me.dtIMP_044.Sys_NumArcColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIMP_044.Sys_NumArcColumn), Value, Me.dtIMP_044.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is read as Int32 through GetFieldInt, which takes no flag.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dtIMP_044.Sys_IdentityColumn), Me.dtIMP_044.Sys_IdentityColumn.ColumnName)
            End Get

            Set(ByVal Value As Int32)
                MyBase.SetField(Me(Me.dtIMP_044.Sys_IdentityColumn), Value, Me.dtIMP_044.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dtIMP_044.Sys_NumDicColumn), Me.dtIMP_044.Sys_NumDicColumn.ColumnName)
            End Get

            Set(ByVal Value As Int32)
                MyBase.SetField(Me(Me.dtIMP_044.Sys_NumDicColumn), Value, Me.dtIMP_044.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Relazioni "

        ''' <summary>
        ''' Navigates the data relation named "IMP_001IMP_044" from the table's ParentRelations. The
        ''' name must match the relation defined on the dataset.
        ''' </summary>
        Public Property _IMP_001RowParent() As _IMP_001Row
            Get
                ' DirectCast yields Nothing when the row has no parent. If the parent row is not
                ' an _IMP_001Row, it throws an InvalidCastException instead.
                Return DirectCast(Me.GetParentRow(Me.Table.ParentRelations("IMP_001IMP_044")), _IMP_001Row)
            End Get

            Set(ByVal Value As _IMP_001Row)
                ' Setting the parent through the named relation links this row to the given
                ' IMP_001 row by its key columns. The foreign key never needs to be written
                ' directly.
                MyBase.SetParentRow(Value, Me.Table.ParentRelations("IMP_001IMP_044"))
            End Set
        End Property

#End Region

    End Class

End Class
