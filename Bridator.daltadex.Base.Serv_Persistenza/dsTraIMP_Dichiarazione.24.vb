Option Strict Off
Option Explicit On

Partial Public Class dsTraIMP_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_072Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Each code column pairs by suffix with an amount column: Cod64 with Val64, Cod65 with
        ''' Val65, and so on. Nothing in this row keeps the two in step. Writing a code leaves its
        ''' amount as it was, and writing an amount leaves its code as it was. Callers that clear or
        ''' replace one must handle the other too.
        ''' </summary>
        Public Property VarDimCod64() As String
            Get
                ' Me.Item(...) names the row's default property explicitly, and
                ' dsTraIMP_Dichiarazione.23.vb calls the same property as Me(...). Both hand it a
                ' column object taken from dtIMP_072, so the two files reach cells in the same
                ' way.
                Return Me.GetFieldString(Me.Item(Me.dtIMP_072.VarDimCod64Column), Me.dtIMP_072.VarDimCod64Column.ColumnName)
            End Get
            Set
                ' Writes pass the column name alongside the item, the same way as every other
                ' setter in the row. Keep new setters in this form so all fields are stored
                ' through one path.
                Me.SetField(Of String)(Me.Item(Me.dtIMP_072.VarDimCod64Column), value, Me.dtIMP_072.VarDimCod64Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The parameterless getter always passes False for the negative-value option, so it reads
        ''' the same as VarDimVal64(False). This holds for every amount and total in the row.
        ''' Changing the default here without changing the other getters would make the fields read
        ''' inconsistently.
        ''' </summary>
        Public Property VarDimVal64() As Long
            Get
                ' The returned Long covers the full 64-bit range, from -9,223,372,036,854,775,808
                ' to 9,223,372,036,854,775,807. The property sets no narrower limit of its own on
                ' what it returns.
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal64Column), Me.dtIMP_072.VarDimVal64Column.ColumnName, False)
            End Get
            Set
                ' Of Long fixes the type argument, so any value assigned is already a Long by the
                ' time SetField runs. Under Option Strict Off, a Double 7.5 arrives as 8 and 6.5
                ' arrives as 6, each rounded to the even neighbour.
                Me.SetField(Of Long)(Me.Item(Me.dtIMP_072.VarDimVal64Column), value, Me.dtIMP_072.VarDimVal64Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is an overload by parameter. VarDimVal64(True) binds to this read-only form, and
        ''' VarDimVal64 with no argument binds to the read-write property above. The flag goes to
        ''' GetFieldlong unchanged. Because this form has no setter, every assignment has to use the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property VarDimVal64(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal64Column), Me.dtIMP_072.VarDimVal64Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod65() As String
            Get
                ' GetFieldString is the only reader used for codes in this file, and it takes no
                ' flag. Every code property here therefore has exactly one reading of its cell.
                Return Me.GetFieldString(Me.Item(Me.dtIMP_072.VarDimCod65Column), Me.dtIMP_072.VarDimCod65Column.ColumnName)
            End Get
            Set
                ' A number assigned to a code is converted to text before SetField(Of String) is
                ' called. VarDimCod65 = 65 stores "65", and a Double 6.5 becomes text in the
                ' current culture's number format.
                Me.SetField(Of String)(Me.Item(Me.dtIMP_072.VarDimCod65Column), value, Me.dtIMP_072.VarDimCod65Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal65() As Long
            Get
                ' No local copy of the column is kept, and Me.dtIMP_072 and VarDimVal65Column are
                ' looked up again on every read. The read always uses whichever column object that
                ' table reports at the moment of the call.
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal65Column), Me.dtIMP_072.VarDimVal65Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dtIMP_072.VarDimVal65Column), value, Me.dtIMP_072.VarDimVal65Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal65(ByVal bolNegative As Boolean) As Long
            Get
                ' A String flag is converted too. VarDimVal65("True") reads as with True, while
                ' VarDimVal65("yes") throws an InvalidCastException before GetFieldlong is called.
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal65Column), Me.dtIMP_072.VarDimVal65Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod70() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_072.VarDimCod70Column), Me.dtIMP_072.VarDimCod70Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_072.VarDimCod70Column), value, Me.dtIMP_072.VarDimCod70Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal70() As Long
            Get
                ' Arithmetic on the result is checked Long arithmetic. VarDimVal70 * 2 throws an
                ' OverflowException once the stored amount exceeds 4,611,686,018,427,387,903,
                ' because the product no longer fits in a Long.
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal70Column), Me.dtIMP_072.VarDimVal70Column.ColumnName, False)
            End Get
            Set
                ' A copy between rows such as row2.VarDimVal70 = row1.VarDimVal70 runs the default
                ' getter with False. The value copied is whatever GetFieldlong returns with that
                ' flag, not the raw cell object.
                Me.SetField(Of Long)(Me.Item(Me.dtIMP_072.VarDimVal70Column), value, Me.dtIMP_072.VarDimVal70Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal70(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal70Column), Me.dtIMP_072.VarDimVal70Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod71() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_072.VarDimCod71Column), Me.dtIMP_072.VarDimCod71Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_072.VarDimCod71Column), value, Me.dtIMP_072.VarDimCod71Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal71() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal71Column), Me.dtIMP_072.VarDimVal71Column.ColumnName, False)
            End Get
            Set
                ' VarDimVal71 += 10 first reads through the parameterless getter with False, then
                ' adds 10, then writes back through this setter. The new cell value is therefore
                ' based on the flag-False reading.
                Me.SetField(Of Long)(Me.Item(Me.dtIMP_072.VarDimVal71Column), value, Me.dtIMP_072.VarDimVal71Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal71(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal71Column), Me.dtIMP_072.VarDimVal71Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod73() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_072.VarDimCod73Column), Me.dtIMP_072.VarDimCod73Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_072.VarDimCod73Column), value, Me.dtIMP_072.VarDimCod73Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal73() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal73Column), Me.dtIMP_072.VarDimVal73Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dtIMP_072.VarDimVal73Column), value, Me.dtIMP_072.VarDimVal73Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal73(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal73Column), Me.dtIMP_072.VarDimVal73Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod75() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_072.VarDimCod75Column), Me.dtIMP_072.VarDimCod75Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_072.VarDimCod75Column), value, Me.dtIMP_072.VarDimCod75Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal75() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal75Column), Me.dtIMP_072.VarDimVal75Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dtIMP_072.VarDimVal75Column), value, Me.dtIMP_072.VarDimVal75Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal75(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal75Column), Me.dtIMP_072.VarDimVal75Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod76() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_072.VarDimCod76Column), Me.dtIMP_072.VarDimCod76Column.ColumnName)
            End Get
            Set
                ' Code setters in this file differ from amount setters only in the type argument,
                ' String instead of Long. The item and column name arguments are built the same
                ' way.
                Me.SetField(Of String)(Me.Item(Me.dtIMP_072.VarDimCod76Column), value, Me.dtIMP_072.VarDimCod76Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal76() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal76Column), Me.dtIMP_072.VarDimVal76Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dtIMP_072.VarDimVal76Column), value, Me.dtIMP_072.VarDimVal76Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal76(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal76Column), Me.dtIMP_072.VarDimVal76Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod77() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_072.VarDimCod77Column), Me.dtIMP_072.VarDimCod77Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_072.VarDimCod77Column), value, Me.dtIMP_072.VarDimCod77Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal77() As Long
            Get
                ' The getter adds nothing to GetFieldlong's result. Whatever Long that call
                ' returns for VarDimVal77Column is returned unchanged.
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal77Column), Me.dtIMP_072.VarDimVal77Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dtIMP_072.VarDimVal77Column), value, Me.dtIMP_072.VarDimVal77Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal77(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal77Column), Me.dtIMP_072.VarDimVal77Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod78() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_072.VarDimCod78Column), Me.dtIMP_072.VarDimCod78Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_072.VarDimCod78Column), value, Me.dtIMP_072.VarDimCod78Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal78() As Long
            Get
                ' Both getters of each amount forward to GetFieldlong with the same item and name.
                ' Any change to how the flag affects a reading therefore happens in that helper,
                ' not in properties like this one.
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal78Column), Me.dtIMP_072.VarDimVal78Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dtIMP_072.VarDimVal78Column), value, Me.dtIMP_072.VarDimVal78Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal78(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal78Column), Me.dtIMP_072.VarDimVal78Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod99() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_072.VarDimCod99Column), Me.dtIMP_072.VarDimCod99Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dtIMP_072.VarDimCod99Column), value, Me.dtIMP_072.VarDimCod99Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal99() As Long
            Get
                ' In an expression with an Integer, as in VarDimVal99 + 1, the Integer is widened
                ' to Long. The result is a Long and is checked against the Long range.
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal99Column), Me.dtIMP_072.VarDimVal99Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dtIMP_072.VarDimVal99Column), value, Me.dtIMP_072.VarDimVal99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal99(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimVal99Column), Me.dtIMP_072.VarDimVal99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Totals are stored values, not computed ones. Writing any amount from VarDimVal64 to
        ''' VarDimVal99 never updates AltreVarDimTOT, VarDimTOT or SommaAlg. Writing a total is not
        ''' checked against the individual amounts either, so whatever fills this row has to set
        ''' every total itself, after the amounts it covers.
        ''' </summary>
        Public Property AltreVarDimTOT() As Long
            Get
                ' Reading AltreVarDimTOT returns only its own stored cell. After VarDimVal64 = 100
                ' and VarDimVal65 = 50, it still returns whatever was last written to it, say 120,
                ' until a caller assigns 150 or another total.
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.AltreVarDimTOTColumn), Me.dtIMP_072.AltreVarDimTOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dtIMP_072.AltreVarDimTOTColumn), value, Me.dtIMP_072.AltreVarDimTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreVarDimTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.AltreVarDimTOTColumn), Me.dtIMP_072.AltreVarDimTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' VarDimTOT and AltreVarDimTOT are separate columns. Setting one does not change the
        ''' other, and nothing here relates either of them to SommaAlg.
        ''' </summary>
        Public Property VarDimTOT() As Long
            Get
                ' Nothing in the row checks VarDimTOT against the amounts. Comparing it with a sum
                ' computed from the amount properties is left to callers, and no property in this
                ' file does it.
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimTOTColumn), Me.dtIMP_072.VarDimTOTColumn.ColumnName, False)
            End Get
            Set
                ' An assignment such as VarDimTOT = VarDimVal64 + VarDimVal65 first evaluates the
                ' right side with two default reads, then makes one SetField call. With 100 and 50
                ' stored, it writes 150.
                Me.SetField(Of Long)(Me.Item(Me.dtIMP_072.VarDimTOTColumn), value, Me.dtIMP_072.VarDimTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.VarDimTOTColumn), Me.dtIMP_072.VarDimTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SommaAlg() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.SommaAlgColumn), Me.dtIMP_072.SommaAlgColumn.ColumnName, False)
            End Get
            Set
                ' Any Long is passed to SetField, including 0 and negatives such as -250. The
                ' property places no sign or range rule of its own on SommaAlg.
                Me.SetField(Of Long)(Me.Item(Me.dtIMP_072.SommaAlgColumn), value, Me.dtIMP_072.SommaAlgColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SommaAlg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.SommaAlgColumn), Me.dtIMP_072.SommaAlgColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S100_c2 is declared before S100_c1. The order has no effect, because each accessor finds
        ''' its value by column object and never by position in the row.
        ''' </summary>
        Public Property S100_c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.S100_c2Column), Me.dtIMP_072.S100_c2Column.ColumnName, False)
            End Get
            Set
                ' This setter also takes a Long, so the same Option Strict Off conversions apply
                ' as for the amounts: S100_c2 = "15" converts the string and stores 15.
                Me.SetField(Of Long)(Me.Item(Me.dtIMP_072.S100_c2Column), value, Me.dtIMP_072.S100_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S100_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.S100_c2Column), Me.dtIMP_072.S100_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S100_c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.S100_c1Column), Me.dtIMP_072.S100_c1Column.ColumnName, False)
            End Get
            Set
                ' S100_c1 is written independently of S100_c2. Each setter touches only its own
                ' column, so setting one leaves the other's cell unchanged.
                Me.SetField(Of Long)(Me.Item(Me.dtIMP_072.S100_c1Column), value, Me.dtIMP_072.S100_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S100_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.S100_c1Column), Me.dtIMP_072.S100_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ReddPartAltro follows the same pattern as the amounts above. Its getter defaults to
        ''' False, and the read-only overload passes the caller's flag through.
        ''' </summary>
        Public Property ReddPartAltro() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.ReddPartAltroColumn), Me.dtIMP_072.ReddPartAltroColumn.ColumnName, False)
            End Get
            Set
                ' This is the same SetField(Of Long) call as the amounts use. Assigning 1E+19
                ' throws an OverflowException during conversion, so SetField is not called and the
                ' cell keeps its previous value.
                Me.SetField(Of Long)(Me.Item(Me.dtIMP_072.ReddPartAltroColumn), value, Me.dtIMP_072.ReddPartAltroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPartAltro(ByVal bolNegative As Boolean) As Long
            Get
                ' As with every accessor in this file, nothing is cached. Two reads with different
                ' flags separated by a write can see different stored values, and two reads with
                ' no write between them read the same cell.
                Return Me.GetFieldlong(Me.Item(Me.dtIMP_072.ReddPartAltroColumn), Me.dtIMP_072.ReddPartAltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
