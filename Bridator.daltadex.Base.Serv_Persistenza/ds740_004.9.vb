Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_004
    Inherits DataSetBase


    Partial Public Class _740_004Row
        Inherits DataRowBase


        ''' <summary>
        ''' Short-typed fields hold -32768 to 32767 only. With Option Strict Off, assigning a larger
        ''' Integer compiles but throws OverflowException during the conversion, before SetField
        ''' runs.
        ''' </summary>
        Public Property CodImpSost() As Short
            Get
                ' Item supplies the row's current value and ColumnName supplies the label for the
                ' same column, and GetFieldShort turns that pair into the Short returned here.
                Return MyBase.GetFieldShort(MyBase.Item(dt740_004.CodImpSostColumn), dt740_004.CodImpSostColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' SetField receives the current stored value ahead of the new one and the column
                ' name, so one call gives it both the before and after values for this field.
                MyBase.SetField(MyBase.Item(dt740_004.CodImpSostColumn), Value, dt740_004.CodImpSostColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' S2c1 through S4c4 are three groups of four amount columns that share one pattern. When
        ''' adding or copying one, keep the property name, the column object and its ColumnName
        ''' matched, since a mismatch reads or writes another field without any error.
        ''' </summary>
        Public Property S2c1(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The optional flag is passed to GetFieldlong only on read. Callers write S2c1 for
                ' the default False, or S2c1(True) to ask for the negative-value handling.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.S2c1Column), dt740_004.S2c1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' The setter accepts the same optional parameter but never uses it, so S2c1(True)
                ' = x stores exactly what S2c1 = x stores.
                MyBase.SetField(MyBase.Item(dt740_004.S2c1Column), Value, dt740_004.S2c1Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' S2c2 has the same shape as S2c1 but uses its own column, so changing one member of the
        ''' group never touches the others.
        ''' </summary>
        Public Property S2c2(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' With Option Strict Off a caller may read into a narrower variable, so Dim i As
                ' Integer = S2c2 throws OverflowException once the stored amount is above
                ' 2147483647.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.S2c2Column), dt740_004.S2c2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' Under Option Strict Off a fractional caller value is rounded before it reaches
                ' Value: S2c2 = 12.5 stores 12 and S2c2 = 13.5 stores 14, since Visual Basic
                ' rounds halves to the even neighbour.
                MyBase.SetField(MyBase.Item(dt740_004.S2c2Column), Value, dt740_004.S2c2Column.ColumnName)
            End Set
        End Property


        Public Property S2c3(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Reading S2c3 and S2c3(False) is the same call, because False is the declared
                ' default of the flag.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.S2c3Column), dt740_004.S2c3Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' Value is Long, so an Integer or Short argument widens without loss; for example
                ' S2c3 = 32767S stores 32767.
                MyBase.SetField(MyBase.Item(dt740_004.S2c3Column), Value, dt740_004.S2c3Column.ColumnName)
            End Set
        End Property


        Public Property S2c4(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The column object and the name passed here must both belong to S2c4, and both
                ' are evaluated again on every call, so nothing is cached between reads.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.S2c4Column), dt740_004.S2c4Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_004.S2c4Column), Value, dt740_004.S2c4Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' S3c1 opens the second group of four, and its getter and setter have the same signature
        ''' as the S2 members.
        ''' </summary>
        Public Property S3c1(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.S3c1Column), dt740_004.S3c1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' A value of 3000000000 fits here because Long reaches 9223372036854775807, while
                ' Integer stops at 2147483647.
                MyBase.SetField(MyBase.Item(dt740_004.S3c1Column), Value, dt740_004.S3c1Column.ColumnName)
            End Set
        End Property


        Public Property S3c2(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.S3c2Column), dt740_004.S3c2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_004.S3c2Column), Value, dt740_004.S3c2Column.ColumnName)
            End Set
        End Property


        Public Property S3c3(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.S3c3Column), dt740_004.S3c3Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_004.S3c3Column), Value, dt740_004.S3c3Column.ColumnName)
            End Set
        End Property


        Public Property S3c4(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.S3c4Column), dt740_004.S3c4Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' As in every S member, the flag is ignored on this write, so S3c4(True) = -5
                ' stores -5.
                MyBase.SetField(MyBase.Item(dt740_004.S3c4Column), Value, dt740_004.S3c4Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' S4c1 starts the last group of four, which ends at S4c4, after which the properties
        ''' switch back to Short-typed counts and flags.
        ''' </summary>
        Public Property S4c1(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.S4c1Column), dt740_004.S4c1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_004.S4c1Column), Value, dt740_004.S4c1Column.ColumnName)
            End Set
        End Property


        Public Property S4c2(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.S4c2Column), dt740_004.S4c2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_004.S4c2Column), Value, dt740_004.S4c2Column.ColumnName)
            End Set
        End Property


        Public Property S4c3(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.S4c3Column), dt740_004.S4c3Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_004.S4c3Column), Value, dt740_004.S4c3Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' S4c4 is the last of the twelve grouped amounts, and any further amount needs its own
        ''' column object and name passed in both accessors.
        ''' </summary>
        Public Property S4c4(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.S4c4Column), dt740_004.S4c4Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_004.S4c4Column), Value, dt740_004.S4c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumModSocAgr is Short like CodImpSost, so the same -32768 to 32767 range and the
        ''' overflow on conversion apply to it.
        ''' </summary>
        Public Property NumModSocAgr() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_004.NumModSocAgrColumn), dt740_004.NumModSocAgrColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(dt740_004.NumModSocAgrColumn), Value, dt740_004.NumModSocAgrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flags are typed Short rather than Boolean, so the property type itself allows codes
        ''' other than 0 and 1.
        ''' </summary>
        Public Property FlagUlterioreDed() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_004.FlagUlterioreDedColumn), dt740_004.FlagUlterioreDedColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(dt740_004.FlagUlterioreDedColumn), Value, dt740_004.FlagUlterioreDedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' UnicoStpRS is the only String-typed property in this file, and GetFieldString takes no
        ''' negative flag, so the property has no optional parameter.
        ''' </summary>
        Public Property UnicoStpRS() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_004.UnicoStpRSColumn), dt740_004.UnicoStpRSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Under Option Strict Off a number assigned here is converted to text first, so
                ' UnicoStpRS = 5 passes "5" to SetField.
                MyBase.SetField(MyBase.Item(dt740_004.UnicoStpRSColumn), Value, dt740_004.UnicoStpRSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning a Boolean converts the Visual Basic way: FlagIMU = True stores -1 and False
        ''' stores 0, not 1 and 0.
        ''' </summary>
        Public Property FlagIMU() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_004.FlagIMUColumn), dt740_004.FlagIMUColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(dt740_004.FlagIMUColumn), Value, dt740_004.FlagIMUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Both loss totals follow the amount pattern. The flag changes only what is read back, and
        ''' the written value is passed to SetField as given.
        ''' </summary>
        Public Property PerdTrasf_TOT(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.PerdTrasf_TOTColumn), dt740_004.PerdTrasf_TOTColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_004.PerdTrasf_TOTColumn), Value, dt740_004.PerdTrasf_TOTColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' PerdTrasf_TOT and PerdTrasf_TOTIres read and write separate columns, so setting one
        ''' total leaves the other unchanged.
        ''' </summary>
        Public Property PerdTrasf_TOTIres(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.PerdTrasf_TOTIresColumn), dt740_004.PerdTrasf_TOTIresColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_004.PerdTrasf_TOTIresColumn), Value, dt740_004.PerdTrasf_TOTIresColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' RendNozionale holds a Long value and uses the optional flag only when reading.
        ''' </summary>
        Public Property RendNozionale(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.RendNozionaleColumn), dt740_004.RendNozionaleColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_004.RendNozionaleColumn), Value, dt740_004.RendNozionaleColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DedCarburanti and DedAutoEntroComune are independent Long columns, and this class keeps
        ''' no sum or cross-check between them or the other deduction amounts.
        ''' </summary>
        Public Property DedCarburanti(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.DedCarburantiColumn), dt740_004.DedCarburantiColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_004.DedCarburantiColumn), Value, dt740_004.DedCarburantiColumn.ColumnName)
            End Set
        End Property

        Public Property DedAutoEntroComune(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.DedAutoEntroComuneColumn), dt740_004.DedAutoEntroComuneColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(dt740_004.DedAutoEntroComuneColumn), Value, dt740_004.DedAutoEntroComuneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FlagDedRegione sits next to DedAutoRegione, but neither setter reads or writes the
        ''' other's column, so setting the flag to 0 does not clear the amount.
        ''' </summary>
        Public Property FlagDedRegione() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_004.FlagDedRegioneColumn), dt740_004.FlagDedRegioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(dt740_004.FlagDedRegioneColumn), Value, dt740_004.FlagDedRegioneColumn.ColumnName)
            End Set
        End Property

        Public Property DedAutoRegione(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.DedAutoRegioneColumn), dt740_004.DedAutoRegioneColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' Assigning 0 here still goes through SetField with Value 0, because the accessor
                ' has no path that leaves the field untouched.
                MyBase.SetField(MyBase.Item(dt740_004.DedAutoRegioneColumn), Value, dt740_004.DedAutoRegioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ReddEsenteZFU is the last accessor in this row class and follows the same Long amount
        ''' pattern as the others.
        ''' </summary>
        Public Property ReddEsenteZFU(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_004.ReddEsenteZFUColumn), dt740_004.ReddEsenteZFUColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' The column object and the name both refer to ReddEsenteZFU, which keeps this
                ' write on the same field the getter reads.
                MyBase.SetField(MyBase.Item(dt740_004.ReddEsenteZFUColumn), Value, dt740_004.ReddEsenteZFUColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
