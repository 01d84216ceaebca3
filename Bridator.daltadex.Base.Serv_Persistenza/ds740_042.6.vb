' Provides typed read and write access to the cells of one row of the 740_042 table, exposing each
' column as a Long or Short property. Every getter indexes the row with a column object taken from
' dt740_042 and passes the raw cell value plus the column name to an inherited GetFieldlong or
' GetFieldShort helper. Every setter passes the new value and the column name to the inherited
' SetField. Most Long columns come in pairs: a read/write property that passes False as the
' negative flag, and a read-only overload that forwards the caller's bolNegative unchanged. Of the
' three Short columns, L14AltriDati and L14BAltriDati accept only 0 or 5 on write, while
' NumIns_L10 stores any Short.
Partial Public Class ds740_042
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_042Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Read-only overload that forwards the caller's bolNegative to GetFieldlong, where the
        ''' parameterless read/write accessors in this class pass False instead.
        ''' </summary>
        Public ReadOnly Property L10TotRedditi(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object is looked up on dt740_042 twice: once to index this row for
                ' the raw cell value, and once for its ColumnName, which the base helper receives
                ' together with that value.
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L10TotRedditiColumn), Me.dt740_042.L10TotRedditiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The getter of this read/write accessor always passes False as the negative flag, so a
        ''' caller that needs the other treatment must use the bolNegative overload that follows.
        ''' </summary>
        Public Property L10TotSpese() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L10TotSpeseColumn), Me.dt740_042.L10TotSpeseColumn.ColumnName, False)
            End Get
            Set
                ' Writes go through the inherited SetField, which receives the value and the
                ' column name, instead of assigning the cell directly, so every column here shares
                ' the same write path.
                MyBase.SetField(Me(Me.dt740_042.L10TotSpeseColumn), value, Me.dt740_042.L10TotSpeseColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload reads the same column as the property above. VB picks the overload by
        ''' whether an argument is supplied, so L10TotSpese reads with False and L10TotSpese(True)
        ''' forwards True.
        ''' </summary>
        Public ReadOnly Property L10TotSpese(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L10TotSpeseColumn), Me.dt740_042.L10TotSpeseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This Short column is read through GetFieldShort, which takes no negative flag, so it has
        ''' no bolNegative overload.
        ''' </summary>
        Public Property NumIns_L10() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_042.NumIns_L10Column), Me.dt740_042.NumIns_L10Column.ColumnName)
            End Get
            Set
                ' Stores any Short as given, because no allowed-value check is applied here,
                ' unlike the L14AltriDati and L14BAltriDati setters.
                MyBase.SetField(Me(Me.dt740_042.NumIns_L10Column), value, Me.dt740_042.NumIns_L10Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' L11Red follows the standard pair, so reading L11Red gives the same call as reading
        ''' L11Red(False).
        ''' </summary>
        Public Property L11Red() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L11RedColumn), Me.dt740_042.L11RedColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L11RedColumn), value, Me.dt740_042.L11RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L11Red(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L11RedColumn), Me.dt740_042.L11RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' L12Redc1_DivSucc, L12Redc1_QuoSoc and L12Redc1 are three separate columns. No code here
        ''' keeps L12Redc1 in step with the other two, because each setter writes only its own
        ''' column.
        ''' </summary>
        Public Property L12Redc1_DivSucc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L12Redc1_DivSuccColumn), Me.dt740_042.L12Redc1_DivSuccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L12Redc1_DivSuccColumn), value, Me.dt740_042.L12Redc1_DivSuccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L12Redc1_DivSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L12Redc1_DivSuccColumn), Me.dt740_042.L12Redc1_DivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L12Redc1_QuoSoc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L12Redc1_QuoSocColumn), Me.dt740_042.L12Redc1_QuoSocColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L12Redc1_QuoSocColumn), value, Me.dt740_042.L12Redc1_QuoSocColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L12Redc1_QuoSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L12Redc1_QuoSocColumn), Me.dt740_042.L12Redc1_QuoSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L12Redc1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L12Redc1Column), Me.dt740_042.L12Redc1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L12Redc1Column), value, Me.dt740_042.L12Redc1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L12Redc1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L12Redc1Column), Me.dt740_042.L12Redc1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' L12Redc2 and L12Redc3 are independent columns with the same accessor pair, and nothing
        ''' in this class derives one from another.
        ''' </summary>
        Public Property L12Redc2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L12Redc2Column), Me.dt740_042.L12Redc2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L12Redc2Column), value, Me.dt740_042.L12Redc2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L12Redc2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L12Redc2Column), Me.dt740_042.L12Redc2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L12Redc3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L12Redc3Column), Me.dt740_042.L12Redc3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L12Redc3Column), value, Me.dt740_042.L12Redc3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L12Redc3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L12Redc3Column), Me.dt740_042.L12Redc3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' L13Punto4CU_L and L13Punto4CU_L1 map to two distinct columns despite their similar
        ''' names, so writing one leaves the other unchanged.
        ''' </summary>
        Public Property L13Punto4CU_L() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L13Punto4CU_LColumn), Me.dt740_042.L13Punto4CU_LColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L13Punto4CU_LColumn), value, Me.dt740_042.L13Punto4CU_LColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L13Punto4CU_L(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L13Punto4CU_LColumn), Me.dt740_042.L13Punto4CU_LColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L13Punto4CU_L1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L13Punto4CU_L1Column), Me.dt740_042.L13Punto4CU_L1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L13Punto4CU_L1Column), value, Me.dt740_042.L13Punto4CU_L1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L13Punto4CU_L1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L13Punto4CU_L1Column), Me.dt740_042.L13Punto4CU_L1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' L13Red and L13RedBis are also separate columns, each read with the fixed False flag here
        ''' and with the caller's flag in its overload.
        ''' </summary>
        Public Property L13Red() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L13RedColumn), Me.dt740_042.L13RedColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L13RedColumn), value, Me.dt740_042.L13RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L13Red(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L13RedColumn), Me.dt740_042.L13RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L13RedBis() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L13RedBisColumn), Me.dt740_042.L13RedBisColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L13RedBisColumn), value, Me.dt740_042.L13RedBisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L13RedBis(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L13RedBisColumn), Me.dt740_042.L13RedBisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L14Punto4CU_V1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L14Punto4CU_V1Column), Me.dt740_042.L14Punto4CU_V1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L14Punto4CU_V1Column), value, Me.dt740_042.L14Punto4CU_V1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L14Punto4CU_V1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L14Punto4CU_V1Column), Me.dt740_042.L14Punto4CU_V1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The getter reads through GetFieldShort with no check, so any value already in the column
        ''' is returned as it is. The 0/5 rule applies only when writing through this property.
        ''' </summary>
        Public Property L14AltriDati() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_042.L14AltriDatiColumn), Me.dt740_042.L14AltriDatiColumn.ColumnName)
            End Get
            Set
                ' The check is a substring test on "0|5", not a list lookup. A value of 5 gives
                ' "5", which is found, so it is stored; 3 gives "3", which is not found. 50 gives
                ' "50" and -5 gives "-5", and neither is a substring, so both are rejected. A
                ' Short's text never contains "|", so only 0 and 5 pass.
                If Not ("0|5".Contains(value.ToString)) Then
                    ' A rejected value makes the user see a modal message box naming the value and
                    ' the column; the text says the value is not allowed in the combo tied to
                    ' L14AltriDati. No exception is raised to the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L14AltriDati della tabella 740_042", value.ToString))
                    ' Leaves the setter before SetField runs, so the row keeps its previous
                    ' L14AltriDati value and the caller gets no signal beyond the message box.
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt740_042.L14AltriDatiColumn), value, Me.dt740_042.L14AltriDatiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' L14Red, L14Bis and L14Spe are plain Long columns with no allowed-value check; the 0/5
        ''' rule belongs only to the AltriDati columns.
        ''' </summary>
        Public Property L14Red() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L14RedColumn), Me.dt740_042.L14RedColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L14RedColumn), value, Me.dt740_042.L14RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L14Red(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L14RedColumn), Me.dt740_042.L14RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L14Bis() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L14BisColumn), Me.dt740_042.L14BisColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L14BisColumn), value, Me.dt740_042.L14BisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L14Bis(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L14BisColumn), Me.dt740_042.L14BisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L14Spe() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L14SpeColumn), Me.dt740_042.L14SpeColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L14SpeColumn), value, Me.dt740_042.L14SpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L14Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L14SpeColumn), Me.dt740_042.L14SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The L14B properties (Punto4CU_V1, AltriDati, Red, Bis, Spe) mirror the L14 group column
        ''' for column, each bound to its own dt740_042 column, so changing a value in one group
        ''' does not touch the other.
        ''' </summary>
        Public Property L14BPunto4CU_V1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L14BPunto4CU_V1Column), Me.dt740_042.L14BPunto4CU_V1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L14BPunto4CU_V1Column), value, Me.dt740_042.L14BPunto4CU_V1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L14BPunto4CU_V1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L14BPunto4CU_V1Column), Me.dt740_042.L14BPunto4CU_V1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L14BAltriDati() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_042.L14BAltriDatiColumn), Me.dt740_042.L14BAltriDatiColumn.ColumnName)
            End Get
            Set
                ' This is the same 0/5 substring test used for L14AltriDati. For example, 0 gives
                ' "0", which is found, so SetField runs; 7 gives "7", which is not found, so the
                ' message is shown instead.
                If Not ("0|5".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L14BAltriDati della tabella 740_042", value.ToString))
                    ' Returns without writing, leaving L14BAltriDati unchanged.
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt740_042.L14BAltriDatiColumn), value, Me.dt740_042.L14BAltriDatiColumn.ColumnName)
            End Set
        End Property
        
        Public Property L14BRed() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L14BRedColumn), Me.dt740_042.L14BRedColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L14BRedColumn), value, Me.dt740_042.L14BRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L14BRed(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L14BRedColumn), Me.dt740_042.L14BRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L14BBis() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L14BBisColumn), Me.dt740_042.L14BBisColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L14BBisColumn), value, Me.dt740_042.L14BBisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L14BBis(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L14BBisColumn), Me.dt740_042.L14BBisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L14BSpe() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L14BSpeColumn), Me.dt740_042.L14BSpeColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L14BSpeColumn), value, Me.dt740_042.L14BSpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L14BSpe(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L14BSpeColumn), Me.dt740_042.L14BSpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This read/write accessor passes the fixed False flag to GetFieldlong and writes through
        ''' SetField, the same as the other Long columns.
        ''' </summary>
        Public Property L15Punto4CU_M() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_042.L15Punto4CU_MColumn), Me.dt740_042.L15Punto4CU_MColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_042.L15Punto4CU_MColumn), value, Me.dt740_042.L15Punto4CU_MColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
