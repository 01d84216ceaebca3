' Declares a typed table and a typed row class for the dsTmpTraPF dataset, with the row wrapping
' each column in a strongly typed property. Each getter converts the stored object to its CLR type
' and falls back to a default ("", False, 0 or a zero-tick DateTime) when the cell holds DBNull.
' Each setter does the reverse, writing DBNull for those same defaults and cutting strings to a
' fixed width before storing. A row must be built through its DataRowBuilder constructor first,
' because that caches the owning typed table that every property reads its column objects from.
' The table adds a fixed integer and two readers for per-column ExtendedProperties.
Option Strict Off
Option Explicit On

Imports System

Partial Public Class dsTmpTraPF
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X803RGDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Returns a fixed constant. It is not computed from the table's columns or rows, so it
        ''' stays the same for every instance whatever data is loaded.
        ''' </summary>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 2107
            End Get
        End Property

        ''' <summary>
        ''' Works on any DataColumn passed in, not only columns of this table, and does not check
        ''' ownership. A Nothing column raises NullReferenceException when ExtendedProperties is
        ''' read.
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                ' ExtendedProperties is a PropertyCollection, which returns Nothing for a missing
                ' key. CType(Nothing, String) then yields Nothing rather than throwing.
                Return CType(dc.ExtendedProperties.Item("ExtDescrizioneOrg"),String)
            End Get
        End Property

        ''' <summary>
        ''' Same lookup pattern as ExtDescrizioneOrg, but the stored value must convert to Integer.
        ''' </summary>
        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                ' With Option Strict Off, CType converts boxed numbers and numeric strings. A
                ' missing key gives Nothing, which converts to 0, while a non-numeric string
                ' throws InvalidCastException to the caller.
                Return CType(dc.ExtendedProperties.Item("ExtTipoValidita"),Integer)
            End Get
        End Property

    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X803RGRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Called by the DataTable row-creation machinery with its builder. The table is cast once
        ''' here so that each property below can reach its typed column objects without casting
        ''' again.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' If the row's table is not an X803RGDataTable, this CType throws InvalidCastException
            ' and the row cannot be constructed.
            Me.dtX803RG = CType(Me.Table,X803RGDataTable)
        End Sub

        Public Property X803_DB7402023TCO() As String
            Get
                ' Reading a DBNull cell makes CType throw InvalidCastException, which is turned
                ' into "". Other ADO.NET errors, such as reading a deleted row, are not caught and
                ' reach the caller.
                Try
                   Return CType(Me(Me.dtX803RG.X803_DB7402023TCOColumn),String)
                Catch e As InvalidCastException
                   Return ""
                End Try
            End Get
            Set
                ' The VB string = operator treats Nothing as equal to "", so both Nothing and ""
                ' store DBNull rather than an empty string.
                If (value = "")Then
                   Me(Me.dtX803RG.X803_DB7402023TCOColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_DB7402023TCOColumn) = Left(value, 0)
                End If
            End Set
        End Property

         ''' <summary>
         ''' Follows the same round trip as the other string columns: "" is stored as DBNull, and
         ''' DBNull reads back as "".
         ''' </summary>
         Public Property X803_FLAG() As String
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_FLAGColumn),String)
                Catch e As InvalidCastException
                   Return ""
                End Try
            End Get
            Set
                If (value = "")Then
                   Me(Me.dtX803RG.X803_FLAGColumn) = System.Convert.DBNull
                Else
                   ' Left keeps at most one character; for example, "SX" is stored as "S". Left
                   ' returns shorter strings whole.
                   Me(Me.dtX803RG.X803_FLAGColumn) = Left(value, 1)
                End If
            End Set
        End Property

         ''' <summary>
         ''' Because "" maps to DBNull on write, a caller cannot tell an explicitly empty key from
         ''' an unset one.
         ''' </summary>
         Public Property X803_Chiave() As String
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_ChiaveColumn),String)
                Catch e As InvalidCastException
                   Return ""
                End Try
            End Get
            Set
                If (value = "")Then
                   Me(Me.dtX803RG.X803_ChiaveColumn) = System.Convert.DBNull
                Else
                   ' Truncates to two characters; for example, "ABC" becomes "AB".
                   Me(Me.dtX803RG.X803_ChiaveColumn) = Left(value, 2)
                End If
            End Set
        End Property

         ''' <summary>
         ''' The getter returns "" for DBNull, so callers test for an empty string rather than
         ''' IsNull.
         ''' </summary>
         Public Property X803_CodFis() As String
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_CodFisColumn),String)
                Catch e As InvalidCastException
                   Return ""
                End Try
            End Get
            Set
                If (value = "")Then
                   Me(Me.dtX803RG.X803_CodFisColumn) = System.Convert.DBNull
                Else
                   ' Only the first 16 characters are kept; for example, a 20-character input
                   ' loses its last four characters.
                   Me(Me.dtX803RG.X803_CodFisColumn) = Left(value, 16)
                End If
            End Set
        End Property

         ''' <summary>
         ''' Single-character column that uses the same DBNull-for-empty rule as X803_FLAG.
         ''' </summary>
         Public Property X803_SubIns() As String
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_SubInsColumn),String)
                Catch e As InvalidCastException
                   Return ""
                End Try
            End Get
            Set
                If (value = "")Then
                   Me(Me.dtX803RG.X803_SubInsColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_SubInsColumn) = Left(value, 1)
                End If
            End Set
        End Property

         ''' <summary>
         ''' DateTime columns use a zero-tick DateTime as their "no value" marker, in both the
         ''' getter and the setter.
         ''' </summary>
         Public Property X803_ImpDal() As System.DateTime
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_ImpDalColumn),System.DateTime)
                Catch e As InvalidCastException
                   ' New DateTime(0) equals DateTime.MinValue, so a DBNull cell reads back as
                   ' MinValue.
                   Return  New System.DateTime(0)
                End Try
            End Get
            Set
                ' Compare returns 0 only for exactly zero ticks. A value one tick later is stored
                ' as a real date.
                If (System.DateTime.Compare (value,New System.DateTime(0)) = 0)Then
                   Me(Me.dtX803RG.X803_ImpDalColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_ImpDalColumn) = value
                End If
            End Set
        End Property

         ''' <summary>
         ''' Same MinValue-to-DBNull mapping as X803_ImpDal. Any other DateTime is stored unchanged,
         ''' including its Kind and time of day.
         ''' </summary>
         Public Property X803_ImpAl() As System.DateTime
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_ImpAlColumn),System.DateTime)
                Catch e As InvalidCastException
                   Return  New System.DateTime(0)
                End Try
            End Get
            Set
                ' Writing DateTime.MinValue clears the cell to DBNull instead of storing the date.
                If (System.DateTime.Compare (value,New System.DateTime(0)) = 0)Then
                   Me(Me.dtX803RG.X803_ImpAlColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_ImpAlColumn) = value
                End If
            End Set
        End Property

         ''' <summary>
         ''' Boolean columns treat False as "absent": DBNull reads as False, and writing False
         ''' stores DBNull.
         ''' </summary>
         Public Property X803_Simulazione() As Boolean
            Get
                Try
                   ' CType of DBNull to Boolean throws InvalidCastException, which the Catch turns
                   ' into False.
                   Return CType(Me(Me.dtX803RG.X803_SimulazioneColumn),Boolean)
                Catch e As InvalidCastException
                   Return  False
                End Try
            End Get
            Set
                ' Only True is ever written by this setter, so a stored False and an unset cell
                ' look the same through this property.
                If (value = False)Then
                   Me(Me.dtX803RG.X803_SimulazioneColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_SimulazioneColumn) = value
                End If
            End Set
        End Property

         ''' <summary>
         ''' One-character column; for example, "AB" is stored as "A", and "" or Nothing stores
         ''' DBNull.
         ''' </summary>
         Public Property X803_TipoDich() As String
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_TipoDichColumn),String)
                Catch e As InvalidCastException
                   Return ""
                End Try
            End Get
            Set
                If (value = "")Then
                   Me(Me.dtX803RG.X803_TipoDichColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_TipoDichColumn) = Left(value, 1)
                End If
            End Set
        End Property

         ''' <summary>
         ''' Same False-to-DBNull rule as X803_Simulazione.
         ''' </summary>
         Public Property X803_RipCodif() As Boolean
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_RipCodifColumn),Boolean)
                Catch e As InvalidCastException
                   Return  False
                End Try
            End Get
            Set
                If (value = False)Then
                   Me(Me.dtX803RG.X803_RipCodifColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_RipCodifColumn) = value
                End If
            End Set
        End Property

         ''' <summary>
         ''' Same pattern as the other string columns; only the stored width differs.
         ''' </summary>
         Public Property X803_G1DesAt() As String
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_G1DesAtColumn),String)
                Catch e As InvalidCastException
                   Return ""
                End Try
            End Get
            Set
                If (value = "")Then
                   Me(Me.dtX803RG.X803_G1DesAtColumn) = System.Convert.DBNull
                Else
                   ' Keeps the first 46 characters. A 50-character string drops its last four
                   ' characters, while shorter strings are stored as given.
                   Me(Me.dtX803RG.X803_G1DesAtColumn) = Left(value, 46)
                End If
            End Set
        End Property

         ''' <summary>
         ''' DBNull reads as "", and "" writes DBNull.
         ''' </summary>
         Public Property X803_G1Codif() As String
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_G1CodifColumn),String)
                Catch e As InvalidCastException
                   Return ""
                End Try
            End Get
            Set
                If (value = "")Then
                   Me(Me.dtX803RG.X803_G1CodifColumn) = System.Convert.DBNull
                Else
                   ' Truncates to six characters; for example, "1234567" becomes "123456".
                   Me(Me.dtX803RG.X803_G1CodifColumn) = Left(value, 6)
                End If
            End Set
        End Property

         ''' <summary>
         ''' Boolean column; only True is stored, and False clears the cell to DBNull.
         ''' </summary>
         Public Property X803_TraStudi() As Boolean
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_TraStudiColumn),Boolean)
                Catch e As InvalidCastException
                   Return  False
                End Try
            End Get
            Set
                If (value = False)Then
                   Me(Me.dtX803RG.X803_TraStudiColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_TraStudiColumn) = value
                End If
            End Set
        End Property

         ''' <summary>
         ''' Decimal columns use 0 as the "no value" marker in both directions.
         ''' </summary>
         Public Property X803_CausaEsclStudi() As Decimal
            Get
                Try
                   ' A DBNull cell makes CType throw InvalidCastException, and 0 is returned
                   ' instead.
                   Return CType(Me(Me.dtX803RG.X803_CausaEsclStudiColumn),Decimal)
                Catch e As InvalidCastException
                   Return 0
                End Try
            End Get
            Set
                ' Decimal equality ignores scale, so 0D and 0.00D both store DBNull. Negative
                ' values are stored as given.
                If (value = 0)Then
                   Me(Me.dtX803RG.X803_CausaEsclStudiColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_CausaEsclStudiColumn) = value
                End If
            End Set
        End Property

         ''' <summary>
         ''' Same True-or-DBNull storage as the other Boolean properties.
         ''' </summary>
         Public Property X803_VarAttG() As Boolean
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_VarAttGColumn),Boolean)
                Catch e As InvalidCastException
                   Return  False
                End Try
            End Get
            Set
                If (value = False)Then
                   Me(Me.dtX803RG.X803_VarAttGColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_VarAttGColumn) = value
                End If
            End Set
        End Property

         ''' <summary>
         ''' String column limited to four characters by Left.
         ''' </summary>
         Public Property X803_CodCom() As String
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_CodComColumn),String)
                Catch e As InvalidCastException
                   Return ""
                End Try
            End Get
            Set
                If (value = "")Then
                   Me(Me.dtX803RG.X803_CodComColumn) = System.Convert.DBNull
                Else
                   ' For example, "ABCDE" is stored as "ABCD".
                   Me(Me.dtX803RG.X803_CodComColumn) = Left(value, 4)
                End If
            End Set
        End Property

         ''' <summary>
         ''' String column limited to 28 characters. Empty input clears the cell.
         ''' </summary>
         Public Property X803_ComAt() As String
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_ComAtColumn),String)
                Catch e As InvalidCastException
                   Return ""
                End Try
            End Get
            Set
                If (value = "")Then
                   Me(Me.dtX803RG.X803_ComAtColumn) = System.Convert.DBNull
                Else
                   ' Left(value, 28) returns value unchanged when it is 28 characters or shorter.
                   Me(Me.dtX803RG.X803_ComAtColumn) = Left(value, 28)
                End If
            End Set
        End Property

         ''' <summary>
         ''' String column limited to 30 characters, with the same empty-to-DBNull rule.
         ''' </summary>
         Public Property X803_IndAt() As String
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_IndAtColumn),String)
                Catch e As InvalidCastException
                   Return ""
                End Try
            End Get
            Set
                If (value = "")Then
                   Me(Me.dtX803RG.X803_IndAtColumn) = System.Convert.DBNull
                Else
                   ' A 35-character value keeps its first 30 characters.
                   Me(Me.dtX803RG.X803_IndAtColumn) = Left(value, 30)
                End If
            End Set
        End Property

         ''' <summary>
         ''' String column limited to five characters.
         ''' </summary>
         Public Property X803_CapAt() As String
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_CapAtColumn),String)
                Catch e As InvalidCastException
                   Return ""
                End Try
            End Get
            Set
                If (value = "")Then
                   Me(Me.dtX803RG.X803_CapAtColumn) = System.Convert.DBNull
                Else
                   ' For example, "123456" is stored as "12345"; shorter values are not padded.
                   Me(Me.dtX803RG.X803_CapAtColumn) = Left(value, 5)
                End If
            End Set
        End Property

         ''' <summary>
         ''' Two-character string column; "" or Nothing stores DBNull.
         ''' </summary>
         Public Property X803_ProAt() As String
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_ProAtColumn),String)
                Catch e As InvalidCastException
                   Return ""
                End Try
            End Get
            Set
                If (value = "")Then
                   Me(Me.dtX803RG.X803_ProAtColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_ProAtColumn) = Left(value, 2)
                End If
            End Set
        End Property

         ''' <summary>
         ''' A DBNull cell reads back as MinValue, and writing MinValue clears the cell.
         ''' </summary>
         Public Property X803_DatCessAtt() As System.DateTime
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_DatCessAttColumn),System.DateTime)
                Catch e As InvalidCastException
                   Return  New System.DateTime(0)
                End Try
            End Get
            Set
                ' Only an exact zero-tick value takes this branch, so a date with the same day but
                ' a nonzero time is stored.
                If (System.DateTime.Compare (value,New System.DateTime(0)) = 0)Then
                   Me(Me.dtX803RG.X803_DatCessAttColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_DatCessAttColumn) = value
                End If
            End Set
        End Property

         ''' <summary>
         ''' Boolean column following the False-as-DBNull rule.
         ''' </summary>
         Public Property X803_BarArt() As Boolean
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_BarArtColumn),Boolean)
                Catch e As InvalidCastException
                   Return  False
                End Try
            End Get
            Set
                If (value = False)Then
                   Me(Me.dtX803RG.X803_BarArtColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_BarArtColumn) = value
                End If
            End Set
        End Property

         ''' <summary>
         ''' Same Boolean mapping; reading DBNull or a stored False both give False.
         ''' </summary>
         Public Property X803_RegForfSucc() As Boolean
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_RegForfSuccColumn),Boolean)
                Catch e As InvalidCastException
                   Return  False
                End Try
            End Get
            Set
                If (value = False)Then
                   Me(Me.dtX803RG.X803_RegForfSuccColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_RegForfSuccColumn) = value
                End If
            End Set
        End Property

         ''' <summary>
         ''' Same Boolean mapping as the properties above.
         ''' </summary>
         Public Property X803_AzCong() As Boolean
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_AzCongColumn),Boolean)
                Catch e As InvalidCastException
                   Return  False
                End Try
            End Get
            Set
                If (value = False)Then
                   Me(Me.dtX803RG.X803_AzCongColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_AzCongColumn) = value
                End If
            End Set
        End Property

         ''' <summary>
         ''' Same Boolean mapping; writing True is the only way to put a value in this cell through
         ''' the property.
         ''' </summary>
         Public Property X803_ImpFam() As Boolean
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_ImpFamColumn),Boolean)
                Catch e As InvalidCastException
                   Return  False
                End Try
            End Get
            Set
                If (value = False)Then
                   Me(Me.dtX803RG.X803_ImpFamColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_ImpFamColumn) = value
                End If
            End Set
        End Property

         ''' <summary>
         ''' Decimal column; 0 and DBNull are interchangeable through this property.
         ''' </summary>
         Public Property X803_RicArt85_DedForf() As Decimal
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_RicArt85_DedForfColumn),Decimal)
                Catch e As InvalidCastException
                   Return 0
                End Try
            End Get
            Set
                If (value = 0)Then
                   Me(Me.dtX803RG.X803_RicArt85_DedForfColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_RicArt85_DedForfColumn) = value
                End If
            End Set
        End Property

         ''' <summary>
         ''' Although typed as Decimal, it follows the same rule: 0 is stored as DBNull and read
         ''' back as 0.
         ''' </summary>
         Public Property X803_RicArt85_FlagDed() As Decimal
            Get
                Try
                   Return CType(Me(Me.dtX803RG.X803_RicArt85_FlagDedColumn),Decimal)
                Catch e As InvalidCastException
                   Return 0
                End Try
            End Get
            Set
                If (value = 0)Then
                   Me(Me.dtX803RG.X803_RicArt85_FlagDedColumn) = System.Convert.DBNull
                Else
                   Me(Me.dtX803RG.X803_RicArt85_FlagDedColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal column; for example, writing 12.50 stores 12.50, and writing 0 clears the cell.
        ''' </summary>
        Public Property X803_RicaviAggio() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_RicaviAggioColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_RicaviAggioColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_RicaviAggioColumn) = value
                End If
            End Set
        End Property


        ''' <summary>
        ''' Same 0-to-DBNull mapping as the other Decimal properties.
        ''' </summary>
        Public Property X803_RicArt85_c2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_RicArt85_c2Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_RicArt85_c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_RicArt85_c2Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same Decimal pattern; only InvalidCastException is caught, so other errors reach the
        ''' caller.
        ''' </summary>
        Public Property X803_RicArt85_c1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_RicArt85_c1Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_RicArt85_c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_RicArt85_c1Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal column; a DBNull cell reads as 0.
        ''' </summary>
        Public Property X803_AltriRicavi() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_AltriRicaviColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_AltriRicaviColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AltriRicaviColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same Decimal pattern; negative amounts are stored unchanged.
        ''' </summary>
        Public Property X803_PlusvCessPartecip() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_PlusvCessPartecipColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_PlusvCessPartecipColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_PlusvCessPartecipColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal column with the 0-to-DBNull rule on write.
        ''' </summary>
        Public Property X803_AltriRicArt85c1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX803RG.X803_AltriRicArt85c1Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX803RG.X803_AltriRicArt85c1Column) = System.Convert.DBNull
                Else
                    ' Any nonzero Decimal is written as given, with no rounding or scale change.
                    Me(Me.dtX803RG.X803_AltriRicArt85c1Column) = value
                End If
            End Set
        End Property


    End Class


End Class
