' Exposes typed properties over the columns of a 740_020 row, nested inside the ds740_020 data
' set, so callers read and write cells by name instead of by index. Each getter fetches the stored
' cell with Me.Item, using a column object from dt740_020. It hands that cell and the column name
' to a DataRowBase helper chosen by type: GetFieldlong for Int64, GetFieldShort for Int16 and
' GetFieldString for String. Each setter writes through the generic SetField with the same column
' object. Most Int64 columns also get a read-only overload that takes bolNegative, and some Int16
' code columns check the value against an allowed list before writing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
    Inherits DataSetBase

#Region "declare DataTable"

    Partial Public Class _740_020Row
        Inherits DataRowBase

#Region "declare row field"

        ''' <summary>
        ''' Read-only overload that forwards the caller's bolNegative to GetFieldlong. The
        ''' parameterless Int64 getters in this class pass False in that slot, so the two forms
        ''' differ only in that flag.
        ''' </summary>
        Public ReadOnly Property R19_Ese463(ByVal bolNegative As Boolean) As Int64
            Get
                ' Reading by column object keeps the cell lookup and the ColumnName argument tied
                ' to the same dt740_020 column. If that column changes, both arguments follow it
                ' without edits here.
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R19_Ese463Column), _
                                   dt740_020.R19_Ese463Column.ColumnName, _
                                    bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Read/write form of the column. VB resolves a use with no argument, such as
        ''' row.R19_RedLav721 = 5, to this property, and a use with one Boolean argument to the
        ''' read-only overload below.
        ''' </summary>
        Public Property R19_RedLav721() As Int64
            Get
                ' Passing False makes a plain read identical to calling the overload with
                ' bolNegative set to False, because both reach GetFieldlong with the same three
                ' arguments.
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R19_RedLav721Column), _
                                   dt740_020.R19_RedLav721Column.ColumnName, _
                                   False)
            End Get
            Set(ByVal Value As Int64)
                ' SetField(Of Int64) fixes the written type at Int64. This setter adds no range or
                ' value check of its own, so any Int64 reaches SetField.
                MyBase.SetField(Of Int64)(Me.Item(dt740_020.R19_RedLav721Column), _
                                   Value, _
                                   dt740_020.R19_RedLav721Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Shares R19_RedLav721Column with the property above, so it reads the same cell the setter
        ''' wrote. Only the bolNegative argument can make the two getters return different results.
        ''' </summary>
        Public ReadOnly Property R19_RedLav721(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R19_RedLav721Column), _
                                   dt740_020.R19_RedLav721Column.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Int64 pattern as R19_RedLav721: an unchecked setter and a getter fixed to
        ''' bolNegative False.
        ''' </summary>
        Public Property R19_Bonus723() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R19_Bonus723Column), _
                                   dt740_020.R19_Bonus723Column.ColumnName, _
                                   False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of Int64)(Me.Item(dt740_020.R19_Bonus723Column), _
                                   Value, _
                                   dt740_020.R19_Bonus723Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Lets a caller pick the bolNegative mode on each read, for example
        ''' row.R19_Bonus723(True), without changing what is stored.
        ''' </summary>
        Public ReadOnly Property R19_Bonus723(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R19_Bonus723Column), _
                                   dt740_020.R19_Bonus723Column.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 column with no bolNegative overload and no value check. GetFieldShort receives
        ''' only the cell and the column name.
        ''' </summary>
        Public Property R19_GGBonus726() As Int16
            Get
                Return MyBase.GetFieldShort(Me.Item(dt740_020.R19_GGBonus726Column), _
                                   dt740_020.R19_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Any Int16 is accepted. Converting an out-of-range wider integer to Int16 raises
                ' an overflow before this setter runs, so the cell is untouched in that case.
                MyBase.SetField(Of Int16)(Me.Item(dt740_020.R19_GGBonus726Column), _
                                   Value, _
                                   dt740_020.R19_GGBonus726Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String column read through GetFieldString, with no allowed-value list. How Nothing or
        ''' empty text is stored is decided inside SetField(Of String), not here.
        ''' </summary>
        Public Property R19_DaCU() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_020.R19_DaCUColumn), _
                                   dt740_020.R19_DaCUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me.Item(dt740_020.R19_DaCUColumn), _
                                   Value, _
                                   dt740_020.R19_DaCUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>Codice Pensione</summary>
        Public Property R20_CodPen() As Int16
            Get
                ' The getter does not re-check the allowed list. A value that reached the cell
                ' without going through this setter is returned as stored.
                Return MyBase.GetFieldShort(Me.Item(dt740_020.R20_CodPenColumn), _
                                   dt740_020.R20_CodPenColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Controllo valore immesso  
                If Not "0|1|2|3|4|7|8|9".Contains(Value.ToString()) Then
                    ' The check is a substring search on the pipe-separated list, which works
                    ' because an Int16 written as text never contains a pipe. For 3 the text is
                    ' "3", which is found, so the write goes ahead. For 5 the text "5" is absent,
                    ' so this message appears. For 12 the text "12" is also absent, because every
                    ' digit in the list is separated by pipes, and so is -1.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R20_CodPen della tabella 740_020", Value.ToString))
                    ' Leaving here skips SetField, so the cell keeps its previous value and the
                    ' caller gets no exception. The only sign of rejection is the modal message
                    ' box, which blocks until the user dismisses it.
                    Exit Property
                End If

                ' Reached only for 0, 1, 2, 3, 4, 7, 8 or 9.
                MyBase.SetField(Of Int16)(Me.Item(dt740_020.R20_CodPenColumn), _
                                   Value, _
                                   dt740_020.R20_CodPenColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Coded Int16 column that accepts only 0, 1 or 2, using the same message-and-exit pattern
        ''' as R20_CodPen.
        ''' </summary>
        Public Property R20_TfrAssente() As Int16
            Get
                Return MyBase.GetFieldShort(Me.Item(dt740_020.R20_TfrAssenteColumn), _
                                   dt740_020.R20_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Controllo valore immesso  
                If Not "0|1|2".Contains(Value.ToString()) Then
                    ' Example: 3 becomes "3", which "0|1|2" does not contain, so this message
                    ' shows. Each of 0, 1 and 2 matches a single-character entry.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R20_TfrAssente della tabella 740_020", Value.ToString))
                    ' The value is rejected without throwing, so code that sets several properties
                    ' in sequence carries on after a bad value, and this column keeps its old
                    ' content.
                    Exit Property
                End If

                ' Runs only for 0, 1 or 2.
                MyBase.SetField(Of Int16)(Me.Item(dt740_020.R20_TfrAssenteColumn), _
                                   Value, _
                                   dt740_020.R20_TfrAssenteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Plain String column with no check, handled the same way as the DaCU columns.
        ''' </summary>
        Public Property R20_AzzGG() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_020.R20_AzzGGColumn), _
                                   dt740_020.R20_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me.Item(dt740_020.R20_AzzGGColumn), _
                                   Value, _
                                   dt740_020.R20_AzzGGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Unchecked Int16 column. Unlike the coded columns, any value in Int16 range, negatives
        ''' included, is written.
        ''' </summary>
        Public Property R20_GGTot() As Int16
            Get
                Return MyBase.GetFieldShort(Me.Item(dt740_020.R20_GGTotColumn), _
                                   dt740_020.R20_GGTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(Of Int16)(Me.Item(dt740_020.R20_GGTotColumn), _
                                   Value, _
                                   dt740_020.R20_GGTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int64 amount with the standard pair: this parameterless read/write property plus the
        ''' read-only bolNegative overload that follows.
        ''' </summary>
        Public Property R20_Redd() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_ReddColumn), _
                                   dt740_020.R20_ReddColumn.ColumnName, _
                                   False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of Int64)(Me.Item(dt740_020.R20_ReddColumn), _
                                   Value, _
                                   dt740_020.R20_ReddColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Callers who need a bolNegative of True for R20_Redd must use this overload, because the
        ''' plain getter always passes False.
        ''' </summary>
        Public ReadOnly Property R20_Redd(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_ReddColumn), _
                                   dt740_020.R20_ReddColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Allowed codes are 0, 1, 2, 3, 5 and 6. Assigning 4 shows the message and leaves the
        ''' column unchanged, because "4" does not occur in the list.
        ''' </summary>
        Public Property R20_ReddEsteri() As Int16
            Get
                Return MyBase.GetFieldShort(Me.Item(dt740_020.R20_ReddEsteriColumn), _
                                   dt740_020.R20_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Controllo valore immesso  
                If Not "0|1|2|3|5|6".Contains(Value.ToString()) Then
                    ' Because the test is a substring search, the list must keep each code
                    ' separated by pipes. Without the separators, a text such as "12" could match
                    ' inside "0123".
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R20_ReddEsteri della tabella 740_020", Value.ToString))
                    ' Exits before SetField, so a rejected code never reaches the row.
                    Exit Property
                End If

                ' Runs only for 0, 1, 2, 3, 5 or 6.
                MyBase.SetField(Of Int16)(Me.Item(dt740_020.R20_ReddEsteriColumn), _
                                   Value, _
                                   dt740_020.R20_ReddEsteriColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int64 pair whose reads and writes all target R20_RitenColumn.
        ''' </summary>
        Public Property R20_Riten() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_RitenColumn), _
                                   dt740_020.R20_RitenColumn.ColumnName, _
                                   False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of Int64)(Me.Item(dt740_020.R20_RitenColumn), _
                                   Value, _
                                   dt740_020.R20_RitenColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same cell as the R20_Riten property above. The bolNegative argument is forwarded
        ''' unchanged to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property R20_Riten(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_RitenColumn), _
                                   dt740_020.R20_RitenColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Int64 read/write column with no check. The getter passes False for bolNegative.
        ''' </summary>
        Public Property R20_RITA() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_RITAColumn), _
                                   dt740_020.R20_RITAColumn.ColumnName, _
                                   False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of Int64)(Me.Item(dt740_020.R20_RITAColumn), _
                                   Value, _
                                   dt740_020.R20_RITAColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for reading R20_RITA with an explicit bolNegative.
        ''' </summary>
        Public ReadOnly Property R20_RITA(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_RITAColumn), _
                                   dt740_020.R20_RITAColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Int64 read/write column. SetField receives the value as given, without any range check.
        ''' </summary>
        Public Property R20_AddReg() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_AddRegColumn), _
                                   dt740_020.R20_AddRegColumn.ColumnName, _
                                   False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of Int64)(Me.Item(dt740_020.R20_AddRegColumn), _
                                   Value, _
                                   dt740_020.R20_AddRegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads the same R20_AddRegColumn cell, with the caller's bolNegative.
        ''' </summary>
        Public ReadOnly Property R20_AddReg(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_AddRegColumn), _
                                   dt740_020.R20_AddRegColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Int64 read/write column following the same getter/setter pattern as R20_Redd.
        ''' </summary>
        Public Property R20_Acc() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_AccColumn), _
                                   dt740_020.R20_AccColumn.ColumnName, _
                                   False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of Int64)(Me.Item(dt740_020.R20_AccColumn), _
                                   Value, _
                                   dt740_020.R20_AccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Explicit-flag read of R20_AccColumn. With False it returns the same as the parameterless
        ''' getter.
        ''' </summary>
        Public ReadOnly Property R20_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_AccColumn), _
                                   dt740_020.R20_AccColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 read/write column. The setter accepts any Int64, including negatives and zero.
        ''' </summary>
        Public Property R20_SaldoAddCom() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_SaldoAddComColumn), _
                                   dt740_020.R20_SaldoAddComColumn.ColumnName, _
                                   False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of Int64)(Me.Item(dt740_020.R20_SaldoAddComColumn), _
                                   Value, _
                                   dt740_020.R20_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads R20_SaldoAddComColumn, passing bolNegative through.
        ''' </summary>
        Public ReadOnly Property R20_SaldoAddCom(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_SaldoAddComColumn), _
                                   dt740_020.R20_SaldoAddComColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 read/write column with no value list.
        ''' </summary>
        Public Property R20_AccCor() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_AccCorColumn), _
                                   dt740_020.R20_AccCorColumn.ColumnName, _
                                   False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of Int64)(Me.Item(dt740_020.R20_AccCorColumn), _
                                   Value, _
                                   dt740_020.R20_AccCorColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same cell as R20_AccCor above, read with a caller-chosen bolNegative.
        ''' </summary>
        Public ReadOnly Property R20_AccCor(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_AccCorColumn), _
                                   dt740_020.R20_AccCorColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Coded column limited to 0, 1 or 2 and checked before writing, as R20_TfrAssente is.
        ''' </summary>
        Public Property R20_CodTra390() As Int16
            Get
                Return MyBase.GetFieldShort(Me.Item(dt740_020.R20_CodTra390Column), _
                                   dt740_020.R20_CodTra390Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Controllo valore immesso  
                If Not "0|1|2".Contains(Value.ToString()) Then
                    ' For 7 the text "7" is absent from "0|1|2", so this message appears and the
                    ' write below is skipped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R20_CodTra390 della tabella 740_020", Value.ToString))
                    Exit Property
                End If

                ' Runs only for 0, 1 or 2. No other property in this class is updated when this
                ' code changes.
                MyBase.SetField(Of Int16)(Me.Item(dt740_020.R20_CodTra390Column), _
                                   Value, _
                                   dt740_020.R20_CodTra390Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int64 read/write column with no check. Its setter does not consult R20_CodTra390.
        ''' </summary>
        Public Property R20_Tra391() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_Tra391Column), _
                                   dt740_020.R20_Tra391Column.ColumnName, _
                                   False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of Int64)(Me.Item(dt740_020.R20_Tra391Column), _
                                   Value, _
                                   dt740_020.R20_Tra391Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload over R20_Tra391Column that forwards bolNegative.
        ''' </summary>
        Public ReadOnly Property R20_Tra391(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_Tra391Column), _
                                   dt740_020.R20_Tra391Column.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 read/write column using the standard pattern.
        ''' </summary>
        Public Property R20_QuoReddEse() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_QuoReddEseColumn), _
                                   dt740_020.R20_QuoReddEseColumn.ColumnName, _
                                   False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of Int64)(Me.Item(dt740_020.R20_QuoReddEseColumn), _
                                   Value, _
                                   dt740_020.R20_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads R20_QuoReddEseColumn with an explicit bolNegative.
        ''' </summary>
        Public ReadOnly Property R20_QuoReddEse(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_QuoReddEseColumn), _
                                   dt740_020.R20_QuoReddEseColumn.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here to R20_DaCU, the R20 columns repeat the R19 block (Ese463, RedLav721,
        ''' Bonus723, GGBonus726 and DaCU) in the same order and with the same types, each with its
        ''' own column object.
        ''' </summary>
        Public Property R20_Ese463() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_Ese463Column), _
                                   dt740_020.R20_Ese463Column.ColumnName, _
                                   False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of Int64)(Me.Item(dt740_020.R20_Ese463Column), _
                                   Value, _
                                   dt740_020.R20_Ese463Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Counterpart of the R19_Ese463 overload, reading R20_Ese463Column.
        ''' </summary>
        Public ReadOnly Property R20_Ese463(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_Ese463Column), _
                                   dt740_020.R20_Ese463Column.ColumnName, _
                                    bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Int64 read/write column with no check, matching R19_RedLav721.
        ''' </summary>
        Public Property R20_RedLav721() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_RedLav721Column), _
                                   dt740_020.R20_RedLav721Column.ColumnName, _
                                   False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of Int64)(Me.Item(dt740_020.R20_RedLav721Column), _
                                   Value, _
                                   dt740_020.R20_RedLav721Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Explicit-flag read of the same R20_RedLav721Column cell.
        ''' </summary>
        Public ReadOnly Property R20_RedLav721(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_RedLav721Column), _
                                   dt740_020.R20_RedLav721Column.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 read/write column, matching R19_Bonus723.
        ''' </summary>
        Public Property R20_Bonus723() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_Bonus723Column), _
                                   dt740_020.R20_Bonus723Column.ColumnName, _
                                   False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of Int64)(Me.Item(dt740_020.R20_Bonus723Column), _
                                   Value, _
                                   dt740_020.R20_Bonus723Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads R20_Bonus723Column with the caller's bolNegative.
        ''' </summary>
        Public ReadOnly Property R20_Bonus723(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_020.R20_Bonus723Column), _
                                   dt740_020.R20_Bonus723Column.ColumnName, _
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unchecked Int16 column, like R19_GGBonus726. It has no bolNegative overload because
        ''' GetFieldShort takes no such flag.
        ''' </summary>
        Public Property R20_GGBonus726() As Int16
            Get
                Return MyBase.GetFieldShort(Me.Item(dt740_020.R20_GGBonus726Column), _
                                   dt740_020.R20_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(Of Int16)(Me.Item(dt740_020.R20_GGBonus726Column), _
                                   Value, _
                                   dt740_020.R20_GGBonus726Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String column with no check. Nothing and empty text go straight to SetField(Of String).
        ''' </summary>
        Public Property R20_DaCU() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_020.R20_DaCUColumn), _
                                   dt740_020.R20_DaCUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me.Item(dt740_020.R20_DaCUColumn), _
                                   Value, _
                                   dt740_020.R20_DaCUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>Codice Pensione</summary>
        Public Property R21_CodPen() As Int16
            Get
                ' R21_CodPen applies the R20_CodPen rule to its own column: the allowed codes are
                ' 0, 1, 2, 3, 4, 7, 8 and 9.
                Return MyBase.GetFieldShort(Me.Item(dt740_020.R21_CodPenColumn), _
                                   dt740_020.R21_CodPenColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Controllo valore immesso  
                If Not "0|1|2|3|4|7|8|9".Contains(Value.ToString()) Then
                    ' Example: 6 gives "6", which is missing from the list, so this box shows and
                    ' the R21 cell keeps its prior value. 9 passes the check.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R21_CodPen della tabella 740_020", Value.ToString))
                    ' Exits silently after the message, without an exception, so callers cannot
                    ' detect the rejection from the return path.
                    Exit Property
                End If

                ' Reached only for an allowed code, writing to R21_CodPenColumn, not to the R20
                ' column with the same rule.
                MyBase.SetField(Of Int16)(Me.Item(dt740_020.R21_CodPenColumn), _
                                   Value, _
                                   dt740_020.R21_CodPenColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

#End Region

End Class
