Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_062
    Inherits DataSetBase

#Region " Class Member Declarations "
    Private dt740_062 As _740_062DataTable
#End Region

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)

        If strSchema IsNot Nothing Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If ds.Tables("740_062") IsNot Nothing Then
                MyBase.Tables.Add(New _740_062DataTable(ds.Tables("740_062")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        MyBase.GetSerializationData(info, context)

    End Sub

#Region " Class Methods "

    Friend Overloads Sub InitVars()
        dt740_062 = CType(MyBase.Tables("740_062"), _740_062DataTable)

        If dt740_062 IsNot Nothing Then
            dt740_062.InitVars()
        End If

    End Sub

    Private Overloads Sub InitClass()
        DataSetName = "ds740_062"

        Me.EnforceConstraints = True

        dt740_062 = New _740_062DataTable
        Me.Tables.Add(dt740_062)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False

    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function

    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        Dim dt As DataTable

        For Each dt In MyBase.Tables

            If Object.Equals(dt.GetType(), objtype) Then
                Return CType(dt, DataTableBase)
            End If

        Next

        Return Nothing

    End Function

#End Region

#Region " Class Properties "

    Public ReadOnly Property _740_062() As _740_062DataTable
        Get
            Return dt740_062
        End Get
    End Property


#End Region

    Public Overrides Function Clone() As System.Data.DataSet

        Dim cln740_062 As ds740_062 = CType(MyBase.Clone, ds740_062)
        cln740_062.InitVars()
        Return cln740_062

    End Function

#Region " Class _740_062DataTable "
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_062DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Class Member Declarations "
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcProvenienza As DataColumn
        Private dcForzaQuadro As DataColumn
        Private dcCalc_M As DataColumn
        Private dcM6c1 As DataColumn
        Private dcM6c2 As DataColumn
        Private dcFiller01 As DataColumn
        Private dcM21c1 As DataColumn
        Private dcM21c2 As DataColumn
        Private dcM21RitPignoramento As DataColumn
        Private dcM21c3 As DataColumn
        Private dcM22c1 As DataColumn
        Private dcM22c2 As DataColumn
        Private dcM31Tot As DataColumn
        Private dcM32Tot As DataColumn
        Private dcM33Tot As DataColumn
        Private dcM34Calc As DataColumn
        Private dcM34c1 As DataColumn
        Private dcM34c2 As DataColumn
        Private dcM34c3 As DataColumn
        Private dcM34c4 As DataColumn
        Private dcM34c5 As DataColumn
        Private dcM35c1 As DataColumn
        Private dcM35Spese As DataColumn
        Private dcM35c3 As DataColumn
        Private dcM36c1 As DataColumn
        Private dcM36c2 As DataColumn
        Private dcM37c1 As DataColumn
        Private dcM37c2 As DataColumn
        Private dcM37c3 As DataColumn
        Private dcM37c4 As DataColumn
        Private dcM37c5 As DataColumn
        Private dcM37c6 As DataColumn
        Private dcM37c7 As DataColumn
        Private dcM37c8 As DataColumn
        Private dcM37c9 As DataColumn
        Private dcM38c1 As DataColumn
        Private dcM38c2 As DataColumn
        Private dcM38c3 As DataColumn
        Private dcM38c4 As DataColumn
        Private dcM39Quota As DataColumn
        Private dcM39Aliq As DataColumn
        Private dcM39Imp As DataColumn
        Private dcM39Magg As DataColumn
        Private dcM39Tot As DataColumn
        Private dcM39c5 As DataColumn
        Private dcM51Opzione As DataColumn
        Private dcM51IEsercizio As DataColumn
        Private dcM51CodCom As DataColumn
        Private dcM51Si As DataColumn
        Private dcM51No As DataColumn
        Private dcM51RevocaOpz As DataColumn
        Private dcM52CodEstc1 As DataColumn
        Private dcM52CodEstc2 As DataColumn
        Private dcM53CodEstc1 As DataColumn
        Private dcM53CodEstc2 As DataColumn
        Private dcM53CodEstc3 As DataColumn
        Private dcM53CodEstc4 As DataColumn
        Private dcM54CodEst As DataColumn
        Private dcM54ReddPensEst As DataColumn
        Private dcM54ReddProdEst As DataColumn
        Private dcM54ImpSost As DataColumn
        Private dcM62c1 As DataColumn
        Private dcM62c2 As DataColumn
        Private dcM62c3 As DataColumn
        Private dcM62c4 As DataColumn
        Private dcM62c5 As DataColumn
        Private dcM62c6 As DataColumn
        Private dcM63NumMod As DataColumn
        Private dcM63Tot As DataColumn
        Private dcM71c1 As DataColumn
        Private dcM71c2 As DataColumn
        Private dcM71c3 As DataColumn
        Private dcRataI_Nov As DataColumn
        Private dcRataII_Nov As DataColumn
        Private dcRataIII_Nov As DataColumn
        Private dcM81AltreRitRX As DataColumn
        Private dcM81TotRitOrd As DataColumn
        Private dcM82TotImpVers As DataColumn
        Private dcM82TotImpCred As DataColumn
        Private dcM91Tot As DataColumn
        Private dcM91TotTfr As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

        Friend Sub New()
            MyBase.New("740_062")
            Me.InitClass()

            '----------------------------------------------------------------------------------------
            'Modifica apportata il 18/10/2010
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
            '----------------------------------------------------------------------------------------

        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            '----------------------------------------------------------------------------------------
            'Modifica apportata il 18/10/2010
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
            '----------------------------------------------------------------------------------------

        End Sub

#Region " Class Methods "


        Friend Overloads Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcForzaQuadro = MyBase.Columns("ForzaQuadro")
            dcCalc_M = MyBase.Columns("Calc_M")
            dcM6c1 = MyBase.Columns("M6c1")
            dcM6c2 = MyBase.Columns("M6c2")
            dcFiller01 = MyBase.Columns("Filler01")
            dcM21c1 = MyBase.Columns("M21c1")
            dcM21c2 = MyBase.Columns("M21c2")
            dcM21RitPignoramento = MyBase.Columns("M21RitPignoramento")
            dcM21c3 = MyBase.Columns("M21c3")
            dcM22c1 = MyBase.Columns("M22c1")
            dcM22c2 = MyBase.Columns("M22c2")
            dcM31Tot = MyBase.Columns("M31Tot")
            dcM32Tot = MyBase.Columns("M32Tot")
            dcM33Tot = MyBase.Columns("M33Tot")
            dcM34Calc = MyBase.Columns("M34Calc")
            dcM34c1 = MyBase.Columns("M34c1")
            dcM34c2 = MyBase.Columns("M34c2")
            dcM34c3 = MyBase.Columns("M34c3")
            dcM34c4 = MyBase.Columns("M34c4")
            dcM34c5 = MyBase.Columns("M34c5")
            dcM35c1 = MyBase.Columns("M35c1")
            dcM35Spese = MyBase.Columns("M35Spese")
            dcM35c3 = MyBase.Columns("M35c3")
            dcM36c1 = MyBase.Columns("M36c1")
            dcM36c2 = MyBase.Columns("M36c2")
            dcM37c1 = MyBase.Columns("M37c1")
            dcM37c2 = MyBase.Columns("M37c2")
            dcM37c3 = MyBase.Columns("M37c3")
            dcM37c4 = MyBase.Columns("M37c4")
            dcM37c5 = MyBase.Columns("M37c5")
            dcM37c6 = MyBase.Columns("M37c6")
            dcM37c7 = MyBase.Columns("M37c7")
            dcM37c8 = MyBase.Columns("M37c8")
            dcM37c9 = MyBase.Columns("M37c9")
            dcM38c1 = MyBase.Columns("M38c1")
            dcM38c2 = MyBase.Columns("M38c2")
            dcM38c3 = MyBase.Columns("M38c3")
            dcM38c4 = MyBase.Columns("M38c4")
            dcM39Quota = MyBase.Columns("M39Quota")
            dcM39Aliq = MyBase.Columns("M39Aliq")
            dcM39Imp = MyBase.Columns("M39Imp")
            dcM39Magg = MyBase.Columns("M39Magg")
            dcM39Tot = MyBase.Columns("M39Tot")
            dcM39c5 = MyBase.Columns("M39c5")
            dcM51Opzione = MyBase.Columns("M51Opzione")
            dcM51IEsercizio = MyBase.Columns("M51IEsercizio")
            dcM51CodCom = MyBase.Columns("M51CodCom")
            dcM51Si = MyBase.Columns("M51Si")
            dcM51No = MyBase.Columns("M51No")
            dcM51RevocaOpz = MyBase.Columns("M51RevocaOpz")
            dcM52CodEstc1 = MyBase.Columns("M52CodEstc1")
            dcM52CodEstc2 = MyBase.Columns("M52CodEstc2")
            dcM53CodEstc1 = MyBase.Columns("M53CodEstc1")
            dcM53CodEstc2 = MyBase.Columns("M53CodEstc2")
            dcM53CodEstc3 = MyBase.Columns("M53CodEstc3")
            dcM53CodEstc4 = MyBase.Columns("M53CodEstc4")
            dcM54CodEst = MyBase.Columns("M54CodEst")
            dcM54ReddPensEst = MyBase.Columns("M54ReddPensEst")
            dcM54ReddProdEst = MyBase.Columns("M54ReddProdEst")
            dcM54ImpSost = MyBase.Columns("M54ImpSost")
            dcM62c1 = MyBase.Columns("M62c1")
            dcM62c2 = MyBase.Columns("M62c2")
            dcM62c3 = MyBase.Columns("M62c3")
            dcM62c4 = MyBase.Columns("M62c4")
            dcM62c5 = MyBase.Columns("M62c5")
            dcM62c6 = MyBase.Columns("M62c6")
            dcM63NumMod = MyBase.Columns("M63NumMod")
            dcM63Tot = MyBase.Columns("M63Tot")
            dcM71c1 = MyBase.Columns("M71c1")
            dcM71c2 = MyBase.Columns("M71c2")
            dcM71c3 = MyBase.Columns("M71c3")
            dcRataI_Nov = MyBase.Columns("RataI_Nov")
            dcRataII_Nov = MyBase.Columns("RataII_Nov")
            dcRataIII_Nov = MyBase.Columns("RataIII_Nov")
            dcM81AltreRitRX = MyBase.Columns("M81AltreRitRX")
            dcM81TotRitOrd = MyBase.Columns("M81TotRitOrd")
            dcM82TotImpVers = MyBase.Columns("M82TotImpVers")
            dcM82TotImpCred = MyBase.Columns("M82TotImpCred")
            dcM91Tot = MyBase.Columns("M91Tot")
            dcM91TotTfr = MyBase.Columns("M91TotTfr")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Overloads Sub InitClass()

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

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4

            '----------------------------------------------------------------------------------------
            'Modifica apportata il 18/10/2010
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            '----------------------------------------------------------------------------------------

            MyBase.Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3

            '----------------------------------------------------------------------------------------
            'Modifica apportata il 18/10/2010
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            '----------------------------------------------------------------------------------------

            MyBase.Columns.Add(dcChiaveCustom)

            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)

            dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcForzaQuadro.MaxLength = 1
            MyBase.Columns.Add(dcForzaQuadro)

            dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_M)

            dcM6c1 = New DataColumn("M6c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM6c1)

            dcM6c2 = New DataColumn("M6c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM6c2)

            dcFiller01 = New DataColumn("Filler01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller01)

            dcM21c1 = New DataColumn("M21c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM21c1)

            dcM21c2 = New DataColumn("M21c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM21c2)

            dcM21RitPignoramento = New DataColumn("M21RitPignoramento", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM21RitPignoramento)

            dcM21c3 = New DataColumn("M21c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM21c3)

            dcM22c1 = New DataColumn("M22c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM22c1)

            dcM22c2 = New DataColumn("M22c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM22c2)

            dcM31Tot = New DataColumn("M31Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM31Tot)

            dcM32Tot = New DataColumn("M32Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM32Tot)

            dcM33Tot = New DataColumn("M33Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM33Tot)

            dcM34Calc = New DataColumn("M34Calc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM34Calc)

            dcM34c1 = New DataColumn("M34c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM34c1)

            dcM34c2 = New DataColumn("M34c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM34c2)

            dcM34c3 = New DataColumn("M34c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM34c3)

            dcM34c4 = New DataColumn("M34c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM34c4)

            dcM34c5 = New DataColumn("M34c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM34c5)

            dcM35c1 = New DataColumn("M35c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM35c1)

            dcM35Spese = New DataColumn("M35Spese", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM35Spese)

            dcM35c3 = New DataColumn("M35c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM35c3)

            dcM36c1 = New DataColumn("M36c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM36c1)

            dcM36c2 = New DataColumn("M36c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM36c2)

            dcM37c1 = New DataColumn("M37c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c1)

            dcM37c2 = New DataColumn("M37c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c2)

            dcM37c3 = New DataColumn("M37c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c3)

            dcM37c4 = New DataColumn("M37c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c4)

            dcM37c5 = New DataColumn("M37c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c5)

            dcM37c6 = New DataColumn("M37c6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM37c6.MaxLength = 1
            MyBase.Columns.Add(dcM37c6)

            dcM37c7 = New DataColumn("M37c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c7)

            dcM37c8 = New DataColumn("M37c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c8)

            dcM37c9 = New DataColumn("M37c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c9)

            dcM38c1 = New DataColumn("M38c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM38c1)

            dcM38c2 = New DataColumn("M38c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM38c2)

            dcM38c3 = New DataColumn("M38c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM38c3)

            dcM38c4 = New DataColumn("M38c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM38c4)

            dcM39Quota = New DataColumn("M39Quota", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM39Quota)

            dcM39Aliq = New DataColumn("M39Aliq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM39Aliq)

            dcM39Imp = New DataColumn("M39Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM39Imp)

            dcM39Magg = New DataColumn("M39Magg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM39Magg)

            dcM39Tot = New DataColumn("M39Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM39Tot)

            dcM39c5 = New DataColumn("M39c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM39c5)

            dcM51Opzione = New DataColumn("M51Opzione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM51Opzione.MaxLength = 1
            MyBase.Columns.Add(dcM51Opzione)

            dcM51IEsercizio = New DataColumn("M51IEsercizio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM51IEsercizio.MaxLength = 4
            MyBase.Columns.Add(dcM51IEsercizio)

            dcM51CodCom = New DataColumn("M51CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM51CodCom.MaxLength = 4
            MyBase.Columns.Add(dcM51CodCom)

            dcM51Si = New DataColumn("M51Si", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM51Si.MaxLength = 1
            MyBase.Columns.Add(dcM51Si)

            dcM51No = New DataColumn("M51No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM51No.MaxLength = 1
            MyBase.Columns.Add(dcM51No)

            dcM51RevocaOpz = New DataColumn("M51RevocaOpz", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM51RevocaOpz.MaxLength = 1
            MyBase.Columns.Add(dcM51RevocaOpz)

            dcM52CodEstc1 = New DataColumn("M52CodEstc1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM52CodEstc1.MaxLength = 3
            MyBase.Columns.Add(dcM52CodEstc1)

            dcM52CodEstc2 = New DataColumn("M52CodEstc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM52CodEstc2.MaxLength = 3
            MyBase.Columns.Add(dcM52CodEstc2)

            dcM53CodEstc1 = New DataColumn("M53CodEstc1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM53CodEstc1.MaxLength = 3
            MyBase.Columns.Add(dcM53CodEstc1)

            dcM53CodEstc2 = New DataColumn("M53CodEstc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM53CodEstc2.MaxLength = 3
            MyBase.Columns.Add(dcM53CodEstc2)

            dcM53CodEstc3 = New DataColumn("M53CodEstc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM53CodEstc3.MaxLength = 3
            MyBase.Columns.Add(dcM53CodEstc3)

            dcM53CodEstc4 = New DataColumn("M53CodEstc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM53CodEstc4.MaxLength = 3
            MyBase.Columns.Add(dcM53CodEstc4)

            dcM54CodEst = New DataColumn("M54CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM54CodEst.MaxLength = 3
            MyBase.Columns.Add(dcM54CodEst)

            dcM54ReddPensEst = New DataColumn("M54ReddPensEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM54ReddPensEst)

            dcM54ReddProdEst = New DataColumn("M54ReddProdEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM54ReddProdEst)

            dcM54ImpSost = New DataColumn("M54ImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM54ImpSost)

            dcM62c1 = New DataColumn("M62c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM62c1)

            dcM62c2 = New DataColumn("M62c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM62c2)

            dcM62c3 = New DataColumn("M62c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM62c3)

            dcM62c4 = New DataColumn("M62c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM62c4)

            dcM62c5 = New DataColumn("M62c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM62c5)

            dcM62c6 = New DataColumn("M62c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM62c6)

            dcM63NumMod = New DataColumn("M63NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM63NumMod)

            dcM63Tot = New DataColumn("M63Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM63Tot)

            dcM71c1 = New DataColumn("M71c1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM71c1)

            dcM71c2 = New DataColumn("M71c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM71c2)

            dcM71c3 = New DataColumn("M71c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM71c3)

            dcRataI_Nov = New DataColumn("RataI_Nov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataI_Nov)

            dcRataII_Nov = New DataColumn("RataII_Nov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataII_Nov)

            dcRataIII_Nov = New DataColumn("RataIII_Nov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataIII_Nov)

            dcM81AltreRitRX = New DataColumn("M81AltreRitRX", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM81AltreRitRX)

            dcM81TotRitOrd = New DataColumn("M81TotRitOrd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM81TotRitOrd)

            dcM82TotImpVers = New DataColumn("M82TotImpVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM82TotImpVers)

            dcM82TotImpCred = New DataColumn("M82TotImpCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM82TotImpCred)

            dcM91Tot = New DataColumn("M91Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM91Tot)

            dcM91TotTfr = New DataColumn("M91TotTfr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM91TotTfr)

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


            '----------------------------------------------------------------------------------------
            'Modifica apportata il 18/10/2010
            Me.Constraints.Add(New UniqueConstraint("Uqc740_062", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub

#End Region

#Region " Class Properties "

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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return dcForzaQuadro
            End Get
        End Property

        Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return dcCalc_M
            End Get
        End Property

        Public ReadOnly Property M6c1Column() As DataColumn
            Get
                Return dcM6c1
            End Get
        End Property

        Public ReadOnly Property M6c2Column() As DataColumn
            Get
                Return dcM6c2
            End Get
        End Property

        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return dcFiller01
            End Get
        End Property

        Public ReadOnly Property M21c1Column() As DataColumn
            Get
                Return dcM21c1
            End Get
        End Property

        Public ReadOnly Property M21c2Column() As DataColumn
            Get
                Return dcM21c2
            End Get
        End Property

        Public ReadOnly Property M21RitPignoramentoColumn() As DataColumn
            Get
                Return dcM21RitPignoramento
            End Get
        End Property

        Public ReadOnly Property M21c3Column() As DataColumn
            Get
                Return dcM21c3
            End Get
        End Property

        Public ReadOnly Property M22c1Column() As DataColumn
            Get
                Return dcM22c1
            End Get
        End Property

        Public ReadOnly Property M22c2Column() As DataColumn
            Get
                Return dcM22c2
            End Get
        End Property

        Public ReadOnly Property M31TotColumn() As DataColumn
            Get
                Return dcM31Tot
            End Get
        End Property

        Public ReadOnly Property M32TotColumn() As DataColumn
            Get
                Return dcM32Tot
            End Get
        End Property

        Public ReadOnly Property M33TotColumn() As DataColumn
            Get
                Return dcM33Tot
            End Get
        End Property

        Public ReadOnly Property M34CalcColumn() As DataColumn
            Get
                Return dcM34Calc
            End Get
        End Property

        Public ReadOnly Property M34c1Column() As DataColumn
            Get
                Return dcM34c1
            End Get
        End Property

        Public ReadOnly Property M34c2Column() As DataColumn
            Get
                Return dcM34c2
            End Get
        End Property

        Public ReadOnly Property M34c3Column() As DataColumn
            Get
                Return dcM34c3
            End Get
        End Property

        Public ReadOnly Property M34c4Column() As DataColumn
            Get
                Return dcM34c4
            End Get
        End Property

        Public ReadOnly Property M34c5Column() As DataColumn
            Get
                Return dcM34c5
            End Get
        End Property

        Public ReadOnly Property M35c1Column() As DataColumn
            Get
                Return dcM35c1
            End Get
        End Property

        Public ReadOnly Property M35SpeseColumn() As DataColumn
            Get
                Return dcM35Spese
            End Get
        End Property

        Public ReadOnly Property M35c3Column() As DataColumn
            Get
                Return dcM35c3
            End Get
        End Property

        Public ReadOnly Property M36c1Column() As DataColumn
            Get
                Return dcM36c1
            End Get
        End Property

        Public ReadOnly Property M36c2Column() As DataColumn
            Get
                Return dcM36c2
            End Get
        End Property

        Public ReadOnly Property M37c1Column() As DataColumn
            Get
                Return dcM37c1
            End Get
        End Property

        Public ReadOnly Property M37c2Column() As DataColumn
            Get
                Return dcM37c2
            End Get
        End Property

        Public ReadOnly Property M37c3Column() As DataColumn
            Get
                Return dcM37c3
            End Get
        End Property

        Public ReadOnly Property M37c4Column() As DataColumn
            Get
                Return dcM37c4
            End Get
        End Property

        Public ReadOnly Property M37c5Column() As DataColumn
            Get
                Return dcM37c5
            End Get
        End Property

        Public ReadOnly Property M37c6Column() As DataColumn
            Get
                Return dcM37c6
            End Get
        End Property

        Public ReadOnly Property M37c7Column() As DataColumn
            Get
                Return dcM37c7
            End Get
        End Property

        Public ReadOnly Property M37c8Column() As DataColumn
            Get
                Return dcM37c8
            End Get
        End Property

        Public ReadOnly Property M37c9Column() As DataColumn
            Get
                Return dcM37c9
            End Get
        End Property

        Public ReadOnly Property M38c1Column() As DataColumn
            Get
                Return dcM38c1
            End Get
        End Property

        Public ReadOnly Property M38c2Column() As DataColumn
            Get
                Return dcM38c2
            End Get
        End Property

        Public ReadOnly Property M38c3Column() As DataColumn
            Get
                Return dcM38c3
            End Get
        End Property

        Public ReadOnly Property M38c4Column() As DataColumn
            Get
                Return dcM38c4
            End Get
        End Property

        Public ReadOnly Property M39QuotaColumn() As DataColumn
            Get
                Return dcM39Quota
            End Get
        End Property

        Public ReadOnly Property M39AliqColumn() As DataColumn
            Get
                Return dcM39Aliq
            End Get
        End Property

        Public ReadOnly Property M39ImpColumn() As DataColumn
            Get
                Return dcM39Imp
            End Get
        End Property

        Public ReadOnly Property M39MaggColumn() As DataColumn
            Get
                Return dcM39Magg
            End Get
        End Property

        Public ReadOnly Property M39TotColumn() As DataColumn
            Get
                Return dcM39Tot
            End Get
        End Property

        Public ReadOnly Property M39c5Column() As DataColumn
            Get
                Return dcM39c5
            End Get
        End Property

        Public ReadOnly Property M51OpzioneColumn() As DataColumn
            Get
                Return dcM51Opzione
            End Get
        End Property

        Public ReadOnly Property M51IEsercizioColumn() As DataColumn
            Get
                Return dcM51IEsercizio
            End Get
        End Property

        Public ReadOnly Property M51CodComColumn() As DataColumn
            Get
                Return dcM51CodCom
            End Get
        End Property

        Public ReadOnly Property M51SiColumn() As DataColumn
            Get
                Return dcM51Si
            End Get
        End Property

        Public ReadOnly Property M51NoColumn() As DataColumn
            Get
                Return dcM51No
            End Get
        End Property

        Public ReadOnly Property M51RevocaOpzColumn() As DataColumn
            Get
                Return dcM51RevocaOpz
            End Get
        End Property

        Public ReadOnly Property M52CodEstc1Column() As DataColumn
            Get
                Return dcM52CodEstc1
            End Get
        End Property

        Public ReadOnly Property M52CodEstc2Column() As DataColumn
            Get
                Return dcM52CodEstc2
            End Get
        End Property

        Public ReadOnly Property M53CodEstc1Column() As DataColumn
            Get
                Return dcM53CodEstc1
            End Get
        End Property

        Public ReadOnly Property M53CodEstc2Column() As DataColumn
            Get
                Return dcM53CodEstc2
            End Get
        End Property

        Public ReadOnly Property M53CodEstc3Column() As DataColumn
            Get
                Return dcM53CodEstc3
            End Get
        End Property

        Public ReadOnly Property M53CodEstc4Column() As DataColumn
            Get
                Return dcM53CodEstc4
            End Get
        End Property

        Public ReadOnly Property M54CodEstColumn() As DataColumn
            Get
                Return dcM54CodEst
            End Get
        End Property

        Public ReadOnly Property M54ReddPensEstColumn() As DataColumn
            Get
                Return dcM54ReddPensEst
            End Get
        End Property

        Public ReadOnly Property M54ReddProdEstColumn() As DataColumn
            Get
                Return dcM54ReddProdEst
            End Get
        End Property

        Public ReadOnly Property M54ImpSostColumn() As DataColumn
            Get
                Return dcM54ImpSost
            End Get
        End Property

        Public ReadOnly Property M62c1Column() As DataColumn
            Get
                Return dcM62c1
            End Get
        End Property

        Public ReadOnly Property M62c2Column() As DataColumn
            Get
                Return dcM62c2
            End Get
        End Property

        Public ReadOnly Property M62c3Column() As DataColumn
            Get
                Return dcM62c3
            End Get
        End Property

        Public ReadOnly Property M62c4Column() As DataColumn
            Get
                Return dcM62c4
            End Get
        End Property

        Public ReadOnly Property M62c5Column() As DataColumn
            Get
                Return dcM62c5
            End Get
        End Property

        Public ReadOnly Property M62c6Column() As DataColumn
            Get
                Return dcM62c6
            End Get
        End Property

        Public ReadOnly Property M63NumModColumn() As DataColumn
            Get
                Return dcM63NumMod
            End Get
        End Property

        Public ReadOnly Property M63TotColumn() As DataColumn
            Get
                Return dcM63Tot
            End Get
        End Property

        Public ReadOnly Property M71c1Column() As DataColumn
            Get
                Return dcM71c1
            End Get
        End Property

        Public ReadOnly Property M71c2Column() As DataColumn
            Get
                Return dcM71c2
            End Get
        End Property

        Public ReadOnly Property M71c3Column() As DataColumn
            Get
                Return dcM71c3
            End Get
        End Property

        Public ReadOnly Property RataI_NovColumn() As DataColumn
            Get
                Return dcRataI_Nov
            End Get
        End Property

        Public ReadOnly Property RataII_NovColumn() As DataColumn
            Get
                Return dcRataII_Nov
            End Get
        End Property

        Public ReadOnly Property RataIII_NovColumn() As DataColumn
            Get
                Return dcRataIII_Nov
            End Get
        End Property

        Public ReadOnly Property M81AltreRitRXColumn() As DataColumn
            Get
                Return dcM81AltreRitRX
            End Get
        End Property

        Public ReadOnly Property M81TotRitOrdColumn() As DataColumn
            Get
                Return dcM81TotRitOrd
            End Get
        End Property

        Public ReadOnly Property M82TotImpVersColumn() As DataColumn
            Get
                Return dcM82TotImpVers
            End Get
        End Property

        Public ReadOnly Property M82TotImpCredColumn() As DataColumn
            Get
                Return dcM82TotImpCred
            End Get
        End Property

        Public ReadOnly Property M91TotColumn() As DataColumn
            Get
                Return dcM91Tot
            End Get
        End Property

        Public ReadOnly Property M91TotTfrColumn() As DataColumn
            Get
                Return dcM91TotTfr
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

        Public ReadOnly Property Count() As Integer
            Get

                Return MyBase.Rows.Count

            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_062Row
            Get
                Return CType(MyBase.Rows(index), _740_062Row)
            End Get
        End Property
#End Region

        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_062DataTable = CType(MyBase.Clone, _740_062DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_062Row() As _740_062Row
            Return CType(MyBase.NewRow, _740_062Row)
        End Function

        Public Sub Remove_740_062Row(ByVal row As _740_062Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_062Row(ByVal row As _740_062Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_062Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_062Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_062Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_062Row)
        End Function

    End Class
#End Region

#Region " Class _740_062Row "
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_062Row
        Inherits DataRowBase

#Region " Class Member Declarations "
        Private dt740_062 As _740_062DataTable
#End Region

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_062 = CType(Me.Table, _740_062DataTable)
        End Sub

#Region " Class Methods "

#End Region

#Region " Class Properties "


        Public Property FLAG() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.FLAGColumn), dt740_062.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.FLAGColumn), Value, dt740_062.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.DatVarColumn), dt740_062.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.DatVarColumn), Value, dt740_062.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.OraVarColumn), dt740_062.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.OraVarColumn), Value, dt740_062.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.FlagEditColumn), dt740_062.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.FlagEditColumn), Value, dt740_062.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.ChiavePadreColumn), dt740_062.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.ChiavePadreColumn), Value, dt740_062.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.ChiaveCustomColumn), dt740_062.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.ChiaveCustomColumn), Value, dt740_062.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Provenienza() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt740_062.ProvenienzaColumn), dt740_062.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me(dt740_062.ProvenienzaColumn), Value, dt740_062.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property ForzaQuadro() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.ForzaQuadroColumn), dt740_062.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.ForzaQuadroColumn), Value, dt740_062.ForzaQuadroColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_M() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt740_062.Calc_MColumn), dt740_062.Calc_MColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 740_062", Value.ToString()))
                Else
                    Me.SetField(Me(dt740_062.Calc_MColumn), Value, dt740_062.Calc_MColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property M6c1() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M6c1Column), dt740_062.M6c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M6c1Column), Value, dt740_062.M6c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M6c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M6c1Column), dt740_062.M6c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M6c2() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M6c2Column), dt740_062.M6c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M6c2Column), Value, dt740_062.M6c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M6c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M6c2Column), dt740_062.M6c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Filler01() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.Filler01Column), dt740_062.Filler01Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.Filler01Column), Value, dt740_062.Filler01Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Filler01(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.Filler01Column), dt740_062.Filler01Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M21c1() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M21c1Column), dt740_062.M21c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M21c1Column), Value, dt740_062.M21c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M21c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M21c1Column), dt740_062.M21c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M21c2() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M21c2Column), dt740_062.M21c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M21c2Column), Value, dt740_062.M21c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M21c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M21c2Column), dt740_062.M21c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M21RitPignoramento() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M21RitPignoramentoColumn), dt740_062.M21RitPignoramentoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M21RitPignoramentoColumn), Value, dt740_062.M21RitPignoramentoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M21RitPignoramento(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M21RitPignoramentoColumn), dt740_062.M21RitPignoramentoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M21c3() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M21c3Column), dt740_062.M21c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M21c3Column), Value, dt740_062.M21c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M21c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M21c3Column), dt740_062.M21c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M22c1() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M22c1Column), dt740_062.M22c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M22c1Column), Value, dt740_062.M22c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M22c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M22c1Column), dt740_062.M22c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M22c2() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M22c2Column), dt740_062.M22c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M22c2Column), Value, dt740_062.M22c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M22c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M22c2Column), dt740_062.M22c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M31Tot() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M31TotColumn), dt740_062.M31TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M31TotColumn), Value, dt740_062.M31TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M31Tot(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M31TotColumn), dt740_062.M31TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M32Tot() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M32TotColumn), dt740_062.M32TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M32TotColumn), Value, dt740_062.M32TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M32Tot(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M32TotColumn), dt740_062.M32TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M33Tot() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M33TotColumn), dt740_062.M33TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M33TotColumn), Value, dt740_062.M33TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M33Tot(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M33TotColumn), dt740_062.M33TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M34Calc() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt740_062.M34CalcColumn), dt740_062.M34CalcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M34Calc della tabella 740_062", Value.ToString()))
                Else
                    Me.SetField(Me(dt740_062.M34CalcColumn), Value, dt740_062.M34CalcColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property M34c1() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M34c1Column), dt740_062.M34c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M34c1Column), Value, dt740_062.M34c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M34c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M34c1Column), dt740_062.M34c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M34c2() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M34c2Column), dt740_062.M34c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M34c2Column), Value, dt740_062.M34c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M34c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M34c2Column), dt740_062.M34c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M34c3() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M34c3Column), dt740_062.M34c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M34c3Column), Value, dt740_062.M34c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M34c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M34c3Column), dt740_062.M34c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M34c4() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M34c4Column), dt740_062.M34c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M34c4Column), Value, dt740_062.M34c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M34c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M34c4Column), dt740_062.M34c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M34c5() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M34c5Column), dt740_062.M34c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M34c5Column), Value, dt740_062.M34c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M34c5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M34c5Column), dt740_062.M34c5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M35c1() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M35c1Column), dt740_062.M35c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M35c1Column), Value, dt740_062.M35c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M35c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M35c1Column), dt740_062.M35c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M35Spese() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M35SpeseColumn), dt740_062.M35SpeseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M35SpeseColumn), Value, dt740_062.M35SpeseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M35Spese(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M35SpeseColumn), dt740_062.M35SpeseColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M35c3() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M35c3Column), dt740_062.M35c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M35c3Column), Value, dt740_062.M35c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M35c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M35c3Column), dt740_062.M35c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M36c1() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M36c1Column), dt740_062.M36c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M36c1Column), Value, dt740_062.M36c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M36c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M36c1Column), dt740_062.M36c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M36c2() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M36c2Column), dt740_062.M36c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M36c2Column), Value, dt740_062.M36c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M36c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M36c2Column), dt740_062.M36c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M37c1() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M37c1Column), dt740_062.M37c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M37c1Column), Value, dt740_062.M37c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M37c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M37c1Column), dt740_062.M37c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M37c2() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M37c2Column), dt740_062.M37c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M37c2Column), Value, dt740_062.M37c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M37c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M37c2Column), dt740_062.M37c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M37c3() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M37c3Column), dt740_062.M37c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M37c3Column), Value, dt740_062.M37c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M37c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M37c3Column), dt740_062.M37c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M37c4() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M37c4Column), dt740_062.M37c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M37c4Column), Value, dt740_062.M37c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M37c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M37c4Column), dt740_062.M37c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M37c5() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M37c5Column), dt740_062.M37c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M37c5Column), Value, dt740_062.M37c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M37c5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M37c5Column), dt740_062.M37c5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M37c6() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.M37c6Column), dt740_062.M37c6Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.M37c6Column), Value, dt740_062.M37c6Column.ColumnName)
            End Set
        End Property

        Public Property M37c7() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M37c7Column), dt740_062.M37c7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M37c7Column), Value, dt740_062.M37c7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M37c7(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M37c7Column), dt740_062.M37c7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M37c8() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M37c8Column), dt740_062.M37c8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M37c8Column), Value, dt740_062.M37c8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M37c8(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M37c8Column), dt740_062.M37c8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M37c9() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M37c9Column), dt740_062.M37c9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M37c9Column), Value, dt740_062.M37c9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M37c9(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M37c9Column), dt740_062.M37c9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M38c1() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M38c1Column), dt740_062.M38c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M38c1Column), Value, dt740_062.M38c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M38c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M38c1Column), dt740_062.M38c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M38c2() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M38c2Column), dt740_062.M38c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M38c2Column), Value, dt740_062.M38c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M38c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M38c2Column), dt740_062.M38c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M38c3() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M38c3Column), dt740_062.M38c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M38c3Column), Value, dt740_062.M38c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M38c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M38c3Column), dt740_062.M38c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M38c4() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M38c4Column), dt740_062.M38c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M38c4Column), Value, dt740_062.M38c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M38c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M38c4Column), dt740_062.M38c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M39Quota() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M39QuotaColumn), dt740_062.M39QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M39QuotaColumn), Value, dt740_062.M39QuotaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M39Quota(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M39QuotaColumn), dt740_062.M39QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M39Aliq() As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_062.M39AliqColumn), dt740_062.M39AliqColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Me(dt740_062.M39AliqColumn), Value, dt740_062.M39AliqColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M39Aliq(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_062.M39AliqColumn), dt740_062.M39AliqColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M39Imp() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M39ImpColumn), dt740_062.M39ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M39ImpColumn), Value, dt740_062.M39ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M39Imp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M39ImpColumn), dt740_062.M39ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M39Magg() As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_062.M39MaggColumn), dt740_062.M39MaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Me(dt740_062.M39MaggColumn), Value, dt740_062.M39MaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M39Magg(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_062.M39MaggColumn), dt740_062.M39MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M39Tot() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M39TotColumn), dt740_062.M39TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M39TotColumn), Value, dt740_062.M39TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M39Tot(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M39TotColumn), dt740_062.M39TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M39c5() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M39c5Column), dt740_062.M39c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M39c5Column), Value, dt740_062.M39c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M39c5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M39c5Column), dt740_062.M39c5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M51Opzione() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.M51OpzioneColumn), dt740_062.M51OpzioneColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.M51OpzioneColumn), Value, dt740_062.M51OpzioneColumn.ColumnName)
            End Set
        End Property

        Public Property M51IEsercizio() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.M51IEsercizioColumn), dt740_062.M51IEsercizioColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.M51IEsercizioColumn), Value, dt740_062.M51IEsercizioColumn.ColumnName)
            End Set
        End Property

        Public Property M51CodCom() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.M51CodComColumn), dt740_062.M51CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.M51CodComColumn), Value, dt740_062.M51CodComColumn.ColumnName)
            End Set
        End Property

        Public Property M51Si() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.M51SiColumn), dt740_062.M51SiColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.M51SiColumn), Value, dt740_062.M51SiColumn.ColumnName)
            End Set
        End Property

        Public Property M51No() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.M51NoColumn), dt740_062.M51NoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.M51NoColumn), Value, dt740_062.M51NoColumn.ColumnName)
            End Set
        End Property

        Public Property M51RevocaOpz() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.M51RevocaOpzColumn), dt740_062.M51RevocaOpzColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.M51RevocaOpzColumn), Value, dt740_062.M51RevocaOpzColumn.ColumnName)
            End Set
        End Property

        Public Property M52CodEstc1() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.M52CodEstc1Column), dt740_062.M52CodEstc1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.M52CodEstc1Column), Value, dt740_062.M52CodEstc1Column.ColumnName)
            End Set
        End Property

        Public Property M52CodEstc2() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.M52CodEstc2Column), dt740_062.M52CodEstc2Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.M52CodEstc2Column), Value, dt740_062.M52CodEstc2Column.ColumnName)
            End Set
        End Property

        Public Property M53CodEstc1() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.M53CodEstc1Column), dt740_062.M53CodEstc1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.M53CodEstc1Column), Value, dt740_062.M53CodEstc1Column.ColumnName)
            End Set
        End Property

        Public Property M53CodEstc2() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.M53CodEstc2Column), dt740_062.M53CodEstc2Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.M53CodEstc2Column), Value, dt740_062.M53CodEstc2Column.ColumnName)
            End Set
        End Property

        Public Property M53CodEstc3() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.M53CodEstc3Column), dt740_062.M53CodEstc3Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.M53CodEstc3Column), Value, dt740_062.M53CodEstc3Column.ColumnName)
            End Set
        End Property

        Public Property M53CodEstc4() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.M53CodEstc4Column), dt740_062.M53CodEstc4Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.M53CodEstc4Column), Value, dt740_062.M53CodEstc4Column.ColumnName)
            End Set
        End Property

        Public Property M54CodEst() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.M54CodEstColumn), dt740_062.M54CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.M54CodEstColumn), Value, dt740_062.M54CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property M54ReddPensEst() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M54ReddPensEstColumn), dt740_062.M54ReddPensEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M54ReddPensEstColumn), Value, dt740_062.M54ReddPensEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M54ReddPensEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M54ReddPensEstColumn), dt740_062.M54ReddPensEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M54ReddProdEst() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M54ReddProdEstColumn), dt740_062.M54ReddProdEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M54ReddProdEstColumn), Value, dt740_062.M54ReddProdEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M54ReddProdEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M54ReddProdEstColumn), dt740_062.M54ReddProdEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M54ImpSost() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M54ImpSostColumn), dt740_062.M54ImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M54ImpSostColumn), Value, dt740_062.M54ImpSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M54ImpSost(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M54ImpSostColumn), dt740_062.M54ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M62c1() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M62c1Column), dt740_062.M62c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M62c1Column), Value, dt740_062.M62c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M62c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M62c1Column), dt740_062.M62c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M62c2() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M62c2Column), dt740_062.M62c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M62c2Column), Value, dt740_062.M62c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M62c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M62c2Column), dt740_062.M62c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M62c3() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M62c3Column), dt740_062.M62c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M62c3Column), Value, dt740_062.M62c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M62c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M62c3Column), dt740_062.M62c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M62c4() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M62c4Column), dt740_062.M62c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M62c4Column), Value, dt740_062.M62c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M62c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M62c4Column), dt740_062.M62c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M62c5() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M62c5Column), dt740_062.M62c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M62c5Column), Value, dt740_062.M62c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M62c5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M62c5Column), dt740_062.M62c5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M62c6() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M62c6Column), dt740_062.M62c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M62c6Column), Value, dt740_062.M62c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M62c6(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M62c6Column), dt740_062.M62c6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M63NumMod() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt740_062.M63NumModColumn), dt740_062.M63NumModColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me(dt740_062.M63NumModColumn), Value, dt740_062.M63NumModColumn.ColumnName)
            End Set
        End Property

        Public Property M63Tot() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M63TotColumn), dt740_062.M63TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M63TotColumn), Value, dt740_062.M63TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M63Tot(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M63TotColumn), dt740_062.M63TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M71c1() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt740_062.M71c1Column), dt740_062.M71c1Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me(dt740_062.M71c1Column), Value, dt740_062.M71c1Column.ColumnName)
            End Set
        End Property

        Public Property M71c2() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M71c2Column), dt740_062.M71c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M71c2Column), Value, dt740_062.M71c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M71c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M71c2Column), dt740_062.M71c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M71c3() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M71c3Column), dt740_062.M71c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M71c3Column), Value, dt740_062.M71c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M71c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M71c3Column), dt740_062.M71c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RataI_Nov() As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_062.RataI_NovColumn), dt740_062.RataI_NovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Me(dt740_062.RataI_NovColumn), Value, dt740_062.RataI_NovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataI_Nov(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_062.RataI_NovColumn), dt740_062.RataI_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RataII_Nov() As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_062.RataII_NovColumn), dt740_062.RataII_NovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Me(dt740_062.RataII_NovColumn), Value, dt740_062.RataII_NovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataII_Nov(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_062.RataII_NovColumn), dt740_062.RataII_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RataIII_Nov() As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_062.RataIII_NovColumn), dt740_062.RataIII_NovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Me(dt740_062.RataIII_NovColumn), Value, dt740_062.RataIII_NovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIII_Nov(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_062.RataIII_NovColumn), dt740_062.RataIII_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M81AltreRitRX() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M81AltreRitRXColumn), dt740_062.M81AltreRitRXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M81AltreRitRXColumn), Value, dt740_062.M81AltreRitRXColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M81AltreRitRX(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M81AltreRitRXColumn), dt740_062.M81AltreRitRXColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M81TotRitOrd() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M81TotRitOrdColumn), dt740_062.M81TotRitOrdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M81TotRitOrdColumn), Value, dt740_062.M81TotRitOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M81TotRitOrd(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M81TotRitOrdColumn), dt740_062.M81TotRitOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M82TotImpVers() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M82TotImpVersColumn), dt740_062.M82TotImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M82TotImpVersColumn), Value, dt740_062.M82TotImpVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M82TotImpVers(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M82TotImpVersColumn), dt740_062.M82TotImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M82TotImpCred() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M82TotImpCredColumn), dt740_062.M82TotImpCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M82TotImpCredColumn), Value, dt740_062.M82TotImpCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M82TotImpCred(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M82TotImpCredColumn), dt740_062.M82TotImpCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M91Tot() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M91TotColumn), dt740_062.M91TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M91TotColumn), Value, dt740_062.M91TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91Tot(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M91TotColumn), dt740_062.M91TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M91TotTfr() As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M91TotTfrColumn), dt740_062.M91TotTfrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt740_062.M91TotTfrColumn), Value, dt740_062.M91TotTfrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91TotTfr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt740_062.M91TotTfrColumn), dt740_062.M91TotTfrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As System.String
            Get
                Return Me.GetFieldString(Me(dt740_062.Sys_NumArcColumn), dt740_062.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt740_062.Sys_NumArcColumn), Value, dt740_062.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Return Me.GetFieldInt(Me(dt740_062.Sys_IdentityColumn), dt740_062.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Me(dt740_062.Sys_IdentityColumn), Value, dt740_062.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return Me.GetFieldInt(Me(dt740_062.Sys_NumDicColumn), dt740_062.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Me(dt740_062.Sys_NumDicColumn), Value, dt740_062.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

#End Region

End Class
