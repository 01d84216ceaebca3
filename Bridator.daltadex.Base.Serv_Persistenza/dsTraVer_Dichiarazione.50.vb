' Exposes columns of the dtF24_100 table as typed properties on the _F24_100Row class, which is
' part of the dsTraVer_Dichiarazione dataset built on DataSetBase and DataRowBase. Each getter
' reads the raw cell through Me.Item using the column object from dtF24_100. It then passes that
' Object and the column's name to GetFieldString, or to GetFieldShort for the two Short
' properties, which converts the value. Each setter reads the same cell first, then passes the
' current value, the new value and the column name to SetField. No property has a backing field,
' so every read and write goes back to the row's cells through these helpers.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _F24_100Row
        Inherits DataRowBase

        ''' <summary>
        ''' DatVarIVS sets the pattern that every property below repeats. The getter and the setter
        ''' each name the column twice: once for Me.Item and once for ColumnName. When you copy a
        ''' block for a new column, change all four references. If you miss one, a property can read
        ''' one column and write another, or report the wrong name to the helper.
        ''' </summary>
        Public Property DatVarIVS As String
            Get
                ' Me.Item with a DataColumn reads the row's current version. If the row's RowState
                ' is Deleted, this indexer throws before GetFieldString runs. Callers that walk
                ' rows which may be deleted must check RowState first.
                Return GetFieldString(Me.Item(dtF24_100.DatVarIVSColumn), dtF24_100.DatVarIVSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter also evaluates Me.Item first, so it throws on a Deleted row before
                ' SetField runs. Arguments go in a fixed order: existing cell value, incoming
                ' value, then column name.
                SetField(Me.Item(dtF24_100.DatVarIVSColumn), value, dtF24_100.DatVarIVSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' OraVarIVS has the same prefix pattern as DatVarIVS but uses a separate column. Setting
        ''' one property never touches the other.
        ''' </summary>
        Public Property OraVarIVS As String
            Get
                ' Same path as every String getter here: the row gives an Object, and
                ' GetFieldString returns the String.
                Return GetFieldString(Me.Item(dtF24_100.OraVarIVSColumn), dtF24_100.OraVarIVSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.OraVarIVSColumn), value, dtF24_100.OraVarIVSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Ici9 and IciN9 groups match each other field for field, for example DatAccRifIci9
        ''' with DatAccRifIciN9 and NumAccVerIci9 with NumAccVerIciN9. Each property has its own
        ''' column, so the two groups never share storage.
        ''' </summary>
        Public Property DatAccRifIci9 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.DatAccRifIci9Column), dtF24_100.DatAccRifIci9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.DatAccRifIci9Column), value, dtF24_100.DatAccRifIci9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumAccVerIci9 is typed String, not numeric, so any numeric reading or formatting is up
        ''' to callers.
        ''' </summary>
        Public Property NumAccVerIci9 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.NumAccVerIci9Column), dtF24_100.NumAccVerIci9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.NumAccVerIci9Column), value, dtF24_100.NumAccVerIci9Column.ColumnName)
            End Set
        End Property

        Public Property DatAccRifIciN9 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.DatAccRifIciN9Column), dtF24_100.DatAccRifIciN9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.DatAccRifIciN9Column), value, dtF24_100.DatAccRifIciN9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumAccVerIciN9 is the IciN9 version of NumAccVerIci9, backed by NumAccVerIciN9Column.
        ''' </summary>
        Public Property NumAccVerIciN9 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.NumAccVerIciN9Column), dtF24_100.NumAccVerIciN9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.NumAccVerIciN9Column), value, dtF24_100.NumAccVerIciN9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarAccIci9 to OraVarAccIci9 finish the Acc half of the Ici9 block: a Var value, an error
        ''' text, then a DatVar and OraVar pair. None of these properties validates or cross-checks
        ''' another.
        ''' </summary>
        Public Property VarAccIci9 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.VarAccIci9Column), dtF24_100.VarAccIci9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.VarAccIci9Column), value, dtF24_100.VarAccIci9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TraAErrorICI9 is a plain String column with no checks in the property. TraSErrorICI9
        ''' plays the same role in the Sal half further down.
        ''' </summary>
        Public Property TraAErrorICI9 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.TraAErrorICI9Column), dtF24_100.TraAErrorICI9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.TraAErrorICI9Column), value, dtF24_100.TraAErrorICI9Column.ColumnName)
            End Set
        End Property

        Public Property DatVarAccIci9 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.DatVarAccIci9Column), dtF24_100.DatVarAccIci9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.DatVarAccIci9Column), value, dtF24_100.DatVarAccIci9Column.ColumnName)
            End Set
        End Property

        Public Property OraVarAccIci9 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.OraVarAccIci9Column), dtF24_100.OraVarAccIci9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.OraVarAccIci9Column), value, dtF24_100.OraVarAccIci9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Sal block, from DatSalRifIci9 to OraVarSalIci9, copies the Acc block above
        ''' one-for-one. Only the Acc/Sal part of each name and the column it targets change. Edits
        ''' to one block's access pattern should be mirrored in the other to keep the two
        ''' consistent.
        ''' </summary>
        Public Property DatSalRifIci9 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.DatSalRifIci9Column), dtF24_100.DatSalRifIci9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.DatSalRifIci9Column), value, dtF24_100.DatSalRifIci9Column.ColumnName)
            End Set
        End Property

        Public Property NumSalVerIci9 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.NumSalVerIci9Column), dtF24_100.NumSalVerIci9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.NumSalVerIci9Column), value, dtF24_100.NumSalVerIci9Column.ColumnName)
            End Set
        End Property

        Public Property DatSalRifIciN9 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.DatSalRifIciN9Column), dtF24_100.DatSalRifIciN9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.DatSalRifIciN9Column), value, dtF24_100.DatSalRifIciN9Column.ColumnName)
            End Set
        End Property

        Public Property NumSalVerIciN9 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.NumSalVerIciN9Column), dtF24_100.NumSalVerIciN9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.NumSalVerIciN9Column), value, dtF24_100.NumSalVerIciN9Column.ColumnName)
            End Set
        End Property

        Public Property VarSalIci9 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.VarSalIci9Column), dtF24_100.VarSalIci9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.VarSalIci9Column), value, dtF24_100.VarSalIci9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The name uses uppercase ICI9, unlike the Ici9 used by its neighbours. Callers must use
        ''' that exact spelling.
        ''' </summary>
        Public Property TraSErrorICI9 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.TraSErrorICI9Column), dtF24_100.TraSErrorICI9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.TraSErrorICI9Column), value, dtF24_100.TraSErrorICI9Column.ColumnName)
            End Set
        End Property

        Public Property DatVarSalIci9 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.DatVarSalIci9Column), dtF24_100.DatVarSalIci9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.DatVarSalIci9Column), value, dtF24_100.DatVarSalIci9Column.ColumnName)
            End Set
        End Property

        Public Property OraVarSalIci9 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.OraVarSalIci9Column), dtF24_100.OraVarSalIci9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.OraVarSalIci9Column), value, dtF24_100.OraVarSalIci9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' MetodoPer is one of the two Short properties; VersamIVA is the other. Its getter uses
        ''' GetFieldShort, not GetFieldString. Keep the column's DataType, this property's type and
        ''' that helper in step. If you change the type here without changing the helper, the
        ''' conversion will not match.
        ''' </summary>
        Public Property MetodoPer As Short
            Get
                Return GetFieldShort(Me.Item(dtF24_100.MetodoPerColumn), dtF24_100.MetodoPerColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The value is passed as Short, so the SetField signature that accepts a Short is
                ' bound at compile time. Changing the property's type changes which call is bound.
                SetField(Me.Item(dtF24_100.MetodoPerColumn), value, dtF24_100.MetodoPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AttStudi is another plain String column between the Short MetodoPer and the numbered IVS
        ''' groups.
        ''' </summary>
        Public Property AttStudi As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.AttStudiColumn), dtF24_100.AttStudiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.AttStudiColumn), value, dtF24_100.AttStudiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TraErrorIVS2 to OraVarIVS4 form three groups numbered 2, 3 and 4. Each group has a
        ''' TraError, a DatVar and an OraVar property. The numbers are part of the column names, not
        ''' indexes, so there is no collection to loop over. Each property is accessed on its own.
        ''' </summary>
        Public Property TraErrorIVS2 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.TraErrorIVS2Column), dtF24_100.TraErrorIVS2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.TraErrorIVS2Column), value, dtF24_100.TraErrorIVS2Column.ColumnName)
            End Set
        End Property

        Public Property DatVarIVS2 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.DatVarIVS2Column), dtF24_100.DatVarIVS2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.DatVarIVS2Column), value, dtF24_100.DatVarIVS2Column.ColumnName)
            End Set
        End Property

        Public Property OraVarIVS2 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.OraVarIVS2Column), dtF24_100.OraVarIVS2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.OraVarIVS2Column), value, dtF24_100.OraVarIVS2Column.ColumnName)
            End Set
        End Property

        Public Property TraErrorIVS3 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.TraErrorIVS3Column), dtF24_100.TraErrorIVS3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.TraErrorIVS3Column), value, dtF24_100.TraErrorIVS3Column.ColumnName)
            End Set
        End Property

        Public Property DatVarIVS3 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.DatVarIVS3Column), dtF24_100.DatVarIVS3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.DatVarIVS3Column), value, dtF24_100.DatVarIVS3Column.ColumnName)
            End Set
        End Property

        Public Property OraVarIVS3 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.OraVarIVS3Column), dtF24_100.OraVarIVS3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.OraVarIVS3Column), value, dtF24_100.OraVarIVS3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The fourth numbered IVS group follows the same TraError, DatVar, OraVar order as the 2
        ''' and 3 groups above.
        ''' </summary>
        Public Property TraErrorIVS4 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.TraErrorIVS4Column), dtF24_100.TraErrorIVS4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.TraErrorIVS4Column), value, dtF24_100.TraErrorIVS4Column.ColumnName)
            End Set
        End Property

        Public Property DatVarIVS4 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.DatVarIVS4Column), dtF24_100.DatVarIVS4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.DatVarIVS4Column), value, dtF24_100.DatVarIVS4Column.ColumnName)
            End Set
        End Property

        Public Property OraVarIVS4 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.OraVarIVS4Column), dtF24_100.OraVarIVS4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.OraVarIVS4Column), value, dtF24_100.OraVarIVS4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VersamIVA is the second Short property and follows MetodoPer exactly: GetFieldShort to
        ''' read, and a Short value passed to SetField to write.
        ''' </summary>
        Public Property VersamIVA As Short
            Get
                Return GetFieldShort(Me.Item(dtF24_100.VersamIVAColumn), dtF24_100.VersamIVAColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(dtF24_100.VersamIVAColumn), value, dtF24_100.VersamIVAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TraErrorIva10 and TraErrorIva15 are separate String columns. The numbers are part of the
        ''' column names, and nothing links these two properties.
        ''' </summary>
        Public Property TraErrorIva10 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.TraErrorIva10Column), dtF24_100.TraErrorIva10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.TraErrorIva10Column), value, dtF24_100.TraErrorIva10Column.ColumnName)
            End Set
        End Property

        Public Property TraErrorIva15 As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.TraErrorIva15Column), dtF24_100.TraErrorIva15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.TraErrorIva15Column), value, dtF24_100.TraErrorIva15Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The IIR group (DatVarIIRIci, OraVarIIRIci, TraIIRErrorICI, DatIIRRifIci) closes the
        ''' row's properties. As elsewhere, each getter and setter targets only its own column of
        ''' dtF24_100.
        ''' </summary>
        Public Property DatVarIIRIci As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.DatVarIIRIciColumn), dtF24_100.DatVarIIRIciColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.DatVarIIRIciColumn), value, dtF24_100.DatVarIIRIciColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarIIRIci As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.OraVarIIRIciColumn), dtF24_100.OraVarIIRIciColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.OraVarIIRIciColumn), value, dtF24_100.OraVarIIRIciColumn.ColumnName)
            End Set
        End Property

        Public Property TraIIRErrorICI As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.TraIIRErrorICIColumn), dtF24_100.TraIIRErrorICIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.TraIIRErrorICIColumn), value, dtF24_100.TraIIRErrorICIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatIIRRifIci is the last property. To add another column, append a block of this exact
        ''' shape, using the matching Column member of dtF24_100 in all four places.
        ''' </summary>
        Public Property DatIIRRifIci As String
            Get
                Return GetFieldString(Me.Item(dtF24_100.DatIIRRifIciColumn), dtF24_100.DatIIRRifIciColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtF24_100.DatIIRRifIciColumn), value, dtF24_100.DatIIRRifIciColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
