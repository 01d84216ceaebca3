Partial Public Class ds740_006
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each amount below has the same two members. One is a read-write property that reads with
        ''' the negative option off. The other is a read-only overload that takes the option from
        ''' the caller. MinusvTOT is kept in its own column, and nothing in this class derives it
        ''' from MinusvEsenti or refreshes it when that changes.
        ''' </summary>
        Public Property MinusvTOT() As Long
            Get
                ' Me(column) returns DBNull.Value when the column holds no value. Turning that
                ' object into a Long is left entirely to GetFieldlong, which also receives the
                ' column name. The False here makes this getter behave exactly like
                ' MinusvTOT(False).
                Return MyBase.GetFieldlong(Me(Me.dt740_006.MinusvTOTColumn), Me.dt740_006.MinusvTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Values are typed Long, so only whole amounts can be stored, and a caller holding
                ' a fractional amount must round it before assigning. The column name goes to the
                ' base helper along with the value, so the column object and the name passed must
                ' always refer to the same column.
                MyBase.SetField(Of Long)(Me(Me.dt740_006.MinusvTOTColumn), value, Me.dt740_006.MinusvTOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only, so the negative option affects reads only and every write
        ''' goes through the parameterless property. Visual Basic tells the two apart only by the
        ''' Boolean argument, so a caller wanting the option must pass it explicitly. Renaming one
        ''' member without the other splits the pair.
        ''' </summary>
        Public ReadOnly Property MinusvTOT(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag reaches GetFieldlong unchanged. This overload differs from the
                ' read-write getter above only in that argument, so whatever True does to the
                ' returned amount is decided inside GetFieldlong, and it is decided the same way
                ' for every field in this row.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.MinusvTOTColumn), Me.dt740_006.MinusvTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every accessor in this group calls the helpers through MyBase, which binds to the
        ''' DataRowBase implementations even if _740_006Row declares an override. SpeAlb and the
        ''' other accessors that call Me.GetFieldlong would use such an override instead, so the two
        ''' groups can behave differently if one is ever added.
        ''' </summary>
        Public Property MinusvEsenti() As Long
            Get
                ' Me(column) reads the row's Default version. That is the proposed value while an
                ' edit begun with BeginEdit is open, and the current value otherwise. A read
                ' straight after an assignment inside the same edit therefore sees the new amount.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.MinusvEsentiColumn), Me.dt740_006.MinusvEsentiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The current cell is read as the first argument before SetField runs. On a row
                ' whose RowState is Deleted, the DataRow indexer throws
                ' DeletedRowInaccessibleException, and the setter fails before any value is passed
                ' on.
                MyBase.SetField(Of Long)(Me(Me.dt740_006.MinusvEsentiColumn), value, Me.dt740_006.MinusvEsentiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' MinusvEsenti(False) binds here and yields the same amount as the parameterless getter,
        ''' because both end in the same GetFieldlong call with False. Only True can make the two
        ''' readings differ.
        ''' </summary>
        Public ReadOnly Property MinusvEsenti(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell is located by the DataColumn object, not by the name string, so finding
                ' it does not depend on ColumnName. The name travels to GetFieldlong as a separate
                ' argument.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.MinusvEsentiColumn), Me.dt740_006.MinusvEsentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AmmNoDedBeniMat through AmmNoDed104 follow the same two-property pattern. A new field
        ''' added among them needs both forms, or calls to it that pass a Boolean argument will not
        ''' compile.
        ''' </summary>
        Public Property AmmNoDedBeniMat() As Long
            Get
                ' If dt740_006 is Nothing, the member access throws NullReferenceException before
                ' any cell is read. The getter has no fallback value for that case.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AmmNoDedBeniMatColumn), Me.dt740_006.AmmNoDedBeniMatColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The new amount must fit in a Long, from -9,223,372,036,854,775,808 to
                ' 9,223,372,036,854,775,807. The setter checks nothing itself, so any range or
                ' sign rule beyond that is left to SetField or to the column.
                MyBase.SetField(Of Long)(Me(Me.dt740_006.AmmNoDedBeniMatColumn), value, Me.dt740_006.AmmNoDedBeniMatColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing a variable rather than a literal, as in AmmNoDedBeniMat(showNegative), lets the
        ''' caller switch the option at run time. The same column is read either way.
        ''' </summary>
        Public ReadOnly Property AmmNoDedBeniMat(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AmmNoDedBeniMatColumn), Me.dt740_006.AmmNoDedBeniMatColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AmmNoDedBeniNoMat() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AmmNoDedBeniNoMatColumn), Me.dt740_006.AmmNoDedBeniNoMatColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_006.AmmNoDedBeniNoMatColumn), value, Me.dt740_006.AmmNoDedBeniNoMatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmNoDedBeniNoMat(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AmmNoDedBeniNoMatColumn), Me.dt740_006.AmmNoDedBeniNoMatColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AmmNoDed102bis() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AmmNoDed102bisColumn), Me.dt740_006.AmmNoDed102bisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField(Of Long) names its type argument explicitly here. SpeAlb and the
                ' accessors after it call SetField without one, which leaves the choice of target
                ' to overload resolution and inference from the Long argument.
                MyBase.SetField(Of Long)(Me(Me.dt740_006.AmmNoDed102bisColumn), value, Me.dt740_006.AmmNoDed102bisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmNoDed102bis(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AmmNoDed102bisColumn), Me.dt740_006.AmmNoDed102bisColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AmmNoDed_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AmmNoDed_c1Column), Me.dt740_006.AmmNoDed_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_006.AmmNoDed_c1Column), value, Me.dt740_006.AmmNoDed_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AmmNoDed_c1(True) and AmmNoDed_c1(False) read the same cell. The Boolean never selects a
        ''' different column or row version.
        ''' </summary>
        Public ReadOnly Property AmmNoDed_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AmmNoDed_c1Column), Me.dt740_006.AmmNoDed_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AmmNoDed104() As Long
            Get
                ' Neither the getters nor the setters here catch exceptions, so a failure in the
                ' DataRow indexer or in GetFieldlong reaches the caller unchanged.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AmmNoDed104Column), Me.dt740_006.AmmNoDed104Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_006.AmmNoDed104Column), value, Me.dt740_006.AmmNoDed104Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmNoDed104(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AmmNoDed104Column), Me.dt740_006.AmmNoDed104Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AmmNoDedTOT is stored like any other amount. No accessor here sums AmmNoDedBeniMat,
        ''' AmmNoDedBeniNoMat, AmmNoDed102bis, AmmNoDed_c1 or AmmNoDed104 into it, so setting one of
        ''' those leaves this column unchanged until a caller writes it.
        ''' </summary>
        Public Property AmmNoDedTOT() As Long
            Get
                ' The stored total is returned as is. With the components adding up to 160 and the
                ' total never written, this getter gives GetFieldlong's result for the unwritten
                ' cell, not 160.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AmmNoDedTOTColumn), Me.dt740_006.AmmNoDedTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing the total is the caller's job. With components of 100, 60, 0, 0 and 0,
                ' the row agrees only after AmmNoDedTOT = 160 is assigned. The setter does not
                ' compare the value with the components either, so assigning 170 is stored as
                ' given.
                MyBase.SetField(Of Long)(Me(Me.dt740_006.AmmNoDedTOTColumn), value, Me.dt740_006.AmmNoDedTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmNoDedTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AmmNoDedTOTColumn), Me.dt740_006.AmmNoDedTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VariazExArt_c1() As Long
            Get
                ' Each property must name its own ...Column in the getter, the setter and the
                ' overload. The compiler cannot tell when one of those references points at a
                ' neighbouring column such as VariazExArt_c2Column.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VariazExArt_c1Column), Me.dt740_006.VariazExArt_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_006.VariazExArt_c1Column), value, Me.dt740_006.VariazExArt_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VariazExArt_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VariazExArt_c1Column), Me.dt740_006.VariazExArt_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VariazExArt_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VariazExArt_c2Column), Me.dt740_006.VariazExArt_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_006.VariazExArt_c2Column), value, Me.dt740_006.VariazExArt_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VariazExArt_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VariazExArt_c2Column), Me.dt740_006.VariazExArt_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VariazExArt_c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VariazExArt_c3Column), Me.dt740_006.VariazExArt_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_006.VariazExArt_c3Column), value, Me.dt740_006.VariazExArt_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VariazExArt_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VariazExArt_c3Column), Me.dt740_006.VariazExArt_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VariazExArt_TOT is an independent column. Setting VariazExArt_c1, VariazExArt_c2 or
        ''' VariazExArt_c3 does not update it through this class, so any code that changes a
        ''' component must also write the total if the two are to agree.
        ''' </summary>
        Public Property VariazExArt_TOT() As Long
            Get
                ' Summing is not done here. For VariazExArt_c1 = 10, VariazExArt_c2 = 20 and
                ' VariazExArt_c3 = -5, a caller must compute 25 itself and assign it through the
                ' setter below.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VariazExArt_TOTColumn), Me.dt740_006.VariazExArt_TOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_006.VariazExArt_TOTColumn), value, Me.dt740_006.VariazExArt_TOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VariazExArt_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.VariazExArt_TOTColumn), Me.dt740_006.VariazExArt_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltreSpSost() As Long
            Get
                ' AltreSpSost, SpesePiuEs, CostiInd and AltreSpese are independent columns. None
                ' of their accessors reads or writes any other field, so they can be set in any
                ' order.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AltreSpSostColumn), Me.dt740_006.AltreSpSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_006.AltreSpSostColumn), value, Me.dt740_006.AltreSpSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreSpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AltreSpSostColumn), Me.dt740_006.AltreSpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpesePiuEs() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.SpesePiuEsColumn), Me.dt740_006.SpesePiuEsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_006.SpesePiuEsColumn), value, Me.dt740_006.SpesePiuEsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesePiuEs(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.SpesePiuEsColumn), Me.dt740_006.SpesePiuEsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CostiInd() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.CostiIndColumn), Me.dt740_006.CostiIndColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter returns nothing and does not report whether the cell actually
                ' changed. A caller that needs to know must compare readings taken before and
                ' after the assignment.
                MyBase.SetField(Of Long)(Me(Me.dt740_006.CostiIndColumn), value, Me.dt740_006.CostiIndColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiInd(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.CostiIndColumn), Me.dt740_006.CostiIndColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltreSpese() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AltreSpeseColumn), Me.dt740_006.AltreSpeseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_006.AltreSpeseColumn), value, Me.dt740_006.AltreSpeseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreSpese(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.AltreSpeseColumn), Me.dt740_006.AltreSpeseColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The entertainment amounts, SpeRappInded, SpeRappDed100, SpeDedParziale and
        ''' SpeDedParziale75, are four separate columns. This row neither splits one into the others
        ''' nor checks them against RapprLimDed.
        ''' </summary>
        Public Property SpeRappInded() As Long
            Get
                ' As with every getter here, nothing is cached. Each access goes back to the
                ' DataRow cell, so a value written by other code between two reads is seen by the
                ' second.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.SpeRappIndedColumn), Me.dt740_006.SpeRappIndedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_006.SpeRappIndedColumn), value, Me.dt740_006.SpeRappIndedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeRappInded(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.SpeRappIndedColumn), Me.dt740_006.SpeRappIndedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 100 here and the 75 in SpeDedParziale75 are not used as factors anywhere in these
        ''' accessors. They pass the Long to SetField and return GetFieldlong's result without
        ''' arithmetic of their own.
        ''' </summary>
        Public Property SpeRappDed100() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.SpeRappDed100Column), Me.dt740_006.SpeRappDed100Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_006.SpeRappDed100Column), value, Me.dt740_006.SpeRappDed100Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeRappDed100(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.SpeRappDed100Column), Me.dt740_006.SpeRappDed100Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeDedParziale() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.SpeDedParzialeColumn), Me.dt740_006.SpeDedParzialeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_006.SpeDedParzialeColumn), value, Me.dt740_006.SpeDedParzialeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeDedParziale(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.SpeDedParzialeColumn), Me.dt740_006.SpeDedParzialeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeDedParziale75() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.SpeDedParziale75Column), Me.dt740_006.SpeDedParziale75Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_006.SpeDedParziale75Column), value, Me.dt740_006.SpeDedParziale75Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeDedParziale75(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.SpeDedParziale75Column), Me.dt740_006.SpeDedParziale75Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RicGestCaratt is read and written with the same accessor pattern as the expense amounts.
        ''' Nothing in this class links it to RapprLimDed or to any other field.
        ''' </summary>
        Public Property RicGestCaratt() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.RicGestCarattColumn), Me.dt740_006.RicGestCarattColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_006.RicGestCarattColumn), value, Me.dt740_006.RicGestCarattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RicGestCaratt(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.RicGestCarattColumn), Me.dt740_006.RicGestCarattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RapprLimDed() As Long
            Get
                ' Each access calls MyBase.GetFieldlong again, so reading RapprLimDed repeatedly
                ' repeats the column lookup and the conversion. A caller that needs the value many
                ' times can keep it in a local.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.RapprLimDedColumn), Me.dt740_006.RapprLimDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_006.RapprLimDedColumn), value, Me.dt740_006.RapprLimDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RapprLimDed(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload closes the pattern for this group. A field added after RapprLimDed
                ' needs a read-write property and a matching ReadOnly overload, both pointing at
                ' the same new column.
                Return MyBase.GetFieldlong(Me(Me.dt740_006.RapprLimDedColumn), Me.dt740_006.RapprLimDedColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
