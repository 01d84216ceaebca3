' Extends the typed dataset with typed accessors for rows of the F24_003 table, and with the
' column holders and constructors of the F24_005 table. Each row property reads the raw cell
' through the row indexer and passes it, with the column name, to a helper inherited from
' DataRowBase, which turns it into a String or an Integer. Writes go back through SetField in the
' same way. A row reaches its F24_001 parent through a relation that its own table looks up by
' name. The F24_005 table fixes its database settings in both constructors, and only the
' parameterless one calls InitClass.
Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _F24_003Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each property below follows one pattern: the column object comes from dtF24_003, the
        ''' cell is fetched with Me(column), and the column's name is passed along so the inherited
        ''' helper knows which field it handles. Adding a column means adding a property of this
        ''' shape that uses the matching Column member of dtF24_003.
        ''' </summary>
        Public Property NumVerImpTel() As String
            Get
                ' The getter does no conversion itself: the String returned is whatever
                ' GetFieldString makes of the raw cell value, and that value can be DBNull for a
                ' field that was never set.
                Return Me.GetFieldString(Me(Me.dtF24_003.NumVerImpTelColumn), Me.dtF24_003.NumVerImpTelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter first reads the current cell value through the indexer and then hands
                ' it to SetField together with the new value, so the base helper receives both the
                ' old and the new contents of the field.
                Me.SetField(Me(Me.dtF24_003.NumVerImpTelColumn), value, Me.dtF24_003.NumVerImpTelColumn.ColumnName)
            End Set
        End Property

        Public Property AggiornatoDaPDS() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_003.AggiornatoDaPDSColumn), Me.dtF24_003.AggiornatoDaPDSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_003.AggiornatoDaPDSColumn), value, Me.dtF24_003.AggiornatoDaPDSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' KeyZFU, Sys_NumArc and Sys_Storico repeat the String pattern exactly. Only the column
        ''' object and its name change from one property to the next.
        ''' </summary>
        Public Property KeyZFU() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_003.KeyZFUColumn), Me.dtF24_003.KeyZFUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_003.KeyZFUColumn), value, Me.dtF24_003.KeyZFUColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_003.Sys_NumArcColumn), Me.dtF24_003.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_003.Sys_NumArcColumn), value, Me.dtF24_003.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Storico() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_003.Sys_StoricoColumn), Me.dtF24_003.Sys_StoricoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_003.Sys_StoricoColumn), value, Me.dtF24_003.Sys_StoricoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity and Sys_NumDic are the only two Integer properties in this row class. They
        ''' read through GetFieldInt instead of GetFieldString, and their setters pass an Integer to
        ''' SetField.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtF24_003.Sys_IdentityColumn), Me.dtF24_003.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dtF24_003.Sys_IdentityColumn), value, Me.dtF24_003.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtF24_003.Sys_NumDicColumn), Me.dtF24_003.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dtF24_003.Sys_NumDicColumn), value, Me.dtF24_003.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#Region "Relazioni ParentRow"

        ''' <summary>
        ''' Both accessors in this region rely on a relation named F24_001F24_003 being registered
        ''' in this table's ParentRelations. The string has to match that relation's name exactly.
        ''' </summary>
        Public Property _F24_001RowParent() As _F24_001Row
            Get
                ' GetParentRow returns Nothing when no F24_001 row matches this row's key values,
                ' and the CType cast then also yields Nothing. A parent row of any class other
                ' than _F24_001Row would make the cast throw.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("F24_001F24_003")), _F24_001Row)
            End Get
            Set(ByVal value As _F24_001Row)
                ' SetParentRow links the rows by copying the parent's key values into this row's
                ' related child columns, so the link lives in the data rather than in an object
                ' reference.
                Me.SetParentRow(value, Me.Table.ParentRelations("F24_001F24_003"))
            End Set
        End Property

#End Region

    End Class

    <DebuggerStepThrough()> _
    Partial Public Class _F24_005DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' There is one private DataColumn field for each column of F24_005. None of the statements
        ''' shown in the constructors assign them, and the parameterless constructor calls InitClass
        ''' before anything else.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOldOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcKeyAuto As DataColumn
        Private dcDataRif As DataColumn
        Private dcNumVer As DataColumn
        Private dcCodTrib As DataColumn
        Private dcNumOrdine As DataColumn
        Private dcCodReg As DataColumn
        Private dcCodInps As DataColumn
        Private dcCodSede As DataColumn
        Private dcCodPrg As DataColumn
        Private dcTipoVer As DataColumn
        Private dcPerIns As DataColumn
        Private dcFiller014 As DataColumn
        Private dcFiller015 As DataColumn
        Private dcRata As DataColumn
        Private dcTotRate As DataColumn
        Private dcDebNoComp As DataColumn
        Private dcDataRifRat As DataColumn
        Private dcNumVerRat As DataColumn
        Private dcIniPer As DataColumn
        Private dcFinPer As DataColumn
        Private dcAnnota As DataColumn
        Private dcTipoTrib As DataColumn
        Private dcFiller2 As DataColumn
        Private dcCodEnte As DataColumn
        Private dcFiller As DataColumn
        Private dcSedeIna As DataColumn
        Private dcPos1Ina As DataColumn
        Private dcPos2Ina As DataColumn
        Private dcNumIna As DataColumn
        Private dcCodEnp As DataColumn
        Private dcSedeEnp As DataColumn
        Private dcCodPosEnp As DataColumn
        Private dcE_ImpDov As DataColumn
        Private dcE_ImpVer As DataColumn
        Private dcIniPerImp As DataColumn
        Private dcFinPerImp As DataColumn
        Private dcCalc_Matr As DataColumn
        Private dcNumOrdCol As DataColumn
        Private dcRataInps As DataColumn
        Private dcFlagVers As DataColumn
        Private dcFlagUni As DataColumn
        Private dcCodTribDiv As DataColumn
        Private dcTipoVerDiv As DataColumn
        Private dcImpDovDiv As DataColumn
        Private dcMaggDiv As DataColumn
        Private dcImpMagDiv As DataColumn
        Private dcTotDiv As DataColumn
        Private dcFiller001 As DataColumn
        Private dcFiller002 As DataColumn
        Private dcTotIntDiv As DataColumn
        Private dcTotDovDiv As DataColumn
        Private dcSanzDiv As DataColumn
        Private dcTotSanDiv As DataColumn
        Private dcCodTribSanDiv As DataColumn
        Private dcCodUffDiv As DataColumn
        Private dcCodAttoDiv As DataColumn
        Private dcMMIns As DataColumn
        Private dcRipAltri As DataColumn
        Private dcFiller004 As DataColumn
        Private dcFiller003 As DataColumn
        Private dcPerVerIni As DataColumn
        Private dcNumVerIni As DataColumn
        Private dcIntRat As DataColumn
        Private dcTotIntRat As DataColumn
        Private dcSanzRav As DataColumn
        Private dcTotCompDiv As DataColumn
        Private dcTotComp As DataColumn
        Private dcTotMagg As DataColumn
        Private dcIntDiv2021 As DataColumn
        Private dcGiorniDiv2021 As DataColumn
        Private dcFiller008 As DataColumn
        Private dcFiller009 As DataColumn
        Private dcCodCom As DataColumn
        Private dcRavvedimento As DataColumn
        Private dcNumImmVar As DataColumn
        Private dcBarImmVar As DataColumn
        Private dcImpDetrIci As DataColumn
        Private dcFiller010 As DataColumn
        Private dcFiller011 As DataColumn
        Private dcCodTribInt As DataColumn
        Private dcDatIntIni As DataColumn
        Private dcDatIntFin As DataColumn
        Private dcFiller005 As DataColumn
        Private dcKeyAutoOrg As DataColumn
        Private dcKeyAutoRavv As DataColumn
        Private dcEseguitoRavv As DataColumn
        Private dcPerRavv As DataColumn
        Private dcOraVar As DataColumn
        Private dcCodEnteAcc As DataColumn
        Private dcSigProv As DataColumn
        Private dcCodID As DataColumn
        Private dcCodComAdd As DataColumn
        Private dcRataDiv As DataColumn
        Private dcEseguitaGen As DataColumn
        Private dcTipoRavv As DataColumn
        Private dcFiller012 As DataColumn
        Private dcfiller013 As DataColumn
        Private dcImpComDiv As DataColumn
        Private dcMMIntDiv As DataColumn
        Private dcMMSanDiv As DataColumn
        Private dcRavSanInt As DataColumn
        Private dcImpVersato As DataColumn
        Private dcSanzF23 As DataColumn
        Private dcDebNoVers As DataColumn
        Private dcFILLER019 As DataColumn
        Private dcFILLER020 As DataColumn
        Private dcTrasProc As DataColumn
        Private dcTrasArc As DataColumn
        Private dcTrasDicOld As DataColumn
        Private dcTrasProcAnno As DataColumn
        Private dcSedeTAAEnp As DataColumn
        Private dcRegione As DataColumn
        Private dcSedeInps As DataColumn
        Private dcSedeInail As DataColumn
        Private dcRavvNoComp As DataColumn
        Private dcFiller021 As DataColumn
        Private dcFiller022 As DataColumn
        Private dcTrasCI As DataColumn
        Private dcFiller024 As DataColumn
        Private dcFiller025 As DataColumn
        Private dcNumRataAcc As DataColumn
        Private dcTotRateAcc As DataColumn
        Private dcIdOperazione As DataColumn
        Private dcTotRateDiv As DataColumn
        Private dcTrasIIAccRid As DataColumn
        Private dcFILLER016 As DataColumn
        Private dcIntDiv2014 As DataColumn
        Private dcGiorniDiv2014 As DataColumn
        Private dcFILLER017 As DataColumn
        Private dcFILLER018 As DataColumn
        Private dcDebCompPA As DataColumn
        Private dcTrasAccontoTASI As DataColumn
        Private dcTrasIMUTerDecreto As DataColumn
        Private dcIntDiv2015 As DataColumn
        Private dcGiorniDiv2015 As DataColumn
        Private dcDatRavv As DataColumn
        Private dcRavvPVC As DataColumn
        Private dcTrasAccoIMIIMIS As DataColumn
        Private dcIntDiv2016 As DataColumn
        Private dcGiorniDiv2016 As DataColumn
        Private dcCodiceZFU As DataColumn
        Private dcNumPerZFU As DataColumn
        Private dcCodFisZFU As DataColumn
        Private dcDataVersamento As DataColumn
        Private dcQuadroZFUIrpef As DataColumn
        Private dcQuadroZFUIrap As DataColumn
        Private dcIntDiv2017 As DataColumn
        Private dcGiorniDiv2017 As DataColumn
        Private dcAnnoConsDeb As DataColumn
        Private dcTrimConsDeb As DataColumn
        Private dcRataGenerata As DataColumn
        Private dcDebitoRavv As DataColumn
        Private dcFrozen As DataColumn
        Private dcDatPreInt As DataColumn
        Private dcTrasDic As DataColumn
        Private dcEseguitoRavvZero As DataColumn
        Private dcPerRavvZero As DataColumn
        Private dcIntDiv2018 As DataColumn
        Private dcGiorniDiv2018 As DataColumn
        Private dcE_ImpDovLiqP As DataColumn
        Private dcMetodoCalcIva As DataColumn
        Private dcIntDiv2019 As DataColumn
        Private dcGiorniDiv2019 As DataColumn
        Private dcE_ImpDaVer As DataColumn
        Private dcNoRataProroga As DataColumn
        Private dcPrRata As DataColumn
        Private dcPrTotRate As DataColumn
        Private dcFiller023 As DataColumn
        Private dcRavvSanInt As DataColumn
        Private dcPerSanInt As DataColumn
        Private dcIntDiv2020 As DataColumn
        Private dcGiorniDiv2020 As DataColumn
        Private dcDebNo770 As DataColumn
        Private dcNote As DataColumn
        Private dcIVACovid6099 As DataColumn
        Private dcTrasAccoIMUPror As DataColumn
        Private dcRateCovid2020 As DataColumn
        Private dcCodTribPrecCOVID As DataColumn
        Private dcRegoCOVID As DataColumn
        Private dcRegoCOVIDIIAcc As DataColumn
        Private dcCOVIDRistoriBis As DataColumn
        Private dcFiller030 As DataColumn
        Private dcConguaglioIMU As DataColumn
        Private dcNota770COVID As DataColumn
        Private dcTrasAccoIMUPror21 As DataColumn
        Private dcTrasAccoIMIIMIS21 As DataColumn
        Private dcTras760EPDeb As DataColumn
        Private dcCOVID1RataIVS As DataColumn
        Private dcSospCovid As DataColumn
        Private dcImportoSospeso As DataColumn
        Private dcIntDiv2022 As DataColumn
        Private dcGiorniDiv2022 As DataColumn
        Private dcFlagVersNoRedd As DataColumn
        ''' <summary>
        ''' These four Sys_ columns share their names with the Sys_ properties of _F24_003Row, which
        ''' reads Sys_Identity and Sys_NumDic as Integer and Sys_NumArc and Sys_Storico as String.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Storico As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        Private dcIntDiv2023 As DataColumn
        Private dcGiorniDiv2023 As DataColumn
        Private dcRataSpe As DataColumn
        Private dcTotRateSpe As DataColumn
        Private dcRataGenerataSP As DataColumn
        Private dcRavvSpeciale As DataColumn
        Private dcImpVers770 As DataColumn
        Private dcIntDiv2024 As DataColumn
        Private dcGiorniDiv2024 As DataColumn
        Private dcRavvNewAtto As DataColumn
        Private dcRavvNewPrima As DataColumn
        Private dcRavvNewDopo As DataColumn
        Private dcRataRavv2018_2019 As DataColumn
        Private dcRataRavvS2018_2019 As DataColumn
        Private dcIntDiv2025 As DataColumn
        Private dcGiorniDiv2025 As DataColumn
        Private dcCodFisCoob As DataColumn
        Private dcCodIdCood As DataColumn

        ''' <summary>
        ''' Being Friend, this constructor can be called only from the same assembly. It passes the
        ''' fixed name F24_005 to DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("F24_005")

            ' InitClass is called before the settings below are assigned, so none of those values
            ' is in place yet while it runs. Moving the assignments above this call would change
            ' what InitClass sees.
            InitClass()
            ' The database name, the year value, the schema, the update order and the program
            ' namespace are literals repeated in both constructors. A change to one must be made
            ' in both, or tables built through different constructors will carry different
            ' settings.
            Me.NomeDatabase = "BNSTUDIO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            ' Both constructors give OrdineAggiornamento the same value, 2, so tables made by
            ' either path report the same number to DataTableBase.
            Me.OrdineAggiornamento = 2
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Builds the table from an existing DataTable but takes only its TableName. The statements
        ''' shown copy no columns, rows or constraints from it and do not call InitClass, so the dc
        ''' fields are not assigned here.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' The argument is evaluated before the base constructor runs, so passing Nothing for
            ' table fails at the TableName access.
            MyBase.New(table.TableName)
            ' These assignments repeat the parameterless constructor's values one for one, which
            ' keeps both construction paths configured alike.
            Me.NomeDatabase = "BNSTUDIO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            Me.OrdineAggiornamento = 2
            Me.ProgramNs = "daltadex"
        End Sub

    End Class

End Class
