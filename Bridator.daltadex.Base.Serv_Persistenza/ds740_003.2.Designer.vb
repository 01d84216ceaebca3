Partial Public Class ds740_003
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_003DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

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

        Public ReadOnly Property ChiavePadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ParentCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcParentC
            End Get
        End Property

        Public ReadOnly Property CognomeCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognomeC
            End Get
        End Property

        Public ReadOnly Property NomeCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNomeC
            End Get
        End Property

        Public ReadOnly Property DetrazCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazC
            End Get
        End Property

        Public ReadOnly Property DatNasCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNasC
            End Get
        End Property

        Public ReadOnly Property NumMesManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesMan
            End Get
        End Property

        Public ReadOnly Property NumMesCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesC
            End Get
        End Property

        Public ReadOnly Property CodFisCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisC
            End Get
        End Property

        Public ReadOnly Property CodComCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodComC
            End Get
        End Property

        Public ReadOnly Property SessoCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSessoC
            End Get
        End Property

        Public ReadOnly Property AffidoPreCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidoPreC
            End Get
        End Property

        Public ReadOnly Property Parent1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParent1
            End Get
        End Property

        Public ReadOnly Property Cognome1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognome1
            End Get
        End Property

        Public ReadOnly Property Nome1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNome1
            End Get
        End Property

        Public ReadOnly Property Stampa1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStampa1
            End Get
        End Property

        Public ReadOnly Property DetrazD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazD1
            End Get
        End Property

        Public ReadOnly Property FlagDetr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDetr1
            End Get
        End Property

        Public ReadOnly Property DetrazC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazC1
            End Get
        End Property

        Public ReadOnly Property DatNas1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNas1
            End Get
        End Property

        Public ReadOnly Property NumMes1ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes1Man
            End Get
        End Property

        Public ReadOnly Property NumMes1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes1
            End Get
        End Property

        Public ReadOnly Property CodFis1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis1
            End Get
        End Property

        Public ReadOnly Property CodCom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom1
            End Get
        End Property

        Public ReadOnly Property Sesso1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSesso1
            End Get
        End Property

        Public ReadOnly Property Affidamento1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidamento1
            End Get
        End Property

        Public ReadOnly Property AffidoPre1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidoPre1
            End Get
        End Property

        Public ReadOnly Property NumMesManMarMax1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesManMarMax1
            End Get
        End Property

        Public ReadOnly Property NumMesMarMax1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesMarMax1
            End Get
        End Property

        Public ReadOnly Property Parent2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParent2
            End Get
        End Property

        Public ReadOnly Property Cognome2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognome2
            End Get
        End Property

        Public ReadOnly Property Nome2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNome2
            End Get
        End Property

        Public ReadOnly Property Stampa2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStampa2
            End Get
        End Property

        Public ReadOnly Property DetrazD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazD2
            End Get
        End Property

        Public ReadOnly Property FlagDetr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDetr2
            End Get
        End Property

        Public ReadOnly Property DetrazC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazC2
            End Get
        End Property

        Public ReadOnly Property DatNas2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNas2
            End Get
        End Property

        Public ReadOnly Property NumMes2ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes2Man
            End Get
        End Property

        Public ReadOnly Property NumMes2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes2
            End Get
        End Property

        Public ReadOnly Property CodFis2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis2
            End Get
        End Property

        Public ReadOnly Property CodCom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom2
            End Get
        End Property

        Public ReadOnly Property Sesso2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSesso2
            End Get
        End Property

        Public ReadOnly Property Affidamento2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidamento2
            End Get
        End Property

        Public ReadOnly Property AffidoPre2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidoPre2
            End Get
        End Property

        Public ReadOnly Property NumMesManMarMax2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesManMarMax2
            End Get
        End Property

        Public ReadOnly Property NumMesMarMax2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesMarMax2
            End Get
        End Property

        Public ReadOnly Property Parent3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParent3
            End Get
        End Property

        Public ReadOnly Property Cognome3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognome3
            End Get
        End Property

        Public ReadOnly Property Nome3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNome3
            End Get
        End Property

        Public ReadOnly Property Stampa3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStampa3
            End Get
        End Property

        Public ReadOnly Property DetrazD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazD3
            End Get
        End Property

        Public ReadOnly Property FlagDetr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDetr3
            End Get
        End Property

        Public ReadOnly Property DetrazC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazC3
            End Get
        End Property

        Public ReadOnly Property DatNas3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNas3
            End Get
        End Property

        Public ReadOnly Property NumMes3ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes3Man
            End Get
        End Property

        Public ReadOnly Property NumMes3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes3
            End Get
        End Property

        Public ReadOnly Property CodFis3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis3
            End Get
        End Property

        Public ReadOnly Property CodCom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom3
            End Get
        End Property

        Public ReadOnly Property Sesso3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSesso3
            End Get
        End Property

        Public ReadOnly Property Affidamento3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidamento3
            End Get
        End Property

        Public ReadOnly Property AffidoPre3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidoPre3
            End Get
        End Property

        Public ReadOnly Property NumMesManMarMax3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesManMarMax3
            End Get
        End Property

        Public ReadOnly Property NumMesMarMax3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesMarMax3
            End Get
        End Property

        Public ReadOnly Property Parent4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParent4
            End Get
        End Property

        Public ReadOnly Property Cognome4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognome4
            End Get
        End Property

        Public ReadOnly Property Nome4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNome4
            End Get
        End Property

        Public ReadOnly Property Stampa4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStampa4
            End Get
        End Property

        Public ReadOnly Property DetrazD4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazD4
            End Get
        End Property

        Public ReadOnly Property FlagDetr4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDetr4
            End Get
        End Property

        Public ReadOnly Property DetrazC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazC4
            End Get
        End Property

        Public ReadOnly Property DatNas4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNas4
            End Get
        End Property

        Public ReadOnly Property NumMes4ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes4Man
            End Get
        End Property

        Public ReadOnly Property NumMes4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes4
            End Get
        End Property

        Public ReadOnly Property CodFis4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis4
            End Get
        End Property

        Public ReadOnly Property CodCom4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom4
            End Get
        End Property

        Public ReadOnly Property Sesso4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSesso4
            End Get
        End Property

        Public ReadOnly Property Affidamento4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidamento4
            End Get
        End Property

        Public ReadOnly Property AffidoPre4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidoPre4
            End Get
        End Property

        Public ReadOnly Property NumMesManMarMax4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesManMarMax4
            End Get
        End Property

        Public ReadOnly Property NumMesMarMax4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesMarMax4
            End Get
        End Property

        Public ReadOnly Property Parent5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParent5
            End Get
        End Property

        Public ReadOnly Property Cognome5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognome5
            End Get
        End Property

        Public ReadOnly Property Nome5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNome5
            End Get
        End Property

        Public ReadOnly Property Stampa5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStampa5
            End Get
        End Property

        Public ReadOnly Property DetrazD5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazD5
            End Get
        End Property

        Public ReadOnly Property FlagDetr5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDetr5
            End Get
        End Property

        Public ReadOnly Property DetrazC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazC5
            End Get
        End Property

        Public ReadOnly Property DatNas5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNas5
            End Get
        End Property

        Public ReadOnly Property NumMes5ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes5Man
            End Get
        End Property

        Public ReadOnly Property NumMes5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes5
            End Get
        End Property

        Public ReadOnly Property CodFis5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis5
            End Get
        End Property

        Public ReadOnly Property CodCom5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom5
            End Get
        End Property

        Public ReadOnly Property Sesso5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSesso5
            End Get
        End Property

        Public ReadOnly Property Affidamento5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidamento5
            End Get
        End Property

        Public ReadOnly Property AffidoPre5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidoPre5
            End Get
        End Property

        Public ReadOnly Property NumMesManMarMax5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesManMarMax5
            End Get
        End Property

        Public ReadOnly Property NumMesMarMax5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesMarMax5
            End Get
        End Property

        Public ReadOnly Property Parent6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParent6
            End Get
        End Property

        Public ReadOnly Property Cognome6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognome6
            End Get
        End Property

        Public ReadOnly Property Nome6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNome6
            End Get
        End Property

        Public ReadOnly Property Stampa6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStampa6
            End Get
        End Property

        Public ReadOnly Property DetrazD6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazD6
            End Get
        End Property

        Public ReadOnly Property FlagDetr6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDetr6
            End Get
        End Property

        Public ReadOnly Property DetrazC6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazC6
            End Get
        End Property

        Public ReadOnly Property DatNas6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNas6
            End Get
        End Property

        Public ReadOnly Property NumMes6ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes6Man
            End Get
        End Property

        Public ReadOnly Property NumMes6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes6
            End Get
        End Property

        Public ReadOnly Property CodFis6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis6
            End Get
        End Property

        Public ReadOnly Property CodCom6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom6
            End Get
        End Property

        Public ReadOnly Property Sesso6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSesso6
            End Get
        End Property

        Public ReadOnly Property Affidamento6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidamento6
            End Get
        End Property

        Public ReadOnly Property AffidoPre6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidoPre6
            End Get
        End Property

        Public ReadOnly Property NumMesManMarMax6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesManMarMax6
            End Get
        End Property

        Public ReadOnly Property NumMesMarMax6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesMarMax6
            End Get
        End Property

        Public ReadOnly Property Parent7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParent7
            End Get
        End Property

        Public ReadOnly Property Cognome7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognome7
            End Get
        End Property

        Public ReadOnly Property Nome7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNome7
            End Get
        End Property

        Public ReadOnly Property Stampa7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStampa7
            End Get
        End Property

        Public ReadOnly Property DetrazD7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazD7
            End Get
        End Property

        Public ReadOnly Property FlagDetr7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDetr7
            End Get
        End Property

        Public ReadOnly Property DetrazC7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazC7
            End Get
        End Property

        Public ReadOnly Property DatNas7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNas7
            End Get
        End Property

        Public ReadOnly Property NumMes7ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes7Man
            End Get
        End Property

        Public ReadOnly Property NumMes7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes7
            End Get
        End Property

        Public ReadOnly Property CodFis7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis7
            End Get
        End Property

        Public ReadOnly Property CodCom7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom7
            End Get
        End Property

        Public ReadOnly Property Sesso7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSesso7
            End Get
        End Property

        Public ReadOnly Property Affidamento7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidamento7
            End Get
        End Property

        Public ReadOnly Property AffidoPre7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidoPre7
            End Get
        End Property

        Public ReadOnly Property NumMesManMarMax7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesManMarMax7
            End Get
        End Property

        Public ReadOnly Property NumMesMarMax7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesMarMax7
            End Get
        End Property

        Public ReadOnly Property Parent8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParent8
            End Get
        End Property

        Public ReadOnly Property Cognome8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognome8
            End Get
        End Property

        Public ReadOnly Property Nome8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNome8
            End Get
        End Property

        Public ReadOnly Property Stampa8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStampa8
            End Get
        End Property

        Public ReadOnly Property DetrazD8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazD8
            End Get
        End Property

        Public ReadOnly Property FlagDetr8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDetr8
            End Get
        End Property

        Public ReadOnly Property DetrazC8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazC8
            End Get
        End Property

        Public ReadOnly Property DatNas8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNas8
            End Get
        End Property

        Public ReadOnly Property NumMes8ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes8Man
            End Get
        End Property

        Public ReadOnly Property NumMes8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes8
            End Get
        End Property

        Public ReadOnly Property CodFis8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis8
            End Get
        End Property

        Public ReadOnly Property CodCom8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom8
            End Get
        End Property

        Public ReadOnly Property Sesso8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSesso8
            End Get
        End Property

        Public ReadOnly Property Affidamento8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidamento8
            End Get
        End Property

        Public ReadOnly Property AffidoPre8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidoPre8
            End Get
        End Property

        Public ReadOnly Property NumMesManMarMax8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesManMarMax8
            End Get
        End Property

        Public ReadOnly Property NumMesMarMax8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesMarMax8
            End Get
        End Property

        Public ReadOnly Property Parent9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParent9
            End Get
        End Property

        Public ReadOnly Property Cognome9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognome9
            End Get
        End Property

        Public ReadOnly Property Nome9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNome9
            End Get
        End Property

        Public ReadOnly Property Stampa9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStampa9
            End Get
        End Property

        Public ReadOnly Property DetrazD9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazD9
            End Get
        End Property

        Public ReadOnly Property FlagDetr9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDetr9
            End Get
        End Property

        Public ReadOnly Property DetrazC9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazC9
            End Get
        End Property

        Public ReadOnly Property DatNas9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNas9
            End Get
        End Property

        Public ReadOnly Property NumMes9ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes9Man
            End Get
        End Property

        Public ReadOnly Property NumMes9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes9
            End Get
        End Property

        Public ReadOnly Property CodFis9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis9
            End Get
        End Property

        Public ReadOnly Property CodCom9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom9
            End Get
        End Property

        Public ReadOnly Property Sesso9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSesso9
            End Get
        End Property

        Public ReadOnly Property Affidamento9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidamento9
            End Get
        End Property

        Public ReadOnly Property AffidoPre9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidoPre9
            End Get
        End Property

        Public ReadOnly Property NumMesManMarMax9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesManMarMax9
            End Get
        End Property

        Public ReadOnly Property NumMesMarMax9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesMarMax9
            End Get
        End Property

        Public ReadOnly Property Parent10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParent10
            End Get
        End Property

        Public ReadOnly Property Cognome10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognome10
            End Get
        End Property

        Public ReadOnly Property Nome10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNome10
            End Get
        End Property

        Public ReadOnly Property Stampa10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStampa10
            End Get
        End Property

        Public ReadOnly Property DetrazD10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazD10
            End Get
        End Property

        Public ReadOnly Property FlagDetr10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDetr10
            End Get
        End Property

        Public ReadOnly Property DetrazC10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazC10
            End Get
        End Property

        Public ReadOnly Property DatNas10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNas10
            End Get
        End Property

        Public ReadOnly Property NumMes10ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes10Man
            End Get
        End Property

        Public ReadOnly Property NumMes10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes10
            End Get
        End Property

        Public ReadOnly Property CodFis10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis10
            End Get
        End Property

        Public ReadOnly Property CodCom10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom10
            End Get
        End Property

        Public ReadOnly Property Sesso10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSesso10
            End Get
        End Property

        Public ReadOnly Property Affidamento10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidamento10
            End Get
        End Property

        Public ReadOnly Property AffidoPre10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidoPre10
            End Get
        End Property

        Public ReadOnly Property NumMesManMarMax10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesManMarMax10
            End Get
        End Property

        Public ReadOnly Property NumMesMarMax10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesMarMax10
            End Get
        End Property

        Public ReadOnly Property Parent11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParent11
            End Get
        End Property

        Public ReadOnly Property Cognome11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognome11
            End Get
        End Property

        Public ReadOnly Property Nome11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNome11
            End Get
        End Property

        Public ReadOnly Property Stampa11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStampa11
            End Get
        End Property

        Public ReadOnly Property DetrazD11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazD11
            End Get
        End Property

        Public ReadOnly Property FlagDetr11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDetr11
            End Get
        End Property

        Public ReadOnly Property DetrazC11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazC11
            End Get
        End Property

        Public ReadOnly Property DatNas11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNas11
            End Get
        End Property

        Public ReadOnly Property NumMes11ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes11Man
            End Get
        End Property

        Public ReadOnly Property NumMes11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes11
            End Get
        End Property

        Public ReadOnly Property CodFis11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis11
            End Get
        End Property

        Public ReadOnly Property CodCom11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom11
            End Get
        End Property

        Public ReadOnly Property Sesso11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSesso11
            End Get
        End Property

        Public ReadOnly Property Affidamento11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidamento11
            End Get
        End Property

        Public ReadOnly Property AffidoPre11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidoPre11
            End Get
        End Property

        Public ReadOnly Property NumMesManMarMax11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesManMarMax11
            End Get
        End Property

        Public ReadOnly Property NumMesMarMax11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesMarMax11
            End Get
        End Property

        Public ReadOnly Property Parent12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParent12
            End Get
        End Property

        Public ReadOnly Property Cognome12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognome12
            End Get
        End Property

        Public ReadOnly Property Nome12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNome12
            End Get
        End Property

        Public ReadOnly Property Stampa12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStampa12
            End Get
        End Property

        Public ReadOnly Property DetrazD12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazD12
            End Get
        End Property

        Public ReadOnly Property FlagDetr12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDetr12
            End Get
        End Property

        Public ReadOnly Property DetrazC12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazC12
            End Get
        End Property

        Public ReadOnly Property DatNas12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNas12
            End Get
        End Property

        Public ReadOnly Property NumMes12ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes12Man
            End Get
        End Property

        Public ReadOnly Property NumMes12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes12
            End Get
        End Property

        Public ReadOnly Property CodFis12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis12
            End Get
        End Property

        Public ReadOnly Property CodCom12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom12
            End Get
        End Property

        Public ReadOnly Property Sesso12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSesso12
            End Get
        End Property

        Public ReadOnly Property Affidamento12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidamento12
            End Get
        End Property

        Public ReadOnly Property AffidoPre12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidoPre12
            End Get
        End Property

        Public ReadOnly Property NumMesManMarMax12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesManMarMax12
            End Get
        End Property

        Public ReadOnly Property NumMesMarMax12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesMarMax12
            End Get
        End Property

        Public ReadOnly Property Parent13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParent13
            End Get
        End Property

        Public ReadOnly Property Cognome13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognome13
            End Get
        End Property

        Public ReadOnly Property Nome13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNome13
            End Get
        End Property

        Public ReadOnly Property Stampa13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStampa13
            End Get
        End Property

        Public ReadOnly Property DetrazD13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazD13
            End Get
        End Property

        Public ReadOnly Property FlagDetr13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDetr13
            End Get
        End Property

        Public ReadOnly Property DetrazC13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazC13
            End Get
        End Property

        Public ReadOnly Property DatNas13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNas13
            End Get
        End Property

        Public ReadOnly Property NumMes13ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes13Man
            End Get
        End Property

        Public ReadOnly Property NumMes13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes13
            End Get
        End Property

        Public ReadOnly Property CodFis13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis13
            End Get
        End Property

        Public ReadOnly Property CodCom13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom13
            End Get
        End Property

        Public ReadOnly Property Sesso13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSesso13
            End Get
        End Property

        Public ReadOnly Property Affidamento13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidamento13
            End Get
        End Property

        Public ReadOnly Property AffidoPre13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidoPre13
            End Get
        End Property

        Public ReadOnly Property NumMesManMarMax13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesManMarMax13
            End Get
        End Property

        Public ReadOnly Property NumMesMarMax13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesMarMax13
            End Get
        End Property

        Public ReadOnly Property Parent14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParent14
            End Get
        End Property

        Public ReadOnly Property Cognome14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognome14
            End Get
        End Property

        Public ReadOnly Property Nome14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNome14
            End Get
        End Property

        Public ReadOnly Property Stampa14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStampa14
            End Get
        End Property

        Public ReadOnly Property DetrazD14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazD14
            End Get
        End Property

        Public ReadOnly Property FlagDetr14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDetr14
            End Get
        End Property

        Public ReadOnly Property DetrazC14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazC14
            End Get
        End Property

        Public ReadOnly Property DatNas14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNas14
            End Get
        End Property

        Public ReadOnly Property NumMes14ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes14Man
            End Get
        End Property

        Public ReadOnly Property NumMes14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes14
            End Get
        End Property

        Public ReadOnly Property CodFis14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis14
            End Get
        End Property

        Public ReadOnly Property CodCom14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom14
            End Get
        End Property

        Public ReadOnly Property Sesso14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSesso14
            End Get
        End Property

        Public ReadOnly Property Affidamento14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidamento14
            End Get
        End Property

        Public ReadOnly Property AffidoPre14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidoPre14
            End Get
        End Property

        Public ReadOnly Property NumMesManMarMax14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesManMarMax14
            End Get
        End Property

        Public ReadOnly Property NumMesMarMax14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesMarMax14
            End Get
        End Property

        Public ReadOnly Property Parent15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParent15
            End Get
        End Property

        Public ReadOnly Property Cognome15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCognome15
            End Get
        End Property

        Public ReadOnly Property Nome15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNome15
            End Get
        End Property

        Public ReadOnly Property Stampa15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStampa15
            End Get
        End Property

        Public ReadOnly Property DetrazD15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazD15
            End Get
        End Property

        Public ReadOnly Property FlagDetr15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDetr15
            End Get
        End Property

        Public ReadOnly Property DetrazC15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazC15
            End Get
        End Property

        Public ReadOnly Property DatNas15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatNas15
            End Get
        End Property

        Public ReadOnly Property NumMes15ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes15Man
            End Get
        End Property

        Public ReadOnly Property NumMes15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMes15
            End Get
        End Property

        Public ReadOnly Property CodFis15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis15
            End Get
        End Property

        Public ReadOnly Property CodCom15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodCom15
            End Get
        End Property

        Public ReadOnly Property Sesso15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcSesso15
            End Get
        End Property

        Public ReadOnly Property Affidamento15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidamento15
            End Get
        End Property

        Public ReadOnly Property AffidoPre15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffidoPre15
            End Get
        End Property

        Public ReadOnly Property NumMesManMarMax15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesManMarMax15
            End Get
        End Property

        Public ReadOnly Property NumMesMarMax15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMesMarMax15
            End Get
        End Property

        Public ReadOnly Property TempoNoConiuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTempoNoConiu
            End Get
        End Property

        Public ReadOnly Property CalTabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalTab
            End Get
        End Property

        Public ReadOnly Property FlagNumFigliAffidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagNumFigliAffido
            End Get
        End Property

        Public ReadOnly Property NumFigliAffidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumFigliAffido
            End Get
        End Property

        Public ReadOnly Property NoStampaSonDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNoStampaSonDic
            End Get
        End Property

        Public ReadOnly Property DatiRipDaCUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatiRipDaCU
            End Get
        End Property

        Public ReadOnly Property NumFigliAffidoNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumFigliAffidoNew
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

        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_003Row
            Get
                Return CType(Me.Rows(index), _740_003Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _740_003DataTable = CType(MyBase.Clone, _740_003DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_003Row() As _740_003Row
            Return CType(Me.NewRow, _740_003Row)
        End Function

        Public Sub Remove_740_003Row(ByVal row As _740_003Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_003Row(ByVal row As _740_003Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_003Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_003Row)
        End Function

    End Class

End Class
