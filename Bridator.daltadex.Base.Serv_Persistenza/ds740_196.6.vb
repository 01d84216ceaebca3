' Exposes the columns of one row of the 740_196 table as typed properties, so callers read and
' write row values without casting. Each property looks up the base row's Item with the column
' object from dt740_196 and passes it, along with that column's name, to an inherited helper:
' GetFieldDec, GetFieldlong, GetFieldShort or GetFieldString to read, and SetField to write.
' Decimal and Long fields also get a read-only overload taking bolNegative. That overload forwards
' the flag to the helper where the plain getter passes False, so both forms read the same stored
' value. Only the Provenienza setter filters values; every other setter hands its value straight
' to SetField. With Option Strict Off, implicit narrowing conversions between caller values and
' these property types compile and are checked only at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_196
    Inherits DataSetBase

#Region " _740_196Row "
    Partial Public Class _740_196Row
        Inherits DataRowBase

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' The getter, the setter and the P15Imp1(bolNegative) overload below all name the same
        ''' column twice, once as the column object and once by its ColumnName. When renaming or
        ''' copying this pattern, change all six references together, or the helper will get a value
        ''' from one column and a name from another.
        ''' </summary>
        Public Property P15Imp1() As Decimal
            Get
                ' The parameterless read passes False as the third argument to GetFieldDec. Code
                ' that needs the other behaviour must call the Boolean overload explicitly.
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.P15Imp1Column), Me.dt740_196.P15Imp1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_196.P15Imp1Column), Value, Me.dt740_196.P15Imp1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB overload resolution picks this read-only version when a Boolean argument is supplied,
        ''' as in row.P15Imp1(True), and the parameterless property otherwise. Because this overload
        ''' has no setter, writes always go through P15Imp1().
        ''' </summary>
        Public ReadOnly Property P15Imp1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.P15Imp1Column), Me.dt740_196.P15Imp1Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Held as Decimal and read through GetFieldDec like the amount fields. The property
        ''' applies no range check, so any limit on the percentage has to be enforced by whoever
        ''' assigns it.
        ''' </summary>
        Public Property P15Perc1() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.P15Perc1Column), Me.dt740_196.P15Perc1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_196.P15Perc1Column), Value, Me.dt740_196.P15Perc1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P15Perc1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.P15Perc1Column), Me.dt740_196.P15Perc1Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Same pattern as P15Imp1 but on its own column. Writing P15Imp1 never changes this value,
        ''' and the reverse holds too.
        ''' </summary>
        Public Property P15Imp2() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.P15Imp2Column), Me.dt740_196.P15Imp2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_196.P15Imp2Column), Value, Me.dt740_196.P15Imp2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P15Imp2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.P15Imp2Column), Me.dt740_196.P15Imp2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Companion percentage to P15Imp2. Like P15Perc1, it is stored independently, and nothing
        ''' here keeps the two percentages consistent with their amounts.
        ''' </summary>
        Public Property P15Perc2() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.P15Perc2Column), Me.dt740_196.P15Perc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_196.P15Perc2Column), Value, Me.dt740_196.P15Perc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P15Perc2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.P15Perc2Column), Me.dt740_196.P15Perc2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Decimal field with the usual pair of getters. The bolNegative overload gives the only
        ''' way to pass True to GetFieldDec for this column.
        ''' </summary>
        Public Property OnereDic2041() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.OnereDic2041Column), Me.dt740_196.OnereDic2041Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_196.OnereDic2041Column), Value, Me.dt740_196.OnereDic2041Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property OnereDic2041(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.OnereDic2041Column), Me.dt740_196.OnereDic2041Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Unlike its Decimal neighbours, this field is Long and is read through GetFieldlong. With
        ''' Option Strict Off, assigning a Decimal compiles and is rounded to the nearest even
        ''' integer on a tie: 2.5 is stored as 2, and 3.5 is stored as 4.
        ''' </summary>
        Public Property OnereSpe2041() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_196.OnereSpe2041Column), Me.dt740_196.OnereSpe2041Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_196.OnereSpe2041Column), Value, Me.dt740_196.OnereSpe2041Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long version of the bolNegative overload. It forwards the flag to GetFieldlong instead
        ''' of GetFieldDec, so a change to the helper's flag handling must be mirrored in both
        ''' helpers to keep Decimal and Long fields consistent.
        ''' </summary>
        Public ReadOnly Property OnereSpe2041(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_196.OnereSpe2041Column), Me.dt740_196.OnereSpe2041Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Standard Decimal accessor pair. Its getter and overload differ only in the third
        ''' argument to GetFieldDec.
        ''' </summary>
        Public Property Oneri2041RK() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.Oneri2041RKColumn), Me.dt740_196.Oneri2041RKColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_196.Oneri2041RKColumn), Value, Me.dt740_196.Oneri2041RKColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Oneri2041RK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.Oneri2041RKColumn), Me.dt740_196.Oneri2041RKColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Campo statico "
        ''' <summary>
        ''' Short field read through GetFieldShort, which takes no flag, so no bolNegative overload
        ''' exists for it.
        ''' </summary>
        Public Property Provenienza() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_196.ProvenienzaColumn), Me.dt740_196.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Contains runs a substring test on "0|1|2", and the pipes separate single digits,
                ' so only 0, 1 and 2 pass. For example, 3 gives "3" and 12 gives "12", neither of
                ' which appears in the string, so both fail. A negative value such as -1 fails as
                ' well, because "-1" does not appear either.
                If Not "0|1|2".Contains(Value.ToString()) Then
                    ' MsgBox shows a modal message and the setter then returns without writing.
                    ' The column keeps its previous value, no exception is raised, and the caller
                    ' carries on unaware that the assignment was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 740_196", Value.ToString()))
                Else
                    ' Reached only for 0, 1 or 2. To add an allowed value, extend the literal
                    ' string, keeping the pipe separators so that multi-digit values cannot match
                    ' across entries.
                    MyBase.SetField(MyBase.Item(Me.dt740_196.ProvenienzaColumn), Value, Me.dt740_196.ProvenienzaColumn.ColumnName)
                End If
            End Set
        End Property
#End Region

#Region " Campo di tipo stringa con lunghezza prestabilita "
        ''' <summary>
        ''' String field: the property neither trims nor pads the value, so anything passed in,
        ''' including Nothing or an empty string, goes to SetField as given.
        ''' </summary>
        Public Property ProCodFis() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_196.ProCodFisColumn), Me.dt740_196.ProCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_196.ProCodFisColumn), Value, Me.dt740_196.ProCodFisColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Short like Provenienza, but with no validation. Any Short value, including negatives, is
        ''' written.
        ''' </summary>
        Public Property ProStato() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_196.ProStatoColumn), Me.dt740_196.ProStatoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_196.ProStatoColumn), Value, Me.dt740_196.ProStatoColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Decimal accessor pair for its own column. It is read and written independently of
        ''' Oneri2041RK.
        ''' </summary>
        Public Property Oneri20RK() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.Oneri20RKColumn), Me.dt740_196.Oneri20RKColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_196.Oneri20RKColumn), Value, Me.dt740_196.Oneri20RKColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Oneri20RK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.Oneri20RKColumn), Me.dt740_196.Oneri20RKColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Standard Decimal accessor pair. Changing it affects no other property in this row.
        ''' </summary>
        Public Property Oneri42DaSC() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.Oneri42DaSCColumn), Me.dt740_196.Oneri42DaSCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_196.Oneri42DaSCColumn), Value, Me.dt740_196.Oneri42DaSCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Oneri42DaSC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.Oneri42DaSCColumn), Me.dt740_196.Oneri42DaSCColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Short count with no range check: zero or negative values are accepted and stored. There
        ''' is no bolNegative overload because GetFieldShort takes no flag.
        ''' </summary>
        Public Property NumFam() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_196.NumFamColumn), Me.dt740_196.NumFamColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_196.NumFamColumn), Value, Me.dt740_196.NumFamColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Decimal value with the usual pair of getters. This property neither computes nor
        ''' refreshes it; it returns whatever was last stored in the column.
        ''' </summary>
        Public Property SpeMaxTeo() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.SpeMaxTeoColumn), Me.dt740_196.SpeMaxTeoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_196.SpeMaxTeoColumn), Value, Me.dt740_196.SpeMaxTeoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeMaxTeo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.SpeMaxTeoColumn), Me.dt740_196.SpeMaxTeoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Stored in a separate column from SpeMaxTeo. Setting one never updates the other, so
        ''' callers that treat them as linked must write both.
        ''' </summary>
        Public Property CalcSpeMaxTeo() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_196.CalcSpeMaxTeoColumn), Me.dt740_196.CalcSpeMaxTeoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_196.CalcSpeMaxTeoColumn), Value, Me.dt740_196.CalcSpeMaxTeoColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Decimal accessor pair. The related P12SpesaCFFiglio and P12Perc live in their own
        ''' columns and are not cross-checked here.
        ''' </summary>
        Public Property P12SpesaFiglio() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.P12SpesaFiglioColumn), Me.dt740_196.P12SpesaFiglioColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_196.P12SpesaFiglioColumn), Value, Me.dt740_196.P12SpesaFiglioColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P12SpesaFiglio(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.P12SpesaFiglioColumn), Me.dt740_196.P12SpesaFiglioColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Percentage held as Decimal. As with the P15 percentages, no bounds are applied before
        ''' SetField.
        ''' </summary>
        Public Property P12Perc() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.P12PercColumn), Me.dt740_196.P12PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_196.P12PercColumn), Value, Me.dt740_196.P12PercColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P12Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.P12PercColumn), Me.dt740_196.P12PercColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Campo di tipo stringa con lunghezza prestabilita "
        ''' <summary>
        ''' String field written as given. No format or length check happens in this property.
        ''' </summary>
        Public Property P12SpesaCFFiglio() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_196.P12SpesaCFFiglioColumn), Me.dt740_196.P12SpesaCFFiglioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_196.P12SpesaCFFiglioColumn), Value, Me.dt740_196.P12SpesaCFFiglioColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Long field read through GetFieldlong, like OnereSpe2041. Decimal inputs are implicitly
        ''' rounded on assignment because Option Strict is Off.
        ''' </summary>
        Public Property P16TotSpesa() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_196.P16TotSpesaColumn), Me.dt740_196.P16TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_196.P16TotSpesaColumn), Value, Me.dt740_196.P16TotSpesaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards bolNegative to GetFieldlong. The parameterless P16TotSpesa always passes False.
        ''' </summary>
        Public ReadOnly Property P16TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_196.P16TotSpesaColumn), Me.dt740_196.P16TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Decimal percentage paired with the Long total above. This property applies no rule
        ''' relating the two.
        ''' </summary>
        Public Property P16Perc() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.P16PercColumn), Me.dt740_196.P16PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_196.P16PercColumn), Value, Me.dt740_196.P16PercColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P16Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.P16PercColumn), Me.dt740_196.P16PercColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Campo di tipo stringa con lunghezza prestabilita "
        ''' <summary>
        ''' String field passed straight to SetField, with no trimming or format check at this
        ''' level.
        ''' </summary>
        Public Property P16CodFiscale() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_196.P16CodFiscaleColumn), Me.dt740_196.P16CodFiscaleColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_196.P16CodFiscaleColumn), Value, Me.dt740_196.P16CodFiscaleColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " Campo di tipo stringa con lunghezza prestabilita "
        ''' <summary>
        ''' Kept as a String rather than a date type, so no parsing or validation happens here.
        ''' Callers must supply and interpret the text in whatever format the column expects.
        ''' </summary>
        Public Property P16DatNas() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_196.P16DatNasColumn), Me.dt740_196.P16DatNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_196.P16DatNasColumn), Value, Me.dt740_196.P16DatNasColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Another Long field on GetFieldlong. Fractional values assigned to it are rounded
        ''' implicitly, for example 10.5 becomes 10 and 11.5 becomes 12.
        ''' </summary>
        Public Property SpeAccoIrpef() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_196.SpeAccoIrpefColumn), Me.dt740_196.SpeAccoIrpefColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_196.SpeAccoIrpefColumn), Value, Me.dt740_196.SpeAccoIrpefColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeAccoIrpef(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_196.SpeAccoIrpefColumn), Me.dt740_196.SpeAccoIrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Decimal accessor pair following the same pattern as the fields above.
        ''' </summary>
        Public Property Oneri71RO() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.Oneri71ROColumn), Me.dt740_196.Oneri71ROColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_196.Oneri71ROColumn), Value, Me.dt740_196.Oneri71ROColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Oneri71RO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.Oneri71ROColumn), Me.dt740_196.Oneri71ROColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " Campo di tipo FISSO NUMERICO, senza cifre decimali "
        ''' <summary>
        ''' Last field of the row and structurally identical to Oneri71RO. To add a column, copy
        ''' this block and replace every column reference in the getter, setter and overload.
        ''' </summary>
        Public Property Oneri76RO() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.Oneri76ROColumn), Me.dt740_196.Oneri76ROColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_196.Oneri76ROColumn), Value, Me.dt740_196.Oneri76ROColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Oneri76RO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_196.Oneri76ROColumn), Me.dt740_196.Oneri76ROColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

    End Class
#End Region

End Class
