Partial Public Class ds740_093
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_093DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New Global.System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcProvenienza = New Global.System.Data.DataColumn("Provenienza", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProvenienza)
            Me.dcForzaQuadro = New Global.System.Data.DataColumn("ForzaQuadro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcForzaQuadro.MaxLength = 1
            MyBase.Columns.Add(Me.dcForzaQuadro)
            Me.dcCalc_U = New Global.System.Data.DataColumn("Calc_U", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_U)
            Me.dcUtiCredRes = New Global.System.Data.DataColumn("UtiCredRes", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcUtiCredRes)
            Me.dcCreResSezI = New Global.System.Data.DataColumn("CreResSezI", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCreResSezI)
            Me.dcCreRicSezI = New Global.System.Data.DataColumn("CreRicSezI", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCreRicSezI)
            Me.dcCreSpettPer = New Global.System.Data.DataColumn("CreSpettPer", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCreSpettPer)
            Me.dcRiten = New Global.System.Data.DataColumn("Riten", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRiten)
            Me.dcRitIVA = New Global.System.Data.DataColumn("RitIVA", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRitIVA)
            Me.dcIVASaldo = New Global.System.Data.DataColumn("IVASaldo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIVASaldo)
            Me.dcIRESAcconti17 = New Global.System.Data.DataColumn("IRESAcconti17", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIRESAcconti17)
            Me.dcIRESAcconti = New Global.System.Data.DataColumn("IRESAcconti", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIRESAcconti)
            Me.dcIRESSaldo17 = New Global.System.Data.DataColumn("IRESSaldo17", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIRESSaldo17)
            Me.dcIRESSaldo = New Global.System.Data.DataColumn("IRESSaldo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIRESSaldo)
            Me.dcImpSost17 = New Global.System.Data.DataColumn("ImpSost17", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpSost17)
            Me.dcImpSost = New Global.System.Data.DataColumn("ImpSost", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpSost)
            Me.dcCreRiv = New Global.System.Data.DataColumn("CreRiv", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCreRiv)
            Me.dcCreImpRes = New Global.System.Data.DataColumn("CreImpRes", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCreImpRes)
            Me.dcCreImpF24 = New Global.System.Data.DataColumn("CreImpF24", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCreImpF24)
            Me.dcSezI_TotDiCuiIres = New Global.System.Data.DataColumn("SezI_TotDiCuiIres", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSezI_TotDiCuiIres)
            Me.dcRU64850 = New Global.System.Data.DataColumn("RU64850", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRU64850)
            Me.dcCreImpResComp = New Global.System.Data.DataColumn("CreImpResComp", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCreImpResComp)
            Me.dcCreUtiCompE3N5 = New Global.System.Data.DataColumn("CreUtiCompE3N5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCreUtiCompE3N5)
            Me.dcCreImpResCompE3N5 = New Global.System.Data.DataColumn("CreImpResCompE3N5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCreImpResCompE3N5)
            Me.dcTotCreUtiF24Cod23 = New Global.System.Data.DataColumn("TotCreUtiF24Cod23", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotCreUtiF24Cod23)
            Me.dcTotCreUtiF24ACCod23 = New Global.System.Data.DataColumn("TotCreUtiF24ACCod23", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotCreUtiF24ACCod23)
            Me.dcU100c1 = New Global.System.Data.DataColumn("U100c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU100c1)
            Me.dcU100c1A = New Global.System.Data.DataColumn("U100c1A", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU100c1A)
            Me.dcU100c1B = New Global.System.Data.DataColumn("U100c1B", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU100c1B)
            Me.dcU100c2 = New Global.System.Data.DataColumn("U100c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU100c2)
            Me.dcU100c2A = New Global.System.Data.DataColumn("U100c2A", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU100c2A)
            Me.dcU100c3 = New Global.System.Data.DataColumn("U100c3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU100c3)
            Me.dcU100c3A = New Global.System.Data.DataColumn("U100c3A", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU100c3A)
            Me.dcU100c4 = New Global.System.Data.DataColumn("U100c4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU100c4)
            Me.dcU100c5 = New Global.System.Data.DataColumn("U100c5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU100c5)
            Me.dcU100c6 = New Global.System.Data.DataColumn("U100c6", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU100c6)
            Me.dcU100c7 = New Global.System.Data.DataColumn("U100c7", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU100c7)
            Me.dcU100c8 = New Global.System.Data.DataColumn("U100c8", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU100c8)
            Me.dcU101c1 = New Global.System.Data.DataColumn("U101c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c1)
            Me.dcU101c1A = New Global.System.Data.DataColumn("U101c1A", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c1A)
            Me.dcU101c1B = New Global.System.Data.DataColumn("U101c1B", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c1B)
            Me.dcU101c2 = New Global.System.Data.DataColumn("U101c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c2)
            Me.dcU101c2A = New Global.System.Data.DataColumn("U101c2A", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c2A)
            Me.dcU101c3 = New Global.System.Data.DataColumn("U101c3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c3)
            Me.dcU101c4 = New Global.System.Data.DataColumn("U101c4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c4)
            Me.dcU101c5 = New Global.System.Data.DataColumn("U101c5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c5)
            Me.dcU101c6 = New Global.System.Data.DataColumn("U101c6", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c6)
            Me.dcU101c7 = New Global.System.Data.DataColumn("U101c7", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c7)
            Me.dcU101c8 = New Global.System.Data.DataColumn("U101c8", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c8)
            Me.dcU101c8A = New Global.System.Data.DataColumn("U101c8A", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c8A)
            Me.dcU101c8B = New Global.System.Data.DataColumn("U101c8B", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c8B)
            Me.dcU101c9 = New Global.System.Data.DataColumn("U101c9", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c9)
            Me.dcU101c9A = New Global.System.Data.DataColumn("U101c9A", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c9A)
            Me.dcU101c10 = New Global.System.Data.DataColumn("U101c10", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c10)
            Me.dcU101c11 = New Global.System.Data.DataColumn("U101c11", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c11)
            Me.dcU101c12 = New Global.System.Data.DataColumn("U101c12", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c12)
            Me.dcU101c13 = New Global.System.Data.DataColumn("U101c13", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c13)
            Me.dcU101c14 = New Global.System.Data.DataColumn("U101c14", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c14)
            Me.dcU101c15 = New Global.System.Data.DataColumn("U101c15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcU101c15.MaxLength = 1
            MyBase.Columns.Add(Me.dcU101c15)
            Me.dcU101c16 = New Global.System.Data.DataColumn("U101c16", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c16)
            Me.dcU101c16A = New Global.System.Data.DataColumn("U101c16A", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c16A)
            Me.dcU101c16B = New Global.System.Data.DataColumn("U101c16B", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c16B)
            Me.dcU101c17 = New Global.System.Data.DataColumn("U101c17", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c17)
            Me.dcU101c17A = New Global.System.Data.DataColumn("U101c17A", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c17A)
            Me.dcU101c18 = New Global.System.Data.DataColumn("U101c18", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c18)
            Me.dcU101c19 = New Global.System.Data.DataColumn("U101c19", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c19)
            Me.dcU101c20 = New Global.System.Data.DataColumn("U101c20", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c20)
            Me.dcU101c21 = New Global.System.Data.DataColumn("U101c21", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c21)
            Me.dcU101c22 = New Global.System.Data.DataColumn("U101c22", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU101c22)
            Me.dcU101c23 = New Global.System.Data.DataColumn("U101c23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcU101c23.MaxLength = 1
            MyBase.Columns.Add(Me.dcU101c23)
            Me.dcU102c1 = New Global.System.Data.DataColumn("U102c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU102c1)
            Me.dcU102c1A = New Global.System.Data.DataColumn("U102c1A", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU102c1A)
            Me.dcU102c1B = New Global.System.Data.DataColumn("U102c1B", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU102c1B)
            Me.dcU102c2 = New Global.System.Data.DataColumn("U102c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU102c2)
            Me.dcU102c2A = New Global.System.Data.DataColumn("U102c2A", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU102c2A)
            Me.dcU102c3 = New Global.System.Data.DataColumn("U102c3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU102c3)
            Me.dcU102c4 = New Global.System.Data.DataColumn("U102c4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU102c4)
            Me.dcU102c5 = New Global.System.Data.DataColumn("U102c5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU102c5)
            Me.dcU102c6 = New Global.System.Data.DataColumn("U102c6", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU102c6)
            Me.dcU102c7 = New Global.System.Data.DataColumn("U102c7", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU102c7)
            Me.dcU130c4 = New Global.System.Data.DataColumn("U130c4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU130c4)
            Me.dcU130c4A = New Global.System.Data.DataColumn("U130c4A", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU130c4A)
            Me.dcU130c4B = New Global.System.Data.DataColumn("U130c4B", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU130c4B)
            Me.dcU130c4C = New Global.System.Data.DataColumn("U130c4C", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU130c4C)
            Me.dcU130c5 = New Global.System.Data.DataColumn("U130c5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU130c5)
            Me.dcU130c6 = New Global.System.Data.DataColumn("U130c6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcU130c6.MaxLength = 1
            MyBase.Columns.Add(Me.dcU130c6)
            Me.dcU140c5 = New Global.System.Data.DataColumn("U140c5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU140c5)
            Me.dcU160 = New Global.System.Data.DataColumn("U160", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU160)
            Me.dcU512ResRU = New Global.System.Data.DataColumn("U512ResRU", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU512ResRU)
            Me.dcU512Man = New Global.System.Data.DataColumn("U512Man", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU512Man)
            Me.dcU512c1 = New Global.System.Data.DataColumn("U512c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU512c1)
            Me.dcU512c2 = New Global.System.Data.DataColumn("U512c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU512c2)
            Me.dcU512c3 = New Global.System.Data.DataColumn("U512c3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU512c3)
            Me.dcU512c4 = New Global.System.Data.DataColumn("U512c4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU512c4)
            Me.dcU512c5 = New Global.System.Data.DataColumn("U512c5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU512c5)
            Me.dcU513_DiCuiF24 = New Global.System.Data.DataColumn("U513_DiCuiF24", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU513_DiCuiF24)
            Me.dcU513 = New Global.System.Data.DataColumn("U513", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU513)
            Me.dcU514 = New Global.System.Data.DataColumn("U514", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU514)
            Me.dcU515 = New Global.System.Data.DataColumn("U515", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU515)
            Me.dcU516_Flag = New Global.System.Data.DataColumn("U516_Flag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU516_Flag)
            Me.dcU516 = New Global.System.Data.DataColumn("U516", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU516)
            Me.dcU517 = New Global.System.Data.DataColumn("U517", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU517)
            Me.dcU518 = New Global.System.Data.DataColumn("U518", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU518)
            Me.dcU520 = New Global.System.Data.DataColumn("U520", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU520)
            Me.dcU521 = New Global.System.Data.DataColumn("U521", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU521)
            Me.dcU522LimComp = New Global.System.Data.DataColumn("U522LimComp", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU522LimComp)
            Me.dcU522c1 = New Global.System.Data.DataColumn("U522c1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU522c1)
            Me.dcU522c2 = New Global.System.Data.DataColumn("U522c2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU522c2)
            Me.dcU522c3 = New Global.System.Data.DataColumn("U522c3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU522c3)
            Me.dcSezIIIC_3_TotResiduo = New Global.System.Data.DataColumn("SezIIIC_3_TotResiduo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSezIIIC_3_TotResiduo)
            Me.dcSezIIIC_4_TotAmmEcc = New Global.System.Data.DataColumn("SezIIIC_4_TotAmmEcc", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSezIIIC_4_TotAmmEcc)
            Me.dcSezIIIC_4_TotResiduo = New Global.System.Data.DataColumn("SezIIIC_4_TotResiduo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSezIIIC_4_TotResiduo)
            Me.dcSezIIIC_5_TotAmmEcc = New Global.System.Data.DataColumn("SezIIIC_5_TotAmmEcc", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSezIIIC_5_TotAmmEcc)
            Me.dcNumSezI = New Global.System.Data.DataColumn("NumSezI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumSezI)
            Me.dcNumSezIIIA = New Global.System.Data.DataColumn("NumSezIIIA", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumSezIIIA)
            Me.dcNumSezIIIB = New Global.System.Data.DataColumn("NumSezIIIB", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumSezIIIB)
            Me.dcNumSezIIIC_3 = New Global.System.Data.DataColumn("NumSezIIIC_3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumSezIIIC_3)
            Me.dcNumSezIIIC_4 = New Global.System.Data.DataColumn("NumSezIIIC_4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumSezIIIC_4)
            Me.dcNumSezIIIC_5 = New Global.System.Data.DataColumn("NumSezIIIC_5", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumSezIIIC_5)
            Me.dcU7LMAcc_Rip = New Global.System.Data.DataColumn("U7LMAcc_Rip", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU7LMAcc_Rip)
            Me.dcU7LMSal_Rip = New Global.System.Data.DataColumn("U7LMSal_Rip", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU7LMSal_Rip)
            Me.dcU7IresAcc_Rip = New Global.System.Data.DataColumn("U7IresAcc_Rip", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU7IresAcc_Rip)
            Me.dcU7IresSal_Rip = New Global.System.Data.DataColumn("U7IresSal_Rip", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcU7IresSal_Rip)
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc740_093", New Global.System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
            
        End Sub
        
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
        
        Public ReadOnly Property ProvenienzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        
        Public ReadOnly Property ForzaQuadroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property
        
        Public ReadOnly Property Calc_UColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_U
            End Get
        End Property
        
        Public ReadOnly Property UtiCredResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiCredRes
            End Get
        End Property
        
        Public ReadOnly Property CreResSezIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreResSezI
            End Get
        End Property
        
        Public ReadOnly Property CreRicSezIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreRicSezI
            End Get
        End Property
        
        Public ReadOnly Property CreSpettPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreSpettPer
            End Get
        End Property
        
        Public ReadOnly Property RitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRiten
            End Get
        End Property
        
        Public ReadOnly Property RitIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRitIVA
            End Get
        End Property
        
        Public ReadOnly Property IVASaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVASaldo
            End Get
        End Property
        
        Public ReadOnly Property IRESAcconti17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIRESAcconti17
            End Get
        End Property
        
        Public ReadOnly Property IRESAccontiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIRESAcconti
            End Get
        End Property
        
        Public ReadOnly Property IRESSaldo17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIRESSaldo17
            End Get
        End Property
        
        Public ReadOnly Property IRESSaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIRESSaldo
            End Get
        End Property
        
        Public ReadOnly Property ImpSost17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSost17
            End Get
        End Property
        
        Public ReadOnly Property ImpSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSost
            End Get
        End Property
        
        Public ReadOnly Property CreRivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreRiv
            End Get
        End Property
        
        Public ReadOnly Property CreImpResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreImpRes
            End Get
        End Property
        
        Public ReadOnly Property CreImpF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreImpF24
            End Get
        End Property
        
        Public ReadOnly Property SezI_TotDiCuiIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSezI_TotDiCuiIres
            End Get
        End Property
        
        Public ReadOnly Property RU64850Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRU64850
            End Get
        End Property
        
        Public ReadOnly Property CreImpResCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreImpResComp
            End Get
        End Property
        
        Public ReadOnly Property CreUtiCompE3N5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreUtiCompE3N5
            End Get
        End Property
        
        Public ReadOnly Property CreImpResCompE3N5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreImpResCompE3N5
            End Get
        End Property
        
        Public ReadOnly Property TotCreUtiF24Cod23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreUtiF24Cod23
            End Get
        End Property
        
        Public ReadOnly Property TotCreUtiF24ACCod23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreUtiF24ACCod23
            End Get
        End Property
        
        Public ReadOnly Property U100c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU100c1
            End Get
        End Property
        
        Public ReadOnly Property U100c1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU100c1A
            End Get
        End Property
        
        Public ReadOnly Property U100c1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU100c1B
            End Get
        End Property
        
        Public ReadOnly Property U100c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU100c2
            End Get
        End Property
        
        Public ReadOnly Property U100c2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU100c2A
            End Get
        End Property
        
        Public ReadOnly Property U100c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU100c3
            End Get
        End Property
        
        Public ReadOnly Property U100c3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU100c3A
            End Get
        End Property
        
        Public ReadOnly Property U100c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU100c4
            End Get
        End Property
        
        Public ReadOnly Property U100c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU100c5
            End Get
        End Property
        
        Public ReadOnly Property U100c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU100c6
            End Get
        End Property
        
        Public ReadOnly Property U100c7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU100c7
            End Get
        End Property
        
        Public ReadOnly Property U100c8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU100c8
            End Get
        End Property
        
        Public ReadOnly Property U101c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c1
            End Get
        End Property
        
        Public ReadOnly Property U101c1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c1A
            End Get
        End Property
        
        Public ReadOnly Property U101c1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c1B
            End Get
        End Property
        
        Public ReadOnly Property U101c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c2
            End Get
        End Property
        
        Public ReadOnly Property U101c2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c2A
            End Get
        End Property
        
        Public ReadOnly Property U101c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c3
            End Get
        End Property
        
        Public ReadOnly Property U101c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c4
            End Get
        End Property
        
        Public ReadOnly Property U101c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c5
            End Get
        End Property
        
        Public ReadOnly Property U101c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c6
            End Get
        End Property
        
        Public ReadOnly Property U101c7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c7
            End Get
        End Property
        
        Public ReadOnly Property U101c8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c8
            End Get
        End Property
        
        Public ReadOnly Property U101c8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c8A
            End Get
        End Property
        
        Public ReadOnly Property U101c8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c8B
            End Get
        End Property
        
        Public ReadOnly Property U101c9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c9
            End Get
        End Property
        
        Public ReadOnly Property U101c9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c9A
            End Get
        End Property
        
        Public ReadOnly Property U101c10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c10
            End Get
        End Property
        
        Public ReadOnly Property U101c11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c11
            End Get
        End Property
        
        Public ReadOnly Property U101c12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c12
            End Get
        End Property
        
        Public ReadOnly Property U101c13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c13
            End Get
        End Property
        
        Public ReadOnly Property U101c14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c14
            End Get
        End Property
        
        Public ReadOnly Property U101c15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcU101c15
            End Get
        End Property
        
    End Class
    
End Class
