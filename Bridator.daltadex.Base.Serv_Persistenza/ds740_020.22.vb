' Gives typed access to one row of ds740_020. Each property reads or writes a single column by
' passing the column's current cell value and its name to the inherited helpers GetFieldlong,
' GetFieldString, GetFieldShort and SetField. The column objects all come from dt740_020. Long
' columns get two accessors: a read/write form that always passes False as the third GetFieldlong
' argument, and a read-only form that forwards the caller's bolNegative flag instead. String and
' Short columns have one read/write accessor and no flag. No property keeps state of its own, so
' the row's cells are the only storage.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
    Inherits DataSetBase

#Region "Nested type: _740_020Row"

    Partial Public Class _740_020Row
        Inherits DataRowBase

        ''' <summary>
        ''' Parameterless accessor. Its getter fixes the GetFieldlong flag at False, so
        ''' row.C16TassOrd and row.C16TassOrd(False) pass identical arguments to the helper.
        ''' </summary>
        Public Overloads Property C16TassOrd() As Long
            Get
                ' The helper gets both the raw cell object from Item and the column name. Both
                ' must refer to the same column, or a value would be reported under another
                ' field's name.
                Return Me.GetFieldlong(Me.Item(dt740_020.C16TassOrdColumn), dt740_020.C16TassOrdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Every write to this column goes through this setter. It hands SetField the
                ' existing cell content, the new Long and the column name, in that order.
                Me.SetField(Me.Item(dt740_020.C16TassOrdColumn), value, dt740_020.C16TassOrdColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that is called with an explicit flag, e.g. row.C16TassOrd(True). It
        ''' has no setter, so assigning through it does not compile and writes must use the
        ''' parameterless form.
        ''' </summary>
        Public Overloads ReadOnly Property C16TassOrd(ByVal bolNegative As Boolean) As Long
            Get
                ' The only difference from the parameterless getter is that bolNegative replaces
                ' the fixed False.
                Return Me.GetFieldlong(Me.Item(dt740_020.C16TassOrdColumn), dt740_020.C16TassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same two-accessor pattern, bound to C16ImpSostColumn. When adding a Long column, copy
        ''' both forms and change every column reference: each getter and the setter name the column
        ''' twice.
        ''' </summary>
        Public Overloads Property C16ImpSost() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16ImpSostColumn), dt740_020.C16ImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C16ImpSostColumn), value, dt740_020.C16ImpSostColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of C16ImpSostColumn. The flag is passed straight to GetFieldlong; this code
        ''' does nothing else with it.
        ''' </summary>
        Public Overloads ReadOnly Property C16ImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16ImpSostColumn), dt740_020.C16ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair bound to C16RitImpSostColumn, with the same False default in the parameterless
        ''' getter.
        ''' </summary>
        Public Overloads Property C16RitImpSost() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16RitImpSostColumn), dt740_020.C16RitImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C16RitImpSostColumn), value, dt740_020.C16RitImpSostColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property C16RitImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16RitImpSostColumn), dt740_020.C16RitImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to C16ImpSostDebColumn. C16ImpSosDeb further down uses C16ImpSosDebColumn instead,
        ''' so each property reaches only its own column member and the two must not be swapped when
        ''' editing.
        ''' </summary>
        Public Overloads Property C16ImpSostDeb() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16ImpSostDebColumn), dt740_020.C16ImpSostDebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C16ImpSostDebColumn), value, dt740_020.C16ImpSostDebColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of C16ImpSostDebColumn.
        ''' </summary>
        Public Overloads ReadOnly Property C16ImpSostDeb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16ImpSostDebColumn), dt740_020.C16ImpSostDebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String column. It has no Overloads keyword because there is only one form, and
        ''' GetFieldString takes no sign flag.
        ''' </summary>
        Public Property C16_BarTassord() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_020.C16_BarTassordColumn), dt740_020.C16_BarTassordColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The String value, including Nothing, is passed to SetField as is. Any conversion
                ' of an empty or missing value is left to that helper.
                Me.SetField(Me.Item(dt740_020.C16_BarTassordColumn), value, dt740_020.C16_BarTassordColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Second String column. It follows the same single-accessor pattern with its own column
        ''' member C16_BarTasssostColumn.
        ''' </summary>
        Public Property C16_BarTasssost() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_020.C16_BarTasssostColumn), dt740_020.C16_BarTasssostColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_020.C16_BarTasssostColumn), value, dt740_020.C16_BarTasssostColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Third String column, C16_BarAssReqColumn. Reads and writes go through the same two
        ''' helpers as the other String properties.
        ''' </summary>
        Public Property C16_BarAssReq() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_020.C16_BarAssReqColumn), dt740_020.C16_BarAssReqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt740_020.C16_BarAssReqColumn), value, dt740_020.C16_BarAssReqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair over C16SommeAssTOColumn. Reading it without arguments is equivalent to
        ''' calling C16SommeAssTO(False).
        ''' </summary>
        Public Overloads Property C16SommeAssTO() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16SommeAssTOColumn), dt740_020.C16SommeAssTOColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C16SommeAssTOColumn), value, dt740_020.C16SommeAssTOColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards bolNegative to GetFieldlong for C16SommeAssTOColumn.
        ''' </summary>
        Public Overloads ReadOnly Property C16SommeAssTO(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16SommeAssTOColumn), dt740_020.C16SommeAssTOColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to C16ImpSosDebColumn, not C16ImpSostDebColumn. Reads and writes here never touch
        ''' the C16ImpSostDeb column.
        ''' </summary>
        Public Overloads Property C16ImpSosDeb() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16ImpSosDebColumn), dt740_020.C16ImpSosDebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C16ImpSosDebColumn), value, dt740_020.C16ImpSosDebColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property C16ImpSosDeb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16ImpSosDebColumn), dt740_020.C16ImpSosDebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over C16EccImpColumn, built the same way as the others.
        ''' </summary>
        Public Overloads Property C16EccImp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16EccImpColumn), dt740_020.C16EccImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C16EccImpColumn), value, dt740_020.C16EccImpColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property C16EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16EccImpColumn), dt740_020.C16EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column read through GetFieldShort. Like the String columns it has a single form
        ''' and no flag.
        ''' </summary>
        Public Property NumInsUltRighiC16() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt740_020.NumInsUltRighiC16Column), dt740_020.NumInsUltRighiC16Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The setter takes a Short. A caller holding a larger integer must convert it
                ' first, and a value outside -32768 to 32767 raises OverflowException at that
                ' conversion, before SetField is reached.
                Me.SetField(Me.Item(dt740_020.NumInsUltRighiC16Column), value, dt740_020.NumInsUltRighiC16Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' C5_LavSport sits among the C16 members. Its position has no effect on behaviour because
        ''' each property addresses its column through a column object, not by ordinal.
        ''' </summary>
        Public Overloads Property C5_LavSport() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C5_LavSportColumn), dt740_020.C5_LavSportColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C5_LavSportColumn), value, dt740_020.C5_LavSportColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of C5_LavSportColumn.
        ''' </summary>
        Public Overloads ReadOnly Property C5_LavSport(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C5_LavSportColumn), dt740_020.C5_LavSportColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First of the C16Tot... Long pairs. Each pair reads and writes only its own column.
        ''' Nothing here keeps a total in step with the individual C16 fields, so whatever fills
        ''' these columns sets their values.
        ''' </summary>
        Public Overloads Property C16TotReddSettTur() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16TotReddSettTurColumn), dt740_020.C16TotReddSettTurColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C16TotReddSettTurColumn), value, dt740_020.C16TotReddSettTurColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of C16TotReddSettTurColumn.
        ''' </summary>
        Public Overloads ReadOnly Property C16TotReddSettTur(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16TotReddSettTurColumn), dt740_020.C16TotReddSettTurColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over C16TotTassOrdColumn. It is separate from C16TassOrd, which uses
        ''' C16TassOrdColumn.
        ''' </summary>
        Public Overloads Property C16TotTassOrd() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16TotTassOrdColumn), dt740_020.C16TotTassOrdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C16TotTassOrdColumn), value, dt740_020.C16TotTassOrdColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property C16TotTassOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16TotTassOrdColumn), dt740_020.C16TotTassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over C16TotImpSostColumn. It is separate from C16ImpSost.
        ''' </summary>
        Public Overloads Property C16TotImpSost() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16TotImpSostColumn), dt740_020.C16TotImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C16TotImpSostColumn), value, dt740_020.C16TotImpSostColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property C16TotImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16TotImpSostColumn), dt740_020.C16TotImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over C16TotRitImpSostColumn. It is separate from C16RitImpSost.
        ''' </summary>
        Public Overloads Property C16TotRitImpSost() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16TotRitImpSostColumn), dt740_020.C16TotRitImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C16TotRitImpSostColumn), value, dt740_020.C16TotRitImpSostColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of C16TotRitImpSostColumn.
        ''' </summary>
        Public Overloads ReadOnly Property C16TotRitImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C16TotRitImpSostColumn), dt740_020.C16TotRitImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second Short column, with the same single accessor and range limit as NumInsUltRighiC16.
        ''' </summary>
        Public Property NumInsUltRighiC17() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt740_020.NumInsUltRighiC17Column), dt740_020.NumInsUltRighiC17Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(dt740_020.NumInsUltRighiC17Column), value, dt740_020.NumInsUltRighiC17Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of the C17 Long pairs. The parameterless getter passes False and the overload
        ''' passes the caller's flag, as in the C16 group.
        ''' </summary>
        Public Overloads Property C17MaggReddImp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C17MaggReddImpColumn), dt740_020.C17MaggReddImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C17MaggReddImpColumn), value, dt740_020.C17MaggReddImpColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property C17MaggReddImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C17MaggReddImpColumn), dt740_020.C17MaggReddImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over C17RiduzReddImpColumn. It is independent of C17MaggReddImp: setting one
        ''' does not change the other.
        ''' </summary>
        Public Overloads Property C17RiduzReddImp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C17RiduzReddImpColumn), dt740_020.C17RiduzReddImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C17RiduzReddImpColumn), value, dt740_020.C17RiduzReddImpColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property C17RiduzReddImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C17RiduzReddImpColumn), dt740_020.C17RiduzReddImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over C17TotBenefBaseColumn.
        ''' </summary>
        Public Overloads Property C17TotBenefBase() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C17TotBenefBaseColumn), dt740_020.C17TotBenefBaseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C17TotBenefBaseColumn), value, dt740_020.C17TotBenefBaseColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property C17TotBenefBase(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C17TotBenefBaseColumn), dt740_020.C17TotBenefBaseColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over C17TotBenefInfMilColumn.
        ''' </summary>
        Public Overloads Property C17TotBenefInfMil() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C17TotBenefInfMilColumn), dt740_020.C17TotBenefInfMilColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C17TotBenefInfMilColumn), value, dt740_020.C17TotBenefInfMilColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property C17TotBenefInfMil(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C17TotBenefInfMilColumn), dt740_020.C17TotBenefInfMilColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over C17TotBenefSupMilColumn. Like its neighbours, it stores whatever value is
        ''' written, and this code applies no check between it and C17TotBenefInfMil.
        ''' </summary>
        Public Overloads Property C17TotBenefSupMil() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C17TotBenefSupMilColumn), dt740_020.C17TotBenefSupMilColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C17TotBenefSupMilColumn), value, dt740_020.C17TotBenefSupMilColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property C17TotBenefSupMil(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C17TotBenefSupMilColumn), dt740_020.C17TotBenefSupMilColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over C17TotFiglCarColumn.
        ''' </summary>
        Public Overloads Property C17TotFiglCar() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C17TotFiglCarColumn), dt740_020.C17TotFiglCarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C17TotFiglCarColumn), value, dt740_020.C17TotFiglCarColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property C17TotFiglCar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C17TotFiglCarColumn), dt740_020.C17TotFiglCarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Long pair, bound to C17TotFiglCarInf2MilColumn.
        ''' </summary>
        Public Overloads Property C17TotFiglCarInf2Mil() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C17TotFiglCarInf2MilColumn), dt740_020.C17TotFiglCarInf2MilColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt740_020.C17TotFiglCarInf2MilColumn), value, dt740_020.C17TotFiglCarInf2MilColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of C17TotFiglCarInf2MilColumn. As everywhere else in the row, the flag only
        ''' reaches GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property C17TotFiglCarInf2Mil(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_020.C17TotFiglCarInf2MilColumn), dt740_020.C17TotFiglCarInf2MilColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class 'END CLASS DEFINITION _740_020Row

#End Region

End Class
