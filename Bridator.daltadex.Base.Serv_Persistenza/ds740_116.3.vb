' Gives typed, named access to the fields of one row of the 740_116 data set, with each property
' reading or writing a single column through helpers inherited from DataRowBase. For every access,
' the getter or setter fetches the column object from dt740_116, reads the row's current value
' through the default indexer, and passes that value together with the column's name to
' GetFieldlong, GetFieldShort, GetFieldString or SetField. Long-valued fields come in pairs: a
' read-write property that always passes False as the sign flag, and a read-only overload that
' takes the flag from the caller. String and Short fields have no flag. No state is kept beyond
' the row's own column values.
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class ds740_116
    Inherits DataSetBase

    Partial Public Class _740_116Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only accessor that forwards the caller's bolNegative unchanged to GetFieldlong; it
        ''' has no setter, so writes to this column go through some other member.
        ''' </summary>
        Public ReadOnly Property R2ImpCol30(ByVal bolNegative As Boolean) As Long
            Get
                ' Column object is looked up twice: once to index the row for the stored value and
                ' once for its ColumnName, which the helper receives as a separate argument.
                Return Me.GetFieldlong(Me(Me.dt740_116.R2ImpCol30Column), Me.dt740_116.R2ImpCol30Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain form of the pair: reading always passes False as the flag, so it matches calling
        ''' R2ImpCol31(False).
        ''' </summary>
        Public Property R2ImpCol31() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R2ImpCol31Column), Me.dt740_116.R2ImpCol31Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField is handed the field's present value (read through the indexer), the new
                ' Long and the column name, not the column object itself, so any write back to the
                ' row happens inside that helper from these three arguments.
                Me.SetField(Me(Me.dt740_116.R2ImpCol31Column), value, Me.dt740_116.R2ImpCol31Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Same column as the plain R2ImpCol31 but lets the caller choose the flag;
        ''' R2ImpCol31(False) and R2ImpCol31 reach GetFieldlong with identical arguments.
        ''' </summary>
        Public ReadOnly Property R2ImpCol31(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R2ImpCol31Column), Me.dt740_116.R2ImpCol31Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as R2ImpCol31: the getter passes False as the flag, and the setter hands
        ''' the current value, new value and column name to SetField.
        ''' </summary>
        Public Property R2ImpCol32() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R2ImpCol32Column), Me.dt740_116.R2ImpCol32Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_116.R2ImpCol32Column), value, Me.dt740_116.R2ImpCol32Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flagged read-only twin of R2ImpCol32; the flag is the only thing that differs from the
        ''' plain getter.
        ''' </summary>
        Public ReadOnly Property R2ImpCol32(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R2ImpCol32Column), Me.dt740_116.R2ImpCol32Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain read-write accessor; the sign flag is fixed at False on read.
        ''' </summary>
        Public Property R2ImpCol33() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R2ImpCol33Column), Me.dt740_116.R2ImpCol33Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_116.R2ImpCol33Column), value, Me.dt740_116.R2ImpCol33Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property R2ImpCol33(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R2ImpCol33Column), Me.dt740_116.R2ImpCol33Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain read-write accessor following the same getter and setter routing as the other
        ''' ImpCol columns.
        ''' </summary>
        Public Property R2ImpCol34() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R2ImpCol34Column), Me.dt740_116.R2ImpCol34Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_116.R2ImpCol34Column), value, Me.dt740_116.R2ImpCol34Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property R2ImpCol34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R2ImpCol34Column), Me.dt740_116.R2ImpCol34Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor; a caller who needs the flag set must use the overload below, since
        ''' this getter never passes True.
        ''' </summary>
        Public Property R2ImpCol35() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R2ImpCol35Column), Me.dt740_116.R2ImpCol35Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_116.R2ImpCol35Column), value, Me.dt740_116.R2ImpCol35Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property R2ImpCol35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R2ImpCol35Column), Me.dt740_116.R2ImpCol35Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last of the R2ImpCol columns in this part; it follows the same pair pattern.
        ''' </summary>
        Public Property R2ImpCol36() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R2ImpCol36Column), Me.dt740_116.R2ImpCol36Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_116.R2ImpCol36Column), value, Me.dt740_116.R2ImpCol36Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property R2ImpCol36(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R2ImpCol36Column), Me.dt740_116.R2ImpCol36Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short-valued field: GetFieldShort takes no sign flag, so there is no parameterized
        ''' overload, and the setter passes a Short to the same SetField used for other types.
        ''' </summary>
        Public Property R3TipoIscritto() As Short
            Get
                ' Value and name are passed exactly as for the Long fields; only the helper
                ' differs.
                Return Me.GetFieldShort(Me(Me.dt740_116.R3TipoIscrittoColumn), Me.dt740_116.R3TipoIscrittoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_116.R3TipoIscrittoColumn), value, Me.dt740_116.R3TipoIscrittoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String field: GetFieldString receives the raw stored value and the column name, so what
        ''' comes back for a null or missing value is decided by that helper.
        ''' </summary>
        Public Property R3CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_116.R3CodFisColumn), Me.dt740_116.R3CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_116.R3CodFisColumn), value, Me.dt740_116.R3CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String field with the same read and write path as R3CodFis.
        ''' </summary>
        Public Property R3CodAzINPS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_116.R3CodAzINPSColumn), Me.dt740_116.R3CodAzINPSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_116.R3CodAzINPSColumn), value, Me.dt740_116.R3CodAzINPSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numeric field read through GetFieldlong; like the ImpCol columns, it has a flagged
        ''' read-only overload.
        ''' </summary>
        Public Property R3Red() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3RedColumn), Me.dt740_116.R3RedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_116.R3RedColumn), value, Me.dt740_116.R3RedColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Example: R3Red(True) calls GetFieldlong with the stored value, the column name and True,
        ''' while R3Red calls it with False; both read the same column.
        ''' </summary>
        Public ReadOnly Property R3Red(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3RedColumn), Me.dt740_116.R3RedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long field paired with a flagged overload in the same way as R3Red.
        ''' </summary>
        Public Property R3QuotaComp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3QuotaCompColumn), Me.dt740_116.R3QuotaCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_116.R3QuotaCompColumn), value, Me.dt740_116.R3QuotaCompColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property R3QuotaComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3QuotaCompColumn), Me.dt740_116.R3QuotaCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Kept as a String rather than a date type, so any parsing or format checking is up to
        ''' callers or the string helper.
        ''' </summary>
        Public Property R3PerDal() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_116.R3PerDalColumn), Me.dt740_116.R3PerDalColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_116.R3PerDalColumn), value, Me.dt740_116.R3PerDalColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String field read and written like R3PerDal; the two are separate columns with no
        ''' cross-check here.
        ''' </summary>
        Public Property R3PerAl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_116.R3PerAlColumn), Me.dt740_116.R3PerAlColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_116.R3PerAlColumn), value, Me.dt740_116.R3PerAlColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String field with the standard GetFieldString and SetField routing.
        ''' </summary>
        Public Property R3NoAnz() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_116.R3NoAnzColumn), Me.dt740_116.R3NoAnzColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_116.R3NoAnzColumn), value, Me.dt740_116.R3NoAnzColumn.ColumnName)
            End Set
        End Property

        Public Property R3Tipo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_116.R3TipoColumn), Me.dt740_116.R3TipoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_116.R3TipoColumn), value, Me.dt740_116.R3TipoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String field; like R3PerDal, it stays a String, so no date conversion happens on this
        ''' path.
        ''' </summary>
        Public Property R3DecDal() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_116.R3DecDalColumn), Me.dt740_116.R3DecDalColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_116.R3DecDalColumn), value, Me.dt740_116.R3DecDalColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Partner string field to R3DecDal, read and written independently.
        ''' </summary>
        Public Property R3DecAl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_116.R3DecAlColumn), Me.dt740_116.R3DecAlColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_116.R3DecAlColumn), value, Me.dt740_116.R3DecAlColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Start of the R3ImpCol series: each column has a read-write property with the flag fixed
        ''' at False plus a read-only overload that takes the flag.
        ''' </summary>
        Public Property R3ImpCol10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3ImpCol10Column), Me.dt740_116.R3ImpCol10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_116.R3ImpCol10Column), value, Me.dt740_116.R3ImpCol10Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flagged read-only overload; it has no setter, so the plain property is the only way to
        ''' write this column.
        ''' </summary>
        Public ReadOnly Property R3ImpCol10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3ImpCol10Column), Me.dt740_116.R3ImpCol10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R3ImpCol11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3ImpCol11Column), Me.dt740_116.R3ImpCol11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_116.R3ImpCol11Column), value, Me.dt740_116.R3ImpCol11Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property R3ImpCol11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3ImpCol11Column), Me.dt740_116.R3ImpCol11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern as R3ImpCol10 and R3ImpCol11.
        ''' </summary>
        Public Property R3ImpCol12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3ImpCol12Column), Me.dt740_116.R3ImpCol12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_116.R3ImpCol12Column), value, Me.dt740_116.R3ImpCol12Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property R3ImpCol12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3ImpCol12Column), Me.dt740_116.R3ImpCol12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R3ImpCol13() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3ImpCol13Column), Me.dt740_116.R3ImpCol13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_116.R3ImpCol13Column), value, Me.dt740_116.R3ImpCol13Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property R3ImpCol13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3ImpCol13Column), Me.dt740_116.R3ImpCol13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor; the getter passes False as the sign flag.
        ''' </summary>
        Public Property R3ImpCol14() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3ImpCol14Column), Me.dt740_116.R3ImpCol14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_116.R3ImpCol14Column), value, Me.dt740_116.R3ImpCol14Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property R3ImpCol14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3ImpCol14Column), Me.dt740_116.R3ImpCol14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R3ImpCol15() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3ImpCol15Column), Me.dt740_116.R3ImpCol15Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_116.R3ImpCol15Column), value, Me.dt740_116.R3ImpCol15Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property R3ImpCol15(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3ImpCol15Column), Me.dt740_116.R3ImpCol15Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor with the shared GetFieldlong and SetField routing.
        ''' </summary>
        Public Property R3ImpCol16() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3ImpCol16Column), Me.dt740_116.R3ImpCol16Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_116.R3ImpCol16Column), value, Me.dt740_116.R3ImpCol16Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property R3ImpCol16(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3ImpCol16Column), Me.dt740_116.R3ImpCol16Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R3ImpCol17() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3ImpCol17Column), Me.dt740_116.R3ImpCol17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_116.R3ImpCol17Column), value, Me.dt740_116.R3ImpCol17Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property R3ImpCol17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3ImpCol17Column), Me.dt740_116.R3ImpCol17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Declared with Overloads, unlike its neighbours, and it has no flagged read-only
        ''' counterpart in this part of the class.
        ''' </summary>
        Public Overloads Property R3ImpCol18() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_116.R3ImpCol18Column), Me.dt740_116.R3ImpCol18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Same SetField call shape as every other setter: the current value, the new value
                ' and the column name.
                Me.SetField(Me(Me.dt740_116.R3ImpCol18Column), value, Me.dt740_116.R3ImpCol18Column.ColumnName)
            End Set
        End Property

    End Class

End Class
