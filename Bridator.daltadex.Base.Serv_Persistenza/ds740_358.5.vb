' Exposes the columns of one row of the 740_358 table as typed properties. Each property is a thin
' wrapper that passes the row's stored item and the column's name to helpers inherited from
' DataRowBase. Each numeric column comes in two forms: a read-write Long property whose getter
' passes False, and a read-only overload that forwards the caller's bolNegative in that position.
' Code columns are typed String, read through GetFieldString and have no flag. Every setter goes
' through SetField, so conversion and storage rules live in the base class. All column objects
' come from the row's dt740_358 member, which every accessor dereferences before touching the row.
Partial Public Class ds740_358
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_358Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The Boolean overload of this name is read-only, so assignments to G10_VarAumVal25 always
        ''' go through this parameterless form.
        ''' </summary>
        Public Property G10_VarAumVal25() As Long
            Get
                ' Me(column) is the DataRow indexer, so the raw stored object reaches GetFieldlong
                ' unconverted, DBNull.Value included. How an empty field turns into a Long is
                ' therefore decided there, not here.
                Return Me.GetFieldlong(Me(Me.dt740_358.G10_VarAumVal25Column), Me.dt740_358.G10_VarAumVal25Column.ColumnName, False)
            End Get
            Set
                ' No conversion or range check happens in this setter. SetField receives the
                ' current item, the new Long and the column name together, and what ends up in the
                ' row is up to SetField.
                Me.SetField(Me(Me.dt740_358.G10_VarAumVal25Column), value, Me.dt740_358.G10_VarAumVal25Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB resolves the overload by its argument list. G10_VarAumVal25 and
        ''' G10_VarAumVal25(False) issue the identical GetFieldlong call, while
        ''' G10_VarAumVal25(True) differs only in the third argument.
        ''' </summary>
        Public ReadOnly Property G10_VarAumVal25(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded untouched, so any effect it has on the returned Long comes
                ' entirely from GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt740_358.G10_VarAumVal25Column), Me.dt740_358.G10_VarAumVal25Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code columns are plain String properties. They have neither a Long type nor a Boolean
        ''' overload, so there is exactly one way to read and write them.
        ''' </summary>
        Public Property G10_VarAumCod26() As String
            Get
                ' GetFieldString gets the same raw indexer item as the numeric getters but only
                ' the column name besides it, so it receives no sign-related flag.
                Return Me.GetFieldString(Me(Me.dt740_358.G10_VarAumCod26Column), Me.dt740_358.G10_VarAumCod26Column.ColumnName)
            End Get
            Set
                ' Whatever String the caller assigns, including Nothing, is forwarded to SetField
                ' as is. This class applies no trimming or length rule.
                Me.SetField(Me(Me.dt740_358.G10_VarAumCod26Column), value, Me.dt740_358.G10_VarAumCod26Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G10_VarAumVal26 is paired with G10_VarAumCod26 only by name. Nothing in this class links
        ''' them, so writing one leaves the other unchanged.
        ''' </summary>
        Public Property G10_VarAumVal26() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G10_VarAumVal26Column), Me.dt740_358.G10_VarAumVal26Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G10_VarAumVal26Column), value, Me.dt740_358.G10_VarAumVal26Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only by declaration, so an assignment such as G10_VarAumVal26(True) = 5 is rejected
        ''' at compile time. Write through the parameterless property instead.
        ''' </summary>
        Public ReadOnly Property G10_VarAumVal26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G10_VarAumVal26Column), Me.dt740_358.G10_VarAumVal26Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same String shape as the other code columns: GetFieldString on read and SetField on
        ''' write, with no companion Long accessor here.
        ''' </summary>
        Public Property G10_VarAumCod99() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G10_VarAumCod99Column), Me.dt740_358.G10_VarAumCod99Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G10_VarAumCod99Column), value, Me.dt740_358.G10_VarAumCod99Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A Long column with the usual pair: a read-write property plus a read-only overload that
        ''' forwards the flag.
        ''' </summary>
        Public Property G10_AltriCompPosDivS() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G10_AltriCompPosDivSColumn), Me.dt740_358.G10_AltriCompPosDivSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G10_AltriCompPosDivSColumn), value, Me.dt740_358.G10_AltriCompPosDivSColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G10_AltriCompPosDivS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G10_AltriCompPosDivSColumn), Me.dt740_358.G10_AltriCompPosDivSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored as its own column. No code here sums the G10 value columns into it, so changing a
        ''' component leaves this total as it was until someone sets it.
        ''' </summary>
        Public Property G10_TotAltriCompPos() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G10_TotAltriCompPosColumn), Me.dt740_358.G10_TotAltriCompPosColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G10_TotAltriCompPosColumn), value, Me.dt740_358.G10_TotAltriCompPosColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reading G10_TotAltriCompPos(True) returns whatever GetFieldlong produces for the stored
        ''' total with True as its third argument. No recalculation occurs.
        ''' </summary>
        Public ReadOnly Property G10_TotAltriCompPos(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G10_TotAltriCompPosColumn), Me.dt740_358.G10_TotAltriCompPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Also a stored value rather than a computed one. The getter reads this column alone and
        ''' never consults the G10 columns.
        ''' </summary>
        Public Property G12_TotCompPos() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G12_TotCompPosColumn), Me.dt740_358.G12_TotCompPosColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G12_TotCompPosColumn), value, Me.dt740_358.G12_TotCompPosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G12_TotCompPos(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G12_TotCompPosColumn), Me.dt740_358.G12_TotCompPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The three G13_EsistInizArt columns follow the same Long pattern, each bound to its own
        ''' column object on dt740_358.
        ''' </summary>
        Public Property G13_EsistInizArt92() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G13_EsistInizArt92Column), Me.dt740_358.G13_EsistInizArt92Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G13_EsistInizArt92Column), value, Me.dt740_358.G13_EsistInizArt92Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G13_EsistInizArt92(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G13_EsistInizArt92Column), Me.dt740_358.G13_EsistInizArt92Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes touch only G13_EsistInizArt93Column, so the neighbouring G13 columns
        ''' are unaffected by assignments here.
        ''' </summary>
        Public Property G13_EsistInizArt93() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G13_EsistInizArt93Column), Me.dt740_358.G13_EsistInizArt93Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G13_EsistInizArt93Column), value, Me.dt740_358.G13_EsistInizArt93Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G13_EsistInizArt93(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G13_EsistInizArt93Column), Me.dt740_358.G13_EsistInizArt93Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same accessor pair as the other G13 columns. Only the column object differs.
        ''' </summary>
        Public Property G13_EsistInizArt94() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G13_EsistInizArt94Column), Me.dt740_358.G13_EsistInizArt94Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G13_EsistInizArt94Column), value, Me.dt740_358.G13_EsistInizArt94Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G13_EsistInizArt94(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G13_EsistInizArt94Column), Me.dt740_358.G13_EsistInizArt94Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the other totals, this column is read and written directly. Setting
        ''' G13_EsistInizArt92 to 10 and G13_EsistInizArt93 to 20 does not make this property read
        ''' 30 unless it is assigned.
        ''' </summary>
        Public Property G13_TotEsistIniziali() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G13_TotEsistInizialiColumn), Me.dt740_358.G13_TotEsistInizialiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G13_TotEsistInizialiColumn), value, Me.dt740_358.G13_TotEsistInizialiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes the caller's flag straight through, so G13_TotEsistIniziali(False) is
        ''' interchangeable with the parameterless getter.
        ''' </summary>
        Public ReadOnly Property G13_TotEsistIniziali(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G13_TotEsistInizialiColumn), Me.dt740_358.G13_TotEsistInizialiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here the properties are single Long columns, each with its own read-write accessor
        ''' and flag overload.
        ''' </summary>
        Public Property G15_CostiMatPrime() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G15_CostiMatPrimeColumn), Me.dt740_358.G15_CostiMatPrimeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G15_CostiMatPrimeColumn), value, Me.dt740_358.G15_CostiMatPrimeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G15_CostiMatPrime(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G15_CostiMatPrimeColumn), Me.dt740_358.G15_CostiMatPrimeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each access looks up G16_TotSpeseLavDipColumn twice: once for the indexer item and once
        ''' for its ColumnName. Both lookups name the same column.
        ''' </summary>
        Public Property G16_TotSpeseLavDip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G16_TotSpeseLavDipColumn), Me.dt740_358.G16_TotSpeseLavDipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G16_TotSpeseLavDipColumn), value, Me.dt740_358.G16_TotSpeseLavDipColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G16_TotSpeseLavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G16_TotSpeseLavDipColumn), Me.dt740_358.G16_TotSpeseLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Assignment stores through SetField exactly as for the other Long columns. The property
        ''' holds no cached copy, so every read goes back to the row.
        ''' </summary>
        Public Property G17_UtiliAssociati() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G17_UtiliAssociatiColumn), Me.dt740_358.G17_UtiliAssociatiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G17_UtiliAssociatiColumn), value, Me.dt740_358.G17_UtiliAssociatiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G17_UtiliAssociati(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G17_UtiliAssociatiColumn), Me.dt740_358.G17_UtiliAssociatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column object used for the indexer also supplies the name passed to the helper, so
        ''' the two arguments always refer to the same column.
        ''' </summary>
        Public Property G18_QuoteAmmortament() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G18_QuoteAmmortamentColumn), Me.dt740_358.G18_QuoteAmmortamentColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G18_QuoteAmmortamentColumn), value, Me.dt740_358.G18_QuoteAmmortamentColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G18_QuoteAmmortament(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G18_QuoteAmmortamentColumn), Me.dt740_358.G18_QuoteAmmortamentColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' No bound on the value is enforced in this property. Any Long the caller assigns is
        ''' handed to SetField unchanged.
        ''' </summary>
        Public Property G19_BeniNoSupEuro516() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G19_BeniNoSupEuro516Column), Me.dt740_358.G19_BeniNoSupEuro516Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G19_BeniNoSupEuro516Column), value, Me.dt740_358.G19_BeniNoSupEuro516Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G19_BeniNoSupEuro516(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G19_BeniNoSupEuro516Column), Me.dt740_358.G19_BeniNoSupEuro516Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The flag overload below mirrors the getter except for its third argument, like every
        ''' other numeric column in this class.
        ''' </summary>
        Public Property G20_CanoniLocFinanzi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G20_CanoniLocFinanziColumn), Me.dt740_358.G20_CanoniLocFinanziColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G20_CanoniLocFinanziColumn), value, Me.dt740_358.G20_CanoniLocFinanziColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G20_CanoniLocFinanzi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G20_CanoniLocFinanziColumn), Me.dt740_358.G20_CanoniLocFinanziColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The G22 columns repeat the code/value pairing seen in G10: a String code column followed
        ''' by its Long value column.
        ''' </summary>
        Public Property G22_VarDimCod02() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod02Column), Me.dt740_358.G22_VarDimCod02Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod02Column), value, Me.dt740_358.G22_VarDimCod02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Independent of G22_VarDimCod02. Clearing the code does not clear this value, and the
        ''' reverse holds too.
        ''' </summary>
        Public Property G22_VarDimVal02() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal02Column), Me.dt740_358.G22_VarDimVal02Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal02Column), value, Me.dt740_358.G22_VarDimVal02Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G22_VarDimVal02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal02Column), Me.dt740_358.G22_VarDimVal02Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same String accessor shape as G22_VarDimCod02, bound to its own column.
        ''' </summary>
        Public Property G22_VarDimCod03() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod03Column), Me.dt740_358.G22_VarDimCod03Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod03Column), value, Me.dt740_358.G22_VarDimCod03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads route through GetFieldlong with False, so a caller needing the flag set must use
        ''' the overload that takes bolNegative.
        ''' </summary>
        Public Property G22_VarDimVal03() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal03Column), Me.dt740_358.G22_VarDimVal03Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal03Column), value, Me.dt740_358.G22_VarDimVal03Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G22_VarDimVal03(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal03Column), Me.dt740_358.G22_VarDimVal03Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column for the last G22 pair. It is read through GetFieldString and written through
        ''' SetField like the others.
        ''' </summary>
        Public Property G22_VarDimCod04() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod04Column), Me.dt740_358.G22_VarDimCod04Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod04Column), value, Me.dt740_358.G22_VarDimCod04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G22_VarDimVal04 follows the same Long read-write pattern, stored independently of
        ''' G22_VarDimCod04.
        ''' </summary>
        Public Property G22_VarDimVal04() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal04Column), Me.dt740_358.G22_VarDimVal04Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal04Column), value, Me.dt740_358.G22_VarDimVal04Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The last flag overload in the class. As with the rest, it exists only for reading and
        ''' has no setter.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal04(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal04Column), Me.dt740_358.G22_VarDimVal04Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
