Option Explicit On
Option Strict On
Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	Partial Public Class _F24_100Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		''' <summary>
		'''     Property for accessing ProSettembre 
		''' </summary>
		Public Property ProSettembre As String
			Get
				Return GetFieldString(Me(Me.dtF24_100.ProSettembreColumn), Me.dtF24_100.ProSettembreColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.ProSettembreColumn), Value, Me.dtF24_100.ProSettembreColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing CalcolaProroga 
		''' </summary>
		Public Property CalcolaProroga As String
			Get
				Return GetFieldString(Me(Me.dtF24_100.CalcolaProrogaColumn), Me.dtF24_100.CalcolaProrogaColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.CalcolaProrogaColumn), Value, Me.dtF24_100.CalcolaProrogaColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing PrDataRifUni 
		''' </summary>
		Public Property PrDataRifUni As String
			Get
				Return GetFieldString(Me(Me.dtF24_100.PrDataRifUniColumn), Me.dtF24_100.PrDataRifUniColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.PrDataRifUniColumn), Value, Me.dtF24_100.PrDataRifUniColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing PrNumVerUni 
		''' </summary>
		Public Property PrNumVerUni As String
			Get
				Return GetFieldString(Me(Me.dtF24_100.PrNumVerUniColumn), Me.dtF24_100.PrNumVerUniColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.PrNumVerUniColumn), Value, Me.dtF24_100.PrNumVerUniColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing PrMaggUni 
		''' </summary>
		Public Property PrMaggUni As Short
			Get
				Return GetFieldShort(Me(Me.dtF24_100.PrMaggUniColumn), Me.dtF24_100.PrMaggUniColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.PrMaggUniColumn), Value, Me.dtF24_100.PrMaggUniColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing PrNumRateUni 
		''' </summary>
		Public Property PrNumRateUni As Short
			Get
				Return GetFieldShort(Me(Me.dtF24_100.PrNumRateUniColumn), Me.dtF24_100.PrNumRateUniColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.PrNumRateUniColumn), Value, Me.dtF24_100.PrNumRateUniColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing PrNumGGUni 
		''' </summary>
		Public Property PrNumGGUni As Short
			Get
				Return GetFieldShort(Me(Me.dtF24_100.PrNumGGUniColumn), Me.dtF24_100.PrNumGGUniColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.PrNumGGUniColumn), Value, Me.dtF24_100.PrNumGGUniColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing PrDataRifDCam 
		''' </summary>
		Public Property PrDataRifDCam As String
			Get
				Return GetFieldString(Me(Me.dtF24_100.PrDataRifDCamColumn), Me.dtF24_100.PrDataRifDCamColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.PrDataRifDCamColumn), Value, Me.dtF24_100.PrDataRifDCamColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing PrNumVerDCam 
		''' </summary>
		Public Property PrNumVerDCam As String
			Get
				Return GetFieldString(Me(Me.dtF24_100.PrNumVerDCamColumn), Me.dtF24_100.PrNumVerDCamColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.PrNumVerDCamColumn), Value, Me.dtF24_100.PrNumVerDCamColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing PrMaggDCam 
		''' </summary>
		Public Property PrMaggDCam As Short
			Get
				Return GetFieldShort(Me(Me.dtF24_100.PrMaggDCamColumn), Me.dtF24_100.PrMaggDCamColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.PrMaggDCamColumn), Value, Me.dtF24_100.PrMaggDCamColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing PrDataRifIrap1 
		''' </summary>
		Public Property PrDataRifIrap1 As String
			Get
				Return GetFieldString(Me(Me.dtF24_100.PrDataRifIrap1Column), Me.dtF24_100.PrDataRifIrap1Column.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.PrDataRifIrap1Column), Value, Me.dtF24_100.PrDataRifIrap1Column.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing PrNumVerIrap1 
		''' </summary>
		Public Property PrNumVerIrap1 As String
			Get
				Return GetFieldString(Me(Me.dtF24_100.PrNumVerIrap1Column), Me.dtF24_100.PrNumVerIrap1Column.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.PrNumVerIrap1Column), Value, Me.dtF24_100.PrNumVerIrap1Column.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing PrMaggIrap1 
		''' </summary>
		Public Property PrMaggIrap1 As Short
			Get
				Return GetFieldShort(Me(Me.dtF24_100.PrMaggIrap1Column), Me.dtF24_100.PrMaggIrap1Column.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.PrMaggIrap1Column), Value, Me.dtF24_100.PrMaggIrap1Column.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing PrNumRateIrap1 
		''' </summary>
		Public Property PrNumRateIrap1 As Short
			Get
				Return GetFieldShort(Me(Me.dtF24_100.PrNumRateIrap1Column), Me.dtF24_100.PrNumRateIrap1Column.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.PrNumRateIrap1Column), Value, Me.dtF24_100.PrNumRateIrap1Column.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing PrNumGGIrap1 
		''' </summary>
		Public Property PrNumGGIrap1 As Short
			Get
				Return GetFieldShort(Me(Me.dtF24_100.PrNumGGIrap1Column), Me.dtF24_100.PrNumGGIrap1Column.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.PrNumGGIrap1Column), Value, Me.dtF24_100.PrNumGGIrap1Column.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing SbloccaProroga 
		''' </summary>
		Public Property SbloccaProroga As String
			Get
				Return GetFieldString(Me(Me.dtF24_100.SbloccaProrogaColumn), Me.dtF24_100.SbloccaProrogaColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.SbloccaProrogaColumn), Value, Me.dtF24_100.SbloccaProrogaColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing CreIva 
		'''     senza segno
		''' </summary>
		Public Property CreIva As Long
			Get
				Return GetFieldLong(Me(Me.dtF24_100.CreIvaColumn), Me.dtF24_100.CreIvaColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dtF24_100.CreIvaColumn), Value, Me.dtF24_100.CreIvaColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     With Negative Parameter to get CreIva 
		''' </summary>
		Public ReadOnly Property CreIva(bolNegative As Boolean) As Long
			Get
				Return GetFieldLong(Me(Me.dtF24_100.CreIvaColumn), Me.dtF24_100.CreIvaColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		'''     Property for accessing Filler03 
		'''     senza segno
		''' </summary>
		Public Property Filler03 As Decimal
			Get
				Return GetFieldDec(Me(Me.dtF24_100.Filler03Column), Me.dtF24_100.Filler03Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dtF24_100.Filler03Column), Value, Me.dtF24_100.Filler03Column.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     With Negative Parameter to get Filler03 
		''' </summary>
		Public ReadOnly Property Filler03(bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(Me.dtF24_100.Filler03Column), Me.dtF24_100.Filler03Column.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		'''     Property for accessing EsoneroVisto 
		''' </summary>
		Public Property EsoneroVisto As String
			Get
				Return GetFieldString(Me(Me.dtF24_100.EsoneroVistoColumn), Me.dtF24_100.EsoneroVistoColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.EsoneroVistoColumn), Value, Me.dtF24_100.EsoneroVistoColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing CovidISA 
		''' </summary>
		Public Property CovidISA As String
			Get
				Return GetFieldString(Me(Me.dtF24_100.CovidISAColumn), Me.dtF24_100.CovidISAColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.CovidISAColumn), Value, Me.dtF24_100.CovidISAColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing Sys_NumArc 
		''' </summary>
		Public Property Sys_NumArc As String
			Get
				Return GetFieldString(Me(Me.dtF24_100.Sys_NumArcColumn), Me.dtF24_100.Sys_NumArcColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.Sys_NumArcColumn), Value, Me.dtF24_100.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing Sys_Storico 
		''' </summary>
		Public Property Sys_Storico As String
			Get
				Return GetFieldString(Me(Me.dtF24_100.Sys_StoricoColumn), Me.dtF24_100.Sys_StoricoColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.Sys_StoricoColumn), Value, Me.dtF24_100.Sys_StoricoColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing Sys_Identity 
		''' </summary>
		Public Property Sys_Identity As Int32
			Get
				Return GetFieldInt(Me(Me.dtF24_100.Sys_IdentityColumn), Me.dtF24_100.Sys_IdentityColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.Sys_IdentityColumn), Value, Me.dtF24_100.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing Sys_NumDic 
		''' </summary>
		Public Property Sys_NumDic As Int32
			Get
				Return GetFieldInt(Me(Me.dtF24_100.Sys_NumDicColumn), Me.dtF24_100.Sys_NumDicColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.Sys_NumDicColumn), Value, Me.dtF24_100.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing DecretoAlluvione 
		''' </summary>
		Public Property DecretoAlluvione As String
			Get
				Return GetFieldString(Me(Me.dtF24_100.DecretoAlluvioneColumn), Me.dtF24_100.DecretoAlluvioneColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.DecretoAlluvioneColumn), Value, Me.dtF24_100.DecretoAlluvioneColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		'''     Property for accessing Rinvio2Acc 
		''' </summary>
		Public Property Rinvio2Acc As String
			Get
				Return GetFieldString(Me(Me.dtF24_100.Rinvio2AccColumn), Me.dtF24_100.Rinvio2AccColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtF24_100.Rinvio2AccColumn), Value, Me.dtF24_100.Rinvio2AccColumn.ColumnName)
			End Set
		End Property


	End Class
	<System.Diagnostics.DebuggerStepThrough>
	Partial Public Class _F24_070DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable

		Private dcFLAG As DataColumn

		Private dcDatVar As DataColumn

		Private dcOraVar As DataColumn

		Private dcFlagEdit As DataColumn

		Private dcChiavePadre As DataColumn

		Private dcNoChiusa As DataColumn

		Private dcGestAnagra As DataColumn

		Private dcCodBanca As DataColumn

		Private dcModVer As DataColumn

		Private dcCodComCon As DataColumn

		Private dcConces As DataColumn

		Private dcCodAbi As DataColumn

		Private dcCodCab As DataColumn

		Private dcUffCen As DataColumn

		Private dcCodComUff As DataColumn

		Private dcComUff As DataColumn

		Private dcProUff As DataColumn

		Private dcCapUff As DataColumn

		Private dcLuogo As DataColumn

		Private dcCodUff As DataColumn

		Private dcCodCon As DataColumn

		Private dcDataRif As DataColumn

		Private dcNumVer As DataColumn

		Private dcFiller07 As DataColumn

		Private dcUtiCred As DataColumn

		Private dcFiller01 As DataColumn

		Private dcPathFileOld As DataColumn

		Private dcFreeBarF As DataColumn

		Private dcAccesso4Quadro As DataColumn

		Private dcProfTel As DataColumn

		Private dcTipoCons As DataColumn

		Private dcFiller02 As DataColumn

		Private dcAvvertenze As DataColumn

		Private dcAutAddebito As DataColumn

		Private dcCopia1 As DataColumn

		Private dcCopia2 As DataColumn

		Private dcCopia3 As DataColumn

		Private dcCopia4 As DataColumn

		Private dcFiller03 As DataColumn

		Private dcSceltaAccesso As DataColumn

		Private dcFiller04 As DataColumn

		Private dcNoAggRiep As DataColumn

		Private dcGestNote As DataColumn

		Private dcFiller06 As DataColumn

		Private dcUtilCred As DataColumn

		Private dcNomeFileCirc As DataColumn

		Private dcDescrizioneCirc As DataColumn

		Private dcSetDataUni As DataColumn

		Private dcCopiaFacSimile As DataColumn

		Private dcNascondiAtt As DataColumn

		Private dcFiller05 As DataColumn

		Private dcPathFile As DataColumn

		Private dcF24Sempl As DataColumn

		Private dcNoStampaCoordinate As DataColumn

		Private dcNoStampaDataVer As DataColumn

		Private dcTipoConsZERO As DataColumn

		Private dcTipoCons1000 As DataColumn

		Private dcCodiceFornitoreZERO As DataColumn

		Private dcOpzDaVers As DataColumn

		Private dcAnnoStaTOK As DataColumn

		Private dcTokPrecedenza As DataColumn

		Private dcUnicoAddebito As DataColumn

		Private dcNumVerFE As DataColumn

		Private dcAutomatismiIRAP As DataColumn

		Private dcPrefissoTok As DataColumn

		Private dcBolliTokSoloAgg As DataColumn

		Private dcSys_Storico As DataColumn

		Private dcSys_Identity As DataColumn

		Private dcAnnoTras As DataColumn

		Private dcPercorsoCSVZoom As DataColumn

		''' <summary>
		'''     Initialize fields
		''' </summary>
		Friend Sub New()
			MyBase.New("F24_070")
			InitClass()
			Me.NomeDatabase = "BNSTUDIO"
			Me.YearForDbUnico = "0000"
			Me.Schema = ""

			Me.OrdineAggiornamento = 8
			Me.ProgramNs = "daltadex"
		End Sub
		''' <summary>
		'''     Initialize fields
		''' </summary>
		Friend Sub New(table As DataTable)
			MyBase.New(table.TableName)

			Me.NomeDatabase = "BNSTUDIO"
			Me.YearForDbUnico = "0000"
			Me.Schema = ""

			Me.OrdineAggiornamento = 8
			Me.ProgramNs = "daltadex"
		End Sub
	End Class

End Class
