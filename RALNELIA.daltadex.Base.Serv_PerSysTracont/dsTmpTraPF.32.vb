' Defines a typed ADO.NET table with eleven columns, and a matching row class, where each column
' also stores facts about its source field in ExtendedProperties: a type code, a length, a
' decimals count, a validity code and a description. InitClass creates the columns and their
' metadata. The table's Ext accessors read that metadata back for any column passed in. Rows are
' built through NewRowFromBuilder, so every row made by NewRow or NewX818RSRow is an X818RSRow,
' which caches its owning table to reach the column objects. The row properties store empty values
' (empty string, default Date, False, zero) as DBNull, return those same empty values when the
' column holds DBNull, and cut strings for length-limited columns down to that limit.
Imports System.Text
Imports System.Collections.Generic
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraPF
    Inherits DataSetBase

    Partial Public Class X818RSDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Columns.Add appends, so the ordinals 0 to 10 follow the order of the steps below, and
        ''' anything reading by ordinal depends on that order. Every column gets the same five
        ''' metadata keys, and the Ext accessors below rely on them being present.
        ''' </summary>
        Private Sub InitClass()
            ' This column alone sets no MaxLength, and its ExtLenCampoOrg is 0.
            dcX818_DB7402023TCO = New DataColumn("X818_DB7402023TCO", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX818_DB7402023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            dcX818_DB7402023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            dcX818_DB7402023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            dcX818_DB7402023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX818_DB7402023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "QUADRO RS - OBBLIGHI INFORMATIVI")
            Me.Columns.Add(dcX818_DB7402023TCO)
            dcX818_FLAG = New DataColumn("X818_FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes the DataTable reject longer strings, and the row setter's
            ' Left(value, 1) keeps assignments within it.
            dcX818_FLAG.MaxLength = 1
            dcX818_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            dcX818_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX818_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX818_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX818_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            Me.Columns.Add(dcX818_FLAG)
            dcX818_Chiave = New DataColumn("X818_Chiave", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX818_Chiave.MaxLength = 2
            dcX818_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX818_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX818_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            dcX818_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX818_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            Me.Columns.Add(dcX818_Chiave)
            dcX818_CodFis = New DataColumn("X818_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX818_CodFis.MaxLength = 16
            dcX818_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX818_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX818_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX818_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX818_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            Me.Columns.Add(dcX818_CodFis)
            dcX818_SubIns = New DataColumn("X818_SubIns", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX818_SubIns.MaxLength = 1
            dcX818_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX818_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX818_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            dcX818_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX818_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            Me.Columns.Add(dcX818_SubIns)
            ' Date columns record a source length of 8 but no MaxLength, because MaxLength applies
            ' only to string columns.
            dcX818_ImpDal = New DataColumn("X818_ImpDal", GetType(Date), Nothing, System.Data.MappingType.Element)
            dcX818_ImpDal.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX818_ImpDal.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX818_ImpDal.ExtendedProperties.Add("ExtLenDec", 2)
            dcX818_ImpDal.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX818_ImpDal.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            Me.Columns.Add(dcX818_ImpDal)
            dcX818_ImpAl = New DataColumn("X818_ImpAl", GetType(Date), Nothing, System.Data.MappingType.Element)
            dcX818_ImpAl.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX818_ImpAl.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX818_ImpAl.ExtendedProperties.Add("ExtLenDec", 2)
            dcX818_ImpAl.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX818_ImpAl.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            Me.Columns.Add(dcX818_ImpAl)
            dcX818_Simulazione = New DataColumn("X818_Simulazione", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            ' New rows start as False, and the row setter writes DBNull for False. Both read back
            ' as False through the row property.
            dcX818_Simulazione.DefaultValue = False
            dcX818_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX818_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX818_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX818_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX818_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            Me.Columns.Add(dcX818_Simulazione)
            ' The type code here is 2, like the date and decimal columns, although the column
            ' holds a one-character string.
            dcX818_TipoDich = New DataColumn("X818_TipoDich", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX818_TipoDich.MaxLength = 1
            dcX818_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX818_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX818_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            dcX818_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX818_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            Me.Columns.Add(dcX818_TipoDich)
            dcX818_CodFiscale = New DataColumn("X818_CodFiscale", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX818_CodFiscale.MaxLength = 16
            dcX818_CodFiscale.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX818_CodFiscale.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX818_CodFiscale.ExtendedProperties.Add("ExtLenDec", 2)
            dcX818_CodFiscale.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX818_CodFiscale.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice fiscale")
            Me.Columns.Add(dcX818_CodFiscale)
            ' Decimal column with 2 recorded decimals. The row setter stores zero as DBNull, so an
            ' unset amount and a zero amount look the same when read.
            dcX818_Reddito = New DataColumn("X818_Reddito", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX818_Reddito.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX818_Reddito.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX818_Reddito.ExtendedProperties.Add("ExtLenDec", 2)
            dcX818_Reddito.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX818_Reddito.ExtendedProperties.Add("ExtDescrizioneOrg", "Reddito")
            Me.Columns.Add(dcX818_Reddito)

        End Sub

        Public ReadOnly Property X818_DB7402023TCOColumn() As DataColumn
            Get
                Return dcX818_DB7402023TCO
            End Get
        End Property

        Public ReadOnly Property X818_FLAGColumn() As DataColumn
            Get
                Return dcX818_FLAG
            End Get
        End Property

        Public ReadOnly Property X818_ChiaveColumn() As DataColumn
            Get
                Return dcX818_Chiave
            End Get
        End Property

        Public ReadOnly Property X818_CodFisColumn() As DataColumn
            Get
                Return dcX818_CodFis
            End Get
        End Property

        Public ReadOnly Property X818_SubInsColumn() As DataColumn
            Get
                Return dcX818_SubIns
            End Get
        End Property

        Public ReadOnly Property X818_ImpDalColumn() As DataColumn
            Get
                Return dcX818_ImpDal
            End Get
        End Property

        Public ReadOnly Property X818_ImpAlColumn() As DataColumn
            Get
                Return dcX818_ImpAl
            End Get
        End Property

        Public ReadOnly Property X818_SimulazioneColumn() As DataColumn
            Get
                Return dcX818_Simulazione
            End Get
        End Property

        Public ReadOnly Property X818_TipoDichColumn() As DataColumn
            Get
                Return dcX818_TipoDich
            End Get
        End Property

        Public ReadOnly Property X818_CodFiscaleColumn() As DataColumn
            Get
                Return dcX818_CodFiscale
            End Get
        End Property

        Public ReadOnly Property X818_RedditoColumn() As DataColumn
            Get
                Return dcX818_Reddito
            End Get
        End Property

        ''' <summary>
        ''' This counts every entry in Rows, including rows in the Deleted state that have not yet
        ''' been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property


        ''' <summary>
        ''' The index must be within 0 to Count - 1. The cast holds because NewRowFromBuilder makes
        ''' every row an X818RSRow.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As X818RSRow
            Get
                Return CType(Rows(index), X818RSRow)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The cast assumes the base clone produces an instance of this same table type.
            ' InitVars is then run on the copy before it is returned.
            Dim dt As X818RSDataTable = CType(MyBase.Clone, X818RSDataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast cannot fail. The row is detached
        ''' until AddX818RSRow is called.
        ''' </summary>
        Public Function NewX818RSRow() As X818RSRow
            Return CType(NewRow(), X818RSRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely rather than leaving it in the
        ''' Deleted state, so a later update does not see it as a deletion.
        ''' </summary>
        Public Sub RemoveX818RSRow(ByVal row As X818RSRow)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The row must come from this table's NewX818RSRow and not be attached already, or
        ''' DataRowCollection.Add throws.
        ''' </summary>
        Public Sub AddX818RSRow(ByVal row As X818RSRow)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The enumerator yields the rows as Object, so For Each can bind them to X818RSRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this for every new row, and it is what makes all rows of this table
        ''' typed X818RSRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New X818RSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X818RSRow)
        End Function

        ''' <summary>
        ''' Reads the metadata set in InitClass for whichever column is passed, so a column from
        ''' another table must carry the same key for the result to mean anything.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As System.Data.DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoCampoOrg"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As System.Data.DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtLenCampoOrg"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtLenDec(ByVal dc As System.Data.DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtLenDec"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtTipoValidita(ByVal dc As System.Data.DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoValidita"), Integer)
            End Get
        End Property

        ''' <summary>
        ''' A constant that does not depend on the columns or rows.
        ''' </summary>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 64
            End Get
        End Property

        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As System.Data.DataColumn) As String
            Get
                Return CType(dc.ExtendedProperties("ExtDescrizioneOrg"), String)
            End Get
        End Property

    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    Public Class X818RSRow
        Inherits DataRow

        ''' <summary>
        ''' Set once in the constructor, so every property reaches its column through the owning
        ''' table without repeating the cast.
        ''' </summary>
        Private dtX818RS As X818RSDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' The builder ties the row to the table that created it, which is always an X818RSRow
            ' table because of NewRowFromBuilder.
            dtX818RS = CType(Me.Table, X818RSDataTable)
        End Sub

        '''"QUADRO RS - OBBLIGHI INFORMATIVI"
        Public Property X818_DB7402023TCO() As String
            Get
                ' CType of DBNull to String throws InvalidCastException, so a null column reads as
                ' "". The same pattern repeats in every getter below.
                Try
                    Return CType(Me(dtX818RS.X818_DB7402023TCOColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' In VB, "" also equals Nothing, so both a null and an empty string are stored as
                ' DBNull, and the getter turns that back into "".
                If value = "" Then
                    Me(dtX818RS.X818_DB7402023TCOColumn) = System.Convert.DBNull
                Else
                    Me(dtX818RS.X818_DB7402023TCOColumn) = Microsoft.VisualBasic.Left(value, 0)
                End If
            End Set
        End Property

        '''"Identificatore Record"
        Public Property X818_FLAG() As String
            Get
                Try
                    Return CType(Me(dtX818RS.X818_FLAGColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(dtX818RS.X818_FLAGColumn) = System.Convert.DBNull
                Else
                    ' Left keeps at most the first character, which matches MaxLength 1. For
                    ' example, "AB" is stored as "A".
                    Me(dtX818RS.X818_FLAGColumn) = Microsoft.VisualBasic.Left(value, 1)
                End If
            End Set
        End Property

        '''"KEY"
        Public Property X818_Chiave() As String
            Get
                Try
                    Return CType(Me(dtX818RS.X818_ChiaveColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(dtX818RS.X818_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' Example: "ABC" is stored as "AB", keeping within MaxLength 2.
                    Me(dtX818RS.X818_ChiaveColumn) = Microsoft.VisualBasic.Left(value, 2)
                End If
            End Set
        End Property

        '''"CODICE FISCALE (CHIAVE)"
        Public Property X818_CodFis() As String
            Get
                Try
                    Return CType(Me(dtX818RS.X818_CodFisColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(dtX818RS.X818_CodFisColumn) = System.Convert.DBNull
                Else
                    ' Cutting to 16 characters keeps within MaxLength. For example, a 20-character
                    ' value keeps its first 16, and a shorter value is stored as is.
                    Me(dtX818RS.X818_CodFisColumn) = Microsoft.VisualBasic.Left(value, 16)
                End If
            End Set
        End Property

        '''"SUBCODICE INSERIMENTO (CHIAVE)"
        Public Property X818_SubIns() As String
            Get
                Try
                    Return CType(Me(dtX818RS.X818_SubInsColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(dtX818RS.X818_SubInsColumn) = System.Convert.DBNull
                Else
                    Me(dtX818RS.X818_SubInsColumn) = Microsoft.VisualBasic.Left(value, 1)
                End If
            End Set
        End Property

        '''"DATA INIZIO ESERCIZIO (CHIAVE)"
        Public Property X818_ImpDal() As Date
            Get
                ' A DBNull date fails the cast and comes back as the default Date value, the same
                ' value the setter turns into DBNull, so unset dates survive a read and write
                ' unchanged.
                Try
                    Return CType(Me(dtX818RS.X818_ImpDalColumn), Date)
                Catch e As System.InvalidCastException
                    Return New Date
                End Try
            End Get
            Set(ByVal value As Date)
                ' Only the exact default Date value, Date.MinValue, counts as empty. Any other
                ' date, even one with only a time part, is stored.
                If value = New Date Then
                    Me(dtX818RS.X818_ImpDalColumn) = System.Convert.DBNull
                Else
                    Me(dtX818RS.X818_ImpDalColumn) = value
                End If
            End Set
        End Property

        '''"DATA FINE ESERCIZIO (CHIAVE)"
        Public Property X818_ImpAl() As Date
            Get
                Try
                    Return CType(Me(dtX818RS.X818_ImpAlColumn), Date)
                Catch e As System.InvalidCastException
                    Return New Date
                End Try
            End Get
            Set(ByVal value As Date)
                If value = New Date Then
                    Me(dtX818RS.X818_ImpAlColumn) = System.Convert.DBNull
                Else
                    Me(dtX818RS.X818_ImpAlColumn) = value
                End If
            End Set
        End Property

        '''"BARRARE CON X SE SIMULAZIONE (CHIAVE)"
        Public Property X818_Simulazione() As Boolean
            Get
                ' A DBNull value reads as False, so a column set to DBNull and one holding False
                ' are indistinguishable here.
                Try
                    Return CType(Me(dtX818RS.X818_SimulazioneColumn), Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Only True is stored as a value. False clears the column to DBNull.
                If value = False Then
                    Me(dtX818RS.X818_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(dtX818RS.X818_SimulazioneColumn) = value
                End If
            End Set
        End Property

        '''"TIPO DICHIARAZIONE (CHIAVE)"
        Public Property X818_TipoDich() As String
            Get
                Try
                    Return CType(Me(dtX818RS.X818_TipoDichColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(dtX818RS.X818_TipoDichColumn) = System.Convert.DBNull
                Else
                    ' Left keeps one character, matching MaxLength 1. For example, "XY" is stored
                    ' as "X".
                    Me(dtX818RS.X818_TipoDichColumn) = Microsoft.VisualBasic.Left(value, 1)
                End If
            End Set
        End Property

        '''"Codice fiscale"
        Public Property X818_CodFiscale() As String
            Get
                Try
                    Return CType(Me(dtX818RS.X818_CodFiscaleColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(dtX818RS.X818_CodFiscaleColumn) = System.Convert.DBNull
                Else
                    ' Same 16-character cut as X818_CodFis, for a column with the same MaxLength.
                    Me(dtX818RS.X818_CodFiscaleColumn) = Microsoft.VisualBasic.Left(value, 16)
                End If
            End Set
        End Property

        '''"Reddito"
        Public Property X818_Reddito() As Decimal
            Get
                Try
                    Return CType(Me(dtX818RS.X818_RedditoColumn), Decimal)
                Catch e As System.InvalidCastException
                    ' DBNull fails the Decimal cast, so an empty amount reads as 0.
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Zero is stored as DBNull. For example, setting 0 and then reading gives 0 back,
                ' and setting 12.50 stores 12.50.
                If value = 0 Then
                    Me(dtX818RS.X818_RedditoColumn) = System.Convert.DBNull
                Else
                    Me(dtX818RS.X818_RedditoColumn) = value
                End If
            End Set
        End Property

    End Class

End Class
