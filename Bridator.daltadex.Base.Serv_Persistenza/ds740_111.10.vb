Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_111
    Inherits DataSetBase

    Partial Public Class _740_111Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' String fields have no negative-value overload. GetFieldString decides what an empty or
        ''' DBNull cell comes back as, not this property.
        ''' </summary>
        Public Property N6_ComDom() As String
            Get
                ' The cell is found by this DataColumn object, and the name passed next comes from
                ' the same column property. Both arguments describe N6_ComDom, which is at
                ' position 253 when FLAG is counted as 0.
                Dim col As DataColumn = dt740_111.N6_ComDomColumn
                ' Item(col) needs col to belong to this row's table. On a deleted row this read
                ' throws DeletedRowInaccessibleException before GetFieldString runs. The property
                ' keeps no copy, so every get reads the row again.
                Return GetFieldString(Me.Item(col), dt740_111.N6_ComDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter checks no length itself. The N6_ComDom column allows 20 characters,
                ' so a 21-character value must be shortened before it reaches the column.
                Dim col As DataColumn = dt740_111.N6_ComDomColumn
                ' The write reaches the row only through SetField. If its first parameter is
                ' ByRef, VB copies the result back into Me.Item(col) after the call. Replacing
                ' Me.Item(col) with a local variable would then silently lose the write.
                SetField(Me.Item(col), Value, dt740_111.N6_ComDomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N6_ProDom reads the column at position 254, which allows 2 characters. Its get and set
        ''' follow the same GetFieldString and SetField path as N6_ComDom.
        ''' </summary>
        Public Property N6_ProDom() As String
            Get
                Dim col As DataColumn = dt740_111.N6_ProDomColumn
                ' No value is cached here. If another path writes the column between two reads,
                ' the second read returns the new text.
                Return GetFieldString(Me.Item(col), dt740_111.N6_ProDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_111.N6_ProDomColumn
                ' A 3-character value is longer than the column's limit of 2, so it cannot be
                ' stored as given.
                SetField(Me.Item(col), Value, dt740_111.N6_ProDomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N6_IndDom is backed by the column at position 254 plus one, 255, which allows 30
        ''' characters.
        ''' </summary>
        Public Property N6_IndDom() As String
            Get
                Dim col As DataColumn = dt740_111.N6_IndDomColumn
                Return GetFieldString(Me.Item(col), dt740_111.N6_IndDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_111.N6_IndDomColumn
                ' Text longer than 30 characters has to be cut before this write.
                SetField(Me.Item(col), Value, dt740_111.N6_IndDomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N6_CapDom reads the column at 256, a string limited to 5 characters. Because the column
        ''' is text, a value such as "00100" keeps its leading zeros, which a numeric column would
        ''' drop.
        ''' </summary>
        Public Property N6_CapDom() As String
            Get
                Dim col As DataColumn = dt740_111.N6_CapDomColumn
                Return GetFieldString(Me.Item(col), dt740_111.N6_CapDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim col As DataColumn = dt740_111.N6_CapDomColumn
                ' A sixth character is beyond the column's limit, so the value must fit in 5
                ' before it is written.
                SetField(Me.Item(col), Value, dt740_111.N6_CapDomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal rather than Int64, so fractional shares keep their digits. The parameterless
        ''' getter behaves like N6_Quota(False), and the two should stay in step.
        ''' </summary>
        Public Property N6_Quota() As Decimal
            Get
                ' N6_Quota reads the Decimal column at 257. col and the column whose name is
                ' passed have to stay the same column, or the name handed to GetFieldDec would
                ' describe a different cell.
                Dim col As DataColumn = dt740_111.N6_QuotaColumn
                Return GetFieldDec(Me.Item(col), dt740_111.N6_QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Dim col As DataColumn = dt740_111.N6_QuotaColumn
                ' The Decimal column sets no scale, so 33.3333 is kept with all four decimals. Any
                ' rounding has to happen before this write.
                SetField(Me.Item(col), Value, dt740_111.N6_QuotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload with the same name: VB tells the two apart by the Boolean argument.
        ''' bolNegative is passed to GetFieldDec unchanged, so callers choose per read how a
        ''' negative stored amount is treated. There is no matching setter; writes go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property N6_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = dt740_111.N6_QuotaColumn
                ' This overload has a parameter and is ReadOnly, so an assignment such as
                ' N6_Quota(True) = x does not compile. Writes have to use the parameterless form.
                Return GetFieldDec(Me.Item(col), dt740_111.N6_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Decimal pattern as N6_Quota. The parameterless getter equals N6_QuotaPer(False).
        ''' </summary>
        Public Property N6_QuotaPer() As Decimal
            Get
                Dim col As DataColumn = dt740_111.N6_QuotaPerColumn
                ' N6_QuotaPer reads the Decimal column at 258. It is separate from N6_Quota at
                ' 257, even though the two share the same code shape.
                Return GetFieldDec(Me.Item(col), dt740_111.N6_QuotaPerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Dim col As DataColumn = dt740_111.N6_QuotaPerColumn
                ' The value is written with its full Decimal precision, and no range check happens
                ' here.
                SetField(Me.Item(col), Value, dt740_111.N6_QuotaPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same cell as the parameterless N6_QuotaPer. Calling it with True
        ''' and then with False makes two separate reads of the row.
        ''' </summary>
        Public ReadOnly Property N6_QuotaPer(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = dt740_111.N6_QuotaPerColumn
                Return GetFieldDec(Me.Item(col), dt740_111.N6_QuotaPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 read through GetFieldShort, with no negative-value option. Any value stored here
        ''' must fit in -32768 to 32767.
        ''' </summary>
        Public Property N6_GGPer() As Int16
            Get
                Dim col As DataColumn = dt740_111.N6_GGPerColumn
                ' N6_GGPer, at 259, is the only Int16 field in the N6 block. Its getter has no
                ' bolNegative overload.
                Return GetFieldShort(Me.Item(col), dt740_111.N6_GGPerColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Dim col As DataColumn = dt740_111.N6_GGPerColumn
                ' The parameter is Int16, so the narrowing happens at the call site. For example,
                ' converting 40000 to Int16 raises OverflowException before this setter is
                ' entered.
                SetField(Me.Item(col), Value, dt740_111.N6_GGPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int64 amount. The parameterless getter is the same as N6_QuoImp(False), and every Int64
        ''' pair below follows this shape. When renaming or retyping a column, change the property,
        ''' its overload, and both column references together, or the two reads can disagree.
        ''' </summary>
        Public Property N6_QuoImp() As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_QuoImpColumn
                ' N6_QuoImp, at 260, is the first of the 13 Int64 amounts in the N6 block, which
                ' run from 260 to 272.
                Return GetFieldlong(Me.Item(col), dt740_111.N6_QuoImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_111.N6_QuoImpColumn
                ' Value is already Int64 when it arrives. A fractional caller value is converted
                ' before the setter runs, and VB's CLng rounds halves to even, so 12.5 becomes 12
                ' and 13.5 becomes 14.
                SetField(Me.Item(col), Value, dt740_111.N6_QuoImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag goes straight to GetFieldlong. This class applies no sign rule of its own.
        ''' </summary>
        Public ReadOnly Property N6_QuoImp(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_QuoImpColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_QuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N6_ReddEseZFU and ReddEseZFU further down read different columns. They are separate
        ''' fields, so one cannot stand in for the other.
        ''' </summary>
        Public Property N6_ReddEseZFU() As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_ReddEseZFUColumn
                ' N6_ReddEseZFU reads the column at 261. The firm-level ReddEseZFU is at 275.
                Return GetFieldlong(Me.Item(col), dt740_111.N6_ReddEseZFUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_111.N6_ReddEseZFUColumn
                SetField(Me.Item(col), Value, dt740_111.N6_ReddEseZFUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column, 261, as the parameterless property and differs only
        ''' in the flag it hands to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property N6_ReddEseZFU(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_ReddEseZFUColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N6_QuoRit reads the Int64 column at 262.
        ''' </summary>
        Public Property N6_QuoRit() As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_QuoRitColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_QuoRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_111.N6_QuoRitColumn
                ' Assigning a cell through Item marks an Unchanged row as Modified. If SetField's
                ' result lands back in Me.Item(col), this write therefore flags the row as
                ' changed.
                SetField(Me.Item(col), Value, dt740_111.N6_QuoRitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_QuoRit(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_QuoRitColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_QuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N6_QuoCre reads the Int64 column at 263.
        ''' </summary>
        Public Property N6_QuoCre() As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_QuoCreColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_QuoCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_111.N6_QuoCreColumn
                ' The write lands only in N6_QuoCre. TotQuoCre at 23 is a separate stored value
                ' and is not recalculated.
                SetField(Me.Item(col), Value, dt740_111.N6_QuoCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_QuoCre(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_QuoCreColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N6_UtiCreLim, at 264, belongs to the sixth partner. The firm-level UtiCreLim column is
        ''' at 24, and nothing in the table links the two.
        ''' </summary>
        Public Property N6_UtiCreLim() As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_UtiCreLimColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_UtiCreLimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_111.N6_UtiCreLimColumn
                SetField(Me.Item(col), Value, dt740_111.N6_UtiCreLimColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload reads the same column, 264, and passes bolNegative through unchanged.
        ''' </summary>
        Public ReadOnly Property N6_UtiCreLim(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_UtiCreLimColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N6_EccImp reads the Int64 column at 265.
        ''' </summary>
        Public Property N6_EccImp() As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_EccImpColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_EccImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_111.N6_EccImpColumn
                ' Writing here leaves TotEccImp, at 25, holding whatever was last written to it. A
                ' total that should follow this value must be updated separately.
                SetField(Me.Item(col), Value, dt740_111.N6_EccImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_EccImp(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_EccImpColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N6_AccVers reads the Int64 column at 266.
        ''' </summary>
        Public Property N6_AccVers() As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_AccVersColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_AccVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_111.N6_AccVersColumn
                SetField(Me.Item(col), Value, dt740_111.N6_AccVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column as the parameterless N6_AccVers, 266.
        ''' </summary>
        Public ReadOnly Property N6_AccVers(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_AccVersColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Ires variant reads its own column, N6_QuoImp_IresColumn, and shares no value with
        ''' N6_QuoImp.
        ''' </summary>
        Public Property N6_QuoImp_Ires() As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_QuoImp_IresColumn
                ' N6_QuoImp_Ires reads the column at 267, seven places after N6_QuoImp at 260.
                Return GetFieldlong(Me.Item(col), dt740_111.N6_QuoImp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_111.N6_QuoImp_IresColumn
                SetField(Me.Item(col), Value, dt740_111.N6_QuoImp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_QuoImp_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_QuoImp_IresColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_QuoImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N6_QuoMin reads the Int64 column at 268.
        ''' </summary>
        Public Property N6_QuoMin() As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_QuoMinColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_QuoMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_111.N6_QuoMinColumn
                SetField(Me.Item(col), Value, dt740_111.N6_QuoMinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column, 268, and does nothing with the flag except pass it
        ''' to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property N6_QuoMin(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_QuoMinColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_QuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Likewise separate from N6_QuoMin. Each reads and writes only its own column.
        ''' </summary>
        Public Property N6_QuoMin_Ires() As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_QuoMin_IresColumn
                ' N6_QuoMin_Ires reads the column at 269, right after N6_QuoMin.
                Return GetFieldlong(Me.Item(col), dt740_111.N6_QuoMin_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_111.N6_QuoMin_IresColumn
                SetField(Me.Item(col), Value, dt740_111.N6_QuoMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_QuoMin_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_QuoMin_IresColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_QuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N6_DiCuiNoUti reads the Int64 column at 270.
        ''' </summary>
        Public Property N6_DiCuiNoUti() As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_DiCuiNoUtiColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_DiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_111.N6_DiCuiNoUtiColumn
                SetField(Me.Item(col), Value, dt740_111.N6_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column, 270, and passes the flag through unchanged.
        ''' </summary>
        Public ReadOnly Property N6_DiCuiNoUti(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_DiCuiNoUtiColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N6_ACE and ACE further down are distinct columns with identical access code. Choose by
        ''' column, not by the similar name.
        ''' </summary>
        Public Property N6_ACE() As Int64
            Get
                ' N6_ACE reads the column at 271. The firm-level ACE is at 274, so the two sit
                ' three positions apart.
                Dim col As DataColumn = dt740_111.N6_ACEColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_ACEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_111.N6_ACEColumn
                SetField(Me.Item(col), Value, dt740_111.N6_ACEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_ACE(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_ACEColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_ACEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N6_ImpContrEst reads the column at 272, the last column of the N6 block. PerPart follows
        ''' at 273.
        ''' </summary>
        Public Property N6_ImpContrEst() As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_ImpContrEstColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_ImpContrEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_111.N6_ImpContrEstColumn
                SetField(Me.Item(col), Value, dt740_111.N6_ImpContrEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column, 272.
        ''' </summary>
        Public ReadOnly Property N6_ImpContrEst(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_111.N6_ImpContrEstColumn
                Return GetFieldlong(Me.Item(col), dt740_111.N6_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal like N6_Quota. The parameterless getter equals PerPart(False).
        ''' </summary>
        Public Property PerPart() As Decimal
            Get
                ' PerPart reads the Decimal column at 273. It sits just after the N6 block but
                ' belongs to the whole row, not to any one partner.
                Dim col As DataColumn = dt740_111.PerPartColumn
                Return GetFieldDec(Me.Item(col), dt740_111.PerPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Dim col As DataColumn = dt740_111.PerPartColumn
                ' As with N6_Quota, no scale is imposed here, so the Decimal is stored with every
                ' digit it carries.
                SetField(Me.Item(col), Value, dt740_111.PerPartColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerPart(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = dt740_111.PerPartColumn
                Return GetFieldDec(Me.Item(col), dt740_111.PerPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain ACE, not N6_ACE. It reads ACEColumn through the same Int64 pattern.
        ''' </summary>
        Public Property ACE() As Int64
            Get
                ' ACE reads the firm-level column at 274, not N6_ACE at 271.
                Dim col As DataColumn = dt740_111.ACEColumn
                Return GetFieldlong(Me.Item(col), dt740_111.ACEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_111.ACEColumn
                SetField(Me.Item(col), Value, dt740_111.ACEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column as the parameterless ACE, 274.
        ''' </summary>
        Public ReadOnly Property ACE(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_111.ACEColumn
                Return GetFieldlong(Me.Item(col), dt740_111.ACEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain ReddEseZFU, backed by ReddEseZFUColumn rather than N6_ReddEseZFUColumn.
        ''' </summary>
        Public Property ReddEseZFU() As Int64
            Get
                ' ReddEseZFU reads the firm-level column at 275, not N6_ReddEseZFU at 261.
                Dim col As DataColumn = dt740_111.ReddEseZFUColumn
                Return GetFieldlong(Me.Item(col), dt740_111.ReddEseZFUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_111.ReddEseZFUColumn
                SetField(Me.Item(col), Value, dt740_111.ReddEseZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddEseZFU(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_111.ReddEseZFUColumn
                Return GetFieldlong(Me.Item(col), dt740_111.ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Int64 pair. The setter takes any Int64 and checks nothing here; any limit belongs
        ''' to SetField or the column definition.
        ''' </summary>
        Public Property ReddAgeZES() As Int64
            Get
                ' ReddAgeZES reads the firm-level column at 276. The sixth partner's own value is
                ' the separate column N6_ReddAgeZES, at 283.
                Dim col As DataColumn = dt740_111.ReddAgeZESColumn
                Return GetFieldlong(Me.Item(col), dt740_111.ReddAgeZESColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Dim col As DataColumn = dt740_111.ReddAgeZESColumn
                SetField(Me.Item(col), Value, dt740_111.ReddAgeZESColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column, 276, as the parameterless ReddAgeZES.
        ''' </summary>
        Public ReadOnly Property ReddAgeZES(ByVal bolNegative As Boolean) As Int64
            Get
                Dim col As DataColumn = dt740_111.ReddAgeZESColumn
                ' The flag goes to GetFieldlong unchanged, as in every overload in this class, so
                ' every sign rule lives in that helper.
                Return GetFieldlong(Me.Item(col), dt740_111.ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
