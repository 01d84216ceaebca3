' Exposes the fields of one IVA_001 row as typed properties, so callers can read and write the
' row's cells without indexing the row by hand. Each getter takes the raw cell through Me.Item
' with a column object from dtIVA_001, then passes that value and the column's name to
' GetFieldString or GetFieldShort. Each setter passes the cell's current content, the new value
' and the column name to SetField. Every accessor therefore needs a row whose dtIVA_001 exposes
' the matching column; all other behaviour comes from the DataRowBase helpers. Option Strict Off
' lets implicit narrowing conversions and late binding compile in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_001Row
        Inherits DataRowBase

#Region "Private Variables"

#End Region

#Region "Properties"

        ''' <summary>
        ''' TelefonoInc has no numeric suffix, unlike every other property here, and is bound to its
        ''' own column, separate from the TelefonoInc2 column further down.
        ''' </summary>
        Public Property TelefonoInc() As String
            Get
                ' The column object is fetched from dtIVA_001 on every read, never cached, so the
                ' row's table must expose TelefonoIncColumn. The column's name travels with the
                ' raw value into GetFieldString, and the returned string is whatever that helper
                ' makes of the cell.
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.TelefonoIncColumn), Me.dtIVA_001.TelefonoIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Every setter in this file passes its arguments in the same order: the cell's
                ' current content first, then the new value, then the column name. A setter added
                ' by hand should keep that order.
                Me.SetField(Me.Item(Me.dtIVA_001.TelefonoIncColumn), value, Me.dtIVA_001.TelefonoIncColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Starts the Inc2 block. In order, it holds an anagraphic code, two change date/time
        ''' pairs, identity fields, birth place, subject type, residence and phone. The Inc3 block
        ''' below repeats this layout with suffix 3.
        ''' </summary>
        Public Property CodAnaInc2() As String
            Get
                ' This getter reads CodAnaInc2Column only. It shares no state with the other Inc2
                ' properties beyond the row itself.
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CodAnaInc2Column), Me.dtIVA_001.CodAnaInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.CodAnaInc2Column), value, Me.dtIVA_001.CodAnaInc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The DatVar/OraVar properties are typed String, so callers must do any date or time
        ''' parsing or formatting themselves. The row stores them as text and the accessors do no
        ''' conversion of their own.
        ''' </summary>
        Public Property DatVarCarInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.DatVarCarInc2Column), Me.dtIVA_001.DatVarCarInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.DatVarCarInc2Column), value, Me.dtIVA_001.DatVarCarInc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' OraVarCarInc2 pairs with DatVarCarInc2 above, but the two are separate columns. Writing
        ''' one leaves the other unchanged, so a caller updating a moment should set both.
        ''' </summary>
        Public Property OraVarCarInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.OraVarCarInc2Column), Me.dtIVA_001.OraVarCarInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.OraVarCarInc2Column), value, Me.dtIVA_001.OraVarCarInc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Ana date/time pair is distinct from the Car pair. Setting DatVarAnaInc2 does not
        ''' touch DatVarCarInc2 or OraVarCarInc2.
        ''' </summary>
        Public Property DatVarAnaInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.DatVarAnaInc2Column), Me.dtIVA_001.DatVarAnaInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.DatVarAnaInc2Column), value, Me.dtIVA_001.DatVarAnaInc2Column.ColumnName)
            End Set
        End Property

        Public Property OraVarAnaInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.OraVarAnaInc2Column), Me.dtIVA_001.OraVarAnaInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.OraVarAnaInc2Column), value, Me.dtIVA_001.OraVarAnaInc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodFisInc2 is plain text here, and no format or length check runs in this accessor. Any
        ''' check the field gets comes from SetField or from the caller.
        ''' </summary>
        Public Property CodFisInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CodFisInc2Column), Me.dtIVA_001.CodFisInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.CodFisInc2Column), value, Me.dtIVA_001.CodFisInc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CognomeInc2 and NomeInc2 are separate columns. A full name has to be built by the caller
        ''' from the two getters.
        ''' </summary>
        Public Property CognomeInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CognomeInc2Column), Me.dtIVA_001.CognomeInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.CognomeInc2Column), value, Me.dtIVA_001.CognomeInc2Column.ColumnName)
            End Set
        End Property

        Public Property NomeInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.NomeInc2Column), Me.dtIVA_001.NomeInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.NomeInc2Column), value, Me.dtIVA_001.NomeInc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' SessoInc2 is typed String, not a flag or enum. Whatever text is stored is handed back
        ''' through GetFieldString unchanged by this code.
        ''' </summary>
        Public Property SessoInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.SessoInc2Column), Me.dtIVA_001.SessoInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.SessoInc2Column), value, Me.dtIVA_001.SessoInc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatNasInc2 follows the same rule as the change dates: it is a string. Comparing two
        ''' birth dates means parsing both first, since string order need not match date order.
        ''' </summary>
        Public Property DatNasInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.DatNasInc2Column), Me.dtIVA_001.DatNasInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.DatNasInc2Column), value, Me.dtIVA_001.DatNasInc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Birth place is spread over three independent columns: a municipality code, a
        ''' municipality name and a province. Updating one of them does not update the other two.
        ''' </summary>
        Public Property CodComNasInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CodComNasInc2Column), Me.dtIVA_001.CodComNasInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.CodComNasInc2Column), value, Me.dtIVA_001.CodComNasInc2Column.ColumnName)
            End Set
        End Property

        Public Property ComNasInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.ComNasInc2Column), Me.dtIVA_001.ComNasInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.ComNasInc2Column), value, Me.dtIVA_001.ComNasInc2Column.ColumnName)
            End Set
        End Property

        Public Property ProNasInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.ProNasInc2Column), Me.dtIVA_001.ProNasInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.ProNasInc2Column), value, Me.dtIVA_001.ProNasInc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoSoggInc2 is the only numeric property in the Inc2 block. It uses GetFieldShort and a
        ''' Short setter, so its range is -32768 to 32767.
        ''' </summary>
        Public Property TipoSoggInc2() As Short
            Get
                ' The typed read goes through GetFieldShort instead of GetFieldString. What comes
                ' back for an empty cell is up to that helper, not this getter.
                Return Me.GetFieldShort(Me.Item(Me.dtIVA_001.TipoSoggInc2Column), Me.dtIVA_001.TipoSoggInc2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' A caller compiled with Option Strict Off may pass an Integer here. Its implicit
                ' narrowing to Short happens at the call site, so a value such as 40000 raises an
                ' OverflowException before SetField is ever reached.
                Me.SetField(Me.Item(Me.dtIVA_001.TipoSoggInc2Column), value, Me.dtIVA_001.TipoSoggInc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The residence fields mirror the birth place layout: code, name and province, each its
        ''' own column. They are followed by an address line and a postal code.
        ''' </summary>
        Public Property CodComResInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CodComResInc2Column), Me.dtIVA_001.CodComResInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.CodComResInc2Column), value, Me.dtIVA_001.CodComResInc2Column.ColumnName)
            End Set
        End Property

        Public Property ComResInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.ComResInc2Column), Me.dtIVA_001.ComResInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.ComResInc2Column), value, Me.dtIVA_001.ComResInc2Column.ColumnName)
            End Set
        End Property

        Public Property ProResInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.ProResInc2Column), Me.dtIVA_001.ProResInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.ProResInc2Column), value, Me.dtIVA_001.ProResInc2Column.ColumnName)
            End Set
        End Property

        Public Property IndResInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.IndResInc2Column), Me.dtIVA_001.IndResInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.IndResInc2Column), value, Me.dtIVA_001.IndResInc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CapResInc2 is held as String, which keeps leading zeros. For example, "00100" is stored
        ''' and read back as "00100", whereas a numeric type would turn it into 100.
        ''' </summary>
        Public Property CapResInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CapResInc2Column), Me.dtIVA_001.CapResInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.CapResInc2Column), value, Me.dtIVA_001.CapResInc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TelefonoInc2 closes the Inc2 block. Like TelefonoInc, it is free text with no formatting
        ''' applied here.
        ''' </summary>
        Public Property TelefonoInc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.TelefonoInc2Column), Me.dtIVA_001.TelefonoInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.TelefonoInc2Column), value, Me.dtIVA_001.TelefonoInc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Opens the Inc3 block. It repeats the Inc2 layout field for field, with every column name
        ''' carrying suffix 3 instead of 2.
        ''' </summary>
        Public Property CodAnaInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CodAnaInc3Column), Me.dtIVA_001.CodAnaInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.CodAnaInc3Column), value, Me.dtIVA_001.CodAnaInc3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As in Inc2, the Inc3 change date and time are separate string columns. They must be kept
        ''' in step by whoever writes them.
        ''' </summary>
        Public Property DatVarCarInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.DatVarCarInc3Column), Me.dtIVA_001.DatVarCarInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.DatVarCarInc3Column), value, Me.dtIVA_001.DatVarCarInc3Column.ColumnName)
            End Set
        End Property

        Public Property OraVarCarInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.OraVarCarInc3Column), Me.dtIVA_001.OraVarCarInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.OraVarCarInc3Column), value, Me.dtIVA_001.OraVarCarInc3Column.ColumnName)
            End Set
        End Property

        Public Property DatVarAnaInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.DatVarAnaInc3Column), Me.dtIVA_001.DatVarAnaInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.DatVarAnaInc3Column), value, Me.dtIVA_001.DatVarAnaInc3Column.ColumnName)
            End Set
        End Property

        Public Property OraVarAnaInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.OraVarAnaInc3Column), Me.dtIVA_001.OraVarAnaInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.OraVarAnaInc3Column), value, Me.dtIVA_001.OraVarAnaInc3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodFisInc3 is read and written exactly as CodFisInc2, and neither value is compared with
        ''' the other in this code.
        ''' </summary>
        Public Property CodFisInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CodFisInc3Column), Me.dtIVA_001.CodFisInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.CodFisInc3Column), value, Me.dtIVA_001.CodFisInc3Column.ColumnName)
            End Set
        End Property

        Public Property CognomeInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CognomeInc3Column), Me.dtIVA_001.CognomeInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.CognomeInc3Column), value, Me.dtIVA_001.CognomeInc3Column.ColumnName)
            End Set
        End Property

        Public Property NomeInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.NomeInc3Column), Me.dtIVA_001.NomeInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.NomeInc3Column), value, Me.dtIVA_001.NomeInc3Column.ColumnName)
            End Set
        End Property

        Public Property SessoInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.SessoInc3Column), Me.dtIVA_001.SessoInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.SessoInc3Column), value, Me.dtIVA_001.SessoInc3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatNasInc3 is text, so the parsing caveat from DatNasInc2 applies here as well.
        ''' </summary>
        Public Property DatNasInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.DatNasInc3Column), Me.dtIVA_001.DatNasInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.DatNasInc3Column), value, Me.dtIVA_001.DatNasInc3Column.ColumnName)
            End Set
        End Property

        Public Property CodComNasInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CodComNasInc3Column), Me.dtIVA_001.CodComNasInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.CodComNasInc3Column), value, Me.dtIVA_001.CodComNasInc3Column.ColumnName)
            End Set
        End Property

        Public Property ComNasInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.ComNasInc3Column), Me.dtIVA_001.ComNasInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.ComNasInc3Column), value, Me.dtIVA_001.ComNasInc3Column.ColumnName)
            End Set
        End Property

        Public Property ProNasInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.ProNasInc3Column), Me.dtIVA_001.ProNasInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dtIVA_001.ProNasInc3Column), value, Me.dtIVA_001.ProNasInc3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoSoggInc3 is the only Short in the Inc3 block and goes through GetFieldShort and
        ''' SetField, like TipoSoggInc2.
        ''' </summary>
        Public Property TipoSoggInc3() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIVA_001.TipoSoggInc3Column), Me.dtIVA_001.TipoSoggInc3Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' An out-of-range argument converted implicitly by the caller fails in the same
                ' way as for TipoSoggInc2, before the value reaches SetField.
                Me.SetField(Me.Item(Me.dtIVA_001.TipoSoggInc3Column), value, Me.dtIVA_001.TipoSoggInc3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodComResInc3 holds only the municipality code of the Inc3 residence. Nothing in this
        ''' accessor fills in or checks a name or province against it.
        ''' </summary>
        Public Property CodComResInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CodComResInc3Column), Me.dtIVA_001.CodComResInc3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Like every setter here, it passes the current cell value so that SetField sees
                ' the old and the new value together.
                Me.SetField(Me.Item(Me.dtIVA_001.CodComResInc3Column), value, Me.dtIVA_001.CodComResInc3Column.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
