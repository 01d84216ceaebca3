Partial Public Class dsTraIva_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _IVA_001DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property KeyDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcKeyDic
            End Get
        End Property
        
        Public ReadOnly Property KeyRagSocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcKeyRagSoc
            End Get
        End Property
        
        Public ReadOnly Property KeyCodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcKeyCodFis
            End Get
        End Property
        
        Public ReadOnly Property SubInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSubIns
            End Get
        End Property
        
        Public ReadOnly Property RegimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRegime
            End Get
        End Property
        
        Public ReadOnly Property PrgFornColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrgForn
            End Get
        End Property
        
        Public ReadOnly Property CodCafColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCaf
            End Get
        End Property
        
        Public ReadOnly Property DatConsegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatConsegna
            End Get
        End Property
        
        Public ReadOnly Property CodAnagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodAnag
            End Get
        End Property
        
        Public ReadOnly Property TipoDichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoDich
            End Get
        End Property
        
        Public ReadOnly Property PrgTipoDichRedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrgTipoDichRed
            End Get
        End Property
        
        Public ReadOnly Property ReddIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddIrap
            End Get
        End Property
        
        Public ReadOnly Property PrgTipoDichIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrgTipoDichIrap
            End Get
        End Property
        
        Public ReadOnly Property TipoDichSemp770Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoDichSemp770
            End Get
        End Property
        
        Public ReadOnly Property CorrIntParz770Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCorrIntParz770
            End Get
        End Property
        
        Public ReadOnly Property TipoDichIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoDichIrap
            End Get
        End Property
        
        Public ReadOnly Property TipoDichCNMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoDichCNM
            End Get
        End Property
        
        Public ReadOnly Property ImpDalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpDal
            End Get
        End Property
        
        Public ReadOnly Property ImpAlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpAl
            End Get
        End Property
        
        Public ReadOnly Property SimulazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSimulazione
            End Get
        End Property
        
        Public ReadOnly Property PrgTipoDichCNMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPrgTipoDichCNM
            End Get
        End Property
        
        Public ReadOnly Property SocFuseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSocFuse
            End Get
        End Property
        
        Public ReadOnly Property RettPresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRettPres
            End Get
        End Property
        
        Public ReadOnly Property FisDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFisDiv
            End Get
        End Property
        
        Public ReadOnly Property CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        
        Public ReadOnly Property ParIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcParIva
            End Get
        End Property
        
        Public ReadOnly Property ArtigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcArtig
            End Get
        End Property
        
        Public ReadOnly Property AmmStrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAmmStr
            End Get
        End Property
        
        Public ReadOnly Property EMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEMail
            End Get
        End Property
        
        Public ReadOnly Property CodEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodEst
            End Get
        End Property
        
        Public ReadOnly Property DesEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDesEst
            End Get
        End Property
        
        Public ReadOnly Property NumIdIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIdIva
            End Get
        End Property
        
        Public ReadOnly Property CognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognome
            End Get
        End Property
        
        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNome
            End Get
        End Property
        
        Public ReadOnly Property DatNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNas
            End Get
        End Property
        
        Public ReadOnly Property SessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSesso
            End Get
        End Property
        
        Public ReadOnly Property CodComNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComNas
            End Get
        End Property
        
        Public ReadOnly Property ComNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcComNas
            End Get
        End Property
        
        Public ReadOnly Property ProNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProNas
            End Get
        End Property
        
        Public ReadOnly Property RagSocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRagSoc
            End Get
        End Property
        
        Public ReadOnly Property NaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNatura
            End Get
        End Property
        
        Public ReadOnly Property IndFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIndFis
            End Get
        End Property
        
        Public ReadOnly Property CapFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCapFis
            End Get
        End Property
        
        Public ReadOnly Property CodComFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComFis
            End Get
        End Property
        
        Public ReadOnly Property ComFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcComFis
            End Get
        End Property
        
        Public ReadOnly Property ProFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProFis
            End Get
        End Property
        
        Public ReadOnly Property CodComForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComFor
            End Get
        End Property
        
        Public ReadOnly Property ComForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcComFor
            End Get
        End Property
        
        Public ReadOnly Property ProForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProFor
            End Get
        End Property
        
        Public ReadOnly Property IndForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIndFor
            End Get
        End Property
        
        Public ReadOnly Property CapForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCapFor
            End Get
        End Property
        
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTelefono
            End Get
        End Property
        
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFax
            End Get
        End Property
        
        Public ReadOnly Property DataCesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataCes
            End Get
        End Property
        
        Public ReadOnly Property CodAnaDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodAnaD
            End Get
        End Property
        
        Public ReadOnly Property DatVarCarDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarCarD
            End Get
        End Property
        
        Public ReadOnly Property OraVarCarDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarCarD
            End Get
        End Property
        
        Public ReadOnly Property DatVarAnaDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarAnaD
            End Get
        End Property
        
        Public ReadOnly Property OraVarAnaDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarAnaD
            End Get
        End Property
        
        Public ReadOnly Property CodFisDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisD
            End Get
        End Property
        
        Public ReadOnly Property CodFisSocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisSoc
            End Get
        End Property
        
        Public ReadOnly Property CodCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCar
            End Get
        End Property
        
        Public ReadOnly Property Art74bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcArt74b
            End Get
        End Property
        
        Public ReadOnly Property DatIniProcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatIniProc
            End Get
        End Property
        
        Public ReadOnly Property DatFinProcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatFinProc
            End Get
        End Property
        
        Public ReadOnly Property NoTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNoTerm
            End Get
        End Property
        
        Public ReadOnly Property CognomeDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognomeD
            End Get
        End Property
        
        Public ReadOnly Property NomeDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNomeD
            End Get
        End Property
        
        Public ReadOnly Property SessoDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSessoD
            End Get
        End Property
        
        Public ReadOnly Property DatNasDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNasD
            End Get
        End Property
        
        Public ReadOnly Property CodComNasDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComNasD
            End Get
        End Property
        
        Public ReadOnly Property ComNasDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcComNasD
            End Get
        End Property
        
        Public ReadOnly Property ProNasDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProNasD
            End Get
        End Property
        
        Public ReadOnly Property TelefonoDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTelefonoD
            End Get
        End Property
        
        Public ReadOnly Property CodEstDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodEstD
            End Get
        End Property
        
        Public ReadOnly Property DesEstDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDesEstD
            End Get
        End Property
        
        Public ReadOnly Property StatoFedDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoFedD
            End Get
        End Property
        
        Public ReadOnly Property LocResDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLocResD
            End Get
        End Property
        
        Public ReadOnly Property IndEstDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIndEstD
            End Get
        End Property
        
        Public ReadOnly Property DatNominaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNomina
            End Get
        End Property
        
        Public ReadOnly Property ScaFornColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcScaForn
            End Get
        End Property
        
        Public ReadOnly Property IndFisFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIndFisF
            End Get
        End Property
        
        Public ReadOnly Property CapFisFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCapFisF
            End Get
        End Property
        
        Public ReadOnly Property CodComFisFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComFisF
            End Get
        End Property
        
        Public ReadOnly Property ComFisFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcComFisF
            End Get
        End Property
        
        Public ReadOnly Property ProFisFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProFisF
            End Get
        End Property
        
        Public ReadOnly Property NonInviareMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNonInviareMail
            End Get
        End Property
        
        Public ReadOnly Property MailInviataDichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailInviataDich
            End Get
        End Property
        
        Public ReadOnly Property MailInviata26LPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailInviata26LP
            End Get
        End Property
        
        Public ReadOnly Property MailInviataTrasSogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailInviataTrasSog
            End Get
        End Property
        
        Public ReadOnly Property MailInviataImpTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailInviataImpTel
            End Get
        End Property
        
        Public ReadOnly Property StampaScarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStampaScar
            End Get
        End Property
        
        Public ReadOnly Property CodAnaIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodAnaInc
            End Get
        End Property
        
        Public ReadOnly Property DatVarCarIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarCarInc
            End Get
        End Property
        
        Public ReadOnly Property OraVarCarIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarCarInc
            End Get
        End Property
        
        Public ReadOnly Property DatVarAnaIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarAnaInc
            End Get
        End Property
        
        Public ReadOnly Property OraVarAnaIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarAnaInc
            End Get
        End Property
        
        Public ReadOnly Property CodFisIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisInc
            End Get
        End Property
        
        Public ReadOnly Property CognomeIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognomeInc
            End Get
        End Property
        
        Public ReadOnly Property NomeIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNomeInc
            End Get
        End Property
        
        Public ReadOnly Property SessoIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSessoInc
            End Get
        End Property
        
        Public ReadOnly Property DatNasIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNasInc
            End Get
        End Property
        
        Public ReadOnly Property CodComNasIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComNasInc
            End Get
        End Property
        
        Public ReadOnly Property ComNasIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcComNasInc
            End Get
        End Property
        
        Public ReadOnly Property ProNasIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProNasInc
            End Get
        End Property
        
        Public ReadOnly Property TipoSoggIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoSoggInc
            End Get
        End Property
        
        Public ReadOnly Property CodComResIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComResInc
            End Get
        End Property
        
        Public ReadOnly Property ComResIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcComResInc
            End Get
        End Property
        
        Public ReadOnly Property ProResIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProResInc
            End Get
        End Property
        
        Public ReadOnly Property IndResIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIndResInc
            End Get
        End Property
        
        Public ReadOnly Property CapResIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCapResInc
            End Get
        End Property
        
        Public ReadOnly Property TelefonoIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTelefonoInc
            End Get
        End Property
        
        Public ReadOnly Property CodAnaInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodAnaInc2
            End Get
        End Property
        
        Public ReadOnly Property DatVarCarInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarCarInc2
            End Get
        End Property
        
        Public ReadOnly Property OraVarCarInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarCarInc2
            End Get
        End Property
        
        Public ReadOnly Property DatVarAnaInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarAnaInc2
            End Get
        End Property
        
        Public ReadOnly Property OraVarAnaInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarAnaInc2
            End Get
        End Property
        
        Public ReadOnly Property CodFisInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisInc2
            End Get
        End Property
        
        Public ReadOnly Property CognomeInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognomeInc2
            End Get
        End Property
        
        Public ReadOnly Property NomeInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNomeInc2
            End Get
        End Property
        
        Public ReadOnly Property SessoInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSessoInc2
            End Get
        End Property
        
        Public ReadOnly Property DatNasInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNasInc2
            End Get
        End Property
        
        Public ReadOnly Property CodComNasInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComNasInc2
            End Get
        End Property
        
        Public ReadOnly Property ComNasInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComNasInc2
            End Get
        End Property
        
        Public ReadOnly Property ProNasInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcProNasInc2
            End Get
        End Property
        
        Public ReadOnly Property TipoSoggInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoSoggInc2
            End Get
        End Property
        
        Public ReadOnly Property CodComResInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComResInc2
            End Get
        End Property
        
        Public ReadOnly Property ComResInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComResInc2
            End Get
        End Property
        
        Public ReadOnly Property ProResInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcProResInc2
            End Get
        End Property
        
        Public ReadOnly Property IndResInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIndResInc2
            End Get
        End Property
        
        Public ReadOnly Property CapResInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCapResInc2
            End Get
        End Property
        
        Public ReadOnly Property TelefonoInc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTelefonoInc2
            End Get
        End Property
        
        Public ReadOnly Property CodAnaInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodAnaInc3
            End Get
        End Property
        
        Public ReadOnly Property DatVarCarInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarCarInc3
            End Get
        End Property
        
        Public ReadOnly Property OraVarCarInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarCarInc3
            End Get
        End Property
        
        Public ReadOnly Property DatVarAnaInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarAnaInc3
            End Get
        End Property
        
        Public ReadOnly Property OraVarAnaInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarAnaInc3
            End Get
        End Property
        
        Public ReadOnly Property CodFisInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisInc3
            End Get
        End Property
        
        Public ReadOnly Property CognomeInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognomeInc3
            End Get
        End Property
        
        Public ReadOnly Property NomeInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNomeInc3
            End Get
        End Property
        
        Public ReadOnly Property SessoInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSessoInc3
            End Get
        End Property
        
        Public ReadOnly Property DatNasInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNasInc3
            End Get
        End Property
        
        Public ReadOnly Property CodComNasInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComNasInc3
            End Get
        End Property
        
        Public ReadOnly Property ComNasInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComNasInc3
            End Get
        End Property
        
        Public ReadOnly Property ProNasInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcProNasInc3
            End Get
        End Property
        
        Public ReadOnly Property TipoSoggInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoSoggInc3
            End Get
        End Property
        
        Public ReadOnly Property CodComResInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComResInc3
            End Get
        End Property
        
        Public ReadOnly Property ComResInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComResInc3
            End Get
        End Property
        
        Public ReadOnly Property ProResInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcProResInc3
            End Get
        End Property
        
        Public ReadOnly Property IndResInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIndResInc3
            End Get
        End Property
        
        Public ReadOnly Property CapResInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCapResInc3
            End Get
        End Property
        
        Public ReadOnly Property TelefonoInc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTelefonoInc3
            End Get
        End Property
        
        Public ReadOnly Property CodAnaInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodAnaInc4
            End Get
        End Property
        
        Public ReadOnly Property DatVarCarInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarCarInc4
            End Get
        End Property
        
        Public ReadOnly Property OraVarCarInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarCarInc4
            End Get
        End Property
        
        Public ReadOnly Property DatVarAnaInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarAnaInc4
            End Get
        End Property
        
        Public ReadOnly Property OraVarAnaInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarAnaInc4
            End Get
        End Property
        
        Public ReadOnly Property CodFisInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisInc4
            End Get
        End Property
        
        Public ReadOnly Property CognomeInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognomeInc4
            End Get
        End Property
        
        Public ReadOnly Property NomeInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNomeInc4
            End Get
        End Property
        
        Public ReadOnly Property SessoInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSessoInc4
            End Get
        End Property
        
        Public ReadOnly Property DatNasInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNasInc4
            End Get
        End Property
        
        Public ReadOnly Property CodComNasInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComNasInc4
            End Get
        End Property
        
        Public ReadOnly Property ComNasInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComNasInc4
            End Get
        End Property
        
        Public ReadOnly Property ProNasInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcProNasInc4
            End Get
        End Property
        
        Public ReadOnly Property TipoSoggInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoSoggInc4
            End Get
        End Property
        
        Public ReadOnly Property CodComResInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComResInc4
            End Get
        End Property
        
        Public ReadOnly Property ComResInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComResInc4
            End Get
        End Property
        
        Public ReadOnly Property ProResInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcProResInc4
            End Get
        End Property
        
        Public ReadOnly Property IndResInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIndResInc4
            End Get
        End Property
        
        Public ReadOnly Property CapResInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCapResInc4
            End Get
        End Property
        
        Public ReadOnly Property TelefonoInc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTelefonoInc4
            End Get
        End Property
        
        Public ReadOnly Property CodAnaInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodAnaInc5
            End Get
        End Property
        
        Public ReadOnly Property DatVarCarInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarCarInc5
            End Get
        End Property
        
        Public ReadOnly Property OraVarCarInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarCarInc5
            End Get
        End Property
        
        Public ReadOnly Property DatVarAnaInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarAnaInc5
            End Get
        End Property
        
        Public ReadOnly Property OraVarAnaInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarAnaInc5
            End Get
        End Property
        
        Public ReadOnly Property CodFisInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisInc5
            End Get
        End Property
        
        Public ReadOnly Property CognomeInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognomeInc5
            End Get
        End Property
        
        Public ReadOnly Property NomeInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNomeInc5
            End Get
        End Property
        
        Public ReadOnly Property SessoInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSessoInc5
            End Get
        End Property
        
        Public ReadOnly Property DatNasInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNasInc5
            End Get
        End Property
        
        Public ReadOnly Property CodComNasInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComNasInc5
            End Get
        End Property
        
        Public ReadOnly Property ComNasInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComNasInc5
            End Get
        End Property
        
        Public ReadOnly Property ProNasInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcProNasInc5
            End Get
        End Property
        
        Public ReadOnly Property TipoSoggInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoSoggInc5
            End Get
        End Property
        
        Public ReadOnly Property CodComResInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComResInc5
            End Get
        End Property
        
        Public ReadOnly Property ComResInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComResInc5
            End Get
        End Property
        
        Public ReadOnly Property ProResInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcProResInc5
            End Get
        End Property
        
        Public ReadOnly Property IndResInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIndResInc5
            End Get
        End Property
        
        Public ReadOnly Property CapResInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCapResInc5
            End Get
        End Property
        
        Public ReadOnly Property TelefonoInc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTelefonoInc5
            End Get
        End Property
        
        Public ReadOnly Property CodAnaSocDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodAnaSocD
            End Get
        End Property
        
        Public ReadOnly Property DenSocDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDenSocDic
            End Get
        End Property
        
        Public ReadOnly Property MailInviataSaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailInviataSaldo
            End Get
        End Property
        
        Public ReadOnly Property MailInviataCircColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailInviataCirc
            End Get
        End Property
        
        Public ReadOnly Property ForzaDatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcForzaDati
            End Get
        End Property
        
        Public ReadOnly Property VariazioneCFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVariazioneCF
            End Get
        End Property
        
        Public ReadOnly Property StartUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStartUp
            End Get
        End Property
        
        Public ReadOnly Property StatoTelDichIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoTelDichIva
            End Get
        End Property
        
        Public ReadOnly Property StatoTelDichIva26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoTelDichIva26
            End Get
        End Property
        
        Public ReadOnly Property StatoTelDichIva74Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoTelDichIva74
            End Get
        End Property
        
        Public ReadOnly Property MailInviataVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailInviataVers
            End Get
        End Property
        
        Public ReadOnly Property CodCafCassFiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCafCassFisc
            End Get
        End Property
        
        Public ReadOnly Property StatoOTPImpTelIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoOTPImpTelIva
            End Get
        End Property
        
        Public ReadOnly Property DatIniAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatIniAtt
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
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_001Row
            Get
                Return CType(Me.Rows(index),_IVA_001Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _IVA_001DataTable = CType(MyBase.Clone,_IVA_001DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_IVA_001Row() As _IVA_001Row
            Return CType(Me.NewRow,_IVA_001Row)
        End Function
        
        Public Sub Remove_IVA_001Row(ByVal row As _IVA_001Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_IVA_001Row(ByVal row As _IVA_001Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _IVA_001Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_IVA_001Row)
        End Function
        
        Public Function FindByKey(ByVal KeyDic As String, ByVal Sys_NumArc As String) As _IVA_001Row
            Return CType(Me.Rows.Find(New Object() {KeyDic, Sys_NumArc}),_IVA_001Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _IVA_001Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtIVA_001 As _IVA_001DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtIVA_001 = CType(Me.Table,_IVA_001DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.FLAGColumn), dtIVA_001.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIVA_001.FLAGColumn), value, dtIVA_001.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.DatVarColumn), dtIVA_001.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIVA_001.DatVarColumn), value, dtIVA_001.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.OraVarColumn), dtIVA_001.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIVA_001.OraVarColumn), value, dtIVA_001.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.FlagEditColumn), dtIVA_001.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIVA_001.FlagEditColumn), value, dtIVA_001.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property KeyDic() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.KeyDicColumn), dtIVA_001.KeyDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIVA_001.KeyDicColumn), value, dtIVA_001.KeyDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property KeyRagSoc() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_001.KeyRagSocColumn), dtIVA_001.KeyRagSocColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtIVA_001.KeyRagSocColumn), value, dtIVA_001.KeyRagSocColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
