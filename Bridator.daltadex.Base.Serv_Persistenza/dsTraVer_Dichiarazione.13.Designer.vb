Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

#Region " column (RowClass) "

    Partial Public Class _F24_052Row
        Inherits DataRowBase

#Region "Variables"
        Private dtF24_052 As _F24_052DataTable
#End Region

#Region "Relation property parent table"
        Public Property _F24_001RowParent() As _F24_001Row
            Get
                Return DirectCast(GetParentRow(Me.Table.ParentRelations("F24_001F24_052")), _F24_001Row)
            End Get
            Set(ByVal Value As _F24_001Row)
                SetParentRow(Value, Me.Table.ParentRelations("F24_001F24_052"))
            End Set
        End Property


#End Region

#Region "RowClassProperties RataRelativaAColumn"


        Public Property RataRelativaA As Int16
            Get
                Dim cc As DataColumn = dtF24_052.RataRelativaAColumn
                Dim value As Object = Me(cc)
                RataRelativaA = GetFieldShort(value, dtF24_052.RataRelativaAColumn.ColumnName)
                If Not Object.Equals(Me(cc), value) Then Me(cc) = value
            End Get
            Set(ByVal Value As Int16)
                Dim cc As DataColumn = dtF24_052.RataRelativaAColumn
                Dim obj As Object = Me(cc)
                SetField(obj, Value, dtF24_052.RataRelativaAColumn.ColumnName)
                Me(cc) = obj
            End Set
        End Property


#End Region

#Region "RowClassProperties VersatoColumn"


        Public Property Versato As String
            Get
                Dim cc As DataColumn = dtF24_052.VersatoColumn
                Dim value As Object = Me(cc)
                Versato = GetFieldString(value, dtF24_052.VersatoColumn.ColumnName)
                If Not Object.Equals(Me(cc), value) Then Me(cc) = value
            End Get
            Set(ByVal Value As String)
                Dim cc As DataColumn = dtF24_052.VersatoColumn
                Dim obj As Object = Me(cc)
                SetField(obj, Value, dtF24_052.VersatoColumn.ColumnName)
                Me(cc) = obj
            End Set
        End Property


#End Region

#Region "RowClassProperties TipoConsZEROColumn"


        Public Property TipoConsZERO As Int16
            Get
                Dim cc As DataColumn = dtF24_052.TipoConsZEROColumn
                Dim value As Object = Me(cc)
                TipoConsZERO = GetFieldShort(value, dtF24_052.TipoConsZEROColumn.ColumnName)
                If Not Object.Equals(Me(cc), value) Then Me(cc) = value
            End Get
            Set(ByVal Value As Int16)
                Dim cc As DataColumn = dtF24_052.TipoConsZEROColumn
                Dim obj As Object = Me(cc)
                SetField(obj, Value, dtF24_052.TipoConsZEROColumn.ColumnName)
                Me(cc) = obj
            End Set
        End Property


#End Region

#Region "RowClassProperties CodiceFornitoreZEROColumn"


        Public Property CodiceFornitoreZERO As String
            Get
                Dim cc As DataColumn = dtF24_052.CodiceFornitoreZEROColumn
                Dim value As Object = Me(cc)
                CodiceFornitoreZERO = GetFieldString(value, dtF24_052.CodiceFornitoreZEROColumn.ColumnName)
                If Not Object.Equals(Me(cc), value) Then Me(cc) = value
            End Get
            Set(ByVal Value As String)
                Dim cc As DataColumn = dtF24_052.CodiceFornitoreZEROColumn
                Dim obj As Object = Me(cc)
                SetField(obj, Value, dtF24_052.CodiceFornitoreZEROColumn.ColumnName)
                Me(cc) = obj
            End Set
        End Property


#End Region

#Region "RowClassProperties SospesoColumn"


        Public Property Sospeso As String
            Get
                Dim cc As DataColumn = dtF24_052.SospesoColumn
                Dim value As Object = Me(cc)
                Sospeso = GetFieldString(value, dtF24_052.SospesoColumn.ColumnName)
                If Not Object.Equals(Me(cc), value) Then Me(cc) = value
            End Get
            Set(ByVal Value As String)
                Dim cc As DataColumn = dtF24_052.SospesoColumn
                Dim obj As Object = Me(cc)
                SetField(obj, Value, dtF24_052.SospesoColumn.ColumnName)
                Me(cc) = obj
            End Set
        End Property


#End Region

#Region "RowClassProperties SospesoFinoAColumn"


        Public Property SospesoFinoA As String
            Get
                Dim cc As DataColumn = dtF24_052.SospesoFinoAColumn
                Dim value As Object = Me(cc)
                SospesoFinoA = GetFieldString(value, dtF24_052.SospesoFinoAColumn.ColumnName)
                If Not Object.Equals(Me(cc), value) Then Me(cc) = value
            End Get
            Set(ByVal Value As String)
                Dim cc As DataColumn = dtF24_052.SospesoFinoAColumn
                Dim obj As Object = Me(cc)
                SetField(obj, Value, dtF24_052.SospesoFinoAColumn.ColumnName)
                Me(cc) = obj
            End Set
        End Property


#End Region

#Region "RowClassProperties DataVerCovidColumn"


        Public Property DataVerCovid As String
            Get
                Dim cc As DataColumn = dtF24_052.DataVerCovidColumn
                Dim value As Object = Me(cc)
                DataVerCovid = GetFieldString(value, dtF24_052.DataVerCovidColumn.ColumnName)
                If Not Object.Equals(Me(cc), value) Then Me(cc) = value
            End Get
            Set(ByVal Value As String)
                Dim cc As DataColumn = dtF24_052.DataVerCovidColumn
                Dim obj As Object = Me(cc)
                SetField(obj, Value, dtF24_052.DataVerCovidColumn.ColumnName)
                Me(cc) = obj
            End Set
        End Property


#End Region

#Region "RowClassProperties CodiceIBANColumn"


        Public Property CodiceIBAN As String
            Get
                Dim cc As DataColumn = dtF24_052.CodiceIBANColumn
                Dim value As Object = Me(cc)
                CodiceIBAN = GetFieldString(value, dtF24_052.CodiceIBANColumn.ColumnName)
                If Not Object.Equals(Me(cc), value) Then Me(cc) = value
            End Get
            Set(ByVal Value As String)
                Dim cc As DataColumn = dtF24_052.CodiceIBANColumn
                Dim obj As Object = Me(cc)
                SetField(obj, Value, dtF24_052.CodiceIBANColumn.ColumnName)
                Me(cc) = obj
            End Set
        End Property


#End Region

#Region "RowClassProperties Sys_NumArcColumn"


        Public Property Sys_NumArc As String
            Get
                Dim cc As DataColumn = dtF24_052.Sys_NumArcColumn
                Dim value As Object = Me(cc)
                Sys_NumArc = GetFieldString(value, dtF24_052.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(cc), value) Then Me(cc) = value
            End Get
            Set(ByVal Value As String)
                Dim cc As DataColumn = dtF24_052.Sys_NumArcColumn
                Dim obj As Object = Me(cc)
                SetField(obj, Value, dtF24_052.Sys_NumArcColumn.ColumnName)
                Me(cc) = obj
            End Set
        End Property


#End Region

#Region "RowClassProperties Sys_StoricoColumn"


        Public Property Sys_Storico As String
            Get
                Dim cc As DataColumn = dtF24_052.Sys_StoricoColumn
                Dim value As Object = Me(cc)
                Sys_Storico = GetFieldString(value, dtF24_052.Sys_StoricoColumn.ColumnName)
                If Not Object.Equals(Me(cc), value) Then Me(cc) = value
            End Get
            Set(ByVal Value As String)
                Dim cc As DataColumn = dtF24_052.Sys_StoricoColumn
                Dim obj As Object = Me(cc)
                SetField(obj, Value, dtF24_052.Sys_StoricoColumn.ColumnName)
                Me(cc) = obj
            End Set
        End Property


#End Region

#Region "RowClassProperties Sys_IdentityColumn"


        Public Property Sys_Identity As Integer
            Get
                Dim cc As DataColumn = dtF24_052.Sys_IdentityColumn
                Dim value As Object = Me(cc)
                Sys_Identity = GetFieldInt(value, dtF24_052.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(cc), value) Then Me(cc) = value
            End Get
            Set(ByVal Value As Integer)
                Dim cc As DataColumn = dtF24_052.Sys_IdentityColumn
                Dim obj As Object = Me(cc)
                SetField(obj, Value, dtF24_052.Sys_IdentityColumn.ColumnName)
                Me(cc) = obj
            End Set
        End Property


#End Region

#Region "RowClassProperties Sys_NumDicColumn"


        Public Property Sys_NumDic As Integer
            Get
                Dim cc As DataColumn = dtF24_052.Sys_NumDicColumn
                Dim value As Object = Me(cc)
                Sys_NumDic = GetFieldInt(value, dtF24_052.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(cc), value) Then Me(cc) = value
            End Get
            Set(ByVal Value As Integer)
                Dim cc As DataColumn = dtF24_052.Sys_NumDicColumn
                Dim obj As Object = Me(cc)
                SetField(obj, Value, dtF24_052.Sys_NumDicColumn.ColumnName)
                Me(cc) = obj
            End Set
        End Property


#End Region

    End Class

#End Region

#Region " tables "
    '''' <exclude/>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _F24_088DataTable
        Inherits DataTableBase

        Implements System.Collections.IEnumerable

#Region "Variables"
        Private dcFLAG, dcDatVar, dcOldOraVar, dcFlagEdit, dcChiavePadre, dcChiaveCustom, dcVar_Data, dcOldVar_Ora, dcFiller001, dcPronSta, dcForzatura, dcAggOmnibus, dcFiller01, dcFiller02, dcFiller03, dcFiller04, dcFiller05, dcFiller06, dcFiller07, dcFiller08, dcFiller09, dcTipoStampa, dcDisplaySt, dcModVer, dcCodAbi, dcCodCab, dcCodAzINPS, dcCodSede, dcSedeIna, dcPos1Ina, dcPos2Ina, dcFiller, dcMatrInps, dcFiliale, dcFillerSim, dcRicalc, dcNoMessag, dcPerCorr, dcFiller138, dcPerUltimo, dcFlagVarPer, dcFiller068, dcFiller069, dcFiller070, dcNumGG, dcMagg, dcFiller071, dcFiller072, dcFiller073, dcNumGGIva, dcMaggIva, dcFlagVarIva, dcFiller074, dcFiller075, dcFiller076, dcFiller084, dcFiller085, dcFiller086, dcFiller087, dcFiller088, dcFiller089, dcFiller090, dcFiller091, dcFiller092, dcFiller093, dcFlagVarUni, dcFiller094, dcFiller097, dcFiller098, dcFiller099, dcFiller100, dcFiller106, dcFiller095, dcFiller096, dcFiller101, dcFiller024, dcFiller025, dcFiller026, dcFiller027, dcFiller028, dcFiller029, dcFiller030, dcFiller031, dcFiller032, dcFiller033, dcFiller034, dcFiller035, dcFiller036, dcFiller037, dcFiller038, dcFiller039, dcFiller040, dcFiller041, dcFiller042, dcFiller043, dcFiller044, dcFiller045, dcFiller046, dcFiller047, dcFiller048, dcFiller049, dcDataRifF24, dcTipoF24, dcFlagVarRav, dcBloccaRateUni, dcBloccaRateUni2001, dcBloccaRateIvaNoUni, dcPerVersDaRic, dcFiller050, dcFiller051, dcFiller052, dcFiller053, dcFiller054, dcFiller055, dcFiller056, dcFiller057, dcFiller058, dcFiller059, dcFiller060, dcFiller061, dcFiller062, dcFiller102, dcFiller103, dcFiller104, dcFiller105, dcTipoCons, dcNumCc, dcFiller023, dcCodiceFornitore, dcCodFisIntestatario, dcDataRifCon, dcNumVerCon, dcDataRifConN, dcNumVerConN, dcVarCon, dcDatVarOmn, dcDataRifCnc, dcNumVerCnc, dcDataRifCncN, dcNumVerCncN, dcVarCnc, dcVar_SiglaOp, dcCodCIN, dcCodSedeDM10, dcFiller067, dcCodCabAdd, dcFiller080, dcFiller081, dcCodSia, dcCodSiaVeic, dcAbiRif, dcCabRif, dcTraSErrorICI9, dcTraAErrorICI9, dcVarAccIci9, dcDatAccRifIci9, dcNumAccVerIci9, dcDatAccRifIciN9, dcNumAccVerIciN9, dcVarSalIci9, dcDatSalRifIci9, dcNumSalVerIci9, dcDatSalRifIciN9, dcNumSalVerIciN9, dcOraVarOmn, dcTipoCalcolo, dcDataRiaCr, dcVarRiac, dcDataRicPer, dcVarRic, dcOraVar, dcVar_Ora, dcFiller065, dcFiller066, dcPerIniUtil, dcNVerRiaCr, dcNVerRicPer, dcFiller006, dcFiller007, dcFiller008, dcFiller009, dcFiller010, dcFiller011, dcFiller012, dcFiller013, dcFiller014, dcFiller015, dcFiller016, dcFiller017, dcFiller018, dcFiller019, dcFiller020, dcFiller021, dcFiller082, dcFiller083, dcFiller077, dcFiller078, dcDataRifRav, dcNumVerRav, dcBanca, dcAgenzia, dcProv, dcUtilCred, dcPaeseIBAN, dcCodCont, dcFiller063, dcFiller064, dcPerVersDaRicFin, dcFiller002, dcFiller003, dcFiller110, dcFiller111, dcFiller112, dcFiller113, dcFiller114, dcFiller115, dcFiller116, dcFiller117, dcFiller118, dcFiller119, dcFiller120, dcFiller121, dcFiller122, dcFiller123, dcFiller124, dcFiller125, dcFiller126, dcFiller127, dcFiller128, dcFiller129, dcFiller130, dcFiller131, dcFiller132, dcFiller133, dcFiller134, dcFiller135, dcFiller136, dcFiller137, dcFiller107, dcFiller004, dcFiller005, dcFiller022, dcDatVarPar, dcOraVarPar, dcMatCIPAG, dcCodComp, dcProCCIAA, dcTipoConsZERO, dcTipoCons1000, dcDatFinVal, dcMailInviataVers, dcMailInviataVersNew, dcF24Sempl, dcCodiceFornitoreZERO, dcPredefinito, dcUnicoAddebito, dcCodiceIBAN, dcBarCod2, dcBarCod4, dcBarCod5, dcBarCod6, dcBarCod6_2, dcBarCod7, dcBarCod8, dcBarCod9, dcSys_NumArc, dcSys_Storico, dcSys_Identity, dcSys_NumDic, dcAER_DatScaricamento, dcAER_TotRuoli, dcProRit770 As DataColumn
#End Region

        Friend Sub New()
            MyBase.New("F24_088")

            InitClass()

            Me.NomeDatabase = "BNSTUDIO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            Me.OrdineAggiornamento = 6
            Me.ProgramNs = "daltadex"

        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)


            Me.NomeDatabase = "BNSTUDIO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            Me.OrdineAggiornamento = 6
            Me.ProgramNs = "daltadex"

        End Sub

    End Class


#End Region

End Class
