Option Strict Off
Option Explicit On

Partial Public Class ds740_073
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_073DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property N5_QuoCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuoCre
            End Get
        End Property
        
        Public ReadOnly Property N5_UtiCreLimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_UtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property N5_EccImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_EccImp
            End Get
        End Property
        
        Public ReadOnly Property N5_AccVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_AccVers
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoImp_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuoImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuoMin
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoMin_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuoMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property N5_DiCuiNoUtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_DiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property N5_ACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_ACE
            End Get
        End Property
        
        Public ReadOnly Property N5_ImpContrEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_ImpContrEst
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoRedImpSostCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuoRedImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoImpSostCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuoImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoRedEffettCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuoRedEffettCPB
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoSogliaCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuoSogliaCPB
            End Get
        End Property
        
        Public ReadOnly Property N5_QuoMaggAccCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_QuoMaggAccCPB
            End Get
        End Property
        
        Public ReadOnly Property N5_RedEffettCPB_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_RedEffettCPB_Ires
            End Get
        End Property
        
        Public ReadOnly Property N6_CodAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CodAna
            End Get
        End Property
        
        Public ReadOnly Property N6_DatVarAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_DatVarAna
            End Get
        End Property
        
        Public ReadOnly Property N6_OraVarAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_OraVarAna
            End Get
        End Property
        
        Public ReadOnly Property N6_DatVarCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_DatVarCar
            End Get
        End Property
        
        Public ReadOnly Property N6_OraVarCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_OraVarCar
            End Get
        End Property
        
        Public ReadOnly Property N6_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CodFis
            End Get
        End Property
        
        Public ReadOnly Property N6_CognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_Cognome
            End Get
        End Property
        
        Public ReadOnly Property N6_NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_Nome
            End Get
        End Property
        
        Public ReadOnly Property N6_TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_Telefono
            End Get
        End Property
        
        Public ReadOnly Property N6_CodComNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CodComN
            End Get
        End Property
        
        Public ReadOnly Property N6_ComNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ComNas
            End Get
        End Property
        
        Public ReadOnly Property N6_ProNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ProNas
            End Get
        End Property
        
        Public ReadOnly Property N6_DatNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_DatNas
            End Get
        End Property
        
        Public ReadOnly Property N6_SessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_Sesso
            End Get
        End Property
        
        Public ReadOnly Property N6_CodComRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CodComR
            End Get
        End Property
        
        Public ReadOnly Property N6_ComResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ComRes
            End Get
        End Property
        
        Public ReadOnly Property N6_ProResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ProRes
            End Get
        End Property
        
        Public ReadOnly Property N6_IndResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_IndRes
            End Get
        End Property
        
        Public ReadOnly Property N6_CapResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CapRes
            End Get
        End Property
        
        Public ReadOnly Property N6_CodComDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CodComD
            End Get
        End Property
        
        Public ReadOnly Property N6_ComDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ComDom
            End Get
        End Property
        
        Public ReadOnly Property N6_ProDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ProDom
            End Get
        End Property
        
        Public ReadOnly Property N6_IndDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_IndDom
            End Get
        End Property
        
        Public ReadOnly Property N6_CapDomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CapDom
            End Get
        End Property
        
        Public ReadOnly Property N6_QuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_Quota
            End Get
        End Property
        
        Public ReadOnly Property N6_QuotaPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuotaPer
            End Get
        End Property
        
        Public ReadOnly Property N6_GGPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_GGPer
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuoImp
            End Get
        End Property
        
        Public ReadOnly Property N6_ReddEseZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoRitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuoRit
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuoCre
            End Get
        End Property
        
        Public ReadOnly Property N6_UtiCreLimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_UtiCreLim
            End Get
        End Property
        
        Public ReadOnly Property N6_EccImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_EccImp
            End Get
        End Property
        
        Public ReadOnly Property N6_AccVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_AccVers
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoImp_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuoImp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuoMin
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoMin_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuoMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property N6_DiCuiNoUtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_DiCuiNoUti
            End Get
        End Property
        
        Public ReadOnly Property N6_ACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ACE
            End Get
        End Property
        
        Public ReadOnly Property N6_ImpContrEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ImpContrEst
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoRedImpSostCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuoRedImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoImpSostCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuoImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoRedEffettCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuoRedEffettCPB
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoSogliaCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuoSogliaCPB
            End Get
        End Property
        
        Public ReadOnly Property N6_QuoMaggAccCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_QuoMaggAccCPB
            End Get
        End Property
        
        Public ReadOnly Property N6_RedEffettCPB_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_RedEffettCPB_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerPartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerPart
            End Get
        End Property
        
        Public ReadOnly Property ACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcACE
            End Get
        End Property
        
        Public ReadOnly Property ReddEseZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddEseZFU
            End Get
        End Property
        
        Public ReadOnly Property ReddAgeZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddAgeZES
            End Get
        End Property
        
        Public ReadOnly Property TotReddAgeZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotReddAgeZES
            End Get
        End Property
        
        Public ReadOnly Property N1_ReddAgeZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_ReddAgeZES
            End Get
        End Property
        
        Public ReadOnly Property N2_ReddAgeZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_ReddAgeZES
            End Get
        End Property
        
        Public ReadOnly Property N3_ReddAgeZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_ReddAgeZES
            End Get
        End Property
        
        Public ReadOnly Property N4_ReddAgeZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_ReddAgeZES
            End Get
        End Property
        
        Public ReadOnly Property N5_ReddAgeZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_ReddAgeZES
            End Get
        End Property
        
        Public ReadOnly Property N6_ReddAgeZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_ReddAgeZES
            End Get
        End Property
        
        Public ReadOnly Property CredACEInnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredACEInn
            End Get
        End Property
        
        Public ReadOnly Property TotCredACEInnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCredACEInn
            End Get
        End Property
        
        Public ReadOnly Property N1_CredACEInnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_CredACEInn
            End Get
        End Property
        
        Public ReadOnly Property N2_CredACEInnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_CredACEInn
            End Get
        End Property
        
        Public ReadOnly Property N3_CredACEInnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_CredACEInn
            End Get
        End Property
        
        Public ReadOnly Property N4_CredACEInnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_CredACEInn
            End Get
        End Property
        
        Public ReadOnly Property N5_CredACEInnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_CredACEInn
            End Get
        End Property
        
        Public ReadOnly Property N6_CredACEInnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_CredACEInn
            End Get
        End Property
        
        Public ReadOnly Property RecAgeZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRecAgeZES
            End Get
        End Property
        
        Public ReadOnly Property TotRecAgeZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotRecAgeZES
            End Get
        End Property
        
        Public ReadOnly Property N1_RecAgeZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1_RecAgeZES
            End Get
        End Property
        
        Public ReadOnly Property N2_RecAgeZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2_RecAgeZES
            End Get
        End Property
        
        Public ReadOnly Property N3_RecAgeZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_RecAgeZES
            End Get
        End Property
        
        Public ReadOnly Property N4_RecAgeZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4_RecAgeZES
            End Get
        End Property
        
        Public ReadOnly Property N5_RecAgeZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_RecAgeZES
            End Get
        End Property
        
        Public ReadOnly Property N6_RecAgeZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6_RecAgeZES
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_073Row
            Get
                Return CType(Me.Rows(index),_740_073Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_073DataTable = CType(MyBase.Clone,_740_073DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_740_073Row() As _740_073Row
            Return CType(Me.NewRow,_740_073Row)
        End Function
        
        Public Sub Remove_740_073Row(ByVal row As _740_073Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_740_073Row(ByVal row As _740_073Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_073Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_073Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_073Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc}),_740_073Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _740_073Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_073 As _740_073DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_073 = CType(Me.Table,_740_073DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_073.FLAGColumn), Me.dt740_073.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_073.FLAGColumn), Value, Me.dt740_073.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_073.DatVarColumn), Me.dt740_073.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_073.DatVarColumn), Value, Me.dt740_073.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_073.OraVarColumn), Me.dt740_073.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_073.OraVarColumn), Value, Me.dt740_073.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_073.FlagEditColumn), Me.dt740_073.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_073.FlagEditColumn), Value, Me.dt740_073.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_073.ChiavePadreDicColumn), Me.dt740_073.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_073.ChiavePadreDicColumn), Value, Me.dt740_073.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_073.ChiavePadreCustomColumn), Me.dt740_073.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_073.ChiavePadreCustomColumn), Value, Me.dt740_073.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_073.ChiaveCustomColumn), Me.dt740_073.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_073.ChiaveCustomColumn), Value, Me.dt740_073.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_If() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_073.Calc_IfColumn), Me.dt740_073.Calc_IfColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_If della tabella 740_073", Value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt740_073.Calc_IfColumn), Value, Me.dt740_073.Calc_IfColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodifNew() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_073.CodifNewColumn), Me.dt740_073.CodifNewColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_073.CodifNewColumn), Value, Me.dt740_073.CodifNewColumn.ColumnName)
            End Set
        End Property
        
        Public Property RedImp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_073.RedImpColumn), Me.dt740_073.RedImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_073.RedImpColumn), Value, Me.dt740_073.RedImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_073.RedImpColumn), Me.dt740_073.RedImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ritenute() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_073.RitenuteColumn), Me.dt740_073.RitenuteColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_073.RitenuteColumn), Value, Me.dt740_073.RitenuteColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ritenute(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_073.RitenuteColumn), Me.dt740_073.RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CredDiv() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_073.CredDivColumn), Me.dt740_073.CredDivColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_073.CredDivColumn), Value, Me.dt740_073.CredDivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CredDiv(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_073.CredDivColumn), Me.dt740_073.CredDivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreLim() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_073.CreLimColumn), Me.dt740_073.CreLimColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_073.CreLimColumn), Value, Me.dt740_073.CreLimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreLim(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_073.CreLimColumn), Me.dt740_073.CreLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccImp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_073.EccImpColumn), Me.dt740_073.EccImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_073.EccImpColumn), Value, Me.dt740_073.EccImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_073.EccImpColumn), Me.dt740_073.EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AccVers() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_073.AccVersColumn), Me.dt740_073.AccVersColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_073.AccVersColumn), Value, Me.dt740_073.AccVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_073.AccVersColumn), Me.dt740_073.AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpContrEst() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_073.ImpContrEstColumn), Me.dt740_073.ImpContrEstColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_073.ImpContrEstColumn), Value, Me.dt740_073.ImpContrEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_073.ImpContrEstColumn), Me.dt740_073.ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
