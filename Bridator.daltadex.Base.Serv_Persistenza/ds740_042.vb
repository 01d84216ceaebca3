' A typed DataSet that holds one table named "740_042", wrapped in a DataTableBase subclass that
' presets database-routing properties. A new instance builds the table directly. A deserialized
' instance instead rebuilds the table from the XML schema stored in the SerializationInfo and
' merges that schema in. After any step that replaces the Tables collection, InitVars must run
' again so the private field and the _740_042 property point at the live table.
Option Explicit On
Option Infer Off
Option Strict On

Imports System.Xml
Imports System.Runtime.Serialization
Imports System.IO
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> _
Partial Public Class ds740_042
    Inherits DataSetBase

    Private dt740_042 As _740_042DataTable

    '   Costruttore
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    '   Inizializzazione delle strutture
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        ' When no "XmlSchema" entry exists, the Else branch builds a fresh table instead.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If Not (ds.Tables("740_042") Is Nothing) Then
                ' The typed wrapper is added before Merge. Merge then fills this existing table
                ' with columns through MissingSchemaAction.Add, rather than adding a plain
                ' DataTable.
                Tables.Add(New _740_042DataTable(ds.Tables("740_042")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    '   Inizializzazione delle tabelle
    Friend Sub InitVars()
        ' If no table has this name, the field becomes Nothing and the inner InitVars call is
        ' skipped.
        dt740_042 = CType(Tables("740_042"), _740_042DataTable)
        If Not (dt740_042 Is Nothing) Then
            dt740_042.InitVars()
        End If
    End Sub

    '   Inizializzazione delle Classe 
    Private Sub InitClass()
        Me.DataSetName = "ds740_042"
        Me.EnforceConstraints = True
        dt740_042 = New _740_042DataTable()
        Tables.Add(dt740_042)
    End Sub

    ''' <summary>
    ''' Tables and relations are not marked for serialization. The deserializing constructor
    ''' rebuilds them from the schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As _
                                                        DataTableBase

        For Each id As DataTable In Me.Tables
            ' The match is on the exact runtime type, so subclasses of objtype do not match. The
            ' first match is returned.
            If Object.Equals(id.GetType, objtype) Then
                Return CType(id, DataTableBase)
            End If
        Next

        Return Nothing
    End Function

    Public ReadOnly Property _740_042() As _740_042DataTable
        Get
            Return dt740_042
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_042 = CType(MyBase.Clone, ds740_042)
        ' The base Clone produces new table objects, so the copy must rebind its own field.
        cln.InitVars()
        Return cln
    End Function

    <DebuggerStepThrough()>
    Partial Public Class _740_042DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Friend Sub New()
            MyBase.New("740_042")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        '   Costruttore
        Friend Sub New(ByVal table As DataTable)
            ' Only the table name is taken here, and InitClass is not called. Columns arrive later
            ' through Merge.
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

    End Class

End Class
