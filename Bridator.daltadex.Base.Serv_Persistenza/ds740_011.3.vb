' Exposes the columns of one table row as typed properties, each reading and writing its cell
' through helpers inherited from DataRowBase, with the column object and its name taken from
' dt740_011. Getters pick the helper by type: GetFieldShort for Int16, GetFieldString for String,
' GetFieldlong for Int64 and GetFieldDec for Decimal, while every setter goes through SetField.
' Several Int16 setters accept only a fixed set of single-digit codes; for any other value they
' show a message box and leave the cell untouched. Int64 and Decimal columns also get a read-only
' overload taking bolNegative, which passes the flag to the same getter helper.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_011
    Inherits DataSetBase

#Region " _740_011Row Class "
    Partial Public Class _740_011Row
        Inherits DataRowBase

#Region "Column Properties"

        ''' <summary>
        ''' Code column limited to 0 or 1 by its setter. Reading goes through GetFieldShort, so what
        ''' comes back for an empty cell is decided by that base helper, not here.
        ''' </summary>
        Public Property P8CalcTotInt() As Int16
            Get
                Return GetFieldShort(MyBase.Item(dt740_011.P8CalcTotIntColumn), dt740_011.P8CalcTotIntColumn.ColumnName)
            End Get

            Set(ByVal Value As Int16)
                ' The allowed list is searched as a substring of the value's text. No two digits
                ' sit next to each other in the list, so only single-digit listed codes can match:
                ' 1 gives "1", which is found; 10 gives "10", which is not found; -1 gives "-1",
                ' which is not found either.
                If Not ("0|1".Contains(Value.ToString)) Then
                    ' When a value is rejected, the user sees a modal message box and the setter
                    ' returns without calling SetField. The cell keeps its previous content, and
                    ' the caller gets no exception and no return signal to detect the refusal.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P8CalcTotInt della tabella 740_011", Value.ToString))
                Else
                    ' Only reached for a listed code. The column name travels with the value so
                    ' SetField can work on the named column of this row.
                    SetField(MyBase.Item(dt740_011.P8CalcTotIntColumn), Value, dt740_011.P8CalcTotIntColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Free-text column with no validation. Whatever string the caller supplies is handed to
        ''' SetField as it is.
        ''' </summary>
        Public Property P8NoAbPrinc() As String
            Get
                Return GetFieldString(MyBase.Item(dt740_011.P8NoAbPrincColumn), dt740_011.P8NoAbPrincColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(MyBase.Item(dt740_011.P8NoAbPrincColumn), Value, dt740_011.P8NoAbPrincColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int64 amount read with GetFieldlong and written without any range check. The overload
        ''' that follows adds the bolNegative flag for reading.
        ''' </summary>
        Public Property P8CostoAcqImmo() As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_011.P8CostoAcqImmoColumn), dt740_011.P8CostoAcqImmoColumn.ColumnName)
            End Get

            Set(ByVal Value As Int64)
                SetField(MyBase.Item(dt740_011.P8CostoAcqImmoColumn), Value, dt740_011.P8CostoAcqImmoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of the same column. Its only difference is the bolNegative argument
        ''' forwarded to GetFieldlong, whose handling of the flag lives in the base class. There is
        ''' no matching setter, so writes always use the parameterless property.
        ''' </summary>
        Public ReadOnly Property P8CostoAcqImmo(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_011.P8CostoAcqImmoColumn), dt740_011.P8CostoAcqImmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Int64 pattern as P8CostoAcqImmo: an unvalidated setter plus a bolNegative read
        ''' overload on the same column.
        ''' </summary>
        Public Property P8CapitaleMutuo() As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_011.P8CapitaleMutuoColumn), dt740_011.P8CapitaleMutuoColumn.ColumnName)
            End Get

            Set(ByVal Value As Int64)
                SetField(MyBase.Item(dt740_011.P8CapitaleMutuoColumn), Value, dt740_011.P8CapitaleMutuoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P8CapitaleMutuo(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_011.P8CapitaleMutuoColumn), dt740_011.P8CapitaleMutuoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column that accepts 0 to 3. Anything else, such as 4, takes the message-box branch
        ''' and is not stored.
        ''' </summary>
        Public Property P8MutuoContr() As Int16
            Get
                Return GetFieldShort(MyBase.Item(dt740_011.P8MutuoContrColumn), dt740_011.P8MutuoContrColumn.ColumnName)
            End Get

            Set(ByVal Value As Int16)
                ' Substring test on "0|1|2|3". A value of 3 matches, while 12 fails because "12"
                ' never appears in the list.
                If Not ("0|1|2|3".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P8MutuoContr della tabella 740_011", Value.ToString))
                Else
                    SetField(MyBase.Item(dt740_011.P8MutuoContrColumn), Value, dt740_011.P8MutuoContrColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' P8Dic and P8Spe follow the Int64 pattern with no range checks, so negative or very large
        ''' values reach SetField unchanged.
        ''' </summary>
        Public Property P8Dic() As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_011.P8DicColumn), dt740_011.P8DicColumn.ColumnName)
            End Get

            Set(ByVal Value As Int64)
                SetField(MyBase.Item(dt740_011.P8DicColumn), Value, dt740_011.P8DicColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P8Dic(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_011.P8DicColumn), dt740_011.P8DicColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P8Spe() As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_011.P8SpeColumn), dt740_011.P8SpeColumn.ColumnName)
            End Get

            Set(ByVal Value As Int64)
                SetField(MyBase.Item(dt740_011.P8SpeColumn), Value, dt740_011.P8SpeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P8Spe(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_011.P8SpeColumn), dt740_011.P8SpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here the amount columns use Decimal and GetFieldDec instead of Int64 and
        ''' GetFieldlong, so fractional amounts survive a round trip. Their bolNegative overloads
        ''' forward the flag to GetFieldDec in the same way.
        ''' </summary>
        Public Property P9P10_CapMuto() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_011.P9P10_CapMutoColumn), dt740_011.P9P10_CapMutoColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt740_011.P9P10_CapMutoColumn), Value, dt740_011.P9P10_CapMutoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P9P10_CapMuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_011.P9P10_CapMutoColumn), dt740_011.P9P10_CapMutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P9P10_SpAnniPrec() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_011.P9P10_SpAnniPrecColumn), dt740_011.P9P10_SpAnniPrecColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt740_011.P9P10_SpAnniPrecColumn), Value, dt740_011.P9P10_SpAnniPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P9P10_SpAnniPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_011.P9P10_SpAnniPrecColumn), dt740_011.P9P10_SpAnniPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P9P10_SpRistr() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_011.P9P10_SpRistrColumn), dt740_011.P9P10_SpRistrColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt740_011.P9P10_SpRistrColumn), Value, dt740_011.P9P10_SpRistrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P9P10_SpRistr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_011.P9P10_SpRistrColumn), dt740_011.P9P10_SpRistrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P10Residua and P10CapNewMutuo repeat the Decimal pattern. Nothing in this class ties
        ''' them to each other or to P9P10_CapMuto, so any consistency among these amounts has to be
        ''' kept by the callers.
        ''' </summary>
        Public Property P10Residua() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_011.P10ResiduaColumn), dt740_011.P10ResiduaColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt740_011.P10ResiduaColumn), Value, dt740_011.P10ResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P10Residua(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_011.P10ResiduaColumn), dt740_011.P10ResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P10CapNewMutuo() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_011.P10CapNewMutuoColumn), dt740_011.P10CapNewMutuoColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt740_011.P10CapNewMutuoColumn), Value, dt740_011.P10CapNewMutuoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P10CapNewMutuo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_011.P10CapNewMutuoColumn), dt740_011.P10CapNewMutuoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Kept as a plain String. This property does no length or format check on the code.
        ''' </summary>
        Public Property P12_CodFisFiglio() As String
            Get
                Return GetFieldString(MyBase.Item(dt740_011.P12_CodFisFiglioColumn), dt740_011.P12_CodFisFiglioColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(MyBase.Item(dt740_011.P12_CodFisFiglioColumn), Value, dt740_011.P12_CodFisFiglioColumn.ColumnName)
            End Set
        End Property

        Public Property P16CodFisPrat() As String
            Get
                Return GetFieldString(MyBase.Item(dt740_011.P16CodFisPratColumn), dt740_011.P16CodFisPratColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(MyBase.Item(dt740_011.P16CodFisPratColumn), Value, dt740_011.P16CodFisPratColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Kept as text rather than as a date type. No parsing happens here, so the string's format
        ''' is whatever the caller writes, and readers must interpret it themselves.
        ''' </summary>
        Public Property P16DatNas() As String
            Get
                Return GetFieldString(MyBase.Item(dt740_011.P16DatNasColumn), dt740_011.P16DatNasColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(MyBase.Item(dt740_011.P16DatNasColumn), Value, dt740_011.P16DatNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Accepts 0 through 5. Because the check is textual, both 6 and 10 fail: neither "6" nor
        ''' "10" occurs in "0|1|2|3|4|5".
        ''' </summary>
        Public Property P18NumFiglio() As Int16
            Get
                Return GetFieldShort(MyBase.Item(dt740_011.P18NumFiglioColumn), dt740_011.P18NumFiglioColumn.ColumnName)
            End Get

            Set(ByVal Value As Int16)
                If Not ("0|1|2|3|4|5".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P18NumFiglio della tabella 740_011", Value.ToString))
                Else
                    SetField(MyBase.Item(dt740_011.P18NumFiglioColumn), Value, dt740_011.P18NumFiglioColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' String column written without checks, like the other text columns that follow.
        ''' </summary>
        Public Property P_Bar50() As String
            Get
                Return GetFieldString(MyBase.Item(dt740_011.P_Bar50Column), dt740_011.P_Bar50Column.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(MyBase.Item(dt740_011.P_Bar50Column), Value, dt740_011.P_Bar50Column.ColumnName)
            End Set
        End Property

        Public Property P81Bar() As String
            Get
                Return GetFieldString(MyBase.Item(dt740_011.P81BarColumn), dt740_011.P81BarColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(MyBase.Item(dt740_011.P81BarColumn), Value, dt740_011.P81BarColumn.ColumnName)
            End Set
        End Property

        Public Property VersCostiFonda() As String
            Get
                Return GetFieldString(MyBase.Item(dt740_011.VersCostiFondaColumn), dt740_011.VersCostiFondaColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(MyBase.Item(dt740_011.VersCostiFondaColumn), Value, dt740_011.VersCostiFondaColumn.ColumnName)
            End Set
        End Property

        Public Property P33_CodFisFiglio() As String
            Get
                Return GetFieldString(MyBase.Item(dt740_011.P33_CodFisFiglioColumn), dt740_011.P33_CodFisFiglioColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(MyBase.Item(dt740_011.P33_CodFisFiglioColumn), Value, dt740_011.P33_CodFisFiglioColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Another date held as text, with the same lack of parsing as P16DatNas.
        ''' </summary>
        Public Property P33_DatNasFiglio() As String
            Get
                Return GetFieldString(MyBase.Item(dt740_011.P33_DatNasFiglioColumn), dt740_011.P33_DatNasFiglioColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(MyBase.Item(dt740_011.P33_DatNasFiglioColumn), Value, dt740_011.P33_DatNasFiglioColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same text-only handling as the other date-like columns. A malformed value is stored
        ''' without complaint.
        ''' </summary>
        Public Property P14_DataLeasing() As String
            Get
                Return GetFieldString(MyBase.Item(dt740_011.P14_DataLeasingColumn), dt740_011.P14_DataLeasingColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(MyBase.Item(dt740_011.P14_DataLeasingColumn), Value, dt740_011.P14_DataLeasingColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The allowed set skips 1 to 4. Codes 0 and 5 through 9 pass, so 3 is refused with the
        ''' message box even though it is a single digit.
        ''' </summary>
        Public Property P14_NumAnno() As Int16
            Get
                Return GetFieldShort(MyBase.Item(dt740_011.P14_NumAnnoColumn), dt740_011.P14_NumAnnoColumn.ColumnName)
            End Get

            Set(ByVal Value As Int16)
                If Not ("0|5|6|7|8|9".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P14_NumAnno della tabella 740_011", Value.ToString))
                Else
                    SetField(MyBase.Item(dt740_011.P14_NumAnnoColumn), Value, dt740_011.P14_NumAnnoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal amount with no validation on write. Reads can go through the bolNegative
        ''' overload that follows.
        ''' </summary>
        Public Property P14_Prezzo() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_011.P14_PrezzoColumn), dt740_011.P14_PrezzoColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt740_011.P14_PrezzoColumn), Value, dt740_011.P14_PrezzoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P14_Prezzo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_011.P14_PrezzoColumn), dt740_011.P14_PrezzoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P22_CodFis() As String
            Get
                Return GetFieldString(MyBase.Item(dt740_011.P22_CodFisColumn), dt740_011.P22_CodFisColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(MyBase.Item(dt740_011.P22_CodFisColumn), Value, dt740_011.P22_CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Code column limited to 0 or 1, validated in the same way as P8CalcTotInt.
        ''' </summary>
        Public Property P23_CalcLav() As Int16
            Get
                Return GetFieldShort(MyBase.Item(dt740_011.P23_CalcLavColumn), dt740_011.P23_CalcLavColumn.ColumnName)
            End Get

            Set(ByVal Value As Int16)
                ' A rejected value such as 2 leaves any earlier 0 or 1 in place, so the row can
                ' still hold a stale code after a failed assignment.
                If Not ("0|1".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P23_CalcLav della tabella 740_011", Value.ToString))
                Else
                    SetField(MyBase.Item(dt740_011.P23_CalcLavColumn), Value, dt740_011.P23_CalcLavColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal amount. Its read overload, the last member of the row class, passes bolNegative
        ''' to GetFieldDec like the others.
        ''' </summary>
        Public Property P23_TotContrVers() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_011.P23_TotContrVersColumn), dt740_011.P23_TotContrVersColumn.ColumnName)
            End Get

            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt740_011.P23_TotContrVersColumn), Value, dt740_011.P23_TotContrVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P23_TotContrVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_011.P23_TotContrVersColumn), dt740_011.P23_TotContrVersColumn.ColumnName, bolNegative)
            End Get
        End Property


#End Region

    End Class
#End Region

End Class
