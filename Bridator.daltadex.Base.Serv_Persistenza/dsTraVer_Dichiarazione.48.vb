' Exposes typed Short and String properties on a data row, each bound to one column supplied by
' dtF24_100, so callers work with cells by property name instead of by index. Every getter passes
' the raw cell value from the DataRow indexer, together with the column's name, to a DataRowBase
' helper (GetFieldShort or GetFieldString). Every setter passes the current cell value, the new
' value and the column name to SetField. The class holds no state of its own beyond the row's
' cells, and the properties impose no call order among themselves. Option Strict Off allows
' implicit narrowing conversions here, so a type mismatch shows up at run time rather than at
' compile time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _F24_100Row
        Inherits DataRowBase

        ''' <summary>
        ''' The getter hands the boxed cell value to GetFieldShort, so that helper decides how a
        ''' stored value, including an empty one, becomes a Short.
        ''' </summary>
        Public Property NumGGUniN_IIAcc() As Short
            Get
                ' Me(column) uses the DataRow indexer with a DataColumn and reads the default
                ' version of the cell. A row in Deleted state throws
                ' DeletedRowInaccessibleException here, before the helper is reached.
                Return Me.GetFieldShort(Me(dtF24_100.NumGGUniN_IIAccColumn), dtF24_100.NumGGUniN_IIAccColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The old cell value is read before the write, so SetField receives the old value,
                ' the new value and the column name together. Whether an unchanged value is
                ' skipped is decided by that helper.
                Me.SetField(Me(dtF24_100.NumGGUniN_IIAccColumn), Value, dtF24_100.NumGGUniN_IIAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarAcc, TraErr760_II, DatVarAccUni and OraVarAccUni each map to their own column.
        ''' Writing one of them leaves the others untouched, so the caller must keep related values
        ''' consistent.
        ''' </summary>
        Public Property VarAcc() As String
            Get
                ' The name passed to the helper is read from ColumnName rather than written as a
                ' literal, so it stays in step with the column's definition. The indexer throws
                ' ArgumentException if the column does not belong to this row's table.
                Return Me.GetFieldString(Me(dtF24_100.VarAccColumn), dtF24_100.VarAccColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.VarAccColumn), Value, dtF24_100.VarAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The property name and its column accessor (TraErr760_IIColumn) must stay matched when
        ''' either is edited, because each property touches only the one column it names.
        ''' </summary>
        Public Property TraErr760_II() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.TraErr760_IIColumn), dtF24_100.TraErr760_IIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.TraErr760_IIColumn), Value, dtF24_100.TraErr760_IIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Dates are typed as String, so the text is stored and returned exactly as given. No
        ''' parsing or format check happens in these accessors.
        ''' </summary>
        Public Property DatVarAccUni() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DatVarAccUniColumn), dtF24_100.DatVarAccUniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.DatVarAccUniColumn), Value, dtF24_100.DatVarAccUniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' OraVarAccUni is kept in a separate column from DatVarAccUni. Setting both takes two
        ''' SetField calls, and between those calls the two values can be out of step.
        ''' </summary>
        Public Property OraVarAccUni() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.OraVarAccUniColumn), dtF24_100.OraVarAccUniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.OraVarAccUniColumn), Value, dtF24_100.OraVarAccUniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DataRifCre is string-typed like the other DataRif fields. Comparing two of these values
        ''' orders them as text, not as dates. For example, "9" sorts after "10" unless the caller
        ''' parses them first.
        ''' </summary>
        Public Property DataRifCre() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DataRifCreColumn), dtF24_100.DataRifCreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.DataRifCreColumn), Value, dtF24_100.DataRifCreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The DCam group starts here and has this layout: DataRif, NumVer and Magg, the same three
        ''' again with an N suffix, then Var, TraError, DatVar and OraVar.
        ''' </summary>
        Public Property DataRifDCam() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DataRifDCamColumn), dtF24_100.DataRifDCamColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.DataRifDCamColumn), Value, dtF24_100.DataRifDCamColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumVerDCam is a String rather than a numeric type, so leading zeros and non-digit text
        ''' survive a round trip, and no numeric range is applied.
        ''' </summary>
        Public Property NumVerDCam() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.NumVerDCamColumn), dtF24_100.NumVerDCamColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.NumVerDCamColumn), Value, dtF24_100.NumVerDCamColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Short type limits values to -32768 to 32767. Suppose a caller compiled with Option
        ''' Strict Off assigns the Integer 40000. With default overflow checks, the implicit
        ''' conversion throws OverflowException before the setter runs.
        ''' </summary>
        Public Property MaggDCam() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.MaggDCamColumn), dtF24_100.MaggDCamColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtF24_100.MaggDCamColumn), Value, dtF24_100.MaggDCamColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The N-suffixed fields are separate columns and are not computed from their unsuffixed
        ''' twins. Setting DataRifDCam leaves DataRifDCamN unchanged, and the reverse also holds.
        ''' </summary>
        Public Property DataRifDCamN() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DataRifDCamNColumn), dtF24_100.DataRifDCamNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.DataRifDCamNColumn), Value, dtF24_100.DataRifDCamNColumn.ColumnName)
            End Set
        End Property

        Public Property NumVerDCamN() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.NumVerDCamNColumn), dtF24_100.NumVerDCamNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.NumVerDCamNColumn), Value, dtF24_100.NumVerDCamNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' MaggDCamN has the same Short range and helper-based conversion as MaggDCam, but reads
        ''' and writes its own column.
        ''' </summary>
        Public Property MaggDCamN() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.MaggDCamNColumn), dtF24_100.MaggDCamNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtF24_100.MaggDCamNColumn), Value, dtF24_100.MaggDCamNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDCam is held as free text. Any meaning given to particular values is left to the code
        ''' that reads the row, since this accessor only moves the string.
        ''' </summary>
        Public Property VarDCam() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.VarDCamColumn), dtF24_100.VarDCamColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.VarDCamColumn), Value, dtF24_100.VarDCamColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Any errors must be packed into one string by whoever writes them. This accessor does no
        ''' trimming or length check, so a column MaxLength, if one is set, is enforced by the table
        ''' or by SetField.
        ''' </summary>
        Public Property TraErrorDCam() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.TraErrorDCamColumn), dtF24_100.TraErrorDCamColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.TraErrorDCamColumn), Value, dtF24_100.TraErrorDCamColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVarDCam and OraVarDCam follow the same split date/time string pattern as the Acc
        ''' group. A caller updating both makes two independent writes.
        ''' </summary>
        Public Property DatVarDCam() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DatVarDCamColumn), dtF24_100.DatVarDCamColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.DatVarDCamColumn), Value, dtF24_100.DatVarDCamColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarDCam() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.OraVarDCamColumn), dtF24_100.OraVarDCamColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.OraVarDCamColumn), Value, dtF24_100.OraVarDCamColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The IvaPar group has no Magg field, unlike DCam and Irap1. Code that treats the groups
        ''' generically must not expect a Magg column for IvaPar.
        ''' </summary>
        Public Property DataRifIvaPar() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DataRifIvaParColumn), dtF24_100.DataRifIvaParColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.DataRifIvaParColumn), Value, dtF24_100.DataRifIvaParColumn.ColumnName)
            End Set
        End Property

        Public Property NumVerIvaPar() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.NumVerIvaParColumn), dtF24_100.NumVerIvaParColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.NumVerIvaParColumn), Value, dtF24_100.NumVerIvaParColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DataRifIvaParN is independent of DataRifIvaPar, as with the DCam N-suffixed pair. Each
        ''' value goes through its own SetField call.
        ''' </summary>
        Public Property DataRifIvaParN() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DataRifIvaParNColumn), dtF24_100.DataRifIvaParNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.DataRifIvaParNColumn), Value, dtF24_100.DataRifIvaParNColumn.ColumnName)
            End Set
        End Property

        Public Property NumVerIvaParN() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.NumVerIvaParNColumn), dtF24_100.NumVerIvaParNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.NumVerIvaParNColumn), Value, dtF24_100.NumVerIvaParNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarIvaPar goes through the same string helper path as VarDCam. A null or empty result is
        ''' whatever GetFieldString returns for that cell.
        ''' </summary>
        Public Property VarIvaPar() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.VarIvaParColumn), dtF24_100.VarIvaParColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.VarIvaParColumn), Value, dtF24_100.VarIvaParColumn.ColumnName)
            End Set
        End Property

        Public Property TraErrorIvaPar() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.TraErrorIvaParColumn), dtF24_100.TraErrorIvaParColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.TraErrorIvaParColumn), Value, dtF24_100.TraErrorIvaParColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarIvaPar() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DatVarIvaParColumn), dtF24_100.DatVarIvaParColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.DatVarIvaParColumn), Value, dtF24_100.DatVarIvaParColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarIvaPar() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.OraVarIvaParColumn), dtF24_100.OraVarIvaParColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.OraVarIvaParColumn), Value, dtF24_100.OraVarIvaParColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Irap1 group adds NumRate and NumGG next to Magg, and repeats all five fields with an
        ''' N suffix before VarIrap1 and TraErrorIrap1.
        ''' </summary>
        Public Property DataRifIrap1() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DataRifIrap1Column), dtF24_100.DataRifIrap1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.DataRifIrap1Column), Value, dtF24_100.DataRifIrap1Column.ColumnName)
            End Set
        End Property

        Public Property NumVerIrap1() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.NumVerIrap1Column), dtF24_100.NumVerIrap1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.NumVerIrap1Column), Value, dtF24_100.NumVerIrap1Column.ColumnName)
            End Set
        End Property

        Public Property MaggIrap1() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.MaggIrap1Column), dtF24_100.MaggIrap1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtF24_100.MaggIrap1Column), Value, dtF24_100.MaggIrap1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumRateIrap1 is a count held as Short, so it keeps the -32768 to 32767 range. Nothing
        ''' here stops a negative value from being written.
        ''' </summary>
        Public Property NumRateIrap1() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.NumRateIrap1Column), dtF24_100.NumRateIrap1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtF24_100.NumRateIrap1Column), Value, dtF24_100.NumRateIrap1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumGGIrap1 is also a Short. It is not derived from NumRateIrap1 or from any date field,
        ''' so each must be set explicitly.
        ''' </summary>
        Public Property NumGGIrap1() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.NumGGIrap1Column), dtF24_100.NumGGIrap1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtF24_100.NumGGIrap1Column), Value, dtF24_100.NumGGIrap1Column.ColumnName)
            End Set
        End Property

        Public Property DataRifIrap1N() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.DataRifIrap1NColumn), dtF24_100.DataRifIrap1NColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.DataRifIrap1NColumn), Value, dtF24_100.DataRifIrap1NColumn.ColumnName)
            End Set
        End Property

        Public Property NumVerIrap1N() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.NumVerIrap1NColumn), dtF24_100.NumVerIrap1NColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.NumVerIrap1NColumn), Value, dtF24_100.NumVerIrap1NColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' MaggIrap1N, NumRateIrap1N and NumGGIrap1N mirror the unsuffixed Irap1 counters in
        ''' separate columns. Copying values between the two sets is the caller's job.
        ''' </summary>
        Public Property MaggIrap1N() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.MaggIrap1NColumn), dtF24_100.MaggIrap1NColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtF24_100.MaggIrap1NColumn), Value, dtF24_100.MaggIrap1NColumn.ColumnName)
            End Set
        End Property

        Public Property NumRateIrap1N() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.NumRateIrap1NColumn), dtF24_100.NumRateIrap1NColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtF24_100.NumRateIrap1NColumn), Value, dtF24_100.NumRateIrap1NColumn.ColumnName)
            End Set
        End Property

        Public Property NumGGIrap1N() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_100.NumGGIrap1NColumn), dtF24_100.NumGGIrap1NColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dtF24_100.NumGGIrap1NColumn), Value, dtF24_100.NumGGIrap1NColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarIrap1 follows the text-only contract of VarDCam and VarIvaPar, with one column
        ''' written per SetField call.
        ''' </summary>
        Public Property VarIrap1() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.VarIrap1Column), dtF24_100.VarIrap1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.VarIrap1Column), Value, dtF24_100.VarIrap1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TraErrorIrap1 follows the same string-only contract as TraErrorDCam and TraErrorIvaPar,
        ''' and passes its own column's current value and name to SetField.
        ''' </summary>
        Public Property TraErrorIrap1() As String
            Get
                Return Me.GetFieldString(Me(dtF24_100.TraErrorIrap1Column), dtF24_100.TraErrorIrap1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtF24_100.TraErrorIrap1Column), Value, dtF24_100.TraErrorIrap1Column.ColumnName)
            End Set
        End Property

    End Class
End Class
