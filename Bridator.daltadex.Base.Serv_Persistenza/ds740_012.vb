' A typed dataset holding one table named "740_012", built fresh through InitClass or rebuilt
' during deserialization from an XML schema stored in the serialization data. The dataset keeps
' the table in the field dt740_012, and InitVars refreshes that field from Tables whenever the
' table collection is rebuilt, as in deserialization and Clone. Both constructors of the nested
' table class set the same fixed persistence settings, but only the parameterless one runs
' InitClass.
Option Strict Off
Option Explicit On


Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Xml

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Partial Class ds740_012
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_012 As _740_012DataTable

#Region " Costruttore e Inizializzazione "

    Public Sub New()
        Call InitClass()
    End Sub

    Protected Sub New( _
        ByVal info As SerializationInfo, _
        ByVal context As StreamingContext)

        ' The presence of the "XmlSchema" entry picks the path: rebuild from that schema, or build
        ' a new default table.
        Dim xs As String = info.GetValue("XmlSchema", GetType(System.String))

        If Not (xs Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(xs)))

            ' The typed table is added only if the schema contains "740_012", so after InitVars
            ' the cached field can stay Nothing.
            If Not (ds.Tables("740_012") Is Nothing) Then Tables.Add(New _740_012DataTable(ds.Tables("740_012")))

            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints

            ' Merge with MissingSchemaAction.Add also brings in any other tables and columns the
            ' schema defines.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If

        Me.GetSerializationData(info, context)

    End Sub

    Friend Sub InitVars()

        ' CType gives Nothing when no table has that name, and the guard skips the table's
        ' InitVars in that case.
        dt740_012 = CType(Tables("740_012"), _740_012DataTable)
        If Not (dt740_012 Is Nothing) Then dt740_012.InitVars()

    End Sub

    Private Sub InitClass()

        DataSetName = "ds740_012"
        EnforceConstraints = True

        dt740_012 = New _740_012DataTable()

        Tables.Add(dt740_012)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        Dim t As DataTable
        For Each t In Tables
            ' This compares exact runtime types, so a table of a derived type does not match its
            ' base type.
            If (Object.Equals(t.GetType, objtype)) Then Return t
        Next
        Return Nothing
    End Function

#End Region

#Region " Proprietà "

    Public ReadOnly Property _740_012() As _740_012DataTable
        Get
            Return dt740_012
        End Get
    End Property

#End Region

#Region " Metodi Su Tabella "

    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_012 = CType(MyBase.Clone(), ds740_012)
        ' Rebinds the clone's cached field to the clone's own table.
        cln.InitVars()
        Return cln
    End Function

#End Region

#Region "DataTable 740_012"

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_012DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Friend Sub New()
            MyBase.New("740_012")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Only the name is taken from the given table, and InitClass is not run, so columns
            ' come from the later Merge.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

#Region " Column Var "

#End Region

    End Class

#End Region

End Class
