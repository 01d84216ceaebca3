Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_110
    Inherits DataSetBase

    '''<summary>
    ''' Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _740_110DataTable
        Inherits DataTableBase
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

        Public ReadOnly Property ForzaColumn() As DataColumn
            Get
                Return Me.dcForza
            End Get
        End Property

        Public ReadOnly Property Calc_DColumn() As DataColumn
            Get
                Return Me.dcCalc_D
            End Get
        End Property

        Public ReadOnly Property NumModColumn() As DataColumn
            Get
                Return Me.dcNumMod
            End Get
        End Property

        Public ReadOnly Property BarFamColumn() As DataColumn
            Get
                Return Me.dcBarFam
            End Get
        End Property

        Public ReadOnly Property BarConColumn() As DataColumn
            Get
                Return Me.dcBarCon
            End Get
        End Property

        Public ReadOnly Property PerParColumn() As DataColumn
            Get
                Return Me.dcPerPar
            End Get
        End Property

        Public ReadOnly Property D1DColumn() As DataColumn
            Get
                Return Me.dcD1D
            End Get
        End Property

        Public ReadOnly Property D1CColumn() As DataColumn
            Get
                Return Me.dcD1C
            End Get
        End Property

        Public ReadOnly Property D1_AgrColumn() As DataColumn
            Get
                Return Me.dcD1_Agr
            End Get
        End Property

        Public ReadOnly Property D1_NorColumn() As DataColumn
            Get
                Return Me.dcD1_Nor
            End Get
        End Property

        Public ReadOnly Property D2DColumn() As DataColumn
            Get
                Return Me.dcD2D
            End Get
        End Property

        Public ReadOnly Property D2CColumn() As DataColumn
            Get
                Return Me.dcD2C
            End Get
        End Property

        Public ReadOnly Property D2_AgrColumn() As DataColumn
            Get
                Return Me.dcD2_Agr
            End Get
        End Property

        Public ReadOnly Property D2_NorColumn() As DataColumn
            Get
                Return Me.dcD2_Nor
            End Get
        End Property

        Public ReadOnly Property D3DColumn() As DataColumn
            Get
                Return Me.dcD3D
            End Get
        End Property

        Public ReadOnly Property D3CColumn() As DataColumn
            Get
                Return Me.dcD3C
            End Get
        End Property

        Public ReadOnly Property D3_AgrColumn() As DataColumn
            Get
                Return Me.dcD3_Agr
            End Get
        End Property

        Public ReadOnly Property D3_NorColumn() As DataColumn
            Get
                Return Me.dcD3_Nor
            End Get
        End Property

        Public ReadOnly Property D4DColumn() As DataColumn
            Get
                Return Me.dcD4D
            End Get
        End Property

        Public ReadOnly Property D4CColumn() As DataColumn
            Get
                Return Me.dcD4C
            End Get
        End Property

        Public ReadOnly Property D4_AgrColumn() As DataColumn
            Get
                Return Me.dcD4_Agr
            End Get
        End Property

        Public ReadOnly Property D4_NorColumn() As DataColumn
            Get
                Return Me.dcD4_Nor
            End Get
        End Property

        Public ReadOnly Property D5DColumn() As DataColumn
            Get
                Return Me.dcD5D
            End Get
        End Property

        Public ReadOnly Property D5CColumn() As DataColumn
            Get
                Return Me.dcD5C
            End Get
        End Property

        Public ReadOnly Property D5_AgrColumn() As DataColumn
            Get
                Return Me.dcD5_Agr
            End Get
        End Property

        Public ReadOnly Property D5_NorColumn() As DataColumn
            Get
                Return Me.dcD5_Nor
            End Get
        End Property

        Public ReadOnly Property D6DColumn() As DataColumn
            Get
                Return Me.dcD6D
            End Get
        End Property

        Public ReadOnly Property D6CColumn() As DataColumn
            Get
                Return Me.dcD6C
            End Get
        End Property

        Public ReadOnly Property D6_AgrColumn() As DataColumn
            Get
                Return Me.dcD6_Agr
            End Get
        End Property

        Public ReadOnly Property D6_NorColumn() As DataColumn
            Get
                Return Me.dcD6_Nor
            End Get
        End Property

        Public ReadOnly Property TotD_DColumn() As DataColumn
            Get
                Return Me.dcTotD_D
            End Get
        End Property

        Public ReadOnly Property TotD_CColumn() As DataColumn
            Get
                Return Me.dcTotD_C
            End Get
        End Property

        Public ReadOnly Property TotDNorColumn() As DataColumn
            Get
                Return Me.dcTotDNor
            End Get
        End Property

        Public ReadOnly Property NumCapi1Column() As DataColumn
            Get
                Return Me.dcNumCapi1
            End Get
        End Property

        Public ReadOnly Property NumCapiN1Column() As DataColumn
            Get
                Return Me.dcNumCapiN1
            End Get
        End Property

        Public ReadOnly Property NumCapi2Column() As DataColumn
            Get
                Return Me.dcNumCapi2
            End Get
        End Property

        Public ReadOnly Property NumCapiN2Column() As DataColumn
            Get
                Return Me.dcNumCapiN2
            End Get
        End Property

        Public ReadOnly Property NumCapi25Column() As DataColumn
            Get
                Return Me.dcNumCapi25
            End Get
        End Property

        Public ReadOnly Property NumCapiN25Column() As DataColumn
            Get
                Return Me.dcNumCapiN25
            End Get
        End Property

        Public ReadOnly Property NumCapi3Column() As DataColumn
            Get
                Return Me.dcNumCapi3
            End Get
        End Property

        Public ReadOnly Property NumCapiN3Column() As DataColumn
            Get
                Return Me.dcNumCapiN3
            End Get
        End Property

        Public ReadOnly Property NumCapi26Column() As DataColumn
            Get
                Return Me.dcNumCapi26
            End Get
        End Property

        Public ReadOnly Property NumCapiN26Column() As DataColumn
            Get
                Return Me.dcNumCapiN26
            End Get
        End Property

        Public ReadOnly Property NumCapi4Column() As DataColumn
            Get
                Return Me.dcNumCapi4
            End Get
        End Property

        Public ReadOnly Property NumCapiN4Column() As DataColumn
            Get
                Return Me.dcNumCapiN4
            End Get
        End Property

        Public ReadOnly Property NumCapi27Column() As DataColumn
            Get
                Return Me.dcNumCapi27
            End Get
        End Property

        Public ReadOnly Property NumCapiN27Column() As DataColumn
            Get
                Return Me.dcNumCapiN27
            End Get
        End Property

        Public ReadOnly Property NumCapi5Column() As DataColumn
            Get
                Return Me.dcNumCapi5
            End Get
        End Property

        Public ReadOnly Property NumCapiN5Column() As DataColumn
            Get
                Return Me.dcNumCapiN5
            End Get
        End Property

        Public ReadOnly Property NumCapi28Column() As DataColumn
            Get
                Return Me.dcNumCapi28
            End Get
        End Property

        Public ReadOnly Property NumCapiN28Column() As DataColumn
            Get
                Return Me.dcNumCapiN28
            End Get
        End Property

        Public ReadOnly Property NumCapi6Column() As DataColumn
            Get
                Return Me.dcNumCapi6
            End Get
        End Property

        Public ReadOnly Property NumCapiN6Column() As DataColumn
            Get
                Return Me.dcNumCapiN6
            End Get
        End Property

        Public ReadOnly Property NumCapi29Column() As DataColumn
            Get
                Return Me.dcNumCapi29
            End Get
        End Property

        Public ReadOnly Property NumCapiN29Column() As DataColumn
            Get
                Return Me.dcNumCapiN29
            End Get
        End Property

        Public ReadOnly Property NumCapi7Column() As DataColumn
            Get
                Return Me.dcNumCapi7
            End Get
        End Property

        Public ReadOnly Property NumCapiN7Column() As DataColumn
            Get
                Return Me.dcNumCapiN7
            End Get
        End Property

        Public ReadOnly Property NumCapi30Column() As DataColumn
            Get
                Return Me.dcNumCapi30
            End Get
        End Property

        Public ReadOnly Property NumCapiN30Column() As DataColumn
            Get
                Return Me.dcNumCapiN30
            End Get
        End Property

        Public ReadOnly Property NumCapi8Column() As DataColumn
            Get
                Return Me.dcNumCapi8
            End Get
        End Property

        Public ReadOnly Property NumCapiN8Column() As DataColumn
            Get
                Return Me.dcNumCapiN8
            End Get
        End Property

        Public ReadOnly Property NumCapi31Column() As DataColumn
            Get
                Return Me.dcNumCapi31
            End Get
        End Property

        Public ReadOnly Property NumCapiN31Column() As DataColumn
            Get
                Return Me.dcNumCapiN31
            End Get
        End Property

        Public ReadOnly Property NumCapi9Column() As DataColumn
            Get
                Return Me.dcNumCapi9
            End Get
        End Property

        Public ReadOnly Property NumCapiN9Column() As DataColumn
            Get
                Return Me.dcNumCapiN9
            End Get
        End Property

        Public ReadOnly Property NumCapi32Column() As DataColumn
            Get
                Return Me.dcNumCapi32
            End Get
        End Property

        Public ReadOnly Property NumCapiN32Column() As DataColumn
            Get
                Return Me.dcNumCapiN32
            End Get
        End Property

        Public ReadOnly Property NumCapi10Column() As DataColumn
            Get
                Return Me.dcNumCapi10
            End Get
        End Property

        Public ReadOnly Property NumCapiN10Column() As DataColumn
            Get
                Return Me.dcNumCapiN10
            End Get
        End Property

        Public ReadOnly Property NumCapi33Column() As DataColumn
            Get
                Return Me.dcNumCapi33
            End Get
        End Property

        Public ReadOnly Property NumCapiN33Column() As DataColumn
            Get
                Return Me.dcNumCapiN33
            End Get
        End Property

        Public ReadOnly Property NumCapi11Column() As DataColumn
            Get
                Return Me.dcNumCapi11
            End Get
        End Property

        Public ReadOnly Property NumCapiN11Column() As DataColumn
            Get
                Return Me.dcNumCapiN11
            End Get
        End Property

        Public ReadOnly Property NumCapi34Column() As DataColumn
            Get
                Return Me.dcNumCapi34
            End Get
        End Property

        Public ReadOnly Property NumCapiN34Column() As DataColumn
            Get
                Return Me.dcNumCapiN34
            End Get
        End Property

        Public ReadOnly Property NumCapi12Column() As DataColumn
            Get
                Return Me.dcNumCapi12
            End Get
        End Property

        Public ReadOnly Property NumCapiN12Column() As DataColumn
            Get
                Return Me.dcNumCapiN12
            End Get
        End Property

        Public ReadOnly Property NumCapi35Column() As DataColumn
            Get
                Return Me.dcNumCapi35
            End Get
        End Property

        Public ReadOnly Property NumCapiN35Column() As DataColumn
            Get
                Return Me.dcNumCapiN35
            End Get
        End Property

        Public ReadOnly Property NumCapi13Column() As DataColumn
            Get
                Return Me.dcNumCapi13
            End Get
        End Property

        Public ReadOnly Property NumCapiN13Column() As DataColumn
            Get
                Return Me.dcNumCapiN13
            End Get
        End Property

        Public ReadOnly Property NumCapi36Column() As DataColumn
            Get
                Return Me.dcNumCapi36
            End Get
        End Property

        Public ReadOnly Property NumCapiN36Column() As DataColumn
            Get
                Return Me.dcNumCapiN36
            End Get
        End Property

        Public ReadOnly Property NumCapi14Column() As DataColumn
            Get
                Return Me.dcNumCapi14
            End Get
        End Property

        Public ReadOnly Property NumCapiN14Column() As DataColumn
            Get
                Return Me.dcNumCapiN14
            End Get
        End Property

        Public ReadOnly Property NumCapi37Column() As DataColumn
            Get
                Return Me.dcNumCapi37
            End Get
        End Property

        Public ReadOnly Property NumCapiN37Column() As DataColumn
            Get
                Return Me.dcNumCapiN37
            End Get
        End Property

        Public ReadOnly Property NumCapi15Column() As DataColumn
            Get
                Return Me.dcNumCapi15
            End Get
        End Property

        Public ReadOnly Property NumCapiN15Column() As DataColumn
            Get
                Return Me.dcNumCapiN15
            End Get
        End Property

        Public ReadOnly Property NumCapi38Column() As DataColumn
            Get
                Return Me.dcNumCapi38
            End Get
        End Property

        Public ReadOnly Property NumCapiN38Column() As DataColumn
            Get
                Return Me.dcNumCapiN38
            End Get
        End Property

        Public ReadOnly Property NumCapi16Column() As DataColumn
            Get
                Return Me.dcNumCapi16
            End Get
        End Property

        Public ReadOnly Property NumCapiN16Column() As DataColumn
            Get
                Return Me.dcNumCapiN16
            End Get
        End Property

        Public ReadOnly Property NumCapi39Column() As DataColumn
            Get
                Return Me.dcNumCapi39
            End Get
        End Property

        Public ReadOnly Property NumCapiN39Column() As DataColumn
            Get
                Return Me.dcNumCapiN39
            End Get
        End Property

        Public ReadOnly Property NumCapi17Column() As DataColumn
            Get
                Return Me.dcNumCapi17
            End Get
        End Property

        Public ReadOnly Property NumCapiN17Column() As DataColumn
            Get
                Return Me.dcNumCapiN17
            End Get
        End Property

        Public ReadOnly Property NumCapi40Column() As DataColumn
            Get
                Return Me.dcNumCapi40
            End Get
        End Property

        Public ReadOnly Property NumCapiN40Column() As DataColumn
            Get
                Return Me.dcNumCapiN40
            End Get
        End Property

        Public ReadOnly Property NumCapi18Column() As DataColumn
            Get
                Return Me.dcNumCapi18
            End Get
        End Property

        Public ReadOnly Property NumCapiN18Column() As DataColumn
            Get
                Return Me.dcNumCapiN18
            End Get
        End Property

        Public ReadOnly Property NumCapi41Column() As DataColumn
            Get
                Return Me.dcNumCapi41
            End Get
        End Property

        Public ReadOnly Property NumCapiN41Column() As DataColumn
            Get
                Return Me.dcNumCapiN41
            End Get
        End Property

        Public ReadOnly Property NumCapi19Column() As DataColumn
            Get
                Return Me.dcNumCapi19
            End Get
        End Property

        Public ReadOnly Property NumCapiN19Column() As DataColumn
            Get
                Return Me.dcNumCapiN19
            End Get
        End Property

        Public ReadOnly Property NumCapi42Column() As DataColumn
            Get
                Return Me.dcNumCapi42
            End Get
        End Property

        Public ReadOnly Property NumCapiN42Column() As DataColumn
            Get
                Return Me.dcNumCapiN42
            End Get
        End Property

        Public ReadOnly Property NumCapi20Column() As DataColumn
            Get
                Return Me.dcNumCapi20
            End Get
        End Property

        Public ReadOnly Property NumCapiN20Column() As DataColumn
            Get
                Return Me.dcNumCapiN20
            End Get
        End Property

        Public ReadOnly Property NumCapi43Column() As DataColumn
            Get
                Return Me.dcNumCapi43
            End Get
        End Property

        Public ReadOnly Property NumCapiN43Column() As DataColumn
            Get
                Return Me.dcNumCapiN43
            End Get
        End Property

        Public ReadOnly Property NumCapi21Column() As DataColumn
            Get
                Return Me.dcNumCapi21
            End Get
        End Property

        Public ReadOnly Property NumCapiN21Column() As DataColumn
            Get
                Return Me.dcNumCapiN21
            End Get
        End Property

        Public ReadOnly Property NumCapi44Column() As DataColumn
            Get
                Return Me.dcNumCapi44
            End Get
        End Property

        Public ReadOnly Property NumCapiN44Column() As DataColumn
            Get
                Return Me.dcNumCapiN44
            End Get
        End Property

        Public ReadOnly Property NumCapi22Column() As DataColumn
            Get
                Return Me.dcNumCapi22
            End Get
        End Property

        Public ReadOnly Property NumCapiN22Column() As DataColumn
            Get
                Return Me.dcNumCapiN22
            End Get
        End Property

        Public ReadOnly Property NumCapi45Column() As DataColumn
            Get
                Return Me.dcNumCapi45
            End Get
        End Property

        Public ReadOnly Property NumCapiN45Column() As DataColumn
            Get
                Return Me.dcNumCapiN45
            End Get
        End Property

        Public ReadOnly Property NumCapi23Column() As DataColumn
            Get
                Return Me.dcNumCapi23
            End Get
        End Property

        Public ReadOnly Property NumCapiN23Column() As DataColumn
            Get
                Return Me.dcNumCapiN23
            End Get
        End Property

        Public ReadOnly Property NumCapi46Column() As DataColumn
            Get
                Return Me.dcNumCapi46
            End Get
        End Property

        Public ReadOnly Property NumCapiN46Column() As DataColumn
            Get
                Return Me.dcNumCapiN46
            End Get
        End Property

        Public ReadOnly Property NumCapi24Column() As DataColumn
            Get
                Return Me.dcNumCapi24
            End Get
        End Property

        Public ReadOnly Property NumCapiN24Column() As DataColumn
            Get
                Return Me.dcNumCapiN24
            End Get
        End Property

        Public ReadOnly Property TotParzColumn() As DataColumn
            Get
                Return Me.dcTotParz
            End Get
        End Property

        Public ReadOnly Property TotBColumn() As DataColumn
            Get
                Return Me.dcTotB
            End Get
        End Property

        Public ReadOnly Property CodifNewColumn() As DataColumn
            Get
                Return Me.dcCodifNew
            End Get
        End Property

        Public ReadOnly Property DesAtNewColumn() As DataColumn
            Get
                Return Me.dcDesAtNew
            End Get
        End Property

        Public ReadOnly Property DatCessAttColumn() As DataColumn
            Get
                Return Me.dcDatCessAtt
            End Get
        End Property

        Public ReadOnly Property D2Column() As DataColumn
            Get
                Return Me.dcD2
            End Get
        End Property

        Public ReadOnly Property D3Column() As DataColumn
            Get
                Return Me.dcD3
            End Get
        End Property

        Public ReadOnly Property D4Column() As DataColumn
            Get
                Return Me.dcD4
            End Get
        End Property

        Public ReadOnly Property ImpiegoColumn() As DataColumn
            Get
                Return Me.dcImpiego
            End Get
        End Property

        Public ReadOnly Property D5Column() As DataColumn
            Get
                Return Me.dcD5
            End Get
        End Property

        Public ReadOnly Property D6TotProColumn() As DataColumn
            Get
                Return Me.dcD6TotPro
            End Get
        End Property

        Public ReadOnly Property D6TerProColumn() As DataColumn
            Get
                Return Me.dcD6TerPro
            End Get
        End Property

        Public ReadOnly Property D7Column() As DataColumn
            Get
                Return Me.dcD7
            End Get
        End Property

        Public ReadOnly Property D8Column() As DataColumn
            Get
                Return Me.dcD8
            End Get
        End Property

        Public ReadOnly Property D9Column() As DataColumn
            Get
                Return Me.dcD9
            End Get
        End Property

        Public ReadOnly Property D6ATotProColumn() As DataColumn
            Get
                Return Me.dcD6ATotPro
            End Get
        End Property

        Public ReadOnly Property D6ATerProColumn() As DataColumn
            Get
                Return Me.dcD6ATerPro
            End Get
        End Property

        Public ReadOnly Property D7AColumn() As DataColumn
            Get
                Return Me.dcD7A
            End Get
        End Property

        Public ReadOnly Property D8AColumn() As DataColumn
            Get
                Return Me.dcD8A
            End Get
        End Property

        Public ReadOnly Property D9AColumn() As DataColumn
            Get
                Return Me.dcD9A
            End Get
        End Property

        Public ReadOnly Property D10AgriColumn() As DataColumn
            Get
                Return Me.dcD10Agri
            End Get
        End Property

        Public ReadOnly Property D10ProdColumn() As DataColumn
            Get
                Return Me.dcD10Prod
            End Get
        End Property

        Public ReadOnly Property D10FornColumn() As DataColumn
            Get
                Return Me.dcD10Forn
            End Get
        End Property

        Public ReadOnly Property D10CommPianteColumn() As DataColumn
            Get
                Return Me.dcD10CommPiante
            End Get
        End Property

        Public ReadOnly Property D10EnergiaRinnovColumn() As DataColumn
            Get
                Return Me.dcD10EnergiaRinnov
            End Get
        End Property

        Public ReadOnly Property D10EnoturismoColumn() As DataColumn
            Get
                Return Me.dcD10Enoturismo
            End Get
        End Property

        Public ReadOnly Property D10ProdBeniArt32Column() As DataColumn
            Get
                Return Me.dcD10ProdBeniArt32
            End Get
        End Property

        Public ReadOnly Property D10Column() As DataColumn
            Get
                Return Me.dcD10
            End Get
        End Property

        Public ReadOnly Property D11Column() As DataColumn
            Get
                Return Me.dcD11
            End Get
        End Property

        Public ReadOnly Property D12Column() As DataColumn
            Get
                Return Me.dcD12
            End Get
        End Property

        Public ReadOnly Property D14Column() As DataColumn
            Get
                Return Me.dcD14
            End Get
        End Property

        Public ReadOnly Property QuotColumn() As DataColumn
            Get
                Return Me.dcQuot
            End Get
        End Property

        Public ReadOnly Property D16ImprColumn() As DataColumn
            Get
                Return Me.dcD16Impr
            End Get
        End Property

        Public ReadOnly Property D17PerdColumn() As DataColumn
            Get
                Return Me.dcD17Perd
            End Get
        End Property

        Public ReadOnly Property PerdPienaColumn() As DataColumn
            Get
                Return Me.dcPerdPiena
            End Get
        End Property

        Public ReadOnly Property PerdDiCuiColumn() As DataColumn
            Get
                Return Me.dcPerdDiCui
            End Get
        End Property

        Public ReadOnly Property D17Column() As DataColumn
            Get
                Return Me.dcD17
            End Get
        End Property

        Public ReadOnly Property ImpatriatiColumn() As DataColumn
            Get
                Return Me.dcImpatriati
            End Get
        End Property

        Public ReadOnly Property D18Column() As DataColumn
            Get
                Return Me.dcD18
            End Get
        End Property

        Public ReadOnly Property D19RitColumn() As DataColumn
            Get
                Return Me.dcD19Rit
            End Get
        End Property

        Public ReadOnly Property D19QuoColumn() As DataColumn
            Get
                Return Me.dcD19Quo
            End Get
        End Property

        Public ReadOnly Property RitNonUtil_FlagColumn() As DataColumn
            Get
                Return Me.dcRitNonUtil_Flag
            End Get
        End Property

        Public ReadOnly Property RitNonUtilColumn() As DataColumn
            Get
                Return Me.dcRitNonUtil
            End Get
        End Property

        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return Me.dcFiller01
            End Get
        End Property

        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                Return Me.dcFiller02
            End Get
        End Property

        Public ReadOnly Property FlagCredACEInnColumn() As DataColumn
            Get
                Return Me.dcFlagCredACEInn
            End Get
        End Property

        Public ReadOnly Property CredACEInnColumn() As DataColumn
            Get
                Return Me.dcCredACEInn
            End Get
        End Property

        Public ReadOnly Property CredACEInnDiCuiColumn() As DataColumn
            Get
                Return Me.dcCredACEInnDiCui
            End Get
        End Property

        Public ReadOnly Property RecuperoZESColumn() As DataColumn
            Get
                Return Me.dcRecuperoZES
            End Get
        End Property

        Public ReadOnly Property RecuperoZESDiCuiColumn() As DataColumn
            Get
                Return Me.dcRecuperoZESDiCui
            End Get
        End Property

        Public ReadOnly Property ReddAgeZESColumn() As DataColumn
            Get
                Return Me.dcReddAgeZES
            End Get
        End Property

        Public ReadOnly Property ReddAgeZESDiCuiColumn() As DataColumn
            Get
                Return Me.dcReddAgeZESDiCui
            End Get
        End Property

        Public ReadOnly Property Redd_RidColumn() As DataColumn
            Get
                Return Me.dcRedd_Rid
            End Get
        End Property

        Public ReadOnly Property QuoteColl_IrpefPfColumn() As DataColumn
            Get
                Return Me.dcQuoteColl_IrpefPf
            End Get
        End Property

        Public ReadOnly Property D16Impr_IresColumn() As DataColumn
            Get
                Return Me.dcD16Impr_Ires
            End Get
        End Property

        Public ReadOnly Property PerdAnno_RidColumn() As DataColumn
            Get
                Return Me.dcPerdAnno_Rid
            End Get
        End Property

        Public ReadOnly Property PerPiena_IresColumn() As DataColumn
            Get
                Return Me.dcPerPiena_Ires
            End Get
        End Property

        Public ReadOnly Property DiCui_IresColumn() As DataColumn
            Get
                Return Me.dcDiCui_Ires
            End Get
        End Property

        Public ReadOnly Property PerdImp_RidColumn() As DataColumn
            Get
                Return Me.dcPerdImp_Rid
            End Get
        End Property

        Public ReadOnly Property RedRid_IresColumn() As DataColumn
            Get
                Return Me.dcRedRid_Ires
            End Get
        End Property

        Public ReadOnly Property NumModZESColumn() As DataColumn
            Get
                Return Me.dcNumModZES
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
                Return Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_110Row
            Get
                Return CType(Rows(index), _740_110Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_110DataTable = CType(MyBase.Clone(), _740_110DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_110Row() As _740_110Row
            Return CType(NewRow(), _740_110Row)
        End Function

        Public Sub Remove_740_110Row(ByVal row As _740_110Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_740_110Row(ByVal row As _740_110Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_110Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_110Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_110Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_110Row)
        End Function

    End Class

    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_110Row
        Inherits DataRowBase

        Private dt740_110 As _740_110DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_110 = CType(Me.Table, _740_110DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Dim tmpCol As DataColumn = dt740_110.FLAGColumn
                Dim tmpObject As Object = Me(tmpCol)
                FLAG = Me.GetFieldString(tmpObject, dt740_110.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(tmpCol), tmpObject) Then Me(tmpCol) = tmpObject
            End Get
            Set(ByVal Value As String)
                Dim tmpCol As DataColumn = dt740_110.FLAGColumn
                Dim tmpObject As Object = Me(tmpCol)
                SetField(Of String)(tmpObject, Value, dt740_110.FLAGColumn.ColumnName)
                Me(tmpCol) = tmpObject
            End Set
        End Property


        Public Property DatVar() As String
            Get
                Dim tmpCol As DataColumn = dt740_110.DatVarColumn
                Dim tmpObject As Object = Me(tmpCol)
                DatVar = Me.GetFieldString(tmpObject, dt740_110.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(tmpCol), tmpObject) Then Me(tmpCol) = tmpObject
            End Get
            Set(ByVal Value As String)
                Dim tmpCol As DataColumn = dt740_110.DatVarColumn
                Dim tmpObject As Object = Me(tmpCol)
                SetField(Of String)(tmpObject, Value, dt740_110.DatVarColumn.ColumnName)
                Me(tmpCol) = tmpObject
            End Set
        End Property


        Public Property OraVar() As String
            Get
                Dim tmpCol As DataColumn = dt740_110.OraVarColumn
                Dim tmpObject As Object = Me(tmpCol)
                OraVar = Me.GetFieldString(tmpObject, dt740_110.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(tmpCol), tmpObject) Then Me(tmpCol) = tmpObject
            End Get
            Set(ByVal Value As String)
                Dim tmpCol As DataColumn = dt740_110.OraVarColumn
                Dim tmpObject As Object = Me(tmpCol)
                SetField(Of String)(tmpObject, Value, dt740_110.OraVarColumn.ColumnName)
                Me(tmpCol) = tmpObject
            End Set
        End Property


        Public Property FlagEdit() As String
            Get
                Dim tmpCol As DataColumn = dt740_110.FlagEditColumn
                Dim tmpObject As Object = Me(tmpCol)
                FlagEdit = Me.GetFieldString(tmpObject, dt740_110.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(tmpCol), tmpObject) Then Me(tmpCol) = tmpObject
            End Get
            Set(ByVal Value As String)
                Dim tmpCol As DataColumn = dt740_110.FlagEditColumn
                Dim tmpObject As Object = Me(tmpCol)
                SetField(Of String)(tmpObject, Value, dt740_110.FlagEditColumn.ColumnName)
                Me(tmpCol) = tmpObject
            End Set
        End Property


        Public Property ChiavePadre() As String
            Get
                Dim tmpCol As DataColumn = dt740_110.ChiavePadreColumn
                Dim tmpObject As Object = Me(tmpCol)
                ChiavePadre = Me.GetFieldString(tmpObject, dt740_110.ChiavePadreColumn.ColumnName)
                If Not Object.Equals(Me(tmpCol), tmpObject) Then Me(tmpCol) = tmpObject
            End Get
            Set(ByVal Value As String)
                Dim tmpCol As DataColumn = dt740_110.ChiavePadreColumn
                Dim tmpObject As Object = Me(tmpCol)
                SetField(Of String)(tmpObject, Value, dt740_110.ChiavePadreColumn.ColumnName)
                Me(tmpCol) = tmpObject
            End Set
        End Property


        Public Property ChiaveCustom() As String
            Get
                Dim tmpCol As DataColumn = dt740_110.ChiaveCustomColumn
                Dim tmpObject As Object = Me(tmpCol)
                ChiaveCustom = Me.GetFieldString(tmpObject, dt740_110.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(tmpCol), tmpObject) Then Me(tmpCol) = tmpObject
            End Get
            Set(ByVal Value As String)
                Dim tmpCol As DataColumn = dt740_110.ChiaveCustomColumn
                Dim tmpObject As Object = Me(tmpCol)
                SetField(Of String)(tmpObject, Value, dt740_110.ChiaveCustomColumn.ColumnName)
                Me(tmpCol) = tmpObject
            End Set
        End Property


        Public Property Forza() As String
            Get
                Dim tmpCol As DataColumn = dt740_110.ForzaColumn
                Dim tmpObject As Object = Me(tmpCol)
                Forza = Me.GetFieldString(tmpObject, dt740_110.ForzaColumn.ColumnName)
                If Not Object.Equals(Me(tmpCol), tmpObject) Then Me(tmpCol) = tmpObject
            End Get
            Set(ByVal Value As String)
                Dim tmpCol As DataColumn = dt740_110.ForzaColumn
                Dim tmpObject As Object = Me(tmpCol)
                SetField(Of String)(tmpObject, Value, dt740_110.ForzaColumn.ColumnName)
                Me(tmpCol) = tmpObject
            End Set
        End Property


        Public Property Calc_D() As Short
            Get
                Dim tmpCol As DataColumn = dt740_110.Calc_DColumn
                Dim tmpObject As Object = Me(tmpCol)
                Calc_D = Me.GetFieldShort(tmpObject, dt740_110.Calc_DColumn.ColumnName)
                If Not Object.Equals(Me(tmpCol), tmpObject) Then Me(tmpCol) = tmpObject
            End Get
            Set(ByVal Value As Short)
                If "0|1".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_D della tabella 740_110", Value.ToString))
                    Return
                End If
                Dim tmpCol As DataColumn = dt740_110.Calc_DColumn
                Dim tmpObject As Object = Me(tmpCol)
                SetField(Of Short)(tmpObject, Value, dt740_110.Calc_DColumn.ColumnName)
                Me(tmpCol) = tmpObject
            End Set
        End Property


        Public Property NumMod() As Short
            Get
                Dim tmpCol As DataColumn = dt740_110.NumModColumn
                Dim tmpObject As Object = Me(tmpCol)
                NumMod = Me.GetFieldShort(tmpObject, dt740_110.NumModColumn.ColumnName)
                If Not Object.Equals(Me(tmpCol), tmpObject) Then Me(tmpCol) = tmpObject
            End Get
            Set(ByVal Value As Short)
                Dim tmpCol As DataColumn = dt740_110.NumModColumn
                Dim tmpObject As Object = Me(tmpCol)
                SetField(Of Short)(tmpObject, Value, dt740_110.NumModColumn.ColumnName)
                Me(tmpCol) = tmpObject
            End Set
        End Property


        Public Property BarFam() As String
            Get
                Dim tmpCol As DataColumn = dt740_110.BarFamColumn
                Dim tmpObject As Object = Me(tmpCol)
                BarFam = Me.GetFieldString(tmpObject, dt740_110.BarFamColumn.ColumnName)
                If Not Object.Equals(Me(tmpCol), tmpObject) Then Me(tmpCol) = tmpObject
            End Get
            Set(ByVal Value As String)
                Dim tmpCol As DataColumn = dt740_110.BarFamColumn
                Dim tmpObject As Object = Me(tmpCol)
                SetField(Of String)(tmpObject, Value, dt740_110.BarFamColumn.ColumnName)
                Me(tmpCol) = tmpObject
            End Set
        End Property

    End Class

End Class
