Imports System.Resources
Imports Bridator.Framework.Base

Partial Public Class ds740_111
    Inherits Serv_DefBase.DataSetBase

    Partial Public Class _740_111Row
        Inherits Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Dates are kept as strings and the setter writes whatever it is given; no date format is
        ''' checked here.
        ''' </summary>
        Public Property N4_DatNas() As String
            Get
                ' Me(column) reads the row's current cell through the DataRow indexer. That cell
                ' and the column name both go to GetFieldString, and whatever String it returns is
                ' passed straight back to the caller.
                Return (GetFieldString(Me(Me.dt740_111.N4_DatNasColumn), Me.dt740_111.N4_DatNasColumn.ColumnName))
            End Get
            Set
                ' SetField gets the cell's present content, the new value and the column name, so
                ' the old value travels with the new one. Every setter in this row uses this
                ' three-argument shape; only the type argument changes between String, Decimal,
                ' Short and Long.
                Me.SetField(Of String)(Me(Me.dt740_111.N4_DatNasColumn), value, Me.dt740_111.N4_DatNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Splitting the allowed list on "|" gives three entries: a single space, "M" and "F". So a
        ''' lone space passes the check. Matching is exact and case-sensitive: "M" is found at index
        ''' 1 and stored, while "m" or "MF" returns -1 and only shows the message.
        ''' </summary>
        Public Property N4_Sesso() As String
            Get
                ' The getter does not re-check the allowed list. A value that got into the column
                ' without going through this setter is returned as it is.
                Return (GetFieldString(Me(Me.dt740_111.N4_SessoColumn), Me.dt740_111.N4_SessoColumn.ColumnName))
            End Get
            Set
                ' The value must match a whole entry of " |M|F", not just a piece of it; the
                ' empty string and Nothing skip the check and are stored.
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    ' A rejected value raises no exception. The user sees a modal message and the
                    ' column keeps its previous content, so the caller cannot tell from the
                    ' assignment that nothing was written.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N4_Sesso della tabella 740_111", value.ToString))
                Else
                    ' This is the only branch that writes the column.
                    Me.SetField(Of String)(Me(Me.dt740_111.N4_SessoColumn), value, Me.dt740_111.N4_SessoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Municipality codes, names, provinces, addresses and postcodes below are plain strings
        ''' with no validation. Residence and domicile are separate column sets and are never copied
        ''' into each other.
        ''' </summary>
        Public Property N4_CodComR() As String
            Get
                ' The residence set is N4_CodComR, N4_ComRes, N4_ProRes, N4_IndRes and N4_CapRes.
                ' The domicile set further down has the same shape, with D or Dom in place of R or
                ' Res.
                Return (GetFieldString(Me(Me.dt740_111.N4_CodComRColumn), Me.dt740_111.N4_CodComRColumn.ColumnName))
            End Get
            Set
                ' No trimming, padding or case change happens here. The string reaches SetField
                ' exactly as the caller passed it.
                Me.SetField(Of String)(Me(Me.dt740_111.N4_CodComRColumn), value, Me.dt740_111.N4_CodComRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This reads its own column only. It is not looked up from N4_CodComR, so the code and the
        ''' name can disagree if callers write them separately.
        ''' </summary>
        Public Property N4_ComRes() As String
            Get
                Return (GetFieldString(Me(Me.dt740_111.N4_ComResColumn), Me.dt740_111.N4_ComResColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_111.N4_ComResColumn), value, Me.dt740_111.N4_ComResColumn.ColumnName)
            End Set
        End Property

        Public Property N4_ProRes() As String
            Get
                Return (GetFieldString(Me(Me.dt740_111.N4_ProResColumn), Me.dt740_111.N4_ProResColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_111.N4_ProResColumn), value, Me.dt740_111.N4_ProResColumn.ColumnName)
            End Set
        End Property

        Public Property N4_IndRes() As String
            Get
                Return (GetFieldString(Me(Me.dt740_111.N4_IndResColumn), Me.dt740_111.N4_IndResColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_111.N4_IndResColumn), value, Me.dt740_111.N4_IndResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The postcode is a String column, so a value such as "00100" keeps its leading zeros. A
        ''' numeric column would turn it into 100.
        ''' </summary>
        Public Property N4_CapRes() As String
            Get
                Return (GetFieldString(Me(Me.dt740_111.N4_CapResColumn), Me.dt740_111.N4_CapResColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_111.N4_CapResColumn), value, Me.dt740_111.N4_CapResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the first domicile column. Its getter and setter use the same helpers as the
        ''' residence ones, so any change to the residence pattern has to be repeated here.
        ''' </summary>
        Public Property N4_CodComD() As String
            Get
                Return (GetFieldString(Me(Me.dt740_111.N4_CodComDColumn), Me.dt740_111.N4_CodComDColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_111.N4_CodComDColumn), value, Me.dt740_111.N4_CodComDColumn.ColumnName)
            End Set
        End Property

        Public Property N4_ComDom() As String
            Get
                Return (GetFieldString(Me(Me.dt740_111.N4_ComDomColumn), Me.dt740_111.N4_ComDomColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_111.N4_ComDomColumn), value, Me.dt740_111.N4_ComDomColumn.ColumnName)
            End Set
        End Property

        Public Property N4_ProDom() As String
            Get
                Return (GetFieldString(Me(Me.dt740_111.N4_ProDomColumn), Me.dt740_111.N4_ProDomColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_111.N4_ProDomColumn), value, Me.dt740_111.N4_ProDomColumn.ColumnName)
            End Set
        End Property

        Public Property N4_IndDom() As String
            Get
                Return (GetFieldString(Me(Me.dt740_111.N4_IndDomColumn), Me.dt740_111.N4_IndDomColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_111.N4_IndDomColumn), value, Me.dt740_111.N4_IndDomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last text column. Everything after it is numeric and reads through
        ''' GetFieldDec, GetFieldShort or GetFieldlong instead of GetFieldString.
        ''' </summary>
        Public Property N4_CapDom() As String
            Get
                Return (GetFieldString(Me(Me.dt740_111.N4_CapDomColumn), Me.dt740_111.N4_CapDomColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_111.N4_CapDomColumn), value, Me.dt740_111.N4_CapDomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Quota and QuotaPer are Decimal, so fractional shares keep their digits. The amount
        ''' columns further down are Long and can hold only whole numbers.
        ''' </summary>
        Public Property N4_Quota() As Decimal
            Get
                ' This form calls GetFieldDec with two arguments. The overload below reads the
                ' same column and adds bolNegative as a third argument.
                Return (GetFieldDec(Me(Me.dt740_111.N4_QuotaColumn), Me.dt740_111.N4_QuotaColumn.ColumnName))
            End Get
            Set
                ' Because the type argument is Decimal, a share such as 33.33 reaches SetField
                ' with its fractional digits.
                Me.SetField(Of Decimal)(Me(Me.dt740_111.N4_QuotaColumn), value, Me.dt740_111.N4_QuotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload passes the bolNegative flag on to GetFieldDec. It has no setter,
        ''' so writes always go through the parameterless property of the same name.
        ''' </summary>
        Public ReadOnly Property N4_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Both N4_Quota forms resolve the same column object. A value written through the
                ' parameterless setter is what this overload reads; only the argument passed to
                ' GetFieldDec differs.
                Return (GetFieldDec(Me(Me.dt740_111.N4_QuotaColumn), Me.dt740_111.N4_QuotaColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N4_QuotaPer has its own column. Writing it does not touch N4_Quota, and neither value is
        ''' worked out from the other here.
        ''' </summary>
        Public Property N4_QuotaPer() As Decimal
            Get
                Return (GetFieldDec(Me(Me.dt740_111.N4_QuotaPerColumn), Me.dt740_111.N4_QuotaPerColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_111.N4_QuotaPerColumn), value, Me.dt740_111.N4_QuotaPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The same pattern applies here: the flag reaches only GetFieldDec, and writing uses
        ''' N4_QuotaPer without arguments.
        ''' </summary>
        Public ReadOnly Property N4_QuotaPer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return (GetFieldDec(Me(Me.dt740_111.N4_QuotaPerColumn), Me.dt740_111.N4_QuotaPerColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N4_GGPer is a Short, so it holds at most 32767. Unlike the share and amount columns, it
        ''' has no bolNegative overload.
        ''' </summary>
        Public Property N4_GGPer() As Short
            Get
                ' GetFieldShort is called only for this column. Every other numeric read in the
                ' row goes through GetFieldDec or GetFieldlong.
                Return (GetFieldShort(Me(Me.dt740_111.N4_GGPerColumn), Me.dt740_111.N4_GGPerColumn.ColumnName))
            End Get
            Set
                ' The setter takes any Short, including zero and negatives. No range check happens
                ' before SetField.
                Me.SetField(Of Short)(Me(Me.dt740_111.N4_GGPerColumn), value, Me.dt740_111.N4_GGPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here on, each amount is a Long. It comes as a pair: a read/write property without
        ''' arguments and a read-only overload that forwards bolNegative to GetFieldlong.
        ''' </summary>
        Public Property N4_QuoImp() As Long
            Get
                ' The parameterless getter calls GetFieldlong with two arguments. Its read-only
                ' partner adds bolNegative, and VB picks between them by whether an argument is
                ' given.
                Return (GetFieldlong(Me(Me.dt740_111.N4_QuoImpColumn), Me.dt740_111.N4_QuoImpColumn.ColumnName))
            End Get
            Set
                ' Only N4_QuoImpColumn changes. No total or related amount in the row is
                ' recomputed after the write.
                Me.SetField(Of Long)(Me(Me.dt740_111.N4_QuoImpColumn), value, Me.dt740_111.N4_QuoImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is read-only; assigning N4_QuoImp must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property N4_QuoImp(ByVal bolNegative As Boolean) As Long
            Get
                ' The getter contains no SetField call, so any effect of bolNegative happens
                ' inside GetFieldlong. The column is read but not written by this overload.
                Return (GetFieldlong(Me(Me.dt740_111.N4_QuoImpColumn), Me.dt740_111.N4_QuoImpColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N4_ReddEseZFU has the same read/write plus flagged-read pair as N4_QuoImp, on its own
        ''' column.
        ''' </summary>
        Public Property N4_ReddEseZFU() As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_ReddEseZFUColumn), Me.dt740_111.N4_ReddEseZFUColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_111.N4_ReddEseZFUColumn), value, Me.dt740_111.N4_ReddEseZFUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing True or False selects only the third argument to GetFieldlong. Both calls read
        ''' the same N4_ReddEseZFUColumn cell.
        ''' </summary>
        Public ReadOnly Property N4_ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_ReddEseZFUColumn), Me.dt740_111.N4_ReddEseZFUColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N4_QuoRit keeps its value apart from N4_QuoImp. Nothing in this row subtracts or
        ''' compares the two.
        ''' </summary>
        Public Property N4_QuoRit() As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_QuoRitColumn), Me.dt740_111.N4_QuoRitColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_111.N4_QuoRitColumn), value, Me.dt740_111.N4_QuoRitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no Set block, so a statement such as N4_QuoRit(True) = 5 does not
        ''' compile. Writes have to use N4_QuoRit.
        ''' </summary>
        Public ReadOnly Property N4_QuoRit(ByVal bolNegative As Boolean) As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_QuoRitColumn), Me.dt740_111.N4_QuoRitColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N4_QuoCre is stored as a whole-number Long, like the other amounts in this block.
        ''' </summary>
        Public Property N4_QuoCre() As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_QuoCreColumn), Me.dt740_111.N4_QuoCreColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_111.N4_QuoCreColumn), value, Me.dt740_111.N4_QuoCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_QuoCre(ByVal bolNegative As Boolean) As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_QuoCreColumn), Me.dt740_111.N4_QuoCreColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' The setter does not compare N4_UtiCreLim with N4_QuoCre or any other amount, so any Long
        ''' is accepted.
        ''' </summary>
        Public Property N4_UtiCreLim() As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_UtiCreLimColumn), Me.dt740_111.N4_UtiCreLimColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_111.N4_UtiCreLimColumn), value, Me.dt740_111.N4_UtiCreLimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_UtiCreLimColumn), Me.dt740_111.N4_UtiCreLimColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N4_EccImp is written without any check against the other amounts. A caller that needs it
        ''' consistent with them must keep them in step itself.
        ''' </summary>
        Public Property N4_EccImp() As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_EccImpColumn), Me.dt740_111.N4_EccImpColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_111.N4_EccImpColumn), value, Me.dt740_111.N4_EccImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_EccImpColumn), Me.dt740_111.N4_EccImpColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N4_AccVers follows the same pair pattern. Its setter writes only N4_AccVersColumn.
        ''' </summary>
        Public Property N4_AccVers() As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_AccVersColumn), Me.dt740_111.N4_AccVersColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_111.N4_AccVersColumn), value, Me.dt740_111.N4_AccVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged read of N4_AccVers. It returns whatever GetFieldlong gives for that
        ''' column and the flag.
        ''' </summary>
        Public ReadOnly Property N4_AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_AccVersColumn), Me.dt740_111.N4_AccVersColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' The _Ires columns are separate from N4_QuoImp and N4_QuoMin. Writing one never changes
        ''' the other.
        ''' </summary>
        Public Property N4_QuoImp_Ires() As Long
            Get
                ' The _Ires pair has its own column objects on dt740_111. Code that reads
                ' N4_QuoImp will not see values stored here.
                Return (GetFieldlong(Me(Me.dt740_111.N4_QuoImp_IresColumn), Me.dt740_111.N4_QuoImp_IresColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_111.N4_QuoImp_IresColumn), value, Me.dt740_111.N4_QuoImp_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the other flagged overloads, this one is read-only and passes bolNegative unchanged
        ''' to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property N4_QuoImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_QuoImp_IresColumn), Me.dt740_111.N4_QuoImp_IresColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N4_QuoMin reads and writes N4_QuoMinColumn, which is separate from N4_QuoMin_Ires just
        ''' below.
        ''' </summary>
        Public Property N4_QuoMin() As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_QuoMinColumn), Me.dt740_111.N4_QuoMinColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_111.N4_QuoMinColumn), value, Me.dt740_111.N4_QuoMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_QuoMin(ByVal bolNegative As Boolean) As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_QuoMinColumn), Me.dt740_111.N4_QuoMinColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' The setter stores any Long, including zero and negatives, with no bound taken from
        ''' N4_QuoMin.
        ''' </summary>
        Public Property N4_QuoMin_Ires() As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_QuoMin_IresColumn), Me.dt740_111.N4_QuoMin_IresColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_111.N4_QuoMin_IresColumn), value, Me.dt740_111.N4_QuoMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_QuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_QuoMin_IresColumn), Me.dt740_111.N4_QuoMin_IresColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N4_DiCuiNoUti is an independent Long column. It is not checked against any larger amount
        ''' it may be part of.
        ''' </summary>
        Public Property N4_DiCuiNoUti() As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_DiCuiNoUtiColumn), Me.dt740_111.N4_DiCuiNoUtiColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_111.N4_DiCuiNoUtiColumn), value, Me.dt740_111.N4_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_DiCuiNoUtiColumn), Me.dt740_111.N4_DiCuiNoUtiColumn.ColumnName, bolNegative))
            End Get
        End Property

        ''' <summary>
        ''' N4_ACE closes the row's list of amounts and uses the same Long read/write helper calls
        ''' as the rest.
        ''' </summary>
        Public Property N4_ACE() As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_ACEColumn), Me.dt740_111.N4_ACEColumn.ColumnName))
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_111.N4_ACEColumn), value, Me.dt740_111.N4_ACEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last flagged overload in the row. Like the others, it reads N4_ACEColumn and
        ''' leaves any handling of bolNegative to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property N4_ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return (GetFieldlong(Me(Me.dt740_111.N4_ACEColumn), Me.dt740_111.N4_ACEColumn.ColumnName, bolNegative))
            End Get
        End Property
    End Class

End Class
