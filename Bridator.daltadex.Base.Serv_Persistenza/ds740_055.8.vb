' Exposes each column of the 740_055 table as a strongly typed property on its row class, so
' callers read and write fields by name instead of through the untyped row indexer. Every numeric
' field gets a read/write Long property plus a read-only overload taking bolNegative. Both forms
' fetch the cell with Me(column) and pass it, the column's ColumnName and a flag to the inherited
' GetFieldlong; the plain form always sends False. Writes pass the same cell and name to the
' inherited SetField. Column objects come from the row's dt740_055 table, so each property here
' needs a matching column property there. The last two system fields use GetFieldString and
' GetFieldInt, which take no flag.
Partial Public Class ds740_055
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_055Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Long field backed by N45_CSColumn. The parameterless getter and the bolNegative overload
        ''' below read the same cell and differ only in the flag they forward.
        ''' </summary>
        Public Property N45_CS() As Long
            Get
                ' The column is named twice: once to fetch the cell through the row indexer and
                ' once for its ColumnName. Both must refer to the same column, or the value read
                ' and the name passed along would disagree.
                Return Me.GetFieldlong(Me(Me.dt740_055.N45_CSColumn), Me.dt740_055.N45_CSColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                ' No flag is passed on writing, so this property hands whatever Long the caller
                ' assigns to SetField without change.
                Me.SetField(Me(Me.dt740_055.N45_CSColumn), Value, Me.dt740_055.N45_CSColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload told apart by its parameter. row.N45_CS(True) reaches GetFieldlong
        ''' with True, while row.N45_CS(False) behaves exactly like the plain property.
        ''' </summary>
        Public ReadOnly Property N45_CS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N45_CSColumn), Me.dt740_055.N45_CSColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' N46_CS has the same get/set/overload shape. Retargeting it to another column means
        ''' editing all three accessors together, since each one resolves N46_CSColumn on its own.
        ''' </summary>
        Public Property N46_CS() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N46_CSColumn), Me.dt740_055.N46_CSColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.N46_CSColumn), Value, Me.dt740_055.N46_CSColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only the getter has a bolNegative variant. There is no matching setter, so a flagged
        ''' read has no flagged write to pair with.
        ''' </summary>
        Public ReadOnly Property N46_CS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N46_CSColumn), Me.dt740_055.N46_CSColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' ReddImpAdd stores a Long. A value that does not fit in a Long fails when it is converted
        ''' for this setter, before SetField runs.
        ''' </summary>
        Public Property ReddImpAdd() As Long
            Get
                ' Converting the stored cell to Long, and handling an empty cell, are left
                ' entirely to GetFieldlong; this property adds no checks of its own.
                Return Me.GetFieldlong(Me(Me.dt740_055.ReddImpAddColumn), Me.dt740_055.ReddImpAddColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.ReddImpAddColumn), Value, Me.dt740_055.ReddImpAddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddImpAdd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.ReddImpAddColumn), Me.dt740_055.ReddImpAddColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' AddRegDov and AddRegDebCre are separate columns. Setting one never touches the other,
        ''' because each setter addresses only its own column.
        ''' </summary>
        Public Property AddRegDov() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.AddRegDovColumn), Me.dt740_055.AddRegDovColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.AddRegDovColumn), Value, Me.dt740_055.AddRegDovColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Example: row.AddRegDov(True) calls GetFieldlong with the AddRegDov cell,
        ''' AddRegDovColumn.ColumnName and True. row.AddRegDov() sends the same first two arguments
        ''' with False.
        ''' </summary>
        Public ReadOnly Property AddRegDov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.AddRegDovColumn), Me.dt740_055.AddRegDovColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' Same shape as AddRegDov, but every reference, including the ColumnName argument, points
        ''' at AddRegDebCreColumn.
        ''' </summary>
        Public Property AddRegDebCre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.AddRegDebCreColumn), Me.dt740_055.AddRegDebCreColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.AddRegDebCreColumn), Value, Me.dt740_055.AddRegDebCreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AddRegDebCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.AddRegDebCreColumn), Me.dt740_055.AddRegDebCreColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' AddComDov mirrors AddRegDov in shape but reads AddComDovColumn. When copying between
        ''' these pairs, update every column reference, including the ones used only for ColumnName.
        ''' </summary>
        Public Property AddComDov() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.AddComDovColumn), Me.dt740_055.AddComDovColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.AddComDovColumn), Value, Me.dt740_055.AddComDovColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AddComDov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.AddComDovColumn), Me.dt740_055.AddComDovColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' Each access resolves AddComDebCreColumn afresh through dt740_055 rather than caching it,
        ''' so a getter or setter call always looks up the column on the table.
        ''' </summary>
        Public Property AddComDebCre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.AddComDebCreColumn), Me.dt740_055.AddComDebCreColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.AddComDebCreColumn), Value, Me.dt740_055.AddComDebCreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The bolNegative value goes straight to GetFieldlong; this overload neither inspects nor
        ''' changes it.
        ''' </summary>
        Public ReadOnly Property AddComDebCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.AddComDebCreColumn), Me.dt740_055.AddComDebCreColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' ReddFabbr_CS is an ordinary Long field. Its getter pair and setter share
        ''' ReddFabbr_CSColumn, and nothing here derives it from other fields.
        ''' </summary>
        Public Property ReddFabbr_CS() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.ReddFabbr_CSColumn), Me.dt740_055.ReddFabbr_CSColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.ReddFabbr_CSColumn), Value, Me.dt740_055.ReddFabbr_CSColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddFabbr_CS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.ReddFabbr_CSColumn), Me.dt740_055.ReddFabbr_CSColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' TotCanoneStab is stored, not computed. Despite the name, no property here sums other
        ''' columns into it; whatever is assigned through the setter is what the getters read back
        ''' via GetFieldlong.
        ''' </summary>
        Public Property TotCanoneStab() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.TotCanoneStabColumn), Me.dt740_055.TotCanoneStabColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.TotCanoneStabColumn), Value, Me.dt740_055.TotCanoneStabColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotCanoneStab(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.TotCanoneStabColumn), Me.dt740_055.TotCanoneStabColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' TotImponCedSecca likewise holds an assigned value. Reading it never recalculates
        ''' anything from other fields of the row.
        ''' </summary>
        Public Property TotImponCedSecca() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.TotImponCedSeccaColumn), Me.dt740_055.TotImponCedSeccaColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.TotImponCedSeccaColumn), Value, Me.dt740_055.TotImponCedSeccaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotImponCedSecca(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.TotImponCedSeccaColumn), Me.dt740_055.TotImponCedSeccaColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' ReddCompDedInvRS37 uses the standard Long accessors. Both getters go through
        ''' GetFieldlong with ReddCompDedInvRS37Column, so a change of column type would have to be
        ''' handled there rather than here.
        ''' </summary>
        Public Property ReddCompDedInvRS37() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.ReddCompDedInvRS37Column), Me.dt740_055.ReddCompDedInvRS37Column.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.ReddCompDedInvRS37Column), Value, Me.dt740_055.ReddCompDedInvRS37Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddCompDedInvRS37(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.ReddCompDedInvRS37Column), Me.dt740_055.ReddCompDedInvRS37Column.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' LM40_c15_Acc follows the same pattern. The value passes between caller and cell only
        ''' through GetFieldlong and SetField.
        ''' </summary>
        Public Property LM40_c15_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.LM40_c15_AccColumn), Me.dt740_055.LM40_c15_AccColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.LM40_c15_AccColumn), Value, Me.dt740_055.LM40_c15_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM40_c15_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.LM40_c15_AccColumn), Me.dt740_055.LM40_c15_AccColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' First of the N47c*_Acc run. Each property in the run is an independent column with
        ''' identical accessors, and none reads from another.
        ''' </summary>
        Public Property N47c48_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N47c48_AccColumn), Me.dt740_055.N47c48_AccColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.N47c48_AccColumn), Value, Me.dt740_055.N47c48_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N47c48_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N47c48_AccColumn), Me.dt740_055.N47c48_AccColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' N47c51_Acc is backed by its own N47c51_AccColumn; edits to neighbouring N47 properties
        ''' do not affect it.
        ''' </summary>
        Public Property N47c51_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N47c51_AccColumn), Me.dt740_055.N47c51_AccColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.N47c51_AccColumn), Value, Me.dt740_055.N47c51_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N47c51_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N47c51_AccColumn), Me.dt740_055.N47c51_AccColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' The setter writes only N47c52_AccColumn, so assigning it leaves the other N47 fields
        ''' unchanged.
        ''' </summary>
        Public Property N47c52_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N47c52_AccColumn), Me.dt740_055.N47c52_AccColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.N47c52_AccColumn), Value, Me.dt740_055.N47c52_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N47c52_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N47c52_AccColumn), Me.dt740_055.N47c52_AccColumn.ColumnName, bolNegative)

            End Get
        End Property
        Public Property N47c53_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N47c53_AccColumn), Me.dt740_055.N47c53_AccColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.N47c53_AccColumn), Value, Me.dt740_055.N47c53_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N47c53_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N47c53_AccColumn), Me.dt740_055.N47c53_AccColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' As with the other Long fields, row.N47c54_Acc and row.N47c54_Acc(False) pass identical
        ''' arguments to GetFieldlong.
        ''' </summary>
        Public Property N47c54_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N47c54_AccColumn), Me.dt740_055.N47c54_AccColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.N47c54_AccColumn), Value, Me.dt740_055.N47c54_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N47c54_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N47c54_AccColumn), Me.dt740_055.N47c54_AccColumn.ColumnName, bolNegative)

            End Get
        End Property
        Public Property N47c55_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N47c55_AccColumn), Me.dt740_055.N47c55_AccColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.N47c55_AccColumn), Value, Me.dt740_055.N47c55_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N47c55_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N47c55_AccColumn), Me.dt740_055.N47c55_AccColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' Last of the N47 run. Its getters and setter must keep using N47c56_AccColumn in both
        ''' argument positions.
        ''' </summary>
        Public Property N47c56_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N47c56_AccColumn), Me.dt740_055.N47c56_AccColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.N47c56_AccColumn), Value, Me.dt740_055.N47c56_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N47c56_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N47c56_AccColumn), Me.dt740_055.N47c56_AccColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' N21_RP80A_Acc and N21Detrazione2_Acc below are separate Long columns, each with its own
        ''' getter pair and setter.
        ''' </summary>
        Public Property N21_RP80A_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N21_RP80A_AccColumn), Me.dt740_055.N21_RP80A_AccColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.N21_RP80A_AccColumn), Value, Me.dt740_055.N21_RP80A_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N21_RP80A_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N21_RP80A_AccColumn), Me.dt740_055.N21_RP80A_AccColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' Reads and writes go through N21Detrazione2_AccColumn only. The bolNegative overload
        ''' below adds no write path.
        ''' </summary>
        Public Property N21Detrazione2_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N21Detrazione2_AccColumn), Me.dt740_055.N21Detrazione2_AccColumn.ColumnName, False)

            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_055.N21Detrazione2_AccColumn), Value, Me.dt740_055.N21Detrazione2_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N21Detrazione2_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_055.N21Detrazione2_AccColumn), Me.dt740_055.N21Detrazione2_AccColumn.ColumnName, bolNegative)

            End Get
        End Property
        ''' <summary>
        ''' String field read through GetFieldString, which takes no flag, so unlike the Long fields
        ''' it has no bolNegative overload.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_055.Sys_NumArcColumn), Me.dt740_055.Sys_NumArcColumn.ColumnName)

            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_055.Sys_NumArcColumn), Value, Me.dt740_055.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Integer rather than Long, read with GetFieldInt. Assigning a value beyond the Integer
        ''' range fails at conversion, before SetField is called.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_055.Sys_IdentityColumn), Me.dt740_055.Sys_IdentityColumn.ColumnName)

            End Get
            Set(ByVal Value As Integer)
                ' This setter writes Sys_Identity like any other field; the property itself
                ' imposes no read-only rule on the identity column.
                Me.SetField(Me(Me.dt740_055.Sys_IdentityColumn), Value, Me.dt740_055.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
