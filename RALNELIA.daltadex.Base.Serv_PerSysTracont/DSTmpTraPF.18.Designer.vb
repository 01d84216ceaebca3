Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraPF
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class X807AC1DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcX807_DB7402023TCO As Global.System.Data.DataColumn
        
        Private dcX807_FLAG As Global.System.Data.DataColumn
        
        Private dcX807_Chiave As Global.System.Data.DataColumn
        
        Private dcX807_CodFis As Global.System.Data.DataColumn
        
        Private dcX807_SubIns As Global.System.Data.DataColumn
        
        Private dcX807_ImpDal As Global.System.Data.DataColumn
        
        Private dcX807_ImpAl As Global.System.Data.DataColumn
        
        Private dcX807_Simulazione As Global.System.Data.DataColumn
        
        Private dcX807_TipoDich As Global.System.Data.DataColumn
        
        Private dcX807_CodFisC As Global.System.Data.DataColumn
        
        Private dcX807_Denominazione As Global.System.Data.DataColumn
        
        Private dcX807_AC2_CodCom As Global.System.Data.DataColumn
        
        Private dcX807_AC2_FlagLoc As Global.System.Data.DataColumn
        
        Private dcX807_AC2_Comune As Global.System.Data.DataColumn
        
        Private dcX807_AC2_TerUrb As Global.System.Data.DataColumn
        
        Private dcX807_AC2_UrbCom As Global.System.Data.DataColumn
        
        Private dcX807_AC2_Foglio As Global.System.Data.DataColumn
        
        Private dcX807_AC2_PartC1 As Global.System.Data.DataColumn
        
        Private dcX807_AC2_PartC2 As Global.System.Data.DataColumn
        
        Private dcX807_AC2_SubAlt As Global.System.Data.DataColumn
        
        Private dcX807_AC3_AccData As Global.System.Data.DataColumn
        
        Private dcX807_AC3_AccNum As Global.System.Data.DataColumn
        
        Private dcX807_AC3_AccCodPro As Global.System.Data.DataColumn
        
        Private dcX807_AC3_AccDesPro As Global.System.Data.DataColumn
        
        Private Sub InitClass()
            Me.dcX807_DB7402023TCO = New Global.System.Data.DataColumn("X807_DB7402023TCO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_DB7402023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            Me.dcX807_DB7402023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            Me.dcX807_DB7402023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_DB7402023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_DB7402023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "QUADRO AC (Contabilita')")
            MyBase.Columns.Add(Me.dcX807_DB7402023TCO)
            Me.dcX807_FLAG = New Global.System.Data.DataColumn("X807_FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_FLAG.MaxLength = 1
            Me.dcX807_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            Me.dcX807_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX807_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            MyBase.Columns.Add(Me.dcX807_FLAG)
            Me.dcX807_Chiave = New Global.System.Data.DataColumn("X807_Chiave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_Chiave.MaxLength = 2
            Me.dcX807_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX807_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            Me.dcX807_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            MyBase.Columns.Add(Me.dcX807_Chiave)
            Me.dcX807_CodFis = New Global.System.Data.DataColumn("X807_CodFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_CodFis.MaxLength = 16
            Me.dcX807_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX807_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            Me.dcX807_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            MyBase.Columns.Add(Me.dcX807_CodFis)
            Me.dcX807_SubIns = New Global.System.Data.DataColumn("X807_SubIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_SubIns.MaxLength = 1
            Me.dcX807_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX807_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX807_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            MyBase.Columns.Add(Me.dcX807_SubIns)
            Me.dcX807_ImpDal = New Global.System.Data.DataColumn("X807_ImpDal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_ImpDal.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX807_ImpDal.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX807_ImpDal.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_ImpDal.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_ImpDal.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            MyBase.Columns.Add(Me.dcX807_ImpDal)
            Me.dcX807_ImpAl = New Global.System.Data.DataColumn("X807_ImpAl", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_ImpAl.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX807_ImpAl.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX807_ImpAl.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_ImpAl.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_ImpAl.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            MyBase.Columns.Add(Me.dcX807_ImpAl)
            Me.dcX807_Simulazione = New Global.System.Data.DataColumn("X807_Simulazione", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_Simulazione.DefaultValue = CType(false,Boolean)
            Me.dcX807_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX807_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX807_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            MyBase.Columns.Add(Me.dcX807_Simulazione)
            Me.dcX807_TipoDich = New Global.System.Data.DataColumn("X807_TipoDich", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_TipoDich.MaxLength = 1
            Me.dcX807_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX807_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX807_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            MyBase.Columns.Add(Me.dcX807_TipoDich)
            Me.dcX807_CodFisC = New Global.System.Data.DataColumn("X807_CodFisC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_CodFisC.MaxLength = 16
            Me.dcX807_CodFisC.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX807_CodFisC.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            Me.dcX807_CodFisC.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_CodFisC.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_CodFisC.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice fiscale")
            MyBase.Columns.Add(Me.dcX807_CodFisC)
            Me.dcX807_Denominazione = New Global.System.Data.DataColumn("X807_Denominazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_Denominazione.MaxLength = 40
            Me.dcX807_Denominazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX807_Denominazione.ExtendedProperties.Add("ExtLenCampoOrg", 40)
            Me.dcX807_Denominazione.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_Denominazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_Denominazione.ExtendedProperties.Add("ExtDescrizioneOrg", "Denominazione")
            MyBase.Columns.Add(Me.dcX807_Denominazione)
            Me.dcX807_AC2_CodCom = New Global.System.Data.DataColumn("X807_AC2_CodCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_AC2_CodCom.MaxLength = 4
            Me.dcX807_AC2_CodCom.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX807_AC2_CodCom.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            Me.dcX807_AC2_CodCom.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_AC2_CodCom.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_AC2_CodCom.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune")
            MyBase.Columns.Add(Me.dcX807_AC2_CodCom)
            Me.dcX807_AC2_FlagLoc = New Global.System.Data.DataColumn("X807_AC2_FlagLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_AC2_FlagLoc.MaxLength = 1
            Me.dcX807_AC2_FlagLoc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX807_AC2_FlagLoc.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX807_AC2_FlagLoc.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_AC2_FlagLoc.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_AC2_FlagLoc.ExtendedProperties.Add("ExtDescrizioneOrg", "Flag per Tabella Comuni")
            MyBase.Columns.Add(Me.dcX807_AC2_FlagLoc)
            Me.dcX807_AC2_Comune = New Global.System.Data.DataColumn("X807_AC2_Comune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_AC2_Comune.MaxLength = 35
            Me.dcX807_AC2_Comune.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX807_AC2_Comune.ExtendedProperties.Add("ExtLenCampoOrg", 35)
            Me.dcX807_AC2_Comune.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_AC2_Comune.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_AC2_Comune.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune domicilio fiscale")
            MyBase.Columns.Add(Me.dcX807_AC2_Comune)
            Me.dcX807_AC2_TerUrb = New Global.System.Data.DataColumn("X807_AC2_TerUrb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_AC2_TerUrb.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX807_AC2_TerUrb.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX807_AC2_TerUrb.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_AC2_TerUrb.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_AC2_TerUrb.ExtendedProperties.Add("ExtDescrizioneOrg", "Terreno/Urbano")
            MyBase.Columns.Add(Me.dcX807_AC2_TerUrb)
            Me.dcX807_AC2_UrbCom = New Global.System.Data.DataColumn("X807_AC2_UrbCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_AC2_UrbCom.MaxLength = 3
            Me.dcX807_AC2_UrbCom.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX807_AC2_UrbCom.ExtendedProperties.Add("ExtLenCampoOrg", 3)
            Me.dcX807_AC2_UrbCom.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_AC2_UrbCom.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_AC2_UrbCom.ExtendedProperties.Add("ExtDescrizioneOrg", "Sezione Urbana/Comune catastale")
            MyBase.Columns.Add(Me.dcX807_AC2_UrbCom)
            Me.dcX807_AC2_Foglio = New Global.System.Data.DataColumn("X807_AC2_Foglio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_AC2_Foglio.MaxLength = 4
            Me.dcX807_AC2_Foglio.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX807_AC2_Foglio.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            Me.dcX807_AC2_Foglio.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_AC2_Foglio.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_AC2_Foglio.ExtendedProperties.Add("ExtDescrizioneOrg", "Foglio")
            MyBase.Columns.Add(Me.dcX807_AC2_Foglio)
            Me.dcX807_AC2_PartC1 = New Global.System.Data.DataColumn("X807_AC2_PartC1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_AC2_PartC1.MaxLength = 5
            Me.dcX807_AC2_PartC1.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX807_AC2_PartC1.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            Me.dcX807_AC2_PartC1.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_AC2_PartC1.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_AC2_PartC1.ExtendedProperties.Add("ExtDescrizioneOrg", "Particella colonna 1")
            MyBase.Columns.Add(Me.dcX807_AC2_PartC1)
            Me.dcX807_AC2_PartC2 = New Global.System.Data.DataColumn("X807_AC2_PartC2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_AC2_PartC2.MaxLength = 4
            Me.dcX807_AC2_PartC2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX807_AC2_PartC2.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            Me.dcX807_AC2_PartC2.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_AC2_PartC2.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_AC2_PartC2.ExtendedProperties.Add("ExtDescrizioneOrg", "Particella colonna 2")
            MyBase.Columns.Add(Me.dcX807_AC2_PartC2)
            Me.dcX807_AC2_SubAlt = New Global.System.Data.DataColumn("X807_AC2_SubAlt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_AC2_SubAlt.MaxLength = 4
            Me.dcX807_AC2_SubAlt.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX807_AC2_SubAlt.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            Me.dcX807_AC2_SubAlt.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_AC2_SubAlt.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_AC2_SubAlt.ExtendedProperties.Add("ExtDescrizioneOrg", "Subalterno")
            MyBase.Columns.Add(Me.dcX807_AC2_SubAlt)
            Me.dcX807_AC3_AccData = New Global.System.Data.DataColumn("X807_AC3_AccData", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_AC3_AccData.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX807_AC3_AccData.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX807_AC3_AccData.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_AC3_AccData.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_AC3_AccData.ExtendedProperties.Add("ExtDescrizioneOrg", "Data (GGMMAAAA)")
            MyBase.Columns.Add(Me.dcX807_AC3_AccData)
            Me.dcX807_AC3_AccNum = New Global.System.Data.DataColumn("X807_AC3_AccNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_AC3_AccNum.MaxLength = 9
            Me.dcX807_AC3_AccNum.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX807_AC3_AccNum.ExtendedProperties.Add("ExtLenCampoOrg", 9)
            Me.dcX807_AC3_AccNum.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_AC3_AccNum.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_AC3_AccNum.ExtendedProperties.Add("ExtDescrizioneOrg", "Numero")
            MyBase.Columns.Add(Me.dcX807_AC3_AccNum)
            Me.dcX807_AC3_AccCodPro = New Global.System.Data.DataColumn("X807_AC3_AccCodPro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_AC3_AccCodPro.MaxLength = 2
            Me.dcX807_AC3_AccCodPro.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX807_AC3_AccCodPro.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            Me.dcX807_AC3_AccCodPro.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_AC3_AccCodPro.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_AC3_AccCodPro.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia ufficio Agenzia Entrate")
            MyBase.Columns.Add(Me.dcX807_AC3_AccCodPro)
            Me.dcX807_AC3_AccDesPro = New Global.System.Data.DataColumn("X807_AC3_AccDesPro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX807_AC3_AccDesPro.MaxLength = 28
            Me.dcX807_AC3_AccDesPro.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX807_AC3_AccDesPro.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            Me.dcX807_AC3_AccDesPro.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX807_AC3_AccDesPro.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX807_AC3_AccDesPro.ExtendedProperties.Add("ExtDescrizioneOrg", "Descrizione provincia")
            MyBase.Columns.Add(Me.dcX807_AC3_AccDesPro)
        End Sub
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_DB7402023TCOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_DB7402023TCO
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_FLAG
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_ChiaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_Chiave
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_CodFis
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_SubInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_SubIns
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_ImpDalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_ImpDal
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_ImpAlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_ImpAl
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_SimulazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_Simulazione
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_TipoDichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_TipoDich
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_CodFisCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_CodFisC
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_DenominazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_Denominazione
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_AC2_CodComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_AC2_CodCom
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_AC2_FlagLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_AC2_FlagLoc
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_AC2_ComuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_AC2_Comune
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_AC2_TerUrbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_AC2_TerUrb
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_AC2_UrbComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_AC2_UrbCom
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_AC2_FoglioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_AC2_Foglio
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_AC2_PartC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_AC2_PartC1
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_AC2_PartC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_AC2_PartC2
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_AC2_SubAltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_AC2_SubAlt
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_AC3_AccDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_AC3_AccData
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_AC3_AccNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_AC3_AccNum
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_AC3_AccCodProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_AC3_AccCodPro
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn class.
        '''</summary>
        Public ReadOnly Property X807_AC3_AccDesProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX807_AC3_AccDesPro
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As X807AC1Row
            Get
                Return CType(Me.Rows(index),X807AC1Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X807AC1DataTable = CType(MyBase.Clone,X807AC1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function NewX807AC1Row() As X807AC1Row
            Return CType(Me.NewRow,X807AC1Row)
        End Function
        
        Public Sub RemoveX807AC1Row(ByVal row As X807AC1Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub AddX807AC1Row(ByVal row As X807AC1Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X807AC1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X807AC1Row)
        End Function
        
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc as System.Data.DataColumn) as integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoCampoOrg"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc as System.Data.DataColumn) as integer
            Get
                Return CType(dc.ExtendedProperties("ExtLenCampoOrg"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property ExtLenDec(ByVal dc as System.Data.DataColumn) as integer
            Get
                Return CType(dc.ExtendedProperties("ExtLenDec"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property ExtTipoValidita(ByVal dc as System.Data.DataColumn) as integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoValidita"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property RetLenTab() as integer
            Get
                Return 202
            End Get
        End Property
        
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc as System.Data.DataColumn) as String
            Get
                Return CType(dc.ExtendedProperties("ExtDescrizioneOrg"),String)
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X807AC1Row
        Inherits Global.System.Data.DataRow
        
        Private dtX807AC1 As X807AC1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtX807AC1 = CType(Me.Table,X807AC1DataTable)
        End Sub
        
        Public Property X807_DB7402023TCO() As String
            Get
                Try 
                    Return CType(Me(Me.dtX807AC1.X807_DB7402023TCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX807AC1.X807_DB7402023TCOColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX807AC1.X807_DB7402023TCOColumn) = Left(value , 0)
                End If
            End Set
        End Property
        
        Public Property X807_FLAG() As String
            Get
                Try 
                    Return CType(Me(Me.dtX807AC1.X807_FLAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX807AC1.X807_FLAGColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX807AC1.X807_FLAGColumn) = Left(value , 1)
                End If
            End Set
        End Property
        
        Public Property X807_Chiave() As String
            Get
                Try 
                    Return CType(Me(Me.dtX807AC1.X807_ChiaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX807AC1.X807_ChiaveColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX807AC1.X807_ChiaveColumn) = Left(value , 2)
                End If
            End Set
        End Property
        
        Public Property X807_CodFis() As String
            Get
                Try 
                    Return CType(Me(Me.dtX807AC1.X807_CodFisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX807AC1.X807_CodFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX807AC1.X807_CodFisColumn) = Left(value , 16)
                End If
            End Set
        End Property
        
        Public Property X807_SubIns() As String
            Get
                Try 
                    Return CType(Me(Me.dtX807AC1.X807_SubInsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX807AC1.X807_SubInsColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX807AC1.X807_SubInsColumn) = Left(value , 1)
                End If
            End Set
        End Property
        
    End Class
    
End Class
