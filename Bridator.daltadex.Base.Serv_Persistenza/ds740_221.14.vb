' Maps each column of the row's table to a strongly typed property on _740_221Row, so callers read
' and write 23 Short fields and 8 Decimal fields by name instead of by column index. Every getter
' fetches the raw cell with Me(column), takes the column object from the dt740_221 member, and
' hands the value plus the column name to GetFieldShort or GetFieldDec from DataRowBase. Every
' setter hands the new value and the column name to SetField. Each Decimal column also has a
' read-only overload that differs only by forwarding a caller-chosen flag. Option Strict Off lets
' implicit narrowing conversions and late binding compile here, so conversion errors in these
' calls appear only at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_221
    Inherits DataSetBase

    Partial Public Class _740_221Row
        Inherits DataRowBase

        ''' <summary>
        ''' The Short properties share one shape. The row is indexed with the DataColumn object
        ''' rather than its name string, which avoids a lookup by name in the Columns collection on
        ''' every access. The name is still passed alongside for the helper's own use.
        ''' </summary>
        Public Property NumMod059() As Short
            Get
                ' How the raw cell becomes a Short, including what comes back for a DBNull cell,
                ' is left entirely to GetFieldShort; this getter adds no check of its own.
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod059Column), Me.dt740_221.NumMod059Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The setter goes through SetField instead of assigning Me(column) directly, so
                ' whatever DataRowBase does on assignment applies in the same way to every column
                ' here.
                Me.SetField(Me(Me.dt740_221.NumMod059Column), Value, Me.dt740_221.NumMod059Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumMod060 and NumMod060Sintetico are distinct columns. Each property reads and writes
        ''' only its own column object, so setting one never changes the other.
        ''' </summary>
        Public Property NumMod060() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod060Column), Me.dt740_221.NumMod060Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod060Column), Value, Me.dt740_221.NumMod060Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses NumMod060SinteticoColumn in both the getter and the setter. When a block is copied
        ''' to add a column, both references must be changed together, or reads and writes would
        ''' target different cells.
        ''' </summary>
        Public Property NumMod060Sintetico() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod060SinteticoColumn), Me.dt740_221.NumMod060SinteticoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod060SinteticoColumn), Value, Me.dt740_221.NumMod060SinteticoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Properties are declared in the order 059, 060, then 043 to 048. This order has no effect
        ''' on the table's column order, because each property only looks up its column through
        ''' dt740_221.
        ''' </summary>
        Public Property NumMod043() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod043Column), Me.dt740_221.NumMod043Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod043Column), Value, Me.dt740_221.NumMod043Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' There is no range validation: any Short from -32768 to 32767 reaches SetField unchanged,
        ''' including negative counts.
        ''' </summary>
        Public Property NumMod044() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod044Column), Me.dt740_221.NumMod044Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod044Column), Value, Me.dt740_221.NumMod044Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off, assigning an Integer such as 40000 here compiles. It then
        ''' throws an OverflowException in the implicit conversion to Short, before SetField runs.
        ''' </summary>
        Public Property NumMod045() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod045Column), Me.dt740_221.NumMod045Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod045Column), Value, Me.dt740_221.NumMod045Column.ColumnName)
            End Set
        End Property

        Public Property NumMod046() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod046Column), Me.dt740_221.NumMod046Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod046Column), Value, Me.dt740_221.NumMod046Column.ColumnName)
            End Set
        End Property

        Public Property NumMod047() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod047Column), Me.dt740_221.NumMod047Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod047Column), Value, Me.dt740_221.NumMod047Column.ColumnName)
            End Set
        End Property

        Public Property NumMod048() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod048Column), Me.dt740_221.NumMod048Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod048Column), Value, Me.dt740_221.NumMod048Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumMod061 through NumMod069 follow the identical pattern. A new Short column is added by
        ''' copying one block and renaming the property and both column references.
        ''' </summary>
        Public Property NumMod061() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod061Column), Me.dt740_221.NumMod061Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod061Column), Value, Me.dt740_221.NumMod061Column.ColumnName)
            End Set
        End Property

        Public Property NumMod062() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod062Column), Me.dt740_221.NumMod062Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod062Column), Value, Me.dt740_221.NumMod062Column.ColumnName)
            End Set
        End Property

        Public Property NumMod063() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod063Column), Me.dt740_221.NumMod063Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod063Column), Value, Me.dt740_221.NumMod063Column.ColumnName)
            End Set
        End Property

        Public Property NumMod064() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod064Column), Me.dt740_221.NumMod064Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod064Column), Value, Me.dt740_221.NumMod064Column.ColumnName)
            End Set
        End Property

        Public Property NumMod065() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod065Column), Me.dt740_221.NumMod065Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod065Column), Value, Me.dt740_221.NumMod065Column.ColumnName)
            End Set
        End Property

        Public Property NumMod066() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod066Column), Me.dt740_221.NumMod066Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod066Column), Value, Me.dt740_221.NumMod066Column.ColumnName)
            End Set
        End Property

        Public Property NumMod067() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod067Column), Me.dt740_221.NumMod067Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod067Column), Value, Me.dt740_221.NumMod067Column.ColumnName)
            End Set
        End Property

        Public Property NumMod068() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod068Column), Me.dt740_221.NumMod068Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod068Column), Value, Me.dt740_221.NumMod068Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the others, NumMod069 depends on dt740_221 exposing NumMod069Column. If that member
        ''' returns Nothing, indexing Me(Nothing) fails before the helper is called.
        ''' </summary>
        Public Property NumMod069() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod069Column), Me.dt740_221.NumMod069Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod069Column), Value, Me.dt740_221.NumMod069Column.ColumnName)
            End Set
        End Property
        Public Property NumMod071() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod071Column), Me.dt740_221.NumMod071Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod071Column), Value, Me.dt740_221.NumMod071Column.ColumnName)
            End Set
        End Property
        Public Property NumMod072() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod072Column), Me.dt740_221.NumMod072Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod072Column), Value, Me.dt740_221.NumMod072Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumMod072Sintetico is stored separately from NumMod072, in the same way as the NumMod060
        ''' pair. The two are never kept in step by this code.
        ''' </summary>
        Public Property NumMod072Sintetico() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod072SinteticoColumn), Me.dt740_221.NumMod072SinteticoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod072SinteticoColumn), Value, Me.dt740_221.NumMod072SinteticoColumn.ColumnName)
            End Set
        End Property
        Public Property NumMod073() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod073Column), Me.dt740_221.NumMod073Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod073Column), Value, Me.dt740_221.NumMod073Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumMod076 is the last Short column. Everything after it is Decimal and goes through
        ''' GetFieldDec, which takes an extra Boolean argument.
        ''' </summary>
        Public Property NumMod076() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.NumMod076Column), Me.dt740_221.NumMod076Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_221.NumMod076Column), Value, Me.dt740_221.NumMod076Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Declared Overloads because the name has two signatures: this read-write form with no
        ''' parameters, and a read-only form taking bolNegative. VB picks between them by argument
        ''' count, so row.TD22Parz_LD544 selects this one.
        ''' </summary>
        Public Overloads Property TD22Parz_LD544() As Decimal
            Get
                ' The parameterless getter always passes False as the third argument, so it
                ' returns the same result as calling TD22Parz_LD544(False).
                Return Me.GetFieldDec(Me(Me.dt740_221.TD22Parz_LD544Column), Me.dt740_221.TD22Parz_LD544Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Only the parameterless form has a setter. Writes therefore never carry the
                ' Boolean flag, and SetField stores Value exactly as given.
                Me.SetField(Me(Me.dt740_221.TD22Parz_LD544Column), Value, Me.dt740_221.TD22Parz_LD544Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Indica se è un valore a segno negativo
        ''' </summary>
        ''' <value>Indica se è un valore a segno negativo</value>
        ''' <returns>Valore Pos/Neg</returns>
        ''' <remarks>Indica se è un valore a segno negativo</remarks>
        Overloads ReadOnly Property TD22Parz_LD544(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Called as row.TD22Parz_LD544(True). It differs from the parameterless form only
                ' in forwarding bolNegative to GetFieldDec, so whatever the flag does is decided
                ' entirely by GetFieldDec.
                Return Me.GetFieldDec(Me(Me.dt740_221.TD22Parz_LD544Column), Me.dt740_221.TD22Parz_LD544Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Repeats the pair pattern. A read-write property passes False, and a read-only overload
        ''' forwards the caller's flag, both against TD27Parz_LD546Column.
        ''' </summary>
        Public Overloads Property TD27Parz_LD546() As Decimal
            Get
                ' The hardcoded False here is what makes a plain read of TD27Parz_LD546 equal to
                ' the flagged read with False.
                Return Me.GetFieldDec(Me(Me.dt740_221.TD27Parz_LD546Column), Me.dt740_221.TD27Parz_LD546Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_221.TD27Parz_LD546Column), Value, Me.dt740_221.TD27Parz_LD546Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Indica se è un valore a segno negativo
        ''' </summary>
        ''' <value>Indica se è un valore a segno negativo</value>
        ''' <returns>Valore Pos/Neg</returns>
        ''' <remarks>Indica se è un valore a segno negativo</remarks>
        Overloads ReadOnly Property TD27Parz_LD546(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Read-only by design: assigning row.TD27Parz_LD546(True) = x does not compile,
                ' because this overload has no Set.
                Return Me.GetFieldDec(Me(Me.dt740_221.TD27Parz_LD546Column), Me.dt740_221.TD27Parz_LD546Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TD_Importo uses the same two-signature layout. Code that needs the flagged variant must
        ''' pass the Boolean explicitly; omitting it silently selects the False behaviour.
        ''' </summary>
        Public Overloads Property TD_Importo() As Decimal
            Get
                ' Because False is a literal, changing the default flag for plain reads of
                ' TD_Importo means editing this line only; the overload below is unaffected.
                Return Me.GetFieldDec(Me(Me.dt740_221.TD_ImportoColumn), Me.dt740_221.TD_ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_221.TD_ImportoColumn), Value, Me.dt740_221.TD_ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Indica se è un valore a segno negativo
        ''' </summary>
        ''' <value>Indica se è un valore a segno negativo</value>
        ''' <returns>Valore Pos/Neg</returns>
        ''' <remarks>Indica se è un valore a segno negativo</remarks>
        Overloads ReadOnly Property TD_Importo(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Both TD_Importo getters index the same column. For any given cell, the two forms
                ' can differ only through how GetFieldDec treats the flag.
                Return Me.GetFieldDec(Me(Me.dt740_221.TD_ImportoColumn), Me.dt740_221.TD_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The TD379_RedProdEst pair follows the identical pattern, reading and writing
        ''' TD379_RedProdEstColumn.
        ''' </summary>
        Public Overloads Property TD379_RedProdEst() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TD379_RedProdEstColumn), Me.dt740_221.TD379_RedProdEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField receives a Decimal here. Under Option Strict Off, a Double passed by a
                ' caller is implicitly converted to Decimal first, which can round values with
                ' more than 28 significant digits.
                Me.SetField(Me(Me.dt740_221.TD379_RedProdEstColumn), Value, Me.dt740_221.TD379_RedProdEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Indica se è un valore a segno negativo
        ''' </summary>
        ''' <value>Indica se è un valore a segno negativo</value>
        ''' <returns>Valore Pos/Neg</returns>
        ''' <remarks>Indica se è un valore a segno negativo</remarks>
        Overloads ReadOnly Property TD379_RedProdEst(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TD379_RedProdEstColumn), Me.dt740_221.TD379_RedProdEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The TD380_ImpEstDef pair is wired to TD380_ImpEstDefColumn in all three accessors.
        ''' </summary>
        Public Overloads Property TD380_ImpEstDef() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TD380_ImpEstDefColumn), Me.dt740_221.TD380_ImpEstDefColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_221.TD380_ImpEstDefColumn), Value, Me.dt740_221.TD380_ImpEstDefColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Indica se è un valore a segno negativo
        ''' </summary>
        ''' <value>Indica se è un valore a segno negativo</value>
        ''' <returns>Valore Pos/Neg</returns>
        ''' <remarks>Indica se è un valore a segno negativo</remarks>
        Overloads ReadOnly Property TD380_ImpEstDef(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Flagged read of TD380_ImpEstDef. Its result matches the parameterless getter
                ' whenever bolNegative is False.
                Return Me.GetFieldDec(Me(Me.dt740_221.TD380_ImpEstDefColumn), Me.dt740_221.TD380_ImpEstDefColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TD398_TrattErog, TD399_TrattNoErog and TD400_TrattRecup are three independent columns.
        ''' No property here derives one from the others or keeps them consistent.
        ''' </summary>
        Public Overloads Property TD398_TrattErog() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TD398_TrattErogColumn), Me.dt740_221.TD398_TrattErogColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_221.TD398_TrattErogColumn), Value, Me.dt740_221.TD398_TrattErogColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Indica se è un valore a segno negativo
        ''' </summary>
        ''' <value>Indica se è un valore a segno negativo</value>
        ''' <returns>Valore Pos/Neg</returns>
        ''' <remarks>Indica se è un valore a segno negativo</remarks>
        Overloads ReadOnly Property TD398_TrattErog(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Forwards the caller's flag for TD398_TrattErog to GetFieldDec unchanged.
                Return Me.GetFieldDec(Me(Me.dt740_221.TD398_TrattErogColumn), Me.dt740_221.TD398_TrattErogColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The TD399_TrattNoErog accessors reference TD399_TrattNoErogColumn throughout. Mixing it
        ''' up with the neighbouring TD398 or TD400 column in a copy would cross-wire reads and
        ''' writes.
        ''' </summary>
        Public Overloads Property TD399_TrattNoErog() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TD399_TrattNoErogColumn), Me.dt740_221.TD399_TrattNoErogColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_221.TD399_TrattNoErogColumn), Value, Me.dt740_221.TD399_TrattNoErogColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Indica se è un valore a segno negativo
        ''' </summary>
        ''' <value>Indica se è un valore a segno negativo</value>
        ''' <returns>Valore Pos/Neg</returns>
        ''' <remarks>Indica se è un valore a segno negativo</remarks>
        Overloads ReadOnly Property TD399_TrattNoErog(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TD399_TrattNoErogColumn), Me.dt740_221.TD399_TrattNoErogColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TD400_TrattRecup is the last Decimal pair and keeps the same contract: a read-write form
        ''' with the flag fixed at False, plus a read-only flagged form.
        ''' </summary>
        Public Overloads Property TD400_TrattRecup() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TD400_TrattRecupColumn), Me.dt740_221.TD400_TrattRecupColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_221.TD400_TrattRecupColumn), Value, Me.dt740_221.TD400_TrattRecupColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Indica se è un valore a segno negativo
        ''' </summary>
        ''' <value>Indica se è un valore a segno negativo</value>
        ''' <returns>Valore Pos/Neg</returns>
        ''' <remarks>Indica se è un valore a segno negativo</remarks>
        Overloads ReadOnly Property TD400_TrattRecup(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Flagged read of TD400_TrattRecup. Like every flagged overload in this row class,
                ' it never writes and depends only on GetFieldDec for its result.
                Return Me.GetFieldDec(Me(Me.dt740_221.TD400_TrattRecupColumn), Me.dt740_221.TD400_TrattRecupColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
