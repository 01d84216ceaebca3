Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_280
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Partial Public Class _740_280Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		Public Property AltriCostiServ() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltriCostiServColumn), Me.dt740_280.AltriCostiServColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.AltriCostiServColumn), value, Me.dt740_280.AltriCostiServColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AltriCostiServ(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltriCostiServColumn), Me.dt740_280.AltriCostiServColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property LeasingBeniMob() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.LeasingBeniMobColumn), Me.dt740_280.LeasingBeniMobColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.LeasingBeniMobColumn), value, Me.dt740_280.LeasingBeniMobColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property LeasingBeniMob(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.LeasingBeniMobColumn), Me.dt740_280.LeasingBeniMobColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property GodBMobNoFin() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.GodBMobNoFinColumn), Me.dt740_280.GodBMobNoFinColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.GodBMobNoFinColumn), value, Me.dt740_280.GodBMobNoFinColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property GodBMobNoFin(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.GodBMobNoFinColumn), Me.dt740_280.GodBMobNoFinColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property AltriCostiGodBeni() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltriCostiGodBeniColumn), Me.dt740_280.AltriCostiGodBeniColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.AltriCostiGodBeniColumn), value, Me.dt740_280.AltriCostiGodBeniColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AltriCostiGodBeni(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltriCostiGodBeniColumn), Me.dt740_280.AltriCostiGodBeniColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property AltreSpProfEst() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltreSpProfEstColumn), Me.dt740_280.AltreSpProfEstColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.AltreSpProfEstColumn), value, Me.dt740_280.AltreSpProfEstColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AltreSpProfEst(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltreSpProfEstColumn), Me.dt740_280.AltreSpProfEstColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property AltreSpCoCoCo() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltreSpCoCoCoColumn), Me.dt740_280.AltreSpCoCoCoColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.AltreSpCoCoCoColumn), value, Me.dt740_280.AltreSpCoCoCoColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AltreSpCoCoCo(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltreSpCoCoCoColumn), Me.dt740_280.AltreSpCoCoCoColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property AltreSpLavDip() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltreSpLavDipColumn), Me.dt740_280.AltreSpLavDipColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.AltreSpLavDipColumn), value, Me.dt740_280.AltreSpLavDipColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AltreSpLavDip(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltreSpLavDipColumn), Me.dt740_280.AltreSpLavDipColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property SpBeni516Euro() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.SpBeni516EuroColumn), Me.dt740_280.SpBeni516EuroColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.SpBeni516EuroColumn), value, Me.dt740_280.SpBeni516EuroColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property SpBeni516Euro(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.SpBeni516EuroColumn), Me.dt740_280.SpBeni516EuroColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property AmmBeniStrum() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AmmBeniStrumColumn), Me.dt740_280.AmmBeniStrumColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.AmmBeniStrumColumn), value, Me.dt740_280.AmmBeniStrumColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AmmBeniStrum(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AmmBeniStrumColumn), Me.dt740_280.AmmBeniStrumColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property AltreQuoteAmm() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltreQuoteAmmColumn), Me.dt740_280.AltreQuoteAmmColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.AltreQuoteAmmColumn), value, Me.dt740_280.AltreQuoteAmmColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AltreQuoteAmm(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltreQuoteAmmColumn), Me.dt740_280.AltreQuoteAmmColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Accantonamenti() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AccantonamentiColumn), Me.dt740_280.AccantonamentiColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.AccantonamentiColumn), value, Me.dt740_280.AccantonamentiColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Accantonamenti(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AccantonamentiColumn), Me.dt740_280.AccantonamentiColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property AltriOneriGest() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltriOneriGestColumn), Me.dt740_280.AltriOneriGestColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.AltriOneriGestColumn), value, Me.dt740_280.AltriOneriGestColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AltriOneriGest(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltriOneriGestColumn), Me.dt740_280.AltriOneriGestColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property AssSoloLavoro() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AssSoloLavoroColumn), Me.dt740_280.AssSoloLavoroColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.AssSoloLavoroColumn), value, Me.dt740_280.AssSoloLavoroColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AssSoloLavoro(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AssSoloLavoroColumn), Me.dt740_280.AssSoloLavoroColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property AltriCompNeg() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltriCompNegColumn), Me.dt740_280.AltriCompNegColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.AltriCompNegColumn), value, Me.dt740_280.AltriCompNegColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AltriCompNeg(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltriCompNegColumn), Me.dt740_280.AltriCompNegColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property AltroGestFin() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltroGestFinColumn), Me.dt740_280.AltroGestFinColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.AltroGestFinColumn), value, Me.dt740_280.AltroGestFinColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AltroGestFin(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltroGestFinColumn), Me.dt740_280.AltroGestFinColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property AltriIntOneriFin() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltriIntOneriFinColumn), Me.dt740_280.AltriIntOneriFinColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.AltriIntOneriFinColumn), value, Me.dt740_280.AltriIntOneriFinColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AltriIntOneriFin(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltriIntOneriFinColumn), Me.dt740_280.AltriIntOneriFinColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property BeniLocFin() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.BeniLocFinColumn), Me.dt740_280.BeniLocFinColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.BeniLocFinColumn), value, Me.dt740_280.BeniLocFinColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property BeniLocFin(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.BeniLocFinColumn), Me.dt740_280.BeniLocFinColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property AltriBeniStrum() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltriBeniStrumColumn), Me.dt740_280.AltriBeniStrumColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.AltriBeniStrumColumn), value, Me.dt740_280.AltriBeniStrumColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property AltriBeniStrum(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.AltriBeniStrumColumn), Me.dt740_280.AltriBeniStrumColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property ContrAmmSoci() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.ContrAmmSociColumn), Me.dt740_280.ContrAmmSociColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.ContrAmmSociColumn), value, Me.dt740_280.ContrAmmSociColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property ContrAmmSoci(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.ContrAmmSociColumn), Me.dt740_280.ContrAmmSociColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property CanoniB_Strum() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.CanoniB_StrumColumn), Me.dt740_280.CanoniB_StrumColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.CanoniB_StrumColumn), value, Me.dt740_280.CanoniB_StrumColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property CanoniB_Strum(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.CanoniB_StrumColumn), Me.dt740_280.CanoniB_StrumColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Ricavi_Tot() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.Ricavi_TotColumn), Me.dt740_280.Ricavi_TotColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.Ricavi_TotColumn), value, Me.dt740_280.Ricavi_TotColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Ricavi_Tot(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.Ricavi_TotColumn), Me.dt740_280.Ricavi_TotColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Ricavi() As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.RicaviColumn), Me.dt740_280.RicaviColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt740_280.RicaviColumn), value, Me.dt740_280.RicaviColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Ricavi(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt740_280.RicaviColumn), Me.dt740_280.RicaviColumn.ColumnName, bolNegative)
			End Get
		End Property
	End Class
End Class
