' Defines a typed table and row pair for a DataSet. The table exposes each of its columns as a
' DataColumn property, reads per-column metadata from each column's ExtendedProperties, and makes
' the DataTable machinery build X810ECRow objects. Each row caches its owning table when it is
' constructed and uses those column properties in typed getters and setters. A getter that meets
' DBNull catches the InvalidCastException and returns a default: an empty string, a zero-tick
' date, False or 0. Writing that same default stores DBNull, so default and null are
' interchangeable, and most string setters also cut their input to a fixed length first.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase.ConstSuite

Imports System.Data.SqlClient
Imports System.Xml.XPath

Partial Public Class dsTmpTraPF
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X810ECDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Each Column property returns the DataColumn held in its field, so callers and the row
        ''' accessors can index a row by column object instead of by name, which avoids a name
        ''' lookup. A property is only usable once its field has been assigned; before that it
        ''' returns Nothing, and indexing a row with Nothing throws.
        ''' </summary>
        Public ReadOnly Property X810_DB7402023TCOColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_DB7402023TCO
            End Get
        End Property
        Public ReadOnly Property X810_FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_FLAG
            End Get
        End Property
        Public ReadOnly Property X810_ChiaveColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_Chiave
            End Get
        End Property
        Public ReadOnly Property X810_CodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_CodFis
            End Get
        End Property
        Public ReadOnly Property X810_SubInsColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_SubIns
            End Get
        End Property
        Public ReadOnly Property X810_ImpDalColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_ImpDal
            End Get
        End Property
        Public ReadOnly Property X810_ImpAlColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_ImpAl
            End Get
        End Property
        Public ReadOnly Property X810_SimulazioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_Simulazione
            End Get
        End Property
        Public ReadOnly Property X810_TipoDichColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_TipoDich
            End Get
        End Property
        ''' <summary>
        ''' The EC1 to EC6 Bar columns back the Boolean row properties further down. When written
        ''' through the typed row they hold either True or DBNull, never False.
        ''' </summary>
        Public ReadOnly Property X810_EC1_BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC1_Bar
            End Get
        End Property
        Public ReadOnly Property X810_EC2_BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC2_Bar
            End Get
        End Property
        Public ReadOnly Property X810_EC3_BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC3_Bar
            End Get
        End Property
        Public ReadOnly Property X810_EC4_BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC4_Bar
            End Get
        End Property
        Public ReadOnly Property X810_EC5_BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC5_Bar
            End Get
        End Property
        Public ReadOnly Property X810_EC6_BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC6_Bar
            End Get
        End Property
        ''' <summary>
        ''' From here the columns come in groups of four per EC number, and for EC1 to EC6 each
        ''' group is EccPreg, Dec, ValCiv and ValFis, in that order.
        ''' </summary>
        Public ReadOnly Property X810_EC1_EccPregColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC1_EccPreg
            End Get
        End Property
        Public ReadOnly Property X810_EC1_DecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC1_Dec
            End Get
        End Property
        Public ReadOnly Property X810_EC1_ValCivColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC1_ValCiv
            End Get
        End Property
        Public ReadOnly Property X810_EC1_ValFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC1_ValFis
            End Get
        End Property
        Public ReadOnly Property X810_EC2_EccPregColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC2_EccPreg
            End Get
        End Property
        Public ReadOnly Property X810_EC2_DecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC2_Dec
            End Get
        End Property
        Public ReadOnly Property X810_EC2_ValCivColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC2_ValCiv
            End Get
        End Property
        Public ReadOnly Property X810_EC2_ValFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC2_ValFis
            End Get
        End Property
        Public ReadOnly Property X810_EC3_EccPregColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC3_EccPreg
            End Get
        End Property
        Public ReadOnly Property X810_EC3_DecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC3_Dec
            End Get
        End Property
        Public ReadOnly Property X810_EC3_ValCivColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC3_ValCiv
            End Get
        End Property
        Public ReadOnly Property X810_EC3_ValFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC3_ValFis
            End Get
        End Property
        Public ReadOnly Property X810_EC4_EccPregColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC4_EccPreg
            End Get
        End Property
        Public ReadOnly Property X810_EC4_DecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC4_Dec
            End Get
        End Property
        Public ReadOnly Property X810_EC4_ValCivColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC4_ValCiv
            End Get
        End Property
        Public ReadOnly Property X810_EC4_ValFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC4_ValFis
            End Get
        End Property
        Public ReadOnly Property X810_EC5_EccPregColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC5_EccPreg
            End Get
        End Property
        Public ReadOnly Property X810_EC5_DecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC5_Dec
            End Get
        End Property
        Public ReadOnly Property X810_EC5_ValCivColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC5_ValCiv
            End Get
        End Property
        Public ReadOnly Property X810_EC5_ValFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC5_ValFis
            End Get
        End Property
        Public ReadOnly Property X810_EC6_EccPregColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC6_EccPreg
            End Get
        End Property
        Public ReadOnly Property X810_EC6_DecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC6_Dec
            End Get
        End Property
        Public ReadOnly Property X810_EC6_ValCivColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC6_ValCiv
            End Get
        End Property
        Public ReadOnly Property X810_EC6_ValFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC6_ValFis
            End Get
        End Property
        ''' <summary>
        ''' From EC8 the Bar flags for the whole run are listed first, then one group per number in
        ''' which a Man column takes the place that ValCiv holds in the EC1 to EC6 groups.
        ''' </summary>
        Public ReadOnly Property X810_EC8_BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC8_Bar
            End Get
        End Property
        Public ReadOnly Property X810_EC9_BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC9_Bar
            End Get
        End Property
        Public ReadOnly Property X810_EC10_BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC10_Bar
            End Get
        End Property
        Public ReadOnly Property X810_EC11_BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC11_Bar
            End Get
        End Property
        Public ReadOnly Property X810_EC8_EccPregColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC8_EccPreg
            End Get
        End Property
        Public ReadOnly Property X810_EC8_DecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC8_Dec
            End Get
        End Property
        Public ReadOnly Property X810_EC8_ManColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC8_Man
            End Get
        End Property
        Public ReadOnly Property X810_EC8_ValFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC8_ValFis
            End Get
        End Property
        Public ReadOnly Property X810_EC9_EccPregColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC9_EccPreg
            End Get
        End Property
        Public ReadOnly Property X810_EC9_DecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC9_Dec
            End Get
        End Property
        Public ReadOnly Property X810_EC9_ManColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC9_Man
            End Get
        End Property
        Public ReadOnly Property X810_EC9_ValFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC9_ValFis
            End Get
        End Property
        Public ReadOnly Property X810_EC10_EccPregColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC10_EccPreg
            End Get
        End Property
        Public ReadOnly Property X810_EC10_DecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC10_Dec
            End Get
        End Property
        Public ReadOnly Property X810_EC10_ManColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC10_Man
            End Get
        End Property
        Public ReadOnly Property X810_EC10_ValFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC10_ValFis
            End Get
        End Property
        Public ReadOnly Property X810_EC11_EccPregColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC11_EccPreg
            End Get
        End Property
        Public ReadOnly Property X810_EC11_DecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC11_Dec
            End Get
        End Property
        Public ReadOnly Property X810_EC11_ManColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC11_Man
            End Get
        End Property
        Public ReadOnly Property X810_EC11_ValFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC11_ValFis
            End Get
        End Property
        ''' <summary>
        ''' EC13 to EC17 follow the EC8 to EC11 layout: five Bar columns first, then EccPreg, Dec,
        ''' Man and ValFis for each number.
        ''' </summary>
        Public ReadOnly Property X810_EC13_BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC13_Bar
            End Get
        End Property
        Public ReadOnly Property X810_EC14_BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC14_Bar
            End Get
        End Property
        Public ReadOnly Property X810_EC15_BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC15_Bar
            End Get
        End Property
        Public ReadOnly Property X810_EC16_BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC16_Bar
            End Get
        End Property
        Public ReadOnly Property X810_EC17_BarColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC17_Bar
            End Get
        End Property
        Public ReadOnly Property X810_EC13_EccPregColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC13_EccPreg
            End Get
        End Property
        Public ReadOnly Property X810_EC13_DecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC13_Dec
            End Get
        End Property
        Public ReadOnly Property X810_EC13_ManColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC13_Man
            End Get
        End Property
        Public ReadOnly Property X810_EC13_ValFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC13_ValFis
            End Get
        End Property
        Public ReadOnly Property X810_EC14_EccPregColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC14_EccPreg
            End Get
        End Property
        Public ReadOnly Property X810_EC14_DecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC14_Dec
            End Get
        End Property
        Public ReadOnly Property X810_EC14_ManColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC14_Man
            End Get
        End Property
        Public ReadOnly Property X810_EC14_ValFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC14_ValFis
            End Get
        End Property
        Public ReadOnly Property X810_EC15_EccPregColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC15_EccPreg
            End Get
        End Property
        Public ReadOnly Property X810_EC15_DecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC15_Dec
            End Get
        End Property
        Public ReadOnly Property X810_EC15_ManColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC15_Man
            End Get
        End Property
        Public ReadOnly Property X810_EC15_ValFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC15_ValFis
            End Get
        End Property
        Public ReadOnly Property X810_EC16_EccPregColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC16_EccPreg
            End Get
        End Property
        Public ReadOnly Property X810_EC16_DecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC16_Dec
            End Get
        End Property
        Public ReadOnly Property X810_EC16_ManColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC16_Man
            End Get
        End Property
        Public ReadOnly Property X810_EC16_ValFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC16_ValFis
            End Get
        End Property
        Public ReadOnly Property X810_EC17_EccPregColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC17_EccPreg
            End Get
        End Property
        Public ReadOnly Property X810_EC17_DecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC17_Dec
            End Get
        End Property
        Public ReadOnly Property X810_EC17_ManColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC17_Man
            End Get
        End Property
        Public ReadOnly Property X810_EC17_ValFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX810_EC17_ValFis
            End Get
        End Property
        ''' <summary>
        ''' Counts every entry in Rows, including rows whose RowState is Deleted, because those stay
        ''' in the collection until their changes are accepted. A loop over 0 to Count - 1 can
        ''' therefore meet deleted rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Default indexer, so table(i) yields a typed row. The cast succeeds because
        ''' NewRowFromBuilder builds X810ECRow objects. An index below 0 or at or above Count makes
        ''' the Rows collection throw before the cast runs.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As X810ECRow
            Get
                Return CType(Me.Rows(index), X810ECRow)
            End Get
        End Property
        ''' <summary>
        ''' Copies the schema but no rows, and DataColumn cloning carries each column's
        ''' ExtendedProperties, so the Ext lookups below still work on the copy. InitVars is then
        ''' called on the copy, not on this table, before the copy is handed back.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' Relies on MyBase.Clone returning an instance of this same runtime type; if it ever
            ' returned a plain DataTable, CType would throw InvalidCastException.
            Dim cln As X810ECDataTable = CType(MyBase.Clone, X810ECDataTable)
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always holds. The new row starts
        ''' detached, takes the columns' default values, and only joins the table once it is passed
        ''' to AddX810ECRow.
        ''' </summary>
        Public Function NewX810ECRow() As X810ECRow
            Return CType(Me.NewRow, X810ECRow)
        End Function
        ''' <summary>
        ''' DataRowCollection.Remove takes the row out at once instead of marking it Deleted. The
        ''' removal is therefore not kept as a pending delete that later change tracking could see;
        ''' use the row's Delete method when that matters.
        ''' </summary>
        Public Sub RemoveX810ECRow(ByVal row As X810ECRow)
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Rows.Add throws if the row already belongs to this table or was created by another
        ''' table's NewRow. Column constraints such as AllowDBNull or unique keys are checked at
        ''' this point as well.
        ''' </summary>
        Public Sub AddX810ECRow(ByVal row As X810ECRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Shadows the base enumerator with the IEnumerable one, so a For Each over the table walks
        ''' Rows. The items are X810ECRow objects typed as Object and need a cast or a typed loop
        ''' variable.
        ''' </summary>
        Public Shadows Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' DataTable calls this hook whenever it needs a new row, from NewRow as well as from
        ''' loading or merging data. This is what makes every row of this table an X810ECRow and
        ''' gives it the cached table reference.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New X810ECRow(builder)
        End Function
        ''' <summary>
        ''' Reports the row type to the DataTable machinery; it must name the same class that
        ''' NewRowFromBuilder creates, or typed code and the framework disagree on the row type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X810ECRow)
        End Function
        ''' <summary>
        ''' Reads an Integer from the given column's ExtendedProperties. An absent key gives
        ''' Nothing, which CType turns into 0, so a missing entry reads as 0. A stored value that
        ''' cannot convert to Integer throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoCampoOrg"), Integer)
            End Get
        End Property
        ''' <summary>
        ''' Same lookup as ExtTipoCampoOrg under the ExtLenCampoOrg key; an absent key reads as 0,
        ''' not as an error.
        ''' </summary>
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtLenCampoOrg"), Integer)
            End Get
        End Property
        ''' <summary>
        ''' Same lookup under ExtLenDec. No setter in the row class reads it, so decimals are stored
        ''' at whatever scale the caller passes.
        ''' </summary>
        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtLenDec"), Integer)
            End Get
        End Property
        ''' <summary>
        ''' Same lookup under ExtTipoValidita; an absent key reads as 0.
        ''' </summary>
        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoValidita"), Integer)
            End Get
        End Property
        ''' <summary>
        ''' Returns a fixed constant that is not computed from the columns defined here, so adding,
        ''' removing or resizing columns leaves it unchanged.
        ''' </summary>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 773
            End Get
        End Property
        ''' <summary>
        ''' Unlike the Integer lookups, an absent key here yields Nothing rather than a default
        ''' value, so callers that use the result as text must allow for Nothing.
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                Return CType(dc.ExtendedProperties("ExtDescrizioneOrg"), String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X810ECRow
        Inherits DataRow
        ''' <summary>
        ''' Rows can only be built from a DataRowBuilder, so they come from NewRowFromBuilder. The
        ''' owning table is cast and cached in dtX810EC, which every property below uses to find its
        ''' column.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder belongs to a table that is not
            ' an X810ECDataTable, so these rows cannot live in a plain DataTable.
            dtX810EC = CType(Me.Table, X810ECDataTable)
        End Sub
        Public Property X810_DB7402023TCO() As String
            Get
                ' Pattern shared by every getter: a DBNull value cannot be converted to the
                ' property's type, so the InvalidCastException is caught and the type's default is
                ' returned. Other exceptions still propagate, such as the one raised when reading
                ' a row whose RowState is Deleted.
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_DB7402023TCOColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                '*** Gestione Lunghezza Massima
                If value = "" Then
                    ' An empty string is stored as DBNull, and so is Nothing, because VB compares
                    ' Nothing as equal to "". The getter then hands back "" for either.
                    MyBase.Item(dtX810EC.X810_DB7402023TCOColumn) = Convert.DBNull
                Else
                    value = Left(value, 0)
                    MyBase.Item(dtX810EC.X810_DB7402023TCOColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Text flag of at most one character; the empty string clears it to DBNull.
        ''' </summary>
        Public Property X810_FLAG() As String
            Get
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_FLAGColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                '*** Gestione Lunghezza Massima
                If value = "" Then
                    MyBase.Item(dtX810EC.X810_FLAGColumn) = Convert.DBNull
                Else
                    ' Left keeps at most the first character and never pads, so "SN" is stored as
                    ' "S" and "S" is stored unchanged.
                    value = Left(value, 1)
                    MyBase.Item(dtX810EC.X810_FLAGColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Two-character text field, with the same empty-to-DBNull mapping as X810_FLAG.
        ''' </summary>
        Public Property X810_Chiave() As String
            Get
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_ChiaveColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                '*** Gestione Lunghezza Massima
                If value = "" Then
                    MyBase.Item(dtX810EC.X810_ChiaveColumn) = Convert.DBNull
                Else
                    ' Cuts the value to two characters: "ABC" becomes "AB", while "A" stays "A",
                    ' so stored values can be shorter than two.
                    value = Left(value, 2)
                    MyBase.Item(dtX810EC.X810_ChiaveColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Text field capped at 16 characters; reading it back never gives more than 16.
        ''' </summary>
        Public Property X810_CodFis() As String
            Get
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_CodFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                '*** Gestione Lunghezza Massima
                If value = "" Then
                    MyBase.Item(dtX810EC.X810_CodFisColumn) = Convert.DBNull
                Else
                    ' Keeps the first 16 characters: an 18-character input loses its last two, and
                    ' a 10-character input is stored as is.
                    value = Left(value, 16)
                    MyBase.Item(dtX810EC.X810_CodFisColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' One-character text field with the same truncation and null mapping as X810_FLAG.
        ''' </summary>
        Public Property X810_SubIns() As String
            Get
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_SubInsColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                '*** Gestione Lunghezza Massima
                If value = "" Then
                    MyBase.Item(dtX810EC.X810_SubInsColumn) = Convert.DBNull
                Else
                    value = Left(value, 1)
                    MyBase.Item(dtX810EC.X810_SubInsColumn) = value
                End If
            End Set
        End Property
        Public Property X810_ImpDal() As Date
            Get
                Try
                    ' A DBNull date hits the catch and comes back as New Date(0), the zero-tick
                    ' value that an uninitialised Date variable also holds.
                    Return CType(MyBase.Item(dtX810EC.X810_ImpDalColumn), Date)
                Catch e As InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Writing the zero-tick date stores DBNull, so assigning a default Date clears the
                ' column. The getter maps DBNull back to that same value, which keeps the round
                ' trip consistent.
                If value = New Date(0) Then
                    MyBase.Item(dtX810EC.X810_ImpDalColumn) = Convert.DBNull
                Else
                    MyBase.Item(dtX810EC.X810_ImpDalColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same null mapping as X810_ImpDal. Nothing here checks how this date relates to
        ''' X810_ImpDal, so any ordering between them has to be enforced elsewhere.
        ''' </summary>
        Public Property X810_ImpAl() As Date
            Get
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_ImpAlColumn), Date)
                Catch e As InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal value As Date)
                If value = New Date(0) Then
                    MyBase.Item(dtX810EC.X810_ImpAlColumn) = Convert.DBNull
                Else
                    MyBase.Item(dtX810EC.X810_ImpAlColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Boolean flag stored as True or DBNull; reading DBNull gives False through the catch.
        ''' </summary>
        Public Property X810_Simulazione() As Boolean
            Get
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_SimulazioneColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' False is stored as DBNull, not as False, so a filter or query on this column
                ' finds the False rows only by testing for null.
                If value = False Then
                    MyBase.Item(dtX810EC.X810_SimulazioneColumn) = Convert.DBNull
                Else
                    MyBase.Item(dtX810EC.X810_SimulazioneColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' One-character text field, truncated and null-mapped like X810_FLAG.
        ''' </summary>
        Public Property X810_TipoDich() As String
            Get
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_TipoDichColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                '*** Gestione Lunghezza Massima
                If value = "" Then
                    MyBase.Item(dtX810EC.X810_TipoDichColumn) = Convert.DBNull
                Else
                    ' Only the first character is kept, so "AB" is stored as "A".
                    value = Left(value, 1)
                    MyBase.Item(dtX810EC.X810_TipoDichColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The EC1 to EC6 Bar properties repeat the Boolean pattern of X810_Simulazione: True is
        ''' stored and False clears the column to DBNull.
        ''' </summary>
        Public Property X810_EC1_Bar() As Boolean
            Get
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_EC1_BarColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Setting False on a row that held True turns the column into DBNull, and the row
                ' then reports a change in that column.
                If value = False Then
                    MyBase.Item(dtX810EC.X810_EC1_BarColumn) = Convert.DBNull
                Else
                    MyBase.Item(dtX810EC.X810_EC1_BarColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same True-or-DBNull mapping as X810_EC1_Bar, on the EC2 column.
        ''' </summary>
        Public Property X810_EC2_Bar() As Boolean
            Get
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_EC2_BarColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If value = False Then
                    MyBase.Item(dtX810EC.X810_EC2_BarColumn) = Convert.DBNull
                Else
                    MyBase.Item(dtX810EC.X810_EC2_BarColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same mapping on the EC3 column.
        ''' </summary>
        Public Property X810_EC3_Bar() As Boolean
            Get
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_EC3_BarColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If value = False Then
                    MyBase.Item(dtX810EC.X810_EC3_BarColumn) = Convert.DBNull
                Else
                    MyBase.Item(dtX810EC.X810_EC3_BarColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same mapping on the EC4 column.
        ''' </summary>
        Public Property X810_EC4_Bar() As Boolean
            Get
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_EC4_BarColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If value = False Then
                    MyBase.Item(dtX810EC.X810_EC4_BarColumn) = Convert.DBNull
                Else
                    MyBase.Item(dtX810EC.X810_EC4_BarColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same mapping on the EC5 column.
        ''' </summary>
        Public Property X810_EC5_Bar() As Boolean
            Get
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_EC5_BarColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If value = False Then
                    MyBase.Item(dtX810EC.X810_EC5_BarColumn) = Convert.DBNull
                Else
                    MyBase.Item(dtX810EC.X810_EC5_BarColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same mapping on the EC6 column; like the other Bar properties, it cannot tell "not set"
        ''' apart from False when read.
        ''' </summary>
        Public Property X810_EC6_Bar() As Boolean
            Get
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_EC6_BarColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If value = False Then
                    MyBase.Item(dtX810EC.X810_EC6_BarColumn) = Convert.DBNull
                Else
                    MyBase.Item(dtX810EC.X810_EC6_BarColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Decimal amount in which DBNull reads as 0 through the catch. A stored value of another
        ''' numeric type is converted by CType before it is returned.
        ''' </summary>
        Public Property X810_EC1_EccPreg() As Decimal
            Get
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_EC1_EccPregColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Zero is stored as DBNull, so a real zero and an unset amount read back the same.
                ' Summing through the properties gives 0 for both, while a DataTable Compute over
                ' the column skips the nulls.
                If value = 0 Then
                    MyBase.Item(dtX810EC.X810_EC1_EccPregColumn) = Convert.DBNull
                Else
                    MyBase.Item(dtX810EC.X810_EC1_EccPregColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same zero-to-DBNull mapping as X810_EC1_EccPreg. No rounding is applied, so the scale
        ''' stored is whatever the caller passes.
        ''' </summary>
        Public Property X810_EC1_Dec() As Decimal
            Get
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_EC1_DecColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    MyBase.Item(dtX810EC.X810_EC1_DecColumn) = Convert.DBNull
                Else
                    MyBase.Item(dtX810EC.X810_EC1_DecColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same zero-to-DBNull mapping as X810_EC1_EccPreg, on the ValCiv column of group EC1.
        ''' </summary>
        Public Property X810_EC1_ValCiv() As Decimal
            Get
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_EC1_ValCivColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    MyBase.Item(dtX810EC.X810_EC1_ValCivColumn) = Convert.DBNull
                Else
                    MyBase.Item(dtX810EC.X810_EC1_ValCivColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same mapping on the EC1 ValFis column: writing 0 clears it, and reading a cleared value
        ''' gives 0.
        ''' </summary>
        Public Property X810_EC1_ValFis() As Decimal
            Get
                Try
                    Return CType(MyBase.Item(dtX810EC.X810_EC1_ValFisColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A value such as 0.00 also equals zero here, so it is stored as DBNull and reads
                ' back as 0.
                If value = 0 Then
                    MyBase.Item(dtX810EC.X810_EC1_ValFisColumn) = Convert.DBNull
                Else
                    MyBase.Item(dtX810EC.X810_EC1_ValFisColumn) = value
                End If
            End Set
        End Property
    End Class

End Class
