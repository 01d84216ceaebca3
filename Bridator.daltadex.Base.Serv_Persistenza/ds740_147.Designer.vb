Option Strict Off
Option Explicit On

<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_147
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt740_147 As _740_147DataTable
    
    Public Sub New()
        MyBase.New
        
        InitClass
    End Sub
    
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        
        '##add start
        'vedo se xschema e' valorizzato
        Dim Xds740_147 As String = info.GetValue("XmlSchema", GetType(System.String))
        If Not Xds740_147 Is Nothing Then
            'istanzio il dataset
            Dim clsds As New System.Data.DataSet
            'scodifico definizione colonne (xschema)
            clsds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(Xds740_147)))
            'leggo le diverse tabelle coinvolte e valorizzo in sequenza
            If Not clsds.Tables("740_147") Is Nothing Then
                Me.Tables.Add(New _740_147DataTable(clsds.Tables("740_147")))
            End If
            'scodifico gli attributi specifici
            Me.DataSetName = clsds.DataSetName
            Me.EnforceConstraints = clsds.EnforceConstraints
            'ripristino le relazioni
            Me.Merge(clsds, False, System.Data.MissingSchemaAction.Add)
            'ricostruisco il riferimento alle tabelle
            Me.InitVars()
        Else
            'inizializzo la struttura del dataset
            Me.InitClass()
        End If
        're-cupero il resto
        Me.GetSerializationData(info, context)
        '##add end
    End Sub
    
    Friend Sub InitVars()
        Me.dt740_147 = CType(MyBase.Tables("740_147"),_740_147DataTable)
        If Not (Me.dt740_147) Is Nothing Then
            Me.dt740_147.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds740_147"
        Me.EnforceConstraints = true
        Me.dt740_147 = New _740_147DataTable
        MyBase.Tables.Add(Me.dt740_147)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    '##### funzione che torna la tabella applicativa #####
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
      Dim objTable As System.Data.DataTable
      For Each objTable In Me.Tables
        If Object.Equals(objTable.GetType, objtype) Then
          Return objTable
        End If
      Next
      Return Nothing
    End Function
    
    '##### proprietà che tornano le tabelle applicativa #####
    Public ReadOnly Property _740_147() As _740_147DataTable
        Get
            Return Me.dt740_147
        End Get
    End Property
    
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_147 = CType(MyBase.Clone,ds740_147)
        cln.InitVars
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_147DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As System.Data.DataColumn
        
        Private dcDatVar As System.Data.DataColumn
        
        Private dcOraVar As System.Data.DataColumn
        
        Private dcFlagEdit As System.Data.DataColumn
        
        Private dcChiavePadreDic As System.Data.DataColumn
        
        Private dcChiavePadreCustom As System.Data.DataColumn
        
        Private dcChiaveCustom As System.Data.DataColumn
        
        Private dcP24Istituz As System.Data.DataColumn
        
        Private dcP24_IstRelDest As System.Data.DataColumn
        
        Private dcP24ImpCalc As System.Data.DataColumn
        
        Private dcSys_NumArc As System.Data.DataColumn
        
        Private dcSys_Identity As System.Data.DataColumn
        
        Private dcSys_NumDic As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("740_147")
            Me.InitClass
            '##custom code start
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
            '##custom code end
        End Sub
        
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            '##custom code start
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
            '##custom code end
        End Sub
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcP24Istituz = MyBase.Columns("P24Istituz")
            Me.dcP24_IstRelDest = MyBase.Columns("P24_IstRelDest")
            Me.dcP24ImpCalc = MyBase.Columns("P24ImpCalc")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcP24Istituz = New System.Data.DataColumn("P24Istituz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP24Istituz)
            Me.dcP24_IstRelDest = New System.Data.DataColumn("P24_IstRelDest", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP24_IstRelDest)
            Me.dcP24ImpCalc = New System.Data.DataColumn("P24ImpCalc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP24ImpCalc)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Dim pk As System.Data.DataColumn() = New System.Data.DataColumn(4) {}
            pk(0) = Me.dcChiavePadreDic
            pk(1) = Me.dcChiavePadreCustom
            pk(2) = Me.dcChiaveCustom
            pk(3) = Me.dcSys_NumArc
            pk(4) = Me.dcSys_Identity
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_147", pk, true))
        End Sub
        
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property P24IstituzColumn() As System.Data.DataColumn
            Get
                Return Me.dcP24Istituz
            End Get
        End Property
        
        Public ReadOnly Property P24_IstRelDestColumn() As System.Data.DataColumn
            Get
                Return Me.dcP24_IstRelDest
            End Get
        End Property
        
        Public ReadOnly Property P24ImpCalcColumn() As System.Data.DataColumn
            Get
                Return Me.dcP24ImpCalc
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        '##### proprietà che torna il num di righe della tabella #####
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        
        '##### proprietà che torna la riga della tabella alla posizione (index) #####
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_147Row
            Get
                Return CType(Me.Rows(index),_740_147Row)
            End Get
        End Property
        
        '##### funzione che crea (CLONA) la tabella #####
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_147DataTable = CType(MyBase.Clone,_740_147DataTable)
            cln.InitVars
            Return cln
        End Function
        
        '##### funzione che crea una nuova riga della tabella #####
        Public Function New_740_147Row() As _740_147Row
            Return CType(Me.NewRow,_740_147Row)
        End Function
        
        '##### funzione che toglie una riga della tabella #####
        Public Sub Remove_740_147Row(ByVal row As _740_147Row)
            Me.Rows.Remove(row)
        End Sub
        
        '##### funzione che aggiunge una riga della tabella #####
        Public Sub Add_740_147Row(ByVal row As _740_147Row)
            Me.Rows.Add(row)
        End Sub
        
        '##### Implemetazione del metodo del Ienumerable #####
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_147Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_147Row)
        End Function
        
        '##### funzione che cerca una riga della tabella usando la chiave univoca #####
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _740_147Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_147Row)
        End Function
        
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_147Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_147 As _740_147DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_147 = CType(Me.Table,_740_147DataTable)
        End Sub
        
        '##### FIELD PROPERTIES #####
        Public Property FLAG() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_147.FLAGColumn), Me.dt740_147.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt740_147.FLAGColumn), value, Me.dt740_147.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_147.DatVarColumn), Me.dt740_147.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt740_147.DatVarColumn), value, Me.dt740_147.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_147.OraVarColumn), Me.dt740_147.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt740_147.OraVarColumn), value, Me.dt740_147.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_147.FlagEditColumn), Me.dt740_147.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt740_147.FlagEditColumn), value, Me.dt740_147.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_147.ChiavePadreDicColumn), Me.dt740_147.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt740_147.ChiavePadreDicColumn), value, Me.dt740_147.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_147.ChiavePadreCustomColumn), Me.dt740_147.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt740_147.ChiavePadreCustomColumn), value, Me.dt740_147.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_147.ChiaveCustomColumn), Me.dt740_147.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt740_147.ChiaveCustomColumn), value, Me.dt740_147.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property P24Istituz() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_147.P24IstituzColumn), Me.dt740_147.P24IstituzColumn.ColumnName, false)
            End Get
            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(Me.dt740_147.P24IstituzColumn), value, Me.dt740_147.P24IstituzColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P24Istituz(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_147.P24IstituzColumn), Me.dt740_147.P24IstituzColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P24_IstRelDest() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_147.P24_IstRelDestColumn), Me.dt740_147.P24_IstRelDestColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                If "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14".Contains(value.ToString) Then
                    MyBase.SetField(Me(Me.dt740_147.P24_IstRelDestColumn), value, Me.dt740_147.P24_IstRelDestColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P24_IstRelDest della tabella 740_147", value.ToString))
                End If
            End Set
        End Property
        
        Public Property P24ImpCalc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_147.P24ImpCalcColumn), Me.dt740_147.P24ImpCalcColumn.ColumnName, false)
            End Get
            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(Me.dt740_147.P24ImpCalcColumn), value, Me.dt740_147.P24ImpCalcColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P24ImpCalc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_147.P24ImpCalcColumn), Me.dt740_147.P24ImpCalcColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_NumArc() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_147.Sys_NumArcColumn), Me.dt740_147.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt740_147.Sys_NumArcColumn), value, Me.dt740_147.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_147.Sys_IdentityColumn), Me.dt740_147.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                MyBase.SetField(Me(Me.dt740_147.Sys_IdentityColumn), value, Me.dt740_147.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_147.Sys_NumDicColumn), Me.dt740_147.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                MyBase.SetField(Me(Me.dt740_147.Sys_NumDicColumn), value, Me.dt740_147.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
