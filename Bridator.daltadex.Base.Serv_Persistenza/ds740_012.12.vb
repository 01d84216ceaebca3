' Exposes one row of the 740_012 table as typed properties, so callers read and write columns by
' name instead of through the untyped row indexer. Each getter reads the raw value with
' Me(column), using the column object taken from dt740_012, then passes that value and the
' column's name to a type-specific helper of the base row, which returns the typed result. Each
' setter passes the current value, the new value and the column name to SetField. Every Decimal
' and Long column has two properties: a read/write one that passes False as the helper's last
' argument, and a read-only overload taking bolNegative that forwards the caller's flag.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_012
    Inherits DataSetBase
    Partial Public Class _740_012Row
        Inherits DataRowBase

#Region " private members "
#End Region
#Region " String "


        ''' <summary>
        ''' String column with no flag overload. Its result is whatever GetFieldString makes of the
        ''' raw value, so how a null cell reads is decided by that helper, not here.
        ''' </summary>
        Public Property Prato() As String
            Get
                ' The column object is looked up on dt740_012 at each call and used twice: as the
                ' key for Me(...) and as the source of the name handed to the helper.
                Return Me.GetFieldString(Me(Me.dt740_012.PratoColumn), Me.dt740_012.PratoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField gets the value currently in the cell as well as the new one, so any
                ' comparison with the old value happens inside SetField and not in this property.
                Me.SetField(Me(Me.dt740_012.PratoColumn), Value, Me.dt740_012.PratoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The default reader for this Decimal column passes False for the final argument, so it
        ''' matches calling CreRit_RF(False) on the read-only overload below.
        ''' </summary>
        Public Property [CreRit_RF]() As Decimal
            Get
                ' The argument order is the same in every getter in this class: raw cell value,
                ' column name, then the Boolean flag where the helper takes one.
                Return Me.GetFieldDec(Me(Me.dt740_012.CreRit_RFColumn), Me.dt740_012.CreRit_RFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_012.CreRit_RFColumn), Value, Me.dt740_012.CreRit_RFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload keyed by a Boolean rather than a separate name. The flag is forwarded unchanged
        ''' to GetFieldDec, and its effect on the returned value is decided entirely by that helper.
        ''' It has no setter, so writes always go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property [CreRit_RF](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.CreRit_RFColumn), Me.dt740_012.CreRit_RFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read/write plus flagged read-only pattern as CreRit_RF, bound to the CreRit_RG
        ''' column instead.
        ''' </summary>
        Public Property [CreRit_RG]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.CreRit_RGColumn), Me.dt740_012.CreRit_RGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_012.CreRit_RGColumn), Value, Me.dt740_012.CreRit_RGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing True here differs from the parameterless getter only in the flag that
        ''' GetFieldDec receives, because both read the same cell.
        ''' </summary>
        Public ReadOnly Property [CreRit_RG](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.CreRit_RGColumn), Me.dt740_012.CreRit_RGColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third Decimal column of the CreRit group. A change to the pattern here should be made to
        ''' the RF and RG properties too so the three stay alike.
        ''' </summary>
        Public Property [CreRit_RD]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.CreRit_RDColumn), Me.dt740_012.CreRit_RDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_012.CreRit_RDColumn), Value, Me.dt740_012.CreRit_RDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [CreRit_RD](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.CreRit_RDColumn), Me.dt740_012.CreRit_RDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long column, read through GetFieldlong rather than GetFieldDec. The parameterless getter
        ''' passes False, like the Decimal ones.
        ''' </summary>
        Public Property [X58Ecc]() As Long
            Get
                ' The raw value reaches GetFieldlong untyped. Turning it into a Long is left to
                ' that helper.
                Return Me.GetFieldlong(Me(Me.dt740_012.X58EccColumn), Me.dt740_012.X58EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_012.X58EccColumn), Value, Me.dt740_012.X58EccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' X58Ecc(False) returns the same as the parameterless X58Ecc, and only a True argument can
        ''' give a different result.
        ''' </summary>
        Public ReadOnly Property [X58Ecc](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X58EccColumn), Me.dt740_012.X58EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long column with the same two-property pattern. The setter takes a Long and passes it to
        ''' SetField as given.
        ''' </summary>
        Public Property [X58CompF24]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X58CompF24Column), Me.dt740_012.X58CompF24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_012.X58CompF24Column), Value, Me.dt740_012.X58CompF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X58CompF24](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X58CompF24Column), Me.dt740_012.X58CompF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another Long column of the X58 group, bound to X58RitColumn. It is read and written
        ''' exactly like X58Ecc.
        ''' </summary>
        Public Property [X58Rit]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X58RitColumn), Me.dt740_012.X58RitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_012.X58RitColumn), Value, Me.dt740_012.X58RitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X58Rit](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X58RitColumn), Me.dt740_012.X58RitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long column bound to X58RimbColumn. The read-only overload after it forwards the
        ''' caller's flag to GetFieldlong.
        ''' </summary>
        Public Property [X58Rimb]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X58RimbColumn), Me.dt740_012.X58RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_012.X58RimbColumn), Value, Me.dt740_012.X58RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X58Rimb](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X58RimbColumn), Me.dt740_012.X58RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Long column of the X58 group, bound to X58CompColumn. It is separate from
        ''' X58CompF24, which uses its own column.
        ''' </summary>
        Public Property [X58Comp]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X58CompColumn), Me.dt740_012.X58CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_012.X58CompColumn), Value, Me.dt740_012.X58CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [X58Comp](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X58CompColumn), Me.dt740_012.X58CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long column with the usual pair of properties. Both pass the same cell to GetFieldlong
        ''' and differ only in the final flag.
        ''' </summary>
        Public Property [TotSez_IV]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.TotSez_IVColumn), Me.dt740_012.TotSez_IVColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_012.TotSez_IVColumn), Value, Me.dt740_012.TotSez_IVColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [TotSez_IV](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.TotSez_IVColumn), Me.dt740_012.TotSez_IVColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column read through GetFieldShort, which takes no flag, so this column has no
        ''' bolNegative overload.
        ''' </summary>
        Public Property [NumModSezIV]() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_012.NumModSezIVColumn), Me.dt740_012.NumModSezIVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_012.NumModSezIVColumn), Value, Me.dt740_012.NumModSezIVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal column again, so the pair pattern returns: the parameterless getter passes False
        ''' to GetFieldDec.
        ''' </summary>
        Public Property [IRatConRifSpo]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IRatConRifSpoColumn), Me.dt740_012.IRatConRifSpoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_012.IRatConRifSpoColumn), Value, Me.dt740_012.IRatConRifSpoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [IRatConRifSpo](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.IRatConRifSpoColumn), Me.dt740_012.IRatConRifSpoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column bound to Acc2RatConRifSpoColumn. It is handled like IRatConRifSpo, but
        ''' each of the two properties reads its own cell.
        ''' </summary>
        Public Property [Acc2RatConRifSpo]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.Acc2RatConRifSpoColumn), Me.dt740_012.Acc2RatConRifSpoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_012.Acc2RatConRifSpoColumn), Value, Me.dt740_012.Acc2RatConRifSpoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [Acc2RatConRifSpo](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.Acc2RatConRifSpoColumn), Me.dt740_012.Acc2RatConRifSpoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First of three MaggIrpefCPB columns. Each has its own column object, and none of these
        ''' properties adds or combines their values.
        ''' </summary>
        Public Property [MaggIrpefCPBades]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.MaggIrpefCPBadesColumn), Me.dt740_012.MaggIrpefCPBadesColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_012.MaggIrpefCPBadesColumn), Value, Me.dt740_012.MaggIrpefCPBadesColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [MaggIrpefCPBades](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.MaggIrpefCPBadesColumn), Me.dt740_012.MaggIrpefCPBadesColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column bound to MaggIrpefCPBdaRHColumn. Its read-only overload follows, as for
        ''' the other Decimal columns.
        ''' </summary>
        Public Property [MaggIrpefCPBdaRH]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.MaggIrpefCPBdaRHColumn), Me.dt740_012.MaggIrpefCPBdaRHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_012.MaggIrpefCPBdaRHColumn), Value, Me.dt740_012.MaggIrpefCPBdaRHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [MaggIrpefCPBdaRH](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.MaggIrpefCPBdaRHColumn), Me.dt740_012.MaggIrpefCPBdaRHColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column bound to MaggIrpefCPBColumn. The property only reads and writes its own
        ''' cell, so nothing here relates it to the Bades or BdaRH columns.
        ''' </summary>
        Public Property [MaggIrpefCPB]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.MaggIrpefCPBColumn), Me.dt740_012.MaggIrpefCPBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_012.MaggIrpefCPBColumn), Value, Me.dt740_012.MaggIrpefCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [MaggIrpefCPB](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.MaggIrpefCPBColumn), Me.dt740_012.MaggIrpefCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column bound to MaggAccImpSostCPBColumn, the last one in the class with a
        ''' flagged overload.
        ''' </summary>
        Public Property [MaggAccImpSostCPB]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.MaggAccImpSostCPBColumn), Me.dt740_012.MaggAccImpSostCPBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_012.MaggAccImpSostCPBColumn), Value, Me.dt740_012.MaggAccImpSostCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [MaggAccImpSostCPB](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_012.MaggAccImpSostCPBColumn), Me.dt740_012.MaggAccImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String column read through GetFieldString. Like Prato, it has only the read/write form.
        ''' </summary>
        Public Property [Sys_NumArc]() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_012.Sys_NumArcColumn), Me.dt740_012.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_012.Sys_NumArcColumn), Value, Me.dt740_012.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Integer column read through GetFieldInt, which takes no flag. The setter writes any
        ''' Integer given to it through SetField.
        ''' </summary>
        Public Property [Sys_Identity]() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_012.Sys_IdentityColumn), Me.dt740_012.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt740_012.Sys_IdentityColumn), Value, Me.dt740_012.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Integer column handled exactly like Sys_Identity, but each property reads and writes
        ''' only its own cell.
        ''' </summary>
        Public Property [Sys_NumDic]() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_012.Sys_NumDicColumn), Me.dt740_012.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt740_012.Sys_NumDicColumn), Value, Me.dt740_012.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


#End Region

    End Class


End Class
