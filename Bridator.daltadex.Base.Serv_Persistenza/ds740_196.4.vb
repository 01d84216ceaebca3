' Typed access to the columns of one row of the ds740_196 dataset, as a partial part of the nested
' _740_196Row class that inherits DataRowBase. Each getter passes the row's current cell for its
' column, plus that column's name, to a GetField helper. Each setter passes the cell, the new
' value and the name to SetField, so conversion and storage live in those helpers rather than
' here. Decimal and Int64 columns come in pairs: a read-write property that passes False as the
' flag, and a read-only overload that forwards the caller's flag. The four Int16 code columns
' screen the value before writing and keep the old value when they refuse it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_196
    Inherits DataSetBase

    Partial Public Class _740_196Row
        Inherits DataRowBase

#Region "Proprieta"

        ''' <summary>
        ''' Read-only overload that forwards bolNegative unchanged to GetFieldDec; the flag is used
        ''' only on reads, and no setter here takes it.
        ''' </summary>
        Public ReadOnly Property Aliquota_4(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.Aliquota_4Column), dt740_196.Aliquota_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for an Int64 column; the getter fixes the flag at False, so
        ''' TotaleSpesa_5 and TotaleSpesa_5(False) make the same GetFieldlong call with identical
        ''' arguments.
        ''' </summary>
        Public Property TotaleSpesa_5() As Int64
            Get
                Return GetFieldlong(Me(dt740_196.TotaleSpesa_5Column), dt740_196.TotaleSpesa_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The Int64 value is handed to SetField with no range or sign check in this
                ' property, so any such handling is left to SetField.
                SetField(Me(dt740_196.TotaleSpesa_5Column), Value, dt740_196.TotaleSpesa_5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload chosen by the argument list: TotaleSpesa_5(True) differs from the plain
        ''' property only in the flag given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property TotaleSpesa_5(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_196.TotaleSpesa_5Column), dt740_196.TotaleSpesa_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern for a Decimal column: GetFieldDec with False on read, SetField on write,
        ''' and no validation of the value in between.
        ''' </summary>
        Public Property Aliquota_5() As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.Aliquota_5Column), dt740_196.Aliquota_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_196.Aliquota_5Column), Value, dt740_196.Aliquota_5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Callers that need the flag-dependent reading of Aliquota_5 use this overload; it cannot
        ''' be assigned to.
        ''' </summary>
        Public ReadOnly Property Aliquota_5(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.Aliquota_5Column), dt740_196.Aliquota_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns have no flag overload: GetFieldString takes only the cell and the column
        ''' name, and the setter passes on whatever string it receives without checks.
        ''' </summary>
        Public Property Bar50() As String
            Get
                Return GetFieldString(Me(dt740_196.Bar50Column), dt740_196.Bar50Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_196.Bar50Column), Value, dt740_196.Bar50Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal pair shaped like the Aliquota_5 pair, with only the dt740_196 column object
        ''' differing; copying this block for a new column means changing every reference to the
        ''' column in both getters and the setter.
        ''' </summary>
        Public Property Detr50RK() As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.Detr50RKColumn), dt740_196.Detr50RKColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_196.Detr50RKColumn), Value, dt740_196.Detr50RKColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Detr50RK(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.Detr50RKColumn), dt740_196.Detr50RKColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 pair whose reads go through GetFieldlong, with the flag fixed at False here and
        ''' chosen by the caller in the overload below.
        ''' </summary>
        Public Property P8RO() As Int64
            Get
                Return GetFieldlong(Me(dt740_196.P8ROColumn), dt740_196.P8ROColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt740_196.P8ROColumn), Value, dt740_196.P8ROColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P8RO(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_196.P8ROColumn), dt740_196.P8ROColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 code column: GetFieldShort takes no flag, so this property has no bolNegative
        ''' overload.
        ''' </summary>
        Public Property P8CalcTotInt() As Int16
            Get
                Return GetFieldShort(Me(dt740_196.P8CalcTotIntColumn), dt740_196.P8CalcTotIntColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The check is a substring test of Value's decimal text against "0|1": 0 gives "0"
                ' and 1 gives "1", both found, so they pass; 2 gives "2", not found, so it is
                ' refused. Because the listed digits are separated by "|", text such as "10" or
                ' "-1" can never match.
                If Not "0|1".Contains(Value.ToString) Then
                    ' The refusal is a modal dialog naming the value, the column and the table;
                    ' the caller receives no exception or return code.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P8CalcTotInt della tabella 740_196", Value.ToString), MsgBoxStyle.OkOnly)
                    ' Leaving here skips SetField, so the column keeps whatever it held before the
                    ' assignment.
                    Return
                End If
                ' Reached only for 0 or 1, so this property only ever writes one of those two
                ' codes.
                SetField(Me(dt740_196.P8CalcTotIntColumn), Value, dt740_196.P8CalcTotIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as text without validation, unlike the Int16 code columns around it.
        ''' </summary>
        Public Property P8NoAbPrinc() As String
            Get
                Return GetFieldString(Me(dt740_196.P8NoAbPrincColumn), dt740_196.P8NoAbPrincColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_196.P8NoAbPrincColumn), Value, dt740_196.P8NoAbPrincColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This Decimal pair and the next three (capital, interest, accessory charges) follow the
        ''' same read-with-False, read-with-flag, write-through-SetField pattern, each bound to its
        ''' own column.
        ''' </summary>
        Public Property P8CostoAcqImmo() As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8CostoAcqImmoColumn), dt740_196.P8CostoAcqImmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_196.P8CostoAcqImmoColumn), Value, dt740_196.P8CostoAcqImmoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P8CostoAcqImmo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8CostoAcqImmoColumn), dt740_196.P8CostoAcqImmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P8CapitaleMutuo() As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8CapitaleMutuoColumn), dt740_196.P8CapitaleMutuoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_196.P8CapitaleMutuoColumn), Value, dt740_196.P8CapitaleMutuoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P8CapitaleMutuo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8CapitaleMutuoColumn), dt740_196.P8CapitaleMutuoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P8InteressiPagati() As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8InteressiPagatiColumn), dt740_196.P8InteressiPagatiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_196.P8InteressiPagatiColumn), Value, dt740_196.P8InteressiPagatiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P8InteressiPagati(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8InteressiPagatiColumn), dt740_196.P8InteressiPagatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P8OneriAccessori() As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8OneriAccessoriColumn), dt740_196.P8OneriAccessoriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_196.P8OneriAccessoriColumn), Value, dt740_196.P8OneriAccessoriColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P8OneriAccessori(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8OneriAccessoriColumn), dt740_196.P8OneriAccessoriColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 code column with a wider accepted set than P8CalcTotInt.
        ''' </summary>
        Public Property P8MutuoContr() As Int16
            Get
                Return GetFieldShort(Me(dt740_196.P8MutuoContrColumn), dt740_196.P8MutuoContrColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same substring test against "0|1|2|3": 3 gives "3" and passes, 4 gives "4" and
                ' is refused; only the single-digit codes 0 to 3 get through.
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P8MutuoContr della tabella 740_196", Value.ToString), MsgBoxStyle.OkOnly)
                    Return
                End If
                SetField(Me(dt740_196.P8MutuoContrColumn), Value, dt740_196.P8MutuoContrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal pair with the same shape as the pairs above.
        ''' </summary>
        Public Property P8Man() As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8ManColumn), dt740_196.P8ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_196.P8ManColumn), Value, dt740_196.P8ManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P8Man(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8ManColumn), dt740_196.P8ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal pair with no limit enforced on the value, even though it sits beside
        ''' range-checked code columns.
        ''' </summary>
        Public Property P8Ali() As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8AliColumn), dt740_196.P8AliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_196.P8AliColumn), Value, dt740_196.P8AliColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P8Ali(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8AliColumn), dt740_196.P8AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 pair using GetFieldlong, like P8RO.
        ''' </summary>
        Public Property P8_Calc() As Int64
            Get
                Return GetFieldlong(Me(dt740_196.P8_CalcColumn), dt740_196.P8_CalcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt740_196.P8_CalcColumn), Value, dt740_196.P8_CalcColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P8_Calc(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_196.P8_CalcColumn), dt740_196.P8_CalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The P8B block repeats the P8 block column for column, with each property bound to its
        ''' own P8B column in dt740_196, so a rule changed in one group is not picked up by the
        ''' other.
        ''' </summary>
        Public Property P8BCalcTotInt() As Int16
            Get
                Return GetFieldShort(Me(dt740_196.P8BCalcTotIntColumn), dt740_196.P8BCalcTotIntColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Accepts only 0 and 1, using the same substring test as P8CalcTotInt; for
                ' example, 5 gives "5", which is absent, so the dialog appears and nothing is
                ' written.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P8BCalcTotInt della tabella 740_196", Value.ToString), MsgBoxStyle.OkOnly)
                    Return
                End If
                SetField(Me(dt740_196.P8BCalcTotIntColumn), Value, dt740_196.P8BCalcTotIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Free text like P8NoAbPrinc, passed to SetField without validation.
        ''' </summary>
        Public Property P8BNoAbPrinc() As String
            Get
                Return GetFieldString(Me(dt740_196.P8BNoAbPrincColumn), dt740_196.P8BNoAbPrincColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_196.P8BNoAbPrincColumn), Value, dt740_196.P8BNoAbPrincColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal pair for the P8B counterpart of P8CostoAcqImmo; the plain getter equals calling
        ''' the overload with False.
        ''' </summary>
        Public Property P8BCostoAcqImmo() As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8BCostoAcqImmoColumn), dt740_196.P8BCostoAcqImmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_196.P8BCostoAcqImmoColumn), Value, dt740_196.P8BCostoAcqImmoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P8BCostoAcqImmo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8BCostoAcqImmoColumn), dt740_196.P8BCostoAcqImmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P8BCapitaleMutuo() As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8BCapitaleMutuoColumn), dt740_196.P8BCapitaleMutuoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_196.P8BCapitaleMutuoColumn), Value, dt740_196.P8BCapitaleMutuoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P8BCapitaleMutuo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8BCapitaleMutuoColumn), dt740_196.P8BCapitaleMutuoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P8BInteressiPagati() As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8BInteressiPagatiColumn), dt740_196.P8BInteressiPagatiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_196.P8BInteressiPagatiColumn), Value, dt740_196.P8BInteressiPagatiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P8BInteressiPagati(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8BInteressiPagatiColumn), dt740_196.P8BInteressiPagatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P8BOneriAccessori() As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8BOneriAccessoriColumn), dt740_196.P8BOneriAccessoriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_196.P8BOneriAccessoriColumn), Value, dt740_196.P8BOneriAccessoriColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P8BOneriAccessori(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8BOneriAccessoriColumn), dt740_196.P8BOneriAccessoriColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter refuses anything outside 0 to 3 and returns without writing, mirroring
        ''' P8MutuoContr.
        ''' </summary>
        Public Property P8BMutuoContr() As Int16
            Get
                Return GetFieldShort(Me(dt740_196.P8BMutuoContrColumn), dt740_196.P8BMutuoContrColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P8BMutuoContr della tabella 740_196", Value.ToString), MsgBoxStyle.OkOnly)
                    Return
                End If
                SetField(Me(dt740_196.P8BMutuoContrColumn), Value, dt740_196.P8BMutuoContrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last Decimal pair; like the others, reading P8BMan gives the same call as P8BMan(False).
        ''' </summary>
        Public Property P8BMan() As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8BManColumn), dt740_196.P8BManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_196.P8BManColumn), Value, dt740_196.P8BManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P8BMan(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_196.P8BManColumn), dt740_196.P8BManColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region
    End Class
End Class
