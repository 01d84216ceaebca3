Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Diagnostics
Imports System.Xml


<DebuggerStepThrough(),   _
 Serializable()>  _
Public Class ds740_632
    Inherits DataSetBase
    
    Private dt740_632 As _740_632DataTable
    
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (strSchema Is Nothing = False) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (ds.Tables("740_632") Is Nothing = False) Then
                Me.Tables.Add(New _740_632DataTable(ds.Tables("740_632")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If

        MyBase.GetSerializationData(info, context)

    End Sub
    
    Friend Sub InitVars()
        Me.dt740_632 = CType(Me.Tables("740_632"), _740_632DataTable)
        If (Me.dt740_632 Is Nothing = False) Then
            Me.dt740_632.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_632"
        Me.EnforceConstraints = true

        Me.dt740_632 = New _740_632DataTable
        Me.Tables.Add(Me.dt740_632)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False
        
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False
        
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As DataTable In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _740_632() As _740_632DataTable
        Get
            Return Me.dt740_632
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet

        Dim ds As ds740_632 = CType(MyBase.Clone, ds740_632)


        ds.InitVars()
        Return ds

    End Function
    
    <DebuggerStepThrough()>  _
    Public Class _740_632DataTable
        Inherits DataTableBase
        Implements IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcCalc_P As DataColumn
        
        Private dcP90_Codice As DataColumn
        
        Private dcP90_Importo As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        Friend Sub New()
            MyBase.New("740_632")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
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
            Me.dcCalc_P = MyBase.Columns("Calc_P")
            Me.dcP90_Codice = MyBase.Columns("P90_Codice")
            Me.dcP90_Importo = MyBase.Columns("P90_Importo")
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
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcCalc_P = New DataColumn("Calc_P", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_P)
            Me.dcP90_Codice = New DataColumn("P90_Codice", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP90_Codice)
            Me.dcP90_Importo = New DataColumn("P90_Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP90_Importo)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New UniqueConstraint("Uqc740_632", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
        End Sub
        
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
        
        Public ReadOnly Property Calc_PColumn() As DataColumn
            Get
                Return Me.dcCalc_P
            End Get
        End Property
        
        Public ReadOnly Property P90_CodiceColumn() As DataColumn
            Get
                Return Me.dcP90_Codice
            End Get
        End Property
        
        Public ReadOnly Property P90_ImportoColumn() As DataColumn
            Get
                Return Me.dcP90_Importo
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
        
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_632Row
            Get
                Return CType(MyBase.Rows(index),_740_632Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable

            Dim dt As _740_632DataTable = CType(MyBase.Clone,_740_632DataTable)

            dt.InitVars()
            
            Return dt

        End Function
        
        Public Function New_740_632Row() As _740_632Row
            Return CType(MyBase.NewRow,_740_632Row)
        End Function
        
        Public Sub Remove_740_632Row(ByVal row As _740_632Row)
            MyBase.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_632Row(ByVal row As _740_632Row)
            MyBase.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _740_632Row(builder)

        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_632Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_632Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_632Row)
        End Function
        
    End Class
    
    <DebuggerStepThrough()>  _
    Public Class _740_632Row
        Inherits DataRowBase
        
        Private dt740_632 As _740_632DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_632 = CType(Me.Table,_740_632DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                With Me.dt740_632
                    Return MyBase.GetFieldString(Me(.FLAGColumn), .FLAGColumn.ColumnName)
                End With
            End Get
            Set
                With Me.dt740_632
                    MyBase.SetField(Me(.FLAGColumn), Value, .FLAGColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                With Me.dt740_632
                    Return MyBase.GetFieldString(Me(.DatVarColumn), .DatVarColumn.ColumnName)
                End With
            End Get
            Set
                With Me.dt740_632
                    MyBase.SetField(Me(.DatVarColumn), Value, .DatVarColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                With Me.dt740_632
                    Return MyBase.GetFieldString(Me(.OraVarColumn), .OraVarColumn.ColumnName)
                End With
            End Get
            Set
                With Me.dt740_632
                    MyBase.SetField(Me(.OraVarColumn), Value, .OraVarColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                With Me.dt740_632
                    Return MyBase.GetFieldString(Me(.FlagEditColumn), .FlagEditColumn.ColumnName)
                End With
            End Get
            Set
                With Me.dt740_632
                    MyBase.SetField(Me(.FlagEditColumn), Value, .FlagEditColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                With Me.dt740_632
                    Return MyBase.GetFieldString(Me(.ChiavePadreDicColumn), .ChiavePadreDicColumn.ColumnName)
                End With
            End Get
            Set
                With Me.dt740_632
                    MyBase.SetField(Me(.ChiavePadreDicColumn), Value, .ChiavePadreDicColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                With Me.dt740_632
                    Return MyBase.GetFieldString(Me(.ChiavePadreCustomColumn), .ChiavePadreCustomColumn.ColumnName)
                End With
            End Get
            Set
                With Me.dt740_632
                    MyBase.SetField(Me(.ChiavePadreCustomColumn), Value, .ChiavePadreCustomColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                With Me.dt740_632
                    Return MyBase.GetFieldString(Me(.ChiaveCustomColumn), .ChiaveCustomColumn.ColumnName)
                End With
            End Get
            Set
                With Me.dt740_632
                    MyBase.SetField(Me(.ChiaveCustomColumn), Value, .ChiaveCustomColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public Property Calc_P() As Short
            Get
                With Me.dt740_632
                    Return MyBase.GetFieldShort(Me(.Calc_PColumn), .Calc_PColumn.ColumnName)
                End With
            End Get
            Set
                With Me.dt740_632
                    MyBase.SetField(Me(.Calc_PColumn), Value, .Calc_PColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public Property P90_Codice() As Short
            Get
                With Me.dt740_632
                    Return MyBase.GetFieldShort(Me(.P90_CodiceColumn), .P90_CodiceColumn.ColumnName)
                End With
            End Get
            Set
                If ("0|1|2|3|6|7|8|9|10|11|12|13".Contains(Value.ToString()) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P90_Codice della tabella 740_632", Value.ToString))
                    Return
                End If

                With Me.dt740_632
                    MyBase.SetField(Me(.P90_CodiceColumn), Value, .P90_CodiceColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public Property P90_Importo() As Long
            Get
                With Me.dt740_632
                    Return MyBase.GetFieldlong(Me(.P90_ImportoColumn), .P90_ImportoColumn.ColumnName, false)
                End With
            End Get
            Set
                With Me.dt740_632
                    MyBase.SetField(Me(.P90_ImportoColumn), Value, .P90_ImportoColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public ReadOnly Property P90_Importo(ByVal bolNegative As Boolean) As Long
            Get
                With Me.dt740_632
                    Return MyBase.GetFieldlong(Me(.P90_ImportoColumn), .P90_ImportoColumn.ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                With Me.dt740_632
                    Return MyBase.GetFieldString(Me(.Sys_NumArcColumn), .Sys_NumArcColumn.ColumnName)
                End With
            End Get
            Set
                With Me.dt740_632
                    MyBase.SetField(Me(.Sys_NumArcColumn), Value, .Sys_NumArcColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                With Me.dt740_632
                    Return MyBase.GetFieldInt(Me(.Sys_IdentityColumn), .Sys_IdentityColumn.ColumnName)
                End With
            End Get
            Set
                With Me.dt740_632
                    MyBase.SetField(Me(.Sys_IdentityColumn), Value, .Sys_IdentityColumn.ColumnName)
                End With
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                With Me.dt740_632
                    Return MyBase.GetFieldInt(Me(.Sys_NumDicColumn), .Sys_NumDicColumn.ColumnName)
                End With
            End Get
            Set
                With Me.dt740_632
                    MyBase.SetField(Me(.Sys_NumDicColumn), Value, .Sys_NumDicColumn.ColumnName)
                End With
            End Set
        End Property
        
    End Class
    
End Class
