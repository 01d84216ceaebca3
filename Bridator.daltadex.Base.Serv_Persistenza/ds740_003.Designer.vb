Partial Public Class ds740_003
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_003DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadre As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcParentC As Global.System.Data.DataColumn
        
        Private dcCognomeC As Global.System.Data.DataColumn
        
        Private dcNomeC As Global.System.Data.DataColumn
        
        Private dcDetrazC As Global.System.Data.DataColumn
        
        Private dcDatNasC As Global.System.Data.DataColumn
        
        Private dcNumMesMan As Global.System.Data.DataColumn
        
        Private dcNumMesC As Global.System.Data.DataColumn
        
        Private dcCodFisC As Global.System.Data.DataColumn
        
        Private dcCodComC As Global.System.Data.DataColumn
        
        Private dcSessoC As Global.System.Data.DataColumn
        
        Private dcAffidoPreC As Global.System.Data.DataColumn
        
        Private dcParent1 As Global.System.Data.DataColumn
        
        Private dcCognome1 As Global.System.Data.DataColumn
        
        Private dcNome1 As Global.System.Data.DataColumn
        
        Private dcStampa1 As Global.System.Data.DataColumn
        
        Private dcDetrazD1 As Global.System.Data.DataColumn
        
        Private dcFlagDetr1 As Global.System.Data.DataColumn
        
        Private dcDetrazC1 As Global.System.Data.DataColumn
        
        Private dcDatNas1 As Global.System.Data.DataColumn
        
        Private dcNumMes1Man As Global.System.Data.DataColumn
        
        Private dcNumMes1 As Global.System.Data.DataColumn
        
        Private dcCodFis1 As Global.System.Data.DataColumn
        
        Private dcCodCom1 As Global.System.Data.DataColumn
        
        Private dcSesso1 As Global.System.Data.DataColumn
        
        Private dcAffidamento1 As Global.System.Data.DataColumn
        
        Private dcAffidoPre1 As Global.System.Data.DataColumn
        
        Private dcNumMesManMarMax1 As Global.System.Data.DataColumn
        
        Private dcNumMesMarMax1 As Global.System.Data.DataColumn
        
        Private dcParent2 As Global.System.Data.DataColumn
        
        Private dcCognome2 As Global.System.Data.DataColumn
        
        Private dcNome2 As Global.System.Data.DataColumn
        
        Private dcStampa2 As Global.System.Data.DataColumn
        
        Private dcDetrazD2 As Global.System.Data.DataColumn
        
        Private dcFlagDetr2 As Global.System.Data.DataColumn
        
        Private dcDetrazC2 As Global.System.Data.DataColumn
        
        Private dcDatNas2 As Global.System.Data.DataColumn
        
        Private dcNumMes2Man As Global.System.Data.DataColumn
        
        Private dcNumMes2 As Global.System.Data.DataColumn
        
        Private dcCodFis2 As Global.System.Data.DataColumn
        
        Private dcCodCom2 As Global.System.Data.DataColumn
        
        Private dcSesso2 As Global.System.Data.DataColumn
        
        Private dcAffidamento2 As Global.System.Data.DataColumn
        
        Private dcAffidoPre2 As Global.System.Data.DataColumn
        
        Private dcNumMesManMarMax2 As Global.System.Data.DataColumn
        
        Private dcNumMesMarMax2 As Global.System.Data.DataColumn
        
        Private dcParent3 As Global.System.Data.DataColumn
        
        Private dcCognome3 As Global.System.Data.DataColumn
        
        Private dcNome3 As Global.System.Data.DataColumn
        
        Private dcStampa3 As Global.System.Data.DataColumn
        
        Private dcDetrazD3 As Global.System.Data.DataColumn
        
        Private dcFlagDetr3 As Global.System.Data.DataColumn
        
        Private dcDetrazC3 As Global.System.Data.DataColumn
        
        Private dcDatNas3 As Global.System.Data.DataColumn
        
        Private dcNumMes3Man As Global.System.Data.DataColumn
        
        Private dcNumMes3 As Global.System.Data.DataColumn
        
        Private dcCodFis3 As Global.System.Data.DataColumn
        
        Private dcCodCom3 As Global.System.Data.DataColumn
        
        Private dcSesso3 As Global.System.Data.DataColumn
        
        Private dcAffidamento3 As Global.System.Data.DataColumn
        
        Private dcAffidoPre3 As Global.System.Data.DataColumn
        
        Private dcNumMesManMarMax3 As Global.System.Data.DataColumn
        
        Private dcNumMesMarMax3 As Global.System.Data.DataColumn
        
        Private dcParent4 As Global.System.Data.DataColumn
        
        Private dcCognome4 As Global.System.Data.DataColumn
        
        Private dcNome4 As Global.System.Data.DataColumn
        
        Private dcStampa4 As Global.System.Data.DataColumn
        
        Private dcDetrazD4 As Global.System.Data.DataColumn
        
        Private dcFlagDetr4 As Global.System.Data.DataColumn
        
        Private dcDetrazC4 As Global.System.Data.DataColumn
        
        Private dcDatNas4 As Global.System.Data.DataColumn
        
        Private dcNumMes4Man As Global.System.Data.DataColumn
        
        Private dcNumMes4 As Global.System.Data.DataColumn
        
        Private dcCodFis4 As Global.System.Data.DataColumn
        
        Private dcCodCom4 As Global.System.Data.DataColumn
        
        Private dcSesso4 As Global.System.Data.DataColumn
        
        Private dcAffidamento4 As Global.System.Data.DataColumn
        
        Private dcAffidoPre4 As Global.System.Data.DataColumn
        
        Private dcNumMesManMarMax4 As Global.System.Data.DataColumn
        
        Private dcNumMesMarMax4 As Global.System.Data.DataColumn
        
        Private dcParent5 As Global.System.Data.DataColumn
        
        Private dcCognome5 As Global.System.Data.DataColumn
        
        Private dcNome5 As Global.System.Data.DataColumn
        
        Private dcStampa5 As Global.System.Data.DataColumn
        
        Private dcDetrazD5 As Global.System.Data.DataColumn
        
        Private dcFlagDetr5 As Global.System.Data.DataColumn
        
        Private dcDetrazC5 As Global.System.Data.DataColumn
        
        Private dcDatNas5 As Global.System.Data.DataColumn
        
        Private dcNumMes5Man As Global.System.Data.DataColumn
        
        Private dcNumMes5 As Global.System.Data.DataColumn
        
        Private dcCodFis5 As Global.System.Data.DataColumn
        
        Private dcCodCom5 As Global.System.Data.DataColumn
        
        Private dcSesso5 As Global.System.Data.DataColumn
        
        Private dcAffidamento5 As Global.System.Data.DataColumn
        
        Private dcAffidoPre5 As Global.System.Data.DataColumn
        
        Private dcNumMesManMarMax5 As Global.System.Data.DataColumn
        
        Private dcNumMesMarMax5 As Global.System.Data.DataColumn
        
        Private dcParent6 As Global.System.Data.DataColumn
        
        Private dcCognome6 As Global.System.Data.DataColumn
        
        Private dcNome6 As Global.System.Data.DataColumn
        
        Private dcStampa6 As Global.System.Data.DataColumn
        
        Private dcDetrazD6 As Global.System.Data.DataColumn
        
        Private dcFlagDetr6 As Global.System.Data.DataColumn
        
        Private dcDetrazC6 As Global.System.Data.DataColumn
        
        Private dcDatNas6 As Global.System.Data.DataColumn
        
        Private dcNumMes6Man As Global.System.Data.DataColumn
        
        Private dcNumMes6 As Global.System.Data.DataColumn
        
        Private dcCodFis6 As Global.System.Data.DataColumn
        
        Private dcCodCom6 As Global.System.Data.DataColumn
        
        Private dcSesso6 As Global.System.Data.DataColumn
        
        Private dcAffidamento6 As Global.System.Data.DataColumn
        
        Private dcAffidoPre6 As Global.System.Data.DataColumn
        
        Private dcNumMesManMarMax6 As Global.System.Data.DataColumn
        
        Private dcNumMesMarMax6 As Global.System.Data.DataColumn
        
        Private dcParent7 As Global.System.Data.DataColumn
        
        Private dcCognome7 As Global.System.Data.DataColumn
        
        Private dcNome7 As Global.System.Data.DataColumn
        
        Private dcStampa7 As Global.System.Data.DataColumn
        
        Private dcDetrazD7 As Global.System.Data.DataColumn
        
        Private dcFlagDetr7 As Global.System.Data.DataColumn
        
        Private dcDetrazC7 As Global.System.Data.DataColumn
        
        Private dcDatNas7 As Global.System.Data.DataColumn
        
        Private dcNumMes7Man As Global.System.Data.DataColumn
        
        Private dcNumMes7 As Global.System.Data.DataColumn
        
        Private dcCodFis7 As Global.System.Data.DataColumn
        
        Private dcCodCom7 As Global.System.Data.DataColumn
        
        Private dcSesso7 As Global.System.Data.DataColumn
        
        Private dcAffidamento7 As Global.System.Data.DataColumn
        
        Private dcAffidoPre7 As Global.System.Data.DataColumn
        
        Private dcNumMesManMarMax7 As Global.System.Data.DataColumn
        
        Private dcNumMesMarMax7 As Global.System.Data.DataColumn
        
        Private dcParent8 As Global.System.Data.DataColumn
        
        Private dcCognome8 As Global.System.Data.DataColumn
        
        Private dcNome8 As Global.System.Data.DataColumn
        
        Private dcStampa8 As Global.System.Data.DataColumn
        
        Private dcDetrazD8 As Global.System.Data.DataColumn
        
        Private dcFlagDetr8 As Global.System.Data.DataColumn
        
        Private dcDetrazC8 As Global.System.Data.DataColumn
        
        Private dcDatNas8 As Global.System.Data.DataColumn
        
        Private dcNumMes8Man As Global.System.Data.DataColumn
        
        Private dcNumMes8 As Global.System.Data.DataColumn
        
        Private dcCodFis8 As Global.System.Data.DataColumn
        
        Private dcCodCom8 As Global.System.Data.DataColumn
        
        Private dcSesso8 As Global.System.Data.DataColumn
        
        Private dcAffidamento8 As Global.System.Data.DataColumn
        
        Private dcAffidoPre8 As Global.System.Data.DataColumn
        
        Private dcNumMesManMarMax8 As Global.System.Data.DataColumn
        
        Private dcNumMesMarMax8 As Global.System.Data.DataColumn
        
        Private dcParent9 As Global.System.Data.DataColumn
        
        Private dcCognome9 As Global.System.Data.DataColumn
        
        Private dcNome9 As Global.System.Data.DataColumn
        
        Private dcStampa9 As Global.System.Data.DataColumn
        
        Private dcDetrazD9 As Global.System.Data.DataColumn
        
        Private dcFlagDetr9 As Global.System.Data.DataColumn
        
        Private dcDetrazC9 As Global.System.Data.DataColumn
        
        Private dcDatNas9 As Global.System.Data.DataColumn
        
        Private dcNumMes9Man As Global.System.Data.DataColumn
        
        Private dcNumMes9 As Global.System.Data.DataColumn
        
        Private dcCodFis9 As Global.System.Data.DataColumn
        
        Private dcCodCom9 As Global.System.Data.DataColumn
        
        Private dcSesso9 As Global.System.Data.DataColumn
        
        Private dcAffidamento9 As Global.System.Data.DataColumn
        
        Private dcAffidoPre9 As Global.System.Data.DataColumn
        
        Private dcNumMesManMarMax9 As Global.System.Data.DataColumn
        
        Private dcNumMesMarMax9 As Global.System.Data.DataColumn
        
        Private dcParent10 As Global.System.Data.DataColumn
        
        Private dcCognome10 As Global.System.Data.DataColumn
        
        Private dcNome10 As Global.System.Data.DataColumn
        
        Private dcStampa10 As Global.System.Data.DataColumn
        
        Private dcDetrazD10 As Global.System.Data.DataColumn
        
        Private dcFlagDetr10 As Global.System.Data.DataColumn
        
        Private dcDetrazC10 As Global.System.Data.DataColumn
        
        Private dcDatNas10 As Global.System.Data.DataColumn
        
        Private dcNumMes10Man As Global.System.Data.DataColumn
        
        Private dcNumMes10 As Global.System.Data.DataColumn
        
        Private dcCodFis10 As Global.System.Data.DataColumn
        
        Private dcCodCom10 As Global.System.Data.DataColumn
        
        Private dcSesso10 As Global.System.Data.DataColumn
        
        Private dcAffidamento10 As Global.System.Data.DataColumn
        
        Private dcAffidoPre10 As Global.System.Data.DataColumn
        
        Private dcNumMesManMarMax10 As Global.System.Data.DataColumn
        
        Private dcNumMesMarMax10 As Global.System.Data.DataColumn
        
        Private dcParent11 As Global.System.Data.DataColumn
        
        Private dcCognome11 As Global.System.Data.DataColumn
        
        Private dcNome11 As Global.System.Data.DataColumn
        
        Private dcStampa11 As Global.System.Data.DataColumn
        
        Private dcDetrazD11 As Global.System.Data.DataColumn
        
        Private dcFlagDetr11 As Global.System.Data.DataColumn
        
        Private dcDetrazC11 As Global.System.Data.DataColumn
        
        Private dcDatNas11 As Global.System.Data.DataColumn
        
        Private dcNumMes11Man As Global.System.Data.DataColumn
        
        Private dcNumMes11 As Global.System.Data.DataColumn
        
        Private dcCodFis11 As Global.System.Data.DataColumn
        
        Private dcCodCom11 As Global.System.Data.DataColumn
        
        Private dcSesso11 As Global.System.Data.DataColumn
        
        Private dcAffidamento11 As Global.System.Data.DataColumn
        
        Private dcAffidoPre11 As Global.System.Data.DataColumn
        
        Private dcNumMesManMarMax11 As Global.System.Data.DataColumn
        
        Private dcNumMesMarMax11 As Global.System.Data.DataColumn
        
        Private dcParent12 As Global.System.Data.DataColumn
        
        Private dcCognome12 As Global.System.Data.DataColumn
        
        Private dcNome12 As Global.System.Data.DataColumn
        
        Private dcStampa12 As Global.System.Data.DataColumn
        
        Private dcDetrazD12 As Global.System.Data.DataColumn
        
        Private dcFlagDetr12 As Global.System.Data.DataColumn
        
        Private dcDetrazC12 As Global.System.Data.DataColumn
        
        Private dcDatNas12 As Global.System.Data.DataColumn
        
        Private dcNumMes12Man As Global.System.Data.DataColumn
        
        Private dcNumMes12 As Global.System.Data.DataColumn
        
        Private dcCodFis12 As Global.System.Data.DataColumn
        
        Private dcCodCom12 As Global.System.Data.DataColumn
        
        Private dcSesso12 As Global.System.Data.DataColumn
        
        Private dcAffidamento12 As Global.System.Data.DataColumn
        
        Private dcAffidoPre12 As Global.System.Data.DataColumn
        
        Private dcNumMesManMarMax12 As Global.System.Data.DataColumn
        
        Private dcNumMesMarMax12 As Global.System.Data.DataColumn
        
        Private dcParent13 As Global.System.Data.DataColumn
        
        Private dcCognome13 As Global.System.Data.DataColumn
        
        Private dcNome13 As Global.System.Data.DataColumn
        
        Private dcStampa13 As Global.System.Data.DataColumn
        
        Private dcDetrazD13 As Global.System.Data.DataColumn
        
        Private dcFlagDetr13 As Global.System.Data.DataColumn
        
        Private dcDetrazC13 As Global.System.Data.DataColumn
        
        Private dcDatNas13 As Global.System.Data.DataColumn
        
        Private dcNumMes13Man As Global.System.Data.DataColumn
        
        Private dcNumMes13 As Global.System.Data.DataColumn
        
        Private dcCodFis13 As Global.System.Data.DataColumn
        
        Private dcCodCom13 As Global.System.Data.DataColumn
        
        Private dcSesso13 As Global.System.Data.DataColumn
        
        Private dcAffidamento13 As Global.System.Data.DataColumn
        
        Private dcAffidoPre13 As Global.System.Data.DataColumn
        
        Private dcNumMesManMarMax13 As Global.System.Data.DataColumn
        
        Private dcNumMesMarMax13 As Global.System.Data.DataColumn
        
        Private dcParent14 As Global.System.Data.DataColumn
        
        Private dcCognome14 As Global.System.Data.DataColumn
        
        Private dcNome14 As Global.System.Data.DataColumn
        
        Private dcStampa14 As Global.System.Data.DataColumn
        
        Private dcDetrazD14 As Global.System.Data.DataColumn
        
        Private dcFlagDetr14 As Global.System.Data.DataColumn
        
        Private dcDetrazC14 As Global.System.Data.DataColumn
        
        Private dcDatNas14 As Global.System.Data.DataColumn
        
        Private dcNumMes14Man As Global.System.Data.DataColumn
        
        Private dcNumMes14 As Global.System.Data.DataColumn
        
        Private dcCodFis14 As Global.System.Data.DataColumn
        
        Private dcCodCom14 As Global.System.Data.DataColumn
        
        Private dcSesso14 As Global.System.Data.DataColumn
        
        Private dcAffidamento14 As Global.System.Data.DataColumn
        
        Private dcAffidoPre14 As Global.System.Data.DataColumn
        
        Private dcNumMesManMarMax14 As Global.System.Data.DataColumn
        
        Private dcNumMesMarMax14 As Global.System.Data.DataColumn
        
        Private dcParent15 As Global.System.Data.DataColumn
        
        Private dcCognome15 As Global.System.Data.DataColumn
        
        Private dcNome15 As Global.System.Data.DataColumn
        
        Private dcStampa15 As Global.System.Data.DataColumn
        
        Private dcDetrazD15 As Global.System.Data.DataColumn
        
        Private dcFlagDetr15 As Global.System.Data.DataColumn
        
        Private dcDetrazC15 As Global.System.Data.DataColumn
        
        Private dcDatNas15 As Global.System.Data.DataColumn
        
        Private dcNumMes15Man As Global.System.Data.DataColumn
        
        Private dcNumMes15 As Global.System.Data.DataColumn
        
        Private dcCodFis15 As Global.System.Data.DataColumn
        
        Private dcCodCom15 As Global.System.Data.DataColumn
        
        Private dcSesso15 As Global.System.Data.DataColumn
        
        Private dcAffidamento15 As Global.System.Data.DataColumn
        
        Private dcAffidoPre15 As Global.System.Data.DataColumn
        
        Private dcNumMesManMarMax15 As Global.System.Data.DataColumn
        
        Private dcNumMesMarMax15 As Global.System.Data.DataColumn
        
        Private dcTempoNoConiu As Global.System.Data.DataColumn
        
        Private dcCalTab As Global.System.Data.DataColumn
        
        Private dcFlagNumFigliAffido As Global.System.Data.DataColumn
        
        Private dcNumFigliAffido As Global.System.Data.DataColumn
        
        Private dcNoStampaSonDic As Global.System.Data.DataColumn
        
        Private dcDatiRipDaCU As Global.System.Data.DataColumn
        
        Private dcNumFigliAffidoNew As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcParentC = MyBase.Columns("ParentC")
            Me.dcCognomeC = MyBase.Columns("CognomeC")
            Me.dcNomeC = MyBase.Columns("NomeC")
            Me.dcDetrazC = MyBase.Columns("DetrazC")
            Me.dcDatNasC = MyBase.Columns("DatNasC")
            Me.dcNumMesMan = MyBase.Columns("NumMesMan")
            Me.dcNumMesC = MyBase.Columns("NumMesC")
            Me.dcCodFisC = MyBase.Columns("CodFisC")
            Me.dcCodComC = MyBase.Columns("CodComC")
            Me.dcSessoC = MyBase.Columns("SessoC")
            Me.dcAffidoPreC = MyBase.Columns("AffidoPreC")
            Me.dcParent1 = MyBase.Columns("Parent1")
            Me.dcCognome1 = MyBase.Columns("Cognome1")
            Me.dcNome1 = MyBase.Columns("Nome1")
            Me.dcStampa1 = MyBase.Columns("Stampa1")
            Me.dcDetrazD1 = MyBase.Columns("DetrazD1")
            Me.dcFlagDetr1 = MyBase.Columns("FlagDetr1")
            Me.dcDetrazC1 = MyBase.Columns("DetrazC1")
            Me.dcDatNas1 = MyBase.Columns("DatNas1")
            Me.dcNumMes1Man = MyBase.Columns("NumMes1Man")
            Me.dcNumMes1 = MyBase.Columns("NumMes1")
            Me.dcCodFis1 = MyBase.Columns("CodFis1")
            Me.dcCodCom1 = MyBase.Columns("CodCom1")
            Me.dcSesso1 = MyBase.Columns("Sesso1")
            Me.dcAffidamento1 = MyBase.Columns("Affidamento1")
            Me.dcAffidoPre1 = MyBase.Columns("AffidoPre1")
            Me.dcNumMesManMarMax1 = MyBase.Columns("NumMesManMarMax1")
            Me.dcNumMesMarMax1 = MyBase.Columns("NumMesMarMax1")
            Me.dcParent2 = MyBase.Columns("Parent2")
            Me.dcCognome2 = MyBase.Columns("Cognome2")
            Me.dcNome2 = MyBase.Columns("Nome2")
            Me.dcStampa2 = MyBase.Columns("Stampa2")
            Me.dcDetrazD2 = MyBase.Columns("DetrazD2")
            Me.dcFlagDetr2 = MyBase.Columns("FlagDetr2")
            Me.dcDetrazC2 = MyBase.Columns("DetrazC2")
            Me.dcDatNas2 = MyBase.Columns("DatNas2")
            Me.dcNumMes2Man = MyBase.Columns("NumMes2Man")
            Me.dcNumMes2 = MyBase.Columns("NumMes2")
            Me.dcCodFis2 = MyBase.Columns("CodFis2")
            Me.dcCodCom2 = MyBase.Columns("CodCom2")
            Me.dcSesso2 = MyBase.Columns("Sesso2")
            Me.dcAffidamento2 = MyBase.Columns("Affidamento2")
            Me.dcAffidoPre2 = MyBase.Columns("AffidoPre2")
            Me.dcNumMesManMarMax2 = MyBase.Columns("NumMesManMarMax2")
            Me.dcNumMesMarMax2 = MyBase.Columns("NumMesMarMax2")
            Me.dcParent3 = MyBase.Columns("Parent3")
            Me.dcCognome3 = MyBase.Columns("Cognome3")
            Me.dcNome3 = MyBase.Columns("Nome3")
            Me.dcStampa3 = MyBase.Columns("Stampa3")
            Me.dcDetrazD3 = MyBase.Columns("DetrazD3")
            Me.dcFlagDetr3 = MyBase.Columns("FlagDetr3")
            Me.dcDetrazC3 = MyBase.Columns("DetrazC3")
            Me.dcDatNas3 = MyBase.Columns("DatNas3")
            Me.dcNumMes3Man = MyBase.Columns("NumMes3Man")
            Me.dcNumMes3 = MyBase.Columns("NumMes3")
            Me.dcCodFis3 = MyBase.Columns("CodFis3")
            Me.dcCodCom3 = MyBase.Columns("CodCom3")
            Me.dcSesso3 = MyBase.Columns("Sesso3")
            Me.dcAffidamento3 = MyBase.Columns("Affidamento3")
            Me.dcAffidoPre3 = MyBase.Columns("AffidoPre3")
            Me.dcNumMesManMarMax3 = MyBase.Columns("NumMesManMarMax3")
            Me.dcNumMesMarMax3 = MyBase.Columns("NumMesMarMax3")
            Me.dcParent4 = MyBase.Columns("Parent4")
            Me.dcCognome4 = MyBase.Columns("Cognome4")
            Me.dcNome4 = MyBase.Columns("Nome4")
            Me.dcStampa4 = MyBase.Columns("Stampa4")
            Me.dcDetrazD4 = MyBase.Columns("DetrazD4")
            Me.dcFlagDetr4 = MyBase.Columns("FlagDetr4")
            Me.dcDetrazC4 = MyBase.Columns("DetrazC4")
            Me.dcDatNas4 = MyBase.Columns("DatNas4")
            Me.dcNumMes4Man = MyBase.Columns("NumMes4Man")
            Me.dcNumMes4 = MyBase.Columns("NumMes4")
            Me.dcCodFis4 = MyBase.Columns("CodFis4")
            Me.dcCodCom4 = MyBase.Columns("CodCom4")
            Me.dcSesso4 = MyBase.Columns("Sesso4")
            Me.dcAffidamento4 = MyBase.Columns("Affidamento4")
            Me.dcAffidoPre4 = MyBase.Columns("AffidoPre4")
            Me.dcNumMesManMarMax4 = MyBase.Columns("NumMesManMarMax4")
            Me.dcNumMesMarMax4 = MyBase.Columns("NumMesMarMax4")
            Me.dcParent5 = MyBase.Columns("Parent5")
            Me.dcCognome5 = MyBase.Columns("Cognome5")
            Me.dcNome5 = MyBase.Columns("Nome5")
            Me.dcStampa5 = MyBase.Columns("Stampa5")
            Me.dcDetrazD5 = MyBase.Columns("DetrazD5")
            Me.dcFlagDetr5 = MyBase.Columns("FlagDetr5")
            Me.dcDetrazC5 = MyBase.Columns("DetrazC5")
            Me.dcDatNas5 = MyBase.Columns("DatNas5")
            Me.dcNumMes5Man = MyBase.Columns("NumMes5Man")
            Me.dcNumMes5 = MyBase.Columns("NumMes5")
            Me.dcCodFis5 = MyBase.Columns("CodFis5")
            Me.dcCodCom5 = MyBase.Columns("CodCom5")
            Me.dcSesso5 = MyBase.Columns("Sesso5")
            Me.dcAffidamento5 = MyBase.Columns("Affidamento5")
            Me.dcAffidoPre5 = MyBase.Columns("AffidoPre5")
            Me.dcNumMesManMarMax5 = MyBase.Columns("NumMesManMarMax5")
            Me.dcNumMesMarMax5 = MyBase.Columns("NumMesMarMax5")
            Me.dcParent6 = MyBase.Columns("Parent6")
            Me.dcCognome6 = MyBase.Columns("Cognome6")
            Me.dcNome6 = MyBase.Columns("Nome6")
            Me.dcStampa6 = MyBase.Columns("Stampa6")
            Me.dcDetrazD6 = MyBase.Columns("DetrazD6")
            Me.dcFlagDetr6 = MyBase.Columns("FlagDetr6")
            Me.dcDetrazC6 = MyBase.Columns("DetrazC6")
            Me.dcDatNas6 = MyBase.Columns("DatNas6")
            Me.dcNumMes6Man = MyBase.Columns("NumMes6Man")
            Me.dcNumMes6 = MyBase.Columns("NumMes6")
            Me.dcCodFis6 = MyBase.Columns("CodFis6")
            Me.dcCodCom6 = MyBase.Columns("CodCom6")
            Me.dcSesso6 = MyBase.Columns("Sesso6")
            Me.dcAffidamento6 = MyBase.Columns("Affidamento6")
            Me.dcAffidoPre6 = MyBase.Columns("AffidoPre6")
            Me.dcNumMesManMarMax6 = MyBase.Columns("NumMesManMarMax6")
            Me.dcNumMesMarMax6 = MyBase.Columns("NumMesMarMax6")
            Me.dcParent7 = MyBase.Columns("Parent7")
            Me.dcCognome7 = MyBase.Columns("Cognome7")
            Me.dcNome7 = MyBase.Columns("Nome7")
            Me.dcStampa7 = MyBase.Columns("Stampa7")
            Me.dcDetrazD7 = MyBase.Columns("DetrazD7")
            Me.dcFlagDetr7 = MyBase.Columns("FlagDetr7")
            Me.dcDetrazC7 = MyBase.Columns("DetrazC7")
            Me.dcDatNas7 = MyBase.Columns("DatNas7")
            Me.dcNumMes7Man = MyBase.Columns("NumMes7Man")
            Me.dcNumMes7 = MyBase.Columns("NumMes7")
            Me.dcCodFis7 = MyBase.Columns("CodFis7")
            Me.dcCodCom7 = MyBase.Columns("CodCom7")
            Me.dcSesso7 = MyBase.Columns("Sesso7")
            Me.dcAffidamento7 = MyBase.Columns("Affidamento7")
            Me.dcAffidoPre7 = MyBase.Columns("AffidoPre7")
            Me.dcNumMesManMarMax7 = MyBase.Columns("NumMesManMarMax7")
            Me.dcNumMesMarMax7 = MyBase.Columns("NumMesMarMax7")
            Me.dcParent8 = MyBase.Columns("Parent8")
            Me.dcCognome8 = MyBase.Columns("Cognome8")
            Me.dcNome8 = MyBase.Columns("Nome8")
            Me.dcStampa8 = MyBase.Columns("Stampa8")
            Me.dcDetrazD8 = MyBase.Columns("DetrazD8")
            Me.dcFlagDetr8 = MyBase.Columns("FlagDetr8")
            Me.dcDetrazC8 = MyBase.Columns("DetrazC8")
            Me.dcDatNas8 = MyBase.Columns("DatNas8")
            Me.dcNumMes8Man = MyBase.Columns("NumMes8Man")
            Me.dcNumMes8 = MyBase.Columns("NumMes8")
            Me.dcCodFis8 = MyBase.Columns("CodFis8")
            Me.dcCodCom8 = MyBase.Columns("CodCom8")
            Me.dcSesso8 = MyBase.Columns("Sesso8")
            Me.dcAffidamento8 = MyBase.Columns("Affidamento8")
            Me.dcAffidoPre8 = MyBase.Columns("AffidoPre8")
            Me.dcNumMesManMarMax8 = MyBase.Columns("NumMesManMarMax8")
            Me.dcNumMesMarMax8 = MyBase.Columns("NumMesMarMax8")
            Me.dcParent9 = MyBase.Columns("Parent9")
            Me.dcCognome9 = MyBase.Columns("Cognome9")
            Me.dcNome9 = MyBase.Columns("Nome9")
            Me.dcStampa9 = MyBase.Columns("Stampa9")
            Me.dcDetrazD9 = MyBase.Columns("DetrazD9")
            Me.dcFlagDetr9 = MyBase.Columns("FlagDetr9")
            Me.dcDetrazC9 = MyBase.Columns("DetrazC9")
            Me.dcDatNas9 = MyBase.Columns("DatNas9")
            Me.dcNumMes9Man = MyBase.Columns("NumMes9Man")
            Me.dcNumMes9 = MyBase.Columns("NumMes9")
            Me.dcCodFis9 = MyBase.Columns("CodFis9")
            Me.dcCodCom9 = MyBase.Columns("CodCom9")
            Me.dcSesso9 = MyBase.Columns("Sesso9")
            Me.dcAffidamento9 = MyBase.Columns("Affidamento9")
            Me.dcAffidoPre9 = MyBase.Columns("AffidoPre9")
            Me.dcNumMesManMarMax9 = MyBase.Columns("NumMesManMarMax9")
            Me.dcNumMesMarMax9 = MyBase.Columns("NumMesMarMax9")
            Me.dcParent10 = MyBase.Columns("Parent10")
            Me.dcCognome10 = MyBase.Columns("Cognome10")
            Me.dcNome10 = MyBase.Columns("Nome10")
            Me.dcStampa10 = MyBase.Columns("Stampa10")
            Me.dcDetrazD10 = MyBase.Columns("DetrazD10")
            Me.dcFlagDetr10 = MyBase.Columns("FlagDetr10")
            Me.dcDetrazC10 = MyBase.Columns("DetrazC10")
            Me.dcDatNas10 = MyBase.Columns("DatNas10")
            Me.dcNumMes10Man = MyBase.Columns("NumMes10Man")
            Me.dcNumMes10 = MyBase.Columns("NumMes10")
            Me.dcCodFis10 = MyBase.Columns("CodFis10")
            Me.dcCodCom10 = MyBase.Columns("CodCom10")
            Me.dcSesso10 = MyBase.Columns("Sesso10")
            Me.dcAffidamento10 = MyBase.Columns("Affidamento10")
            Me.dcAffidoPre10 = MyBase.Columns("AffidoPre10")
            Me.dcNumMesManMarMax10 = MyBase.Columns("NumMesManMarMax10")
            Me.dcNumMesMarMax10 = MyBase.Columns("NumMesMarMax10")
            Me.dcParent11 = MyBase.Columns("Parent11")
            Me.dcCognome11 = MyBase.Columns("Cognome11")
            Me.dcNome11 = MyBase.Columns("Nome11")
            Me.dcStampa11 = MyBase.Columns("Stampa11")
            Me.dcDetrazD11 = MyBase.Columns("DetrazD11")
            Me.dcFlagDetr11 = MyBase.Columns("FlagDetr11")
            Me.dcDetrazC11 = MyBase.Columns("DetrazC11")
            Me.dcDatNas11 = MyBase.Columns("DatNas11")
            Me.dcNumMes11Man = MyBase.Columns("NumMes11Man")
            Me.dcNumMes11 = MyBase.Columns("NumMes11")
            Me.dcCodFis11 = MyBase.Columns("CodFis11")
            Me.dcCodCom11 = MyBase.Columns("CodCom11")
            Me.dcSesso11 = MyBase.Columns("Sesso11")
            Me.dcAffidamento11 = MyBase.Columns("Affidamento11")
            Me.dcAffidoPre11 = MyBase.Columns("AffidoPre11")
            Me.dcNumMesManMarMax11 = MyBase.Columns("NumMesManMarMax11")
            Me.dcNumMesMarMax11 = MyBase.Columns("NumMesMarMax11")
            Me.dcParent12 = MyBase.Columns("Parent12")
            Me.dcCognome12 = MyBase.Columns("Cognome12")
            Me.dcNome12 = MyBase.Columns("Nome12")
            Me.dcStampa12 = MyBase.Columns("Stampa12")
            Me.dcDetrazD12 = MyBase.Columns("DetrazD12")
            Me.dcFlagDetr12 = MyBase.Columns("FlagDetr12")
            Me.dcDetrazC12 = MyBase.Columns("DetrazC12")
            Me.dcDatNas12 = MyBase.Columns("DatNas12")
            Me.dcNumMes12Man = MyBase.Columns("NumMes12Man")
            Me.dcNumMes12 = MyBase.Columns("NumMes12")
            Me.dcCodFis12 = MyBase.Columns("CodFis12")
            Me.dcCodCom12 = MyBase.Columns("CodCom12")
            Me.dcSesso12 = MyBase.Columns("Sesso12")
            Me.dcAffidamento12 = MyBase.Columns("Affidamento12")
            Me.dcAffidoPre12 = MyBase.Columns("AffidoPre12")
            Me.dcNumMesManMarMax12 = MyBase.Columns("NumMesManMarMax12")
            Me.dcNumMesMarMax12 = MyBase.Columns("NumMesMarMax12")
            Me.dcParent13 = MyBase.Columns("Parent13")
            Me.dcCognome13 = MyBase.Columns("Cognome13")
            Me.dcNome13 = MyBase.Columns("Nome13")
            Me.dcStampa13 = MyBase.Columns("Stampa13")
            Me.dcDetrazD13 = MyBase.Columns("DetrazD13")
            Me.dcFlagDetr13 = MyBase.Columns("FlagDetr13")
            Me.dcDetrazC13 = MyBase.Columns("DetrazC13")
            Me.dcDatNas13 = MyBase.Columns("DatNas13")
            Me.dcNumMes13Man = MyBase.Columns("NumMes13Man")
            Me.dcNumMes13 = MyBase.Columns("NumMes13")
            Me.dcCodFis13 = MyBase.Columns("CodFis13")
            Me.dcCodCom13 = MyBase.Columns("CodCom13")
            Me.dcSesso13 = MyBase.Columns("Sesso13")
            Me.dcAffidamento13 = MyBase.Columns("Affidamento13")
            Me.dcAffidoPre13 = MyBase.Columns("AffidoPre13")
            Me.dcNumMesManMarMax13 = MyBase.Columns("NumMesManMarMax13")
            Me.dcNumMesMarMax13 = MyBase.Columns("NumMesMarMax13")
            Me.dcParent14 = MyBase.Columns("Parent14")
            Me.dcCognome14 = MyBase.Columns("Cognome14")
            Me.dcNome14 = MyBase.Columns("Nome14")
            Me.dcStampa14 = MyBase.Columns("Stampa14")
            Me.dcDetrazD14 = MyBase.Columns("DetrazD14")
            Me.dcFlagDetr14 = MyBase.Columns("FlagDetr14")
            Me.dcDetrazC14 = MyBase.Columns("DetrazC14")
            Me.dcDatNas14 = MyBase.Columns("DatNas14")
            Me.dcNumMes14Man = MyBase.Columns("NumMes14Man")
            Me.dcNumMes14 = MyBase.Columns("NumMes14")
            Me.dcCodFis14 = MyBase.Columns("CodFis14")
            Me.dcCodCom14 = MyBase.Columns("CodCom14")
            Me.dcSesso14 = MyBase.Columns("Sesso14")
            Me.dcAffidamento14 = MyBase.Columns("Affidamento14")
            Me.dcAffidoPre14 = MyBase.Columns("AffidoPre14")
            Me.dcNumMesManMarMax14 = MyBase.Columns("NumMesManMarMax14")
            Me.dcNumMesMarMax14 = MyBase.Columns("NumMesMarMax14")
            Me.dcParent15 = MyBase.Columns("Parent15")
            Me.dcCognome15 = MyBase.Columns("Cognome15")
            Me.dcNome15 = MyBase.Columns("Nome15")
            Me.dcStampa15 = MyBase.Columns("Stampa15")
            Me.dcDetrazD15 = MyBase.Columns("DetrazD15")
            Me.dcFlagDetr15 = MyBase.Columns("FlagDetr15")
            Me.dcDetrazC15 = MyBase.Columns("DetrazC15")
            Me.dcDatNas15 = MyBase.Columns("DatNas15")
            Me.dcNumMes15Man = MyBase.Columns("NumMes15Man")
            Me.dcNumMes15 = MyBase.Columns("NumMes15")
            Me.dcCodFis15 = MyBase.Columns("CodFis15")
            Me.dcCodCom15 = MyBase.Columns("CodCom15")
            Me.dcSesso15 = MyBase.Columns("Sesso15")
            Me.dcAffidamento15 = MyBase.Columns("Affidamento15")
            Me.dcAffidoPre15 = MyBase.Columns("AffidoPre15")
            Me.dcNumMesManMarMax15 = MyBase.Columns("NumMesManMarMax15")
            Me.dcNumMesMarMax15 = MyBase.Columns("NumMesMarMax15")
            Me.dcTempoNoConiu = MyBase.Columns("TempoNoConiu")
            Me.dcCalTab = MyBase.Columns("CalTab")
            Me.dcFlagNumFigliAffido = MyBase.Columns("FlagNumFigliAffido")
            Me.dcNumFigliAffido = MyBase.Columns("NumFigliAffido")
            Me.dcNoStampaSonDic = MyBase.Columns("NoStampaSonDic")
            Me.dcDatiRipDaCU = MyBase.Columns("DatiRipDaCU")
            Me.dcNumFigliAffidoNew = MyBase.Columns("NumFigliAffidoNew")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
    End Class
    
End Class
