Partial Public Class ds740_042
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " DataTable _740_042DataTable "
    Partial Public Class _740_042DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region " Column _740_042DataTable.FLAGColumn "
        ''' <summary>
        ''' Each column accessor returns the DataColumn stored in its field, not a lookup by name,
        ''' so it returns whatever that field holds on this instance. The row properties reach their
        ''' cells through these accessors.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                ' FLAGColumn is the accessor the FLAG row property uses, both to pick the cell it
                ' reads and writes and to get the ColumnName it passes to GetFieldString and
                ' SetField. If this field held Nothing, the first row indexer call in that
                ' property, Me(Col), would throw ArgumentNullException before either helper ran.
                Return Me.dcFLAG
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.DatVarColumn "
        ''' <summary>
        ''' The getter hands out the DataColumn object itself. Any change a caller makes to its
        ''' settings, such as DefaultValue, AllowDBNull, MaxLength or ReadOnly, applies to this
        ''' column for every row of this table, and not only to the row being edited at the time.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.OraVarColumn "
        ''' <summary>
        ''' In a ColumnChanging or ColumnChanged handler, compare e.Column with this accessor by
        ''' reference (Is) to recognise the column. This avoids a string comparison against
        ''' ColumnName, and it keeps working if the column is ever renamed.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.FlagEditColumn "
        ''' <summary>
        ''' row.IsNull(OraVar-style accessors such as this one) tests a cell for DBNull directly.
        ''' Use that test when the check itself must not write: a typed getter such as FLAG can
        ''' assign the cell back, but IsNull does not.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.ChiavePadreColumn "
        ''' <summary>
        ''' FindByKey places the ChiavePadre argument first in the array it passes to Rows.Find, so
        ''' this column has to be the first entry of PrimaryKey for that lookup to compare the right
        ''' values.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.ChiaveCustomColumn "
        ''' <summary>
        ''' ChiaveCustom is the second value FindByKey passes to Rows.Find, so it is matched against
        ''' the second PrimaryKey column. Swapping the two string arguments at a call site still
        ''' compiles, but the lookup then finds nothing, or the wrong row.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.ProvenienzaColumn "
        ''' <summary>
        ''' A row marked Deleted throws when its current values are read. The value this column held
        ''' before the delete can still be read by passing the column together with
        ''' DataRowVersion.Original to the row's indexer.
        ''' </summary>
        Public ReadOnly Property ProvenienzaColumn() As System.Data.DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.ForzaQuadroColumn "
        ''' <summary>
        ''' A column's DataType can no longer be changed once the table holds data, and trying it
        ''' throws ArgumentException. Any change of type for this column therefore has to be made
        ''' before rows are loaded.
        ''' </summary>
        Public ReadOnly Property ForzaQuadroColumn() As System.Data.DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.DatiModCUColumn "
        Public ReadOnly Property DatiModCUColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatiModCU
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.Calc_LColumn "
        Public ReadOnly Property Calc_LColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_L
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1TipoColumn "
        ''' <summary>
        ''' Pass each row the accessor of the table that owns it. A column taken from another table,
        ''' including the original table a Clone was made from, makes the row indexer throw
        ''' ArgumentException, even when the two columns share a name.
        ''' </summary>
        Public ReadOnly Property L1TipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1Tipo
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1UtiColumn "
        ''' <summary>
        ''' The order of these accessors has no effect on column positions. A column's Ordinal
        ''' depends only on the order in which columns were added to Columns, so the column behind
        ''' this accessor is not located by position.
        ''' </summary>
        Public ReadOnly Property L1UtiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1Uti
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1RedColumn "
        Public ReadOnly Property L1RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1RitColumn "
        Public ReadOnly Property L1RitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1Rit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1BTipoColumn "
        ''' <summary>
        ''' The L1B through L1H groups repeat L1's four suffixes, Tipo, Uti, Red and Rit. Each
        ''' suffix has its own accessor and its own field, so changing one group's column leaves the
        ''' others as they are.
        ''' </summary>
        Public ReadOnly Property L1BTipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1BTipo
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1BUtiColumn "
        Public ReadOnly Property L1BUtiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1BUti
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1BRedColumn "
        Public ReadOnly Property L1BRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1BRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1BRitColumn "
        Public ReadOnly Property L1BRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1BRit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1CTipoColumn "
        Public ReadOnly Property L1CTipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1CTipo
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1CUtiColumn "
        Public ReadOnly Property L1CUtiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1CUti
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1CRedColumn "
        Public ReadOnly Property L1CRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1CRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1CRitColumn "
        Public ReadOnly Property L1CRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1CRit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1DTipoColumn "
        Public ReadOnly Property L1DTipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1DTipo
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1DUtiColumn "
        Public ReadOnly Property L1DUtiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1DUti
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1DRedColumn "
        Public ReadOnly Property L1DRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1DRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1DRitColumn "
        Public ReadOnly Property L1DRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1DRit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1ETipoColumn "
        Public ReadOnly Property L1ETipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1ETipo
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1EUtiColumn "
        Public ReadOnly Property L1EUtiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1EUti
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1ERedColumn "
        Public ReadOnly Property L1ERedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1ERed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1ERitColumn "
        Public ReadOnly Property L1ERitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1ERit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1FTipoColumn "
        Public ReadOnly Property L1FTipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1FTipo
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1FUtiColumn "
        Public ReadOnly Property L1FUtiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1FUti
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1FRedColumn "
        Public ReadOnly Property L1FRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1FRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1FRitColumn "
        Public ReadOnly Property L1FRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1FRit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1GTipoColumn "
        Public ReadOnly Property L1GTipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1GTipo
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1GUtiColumn "
        Public ReadOnly Property L1GUtiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1GUti
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1GRedColumn "
        Public ReadOnly Property L1GRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1GRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1GRitColumn "
        Public ReadOnly Property L1GRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1GRit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1HTipoColumn "
        Public ReadOnly Property L1HTipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1HTipo
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1HUtiColumn "
        Public ReadOnly Property L1HUtiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1HUti
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1HRedColumn "
        Public ReadOnly Property L1HRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1HRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L1HRitColumn "
        Public ReadOnly Property L1HRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL1HRit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2TipoColumn "
        ''' <summary>
        ''' From L2 on, each group has Tipo, Red and Rit accessors but no Uti. Code that walks the
        ''' L1 groups with a suffix list cannot reuse that list for the L2 groups without dropping
        ''' Uti.
        ''' </summary>
        Public ReadOnly Property L2TipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2Tipo
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2RedColumn "
        Public ReadOnly Property L2RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2RitColumn "
        Public ReadOnly Property L2RitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2Rit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2BTipoColumn "
        Public ReadOnly Property L2BTipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2BTipo
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2BRedColumn "
        Public ReadOnly Property L2BRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2BRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2BRitColumn "
        Public ReadOnly Property L2BRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2BRit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2CTipoColumn "
        Public ReadOnly Property L2CTipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2CTipo
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2CRedColumn "
        Public ReadOnly Property L2CRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2CRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2CRitColumn "
        Public ReadOnly Property L2CRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2CRit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2DTipoColumn "
        Public ReadOnly Property L2DTipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2DTipo
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2DRedColumn "
        Public ReadOnly Property L2DRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2DRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2DRitColumn "
        Public ReadOnly Property L2DRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2DRit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2ETipoColumn "
        Public ReadOnly Property L2ETipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2ETipo
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2ERedColumn "
        Public ReadOnly Property L2ERedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2ERed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2ERitColumn "
        Public ReadOnly Property L2ERitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2ERit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2FTipoColumn "
        Public ReadOnly Property L2FTipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2FTipo
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2FRedColumn "
        Public ReadOnly Property L2FRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2FRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2FRitColumn "
        Public ReadOnly Property L2FRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2FRit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2GTipoColumn "
        Public ReadOnly Property L2GTipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2GTipo
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2GRedColumn "
        Public ReadOnly Property L2GRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2GRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2GRitColumn "
        Public ReadOnly Property L2GRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2GRit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2HTipoColumn "
        Public ReadOnly Property L2HTipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2HTipo
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2HRedColumn "
        Public ReadOnly Property L2HRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2HRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L2HRitColumn "
        Public ReadOnly Property L2HRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL2HRit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.SoggContPrevColumn "
        ''' <summary>
        ''' Removing this column from the table's Columns collection would leave this field still
        ''' pointing at it, but the column would no longer belong to the table. Row indexer calls
        ''' made through the accessor would then throw ArgumentException.
        ''' </summary>
        Public ReadOnly Property SoggContPrevColumn() As System.Data.DataColumn
            Get
                Return Me.dcSoggContPrev
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L3TotRedColumn "
        Public ReadOnly Property L3TotRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL3TotRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L3TotRitColumn "
        Public ReadOnly Property L3TotRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL3TotRit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.NumMod_IBColumn "
        ''' <summary>
        ''' If MaxLength is set on a string column, storing a longer value through the row indexer
        ''' throws ArgumentException. Any length limit placed on this column therefore applies to
        ''' every path that writes the cell.
        ''' </summary>
        Public ReadOnly Property NumMod_IBColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumMod_IB
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L4RedColumn "
        ''' <summary>
        ''' SetColumnError and GetColumnError on a row take a DataColumn, so this accessor can
        ''' attach an error message to this one cell. Once any cell carries an error, the row's
        ''' HasErrors is True and the table's GetErrors returns the row.
        ''' </summary>
        Public ReadOnly Property L4RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL4Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L4CreFoComColumn "
        Public ReadOnly Property L4CreFoComColumn() As System.Data.DataColumn
            Get
                Return Me.dcL4CreFoCom
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L4CreEstColumn "
        Public ReadOnly Property L4CreEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcL4CreEst
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L4RitColumn "
        Public ReadOnly Property L4RitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL4Rit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L4EccColumn "
        Public ReadOnly Property L4EccColumn() As System.Data.DataColumn
            Get
                Return Me.dcL4Ecc
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L4AltriCreColumn "
        Public ReadOnly Property L4AltriCreColumn() As System.Data.DataColumn
            Get
                Return Me.dcL4AltriCre
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L4AccColumn "
        Public ReadOnly Property L4AccColumn() As System.Data.DataColumn
            Get
                Return Me.dcL4Acc
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L4ImpEstColumn "
        Public ReadOnly Property L4ImpEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcL4ImpEst
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L5RedColumn "
        Public ReadOnly Property L5RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL5Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L5SpeColumn "
        Public ReadOnly Property L5SpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL5Spe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L6RedColumn "
        Public ReadOnly Property L6RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL6Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L6SpeColumn "
        Public ReadOnly Property L6SpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL6Spe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L6RedBisColumn "
        Public ReadOnly Property L6RedBisColumn() As System.Data.DataColumn
            Get
                Return Me.dcL6RedBis
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L6SpeBisColumn "
        Public ReadOnly Property L6SpeBisColumn() As System.Data.DataColumn
            Get
                Return Me.dcL6SpeBis
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L7RedColumn "
        Public ReadOnly Property L7RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL7Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L7SpeColumn "
        Public ReadOnly Property L7SpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL7Spe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L8RedColumn "
        Public ReadOnly Property L8RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL8Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L8SpeColumn "
        Public ReadOnly Property L8SpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL8Spe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L9RedColumn "
        Public ReadOnly Property L9RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL9Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L9SpeColumn "
        Public ReadOnly Property L9SpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL9Spe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L10RedColumn "
        Public ReadOnly Property L10RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL10Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L10SpeColumn "
        Public ReadOnly Property L10SpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL10Spe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L10CSColumn "
        Public ReadOnly Property L10CSColumn() As System.Data.DataColumn
            Get
                Return Me.dcL10CS
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L10RedCSColumn "
        Public ReadOnly Property L10RedCSColumn() As System.Data.DataColumn
            Get
                Return Me.dcL10RedCS
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L10SpeCSColumn "
        Public ReadOnly Property L10SpeCSColumn() As System.Data.DataColumn
            Get
                Return Me.dcL10SpeCS
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L10CodiceCINColumn "
        ''' <summary>
        ''' Select filters and DataView RowFilter strings refer to columns by name. Building the
        ''' name from this accessor's ColumnName, in square brackets, keeps the filter tied to the
        ''' name the column really has.
        ''' </summary>
        Public ReadOnly Property L10CodiceCINColumn() As System.Data.DataColumn
            Get
                Return Me.dcL10CodiceCIN
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L10LocCSColumn "
        Public ReadOnly Property L10LocCSColumn() As System.Data.DataColumn
            Get
                Return Me.dcL10LocCS
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L10LocCSc7Column "
        Public ReadOnly Property L10LocCSc7Column() As System.Data.DataColumn
            Get
                Return Me.dcL10LocCSc7
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L10TotRedditiColumn "
        ''' <summary>
        ''' For a total over the table, Compute takes an aggregate built from this column's
        ''' ColumnName, for example "Sum([" &amp; name &amp; "])", and the bracket form keeps the
        ''' expression valid for any column name. Compute needs a numeric DataType for Sum, and with
        ''' a string column it throws.
        ''' </summary>
        Public ReadOnly Property L10TotRedditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL10TotRedditi
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L10TotSpeseColumn "
        Public ReadOnly Property L10TotSpeseColumn() As System.Data.DataColumn
            Get
                Return Me.dcL10TotSpese
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.NumIns_L10Column "
        Public ReadOnly Property NumIns_L10Column() As System.Data.DataColumn
            Get
                Return Me.dcNumIns_L10
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L11RedColumn "
        Public ReadOnly Property L11RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL11Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L12Redc1_DivSuccColumn "
        Public ReadOnly Property L12Redc1_DivSuccColumn() As System.Data.DataColumn
            Get
                Return Me.dcL12Redc1_DivSucc
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L12Redc1_QuoSocColumn "
        Public ReadOnly Property L12Redc1_QuoSocColumn() As System.Data.DataColumn
            Get
                Return Me.dcL12Redc1_QuoSoc
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L12Redc1Column "
        Public ReadOnly Property L12Redc1Column() As System.Data.DataColumn
            Get
                Return Me.dcL12Redc1
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L12Redc2Column "
        Public ReadOnly Property L12Redc2Column() As System.Data.DataColumn
            Get
                Return Me.dcL12Redc2
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L12Redc3Column "
        Public ReadOnly Property L12Redc3Column() As System.Data.DataColumn
            Get
                Return Me.dcL12Redc3
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L13Punto4CU_LColumn "
        Public ReadOnly Property L13Punto4CU_LColumn() As System.Data.DataColumn
            Get
                Return Me.dcL13Punto4CU_L
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L13Punto4CU_L1Column "
        Public ReadOnly Property L13Punto4CU_L1Column() As System.Data.DataColumn
            Get
                Return Me.dcL13Punto4CU_L1
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L13RedColumn "
        Public ReadOnly Property L13RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL13Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L13RedBisColumn "
        Public ReadOnly Property L13RedBisColumn() As System.Data.DataColumn
            Get
                Return Me.dcL13RedBis
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L14Punto4CU_V1Column "
        Public ReadOnly Property L14Punto4CU_V1Column() As System.Data.DataColumn
            Get
                Return Me.dcL14Punto4CU_V1
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L14AltriDatiColumn "
        Public ReadOnly Property L14AltriDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL14AltriDati
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L14RedColumn "
        Public ReadOnly Property L14RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL14Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L14BisColumn "
        Public ReadOnly Property L14BisColumn() As System.Data.DataColumn
            Get
                Return Me.dcL14Bis
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L14SpeColumn "
        Public ReadOnly Property L14SpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL14Spe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L14BPunto4CU_V1Column "
        Public ReadOnly Property L14BPunto4CU_V1Column() As System.Data.DataColumn
            Get
                Return Me.dcL14BPunto4CU_V1
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L14BAltriDatiColumn "
        Public ReadOnly Property L14BAltriDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL14BAltriDati
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L14BRedColumn "
        Public ReadOnly Property L14BRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL14BRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L14BBisColumn "
        Public ReadOnly Property L14BBisColumn() As System.Data.DataColumn
            Get
                Return Me.dcL14BBis
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L14BSpeColumn "
        Public ReadOnly Property L14BSpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL14BSpe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15Punto4CU_MColumn "
        Public ReadOnly Property L15Punto4CU_MColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15Punto4CU_M
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15Punto4CU_M2Column "
        Public ReadOnly Property L15Punto4CU_M2Column() As System.Data.DataColumn
            Get
                Return Me.dcL15Punto4CU_M2
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15Punto4CU_OColumn "
        Public ReadOnly Property L15Punto4CU_OColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15Punto4CU_O
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15AltriCompColumn "
        Public ReadOnly Property L15AltriCompColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15AltriComp
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.SoggPrevColumn "
        ''' <summary>
        ''' Setting Unique on this column adds a UniqueConstraint to the table. While constraints
        ''' are enforced, that setting throws if rows already present repeat a value, and later adds
        ''' of a duplicate throw ConstraintException.
        ''' </summary>
        Public ReadOnly Property SoggPrevColumn() As System.Data.DataColumn
            Get
                Return Me.dcSoggPrev
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.CalcL15RedColumn "
        ''' <summary>
        ''' A DataView's Sort string names columns the same way a filter does, for example name
        ''' &amp; " DESC". Reading the name from this accessor keeps the sort following the column's
        ''' actual ColumnName.
        ''' </summary>
        Public ReadOnly Property CalcL15RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalcL15Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15AltriDatiColumn "
        Public ReadOnly Property L15AltriDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15AltriDati
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15RedColumn "
        Public ReadOnly Property L15RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15RedBisColumn "
        Public ReadOnly Property L15RedBisColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15RedBis
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15SpeColumn "
        Public ReadOnly Property L15SpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15Spe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15BPunto4CU_MColumn "
        Public ReadOnly Property L15BPunto4CU_MColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15BPunto4CU_M
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15BPunto4CU_M2Column "
        Public ReadOnly Property L15BPunto4CU_M2Column() As System.Data.DataColumn
            Get
                Return Me.dcL15BPunto4CU_M2
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15BPunto4CU_OColumn "
        Public ReadOnly Property L15BPunto4CU_OColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15BPunto4CU_O
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15BAltriCompColumn "
        Public ReadOnly Property L15BAltriCompColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15BAltriComp
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.SoggPrevBColumn "
        Public ReadOnly Property SoggPrevBColumn() As System.Data.DataColumn
            Get
                Return Me.dcSoggPrevB
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.CalcL15BRedColumn "
        Public ReadOnly Property CalcL15BRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalcL15BRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15BAltriDatiColumn "
        Public ReadOnly Property L15BAltriDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15BAltriDati
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15BRedColumn "
        Public ReadOnly Property L15BRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15BRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15BRedBisColumn "
        Public ReadOnly Property L15BRedBisColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15BRedBis
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15BSpeColumn "
        Public ReadOnly Property L15BSpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15BSpe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15CPunto4CU_MColumn "
        Public ReadOnly Property L15CPunto4CU_MColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15CPunto4CU_M
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15CPunto4CU_M2Column "
        Public ReadOnly Property L15CPunto4CU_M2Column() As System.Data.DataColumn
            Get
                Return Me.dcL15CPunto4CU_M2
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15CPunto4CU_OColumn "
        Public ReadOnly Property L15CPunto4CU_OColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15CPunto4CU_O
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15CAltriCompColumn "
        Public ReadOnly Property L15CAltriCompColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15CAltriComp
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.SoggPrevCColumn "
        Public ReadOnly Property SoggPrevCColumn() As System.Data.DataColumn
            Get
                Return Me.dcSoggPrevC
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.CalcL15CRedColumn "
        Public ReadOnly Property CalcL15CRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalcL15CRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15CAltriDatiColumn "
        Public ReadOnly Property L15CAltriDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15CAltriDati
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15CRedColumn "
        Public ReadOnly Property L15CRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15CRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15CRedBisColumn "
        Public ReadOnly Property L15CRedBisColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15CRedBis
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15CSpeColumn "
        Public ReadOnly Property L15CSpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15CSpe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15DPunto4CU_MColumn "
        Public ReadOnly Property L15DPunto4CU_MColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15DPunto4CU_M
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15DPunto4CU_M2Column "
        Public ReadOnly Property L15DPunto4CU_M2Column() As System.Data.DataColumn
            Get
                Return Me.dcL15DPunto4CU_M2
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15DPunto4CU_OColumn "
        Public ReadOnly Property L15DPunto4CU_OColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15DPunto4CU_O
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15DAltriCompColumn "
        Public ReadOnly Property L15DAltriCompColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15DAltriComp
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.SoggPrevDColumn "
        Public ReadOnly Property SoggPrevDColumn() As System.Data.DataColumn
            Get
                Return Me.dcSoggPrevD
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.CalcL15DRedColumn "
        Public ReadOnly Property CalcL15DRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalcL15DRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15DAltriDatiColumn "
        Public ReadOnly Property L15DAltriDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15DAltriDati
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15DRedColumn "
        Public ReadOnly Property L15DRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15DRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15DRedBisColumn "
        Public ReadOnly Property L15DRedBisColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15DRedBis
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L15DSpeColumn "
        Public ReadOnly Property L15DSpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL15DSpe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L16Punto4CU_M1Column "
        Public ReadOnly Property L16Punto4CU_M1Column() As System.Data.DataColumn
            Get
                Return Me.dcL16Punto4CU_M1
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L16Punto4CU_O1Column "
        Public ReadOnly Property L16Punto4CU_O1Column() As System.Data.DataColumn
            Get
                Return Me.dcL16Punto4CU_O1
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L16AltriDatiColumn "
        Public ReadOnly Property L16AltriDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL16AltriDati
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L16RedColumn "
        Public ReadOnly Property L16RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL16Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L16RedBisColumn "
        Public ReadOnly Property L16RedBisColumn() As System.Data.DataColumn
            Get
                Return Me.dcL16RedBis
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L16SpeColumn "
        Public ReadOnly Property L16SpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL16Spe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L16BPunto4CU_M1Column "
        Public ReadOnly Property L16BPunto4CU_M1Column() As System.Data.DataColumn
            Get
                Return Me.dcL16BPunto4CU_M1
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L16BPunto4CU_O1Column "
        Public ReadOnly Property L16BPunto4CU_O1Column() As System.Data.DataColumn
            Get
                Return Me.dcL16BPunto4CU_O1
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L16BAltriDatiColumn "
        Public ReadOnly Property L16BAltriDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL16BAltriDati
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L16BRedColumn "
        Public ReadOnly Property L16BRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL16BRed
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L16BRedBisColumn "
        Public ReadOnly Property L16BRedBisColumn() As System.Data.DataColumn
            Get
                Return Me.dcL16BRedBis
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L16BSpeColumn "
        Public ReadOnly Property L16BSpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL16BSpe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L17RedColumn "
        Public ReadOnly Property L17RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL17Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L17SpeColumn "
        Public ReadOnly Property L17SpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL17Spe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L18RedColumn "
        Public ReadOnly Property L18RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL18Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L18SpeColumn "
        Public ReadOnly Property L18SpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL18Spe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L19RedColumn "
        Public ReadOnly Property L19RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL19Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L20CURitenuteColumn "
        ''' <summary>
        ''' Changing DefaultValue on this column affects only rows created after the change, through
        ''' New_740_042Row or NewRow. Rows that already exist, attached or detached, keep the values
        ''' they have.
        ''' </summary>
        Public ReadOnly Property L20CURitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcL20CURitenute
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L20AltreRitColumn "
        Public ReadOnly Property L20AltreRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL20AltreRit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L20RedColumn "
        Public ReadOnly Property L20RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL20Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.Calc_L_IIBColumn "
        ''' <summary>
        ''' If AllowDBNull is False on this column, adding a row whose cell is still DBNull throws
        ''' NoNullAllowedException. The row then stays out of the table, so every such cell must be
        ''' filled before Add_740_042Row.
        ''' </summary>
        Public ReadOnly Property Calc_L_IIBColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_L_IIB
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L21RedColumn "
        Public ReadOnly Property L21RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL21Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L21RedCampioneColumn "
        Public ReadOnly Property L21RedCampioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcL21RedCampione
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L22RedColumn "
        Public ReadOnly Property L22RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL22Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L22SpeColumn "
        Public ReadOnly Property L22SpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL22Spe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L23RedColumn "
        Public ReadOnly Property L23RedColumn() As System.Data.DataColumn
            Get
                Return Me.dcL23Red
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L23SpeColumn "
        Public ReadOnly Property L23SpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcL23Spe
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L24Redc1Column "
        Public ReadOnly Property L24Redc1Column() As System.Data.DataColumn
            Get
                Return Me.dcL24Redc1
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L24Redc3Column "
        Public ReadOnly Property L24Redc3Column() As System.Data.DataColumn
            Get
                Return Me.dcL24Redc3
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.QuotaCampioneColumn "
        ''' <summary>
        ''' Between a row's BeginEdit and EndEdit, passing this column with DataRowVersion.Proposed
        ''' to the row's indexer returns the pending value. CancelEdit throws that value away and
        ''' leaves the current version unchanged.
        ''' </summary>
        Public ReadOnly Property QuotaCampioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcQuotaCampione
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.Calc_L_IIIColumn "
        Public ReadOnly Property Calc_L_IIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_L_III
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L25Punto4CU_BColumn "
        Public ReadOnly Property L25Punto4CU_BColumn() As System.Data.DataColumn
            Get
                Return Me.dcL25Punto4CU_B
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L25AltriDatiColumn "
        Public ReadOnly Property L25AltriDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL25AltriDati
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L25Column "
        Public ReadOnly Property L25Column() As System.Data.DataColumn
            Get
                Return Me.dcL25
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L25BisColumn "
        Public ReadOnly Property L25BisColumn() As System.Data.DataColumn
            Get
                Return Me.dcL25Bis
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L25BPunto4CU_BColumn "
        Public ReadOnly Property L25BPunto4CU_BColumn() As System.Data.DataColumn
            Get
                Return Me.dcL25BPunto4CU_B
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L25BAltriDatiColumn "
        Public ReadOnly Property L25BAltriDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL25BAltriDati
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L25BColumn "
        Public ReadOnly Property L25BColumn() As System.Data.DataColumn
            Get
                Return Me.dcL25B
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L25BBisColumn "
        Public ReadOnly Property L25BBisColumn() As System.Data.DataColumn
            Get
                Return Me.dcL25BBis
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L26_SoggPrevColumn "
        Public ReadOnly Property L26_SoggPrevColumn() As System.Data.DataColumn
            Get
                Return Me.dcL26_SoggPrev
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L26AltriDatiColumn "
        Public ReadOnly Property L26AltriDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL26AltriDati
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L26TipoCompColumn "
        Public ReadOnly Property L26TipoCompColumn() As System.Data.DataColumn
            Get
                Return Me.dcL26TipoComp
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L26Column "
        Public ReadOnly Property L26Column() As System.Data.DataColumn
            Get
                Return Me.dcL26
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L26B_SoggPrevColumn "
        Public ReadOnly Property L26B_SoggPrevColumn() As System.Data.DataColumn
            Get
                Return Me.dcL26B_SoggPrev
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L26BAltriDatiColumn "
        Public ReadOnly Property L26BAltriDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL26BAltriDati
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L26BTipoCompColumn "
        Public ReadOnly Property L26BTipoCompColumn() As System.Data.DataColumn
            Get
                Return Me.dcL26BTipoComp
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L26BColumn "
        Public ReadOnly Property L26BColumn() As System.Data.DataColumn
            Get
                Return Me.dcL26B
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L26C_SoggPrevColumn "
        Public ReadOnly Property L26C_SoggPrevColumn() As System.Data.DataColumn
            Get
                Return Me.dcL26C_SoggPrev
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L26CAltriDatiColumn "
        Public ReadOnly Property L26CAltriDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL26CAltriDati
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L26CTipoCompColumn "
        Public ReadOnly Property L26CTipoCompColumn() As System.Data.DataColumn
            Get
                Return Me.dcL26CTipoComp
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L26CColumn "
        Public ReadOnly Property L26CColumn() As System.Data.DataColumn
            Get
                Return Me.dcL26C
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L26D_SoggPrevColumn "
        Public ReadOnly Property L26D_SoggPrevColumn() As System.Data.DataColumn
            Get
                Return Me.dcL26D_SoggPrev
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L26DAltriDatiColumn "
        Public ReadOnly Property L26DAltriDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL26DAltriDati
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L26DTipoCompColumn "
        Public ReadOnly Property L26DTipoCompColumn() As System.Data.DataColumn
            Get
                Return Me.dcL26DTipoComp
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L26DColumn "
        Public ReadOnly Property L26DColumn() As System.Data.DataColumn
            Get
                Return Me.dcL26D
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L26_ReddCassPrevColumn "
        Public ReadOnly Property L26_ReddCassPrevColumn() As System.Data.DataColumn
            Get
                Return Me.dcL26_ReddCassPrev
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.ReddAltreCasseColumn "
        Public ReadOnly Property ReddAltreCasseColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddAltreCasse
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L27Punto4CU_CColumn "
        Public ReadOnly Property L27Punto4CU_CColumn() As System.Data.DataColumn
            Get
                Return Me.dcL27Punto4CU_C
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L27Punto4CU_DColumn "
        Public ReadOnly Property L27Punto4CU_DColumn() As System.Data.DataColumn
            Get
                Return Me.dcL27Punto4CU_D
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L27_SoggPrevColumn "
        Public ReadOnly Property L27_SoggPrevColumn() As System.Data.DataColumn
            Get
                Return Me.dcL27_SoggPrev
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L27AltriDatiColumn "
        Public ReadOnly Property L27AltriDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL27AltriDati
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.CalcL27Column "
        Public ReadOnly Property CalcL27Column() As System.Data.DataColumn
            Get
                Return Me.dcCalcL27
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L27Column "
        Public ReadOnly Property L27Column() As System.Data.DataColumn
            Get
                Return Me.dcL27
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L27BisColumn "
        Public ReadOnly Property L27BisColumn() As System.Data.DataColumn
            Get
                Return Me.dcL27Bis
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L27BPunto4CU_CColumn "
        Public ReadOnly Property L27BPunto4CU_CColumn() As System.Data.DataColumn
            Get
                Return Me.dcL27BPunto4CU_C
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L27BPunto4CU_DColumn "
        Public ReadOnly Property L27BPunto4CU_DColumn() As System.Data.DataColumn
            Get
                Return Me.dcL27BPunto4CU_D
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L27B_SoggPrevColumn "
        Public ReadOnly Property L27B_SoggPrevColumn() As System.Data.DataColumn
            Get
                Return Me.dcL27B_SoggPrev
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L27BAltriDatiColumn "
        Public ReadOnly Property L27BAltriDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcL27BAltriDati
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.CalcL27BColumn "
        Public ReadOnly Property CalcL27BColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalcL27B
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L27BColumn "
        Public ReadOnly Property L27BColumn() As System.Data.DataColumn
            Get
                Return Me.dcL27B
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L27BBisColumn "
        Public ReadOnly Property L27BBisColumn() As System.Data.DataColumn
            Get
                Return Me.dcL27BBis
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L28SportProCampColumn "
        Public ReadOnly Property L28SportProCampColumn() As System.Data.DataColumn
            Get
                Return Me.dcL28SportProCamp
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L28SportProColumn "
        Public ReadOnly Property L28SportProColumn() As System.Data.DataColumn
            Get
                Return Me.dcL28SportPro
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L29_SoggPrevColumn "
        Public ReadOnly Property L29_SoggPrevColumn() As System.Data.DataColumn
            Get
                Return Me.dcL29_SoggPrev
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L29SportDilCampColumn "
        Public ReadOnly Property L29SportDilCampColumn() As System.Data.DataColumn
            Get
                Return Me.dcL29SportDilCamp
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L29SportDilColumn "
        Public ReadOnly Property L29SportDilColumn() As System.Data.DataColumn
            Get
                Return Me.dcL29SportDil
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L30Column "
        ''' <summary>
        ''' If a caller sets ReadOnly on this column, any write to the cell of a row that is already
        ''' in the table throws ReadOnlyException. This includes the write-back step inside a typed
        ''' getter, as in FLAG.
        ''' </summary>
        Public ReadOnly Property L30Column() As System.Data.DataColumn
            Get
                Return Me.dcL30
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L31_EtaColumn "
        Public ReadOnly Property L31_EtaColumn() As System.Data.DataColumn
            Get
                Return Me.dcL31_Eta
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L31Ded1Column "
        Public ReadOnly Property L31Ded1Column() As System.Data.DataColumn
            Get
                Return Me.dcL31Ded1
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L31Ded1_40Column "
        Public ReadOnly Property L31Ded1_40Column() As System.Data.DataColumn
            Get
                Return Me.dcL31Ded1_40
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L31Ded2Column "
        Public ReadOnly Property L31Ded2Column() As System.Data.DataColumn
            Get
                Return Me.dcL31Ded2
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L31Column "
        Public ReadOnly Property L31Column() As System.Data.DataColumn
            Get
                Return Me.dcL31
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L32Column "
        Public ReadOnly Property L32Column() As System.Data.DataColumn
            Get
                Return Me.dcL32
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L33CURitenuteColumn "
        Public ReadOnly Property L33CURitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcL33CURitenute
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L33AltreRitColumn "
        Public ReadOnly Property L33AltreRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcL33AltreRit
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L33Column "
        Public ReadOnly Property L33Column() As System.Data.DataColumn
            Get
                Return Me.dcL33
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L34c1Column "
        Public ReadOnly Property L34c1Column() As System.Data.DataColumn
            Get
                Return Me.dcL34c1
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L34c2Column "
        Public ReadOnly Property L34c2Column() As System.Data.DataColumn
            Get
                Return Me.dcL34c2
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.L34c3Column "
        Public ReadOnly Property L34c3Column() As System.Data.DataColumn
            Get
                Return Me.dcL34c3
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.TotRedCampioneColumn "
        ''' <summary>
        ''' Ordinal gives this column's position in Columns, but that position moves when an earlier
        ''' column is removed. Code that keeps an index number instead of the DataColumn can end up
        ''' addressing a different column after such a change.
        ''' </summary>
        Public ReadOnly Property TotRedCampioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotRedCampione
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.Sys_NumArcColumn "
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                ' Sys_NumArc is the third value FindByKey passes to Rows.Find. It is passed as a
                ' String, so Find has to convert it to this column's DataType; if that conversion
                ' fails, Find throws instead of returning Nothing.
                Return Me.dcSys_NumArc
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.Sys_IdentityColumn "
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                ' Sys_Identity is not among FindByKey's three arguments, so FindByKey cannot look
                ' a row up by this column. That takes a Select filter on its ColumnName, or a loop
                ' that compares each row's cell.
                Return Me.dcSys_Identity
            End Get
        End Property
#End Region

#Region " Column _740_042DataTable.Sys_NumDicColumn "
        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                ' Sys_NumDic is not part of the value array FindByKey builds either. A lookup by
                ' this column has to go through Select, a DataView or a loop, in the same way as
                ' Sys_Identity.
                Return Me.dcSys_NumDic
            End Get
        End Property
#End Region

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted until AcceptChanges.
        ''' Example: add three rows, accept them, then Delete one; Count stays 3 until the next
        ''' AcceptChanges, then becomes 2.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Count and Rows.Count read the same collection, so they always agree. Rows made
                ' by New_740_042Row but never added are not in the collection and do not count.
                ' Rows marked Deleted do count, so counting only live rows means skipping those
                ' whose RowState is Deleted.
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index runs from 0 to Count - 1, and anything else throws, including 0 on an empty
        ''' table. The result can be a Deleted row whose current values cannot be read. The cast
        ''' cannot fail, because NewRowFromBuilder makes every row a _740_042Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_042Row
            Get
                ' The indexer reads the same collection as Count, so For i = 0 To Count - 1 visits
                ' each row once as long as the loop does not change the table. Remove_740_042Row,
                ' or an AcceptChanges that drops Deleted rows, moves every later row down one
                ' index. For example, removing Item(1) out of 4 rows turns the old Item(3) into
                ' Item(2).
                Return CType(Me.Rows(index), _740_042Row)
            End Get
        End Property

        ''' <summary>
        ''' Overridden so callers get the typed table back, with its column accessors set up on the
        ''' copy rather than shared with this table.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' Starting at Nothing makes no difference to the result: the next statement always
            ' assigns the variable, or it throws and nothing is returned.
            Dim Dt740_042 As _740_042DataTable = Nothing
            ' The base clone comes back typed as DataTable. This cast throws InvalidCastException
            ' if it produced a table of another type.
            Dt740_042 = CType(MyBase.Clone(), _740_042DataTable)
            ' InitVars runs on the copy only, never on this table, and before the copy leaves this
            ' method. The copy's column accessors return the copy's own dc fields, so they return
            ' whatever InitVars leaves in those fields.
            Dt740_042.InitVars()
            ' The copy is returned already cast, so callers do not need to cast the DataTable
            ' result again.
            Return Dt740_042
        End Function

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, which is why this cast always succeeds.
        ''' The row is detached: it carries the columns' default values and is not counted,
        ''' enumerated or found by FindByKey until it goes through Add_740_042Row.
        ''' </summary>
        Public Function New_740_042Row() As _740_042Row
            ' NewRow raises the table's TableNewRow event before it returns, so a handler on that
            ' event can fill in starting values for this typed row as well. The row's RowState
            ' stays Detached until it is added.
            Return CType(Me.NewRow(), _740_042Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' and the row ends up Detached. No pending delete is left for a later update pass; the
        ''' row's own Delete is the call that keeps one. A row that is not in this table throws.
        ''' </summary>
        Public Sub Remove_740_042Row(ByVal row As _740_042Row)
            ' The row leaves Rows at once, so Count drops by one straight away. Every row that
            ' came after it in the collection shifts down one index; for example, with 5 rows,
            ' removing Item(2) turns the old Item(4) into Item(3).
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The row must come from this table's New_740_042Row and must not be in a table yet. A row
        ''' built by another table, or a second add of the same row, throws ArgumentException. If
        ''' the table enforces constraints, a duplicate key throws ConstraintException and the row
        ''' stays out. After a successful add the row is Added and shows up in Count, the indexer,
        ''' enumeration and FindByKey.
        ''' </summary>
        Public Sub Add_740_042Row(ByVal row As _740_042Row)
            ' Rows.Add puts the row at the end of the collection, so its index is the Count from
            ' before the call. For example, with Count 4 the new row becomes Item(4) and Count
            ' becomes 5. RowChanging and RowChanged are raised with the Add action.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Non-generic enumerator over the whole row collection. Items are typed rows, so For Each
        ''' with a _740_042Row loop variable casts without failure. Rows marked Deleted but not yet
        ''' accepted are included and throw on field reads such as FLAG. Adding or removing rows
        ''' inside the loop invalidates the enumerator, so collect the rows first and change the
        ''' table afterwards.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Rows come out in collection order, the same order as Item(0) through Item(Count -
            ' 1), so code that mixes enumeration and indexed access sees the same sequence.
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Every row this table creates is built here, whether through New_740_042Row, NewRow or
        ''' loading data. That is what lets Item, New_740_042Row and the enumerator cast to
        ''' _740_042Row without failing.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The builder carries this table, so the row constructor's cast of Me.Table to
            ' _740_042DataTable succeeds for every row built here. It also sets the row's cached
            ' table to this instance, which includes a table returned by Clone.
            Return New _740_042Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which element type to use when it creates row arrays, so arrays returned
        ''' by Select or GetErrors can be cast to _740_042Row().
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' This type has to match the one NewRowFromBuilder creates. A different row type here
            ' would make array creation fail once a _740_042Row was stored in the array; with both
            ' the same, for example, three matching rows from Select come back as an array of
            ' length 3 that casts to _740_042Row().
            Return GetType(_740_042Row)
        End Function

        ''' <summary>
        ''' Looks a row up through the table's primary key. Find matches the three values by
        ''' position against PrimaryKey, so the argument order has to follow the key's column order.
        ''' With no primary key set, Find throws MissingPrimaryKeyException. A key whose column
        ''' count differs from three throws ArgumentException.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_042Row
            ' On a miss Find returns Nothing, and CType keeps it Nothing, so callers must test the
            ' result before using it.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_042Row)
        End Function

    End Class
#End Region

#Region " Row _740_042Row "
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_042Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Friend, so rows are created only inside this assembly, in practice through the table's
        ''' NewRowFromBuilder. The base constructor takes the table from the builder, so Me.Table is
        ''' already set when the next line runs.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' Apart from what the base constructor does with the builder, this constructor keeps
            ' no reference to rb itself. After the next line, the row's only link to its table is
            ' the cached dt740_042 field.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder's table is not a
            ' _740_042DataTable. For rows built by NewRowFromBuilder the builder's table is always
            ' one.
            Me.dt740_042 = CType(Me.Table, _740_042DataTable)
        End Sub

#Region " Property _740_042Row.FLAG "
        ''' <summary>
        ''' Reading FLAG does not always leave the row untouched. When GetFieldString changes otemp,
        ''' the getter writes the new value back. On a row that is in the table and Unchanged, that
        ''' write makes it Modified and raises the column change events, the same as an explicit
        ''' assignment would.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' The column is taken from the cached table, not looked up by name. The name is
                ' read from the same column object only to pass it to the helper.
                Dim Col As System.Data.DataColumn = Me.dt740_042.FLAGColumn
                ' Reading the current version of the cell throws on a row that has been Delete()d
                ' and not yet accepted, so FLAG cannot be read on such a row.
                Dim otemp As Object = Me(Col)
                ' Whatever otemp holds after this call, including any change the helper makes to
                ' it, is what the next line stores in the cell. Any handling of DBNull or Nothing
                ' comes from the base helper; this property adds none.
                Dim sValue As String = MyBase.GetFieldString(otemp, Me.dt740_042.FLAGColumn.ColumnName)
                ' The cell is assigned back only when otemp no longer matches it. A plain read of
                ' FLAG therefore skips the row's indexer setter and raises no ColumnChanging or
                ' ColumnChanged events, so a ColumnChanged handler that reads FLAG does not
                ' re-enter itself. When the assignment does run on a row that belongs to a table,
                ' it fails if FLAG's column is ReadOnly.
                If Not Object.Equals(Me(Col), otemp) Then Me(Col) = otemp
                ' sValue is worked out before the write-back and returned as it stands. A
                ' ColumnChanged handler that alters the cell during the write-back does not change
                ' the string this getter returns, so the result can differ from the cell
                ' afterwards.
                Return sValue
            End Get
            Set(ByVal Value As String)
                ' Unlike the getter, the setter does not compare before it writes. Every
                ' assignment to FLAG goes through the row indexer and raises ColumnChanging and
                ' ColumnChanged, even when the value stored is the same as the one already there.
                Dim Col As System.Data.DataColumn = Me.dt740_042.FLAGColumn
                ' The current cell is read before anything is stored, so setting FLAG on a Deleted
                ' row throws here, before SetField runs.
                Dim otemp As Object = Me(Col)
                ' SetField gets both the current cell value and the new one. The cell then
                ' receives otemp as it stands after this call, not Value directly.
                MyBase.SetField(otemp, Value, Me.dt740_042.FLAGColumn.ColumnName)
                ' On a row already in the table this raises the column change events, and an
                ' Unchanged row becomes Modified. On a detached row the value only stays on the
                ' row until it is added.
                Me(Col) = otemp
            End Set
        End Property
#End Region

    End Class
#End Region

End Class
