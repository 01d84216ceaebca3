Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


<Serializable(),DebuggerStepThrough()> _
Public Class ds740_216
	Inherits DataSetBase
	
	Private dt740_216 As _740_216DataTable
	
	Public Sub New()
		MyBase.New
           InitClass()
	End Sub
	
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
		If Not (strSchema Is Nothing) Then
               Dim ds As DataSet = New DataSet()
			ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
               If (Not (ds.Tables("740_216")) Is Nothing) Then
                   Me.Tables.Add(New _740_216DataTable(ds.Tables("740_216")))
			End If
			Me.DataSetName = ds.DataSetName
               Me.EnforceConstraints = ds.EnforceConstraints
               Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
               Me.InitVars()
		Else
               Me.InitClass()
		End If
		MyBase.GetSerializationData(info, context)
	End Sub

	Friend Sub InitVars()		
           Me.dt740_216 = CType(Tables("740_216"), _740_216DataTable)
           If (Not (Me.dt740_216) Is Nothing) Then
               Me.dt740_216.InitVars
   		End If
	End Sub
	
	Private Sub InitClass()
		Me.DataSetName = "ds740_216"
		Me.EnforceConstraints = true
           Me.dt740_216 = New _740_216DataTable()
           MyBase.Tables.Add(Me.dt740_216)
	End Sub

       Protected Overrides Function ShouldSerializeTables() As Boolean
           Return False
       End Function

       Protected Overrides Function ShouldSerializeRelations() As Boolean
           Return False
       End Function

	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		Dim dtBase As DataTable
		For Each dtBase In Tables
		    If dtBase.GetType() Is objtype Then
		        Return dtBase
		    End If
           Next
           Return Nothing
	End Function

	Public ReadOnly Property _740_216() As _740_216DataTable
		Get
               Return Me.dt740_216
		End Get
	End Property


	Public Overrides Function Clone() As DataSet
		Dim cln As ds740_216 = CType(MyBase.Clone, ds740_216)
           cln.InitVars
		Return cln
	End Function
	
	<DebuggerStepThrough()> _
	Public Class _740_216DataTable
		Inherits DataTableBase
		Implements IEnumerable
		
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadre As DataColumn
		Private dcAccIrp As DataColumn
		Private dcIAccIrp As DataColumn
		Private dcIIAccIrp As DataColumn
		Private dcRivAgr As DataColumn
		Private dcRivDom As DataColumn
		Private dcRivCat As DataColumn
		Private dcCalcAccII As DataColumn
		Private dcE_LimRimbIrp As DataColumn
		Private dcE_MinAccIrp As DataColumn
		Private dcE_MinAccIrpI As DataColumn
		Private dcE_MinAccIrpII As DataColumn
		Private dcE_LimAltImp As DataColumn
		Private dcE_LimAcc As DataColumn
		Private dcE_Max_RedLavSoc As DataColumn
		Private dcE_Lim_RedTer As DataColumn
		Private dcE_Lim_SogCarico As DataColumn
		Private dcE_Lim_Pens As DataColumn
		Private dcE_Lim_Add As DataColumn
		Private dcRQ1_Da As DataColumn
		Private dcRQ1_A As DataColumn
		Private dcRQ1_Coeff As DataColumn
		Private dcRQ2_Da As DataColumn
		Private dcRQ2_A As DataColumn
		Private dcRQ2_Coeff As DataColumn
		Private dcRQ3_Da As DataColumn
		Private dcRQ3_A As DataColumn
		Private dcRQ3_Coeff As DataColumn
		Private dcE_LimReddFond As DataColumn
		Private dcE_LimRimbAltreImp As DataColumn
		Private dcR1_RicDa As DataColumn
		Private dcR1_RicA As DataColumn
		Private dcR1_RicDed As DataColumn
		Private dcR2_RicDa As DataColumn
		Private dcR2_RicA As DataColumn
		Private dcR2_RicDed As DataColumn
		Private dcR3_RicDa As DataColumn
		Private dcR3_RicA As DataColumn
		Private dcR3_RicDed As DataColumn
		Private dcAccCedOrd As DataColumn
		Private dcAccICed As DataColumn
		Private dcAccIICed As DataColumn
		Private dcRivDomAgrNOColt As DataColumn
		Private dcRivDomAgrNOColtAcc As DataColumn
		Private dcE_LimBonusIrpef As DataColumn
		Private dcIAcc_ISA As DataColumn
		Private dcIIAcc_ISA As DataColumn
		Private dcAccICed_ISA As DataColumn
		Private dcAccIICed_ISA As DataColumn
		Private dcE_Lim_SogCaricoFig As DataColumn
		Private dcSys_Identity As DataColumn

           Friend Sub New()
               MyBase.New("740_216")
			InitClass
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
			Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
			Me.dcAccIrp = MyBase.Columns("AccIrp")
			Me.dcIAccIrp = MyBase.Columns("IAccIrp")
			Me.dcIIAccIrp = MyBase.Columns("IIAccIrp")
			Me.dcRivAgr = MyBase.Columns("RivAgr")
			Me.dcRivDom = MyBase.Columns("RivDom")
			Me.dcRivCat = MyBase.Columns("RivCat")
			Me.dcCalcAccII = MyBase.Columns("CalcAccII")
			Me.dcE_LimRimbIrp = MyBase.Columns("E_LimRimbIrp")
			Me.dcE_MinAccIrp = MyBase.Columns("E_MinAccIrp")
			Me.dcE_MinAccIrpI = MyBase.Columns("E_MinAccIrpI")
			Me.dcE_MinAccIrpII = MyBase.Columns("E_MinAccIrpII")
			Me.dcE_LimAltImp = MyBase.Columns("E_LimAltImp")
			Me.dcE_LimAcc = MyBase.Columns("E_LimAcc")
			Me.dcE_Max_RedLavSoc = MyBase.Columns("E_Max_RedLavSoc")
			Me.dcE_Lim_RedTer = MyBase.Columns("E_Lim_RedTer")
			Me.dcE_Lim_SogCarico = MyBase.Columns("E_Lim_SogCarico")
			Me.dcE_Lim_Pens = MyBase.Columns("E_Lim_Pens")
			Me.dcE_Lim_Add = MyBase.Columns("E_Lim_Add")
               Me.dcRQ1_Da = MyBase.Columns("RQ1_Da")
               Me.dcRQ1_A = MyBase.Columns("RQ1_A")
               Me.dcRQ1_Coeff = MyBase.Columns("RQ1_Coeff")
               Me.dcRQ2_Da = MyBase.Columns("RQ2_Da")
               Me.dcRQ2_A = MyBase.Columns("RQ2_A")
               Me.dcRQ2_Coeff = MyBase.Columns("RQ2_Coeff")
               Me.dcRQ3_Da = MyBase.Columns("RQ3_Da")
               Me.dcRQ3_A = MyBase.Columns("RQ3_A")
               Me.dcRQ3_Coeff = MyBase.Columns("RQ3_Coeff")
               Me.dcE_LimReddFond = MyBase.Columns("E_LimReddFond")

               Me.dcE_LimRimbAltreImp = MyBase.Columns("E_LimRimbAltreImp")
               Me.dcR1_RicDa = MyBase.Columns("R1_RicDa")
               Me.dcR1_RicA = MyBase.Columns("R1_RicA")
               Me.dcR1_RicDed = MyBase.Columns("R1_RicDed")
               Me.dcR2_RicDa = MyBase.Columns("R2_RicDa")
               Me.dcR2_RicA = MyBase.Columns("R2_RicA")
               Me.dcR2_RicDed = MyBase.Columns("R2_RicDed")
               Me.dcR3_RicDa = MyBase.Columns("R3_RicDa")
               Me.dcR3_RicA = MyBase.Columns("R3_RicA")
               Me.dcR3_RicDed = MyBase.Columns("R3_RicDed")
               Me.dcAccCedOrd = MyBase.Columns("AccCedOrd")
               Me.dcAccICed = MyBase.Columns("AccICed")
               Me.dcAccIICed = MyBase.Columns("AccIICed")
               Me.dcRivDomAgrNOColt = MyBase.Columns("RivDomAgrNOColt")
               Me.dcRivDomAgrNOColtAcc = MyBase.Columns("RivDomAgrNOColtAcc")
               Me.dcE_LimBonusIrpef = MyBase.Columns("E_LimBonusIrpef")
               Me.dcIAcc_ISA = MyBase.Columns("IAcc_ISA")
               Me.dcIIAcc_ISA = MyBase.Columns("IIAcc_ISA")
               Me.dcAccICed_ISA = MyBase.Columns("AccICed_ISA")
               Me.dcAccIICed_ISA = MyBase.Columns("AccIICed_ISA")
               Me.dcE_Lim_SogCaricoFig = MyBase.Columns("E_Lim_SogCaricoFig")
               Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
		End Sub
		
		Private Sub InitClass()
			Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
               Me.dcFLAG.MaxLength = 1
               MyBase.Columns.Add(Me.dcFLAG)
               Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
               Me.dcDatVar.MaxLength = 6
               MyBase.Columns.Add(Me.dcDatVar)
               Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
               Me.dcOraVar.MaxLength = 4
               MyBase.Columns.Add(Me.dcOraVar)
               Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
               Me.dcFlagEdit.MaxLength = 1
               MyBase.Columns.Add(Me.dcFlagEdit)
               Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
               Me.dcChiavePadre.MaxLength = 3
               Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(Me.dcChiavePadre)
               Me.dcAccIrp = New DataColumn("AccIrp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcAccIrp)
               Me.dcIAccIrp = New DataColumn("IAccIrp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcIAccIrp)
               Me.dcIIAccIrp = New DataColumn("IIAccIrp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcIIAccIrp)
               Me.dcRivAgr = New DataColumn("RivAgr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcRivAgr)
               Me.dcRivDom = New DataColumn("RivDom", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcRivDom)
               Me.dcRivCat = New DataColumn("RivCat", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcRivCat)
               Me.dcCalcAccII = New DataColumn("CalcAccII", GetType(Int16), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcCalcAccII)
               Me.dcE_LimRimbIrp = New DataColumn("E_LimRimbIrp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcE_LimRimbIrp)
               Me.dcE_MinAccIrp = New DataColumn("E_MinAccIrp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcE_MinAccIrp)
               Me.dcE_MinAccIrpI = New DataColumn("E_MinAccIrpI", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcE_MinAccIrpI)
               Me.dcE_MinAccIrpII = New DataColumn("E_MinAccIrpII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcE_MinAccIrpII)
               Me.dcE_LimAltImp = New DataColumn("E_LimAltImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcE_LimAltImp)
               Me.dcE_LimAcc = New DataColumn("E_LimAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcE_LimAcc)
               Me.dcE_Max_RedLavSoc = New DataColumn("E_Max_RedLavSoc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcE_Max_RedLavSoc)
               Me.dcE_Lim_RedTer = New DataColumn("E_Lim_RedTer", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcE_Lim_RedTer)
               Me.dcE_Lim_SogCarico = New DataColumn("E_Lim_SogCarico", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcE_Lim_SogCarico)
               Me.dcE_Lim_Pens = New DataColumn("E_Lim_Pens", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcE_Lim_Pens)
               Me.dcE_Lim_Add = New DataColumn("E_Lim_Add", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcE_Lim_Add)
               Me.dcRQ1_Da = New DataColumn("RQ1_Da", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcRQ1_Da)
               Me.dcRQ1_A = New DataColumn("RQ1_A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcRQ1_A)
               Me.dcRQ1_Coeff = New DataColumn("RQ1_Coeff", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcRQ1_Coeff)
               Me.dcRQ2_Da = New DataColumn("RQ2_Da", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcRQ2_Da)
               Me.dcRQ2_A = New DataColumn("RQ2_A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcRQ2_A)
               Me.dcRQ2_Coeff = New DataColumn("RQ2_Coeff", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcRQ2_Coeff)
               Me.dcRQ3_Da = New DataColumn("RQ3_Da", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcRQ3_Da)
               Me.dcRQ3_A = New DataColumn("RQ3_A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcRQ3_A)
               Me.dcRQ3_Coeff = New DataColumn("RQ3_Coeff", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcRQ3_Coeff)
               Me.dcE_LimReddFond = New DataColumn("E_LimReddFond", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcE_LimReddFond)


               Me.dcE_LimRimbAltreImp = New DataColumn("E_LimRimbAltreImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcE_LimRimbAltreImp)
               Me.dcR1_RicDa = New DataColumn("R1_RicDa", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcR1_RicDa)
               Me.dcR1_RicA = New DataColumn("R1_RicA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcR1_RicA)
               Me.dcR1_RicDed = New DataColumn("R1_RicDed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcR1_RicDed)
               Me.dcR2_RicDa = New DataColumn("R2_RicDa", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcR2_RicDa)
               Me.dcR2_RicA = New DataColumn("R2_RicA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcR2_RicA)
               Me.dcR2_RicDed = New DataColumn("R2_RicDed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcR2_RicDed)
               Me.dcR3_RicDa = New DataColumn("R3_RicDa", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcR3_RicDa)
               Me.dcR3_RicA = New DataColumn("R3_RicA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcR3_RicA)
               Me.dcR3_RicDed = New DataColumn("R3_RicDed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcR3_RicDed)
               Me.dcAccCedOrd = New DataColumn("AccCedOrd", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcAccCedOrd)
               Me.dcAccICed = New DataColumn("AccICed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcAccICed)
               Me.dcAccIICed = New DataColumn("AccIICed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcAccIICed)
               Me.dcRivDomAgrNOColt = New DataColumn("RivDomAgrNOColt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcRivDomAgrNOColt)
               Me.dcRivDomAgrNOColtAcc = New DataColumn("RivDomAgrNOColtAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcRivDomAgrNOColtAcc)
               Me.dcE_LimBonusIrpef = New DataColumn("E_LimBonusIrpef", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcE_LimBonusIrpef)
               Me.dcIAcc_ISA = New DataColumn("IAcc_ISA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcIAcc_ISA)
               Me.dcIIAcc_ISA = New DataColumn("IIAcc_ISA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcIIAcc_ISA)
               Me.dcAccICed_ISA = New DataColumn("AccICed_ISA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcAccICed_ISA)
               Me.dcAccIICed_ISA = New DataColumn("AccIICed_ISA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcAccIICed_ISA)
               Me.dcE_Lim_SogCaricoFig = New DataColumn("E_Lim_SogCaricoFig", GetType(Decimal), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcE_Lim_SogCaricoFig)
               Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
               Me.dcSys_Identity.AllowDBNull = False
               Me.dcSys_Identity.AutoIncrement = True
               Me.dcSys_Identity.AutoIncrementSeed = 1
               Me.dcSys_Identity.AutoIncrementStep = 1
               MyBase.Columns.Add(Me.dcSys_Identity)

               Me.Constraints.Add(New UniqueConstraint("Uqc740_216", New DataColumn() {dcChiavePadre}, True))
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
		
		Public ReadOnly Property ChiavePadreColumn() As DataColumn
			Get
                   Return Me.dcChiavePadre
			End Get
		End Property
		
           Public ReadOnly Property AccIrpColumn() As DataColumn
               Get
                   Return Me.dcAccIrp
               End Get
           End Property

           Public ReadOnly Property IAccIrpColumn() As DataColumn
               Get
                   Return Me.dcIAccIrp
               End Get
           End Property

           Public ReadOnly Property IIAccIrpColumn() As DataColumn
               Get
                   Return Me.dcIIAccIrp
               End Get
           End Property

           Public ReadOnly Property RivAgrColumn() As DataColumn
               Get
                   Return Me.dcRivAgr
               End Get
           End Property

           Public ReadOnly Property RivDomColumn() As DataColumn
               Get
                   Return Me.dcRivDom
               End Get
           End Property

           Public ReadOnly Property RivCatColumn() As DataColumn
               Get
                   Return Me.dcRivCat
               End Get
           End Property

           Public ReadOnly Property CalcAccIIColumn() As DataColumn
               Get
                   Return Me.dcCalcAccII
               End Get
           End Property

           Public ReadOnly Property E_LimRimbIrpColumn() As DataColumn
               Get
                   Return Me.dcE_LimRimbIrp
               End Get
           End Property

           Public ReadOnly Property E_MinAccIrpColumn() As DataColumn
               Get
                   Return Me.dcE_MinAccIrp
               End Get
           End Property

           Public ReadOnly Property E_MinAccIrpIColumn() As DataColumn
               Get
                   Return Me.dcE_MinAccIrpI
               End Get
           End Property

           Public ReadOnly Property E_MinAccIrpIIColumn() As DataColumn
               Get
                   Return Me.dcE_MinAccIrpII
               End Get
           End Property

           Public ReadOnly Property E_LimAltImpColumn() As DataColumn
               Get
                   Return Me.dcE_LimAltImp
               End Get
           End Property

           Public ReadOnly Property E_LimAccColumn() As DataColumn
               Get
                   Return Me.dcE_LimAcc
               End Get
           End Property

           Public ReadOnly Property E_Max_RedLavSocColumn() As DataColumn
               Get
                   Return Me.dcE_Max_RedLavSoc
               End Get
           End Property

           Public ReadOnly Property E_Lim_RedTerColumn() As DataColumn
               Get
                   Return Me.dcE_Lim_RedTer
               End Get
           End Property


           Public ReadOnly Property E_Lim_SogCaricoColumn() As DataColumn
               Get
                   Return Me.dcE_Lim_SogCarico
               End Get
           End Property

           Public ReadOnly Property E_Lim_PensColumn() As DataColumn
               Get
                   Return Me.dcE_Lim_Pens
               End Get
           End Property

           Public ReadOnly Property E_Lim_AddColumn() As DataColumn
               Get
                   Return Me.dcE_Lim_Add
               End Get
           End Property

           Public ReadOnly Property RQ1_DaColumn() As DataColumn
               Get
                   Return Me.dcRQ1_Da
               End Get
           End Property

           Public ReadOnly Property RQ1_AColumn() As DataColumn
               Get
                   Return Me.dcRQ1_A
               End Get
           End Property

           Public ReadOnly Property RQ1_CoeffColumn() As DataColumn
               Get
                   Return Me.dcRQ1_Coeff
               End Get
           End Property

           Public ReadOnly Property RQ2_DaColumn() As DataColumn
               Get
                   Return Me.dcRQ2_Da
               End Get
           End Property

           Public ReadOnly Property RQ2_AColumn() As DataColumn
               Get
                   Return Me.dcRQ2_A
               End Get
           End Property

           Public ReadOnly Property RQ2_CoeffColumn() As DataColumn
               Get
                   Return Me.dcRQ2_Coeff
               End Get
           End Property

           Public ReadOnly Property RQ3_DaColumn() As DataColumn
               Get
                   Return Me.dcRQ3_Da
               End Get
           End Property

           Public ReadOnly Property RQ3_AColumn() As DataColumn
               Get
                   Return Me.dcRQ3_A
               End Get
           End Property

           Public ReadOnly Property RQ3_CoeffColumn() As DataColumn
               Get
                   Return Me.dcRQ3_Coeff
               End Get
           End Property

           Public ReadOnly Property E_LimReddFondColumn() As DataColumn
               Get
                   Return Me.dcE_LimReddFond
               End Get
           End Property


           Public ReadOnly Property E_LimRimbAltreImpColumn() As DataColumn
               Get
                   Return Me.dcE_LimRimbAltreImp
               End Get
           End Property

           Public ReadOnly Property R1_RicDaColumn() As DataColumn
               Get
                   Return Me.dcR1_RicDa
               End Get
           End Property

           Public ReadOnly Property R1_RicAColumn() As DataColumn
               Get
                   Return Me.dcR1_RicA
               End Get
           End Property

           Public ReadOnly Property R1_RicDedColumn() As DataColumn
               Get
                   Return Me.dcR1_RicDed
               End Get
           End Property

           Public ReadOnly Property R2_RicDaColumn() As DataColumn
               Get
                   Return Me.dcR2_RicDa
               End Get
           End Property

           Public ReadOnly Property R2_RicAColumn() As DataColumn
               Get
                   Return Me.dcR2_RicA
               End Get
           End Property

           Public ReadOnly Property R2_RicDedColumn() As DataColumn
               Get
                   Return Me.dcR2_RicDed
               End Get
           End Property

           Public ReadOnly Property R3_RicDaColumn() As DataColumn
               Get
                   Return Me.dcR3_RicDa
               End Get
           End Property

           Public ReadOnly Property R3_RicAColumn() As DataColumn
               Get
                   Return Me.dcR3_RicA
               End Get
           End Property

           Public ReadOnly Property R3_RicDedColumn() As DataColumn
               Get
                   Return Me.dcR3_RicDed
               End Get
           End Property

           Public ReadOnly Property AccCedOrdColumn() As DataColumn
               Get
                   Return Me.dcAccCedOrd
               End Get
           End Property

           Public ReadOnly Property AccICedColumn() As DataColumn
               Get
                   Return Me.dcAccICed
               End Get
           End Property

           Public ReadOnly Property AccIICedColumn() As DataColumn
               Get
                   Return Me.dcAccIICed
               End Get
           End Property

           Public ReadOnly Property RivDomAgrNOColtColumn() As DataColumn
               Get
                   Return Me.dcRivDomAgrNOColt
               End Get
           End Property

           Public ReadOnly Property RivDomAgrNOColtAccColumn() As DataColumn
               Get
                   Return Me.dcRivDomAgrNOColtAcc
               End Get
           End Property

           Public ReadOnly Property E_LimBonusIrpefColumn() As DataColumn
               Get
                   Return Me.dcE_LimBonusIrpef
               End Get
           End Property

           Public ReadOnly Property IAcc_ISAColumn() As DataColumn
               Get
                   Return Me.dcIAcc_ISA
               End Get
           End Property

           Public ReadOnly Property IIAcc_ISAColumn() As DataColumn
               Get
                   Return Me.dcIIAcc_ISA
               End Get
           End Property

           Public ReadOnly Property AccICed_ISAColumn() As DataColumn
               Get
                   Return Me.dcAccICed_ISA
               End Get
           End Property

           Public ReadOnly Property AccIICed_ISAColumn() As DataColumn
               Get
                   Return Me.dcAccIICed_ISA
               End Get
           End Property

           Public ReadOnly Property E_Lim_SogCaricoFigColumn() As DataColumn
               Get
                   Return Me.dcE_Lim_SogCaricoFig
               End Get
           End Property

           Public ReadOnly Property Sys_IdentityColumn() As DataColumn
               Get
                   Return Me.dcSys_Identity
               End Get
           End Property

           Public ReadOnly Property Count() As Integer
               Get
                   Return MyBase.Rows.Count
               End Get
		End Property
		
		Public Default ReadOnly Property Item(ByVal index As Integer) As _740_216Row
			Get
                   Return CType(Me.Rows(index), _740_216Row)
			End Get
		End Property
		
		Public Overrides Function Clone() As DataTable
			Dim cln As _740_216DataTable = CType(MyBase.Clone, _740_216DataTable)
			
               cln.InitVars
			
			Return cln
		End Function
		
		Public Function New_740_216Row() As _740_216Row
               Return CType(Me.NewRow, _740_216Row)
		End Function
		
		Public Sub Remove_740_216Row(ByVal row As _740_216Row)
               Me.Rows.Remove(row)
		End Sub
		
		Public Sub Add_740_216Row(ByVal row As _740_216Row)
			Me.Rows.Add(row)
		End Sub
		
           Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow			
			Return New _740_216Row(builder)
		End Function
		
		Protected Overrides Function GetRowType() As Type			
			Return GetType(_740_216Row)
		End Function
		
		Public Function FindByKey(ByVal ChiavePadre As String) As _740_216Row
               Return Me.Rows.Find(New Object() {ChiavePadre})
		End Function
	End Class
	
	<DebuggerStepThrough()> _
	Public Class _740_216Row
		Inherits DataRowBase
		
           Private dt740_216 As _740_216DataTable
           Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
               dt740_216 = CType(Table, _740_216DataTable)
		End Sub


           Public Property FLAG() As String
               Get
                   Return MyBase.GetFieldString(Me(dt740_216.FLAGColumn), dt740_216.FLAGColumn.ColumnName)
               End Get
               Set(ByVal Value As String)
                   MyBase.SetField(Me(dt740_216.FLAGColumn), Value, dt740_216.FLAGColumn.ColumnName)
               End Set
           End Property

           Public Property DatVar() As String
               Get
                   Return MyBase.GetFieldString(Me(dt740_216.DatVarColumn), dt740_216.DatVarColumn.ColumnName)
               End Get
               Set(ByVal Value As String)
                   MyBase.SetField(Me(dt740_216.DatVarColumn), Value, dt740_216.DatVarColumn.ColumnName)
               End Set
           End Property

           Public Property OraVar() As String
               Get
                   Return MyBase.GetFieldString(Me(dt740_216.OraVarColumn), dt740_216.OraVarColumn.ColumnName)
               End Get
               Set(ByVal Value As String)
                   MyBase.SetField(Me(dt740_216.OraVarColumn), Value, dt740_216.OraVarColumn.ColumnName)
               End Set
           End Property

           Public Property FlagEdit() As String
               Get
                   Return MyBase.GetFieldString(Me(dt740_216.FlagEditColumn), dt740_216.FlagEditColumn.ColumnName)
               End Get
               Set(ByVal Value As String)
                   MyBase.SetField(Me(dt740_216.FlagEditColumn), Value, dt740_216.FlagEditColumn.ColumnName)
               End Set
           End Property

           Public Property ChiavePadre() As String
               Get
                   Return MyBase.GetFieldString(Me(dt740_216.ChiavePadreColumn), dt740_216.ChiavePadreColumn.ColumnName)
               End Get
               Set(ByVal Value As String)
                   MyBase.SetField(Me(dt740_216.ChiavePadreColumn), Value, dt740_216.ChiavePadreColumn.ColumnName)
               End Set
           End Property

           Public Property AccIrp() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.AccIrpColumn), dt740_216.AccIrpColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.AccIrpColumn), Value, dt740_216.AccIrpColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property AccIrp(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.AccIrpColumn), dt740_216.AccIrpColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property IAccIrp() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.IAccIrpColumn), dt740_216.IAccIrpColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.IAccIrpColumn), Value, dt740_216.IAccIrpColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property IAccIrp(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.IAccIrpColumn), dt740_216.IAccIrpColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property IIAccIrp() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.IIAccIrpColumn), dt740_216.IIAccIrpColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.IIAccIrpColumn), Value, dt740_216.IIAccIrpColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property IIAccIrp(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.IIAccIrpColumn), dt740_216.IIAccIrpColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property RivAgr() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RivAgrColumn), dt740_216.RivAgrColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.RivAgrColumn), Value, dt740_216.RivAgrColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property RivAgr(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RivAgrColumn), dt740_216.RivAgrColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property RivDom() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RivDomColumn), dt740_216.RivDomColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.RivDomColumn), Value, dt740_216.RivDomColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property RivDom(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RivDomColumn), dt740_216.RivDomColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property RivCat() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RivCatColumn), dt740_216.RivCatColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.RivCatColumn), Value, dt740_216.RivCatColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property RivCat(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RivCatColumn), dt740_216.RivCatColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property CalcAccII() As Int16
               Get
                   Return MyBase.GetFieldShort(Me(dt740_216.CalcAccIIColumn), dt740_216.CalcAccIIColumn.ColumnName)
               End Get
               Set(ByVal Value As Int16)
                   If "0|1".Contains(Value.ToString()) = False Then
                       MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcAccII della tabella 740_216", Value.ToString), MsgBoxStyle.OkOnly)
                   Else
                       MyBase.SetField(Me(dt740_216.CalcAccIIColumn), Value, dt740_216.CalcAccIIColumn.ColumnName)
                   End If
               End Set
           End Property

           Public Property E_LimRimbIrp() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_LimRimbIrpColumn), dt740_216.E_LimRimbIrpColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.E_LimRimbIrpColumn), Value, dt740_216.E_LimRimbIrpColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property E_LimRimbIrp(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_LimRimbIrpColumn), dt740_216.E_LimRimbIrpColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property E_MinAccIrp() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_MinAccIrpColumn), dt740_216.E_MinAccIrpColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.E_MinAccIrpColumn), Value, dt740_216.E_MinAccIrpColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property E_MinAccIrp(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_MinAccIrpColumn), dt740_216.E_MinAccIrpColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property E_MinAccIrpI() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_MinAccIrpIColumn), dt740_216.E_MinAccIrpIColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.E_MinAccIrpIColumn), Value, dt740_216.E_MinAccIrpIColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property E_MinAccIrpI(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_MinAccIrpIColumn), dt740_216.E_MinAccIrpIColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property E_MinAccIrpII() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_MinAccIrpIIColumn), dt740_216.E_MinAccIrpIIColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.E_MinAccIrpIIColumn), Value, dt740_216.E_MinAccIrpIIColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property E_MinAccIrpII(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_MinAccIrpIIColumn), dt740_216.E_MinAccIrpIIColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property E_LimAltImp() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_LimAltImpColumn), dt740_216.E_LimAltImpColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.E_LimAltImpColumn), Value, dt740_216.E_LimAltImpColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property E_LimAltImp(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_LimAltImpColumn), dt740_216.E_LimAltImpColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property E_LimAcc() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_LimAccColumn), dt740_216.E_LimAccColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.E_LimAccColumn), Value, dt740_216.E_LimAccColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property E_LimAcc(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_LimAccColumn), dt740_216.E_LimAccColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property E_Max_RedLavSoc() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_Max_RedLavSocColumn), dt740_216.E_Max_RedLavSocColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.E_Max_RedLavSocColumn), Value, dt740_216.E_Max_RedLavSocColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property E_Max_RedLavSoc(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_Max_RedLavSocColumn), dt740_216.E_Max_RedLavSocColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property E_Lim_RedTer() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_Lim_RedTerColumn), dt740_216.E_Lim_RedTerColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.E_Lim_RedTerColumn), Value, dt740_216.E_Lim_RedTerColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property E_Lim_RedTer(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_Lim_RedTerColumn), dt740_216.E_Lim_RedTerColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property E_Lim_SogCarico() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_Lim_SogCaricoColumn), dt740_216.E_Lim_SogCaricoColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.E_Lim_SogCaricoColumn), Value, dt740_216.E_Lim_SogCaricoColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property E_Lim_SogCarico(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_Lim_SogCaricoColumn), dt740_216.E_Lim_SogCaricoColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property E_Lim_Pens() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_Lim_PensColumn), dt740_216.E_Lim_PensColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.E_Lim_PensColumn), Value, dt740_216.E_Lim_PensColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property E_Lim_Pens(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_Lim_PensColumn), dt740_216.E_Lim_PensColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property E_Lim_Add() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_Lim_AddColumn), dt740_216.E_Lim_AddColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.E_Lim_AddColumn), Value, dt740_216.E_Lim_AddColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property E_Lim_Add(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_Lim_AddColumn), dt740_216.E_Lim_AddColumn.ColumnName, bolNegative)
               End Get
           End Property
           Public Property RQ1_Da() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ1_DaColumn), dt740_216.RQ1_DaColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.RQ1_DaColumn), Value, dt740_216.RQ1_DaColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property RQ1_Da(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ1_DaColumn), dt740_216.RQ1_DaColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property RQ1_A() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ1_AColumn), dt740_216.RQ1_AColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.RQ1_AColumn), Value, dt740_216.RQ1_AColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property RQ1_A(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ1_AColumn), dt740_216.RQ1_AColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property RQ1_Coeff() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ1_CoeffColumn), dt740_216.RQ1_CoeffColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.RQ1_CoeffColumn), Value, dt740_216.RQ1_CoeffColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property RQ1_Coeff(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ1_CoeffColumn), dt740_216.RQ1_CoeffColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property RQ2_Da() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ2_DaColumn), dt740_216.RQ2_DaColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.RQ2_DaColumn), Value, dt740_216.RQ2_DaColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property RQ2_Da(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ2_DaColumn), dt740_216.RQ2_DaColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property RQ2_A() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ2_AColumn), dt740_216.RQ2_AColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.RQ2_AColumn), Value, dt740_216.RQ2_AColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property RQ2_A(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ2_AColumn), dt740_216.RQ2_AColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property RQ2_Coeff() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ2_CoeffColumn), dt740_216.RQ2_CoeffColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.RQ2_CoeffColumn), Value, dt740_216.RQ2_CoeffColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property RQ2_Coeff(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ2_CoeffColumn), dt740_216.RQ2_CoeffColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property RQ3_Da() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ3_DaColumn), dt740_216.RQ3_DaColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.RQ3_DaColumn), Value, dt740_216.RQ3_DaColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property RQ3_Da(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ3_DaColumn), dt740_216.RQ3_DaColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property RQ3_A() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ3_AColumn), dt740_216.RQ3_AColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.RQ3_AColumn), Value, dt740_216.RQ3_AColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property RQ3_A(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ3_AColumn), dt740_216.RQ3_AColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property RQ3_Coeff() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ3_CoeffColumn), dt740_216.RQ3_CoeffColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.RQ3_CoeffColumn), Value, dt740_216.RQ3_CoeffColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property RQ3_Coeff(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RQ3_CoeffColumn), dt740_216.RQ3_CoeffColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property E_LimReddFond() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_LimReddFondColumn), dt740_216.E_LimReddFondColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.E_LimReddFondColumn), Value, dt740_216.E_LimReddFondColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property E_LimReddFond(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_LimReddFondColumn), dt740_216.E_LimReddFondColumn.ColumnName, bolNegative)
               End Get
           End Property


           Public Property E_LimRimbAltreImp() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_LimRimbAltreImpColumn), dt740_216.E_LimRimbAltreImpColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.E_LimRimbAltreImpColumn), Value, dt740_216.E_LimRimbAltreImpColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property E_LimRimbAltreImp(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_LimRimbAltreImpColumn), dt740_216.E_LimRimbAltreImpColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property R1_RicDa() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R1_RicDaColumn), dt740_216.R1_RicDaColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.R1_RicDaColumn), Value, dt740_216.R1_RicDaColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property R1_RicDa(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R1_RicDaColumn), dt740_216.R1_RicDaColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property R1_RicA() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R1_RicAColumn), dt740_216.R1_RicAColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.R1_RicAColumn), Value, dt740_216.R1_RicAColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property R1_RicA(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R1_RicAColumn), dt740_216.R1_RicAColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property R1_RicDed() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R1_RicDedColumn), dt740_216.R1_RicDedColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.R1_RicDedColumn), Value, dt740_216.R1_RicDedColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property R1_RicDed(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R1_RicDedColumn), dt740_216.R1_RicDedColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property R2_RicDa() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R2_RicDaColumn), dt740_216.R2_RicDaColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.R2_RicDaColumn), Value, dt740_216.R2_RicDaColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property R2_RicDa(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R2_RicDaColumn), dt740_216.R2_RicDaColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property R2_RicA() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R2_RicAColumn), dt740_216.R2_RicAColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.R2_RicAColumn), Value, dt740_216.R2_RicAColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property R2_RicA(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R2_RicAColumn), dt740_216.R2_RicAColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property R2_RicDed() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R2_RicDedColumn), dt740_216.R2_RicDedColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.R2_RicDedColumn), Value, dt740_216.R2_RicDedColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property R2_RicDed(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R2_RicDedColumn), dt740_216.R2_RicDedColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property R3_RicDa() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R3_RicDaColumn), dt740_216.R3_RicDaColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.R3_RicDaColumn), Value, dt740_216.R3_RicDaColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property R3_RicDa(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R3_RicDaColumn), dt740_216.R3_RicDaColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property R3_RicA() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R3_RicAColumn), dt740_216.R3_RicAColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.R3_RicAColumn), Value, dt740_216.R3_RicAColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property R3_RicA(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R3_RicAColumn), dt740_216.R3_RicAColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property R3_RicDed() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R3_RicDedColumn), dt740_216.R3_RicDedColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.R3_RicDedColumn), Value, dt740_216.R3_RicDedColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property R3_RicDed(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.R3_RicDedColumn), dt740_216.R3_RicDedColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property AccCedOrd() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.AccCedOrdColumn), dt740_216.AccCedOrdColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.AccCedOrdColumn), Value, dt740_216.AccCedOrdColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property AccCedOrd(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.AccCedOrdColumn), dt740_216.AccCedOrdColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property AccICed() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.AccICedColumn), dt740_216.AccICedColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.AccICedColumn), Value, dt740_216.AccICedColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property AccICed(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.AccICedColumn), dt740_216.AccICedColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property AccIICed() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.AccIICedColumn), dt740_216.AccIICedColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.AccIICedColumn), Value, dt740_216.AccIICedColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property AccIICed(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.AccIICedColumn), dt740_216.AccIICedColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property RivDomAgrNOColt() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RivDomAgrNOColtColumn), dt740_216.RivDomAgrNOColtColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.RivDomAgrNOColtColumn), Value, dt740_216.RivDomAgrNOColtColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property RivDomAgrNOColt(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RivDomAgrNOColtColumn), dt740_216.RivDomAgrNOColtColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property RivDomAgrNOColtAcc() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RivDomAgrNOColtAccColumn), dt740_216.RivDomAgrNOColtAccColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.RivDomAgrNOColtAccColumn), Value, dt740_216.RivDomAgrNOColtAccColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property RivDomAgrNOColtAcc(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.RivDomAgrNOColtAccColumn), dt740_216.RivDomAgrNOColtAccColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property E_LimBonusIrpef() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_LimBonusIrpefColumn), dt740_216.E_LimBonusIrpefColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.E_LimBonusIrpefColumn), Value, dt740_216.E_LimBonusIrpefColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property E_LimBonusIrpef(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_LimBonusIrpefColumn), dt740_216.E_LimBonusIrpefColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property IAcc_ISA() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.IAcc_ISAColumn), dt740_216.IAcc_ISAColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.IAcc_ISAColumn), Value, dt740_216.IAcc_ISAColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property IAcc_ISA(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.IAcc_ISAColumn), dt740_216.IAcc_ISAColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property IIAcc_ISA() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.IIAcc_ISAColumn), dt740_216.IIAcc_ISAColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.IIAcc_ISAColumn), Value, dt740_216.IIAcc_ISAColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property IIAcc_ISA(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.IIAcc_ISAColumn), dt740_216.IIAcc_ISAColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property AccICed_ISA() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.AccICed_ISAColumn), dt740_216.AccICed_ISAColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.AccICed_ISAColumn), Value, dt740_216.AccICed_ISAColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property AccICed_ISA(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.AccICed_ISAColumn), dt740_216.AccICed_ISAColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property AccIICed_ISA() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.AccIICed_ISAColumn), dt740_216.AccIICed_ISAColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.AccIICed_ISAColumn), Value, dt740_216.AccIICed_ISAColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property AccIICed_ISA(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.AccIICed_ISAColumn), dt740_216.AccIICed_ISAColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property E_Lim_SogCaricoFig() As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_Lim_SogCaricoFigColumn), dt740_216.E_Lim_SogCaricoFigColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Decimal)
                   MyBase.SetField(Me(dt740_216.E_Lim_SogCaricoFigColumn), Value, dt740_216.E_Lim_SogCaricoFigColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property E_Lim_SogCaricoFig(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return MyBase.GetFieldDec(Me(dt740_216.E_Lim_SogCaricoFigColumn), dt740_216.E_Lim_SogCaricoFigColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property Sys_Identity() As Int32
               Get
                   Return MyBase.GetFieldInt(Me(dt740_216.Sys_IdentityColumn), dt740_216.Sys_IdentityColumn.ColumnName)
               End Get
               Set(ByVal Value As Int32)
                   MyBase.SetField(Me(dt740_216.Sys_IdentityColumn), Value, dt740_216.Sys_IdentityColumn.ColumnName)
               End Set
           End Property

	End Class
	
End Class
