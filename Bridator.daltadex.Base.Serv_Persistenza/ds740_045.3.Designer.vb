Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_045
    Inherits DataSetBase
    
    
    Partial Public Class _740_045DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        
        Public ReadOnly Property N5_QuoCreColumn() As DataColumn
            Get
                Return Me.dcN5_QuoCre
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N5_UtiCreLim
        ''' </summary>
        Public ReadOnly Property N5_UtiCreLimColumn() As DataColumn
            Get
                Return Me.dcN5_UtiCreLim
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N5_EccImp
        ''' </summary>
        Public ReadOnly Property N5_EccImpColumn() As DataColumn
            Get
                Return Me.dcN5_EccImp
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N5_AccVers
        ''' </summary>
        Public ReadOnly Property N5_AccVersColumn() As DataColumn
            Get
                Return Me.dcN5_AccVers
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N5_QuoImp_Ires
        ''' </summary>
        Public ReadOnly Property N5_QuoImp_IresColumn() As DataColumn
            Get
                Return Me.dcN5_QuoImp_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N5_QuoMin
        ''' </summary>
        Public ReadOnly Property N5_QuoMinColumn() As DataColumn
            Get
                Return Me.dcN5_QuoMin
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N5_QuoMin_Ires
        ''' </summary>
        Public ReadOnly Property N5_QuoMin_IresColumn() As DataColumn
            Get
                Return Me.dcN5_QuoMin_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N5_DiCuiNoUti
        ''' </summary>
        Public ReadOnly Property N5_DiCuiNoUtiColumn() As DataColumn
            Get
                Return Me.dcN5_DiCuiNoUti
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N5_ACE
        ''' </summary>
        Public ReadOnly Property N5_ACEColumn() As DataColumn
            Get
                Return Me.dcN5_ACE
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N5_ImpContrEst
        ''' </summary>
        Public ReadOnly Property N5_ImpContrEstColumn() As DataColumn
            Get
                Return Me.dcN5_ImpContrEst
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N5_QuoRedImpSostCPB
        ''' </summary>
        Public ReadOnly Property N5_QuoRedImpSostCPBColumn() As DataColumn
            Get
                Return Me.dcN5_QuoRedImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoImpSostCPBColumn() As DataColumn
            Get
                Return Me.dcN5_QuoImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoRedEffettCPBColumn() As DataColumn
            Get
                Return Me.dcN5_QuoRedEffettCPB
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoSogliaCPBColumn() As DataColumn
            Get
                Return Me.dcN5_QuoSogliaCPB
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoMaggAccCPBColumn() As DataColumn
            Get
                Return Me.dcN5_QuoMaggAccCPB
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N5_RedEffettCPB_Ires
        ''' </summary>
        Public ReadOnly Property N5_RedEffettCPB_IresColumn() As DataColumn
            Get
                Return Me.dcN5_RedEffettCPB_Ires
            End Get
        End Property
        
        Public ReadOnly Property N6_CodAnaColumn() As DataColumn
            Get
                Return Me.dcN6_CodAna
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_DatVarAna
        ''' </summary>
        Public ReadOnly Property N6_DatVarAnaColumn() As DataColumn
            Get
                Return Me.dcN6_DatVarAna
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_OraVarAna
        ''' </summary>
        Public ReadOnly Property N6_OraVarAnaColumn() As DataColumn
            Get
                Return Me.dcN6_OraVarAna
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_DatVarCar
        ''' </summary>
        Public ReadOnly Property N6_DatVarCarColumn() As DataColumn
            Get
                Return Me.dcN6_DatVarCar
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_OraVarCar
        ''' </summary>
        Public ReadOnly Property N6_OraVarCarColumn() As DataColumn
            Get
                Return Me.dcN6_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N6_CodFisColumn() As DataColumn
            Get
                Return Me.dcN6_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N6_CognomeColumn() As DataColumn
            Get
                Return Me.dcN6_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N6_NomeColumn() As DataColumn
            Get
                Return Me.dcN6_Nome
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_Telefono
        ''' </summary>
        Public ReadOnly Property N6_TelefonoColumn() As DataColumn
            Get
                Return Me.dcN6_Telefono
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_CodComN
        ''' </summary>
        Public ReadOnly Property N6_CodComNColumn() As DataColumn
            Get
                Return Me.dcN6_CodComN
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_ComNas
        ''' </summary>
        Public ReadOnly Property N6_ComNasColumn() As DataColumn
            Get
                Return Me.dcN6_ComNas
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_ProNas
        ''' </summary>
        Public ReadOnly Property N6_ProNasColumn() As DataColumn
            Get
                Return Me.dcN6_ProNas
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_DatNas
        ''' </summary>
        Public ReadOnly Property N6_DatNasColumn() As DataColumn
            Get
                Return Me.dcN6_DatNas
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_Sesso
        ''' </summary>
        Public ReadOnly Property N6_SessoColumn() As DataColumn
            Get
                Return Me.dcN6_Sesso
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_CodComR
        ''' </summary>
        Public ReadOnly Property N6_CodComRColumn() As DataColumn
            Get
                Return Me.dcN6_CodComR
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_ComRes
        ''' </summary>
        Public ReadOnly Property N6_ComResColumn() As DataColumn
            Get
                Return Me.dcN6_ComRes
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_ProRes
        ''' </summary>
        Public ReadOnly Property N6_ProResColumn() As DataColumn
            Get
                Return Me.dcN6_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N6_IndResColumn() As DataColumn
            Get
                Return Me.dcN6_IndRes
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_CapRes
        ''' </summary>
        Public ReadOnly Property N6_CapResColumn() As DataColumn
            Get
                Return Me.dcN6_CapRes
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_CodComD
        ''' </summary>
        Public ReadOnly Property N6_CodComDColumn() As DataColumn
            Get
                Return Me.dcN6_CodComD
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_ComDom
        ''' </summary>
        Public ReadOnly Property N6_ComDomColumn() As DataColumn
            Get
                Return Me.dcN6_ComDom
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_ProDom
        ''' </summary>
        Public ReadOnly Property N6_ProDomColumn() As DataColumn
            Get
                Return Me.dcN6_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N6_IndDomColumn() As DataColumn
            Get
                Return Me.dcN6_IndDom
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_CapDom
        ''' </summary>
        Public ReadOnly Property N6_CapDomColumn() As DataColumn
            Get
                Return Me.dcN6_CapDom
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_Quota
        ''' </summary>
        Public ReadOnly Property N6_QuotaColumn() As DataColumn
            Get
                Return Me.dcN6_Quota
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_QuotaPer
        ''' </summary>
        Public ReadOnly Property N6_QuotaPerColumn() As DataColumn
            Get
                Return Me.dcN6_QuotaPer
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_GGPer
        ''' </summary>
        Public ReadOnly Property N6_GGPerColumn() As DataColumn
            Get
                Return Me.dcN6_GGPer
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_QuoImp
        ''' </summary>
        Public ReadOnly Property N6_QuoImpColumn() As DataColumn
            Get
                Return Me.dcN6_QuoImp
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_ReddEseZFU
        ''' </summary>
        Public ReadOnly Property N6_ReddEseZFUColumn() As DataColumn
            Get
                Return Me.dcN6_ReddEseZFU
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_QuoRit
        ''' </summary>
        Public ReadOnly Property N6_QuoRitColumn() As DataColumn
            Get
                Return Me.dcN6_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoCreColumn() As DataColumn
            Get
                Return Me.dcN6_QuoCre
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_UtiCreLim
        ''' </summary>
        Public ReadOnly Property N6_UtiCreLimColumn() As DataColumn
            Get
                Return Me.dcN6_UtiCreLim
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_EccImp
        ''' </summary>
        Public ReadOnly Property N6_EccImpColumn() As DataColumn
            Get
                Return Me.dcN6_EccImp
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_AccVers
        ''' </summary>
        Public ReadOnly Property N6_AccVersColumn() As DataColumn
            Get
                Return Me.dcN6_AccVers
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_QuoImp_Ires
        ''' </summary>
        Public ReadOnly Property N6_QuoImp_IresColumn() As DataColumn
            Get
                Return Me.dcN6_QuoImp_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_QuoMin
        ''' </summary>
        Public ReadOnly Property N6_QuoMinColumn() As DataColumn
            Get
                Return Me.dcN6_QuoMin
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_QuoMin_Ires
        ''' </summary>
        Public ReadOnly Property N6_QuoMin_IresColumn() As DataColumn
            Get
                Return Me.dcN6_QuoMin_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_DiCuiNoUti
        ''' </summary>
        Public ReadOnly Property N6_DiCuiNoUtiColumn() As DataColumn
            Get
                Return Me.dcN6_DiCuiNoUti
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_ACE
        ''' </summary>
        Public ReadOnly Property N6_ACEColumn() As DataColumn
            Get
                Return Me.dcN6_ACE
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_ImpContrEst
        ''' </summary>
        Public ReadOnly Property N6_ImpContrEstColumn() As DataColumn
            Get
                Return Me.dcN6_ImpContrEst
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_QuoRedImpSostCPB
        ''' </summary>
        Public ReadOnly Property N6_QuoRedImpSostCPBColumn() As DataColumn
            Get
                Return Me.dcN6_QuoRedImpSostCPB
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_QuoImpSostCPB
        ''' </summary>
        Public ReadOnly Property N6_QuoImpSostCPBColumn() As DataColumn
            Get
                Return Me.dcN6_QuoImpSostCPB
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_QuoRedEffettCPB
        ''' </summary>
        Public ReadOnly Property N6_QuoRedEffettCPBColumn() As DataColumn
            Get
                Return Me.dcN6_QuoRedEffettCPB
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoSogliaCPBColumn() As DataColumn
            Get
                Return Me.dcN6_QuoSogliaCPB
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoMaggAccCPBColumn() As DataColumn
            Get
                Return Me.dcN6_QuoMaggAccCPB
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_RedEffettCPB_Ires
        ''' </summary>
        Public ReadOnly Property N6_RedEffettCPB_IresColumn() As DataColumn
            Get
                Return Me.dcN6_RedEffettCPB_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: PerPart
        ''' </summary>
        Public ReadOnly Property PerPartColumn() As DataColumn
            Get
                Return Me.dcPerPart
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: ACE
        ''' </summary>
        Public ReadOnly Property ACEColumn() As DataColumn
            Get
                Return Me.dcACE
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: ReddEseZFU
        ''' </summary>
        Public ReadOnly Property ReddEseZFUColumn() As DataColumn
            Get
                Return Me.dcReddEseZFU
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: ReddAgeZES
        ''' </summary>
        Public ReadOnly Property ReddAgeZESColumn() As DataColumn
            Get
                Return Me.dcReddAgeZES
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: TotReddAgeZES
        ''' </summary>
        Public ReadOnly Property TotReddAgeZESColumn() As DataColumn
            Get
                Return Me.dcTotReddAgeZES
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N1_ReddAgeZES
        ''' </summary>
        Public ReadOnly Property N1_ReddAgeZESColumn() As DataColumn
            Get
                Return Me.dcN1_ReddAgeZES
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N2_ReddAgeZES
        ''' </summary>
        Public ReadOnly Property N2_ReddAgeZESColumn() As DataColumn
            Get
                Return Me.dcN2_ReddAgeZES
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N3_ReddAgeZES
        ''' </summary>
        Public ReadOnly Property N3_ReddAgeZESColumn() As DataColumn
            Get
                Return Me.dcN3_ReddAgeZES
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N4_ReddAgeZES
        ''' </summary>
        Public ReadOnly Property N4_ReddAgeZESColumn() As DataColumn
            Get
                Return Me.dcN4_ReddAgeZES
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N5_ReddAgeZES
        ''' </summary>
        Public ReadOnly Property N5_ReddAgeZESColumn() As DataColumn
            Get
                Return Me.dcN5_ReddAgeZES
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_ReddAgeZES
        ''' </summary>
        Public ReadOnly Property N6_ReddAgeZESColumn() As DataColumn
            Get
                Return Me.dcN6_ReddAgeZES
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: CredACEInn
        ''' </summary>
        Public ReadOnly Property CredACEInnColumn() As DataColumn
            Get
                Return Me.dcCredACEInn
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: TotCredACEInn
        ''' </summary>
        Public ReadOnly Property TotCredACEInnColumn() As DataColumn
            Get
                Return Me.dcTotCredACEInn
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N1_CredACEInn
        ''' </summary>
        Public ReadOnly Property N1_CredACEInnColumn() As DataColumn
            Get
                Return Me.dcN1_CredACEInn
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N2_CredACEInn
        ''' </summary>
        Public ReadOnly Property N2_CredACEInnColumn() As DataColumn
            Get
                Return Me.dcN2_CredACEInn
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N3_CredACEInn
        ''' </summary>
        Public ReadOnly Property N3_CredACEInnColumn() As DataColumn
            Get
                Return Me.dcN3_CredACEInn
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N4_CredACEInn
        ''' </summary>
        Public ReadOnly Property N4_CredACEInnColumn() As DataColumn
            Get
                Return Me.dcN4_CredACEInn
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N5_CredACEInn
        ''' </summary>
        Public ReadOnly Property N5_CredACEInnColumn() As DataColumn
            Get
                Return Me.dcN5_CredACEInn
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_CredACEInn
        ''' </summary>
        Public ReadOnly Property N6_CredACEInnColumn() As DataColumn
            Get
                Return Me.dcN6_CredACEInn
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: RecAgeZES
        ''' </summary>
        Public ReadOnly Property RecAgeZESColumn() As DataColumn
            Get
                Return Me.dcRecAgeZES
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: TotRecAgeZES
        ''' </summary>
        Public ReadOnly Property TotRecAgeZESColumn() As DataColumn
            Get
                Return Me.dcTotRecAgeZES
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N1_RecAgeZES
        ''' </summary>
        Public ReadOnly Property N1_RecAgeZESColumn() As DataColumn
            Get
                Return Me.dcN1_RecAgeZES
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N2_RecAgeZES
        ''' </summary>
        Public ReadOnly Property N2_RecAgeZESColumn() As DataColumn
            Get
                Return Me.dcN2_RecAgeZES
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N3_RecAgeZES
        ''' </summary>
        Public ReadOnly Property N3_RecAgeZESColumn() As DataColumn
            Get
                Return Me.dcN3_RecAgeZES
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N4_RecAgeZES
        ''' </summary>
        Public ReadOnly Property N4_RecAgeZESColumn() As DataColumn
            Get
                Return Me.dcN4_RecAgeZES
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N5_RecAgeZES
        ''' </summary>
        Public ReadOnly Property N5_RecAgeZESColumn() As DataColumn
            Get
                Return Me.dcN5_RecAgeZES
            End Get
        End Property
        
        ''' <summary>
        ''' Definizione Colonna: N6_RecAgeZES
        ''' </summary>
        Public ReadOnly Property N6_RecAgeZESColumn() As DataColumn
            Get
                Return Me.dcN6_RecAgeZES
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
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_045Row
            Get
                Return CType(Me.Rows(index),_740_045Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_045DataTable = CType(MyBase.Clone,_740_045DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_045Row() As _740_045Row
            Return CType(Me.NewRow,_740_045Row)
        End Function
        
        Public Sub Remove_740_045Row(ByVal row As _740_045Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_045Row(ByVal row As _740_045Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_045Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_045Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_045Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc}),_740_045Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <DebuggerStepThrough()>  _
    Partial Public Class _740_045Row
        Inherits DataRowBase
        
        Private dt740_045 As _740_045DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_045 = CType(Me.Table,_740_045DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_045.FLAGColumn), Me.dt740_045.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_045.FLAGColumn), value, Me.dt740_045.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_045.DatVarColumn), Me.dt740_045.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_045.DatVarColumn), value, Me.dt740_045.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_045.OraVarColumn), Me.dt740_045.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_045.OraVarColumn), value, Me.dt740_045.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_045.FlagEditColumn), Me.dt740_045.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_045.FlagEditColumn), value, Me.dt740_045.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_045.ChiavePadreDicColumn), Me.dt740_045.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_045.ChiavePadreDicColumn), value, Me.dt740_045.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_045.ChiavePadreCustomColumn), Me.dt740_045.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_045.ChiavePadreCustomColumn), value, Me.dt740_045.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_045.ChiaveCustomColumn), Me.dt740_045.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_045.ChiaveCustomColumn), value, Me.dt740_045.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_If() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_045.Calc_IfColumn), Me.dt740_045.Calc_IfColumn.ColumnName)
            End Get
            Set
                If "0|1".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_If della tabella 740_045", value.ToString))
                Else
                    MyBase.SetField(Me.Item(Me.dt740_045.Calc_IfColumn), value, Me.dt740_045.Calc_IfColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property CodifNew() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_045.CodifNewColumn), Me.dt740_045.CodifNewColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_045.CodifNewColumn), value, Me.dt740_045.CodifNewColumn.ColumnName)
            End Set
        End Property
        
        Public Property RedImp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_045.RedImpColumn), Me.dt740_045.RedImpColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_045.RedImpColumn), value, Me.dt740_045.RedImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_045.RedImpColumn), Me.dt740_045.RedImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ritenute() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_045.RitenuteColumn), Me.dt740_045.RitenuteColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_045.RitenuteColumn), value, Me.dt740_045.RitenuteColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ritenute(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_045.RitenuteColumn), Me.dt740_045.RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CredDiv() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_045.CredDivColumn), Me.dt740_045.CredDivColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_045.CredDivColumn), value, Me.dt740_045.CredDivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CredDiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_045.CredDivColumn), Me.dt740_045.CredDivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreLim() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_045.CreLimColumn), Me.dt740_045.CreLimColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_045.CreLimColumn), value, Me.dt740_045.CreLimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreLim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_045.CreLimColumn), Me.dt740_045.CreLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccImp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_045.EccImpColumn), Me.dt740_045.EccImpColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_045.EccImpColumn), value, Me.dt740_045.EccImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_045.EccImpColumn), Me.dt740_045.EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AccVers() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_045.AccVersColumn), Me.dt740_045.AccVersColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_045.AccVersColumn), value, Me.dt740_045.AccVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_045.AccVersColumn), Me.dt740_045.AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpContrEst() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_045.ImpContrEstColumn), Me.dt740_045.ImpContrEstColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me.Item(Me.dt740_045.ImpContrEstColumn), value, Me.dt740_045.ImpContrEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_045.ImpContrEstColumn), Me.dt740_045.ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
