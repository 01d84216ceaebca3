' Gives the IMP_072 row of the dataset typed properties over its columns, so callers work with
' Long, Short, String and Decimal values instead of raw column objects. Every getter and setter
' passes three things to a base-class helper: the value the row's default indexer returns for the
' column, the column object taken from dtIMP_072, and that column's name. GetFieldlong,
' GetFieldShort, GetFieldString, GetFieldDec and SetField in DataRowBase handle the conversion and
' storage. Each Long column has two forms: a read/write property that always passes False as the
' third argument, and a read-only overload that forwards a caller-supplied flag in that position.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The plain form is the usual entry point for both reading and writing this column.
        ''' Reading it gives the same result as VarDimVal80(False), because the getter fixes the
        ''' third argument of GetFieldlong to False.
        ''' </summary>
        Public Property VarDimVal80 As Long
            Get
                ' The value from Me(column) is what is actually read. The column name goes along
                ' as a separate argument, so the helper receives both the data and an identifier
                ' for the field.
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarDimVal80Column), dtIMP_072.VarDimVal80Column.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                ' SetField receives the value currently stored in the column as well as the new
                ' one. Any comparison or conversion between the two happens inside the base class,
                ' not here.
                MyBase.SetField(Me(dtIMP_072.VarDimVal80Column), Value, dtIMP_072.VarDimVal80Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' This overload differs from the plain property only in its Boolean parameter, which VB
        ''' allows for properties. It is ReadOnly, so any assignment to VarDimVal80 has to use the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property VarDimVal80(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is passed straight through to GetFieldlong with no checks. What True
                ' changes in the result depends entirely on that helper.
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarDimVal80Column), dtIMP_072.VarDimVal80Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This follows the same pair pattern as VarDimVal80. The only change is the column object
        ''' taken from dtIMP_072, so a copy-paste mistake in the column reference would silently
        ''' read or write the wrong field.
        ''' </summary>
        Public Property EsenteDoc As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.EsenteDocColumn), dtIMP_072.EsenteDocColumn.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIMP_072.EsenteDocColumn), Value, dtIMP_072.EsenteDocColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Callers that need the flag form of EsenteDoc use this overload. For example,
        ''' EsenteDoc(False) and EsenteDoc give the same value, because both call GetFieldlong with
        ''' identical arguments.
        ''' </summary>
        Public ReadOnly Property EsenteDoc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.EsenteDocColumn), dtIMP_072.EsenteDocColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EsenteNaviInt As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.EsenteNaviIntColumn), dtIMP_072.EsenteNaviIntColumn.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIMP_072.EsenteNaviIntColumn), Value, dtIMP_072.EsenteNaviIntColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EsenteNaviInt(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.EsenteNaviIntColumn), dtIMP_072.EsenteNaviIntColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property EsenteNaviIntPlus As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.EsenteNaviIntPlusColumn), dtIMP_072.EsenteNaviIntPlusColumn.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIMP_072.EsenteNaviIntPlusColumn), Value, dtIMP_072.EsenteNaviIntPlusColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EsenteNaviIntPlus(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.EsenteNaviIntPlusColumn), dtIMP_072.EsenteNaviIntPlusColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The F119_c1 to F119_c4 and F120_c4 to F120_c7 properties are identical apart from their
        ''' columns. Each one reads and writes only its own column of the same row, and none of them
        ''' depends on the others.
        ''' </summary>
        Public Property F119_c1 As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F119_c1Column), dtIMP_072.F119_c1Column.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIMP_072.F119_c1Column), Value, dtIMP_072.F119_c1Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' This is the flag-taking read for F119_c1. Like every bolNegative overload in this class,
        ''' it has no setter of its own.
        ''' </summary>
        Public ReadOnly Property F119_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F119_c1Column), dtIMP_072.F119_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property F119_c2 As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F119_c2Column), dtIMP_072.F119_c2Column.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIMP_072.F119_c2Column), Value, dtIMP_072.F119_c2Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property F119_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F119_c2Column), dtIMP_072.F119_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property F119_c3 As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F119_c3Column), dtIMP_072.F119_c3Column.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIMP_072.F119_c3Column), Value, dtIMP_072.F119_c3Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property F119_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F119_c3Column), dtIMP_072.F119_c3Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property F119_c4 As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F119_c4Column), dtIMP_072.F119_c4Column.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIMP_072.F119_c4Column), Value, dtIMP_072.F119_c4Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property F119_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F119_c4Column), dtIMP_072.F119_c4Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The F120 series starts at c4 here. Only the suffixes that have a matching dtIMP_072
        ''' column get a property in this class.
        ''' </summary>
        Public Property F120_c4 As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F120_c4Column), dtIMP_072.F120_c4Column.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIMP_072.F120_c4Column), Value, dtIMP_072.F120_c4Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property F120_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F120_c4Column), dtIMP_072.F120_c4Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property F120_c5 As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F120_c5Column), dtIMP_072.F120_c5Column.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIMP_072.F120_c5Column), Value, dtIMP_072.F120_c5Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property F120_c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F120_c5Column), dtIMP_072.F120_c5Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property F120_c6 As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F120_c6Column), dtIMP_072.F120_c6Column.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIMP_072.F120_c6Column), Value, dtIMP_072.F120_c6Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property F120_c6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F120_c6Column), dtIMP_072.F120_c6Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property F120_c7 As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F120_c7Column), dtIMP_072.F120_c7Column.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIMP_072.F120_c7Column), Value, dtIMP_072.F120_c7Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property F120_c7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F120_c7Column), dtIMP_072.F120_c7Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' F121_NoTrasAtt and F121_TrasAtt are separate Long columns. Writing one never updates the
        ''' other.
        ''' </summary>
        Public Property F121_NoTrasAtt As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F121_NoTrasAttColumn), dtIMP_072.F121_NoTrasAttColumn.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIMP_072.F121_NoTrasAttColumn), Value, dtIMP_072.F121_NoTrasAttColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property F121_NoTrasAtt(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F121_NoTrasAttColumn), dtIMP_072.F121_NoTrasAttColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property F121_TrasAtt As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F121_TrasAttColumn), dtIMP_072.F121_TrasAttColumn.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIMP_072.F121_TrasAttColumn), Value, dtIMP_072.F121_TrasAttColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property F121_TrasAtt(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.F121_TrasAttColumn), dtIMP_072.F121_TrasAttColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String columns have no bolNegative overload. GetFieldString takes only the value and the
        ''' column name, so the getter has no third argument to vary.
        ''' </summary>
        Public Property VarAumCod18 As String
            Get
                ' How a null or missing value is turned into a String is decided by
                ' GetFieldString. This getter does no checking of its own.
                Return MyBase.GetFieldString(Me(dtIMP_072.VarAumCod18Column), dtIMP_072.VarAumCod18Column.ColumnName)
            End Get


            Set(ByVal Value As String)
                ' The string goes to SetField unchanged. Any trimming, length limit or null
                ' handling for this column would have to happen in the base class.
                MyBase.SetField(Me(dtIMP_072.VarAumCod18Column), Value, dtIMP_072.VarAumCod18Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' VarAumVal18 is the Long partner of the String VarAumCod18. It returns to the two-form
        ''' pattern: a read/write property fixed to False plus a read-only flag overload.
        ''' </summary>
        Public Property VarAumVal18 As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarAumVal18Column), dtIMP_072.VarAumVal18Column.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIMP_072.VarAumVal18Column), Value, dtIMP_072.VarAumVal18Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property VarAumVal18(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.VarAumVal18Column), dtIMP_072.VarAumVal18Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' CompPosDivALTA and C10CompNeg_PF use the same Long pattern. Despite what their names
        ''' suggest, neither getter forces a sign unless the caller passes True through the
        ''' overload.
        ''' </summary>
        Public Property CompPosDivALTA As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.CompPosDivALTAColumn), dtIMP_072.CompPosDivALTAColumn.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIMP_072.CompPosDivALTAColumn), Value, dtIMP_072.CompPosDivALTAColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property CompPosDivALTA(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.CompPosDivALTAColumn), dtIMP_072.CompPosDivALTAColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property C10CompNeg_PF As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.C10CompNeg_PFColumn), dtIMP_072.C10CompNeg_PFColumn.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIMP_072.C10CompNeg_PFColumn), Value, dtIMP_072.C10CompNeg_PFColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property C10CompNeg_PF(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.C10CompNeg_PFColumn), dtIMP_072.C10CompNeg_PFColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Short columns use GetFieldShort, which takes no flag. That is why SpeNewCostDedFlag,
        ''' VarDimVal13_Flag, Calcolo and CalcoloImpAntIRES have only a single read/write property
        ''' each.
        ''' </summary>
        Public Property SpeNewCostDedFlag As Short
            Get
                ' The conversion of the stored value to Short, including how a null is handled, is
                ' left to GetFieldShort.
                Return MyBase.GetFieldShort(Me(dtIMP_072.SpeNewCostDedFlagColumn), dtIMP_072.SpeNewCostDedFlagColumn.ColumnName)
            End Get


            Set(ByVal Value As Short)
                ' The Short value reaches SetField through the same call shape as the Long and
                ' String setters. SetField therefore has to accept each of these value types.
                MyBase.SetField(Me(dtIMP_072.SpeNewCostDedFlagColumn), Value, dtIMP_072.SpeNewCostDedFlagColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' VarDimVal13_Flag is stored in its own Short column. No other property in this class
        ''' reads or writes it.
        ''' </summary>
        Public Property VarDimVal13_Flag As Short
            Get
                Return MyBase.GetFieldShort(Me(dtIMP_072.VarDimVal13_FlagColumn), dtIMP_072.VarDimVal13_FlagColumn.ColumnName)
            End Get


            Set(ByVal Value As Short)
                MyBase.SetField(Me(dtIMP_072.VarDimVal13_FlagColumn), Value, dtIMP_072.VarDimVal13_FlagColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Filler12 is a String column with the same single-form pattern as VarAumCod18.
        ''' </summary>
        Public Property Filler12 As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.Filler12Column), dtIMP_072.Filler12Column.ColumnName)
            End Get


            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIMP_072.Filler12Column), Value, dtIMP_072.Filler12Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Filler13 is a Long column even though Filler12 is a String. It therefore has both the
        ''' False-fixed property and the flag overload.
        ''' </summary>
        Public Property Filler13 As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.Filler13Column), dtIMP_072.Filler13Column.ColumnName, False)
            End Get


            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIMP_072.Filler13Column), Value, dtIMP_072.Filler13Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' This read-only overload forwards bolNegative to GetFieldlong for Filler13, exactly as
        ''' the other Long columns do.
        ''' </summary>
        Public ReadOnly Property Filler13(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.Filler13Column), dtIMP_072.Filler13Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Calcolo and CalcoloImpAntIRES are independent Short columns. Setting one has no effect
        ''' on the other inside this class.
        ''' </summary>
        Public Property Calcolo As Short
            Get
                Return MyBase.GetFieldShort(Me(dtIMP_072.CalcoloColumn), dtIMP_072.CalcoloColumn.ColumnName)
            End Get


            Set(ByVal Value As Short)
                MyBase.SetField(Me(dtIMP_072.CalcoloColumn), Value, dtIMP_072.CalcoloColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The getter reads only its own column through GetFieldShort. No other field in the row is
        ''' consulted.
        ''' </summary>
        Public Property CalcoloImpAntIRES As Short
            Get
                Return MyBase.GetFieldShort(Me(dtIMP_072.CalcoloImpAntIRESColumn), dtIMP_072.CalcoloImpAntIRESColumn.ColumnName)
            End Get


            Set(ByVal Value As Short)
                MyBase.SetField(Me(dtIMP_072.CalcoloImpAntIRESColumn), Value, dtIMP_072.CalcoloImpAntIRESColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' IntPassFin is the only Decimal column here, and the only column with a flag argument but
        ''' no overload for it. Callers cannot pass True through this class.
        ''' </summary>
        Public Property IntPassFin As Decimal
            Get
                ' GetFieldDec receives a hard-coded False in the same position where the Long
                ' getters pass their flag. So this read always behaves like the plain Long
                ' properties.
                Return MyBase.GetFieldDec(Me(dtIMP_072.IntPassFinColumn), dtIMP_072.IntPassFinColumn.ColumnName, False)
            End Get


            Set(ByVal Value As Decimal)
                ' The Decimal value goes to the same SetField helper used for every other type,
                ' together with the current stored value and the column name.
                MyBase.SetField(Me(dtIMP_072.IntPassFinColumn), Value, dtIMP_072.IntPassFinColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
