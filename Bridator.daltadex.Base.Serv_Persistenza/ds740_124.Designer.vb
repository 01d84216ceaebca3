Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_124
    Inherits DataSetBase

    '*Data Table Declaration
    Private dt740_124 As _740_124DataTable

    #Region " Costruttore "
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        '* Ensure the schema is not null
        Dim strSchema As String
        With info
            strSchema = CType(.GetValue("XmlSchema", GetType(System.String)), String)
            If Not (strSchema Is Nothing) Then
                '* Load the XML Schema
                Dim DS As New DataSet
                DS.ReadXmlSchema(New System.Xml.XmlTextReader(New IO.StringReader(strSchema)))
                If Not (DS.Tables("740_124") Is Nothing) Then
                    Me.Tables.Add(New _740_124DataTable(DS.Tables("740_124")))
                End If

                Me.DataSetName = DS.DataSetName
                Me.EnforceConstraints = DS.EnforceConstraints
                Me.Merge(DS, False, System.Data.MissingSchemaAction.Add)
                Me.InitVars()
            Else
                InitClass()
            End If


        End With
        GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()

        Me.dt740_124 = CType(Tables("740_124"), _740_124DataTable)

        '* Check for a NULL Table.
        If Not (Me.dt740_124 Is Nothing) Then
            Me.dt740_124.InitVars()

        End If


    End Sub

    Private Sub InitClass()

        Me.DataSetName = "ds740_124"

        '* Ensure the "EnforceConstraints" property is set to True, thereby enforcing
        '* the DB constraints for the logic-tier objects.
        Me.EnforceConstraints = True

        '* Table mapping
        Me.dt740_124 = New _740_124DataTable()
        Me.Tables.Add(Me.dt740_124)

    End Sub
    Protected Overrides Function ShouldSerializeTables() As Boolean


        Return False


    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean


        Return False

    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        Dim dt As DataTable
        For Each dt In Me.Tables

            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If

        Next

        Return Nothing
    End Function

#End Region

#Region " Datasets "

    Public ReadOnly Property _740_124() As _740_124DataTable
        Get
            Return Me.dt740_124
        End Get
    End Property
#End Region

    Public Overrides Function Clone() As DataSet

        Dim cln As ds740_124 = CType(MyBase.Clone, ds740_124)

        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_124DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcS37CodFis As System.Data.DataColumn
        Private dcS37RendAttr As System.Data.DataColumn
        Private dcS37FlagRendiAcc As System.Data.DataColumn
        Private dcS37ImpoRendiAcc As System.Data.DataColumn
        Private dcProvenienza As System.Data.DataColumn
        Private dcS37SoggContr As System.Data.DataColumn
        Private dcStato As System.Data.DataColumn
        Private dcS37SocioAcc As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn


        Friend Sub New()
            MyBase.New("740_124")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcS37CodFis = MyBase.Columns("S37CodFis")
            Me.dcS37RendAttr = MyBase.Columns("S37RendAttr")
            Me.dcS37FlagRendiAcc = MyBase.Columns("S37FlagRendiAcc")
            Me.dcS37ImpoRendiAcc = MyBase.Columns("S37ImpoRendiAcc")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcS37SoggContr = MyBase.Columns("S37SoggContr")
            Me.dcStato = MyBase.Columns("Stato")
            Me.dcS37SocioAcc = MyBase.Columns("S37SocioAcc")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            Me.dcS37CodFis = New DataColumn("S37CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS37CodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcS37CodFis)

            Me.dcS37RendAttr = New DataColumn("S37RendAttr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.dcS37RendAttr)

            Me.dcS37FlagRendiAcc = New DataColumn("S37FlagRendiAcc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.dcS37FlagRendiAcc)

            Me.dcS37ImpoRendiAcc = New DataColumn("S37ImpoRendiAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.dcS37ImpoRendiAcc)

            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.dcProvenienza)

            Me.dcS37SoggContr = New DataColumn("S37SoggContr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.dcS37SoggContr)

            Me.dcStato = New DataColumn("Stato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(Me.dcStato)

            Me.dcS37SocioAcc = New DataColumn("S37SocioAcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS37SocioAcc.MaxLength = 1
            MyBase.Columns.Add(Me.dcS37SocioAcc)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False

            MyBase.Columns.Add(Me.dcSys_NumDic)

            Me.Constraints.Add(New UniqueConstraint("Uqc740_124", New DataColumn() {Me.dcChiavePadreDic, _
                        Me.dcChiavePadreCustom, _
                        Me.dcChiaveCustom, _
                        Me.dcSys_NumArc, _
                        Me.dcSys_Identity}, True))

        End Sub

#Region " Col Property "
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property S37CodFisColumn() As DataColumn
            Get
                Return Me.dcS37CodFis
            End Get
        End Property

        Public ReadOnly Property S37RendAttrColumn() As DataColumn
            Get
                Return Me.dcS37RendAttr
            End Get
        End Property

        Public ReadOnly Property S37FlagRendiAccColumn() As DataColumn
            Get
                Return Me.dcS37FlagRendiAcc
            End Get
        End Property

        Public ReadOnly Property S37ImpoRendiAccColumn() As DataColumn
            Get
                Return Me.dcS37ImpoRendiAcc
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property

        Public ReadOnly Property S37SoggContrColumn() As DataColumn
            Get
                Return Me.dcS37SoggContr
            End Get
        End Property

        Public ReadOnly Property StatoColumn() As DataColumn
            Get
                Return Me.dcStato
            End Get
        End Property

        Public ReadOnly Property S37SocioAccColumn() As DataColumn
            Get
                Return Me.dcS37SocioAcc
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property


#End Region

#Region " Indexer"
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_124Row
            Get
                Return CType(Me.Rows(index), _740_124Row)
            End Get
        End Property

#End Region
        Public Overrides Function Clone() As DataTable

            Dim cln As _740_124DataTable = CType(MyBase.Clone, _740_124DataTable)

            cln.InitVars()
            Return cln
        End Function


#Region " Add,Delete "

        Public Function New_740_124Row() As _740_124Row


            Return CType(Me.NewRow(), _740_124Row)
        End Function
        Public Sub Remove_740_124Row(ByVal row As _740_124Row)

            Me.Rows.Remove(row)
        End Sub


        Public Sub Add_740_124Row(ByVal row As _740_124Row)

            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function


        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_124Row(builder)
        End Function


        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_124Row)
        End Function
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As System.Int32) As _740_124Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_124Row)
        End Function


#End Region

    End Class

    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_124Row
        Inherits DataRowBase


        Private dt740_124 As _740_124DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_124 = CType(Me.Table, _740_124DataTable)
        End Sub
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_124.FLAGColumn), Me.dt740_124.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                Me.SetField(Me(Me.dt740_124.FLAGColumn), Value, Me.dt740_124.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_124.DatVarColumn), Me.dt740_124.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                Me.SetField(Me(Me.dt740_124.DatVarColumn), Value, Me.dt740_124.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_124.OraVarColumn), Me.dt740_124.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                Me.SetField(Me(Me.dt740_124.OraVarColumn), Value, Me.dt740_124.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_124.FlagEditColumn), Me.dt740_124.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                Me.SetField(Me(Me.dt740_124.FlagEditColumn), Value, Me.dt740_124.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_124.ChiavePadreDicColumn), Me.dt740_124.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                Me.SetField(Me(Me.dt740_124.ChiavePadreDicColumn), Value, Me.dt740_124.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_124.ChiavePadreCustomColumn), Me.dt740_124.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                Me.SetField(Me(Me.dt740_124.ChiavePadreCustomColumn), Value, Me.dt740_124.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_124.ChiaveCustomColumn), Me.dt740_124.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                Me.SetField(Me(Me.dt740_124.ChiaveCustomColumn), Value, Me.dt740_124.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property S37CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_124.S37CodFisColumn), Me.dt740_124.S37CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                Me.SetField(Me(Me.dt740_124.S37CodFisColumn), Value, Me.dt740_124.S37CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property S37RendAttr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_124.S37RendAttrColumn), Me.dt740_124.S37RendAttrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_124.S37RendAttrColumn), Value, Me.dt740_124.S37RendAttrColumn.ColumnName)
            End Set

        End Property
        Public ReadOnly Property S37RendAttr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_124.S37RendAttrColumn), Me.dt740_124.S37RendAttrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S37FlagRendiAcc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_124.S37FlagRendiAccColumn), Me.dt740_124.S37FlagRendiAccColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not ("0|1").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S37FlagRendiAcc della tabella 740_124", Value.ToString()))
                    Exit Property
                End If

                Me.SetField(Me(Me.dt740_124.S37FlagRendiAccColumn), Value, Me.dt740_124.S37FlagRendiAccColumn.ColumnName)
            End Set
        End Property

        Public Property S37ImpoRendiAcc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_124.S37ImpoRendiAccColumn), Me.dt740_124.S37ImpoRendiAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_124.S37ImpoRendiAccColumn), Value, Me.dt740_124.S37ImpoRendiAccColumn.ColumnName)
            End Set

        End Property
        Public ReadOnly Property S37ImpoRendiAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_124.S37ImpoRendiAccColumn), Me.dt740_124.S37ImpoRendiAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_124.ProvenienzaColumn), Me.dt740_124.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)

                Me.SetField(Me(Me.dt740_124.ProvenienzaColumn), Value, Me.dt740_124.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property S37SoggContr() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_124.S37SoggContrColumn), Me.dt740_124.S37SoggContrColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not ("0|1|2").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S37SoggContr della tabella 740_124", Value.ToString()))
                    Exit Property
                End If

                Me.SetField(Me(Me.dt740_124.S37SoggContrColumn), Value, Me.dt740_124.S37SoggContrColumn.ColumnName)
            End Set
        End Property

        Public Property Stato() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_124.StatoColumn), Me.dt740_124.StatoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)

                Me.SetField(Me(Me.dt740_124.StatoColumn), Value, Me.dt740_124.StatoColumn.ColumnName)
            End Set
        End Property

        Public Property S37SocioAcc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_124.S37SocioAccColumn), Me.dt740_124.S37SocioAccColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                Me.SetField(Me(Me.dt740_124.S37SocioAccColumn), Value, Me.dt740_124.S37SocioAccColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_124.Sys_NumArcColumn), Me.dt740_124.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                Me.SetField(Me(Me.dt740_124.Sys_NumArcColumn), Value, Me.dt740_124.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_124.Sys_IdentityColumn), Me.dt740_124.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)

                Me.SetField(Me(Me.dt740_124.Sys_IdentityColumn), Value, Me.dt740_124.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_124.Sys_NumDicColumn), Me.dt740_124.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)

                Me.SetField(Me(Me.dt740_124.Sys_NumDicColumn), Value, Me.dt740_124.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class


End Class
