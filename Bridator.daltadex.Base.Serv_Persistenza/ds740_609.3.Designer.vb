Partial Public Class ds740_609
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _740_609DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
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
        
        Public ReadOnly Property Calc_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_P
            End Get
        End Property
        
        Public ReadOnly Property ForzaQuadroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property
        
        Public ReadOnly Property ProvenienzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        
        Public ReadOnly Property P1DiCui1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP1DiCui1
            End Get
        End Property
        
        Public ReadOnly Property P1CalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP1Cal
            End Get
        End Property
        
        Public ReadOnly Property P2DicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP2Dic
            End Get
        End Property
        
        Public ReadOnly Property P2SpeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP2Spe
            End Get
        End Property
        
        Public ReadOnly Property P3DisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP3Dis
            End Get
        End Property
        
        Public ReadOnly Property P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP3
            End Get
        End Property
        
        Public ReadOnly Property P4RataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Rata
            End Get
        End Property
        
        Public ReadOnly Property P4RimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Rim
            End Get
        End Property
        
        Public ReadOnly Property P4DicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Dic
            End Get
        End Property
        
        Public ReadOnly Property P4AliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Ali
            End Get
        End Property
        
        Public ReadOnly Property P4DiffFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4DiffFlag
            End Get
        End Property
        
        Public ReadOnly Property P4DiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Diff
            End Get
        End Property
        
        Public ReadOnly Property P4SpeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Spe
            End Get
        End Property
        
        Public ReadOnly Property P4Rata_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Rata_2
            End Get
        End Property
        
        Public ReadOnly Property P4Rim_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Rim_2
            End Get
        End Property
        
        Public ReadOnly Property P4Dic_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Dic_2
            End Get
        End Property
        
        Public ReadOnly Property P4Ali_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Ali_2
            End Get
        End Property
        
        Public ReadOnly Property P4DiffFlag_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4DiffFlag_2
            End Get
        End Property
        
        Public ReadOnly Property P4Diff_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Diff_2
            End Get
        End Property
        
        Public ReadOnly Property P4Spe_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Spe_2
            End Get
        End Property
        
        Public ReadOnly Property P4Rata_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Rata_3
            End Get
        End Property
        
        Public ReadOnly Property P4Rim_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Rim_3
            End Get
        End Property
        
        Public ReadOnly Property P4Dic_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Dic_3
            End Get
        End Property
        
        Public ReadOnly Property P4Ali_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Ali_3
            End Get
        End Property
        
        Public ReadOnly Property P4DiffFlag_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4DiffFlag_3
            End Get
        End Property
        
        Public ReadOnly Property P4Diff_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Diff_3
            End Get
        End Property
        
        Public ReadOnly Property P4Spe_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Spe_3
            End Get
        End Property
        
        Public ReadOnly Property P4Rata_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Rata_4
            End Get
        End Property
        
        Public ReadOnly Property P4Rim_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Rim_4
            End Get
        End Property
        
        Public ReadOnly Property P4Dic_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Dic_4
            End Get
        End Property
        
        Public ReadOnly Property P4Ali_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Ali_4
            End Get
        End Property
        
        Public ReadOnly Property P4DiffFlag_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4DiffFlag_4
            End Get
        End Property
        
        Public ReadOnly Property P4Diff_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Diff_4
            End Get
        End Property
        
        Public ReadOnly Property P4Spe_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4Spe_4
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_P4
            End Get
        End Property
        
        Public ReadOnly Property P5RataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP5Rata
            End Get
        End Property
        
        Public ReadOnly Property P5DicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP5Dic
            End Get
        End Property
        
        Public ReadOnly Property P5SpeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP5Spe
            End Get
        End Property
        
        Public ReadOnly Property P6RataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP6Rata
            End Get
        End Property
        
        Public ReadOnly Property P6DicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP6Dic
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RP6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_RP6
            End Get
        End Property
        
        Public ReadOnly Property P6Rata_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP6Rata_2
            End Get
        End Property
        
        Public ReadOnly Property P6Dic_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP6Dic_2
            End Get
        End Property
        
        Public ReadOnly Property P6Rata_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP6Rata_3
            End Get
        End Property
        
        Public ReadOnly Property P6Dic_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP6Dic_3
            End Get
        End Property
        
        Public ReadOnly Property P7CalcTotIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7CalcTotInt
            End Get
        End Property
        
        Public ReadOnly Property P7MutuoContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7MutuoCont
            End Get
        End Property
        
        Public ReadOnly Property P7CostoAcqImmoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7CostoAcqImmo
            End Get
        End Property
        
        Public ReadOnly Property P7InteressiPagatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7InteressiPagati
            End Get
        End Property
        
        Public ReadOnly Property P7CapitaleMutuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7CapitaleMutuo
            End Get
        End Property
        
        Public ReadOnly Property P7CapRimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7CapRimb
            End Get
        End Property
        
        Public ReadOnly Property P7CapNewMutuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7CapNewMutuo
            End Get
        End Property
        
        Public ReadOnly Property P7IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7Int
            End Get
        End Property
        
        Public ReadOnly Property P7OnAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7OnAcc
            End Get
        End Property
        
        Public ReadOnly Property P7AliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7Ali
            End Get
        End Property
        
        Public ReadOnly Property P7DicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7Dic
            End Get
        End Property
        
        Public ReadOnly Property P7SpeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7Spe
            End Get
        End Property
        
        Public ReadOnly Property P7Dic2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7Dic2
            End Get
        End Property
        
        Public ReadOnly Property P7Spe2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7Spe2
            End Get
        End Property
        
        Public ReadOnly Property P7ImpCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7ImpCalc
            End Get
        End Property
        
        Public ReadOnly Property P7Detr_r1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7Detr_r1
            End Get
        End Property
        
        Public ReadOnly Property P7NoAbPrincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7NoAbPrinc
            End Get
        End Property
        
        Public ReadOnly Property P7BCalcTotIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7BCalcTotInt
            End Get
        End Property
        
        Public ReadOnly Property P7BMutuoContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7BMutuoCont
            End Get
        End Property
        
        Public ReadOnly Property P7BCostoAcqImmoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7BCostoAcqImmo
            End Get
        End Property
        
        Public ReadOnly Property P7BInteressiPagatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7BInteressiPagati
            End Get
        End Property
        
        Public ReadOnly Property P7BCapitaleMutuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7BCapitaleMutuo
            End Get
        End Property
        
        Public ReadOnly Property P7BCapRimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7BCapRimb
            End Get
        End Property
        
        Public ReadOnly Property P7BCapNewMutuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7BCapNewMutuo
            End Get
        End Property
        
        Public ReadOnly Property P7BIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7BInt
            End Get
        End Property
        
        Public ReadOnly Property P7BOnAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7BOnAcc
            End Get
        End Property
        
        Public ReadOnly Property P7BAliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7BAli
            End Get
        End Property
        
        Public ReadOnly Property P7BImpCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7BImpCalc
            End Get
        End Property
        
        Public ReadOnly Property P7Detr_r2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7Detr_r2
            End Get
        End Property
        
        Public ReadOnly Property P7BNoAbPrincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7BNoAbPrinc
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_P7
            End Get
        End Property
        
        Public ReadOnly Property NumIns_OneriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_Oneri
            End Get
        End Property
        
        Public ReadOnly Property TotAltriOneri19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAltriOneri19
            End Get
        End Property
        
        Public ReadOnly Property TotAltriOneri19RAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAltriOneri19RAP
            End Get
        End Property
        
        Public ReadOnly Property TotAltriOneri26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAltriOneri26
            End Get
        End Property
        
        Public ReadOnly Property TotAltriOneri26RAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAltriOneri26RAP
            End Get
        End Property
        
        Public ReadOnly Property TotAltriOneri30_71Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAltriOneri30_71
            End Get
        End Property
        
        Public ReadOnly Property TotAltriOneri30_76Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAltriOneri30_76
            End Get
        End Property
        
        Public ReadOnly Property TotAltriOneri30_90Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAltriOneri30_90
            End Get
        End Property
        
        Public ReadOnly Property P14DataLeasingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14DataLeasing
            End Get
        End Property
        
        Public ReadOnly Property P14AnniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14Anni
            End Get
        End Property
        
        Public ReadOnly Property P14ImportoManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14ImportoMan
            End Get
        End Property
        
        Public ReadOnly Property P14ImportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14Importo
            End Get
        End Property
        
        Public ReadOnly Property P14PrezzoManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14PrezzoMan
            End Get
        End Property
        
        Public ReadOnly Property P14PrezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14Prezzo
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_P14
            End Get
        End Property
        
        Public ReadOnly Property P14ImportoSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14ImportoSucc
            End Get
        End Property
        
        Public ReadOnly Property P14PrezzoSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14PrezzoSucc
            End Get
        End Property
        
        Public ReadOnly Property P15CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP15Calc
            End Get
        End Property
        
        Public ReadOnly Property P15TotSpeSanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP15TotSpeSan
            End Get
        End Property
        
        Public ReadOnly Property P15c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP15c2
            End Get
        End Property
        
        Public ReadOnly Property P15c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP15c3
            End Get
        End Property
        
        Public ReadOnly Property P15c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP15c4
            End Get
        End Property
        
        Public ReadOnly Property P15c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP15c5
            End Get
        End Property
        
        Public ReadOnly Property P15c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP15c6
            End Get
        End Property
        
        Public ReadOnly Property P15c7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP15c7
            End Get
        End Property
        
        Public ReadOnly Property P15c8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP15c8
            End Get
        End Property
        
        Public ReadOnly Property P1_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP1_19
            End Get
        End Property
        
        Public ReadOnly Property P21TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP21Tot
            End Get
        End Property
        
        Public ReadOnly Property P21AltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP21Alt
            End Get
        End Property
        
        Public ReadOnly Property P21ROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP21RO
            End Get
        End Property
        
        Public ReadOnly Property P21TotContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP21TotCont
            End Get
        End Property
        
        Public ReadOnly Property P22CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP22CodFis
            End Get
        End Property
        
        Public ReadOnly Property P22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP22
            End Get
        End Property
        
        Public ReadOnly Property P22_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP22_3
            End Get
        End Property
        
        Public ReadOnly Property P22BCodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP22BCodFis
            End Get
        End Property
        
        Public ReadOnly Property P22BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP22B
            End Get
        End Property
        
        Public ReadOnly Property P22B_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP22B_3
            End Get
        End Property
        
        Public ReadOnly Property P22CCodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP22CCodFis
            End Get
        End Property
        
        Public ReadOnly Property P22CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP22C
            End Get
        End Property
        
        Public ReadOnly Property P22C_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP22C_3
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_P22
            End Get
        End Property
        
        Public ReadOnly Property P23CalcLavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP23CalcLav
            End Get
        End Property
        
        Public ReadOnly Property P23TotContrVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP23TotContrVers
            End Get
        End Property
        
        Public ReadOnly Property P23CalcContrLavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP23CalcContrLav
            End Get
        End Property
        
        Public ReadOnly Property P23ContrLavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP23ContrLav
            End Get
        End Property
        
        Public ReadOnly Property P23RipYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP23RipY
            End Get
        End Property
        
        Public ReadOnly Property P23DicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP23Dic
            End Get
        End Property
        
        Public ReadOnly Property P23SpeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP23Spe
            End Get
        End Property
        
        Public ReadOnly Property P24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP24
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_P24
            End Get
        End Property
        
        Public ReadOnly Property P25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP25
            End Get
        End Property
        
        Public ReadOnly Property P26Cod_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Cod_1
            End Get
        End Property
        
        Public ReadOnly Property P26c1_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26c1_1
            End Get
        End Property
        
        Public ReadOnly Property P26Dic_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Dic_1
            End Get
        End Property
        
        Public ReadOnly Property P26Spe_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Spe_1
            End Get
        End Property
        
        Public ReadOnly Property P26Cod_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Cod_2
            End Get
        End Property
        
        Public ReadOnly Property P26c1_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26c1_2
            End Get
        End Property
        
        Public ReadOnly Property P26Dic_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Dic_2
            End Get
        End Property
        
        Public ReadOnly Property P26Spe_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Spe_2
            End Get
        End Property
        
        Public ReadOnly Property P26Cod_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Cod_3
            End Get
        End Property
        
        Public ReadOnly Property P26c1_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26c1_3
            End Get
        End Property
        
        Public ReadOnly Property P26Dic_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Dic_3
            End Get
        End Property
        
        Public ReadOnly Property P26Spe_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Spe_3
            End Get
        End Property
        
        Public ReadOnly Property P26Cod_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Cod_4
            End Get
        End Property
        
        Public ReadOnly Property P26c1_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26c1_4
            End Get
        End Property
        
        Public ReadOnly Property P26Dic_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Dic_4
            End Get
        End Property
        
        Public ReadOnly Property P26Spe_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Spe_4
            End Get
        End Property
        
        Public ReadOnly Property P26Cod_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Cod_5
            End Get
        End Property
        
        Public ReadOnly Property P26c1_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26c1_5
            End Get
        End Property
        
        Public ReadOnly Property P26Dic_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Dic_5
            End Get
        End Property
        
        Public ReadOnly Property P26Spe_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Spe_5
            End Get
        End Property
        
        Public ReadOnly Property P26Cod_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Cod_6
            End Get
        End Property
        
        Public ReadOnly Property P26c1_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26c1_6
            End Get
        End Property
        
        Public ReadOnly Property P26Dic_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Dic_6
            End Get
        End Property
        
        Public ReadOnly Property P26Spe_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Spe_6
            End Get
        End Property
        
        Public ReadOnly Property P26Cod_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Cod_7
            End Get
        End Property
        
        Public ReadOnly Property P26c1_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26c1_7
            End Get
        End Property
        
        Public ReadOnly Property P26Dic_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Dic_7
            End Get
        End Property
        
        Public ReadOnly Property P26Spe_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP26Spe_7
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_P26
            End Get
        End Property
        
        Public ReadOnly Property P27SogCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP27SogCar
            End Get
        End Property
        
        Public ReadOnly Property P27c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP27c1
            End Get
        End Property
        
        Public ReadOnly Property P27c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP27c2
            End Get
        End Property
        
        Public ReadOnly Property P27c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP27c3
            End Get
        End Property
        
        Public ReadOnly Property P28c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP28c1
            End Get
        End Property
        
        Public ReadOnly Property P28c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP28c2
            End Get
        End Property
        
        Public ReadOnly Property P28c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP28c3
            End Get
        End Property
        
        Public ReadOnly Property P29c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP29c1
            End Get
        End Property
        
        Public ReadOnly Property P29c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP29c2
            End Get
        End Property
        
        Public ReadOnly Property P29c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP29c3
            End Get
        End Property
        
        Public ReadOnly Property P30c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP30c1
            End Get
        End Property
        
        Public ReadOnly Property P30c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP30c2
            End Get
        End Property
        
        Public ReadOnly Property P30c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP30c3
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P32Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_P32
            End Get
        End Property
        
        Public ReadOnly Property P32DatStipSonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP32DatStipSon
            End Get
        End Property
        
        Public ReadOnly Property P32SpesaManSonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP32SpesaManSon
            End Get
        End Property
        
        Public ReadOnly Property P32SpesaSonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP32SpesaSon
            End Get
        End Property
        
        Public ReadOnly Property P32IntSonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP32IntSon
            End Get
        End Property
        
        Public ReadOnly Property P32SpesaManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP32SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property P32SpesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP32Spesa
            End Get
        End Property
        
        Public ReadOnly Property P32IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP32Int
            End Get
        End Property
        
        Public ReadOnly Property P32TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP32Tot
            End Get
        End Property
        
        Public ReadOnly Property P33RestituiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP33Restituite
            End Get
        End Property
        
        Public ReadOnly Property P33ResiduoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP33Residuo
            End Get
        End Property
        
        Public ReadOnly Property P33TotaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP33Totale
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_P34
            End Get
        End Property
        
        Public ReadOnly Property P34ParIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP34ParIva
            End Get
        End Property
        
        Public ReadOnly Property P34ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP34Imp
            End Get
        End Property
        
        Public ReadOnly Property P34DeduzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP34Deduzione
            End Get
        End Property
        
        Public ReadOnly Property P34RL34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP34RL34
            End Get
        End Property
        
        Public ReadOnly Property P34TotaleImportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP34TotaleImporto
            End Get
        End Property
        
        Public ReadOnly Property P34Res2021Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP34Res2021
            End Get
        End Property
        
        Public ReadOnly Property P34Res2020Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP34Res2020
            End Get
        End Property
        
        Public ReadOnly Property P34Res2019Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP34Res2019
            End Get
        End Property
        
        Public ReadOnly Property P34ProvenienzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP34Provenienza
            End Get
        End Property
        
        Public ReadOnly Property P34ProStatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP34ProStato
            End Get
        End Property
        
        Public ReadOnly Property P36c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP36c1
            End Get
        End Property
        
        Public ReadOnly Property P36c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP36c2
            End Get
        End Property
        
        Public ReadOnly Property P36c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP36c3
            End Get
        End Property
        
        Public ReadOnly Property P36ResiduoNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP36ResiduoNew
            End Get
        End Property
        
        Public ReadOnly Property P36ResiduoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP36Residuo
            End Get
        End Property
        
        Public ReadOnly Property P36ResiduoPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP36ResiduoPrec
            End Get
        End Property
        
        Public ReadOnly Property P36ResiduoPrecPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP36ResiduoPrecPrec
            End Get
        End Property
        
        Public ReadOnly Property P36_IrpefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP36_Irpef
            End Get
        End Property
        
        Public ReadOnly Property P39TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP39Tot
            End Get
        End Property
        
        Public ReadOnly Property NumIns_IIIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_IIIA
            End Get
        End Property
        
        Public ReadOnly Property NumIns_IIIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_IIIB
            End Get
        End Property
        
        Public ReadOnly Property NumIns_IIICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_IIIC
            End Get
        End Property
        
        Public ReadOnly Property P48Tot60Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP48Tot60
            End Get
        End Property
        
        Public ReadOnly Property P48Tot50Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP48Tot50
            End Get
        End Property
        
        Public ReadOnly Property P48Tot65Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP48Tot65
            End Get
        End Property
        
        Public ReadOnly Property P48Tot70Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP48Tot70
            End Get
        End Property
        
        Public ReadOnly Property P48Tot75Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP48Tot75
            End Get
        End Property
        
        Public ReadOnly Property P48Tot80Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP48Tot80
            End Get
        End Property
        
        Public ReadOnly Property P48Tot85Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP48Tot85
            End Get
        End Property
        
        Public ReadOnly Property P48Tot90Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP48Tot90
            End Get
        End Property
        
        Public ReadOnly Property P48Tot110Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP48Tot110
            End Get
        End Property
        
        Public ReadOnly Property P48TotBonusVerdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP48TotBonusVerde
            End Get
        End Property
        
        Public ReadOnly Property P49Tot60Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP49Tot60
            End Get
        End Property
        
        Public ReadOnly Property P49Tot50Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP49Tot50
            End Get
        End Property
        
        Public ReadOnly Property P49Tot65Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP49Tot65
            End Get
        End Property
        
        Public ReadOnly Property P49Tot70Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP49Tot70
            End Get
        End Property
        
        Public ReadOnly Property P49Tot75Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP49Tot75
            End Get
        End Property
        
        Public ReadOnly Property P49Tot80Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP49Tot80
            End Get
        End Property
        
        Public ReadOnly Property P49Tot85Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP49Tot85
            End Get
        End Property
        
        Public ReadOnly Property P49Tot90Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP49Tot90
            End Get
        End Property
        
        Public ReadOnly Property P49Tot110Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP49Tot110
            End Get
        End Property
        
        Public ReadOnly Property P49TotDetrRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP49TotDetrRN
            End Get
        End Property
        
        Public ReadOnly Property P49TotBonusVerdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP49TotBonusVerde
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_P56
            End Get
        End Property
        
        Public ReadOnly Property P56_CodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_Codice
            End Get
        End Property
        
        Public ReadOnly Property P56_AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_Anno
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoSpesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_ImportoSpesa
            End Get
        End Property
        
        Public ReadOnly Property P56_PercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_Perc
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_Importo
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_ImportoCalc
            End Get
        End Property
        
        Public ReadOnly Property P56_PerC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_PerC4
            End Get
        End Property
        
        Public ReadOnly Property P56_RataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_Rata
            End Get
        End Property
        
        Public ReadOnly Property P56_OpzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_Opzione
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_ImportoRata
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRataSpettColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_TotRataSpett
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRataSpett56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_TotRataSpett56
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P56CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_P56C
            End Get
        End Property
        
        Public ReadOnly Property P56_ParIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_ParIva
            End Get
        End Property
        
        Public ReadOnly Property P56_Codice2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_Codice2
            End Get
        End Property
        
        Public ReadOnly Property P56_Anno2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_Anno2
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoSpesa2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_ImportoSpesa2
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoCalc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_ImportoCalc2
            End Get
        End Property
        
        Public ReadOnly Property P56_Per2C4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_Per2C4
            End Get
        End Property
        
        Public ReadOnly Property P56_Rata2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_Rata2
            End Get
        End Property
        
        Public ReadOnly Property P56_Opzione2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_Opzione2
            End Get
        End Property
        
        Public ReadOnly Property P56_ImportoRata2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_ImportoRata2
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet110_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_TotRSpet110_4
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet110c_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_TotRSpet110c_4
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet110_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_TotRSpet110_5
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet110c_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_TotRSpet110c_5
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRataSpe110_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_TotRataSpe110_4
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRataSpe110_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_TotRataSpe110_5
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRataSpett2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_TotRataSpett2
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet90Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_TotRSpet90
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet90_56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_TotRSpet90_56
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet90_56cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_TotRSpet90_56c
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet70Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_TotRSpet70
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet70_56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_TotRSpet70_56
            End Get
        End Property
        
        Public ReadOnly Property P56_TotRSpet70_56cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP56_TotRSpet70_56c
            End Get
        End Property
        
        Public ReadOnly Property NumIns_P57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumIns_P57
            End Get
        End Property
        
        Public ReadOnly Property P57_NRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP57_NRata
            End Get
        End Property
        
        Public ReadOnly Property P57_SpeArredoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP57_SpeArredo
            End Get
        End Property
        
        Public ReadOnly Property P57_PercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP57_Perc
            End Get
        End Property
        
        Public ReadOnly Property P57_ImportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP57_Importo
            End Get
        End Property
        
        Public ReadOnly Property P57_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP57_Calc
            End Get
        End Property
        
    End Class
    
End Class
