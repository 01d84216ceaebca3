Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.Data
Imports System.Diagnostics

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
	Inherits DataSetBase

	#Region " _IMP_001DataTable "
    Partial Public Class _IMP_001DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Public ReadOnly Property TipoDichSemp770Column() As DataColumn
            Get
                Return Me.dcTipoDichSemp770
            End Get
        End Property

        Public ReadOnly Property CorrIntParz770Column() As DataColumn
            Get
                Return Me.dcCorrIntParz770
            End Get
        End Property

        Public ReadOnly Property TipoDichIrapColumn() As DataColumn
            Get
                Return Me.dcTipoDichIrap
            End Get
        End Property

        Public ReadOnly Property TipoDichCNMColumn() As DataColumn
            Get
                Return Me.dcTipoDichCNM
            End Get
        End Property

        Public ReadOnly Property IniPerColumn() As DataColumn
            Get
                Return Me.dcIniPer
            End Get
        End Property

        Public ReadOnly Property FinPerColumn() As DataColumn
            Get
                Return Me.dcFinPer
            End Get
        End Property

        Public ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return Me.dcSimulazione
            End Get
        End Property

        Public ReadOnly Property PrgTipoDichCNMColumn() As DataColumn
            Get
                Return Me.dcPrgTipoDichCNM
            End Get
        End Property

        Public ReadOnly Property FisDivColumn() As DataColumn
            Get
                Return Me.dcFisDiv
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property

        Public ReadOnly Property ParIvaColumn() As DataColumn
            Get
                Return Me.dcParIva
            End Get
        End Property

        Public ReadOnly Property TelefonoColumn() As DataColumn
            Get
                Return Me.dcTelefono
            End Get
        End Property

        Public ReadOnly Property FaxColumn() As DataColumn
            Get
                Return Me.dcFax
            End Get
        End Property

        Public ReadOnly Property NumRegImpColumn() As DataColumn
            Get
                Return Me.dcNumRegImp
            End Get
        End Property

        Public ReadOnly Property AliIresColumn() As DataColumn
            Get
                Return Me.dcAliIres
            End Get
        End Property

        Public ReadOnly Property AliIrapColumn() As DataColumn
            Get
                Return Me.dcAliIrap
            End Get
        End Property

        Public ReadOnly Property CognomeColumn() As DataColumn
            Get
                Return Me.dcCognome
            End Get
        End Property

        Public ReadOnly Property NomeColumn() As DataColumn
            Get
                Return Me.dcNome
            End Get
        End Property

        Public ReadOnly Property CittadColumn() As DataColumn
            Get
                Return Me.dcCittad
            End Get
        End Property

        Public ReadOnly Property DatNasColumn() As DataColumn
            Get
                Return Me.dcDatNas
            End Get
        End Property

        Public ReadOnly Property SessoColumn() As DataColumn
            Get
                Return Me.dcSesso
            End Get
        End Property

        Public ReadOnly Property CodComNasColumn() As DataColumn
            Get
                Return Me.dcCodComNas
            End Get
        End Property

        Public ReadOnly Property ComNasColumn() As DataColumn
            Get
                Return Me.dcComNas
            End Get
        End Property

        Public ReadOnly Property ProNasColumn() As DataColumn
            Get
                Return Me.dcProNas
            End Get
        End Property

        Public ReadOnly Property SiglaColumn() As DataColumn
            Get
                Return Me.dcSigla
            End Get
        End Property

        Public ReadOnly Property StaEstColumn() As DataColumn
            Get
                Return Me.dcStaEst
            End Get
        End Property

        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return Me.dcCodEst
            End Get
        End Property

        Public ReadOnly Property FisEstColumn() As DataColumn
            Get
                Return Me.dcFisEst
            End Get
        End Property

        Public ReadOnly Property RagSocColumn() As DataColumn
            Get
                Return Me.dcRagSoc
            End Get
        End Property

        Public ReadOnly Property CodComFisColumn() As DataColumn
            Get
                Return Me.dcCodComFis
            End Get
        End Property

        Public ReadOnly Property ComFisColumn() As DataColumn
            Get
                Return Me.dcComFis
            End Get
        End Property

        Public ReadOnly Property ProFisColumn() As DataColumn
            Get
                Return Me.dcProFis
            End Get
        End Property

        Public ReadOnly Property IndFisColumn() As DataColumn
            Get
                Return Me.dcIndFis
            End Get
        End Property

        Public ReadOnly Property CapFisColumn() As DataColumn
            Get
                Return Me.dcCapFis
            End Get
        End Property

        Public ReadOnly Property CodComForColumn() As DataColumn
            Get
                Return Me.dcCodComFor
            End Get
        End Property

        Public ReadOnly Property ComForColumn() As DataColumn
            Get
                Return Me.dcComFor
            End Get
        End Property

        Public ReadOnly Property ProForColumn() As DataColumn
            Get
                Return Me.dcProFor
            End Get
        End Property

        Public ReadOnly Property IndForColumn() As DataColumn
            Get
                Return Me.dcIndFor
            End Get
        End Property

        Public ReadOnly Property CapForColumn() As DataColumn
            Get
                Return Me.dcCapFor
            End Get
        End Property

        Public ReadOnly Property RifConvColumn() As DataColumn
            Get
                Return Me.dcRifConv
            End Get
        End Property

        Public ReadOnly Property CalcAliIresColumn() As DataColumn
            Get
                Return Me.dcCalcAliIres
            End Get
        End Property

        Public ReadOnly Property IRES_2_1Column() As DataColumn
            Get
                Return Me.dcIRES_2_1
            End Get
        End Property

        Public ReadOnly Property IRES_2_2Column() As DataColumn
            Get
                Return Me.dcIRES_2_2
            End Get
        End Property

        Public ReadOnly Property IRES_2_3Column() As DataColumn
            Get
                Return Me.dcIRES_2_3
            End Get
        End Property

        Public ReadOnly Property IRES_2_4Column() As DataColumn
            Get
                Return Me.dcIRES_2_4
            End Get
        End Property

        Public ReadOnly Property IRES_2_5Column() As DataColumn
            Get
                Return Me.dcIRES_2_5
            End Get
        End Property

        Public ReadOnly Property IRES_2_6Column() As DataColumn
            Get
                Return Me.dcIRES_2_6
            End Get
        End Property

        Public ReadOnly Property IRES_1_1Column() As DataColumn
            Get
                Return Me.dcIRES_1_1
            End Get
        End Property

        Public ReadOnly Property IRES_1_2Column() As DataColumn
            Get
                Return Me.dcIRES_1_2
            End Get
        End Property

        Public ReadOnly Property IRES_1_3Column() As DataColumn
            Get
                Return Me.dcIRES_1_3
            End Get
        End Property

        Public ReadOnly Property IRES_1_4Column() As DataColumn
            Get
                Return Me.dcIRES_1_4
            End Get
        End Property

        Public ReadOnly Property IRES_1_5Column() As DataColumn
            Get
                Return Me.dcIRES_1_5
            End Get
        End Property

        Public ReadOnly Property IRES_1_6Column() As DataColumn
            Get
                Return Me.dcIRES_1_6
            End Get
        End Property

        Public ReadOnly Property CalcAliIrapColumn() As DataColumn
            Get
                Return Me.dcCalcAliIrap
            End Get
        End Property

        Public ReadOnly Property Ali_2_1Column() As DataColumn
            Get
                Return Me.dcAli_2_1
            End Get
        End Property

        Public ReadOnly Property Ali_2_2Column() As DataColumn
            Get
                Return Me.dcAli_2_2
            End Get
        End Property

        Public ReadOnly Property Ali_2_3Column() As DataColumn
            Get
                Return Me.dcAli_2_3
            End Get
        End Property

        Public ReadOnly Property Ali_2_4Column() As DataColumn
            Get
                Return Me.dcAli_2_4
            End Get
        End Property

        Public ReadOnly Property Ali_2_5Column() As DataColumn
            Get
                Return Me.dcAli_2_5
            End Get
        End Property

        Public ReadOnly Property Ali_2_6Column() As DataColumn
            Get
                Return Me.dcAli_2_6
            End Get
        End Property

        Public ReadOnly Property Ali_1_1Column() As DataColumn
            Get
                Return Me.dcAli_1_1
            End Get
        End Property

        Public ReadOnly Property Ali_1_2Column() As DataColumn
            Get
                Return Me.dcAli_1_2
            End Get
        End Property

        Public ReadOnly Property Ali_1_3Column() As DataColumn
            Get
                Return Me.dcAli_1_3
            End Get
        End Property

        Public ReadOnly Property Ali_1_4Column() As DataColumn
            Get
                Return Me.dcAli_1_4
            End Get
        End Property

        Public ReadOnly Property Ali_1_5Column() As DataColumn
            Get
                Return Me.dcAli_1_5
            End Get
        End Property

        Public ReadOnly Property Ali_1_6Column() As DataColumn
            Get
                Return Me.dcAli_1_6
            End Get
        End Property

        Public ReadOnly Property LiqFallColumn() As DataColumn
            Get
                Return Me.dcLiqFall
            End Get
        End Property

        Public ReadOnly Property CodifColumn() As DataColumn
            Get
                Return Me.dcCodif
            End Get
        End Property

        Public ReadOnly Property DesAtColumn() As DataColumn
            Get
                Return Me.dcDesAt
            End Get
        End Property

        Public ReadOnly Property TassazioneColumn() As DataColumn
            Get
                Return Me.dcTassazione
            End Get
        End Property

        Public ReadOnly Property TrasparenzaColumn() As DataColumn
            Get
                Return Me.dcTrasparenza
            End Get
        End Property

        Public ReadOnly Property GeneraScContColumn() As DataColumn
            Get
                Return Me.dcGeneraScCont
            End Get
        End Property

        Public ReadOnly Property TassConsColumn() As DataColumn
            Get
                Return Me.dcTassCons
            End Get
        End Property

        Public ReadOnly Property TrustColumn() As DataColumn
            Get
                Return Me.dcTrust
            End Get
        End Property

        Public ReadOnly Property RegimeSIIQColumn() As DataColumn
            Get
                Return Me.dcRegimeSIIQ
            End Get
        End Property

        Public ReadOnly Property FlagIAnnoFiscColumn() As DataColumn
            Get
                Return Me.dcFlagIAnnoFisc
            End Get
        End Property

        Public ReadOnly Property FlagIAnnoDedColumn() As DataColumn
            Get
                Return Me.dcFlagIAnnoDed
            End Get
        End Property

        Public ReadOnly Property RicStoricoColumn() As DataColumn
            Get
                Return Me.dcRicStorico
            End Get
        End Property

        Public ReadOnly Property CalcIresColumn() As DataColumn
            Get
                Return Me.dcCalcIres
            End Get
        End Property

        Public ReadOnly Property CalcIrapColumn() As DataColumn
            Get
                Return Me.dcCalcIrap
            End Get
        End Property

        Public ReadOnly Property EMailColumn() As DataColumn
            Get
                Return Me.dcEMail
            End Get
        End Property

        Public ReadOnly Property NonInviareMailColumn() As DataColumn
            Get
                Return Me.dcNonInviareMail
            End Get
        End Property

        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return Me.dcFiller01
            End Get
        End Property

        Public ReadOnly Property AttCessColumn() As DataColumn
            Get
                Return Me.dcAttCess
            End Get
        End Property

        Public ReadOnly Property CodRegColumn() As DataColumn
            Get
                Return Me.dcCodReg
            End Get
        End Property

        Public ReadOnly Property CodAttColumn() As DataColumn
            Get
                Return Me.dcCodAtt
            End Get
        End Property

        Public ReadOnly Property DesAttColumn() As DataColumn
            Get
                Return Me.dcDesAtt
            End Get
        End Property

        Public ReadOnly Property TipoContColumn() As DataColumn
            Get
                Return Me.dcTipoCont
            End Get
        End Property

        Public ReadOnly Property ImpConColumn() As DataColumn
            Get
                Return Me.dcImpCon
            End Get
        End Property

        Public ReadOnly Property StatoDivColumn() As DataColumn
            Get
                Return Me.dcStatoDiv
            End Get
        End Property

        Public ReadOnly Property StatoPFColumn() As DataColumn
            Get
                Return Me.dcStatoPF
            End Get
        End Property

        Public ReadOnly Property RegioneColumn() As DataColumn
            Get
                Return Me.dcRegione
            End Get
        End Property

        Public ReadOnly Property CalcDispIrapColumn() As DataColumn
            Get
                Return Me.dcCalcDispIrap
            End Get
        End Property

        Public ReadOnly Property CodSogColumn() As DataColumn
            Get
                Return Me.dcCodSog
            End Get
        End Property

        Public ReadOnly Property DispIrapColumn() As DataColumn
            Get
                Return Me.dcDispIrap
            End Get
        End Property

        Public ReadOnly Property SituazColumn() As DataColumn
            Get
                Return Me.dcSituaz
            End Get
        End Property

        Public ReadOnly Property NaturaColumn() As DataColumn
            Get
                Return Me.dcNatura
            End Get
        End Property

        Public ReadOnly Property CodRegOldColumn() As DataColumn
            Get
                Return Me.dcCodRegOld
            End Get
        End Property

        Public ReadOnly Property RegioneOldColumn() As DataColumn
            Get
                Return Me.dcRegioneOld
            End Get
        End Property

        Public ReadOnly Property ImpConOldColumn() As DataColumn
            Get
                Return Me.dcImpConOld
            End Get
        End Property

        Public ReadOnly Property CodAttOldColumn() As DataColumn
            Get
                Return Me.dcCodAttOld
            End Get
        End Property

        Public ReadOnly Property DesAttOldColumn() As DataColumn
            Get
                Return Me.dcDesAttOld
            End Get
        End Property

        Public ReadOnly Property CalcDispIrapOldColumn() As DataColumn
            Get
                Return Me.dcCalcDispIrapOld
            End Get
        End Property

        Public ReadOnly Property CodSogOldColumn() As DataColumn
            Get
                Return Me.dcCodSogOld
            End Get
        End Property

        Public ReadOnly Property DispIrapOldColumn() As DataColumn
            Get
                Return Me.dcDispIrapOld
            End Get
        End Property

        Public ReadOnly Property EditCampiColColumn() As DataColumn
            Get
                Return Me.dcEditCampiCol
            End Get
        End Property

        Public ReadOnly Property VariazioneCodFisColumn() As DataColumn
            Get
                Return Me.dcVariazioneCodFis
            End Get
        End Property

        Public ReadOnly Property StatoDivPostColumn() As DataColumn
            Get
                Return Me.dcStatoDivPost
            End Get
        End Property

        Public ReadOnly Property SocInCorsoColumn() As DataColumn
            Get
                Return Me.dcSocInCorso
            End Get
        End Property

        Public ReadOnly Property MaggiorazioneIresColumn() As DataColumn
            Get
                Return Me.dcMaggiorazioneIres
            End Get
        End Property

        Public ReadOnly Property MaggiIresAnnoPrecColumn() As DataColumn
            Get
                Return Me.dcMaggiIresAnnoPrec
            End Get
        End Property

        Public ReadOnly Property CollImmobiliDisColumn() As DataColumn
            Get
                Return Me.dcCollImmobiliDis
            End Get
        End Property

        Public ReadOnly Property MailInviataRiepColumn() As DataColumn
            Get
                Return Me.dcMailInviataRiep
            End Get
        End Property

        Public ReadOnly Property NonResidenteColumn() As DataColumn
            Get
                Return Me.dcNonResidente
            End Get
        End Property

        Public ReadOnly Property StabOrgColumn() As DataColumn
            Get
                Return Me.dcStabOrg
            End Get
        End Property

        Public ReadOnly Property ImpresaSocialeColumn() As DataColumn
            Get
                Return Me.dcImpresaSociale
            End Get
        End Property

        Public ReadOnly Property CodCafCassFiscColumn() As DataColumn
            Get
                Return Me.dcCodCafCassFisc
            End Get
        End Property

        Public ReadOnly Property AddIRESColumn() As DataColumn
            Get
                Return Me.dcAddIRES
            End Get
        End Property

        Public ReadOnly Property ContMaggColumn() As DataColumn
            Get
                Return Me.dcContMagg
            End Get
        End Property

        Public ReadOnly Property AddIRESNewColumn() As DataColumn
            Get
                Return Me.dcAddIRESNew
            End Get
        End Property

        Public ReadOnly Property NoContPrimaNotaColumn() As DataColumn
            Get
                Return Me.dcNoContPrimaNota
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

        Public ReadOnly Property CodifOldColumn() As DataColumn
            Get
                Return Me.dcCodifOld
            End Get
        End Property

        Public ReadOnly Property DesAtOldColumn() As DataColumn
            Get
                Return Me.dcDesAtOld
            End Get
        End Property


        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _IMP_001Row
            Get
                Return CType(Me.Rows(index), _IMP_001Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _IMP_001DataTable = CType(MyBase.Clone, _IMP_001DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_IMP_001Row() As _IMP_001Row
            Return CType(Me.NewRow, _IMP_001Row)
        End Function

        Public Sub Remove_IMP_001Row(ByVal row As _IMP_001Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_IMP_001Row(ByVal row As _IMP_001Row)
            Me.Rows.Add(row)
        End Sub


        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IMP_001Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IMP_001Row)
        End Function

        Public Function FindByKey(ByVal KeyDic As String, ByVal Sys_NumArc As String) As _IMP_001Row
            Return CType(Me.Rows.Find(New Object() {KeyDic, Sys_NumArc}), _IMP_001Row)
        End Function

    End Class

	#End Region

	#Region " _IMP_001Row "
    <DebuggerStepThrough()> _
    Partial Public Class _IMP_001Row
        Inherits DataRowBase

        Private dtIMP_001 As _IMP_001DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dtIMP_001 = CType(Me.Table, _IMP_001DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.FLAGColumn), dtIMP_001.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIMP_001.FLAGColumn), value, dtIMP_001.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.DatVarColumn), dtIMP_001.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIMP_001.DatVarColumn), value, dtIMP_001.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.OraVarColumn), dtIMP_001.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIMP_001.OraVarColumn), value, dtIMP_001.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.FlagEditColumn), dtIMP_001.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIMP_001.FlagEditColumn), value, dtIMP_001.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property KeyDic() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.KeyDicColumn), dtIMP_001.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIMP_001.KeyDicColumn), value, dtIMP_001.KeyDicColumn.ColumnName)
            End Set
        End Property

        Public Property KeyRagSoc() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.KeyRagSocColumn), dtIMP_001.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIMP_001.KeyRagSocColumn), value, dtIMP_001.KeyRagSocColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.KeyCodFisColumn), dtIMP_001.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIMP_001.KeyCodFisColumn), value, dtIMP_001.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property SubIns() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.SubInsColumn), dtIMP_001.SubInsColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIMP_001.SubInsColumn), value, dtIMP_001.SubInsColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnag() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.CodAnagColumn), dtIMP_001.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIMP_001.CodAnagColumn), value, dtIMP_001.CodAnagColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDich() As Short
            Get
                Return Me.GetFieldShort(Me(dtIMP_001.TipoDichColumn), dtIMP_001.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If "0|1|2|3|4|5".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso " &
                       "nel combo associato alla colonna TipoDich della tabella IMP_001", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(dtIMP_001.TipoDichColumn), value, dtIMP_001.TipoDichColumn.ColumnName)
            End Set
        End Property

        Public Property PrgTipoDichRed() As Short
            Get
                Return Me.GetFieldShort(Me(dtIMP_001.PrgTipoDichRedColumn), dtIMP_001.PrgTipoDichRedColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtIMP_001.PrgTipoDichRedColumn), value, dtIMP_001.PrgTipoDichRedColumn.ColumnName)
            End Set
        End Property

        Public Property ReddIrap() As Short
            Get
                Return Me.GetFieldShort(Me(dtIMP_001.ReddIrapColumn), dtIMP_001.ReddIrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtIMP_001.ReddIrapColumn), value, dtIMP_001.ReddIrapColumn.ColumnName)
            End Set
        End Property

        Public Property PrgTipoDichIrap() As Short
            Get
                Return Me.GetFieldShort(Me(dtIMP_001.PrgTipoDichIrapColumn), dtIMP_001.PrgTipoDichIrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtIMP_001.PrgTipoDichIrapColumn), value, dtIMP_001.PrgTipoDichIrapColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDichSemp770() As Short
            Get
                Return Me.GetFieldShort(Me(dtIMP_001.TipoDichSemp770Column), dtIMP_001.TipoDichSemp770Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtIMP_001.TipoDichSemp770Column), value, dtIMP_001.TipoDichSemp770Column.ColumnName)
            End Set
        End Property

        Public Property CorrIntParz770() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.CorrIntParz770Column), dtIMP_001.CorrIntParz770Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIMP_001.CorrIntParz770Column), value, dtIMP_001.CorrIntParz770Column.ColumnName)
            End Set
        End Property

        Public Property TipoDichIrap() As Short
            Get
                Return Me.GetFieldShort(Me(dtIMP_001.TipoDichIrapColumn), dtIMP_001.TipoDichIrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtIMP_001.TipoDichIrapColumn), value, dtIMP_001.TipoDichIrapColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDichCNM() As Short
            Get
                Return Me.GetFieldShort(Me(dtIMP_001.TipoDichCNMColumn), dtIMP_001.TipoDichCNMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtIMP_001.TipoDichCNMColumn), value, dtIMP_001.TipoDichCNMColumn.ColumnName)
            End Set
        End Property


    End Class
#End Region

End Class
