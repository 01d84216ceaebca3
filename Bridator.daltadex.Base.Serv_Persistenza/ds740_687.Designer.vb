Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_687
    Inherits DataSetBase
    Private dt740_687 As _740_687DataTable
    '''<summary>
    '''Metodo costruttore
    '''</summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    '''<summary>
    '''Metodo costruttore utilizzato avanti la serializzazione
    '''</summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_687")) Is Nothing) Then
                Me.Tables.Add(New _740_687DataTable(ds.Tables("740_687")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)

    End Sub

    '''<summary>
    '''Metodo interno utilizzato x la valorizzazione dei membri dati
    '''</summary>
    Friend Sub InitVars()
        dt740_687 = CType(MyBase.Tables("740_687"), _740_687DataTable)
        If Not dt740_687 Is Nothing Then
            dt740_687.InitVars()
        End If
    End Sub

    '''<summary>
    '''Metodo che inizializza lo schema relazionale del dataset
    '''</summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_687"
        MyBase.EnforceConstraints = True
        dt740_687 = New _740_687DataTable()
        MyBase.Tables.Add(dt740_687)
    End Sub

    '''<summary>
    '''Metodo virtuale che può essere esteso e che serve a determinare se avvalorare o meno il contenuto della collezione Tabelle
    '''</summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    '''<summary>
    '''Metodo virtuale che può essere esteso e che serve a determinare se avvalorare o meno il contenuto della collezione Relazioni
    '''</summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    '''<summary>
    '''Iteratore che  partendo da un Type di una datatable, ne ritorna un'istanza
    '''</summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim I As System.Data.DataTable
        For Each I In MyBase.Tables
            If I.GetType.Equals(objtype) Then
                Return I
            End If
        Next
        Return Nothing
    End Function
    Public ReadOnly Property _740_687() As _740_687DataTable
        Get
            Return Me.dt740_687
        End Get
    End Property

    ''''<summary>
    '''Copia la struttura del dataset , compreso eventuali vincoli , chiavi etc.
    '''</summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim clonatozzo As ds740_687
        clonatozzo = CType(MyBase.Clone(), ds740_687)
        clonatozzo.InitVars()
        Return clonatozzo
    End Function

    '''<summary>
    '''Rappresenta la struttura della tabella 740.687 SQL per schema dizionario
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_687DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCS As DataColumn
        Private dcRedCS As DataColumn
        Private dcSpeCS As DataColumn
        Private dcCodiceCIN As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("740_687")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        '''<summary>
        '''richiamata internamente per settare la reference delle colonne
        '''</summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcCS = MyBase.Columns("CS")
            dcRedCS = MyBase.Columns("RedCS")
            dcSpeCS = MyBase.Columns("SpeCS")
            dcCodiceCIN = MyBase.Columns("CodiceCIN")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        '''<summary>
        '''richiamata internamente al new() per la creazione del modello relazionale
        '''</summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            dcCS = New DataColumn("CS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCS)
            dcRedCS = New DataColumn("RedCS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedCS)
            dcSpeCS = New DataColumn("SpeCS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSpeCS)
            dcCodiceCIN = New DataColumn("CodiceCIN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodiceCIN.MaxLength = 18
            MyBase.Columns.Add(dcCodiceCIN)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            Dim ux As New UniqueConstraint("Uqc740_687", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True)
            MyBase.Constraints.Add(ux)

        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property
        Public ReadOnly Property CSColumn() As DataColumn
            Get
                Return dcCS
            End Get
        End Property
        Public ReadOnly Property RedCSColumn() As DataColumn
            Get
                Return dcRedCS
            End Get
        End Property
        Public ReadOnly Property SpeCSColumn() As DataColumn
            Get
                Return dcSpeCS
            End Get
        End Property
        Public ReadOnly Property CodiceCINColumn() As DataColumn
            Get
                Return dcCodiceCIN
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property
        ''''<summary>
        ''' Visualizza il numero di righe contenute nella datatable
        '''</summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''''<summary>
        ''' consente l'accesso ridotto ad una linea nella collection delle righe
        '''</summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_687Row
            Get
                Return CType(Me.Rows(index), _740_687Row)
            End Get
        End Property

      ''''<summary>
      '''Copia la struttura della tabella. anche quà come il dataset valgono le considerazioni precedentemente fatte
      '''</summary>
      Public Overrides Function Clone() As System.Data.DataTable
         Dim dtCloned As _740_687DataTable
            dtCloned = CType(MyBase.Clone(), _740_687DataTable)
            dtCloned.InitVars()
            Return dtCloned
        End Function

        ''''<summary>
        ''' lancia la new sulla costruzione del nuovo schema row
        '''</summary>
        Public Function New_740_687Row() As _740_687Row
            Return CType(MyBase.NewRow, _740_687Row)
        End Function

        '''<summary>
        '''lancia un remove nella tabella di una determinata riga.
        '''</summary>
        Public Sub Remove_740_687Row(ByVal row As _740_687Row)
            MyBase.Rows.Remove(row)
        End Sub

        '''<summary>
        '''lancia un'aggiunta nella collection della tabella di una determinata riga
        '''</summary>
        Public Sub Add_740_687Row(ByVal row As _740_687Row)
            MyBase.Rows.Add(row)
        End Sub

        ''''<summary>
        ''' consente di eseguire  un qualsivoglia oggetto che applichi l'iterator IEnumerable
        ''' al contenuto  della collezione righe 
        '''</summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

 
        '''<summary>
        '''delegato dalla collection collateral, il quale valorizza la singola riga appena creata.
        '''</summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Dim r As New _740_687Row(builder)
            Return r
        End Function
        '''<summary> 
        '''richiamata dal  il NewEmptyRow
        '''</summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_687Row)
        End Function

        ''''<summary>
        '''ricerca e accesso ad una tabella in base a determinate chiavi individuate da PK = True in fase di inizializzazione del modello
        '''</summary>         
        Public Overloads Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_687Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_687Row)
        End Function

    End Class
    '''<summary>
    '''Rappresenta il tracciato record della tabella SQL 740.687 per schema dizionario
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_687Row
        Inherits DataRowBase
        Private dt740_687 As _740_687DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_687 = CType(Me.Table, _740_687DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                Dim o As Object = Me(Me.dt740_687.FLAGColumn)
                FLAG = MyBase.GetFieldString(o, Me.dt740_687.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_687.FLAGColumn), o) Then Me(Me.dt740_687.FLAGColumn) = o
            End Get
            Set(ByVal value As String)
                Dim o As Object = Me(Me.dt740_687.FLAGColumn)
                MyBase.SetField(Of String)(o, value, Me.dt740_687.FLAGColumn.ColumnName)
                Me(Me.dt740_687.FLAGColumn) = o
            End Set
        End Property


        Public Property DatVar() As String
            Get
                Dim o As Object = Me(Me.dt740_687.DatVarColumn)
                DatVar = MyBase.GetFieldString(o, Me.dt740_687.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_687.DatVarColumn), o) Then Me(Me.dt740_687.DatVarColumn) = o
            End Get
            Set(ByVal value As String)
                Dim o As Object = Me(Me.dt740_687.DatVarColumn)
                MyBase.SetField(Of String)(o, value, Me.dt740_687.DatVarColumn.ColumnName)
                Me(Me.dt740_687.DatVarColumn) = o
            End Set
        End Property


        Public Property OraVar() As String
            Get
                Dim o As Object = Me(Me.dt740_687.OraVarColumn)
                OraVar = MyBase.GetFieldString(o, Me.dt740_687.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_687.OraVarColumn), o) Then Me(Me.dt740_687.OraVarColumn) = o
            End Get
            Set(ByVal value As String)
                Dim o As Object = Me(Me.dt740_687.OraVarColumn)
                MyBase.SetField(Of String)(o, value, Me.dt740_687.OraVarColumn.ColumnName)
                Me(Me.dt740_687.OraVarColumn) = o
            End Set
        End Property


        Public Property FlagEdit() As String
            Get
                Dim o As Object = Me(Me.dt740_687.FlagEditColumn)
                FlagEdit = MyBase.GetFieldString(o, Me.dt740_687.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_687.FlagEditColumn), o) Then Me(Me.dt740_687.FlagEditColumn) = o
            End Get
            Set(ByVal value As String)
                Dim o As Object = Me(Me.dt740_687.FlagEditColumn)
                MyBase.SetField(Of String)(o, value, Me.dt740_687.FlagEditColumn.ColumnName)
                Me(Me.dt740_687.FlagEditColumn) = o
            End Set
        End Property


        Public Property ChiavePadreDic() As String
            Get
                Dim o As Object = Me(Me.dt740_687.ChiavePadreDicColumn)
                ChiavePadreDic = MyBase.GetFieldString(o, Me.dt740_687.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_687.ChiavePadreDicColumn), o) Then Me(Me.dt740_687.ChiavePadreDicColumn) = o
            End Get
            Set(ByVal value As String)
                Dim o As Object = Me(Me.dt740_687.ChiavePadreDicColumn)
                MyBase.SetField(Of String)(o, value, Me.dt740_687.ChiavePadreDicColumn.ColumnName)
                Me(Me.dt740_687.ChiavePadreDicColumn) = o
            End Set
        End Property


        Public Property ChiavePadreCustom() As String
            Get
                Dim o As Object = Me(Me.dt740_687.ChiavePadreCustomColumn)
                ChiavePadreCustom = MyBase.GetFieldString(o, Me.dt740_687.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_687.ChiavePadreCustomColumn), o) Then Me(Me.dt740_687.ChiavePadreCustomColumn) = o
            End Get
            Set(ByVal value As String)
                Dim o As Object = Me(Me.dt740_687.ChiavePadreCustomColumn)
                MyBase.SetField(Of String)(o, value, Me.dt740_687.ChiavePadreCustomColumn.ColumnName)
                Me(Me.dt740_687.ChiavePadreCustomColumn) = o
            End Set
        End Property


        Public Property ChiaveCustom() As String
            Get
                Dim o As Object = Me(Me.dt740_687.ChiaveCustomColumn)
                ChiaveCustom = MyBase.GetFieldString(o, Me.dt740_687.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_687.ChiaveCustomColumn), o) Then Me(Me.dt740_687.ChiaveCustomColumn) = o
            End Get
            Set(ByVal value As String)
                Dim o As Object = Me(Me.dt740_687.ChiaveCustomColumn)
                MyBase.SetField(Of String)(o, value, Me.dt740_687.ChiaveCustomColumn.ColumnName)
                Me(Me.dt740_687.ChiaveCustomColumn) = o
            End Set
        End Property


        Public Property Calcolo() As Short
            Get
                Dim o As Object = Me(Me.dt740_687.CalcoloColumn)
                Calcolo = MyBase.GetFieldShort(o, Me.dt740_687.CalcoloColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_687.CalcoloColumn), o) Then Me(Me.dt740_687.CalcoloColumn) = o
            End Get
            Set(ByVal value As Short)
                Dim o As Object = Me(Me.dt740_687.CalcoloColumn)
                MyBase.SetField(Of Short)(o, value, Me.dt740_687.CalcoloColumn.ColumnName)
                Me(Me.dt740_687.CalcoloColumn) = o
            End Set
        End Property


        Public Property CS() As Short
            Get
                Dim o As Object = Me(Me.dt740_687.CSColumn)
                CS = MyBase.GetFieldShort(o, Me.dt740_687.CSColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_687.CSColumn), o) Then Me(Me.dt740_687.CSColumn) = o
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS della tabella 740_687", value.ToString))
                Else
                    Dim o As Object = Me(Me.dt740_687.CSColumn)
                    MyBase.SetField(Of Short)(o, value, Me.dt740_687.CSColumn.ColumnName)
                    Me(Me.dt740_687.CSColumn) = o
                End If
            End Set
        End Property


        Public Property RedCS() As Long
            Get
                Dim o As Object = Me(Me.dt740_687.RedCSColumn)
                RedCS = MyBase.GetFieldlong(o, Me.dt740_687.RedCSColumn.ColumnName,False)
                If Not Object.Equals(Me(Me.dt740_687.RedCSColumn), o) Then Me(Me.dt740_687.RedCSColumn) = o
            End Get
            Set(ByVal value As Long)
                Dim o As Object = Me(Me.dt740_687.RedCSColumn)
                MyBase.SetField(Of Long)(o, value, Me.dt740_687.RedCSColumn.ColumnName)
                Me(Me.dt740_687.RedCSColumn) = o
            End Set
        End Property

        Public ReadOnly Property RedCS(ByVal bolNegative As Boolean) As Long
            Get
                Dim o As Object = Me(Me.dt740_687.RedCSColumn)
                RedCS = MyBase.GetFieldlong(o, Me.dt740_687.RedCSColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_687.RedCSColumn), o) Then Me(Me.dt740_687.RedCSColumn) = o
            End Get
        End Property


        Public Property SpeCS() As Long
            Get
                Dim o As Object = Me(Me.dt740_687.SpeCSColumn)
                SpeCS = MyBase.GetFieldlong(o, Me.dt740_687.SpeCSColumn.ColumnName,False)
                If Not Object.Equals(Me(Me.dt740_687.SpeCSColumn), o) Then Me(Me.dt740_687.SpeCSColumn) = o
            End Get
            Set(ByVal value As Long)
                Dim o As Object = Me(Me.dt740_687.SpeCSColumn)
                MyBase.SetField(Of Long)(o, value, Me.dt740_687.SpeCSColumn.ColumnName)
                Me(Me.dt740_687.SpeCSColumn) = o
            End Set
        End Property

        Public ReadOnly Property SpeCS(ByVal bolNegative As Boolean) As Long
            Get
                Dim o As Object = Me(Me.dt740_687.SpeCSColumn)
                SpeCS = MyBase.GetFieldlong(o, Me.dt740_687.SpeCSColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_687.SpeCSColumn), o) Then Me(Me.dt740_687.SpeCSColumn) = o
            End Get
        End Property

        Public Property CodiceCIN() As String
            Get
                Dim o As Object = Me(Me.dt740_687.CodiceCINColumn)
                CodiceCIN = MyBase.GetFieldString(o, Me.dt740_687.CodiceCINColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_687.CodiceCINColumn), o) Then Me(Me.dt740_687.CodiceCINColumn) = o
            End Get
            Set(ByVal value As String)
                Dim o As Object = Me(Me.dt740_687.CodiceCINColumn)
                MyBase.SetField(Of String)(o, value, Me.dt740_687.CodiceCINColumn.ColumnName)
                Me(Me.dt740_687.CodiceCINColumn) = o
            End Set
        End Property


        Public Property Sys_NumArc() As String
            Get
                Dim o As Object = Me(Me.dt740_687.Sys_NumArcColumn)
                Sys_NumArc = MyBase.GetFieldString(o, Me.dt740_687.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_687.Sys_NumArcColumn), o) Then Me(Me.dt740_687.Sys_NumArcColumn) = o
            End Get
            Set(ByVal value As String)
                Dim o As Object = Me(Me.dt740_687.Sys_NumArcColumn)
                MyBase.SetField(Of String)(o, value, Me.dt740_687.Sys_NumArcColumn.ColumnName)
                Me(Me.dt740_687.Sys_NumArcColumn) = o
            End Set
        End Property


        Public Property Sys_Identity() As Integer
            Get
                Dim o As Object = Me(Me.dt740_687.Sys_IdentityColumn)
                Sys_Identity = MyBase.GetFieldInt(o, Me.dt740_687.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_687.Sys_IdentityColumn), o) Then Me(Me.dt740_687.Sys_IdentityColumn) = o
            End Get
            Set(ByVal value As Integer)
                Dim o As Object = Me(Me.dt740_687.Sys_IdentityColumn)
                MyBase.SetField(Of Integer)(o, value, Me.dt740_687.Sys_IdentityColumn.ColumnName)
                Me(Me.dt740_687.Sys_IdentityColumn) = o
            End Set
        End Property


        Public Property Sys_NumDic() As Integer
            Get
                Dim o As Object = Me(Me.dt740_687.Sys_NumDicColumn)
                Sys_NumDic = MyBase.GetFieldInt(o, Me.dt740_687.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_687.Sys_NumDicColumn), o) Then Me(Me.dt740_687.Sys_NumDicColumn) = o
            End Get
            Set(ByVal value As Integer)
                Dim o As Object = Me(Me.dt740_687.Sys_NumDicColumn)
                MyBase.SetField(Of Integer)(o, value, Me.dt740_687.Sys_NumDicColumn.ColumnName)
                Me(Me.dt740_687.Sys_NumDicColumn) = o
            End Set
        End Property


 End Class
 End Class
