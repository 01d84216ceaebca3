Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Collections
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_153
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " DataTable: _740_153DataTable "

    Partial Public Class _740_153DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ExCalcoloColumn() As DataColumn
            Get
                Return Me.dcExCalcolo
            End Get
        End Property

        Public ReadOnly Property AliquotaColumn() As DataColumn
            Get
                Return Me.dcAliquota
            End Get
        End Property

        Public ReadOnly Property AmmLocColumn() As DataColumn
            Get
                Return Me.dcAmmLoc
            End Get
        End Property

        Public ReadOnly Property CodSedeINPSColumn() As DataColumn
            Get
                Return Me.dcCodSedeINPS
            End Get
        End Property

        Public ReadOnly Property SedeINPSColumn() As DataColumn
            Get
                Return Me.dcSedeINPS
            End Get
        End Property

        Public ReadOnly Property MesiDaColumn() As DataColumn
            Get
                Return Me.dcMesiDa
            End Get
        End Property

        Public ReadOnly Property MesiAColumn() As DataColumn
            Get
                Return Me.dcMesiA
            End Get
        End Property

        Public ReadOnly Property MesiADaColumn() As DataColumn
            Get
                Return Me.dcMesiADa
            End Get
        End Property

        Public ReadOnly Property MesiAAColumn() As DataColumn
            Get
                Return Me.dcMesiAA
            End Get
        End Property

        Public ReadOnly Property RipRedditiColumn() As DataColumn
            Get
                Return Me.dcRipRedditi
            End Get
        End Property

        Public ReadOnly Property RedEColumn() As DataColumn
            Get
                Return Me.dcRedE
            End Get
        End Property

        Public ReadOnly Property RedHColumn() As DataColumn
            Get
                Return Me.dcRedH
            End Get
        End Property

        Public ReadOnly Property RedLMColumn() As DataColumn
            Get
                Return Me.dcRedLM
            End Get
        End Property

        Public ReadOnly Property RedL26Column() As DataColumn
            Get
                Return Me.dcRedL26
            End Get
        End Property

        Public ReadOnly Property RedLavAutColumn() As DataColumn
            Get
                Return Me.dcRedLavAut
            End Get
        End Property

        Public ReadOnly Property RedLColumn() As DataColumn
            Get
                Return Me.dcRedL
            End Get
        End Property

        Public ReadOnly Property AltriCompColumn() As DataColumn
            Get
                Return Me.dcAltriComp
            End Get
        End Property

        Public ReadOnly Property AltriReddAssColumn() As DataColumn
            Get
                Return Me.dcAltriReddAss
            End Get
        End Property

        Public ReadOnly Property AltreSpeseColumn() As DataColumn
            Get
                Return Me.dcAltreSpese
            End Get
        End Property

        Public ReadOnly Property RedditoColumn() As DataColumn
            Get
                Return Me.dcReddito
            End Get
        End Property

        Public ReadOnly Property ImpAmmLocColumn() As DataColumn
            Get
                Return Me.dcImpAmmLoc
            End Get
        End Property

        Public ReadOnly Property R1_DalColumn() As DataColumn
            Get
                Return Me.dcR1_Dal
            End Get
        End Property

        Public ReadOnly Property R1_AlColumn() As DataColumn
            Get
                Return Me.dcR1_Al
            End Get
        End Property

        Public ReadOnly Property R1_RedditoColumn() As DataColumn
            Get
                Return Me.dcR1_Reddito
            End Get
        End Property

        Public ReadOnly Property R1_MesiColumn() As DataColumn
            Get
                Return Me.dcR1_Mesi
            End Get
        End Property

        Public ReadOnly Property R1_QuoAmmLocColumn() As DataColumn
            Get
                Return Me.dcR1_QuoAmmLoc
            End Get
        End Property

        Public ReadOnly Property R1_RedImpColumn() As DataColumn
            Get
                Return Me.dcR1_RedImp
            End Get
        End Property

        Public ReadOnly Property R1_CodiceColumn() As DataColumn
            Get
                Return Me.dcR1_Codice
            End Get
        End Property

        Public ReadOnly Property R1_ContrDovColumn() As DataColumn
            Get
                Return Me.dcR1_ContrDov
            End Get
        End Property

        Public ReadOnly Property R1_AccVerColumn() As DataColumn
            Get
                Return Me.dcR1_AccVer
            End Get
        End Property

        Public ReadOnly Property R1_CodiceContrSospColumn() As DataColumn
            Get
                Return Me.dcR1_CodiceContrSosp
            End Get
        End Property

        Public ReadOnly Property R1_ContrSospColumn() As DataColumn
            Get
                Return Me.dcR1_ContrSosp
            End Get
        End Property

        Public ReadOnly Property R1_BaseImpColumn() As DataColumn
            Get
                Return Me.dcR1_BaseImp
            End Get
        End Property

        Public ReadOnly Property R1_RedCPBFlagColumn() As DataColumn
            Get
                Return Me.dcR1_RedCPBFlag
            End Get
        End Property

        Public ReadOnly Property R1_RedCPBColumn() As DataColumn
            Get
                Return Me.dcR1_RedCPB
            End Get
        End Property

        Public ReadOnly Property R1_RedEffettivoFlagColumn() As DataColumn
            Get
                Return Me.dcR1_RedEffettivoFlag
            End Get
        End Property

        Public ReadOnly Property R1_RedEffettivoColumn() As DataColumn
            Get
                Return Me.dcR1_RedEffettivo
            End Get
        End Property

        Public ReadOnly Property R1_RedMistoColumn() As DataColumn
            Get
                Return Me.dcR1_RedMisto
            End Get
        End Property

        Public ReadOnly Property TotDovColumn() As DataColumn
            Get
                Return Me.dcTotDov
            End Get
        End Property

        Public ReadOnly Property TotVerColumn() As DataColumn
            Get
                Return Me.dcTotVer
            End Get
        End Property

        Public ReadOnly Property EccPrecColumn() As DataColumn
            Get
                Return Me.dcEccPrec
            End Get
        End Property

        Public ReadOnly Property EccVerF24Column() As DataColumn
            Get
                Return Me.dcEccVerF24
            End Get
        End Property

        Public ReadOnly Property SaldoColumn() As DataColumn
            Get
                Return Me.dcSaldo
            End Get
        End Property

        Public ReadOnly Property InsManColumn() As DataColumn
            Get
                Return Me.dcInsMan
            End Get
        End Property

        Public ReadOnly Property ImpAccColumn() As DataColumn
            Get
                Return Me.dcImpAcc
            End Get
        End Property

        Public ReadOnly Property TotAccColumn() As DataColumn
            Get
                Return Me.dcTotAcc
            End Get
        End Property

        Public ReadOnly Property N1AccColumn() As DataColumn
            Get
                Return Me.dcN1Acc
            End Get
        End Property

        Public ReadOnly Property N2AccColumn() As DataColumn
            Get
                Return Me.dcN2Acc
            End Get
        End Property

        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property

        Public ReadOnly Property R1_Redd1Column() As DataColumn
            Get
                Return Me.dcR1_Redd1
            End Get
        End Property

        Public ReadOnly Property R1_Redd2Column() As DataColumn
            Get
                Return Me.dcR1_Redd2
            End Get
        End Property

        Public ReadOnly Property R1_Redd3Column() As DataColumn
            Get
                Return Me.dcR1_Redd3
            End Get
        End Property

        Public ReadOnly Property R1_Redd4Column() As DataColumn
            Get
                Return Me.dcR1_Redd4
            End Get
        End Property

        Public ReadOnly Property R1_Redd5Column() As DataColumn
            Get
                Return Me.dcR1_Redd5
            End Get
        End Property

        Public ReadOnly Property R1B_DalColumn() As DataColumn
            Get
                Return Me.dcR1B_Dal
            End Get
        End Property

        Public ReadOnly Property R1B_AlColumn() As DataColumn
            Get
                Return Me.dcR1B_Al
            End Get
        End Property

        Public ReadOnly Property R1B_RedditoColumn() As DataColumn
            Get
                Return Me.dcR1B_Reddito
            End Get
        End Property

        Public ReadOnly Property R1B_MesiColumn() As DataColumn
            Get
                Return Me.dcR1B_Mesi
            End Get
        End Property

        Public ReadOnly Property R1B_QuoAmmLocColumn() As DataColumn
            Get
                Return Me.dcR1B_QuoAmmLoc
            End Get
        End Property

        Public ReadOnly Property R1B_RedImpColumn() As DataColumn
            Get
                Return Me.dcR1B_RedImp
            End Get
        End Property

        Public ReadOnly Property R1B_CodiceColumn() As DataColumn
            Get
                Return Me.dcR1B_Codice
            End Get
        End Property

        Public ReadOnly Property R1B_ContrDovColumn() As DataColumn
            Get
                Return Me.dcR1B_ContrDov
            End Get
        End Property

        Public ReadOnly Property R1B_AccVerColumn() As DataColumn
            Get
                Return Me.dcR1B_AccVer
            End Get
        End Property

        Public ReadOnly Property R1B_CodiceContrSospColumn() As DataColumn
            Get
                Return Me.dcR1B_CodiceContrSosp
            End Get
        End Property

        Public ReadOnly Property R1B_ContrSospColumn() As DataColumn
            Get
                Return Me.dcR1B_ContrSosp
            End Get
        End Property

        Public ReadOnly Property R1B_BaseImpFlagColumn() As DataColumn
            Get
                Return Me.dcR1B_BaseImpFlag
            End Get
        End Property

        Public ReadOnly Property R1B_BaseImpColumn() As DataColumn
            Get
                Return Me.dcR1B_BaseImp
            End Get
        End Property

        Public ReadOnly Property R1B_RedCPBFlagColumn() As DataColumn
            Get
                Return Me.dcR1B_RedCPBFlag
            End Get
        End Property

        Public ReadOnly Property R1B_RedCPBColumn() As DataColumn
            Get
                Return Me.dcR1B_RedCPB
            End Get
        End Property

        Public ReadOnly Property R1B_RedEffettivoFlagColumn() As DataColumn
            Get
                Return Me.dcR1B_RedEffettivoFlag
            End Get
        End Property

        Public ReadOnly Property R1B_RedEffettivoColumn() As DataColumn
            Get
                Return Me.dcR1B_RedEffettivo
            End Get
        End Property

        Public ReadOnly Property R1B_RedMistoFlagColumn() As DataColumn
            Get
                Return Me.dcR1B_RedMistoFlag
            End Get
        End Property

        Public ReadOnly Property R1B_RedMistoColumn() As DataColumn
            Get
                Return Me.dcR1B_RedMisto
            End Get
        End Property

        Public ReadOnly Property R1B_Redd1Column() As DataColumn
            Get
                Return Me.dcR1B_Redd1
            End Get
        End Property

        Public ReadOnly Property R1B_Redd2Column() As DataColumn
            Get
                Return Me.dcR1B_Redd2
            End Get
        End Property

        Public ReadOnly Property R1B_Redd3Column() As DataColumn
            Get
                Return Me.dcR1B_Redd3
            End Get
        End Property

        Public ReadOnly Property R1B_Redd4Column() As DataColumn
            Get
                Return Me.dcR1B_Redd4
            End Get
        End Property

        Public ReadOnly Property R1B_Redd5Column() As DataColumn
            Get
                Return Me.dcR1B_Redd5
            End Get
        End Property

        Public ReadOnly Property R1C_DalColumn() As DataColumn
            Get
                Return Me.dcR1C_Dal
            End Get
        End Property

        Public ReadOnly Property R1C_AlColumn() As DataColumn
            Get
                Return Me.dcR1C_Al
            End Get
        End Property

        Public ReadOnly Property R1C_RedditoColumn() As DataColumn
            Get
                Return Me.dcR1C_Reddito
            End Get
        End Property

        Public ReadOnly Property R1C_MesiColumn() As DataColumn
            Get
                Return Me.dcR1C_Mesi
            End Get
        End Property

        Public ReadOnly Property R1C_QuoAmmLocColumn() As DataColumn
            Get
                Return Me.dcR1C_QuoAmmLoc
            End Get
        End Property

        Public ReadOnly Property R1C_RedImpColumn() As DataColumn
            Get
                Return Me.dcR1C_RedImp
            End Get
        End Property

        Public ReadOnly Property R1C_CodiceColumn() As DataColumn
            Get
                Return Me.dcR1C_Codice
            End Get
        End Property

        Public ReadOnly Property R1C_ContrDovColumn() As DataColumn
            Get
                Return Me.dcR1C_ContrDov
            End Get
        End Property

        Public ReadOnly Property R1C_AccVerColumn() As DataColumn
            Get
                Return Me.dcR1C_AccVer
            End Get
        End Property

        Public ReadOnly Property R1C_CodiceContrSospColumn() As DataColumn
            Get
                Return Me.dcR1C_CodiceContrSosp
            End Get
        End Property

        Public ReadOnly Property R1C_ContrSospColumn() As DataColumn
            Get
                Return Me.dcR1C_ContrSosp
            End Get
        End Property

        Public ReadOnly Property R1C_BaseImpFlagColumn() As DataColumn
            Get
                Return Me.dcR1C_BaseImpFlag
            End Get
        End Property

        Public ReadOnly Property R1C_BaseImpColumn() As DataColumn
            Get
                Return Me.dcR1C_BaseImp
            End Get
        End Property

        Public ReadOnly Property R1C_RedCPBFlagColumn() As DataColumn
            Get
                Return Me.dcR1C_RedCPBFlag
            End Get
        End Property

        Public ReadOnly Property R1C_RedCPBColumn() As DataColumn
            Get
                Return Me.dcR1C_RedCPB
            End Get
        End Property

        Public ReadOnly Property R1C_RedEffettivoFlagColumn() As DataColumn
            Get
                Return Me.dcR1C_RedEffettivoFlag
            End Get
        End Property

        Public ReadOnly Property R1C_RedEffettivoColumn() As DataColumn
            Get
                Return Me.dcR1C_RedEffettivo
            End Get
        End Property

        Public ReadOnly Property R1C_RedMistoFlagColumn() As DataColumn
            Get
                Return Me.dcR1C_RedMistoFlag
            End Get
        End Property

        Public ReadOnly Property R1C_RedMistoColumn() As DataColumn
            Get
                Return Me.dcR1C_RedMisto
            End Get
        End Property

        Public ReadOnly Property R1C_Redd1Column() As DataColumn
            Get
                Return Me.dcR1C_Redd1
            End Get
        End Property

        Public ReadOnly Property R1C_Redd2Column() As DataColumn
            Get
                Return Me.dcR1C_Redd2
            End Get
        End Property

        Public ReadOnly Property R1C_Redd3Column() As DataColumn
            Get
                Return Me.dcR1C_Redd3
            End Get
        End Property

        Public ReadOnly Property R1C_Redd4Column() As DataColumn
            Get
                Return Me.dcR1C_Redd4
            End Get
        End Property

        Public ReadOnly Property R1C_Redd5Column() As DataColumn
            Get
                Return Me.dcR1C_Redd5
            End Get
        End Property

        Public ReadOnly Property CreditoColumn() As DataColumn
            Get
                Return Me.dcCredito
            End Get
        End Property

        Public ReadOnly Property InCompColumn() As DataColumn
            Get
                Return Me.dcInComp
            End Get
        End Property

        Public ReadOnly Property RimborsoColumn() As DataColumn
            Get
                Return Me.dcRimborso
            End Get
        End Property

        Public ReadOnly Property PrecRimborsoColumn() As DataColumn
            Get
                Return Me.dcPrecRimborso
            End Get
        End Property

        Public ReadOnly Property AltriReddSepColumn() As DataColumn
            Get
                Return Me.dcAltriReddSep
            End Get
        End Property

        Public ReadOnly Property CalcCodRedLColumn() As DataColumn
            Get
                Return Me.dcCalcCodRedL
            End Get
        End Property

        Public ReadOnly Property CodRedLavAutColumn() As DataColumn
            Get
                Return Me.dcCodRedLavAut
            End Get
        End Property

        Public ReadOnly Property CodRedLColumn() As DataColumn
            Get
                Return Me.dcCodRedL
            End Get
        End Property

        Public ReadOnly Property CodAltriCompColumn() As DataColumn
            Get
                Return Me.dcCodAltriComp
            End Get
        End Property

        Public ReadOnly Property CodAltriReddSepColumn() As DataColumn
            Get
                Return Me.dcCodAltriReddSep
            End Get
        End Property

        Public ReadOnly Property CodImpAmmLocColumn() As DataColumn
            Get
                Return Me.dcCodImpAmmLoc
            End Get
        End Property

        Public ReadOnly Property CodAltriReddAssColumn() As DataColumn
            Get
                Return Me.dcCodAltriReddAss
            End Get
        End Property

        Public ReadOnly Property R1_Cod1Column() As DataColumn
            Get
                Return Me.dcR1_Cod1
            End Get
        End Property

        Public ReadOnly Property R1_Cod2Column() As DataColumn
            Get
                Return Me.dcR1_Cod2
            End Get
        End Property

        Public ReadOnly Property R1_Cod3Column() As DataColumn
            Get
                Return Me.dcR1_Cod3
            End Get
        End Property

        Public ReadOnly Property R1_Cod4Column() As DataColumn
            Get
                Return Me.dcR1_Cod4
            End Get
        End Property

        Public ReadOnly Property R1_Cod5Column() As DataColumn
            Get
                Return Me.dcR1_Cod5
            End Get
        End Property

        Public ReadOnly Property R1B_Cod1Column() As DataColumn
            Get
                Return Me.dcR1B_Cod1
            End Get
        End Property

        Public ReadOnly Property R1B_Cod2Column() As DataColumn
            Get
                Return Me.dcR1B_Cod2
            End Get
        End Property

        Public ReadOnly Property R1B_Cod3Column() As DataColumn
            Get
                Return Me.dcR1B_Cod3
            End Get
        End Property

        Public ReadOnly Property R1B_Cod4Column() As DataColumn
            Get
                Return Me.dcR1B_Cod4
            End Get
        End Property

        Public ReadOnly Property R1B_Cod5Column() As DataColumn
            Get
                Return Me.dcR1B_Cod5
            End Get
        End Property

        Public ReadOnly Property R1C_Cod1Column() As DataColumn
            Get
                Return Me.dcR1C_Cod1
            End Get
        End Property

        Public ReadOnly Property R1C_Cod2Column() As DataColumn
            Get
                Return Me.dcR1C_Cod2
            End Get
        End Property

        Public ReadOnly Property R1C_Cod3Column() As DataColumn
            Get
                Return Me.dcR1C_Cod3
            End Get
        End Property

        Public ReadOnly Property R1C_Cod4Column() As DataColumn
            Get
                Return Me.dcR1C_Cod4
            End Get
        End Property

        Public ReadOnly Property R1C_Cod5Column() As DataColumn
            Get
                Return Me.dcR1C_Cod5
            End Get
        End Property

        Public ReadOnly Property SoggIscrittoColumn() As DataColumn
            Get
                Return Me.dcSoggIscritto
            End Get
        End Property

        Public ReadOnly Property ContributiVersatiColumn() As DataColumn
            Get
                Return Me.dcContributiVersati
            End Get
        End Property

        Public ReadOnly Property N1AccDaVersColumn() As DataColumn
            Get
                Return Me.dcN1AccDaVers
            End Get
        End Property

        Public ReadOnly Property N2AccDaVersColumn() As DataColumn
            Get
                Return Me.dcN2AccDaVers
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CalcR1_CodiceColumn() As DataColumn
            Get
                Return Me.dcCalcR1_Codice
            End Get
        End Property

        Public ReadOnly Property CalcR1B_CodiceColumn() As DataColumn
            Get
                Return Me.dcCalcR1B_Codice
            End Get
        End Property

        Public ReadOnly Property CalcR1C_CodiceColumn() As DataColumn
            Get
                Return Me.dcCalcR1C_Codice
            End Get
        End Property

        Public ReadOnly Property FlagCodRedLavAutColumn() As DataColumn
            Get
                Return Me.dcFlagCodRedLavAut
            End Get
        End Property

        Public ReadOnly Property FlagCodRedLColumn() As DataColumn
            Get
                Return Me.dcFlagCodRedL
            End Get
        End Property

        Public ReadOnly Property FlagCodAltriCompColumn() As DataColumn
            Get
                Return Me.dcFlagCodAltriComp
            End Get
        End Property

        Public ReadOnly Property FlagCodAltriReddSepColumn() As DataColumn
            Get
                Return Me.dcFlagCodAltriReddSep
            End Get
        End Property

        Public ReadOnly Property FlagCodImpAmmLocColumn() As DataColumn
            Get
                Return Me.dcFlagCodImpAmmLoc
            End Get
        End Property

        Public ReadOnly Property FlagCodAltriReddAssColumn() As DataColumn
            Get
                Return Me.dcFlagCodAltriReddAss
            End Get
        End Property

        Public ReadOnly Property FlagRedditoColumn() As DataColumn
            Get
                Return Me.dcFlagReddito
            End Get
        End Property

        Public ReadOnly Property AltriReddAssBColumn() As DataColumn
            Get
                Return Me.dcAltriReddAssB
            End Get
        End Property

        Public ReadOnly Property CodAltriReddAssBColumn() As DataColumn
            Get
                Return Me.dcCodAltriReddAssB
            End Get
        End Property

        Public ReadOnly Property FlagCodAltriReddAssBColumn() As DataColumn
            Get
                Return Me.dcFlagCodAltriReddAssB
            End Get
        End Property

        Public ReadOnly Property AltriReddAssCColumn() As DataColumn
            Get
                Return Me.dcAltriReddAssC
            End Get
        End Property

        Public ReadOnly Property CodAltriReddAssCColumn() As DataColumn
            Get
                Return Me.dcCodAltriReddAssC
            End Get
        End Property

        Public ReadOnly Property FlagCodAltriReddAssCColumn() As DataColumn
            Get
                Return Me.dcFlagCodAltriReddAssC
            End Get
        End Property

        Public ReadOnly Property AltriReddAssDColumn() As DataColumn
            Get
                Return Me.dcAltriReddAssD
            End Get
        End Property

        Public ReadOnly Property CodAltriReddAssDColumn() As DataColumn
            Get
                Return Me.dcCodAltriReddAssD
            End Get
        End Property

        Public ReadOnly Property FlagCodAltriReddAssDColumn() As DataColumn
            Get
                Return Me.dcFlagCodAltriReddAssD
            End Get
        End Property

        Public ReadOnly Property RedLavCPBColumn() As DataColumn
            Get
                Return Me.dcRedLavCPB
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_153Row
            Get
                Return CType(Me.Rows(index), _740_153Row)
            End Get
        End Property


        Public Overrides Function Clone() As DataTable

            ' Eseguo il Clone delle strutture della tabella
            Dim _740_153 As _740_153DataTable = CType(MyBase.Clone(), _740_153DataTable)
            ' Eseguo L'InitVars della nuova tabella clonata
            _740_153.InitVars()
            ' Restituisco la nuova tabella clonata
            Return _740_153

        End Function

        Public Function New_740_153Row() As _740_153Row

            Return CType(Me.NewRow(), _740_153Row)

        End Function

        Public Sub Remove_740_153Row(ByVal row As _740_153Row)

            Me.Rows.Remove(row)

        End Sub

        Public Sub Add_740_153Row(ByVal row As _740_153Row)

            Me.Rows.Add(row)

        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator()

        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _740_153Row(builder)

        End Function

        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_740_153Row)

        End Function

        Public Overloads Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_153Row

            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_153Row)

        End Function


    End Class

#End Region

#Region " DataRow: _740_153Row "

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_153Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_153 As _740_153DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.new(rb)
            Me.dt740_153 = CType(Me.Table, _740_153DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_153.FLAGColumn), Me.dt740_153.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_153.FLAGColumn), Value, Me.dt740_153.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_153.DatVarColumn), Me.dt740_153.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_153.DatVarColumn), Value, Me.dt740_153.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_153.OraVarColumn), Me.dt740_153.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_153.OraVarColumn), Value, Me.dt740_153.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_153.FlagEditColumn), Me.dt740_153.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_153.FlagEditColumn), Value, Me.dt740_153.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_153.ChiavePadreColumn), Me.dt740_153.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_153.ChiavePadreColumn), Value, Me.dt740_153.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_153.ChiaveCustomColumn), Me.dt740_153.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_153.ChiaveCustomColumn), Value, Me.dt740_153.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ExCalcolo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.ExCalcoloColumn), Me.dt740_153.ExCalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt740_153.ExCalcoloColumn), Value, Me.dt740_153.ExCalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property Aliquota() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_153.AliquotaColumn), Me.dt740_153.AliquotaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not ("0|1|2|3|4|5".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Aliquota della tabella 740_153", Value.ToString))
                Else
                    Me.SetField(Of Short)(Me(Me.dt740_153.AliquotaColumn), Value, Me.dt740_153.AliquotaColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property AmmLoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_153.AmmLocColumn), Me.dt740_153.AmmLocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_153.AmmLocColumn), Value, Me.dt740_153.AmmLocColumn.ColumnName)
            End Set
        End Property

        Public Property CodSedeINPS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_153.CodSedeINPSColumn), Me.dt740_153.CodSedeINPSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_153.CodSedeINPSColumn), Value, Me.dt740_153.CodSedeINPSColumn.ColumnName)
            End Set
        End Property

        Public Property SedeINPS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_153.SedeINPSColumn), Me.dt740_153.SedeINPSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_153.SedeINPSColumn), Value, Me.dt740_153.SedeINPSColumn.ColumnName)
            End Set
        End Property

        Public Property MesiDa() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_153.MesiDaColumn), Me.dt740_153.MesiDaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt740_153.MesiDaColumn), Value, Me.dt740_153.MesiDaColumn.ColumnName)
            End Set
        End Property


    End Class

#End Region

End Class
