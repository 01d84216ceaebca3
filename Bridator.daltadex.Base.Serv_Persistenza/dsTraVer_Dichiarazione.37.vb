' Defines, inside a partial typed DataSet, a DataTable with a fixed column schema and a matching
' row class whose properties read and write those columns. InitClass builds every column with its
' CLR type, its maximum length for strings and a "PK" extended property on some columns. It then
' installs a four-column primary key, which FindByKey and the row collection rely on. Each row
' keeps a reference to its owning table and reaches its fields only through that table's column
' properties, so those fields must be set before any row is built. Rows are created through
' NewRowFromBuilder, so every row in Rows can be cast to _F24_052Row.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _F24_052DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the schema in a fixed order: each column is created, configured and only then
        ''' added, because settings such as MaxLength and AutoIncrement are checked against values
        ''' already held. The order of the Columns.Add calls sets each column's ordinal, so code
        ''' that reads columns by index depends on it. The constraint is added last because it
        ''' refers to columns that must already belong to the table. Calling this twice on one table
        ''' would fail, since a second column with an existing name is rejected by the collection.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced by the DataColumn on string values. A two-character value
            ' stored in FLAG throws an ArgumentException instead of being truncated.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar accepts at most 8 characters, so a nine-character string is rejected when it
            ' is stored.
            dcDatVar.MaxLength = 8
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 6
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only metadata kept in the column's ExtendedProperties. It does not
            ' by itself make the column part of the table's primary key. That key is the set of
            ' columns named in the UniqueConstraint at the end of this method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            dcDataRif = New DataColumn("DataRif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataRif.MaxLength = 6
            dcDataRif.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcDataRif)
            dcNumVer = New DataColumn("NumVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumVer.MaxLength = 2
            dcNumVer.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcNumVer)
            dcVerChiuso = New DataColumn("VerChiuso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVerChiuso.MaxLength = 1
            MyBase.Columns.Add(dcVerChiuso)
            ' ModVer is an Int16 column, so it holds values from -32768 to 32767. A value outside
            ' that range cannot be converted and is rejected when stored.
            dcModVer = New DataColumn("ModVer", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcModVer)
            dcNumRate = New DataColumn("NumRate", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumRate)
            dcDataGen = New DataColumn("DataGen", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataGen.MaxLength = 8
            MyBase.Columns.Add(dcDataGen)
            dcCodAbi = New DataColumn("CodAbi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAbi.MaxLength = 5
            MyBase.Columns.Add(dcCodAbi)
            dcCodCab = New DataColumn("CodCab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCab.MaxLength = 5
            MyBase.Columns.Add(dcCodCab)
            ' The Tot_ columns are Decimal with no MaxLength, because MaxLength applies only to
            ' string columns.
            dcTot_ImpDeb = New DataColumn("Tot_ImpDeb", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTot_ImpDeb)
            dcTot_CreUti = New DataColumn("Tot_CreUti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTot_CreUti)
            dcTot_ImpVer = New DataColumn("Tot_ImpVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTot_ImpVer)
            dcTot_ImpMag = New DataColumn("Tot_ImpMag", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTot_ImpMag)
            dcTot_TotVer = New DataColumn("Tot_TotVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTot_TotVer)
            dcTot_Rata = New DataColumn("Tot_Rata", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTot_Rata)
            dcNumRata = New DataColumn("NumRata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumRata)
            dcDataVer = New DataColumn("DataVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataVer.MaxLength = 8
            ' DataVer carries the "PK" marker like DataRif and NumVer, but none of the three is
            ' among the columns of the table's unique primary key.
            dcDataVer.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcDataVer)
            dcNumRataUnico = New DataColumn("NumRataUnico", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumRataUnico)
            dcCc = New DataColumn("Cc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCc.MaxLength = 12
            MyBase.Columns.Add(dcCc)
            dcCodCIN = New DataColumn("CodCIN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCIN.MaxLength = 1
            MyBase.Columns.Add(dcCodCIN)
            dcTipoCons = New DataColumn("TipoCons", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoCons)
            dcCodiceFornitore = New DataColumn("CodiceFornitore", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodiceFornitore.MaxLength = 3
            MyBase.Columns.Add(dcCodiceFornitore)
            dcTipoMod = New DataColumn("TipoMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoMod)
            dcAbiRif = New DataColumn("AbiRif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAbiRif.MaxLength = 5
            MyBase.Columns.Add(dcAbiRif)
            dcCabRif = New DataColumn("CabRif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCabRif.MaxLength = 5
            MyBase.Columns.Add(dcCabRif)
            dcCodSia = New DataColumn("CodSia", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodSia.MaxLength = 5
            MyBase.Columns.Add(dcCodSia)
            dcCodSiaVeic = New DataColumn("CodSiaVeic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodSiaVeic.MaxLength = 5
            MyBase.Columns.Add(dcCodSiaVeic)
            dcEseguitoRavv = New DataColumn("EseguitoRavv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEseguitoRavv.MaxLength = 1
            MyBase.Columns.Add(dcEseguitoRavv)
            dcBanca = New DataColumn("Banca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBanca.MaxLength = 30
            MyBase.Columns.Add(dcBanca)
            dcAgenzia = New DataColumn("Agenzia", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAgenzia.MaxLength = 20
            MyBase.Columns.Add(dcAgenzia)
            dcProv = New DataColumn("Prov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProv.MaxLength = 2
            MyBase.Columns.Add(dcProv)
            dcPaeseIBAN = New DataColumn("PaeseIBAN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPaeseIBAN.MaxLength = 2
            MyBase.Columns.Add(dcPaeseIBAN)
            dcCodCont = New DataColumn("CodCont", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCont.MaxLength = 2
            MyBase.Columns.Add(dcCodCont)
            dcTrasParFat = New DataColumn("TrasParFat", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTrasParFat.MaxLength = 1
            MyBase.Columns.Add(dcTrasParFat)
            dcRataGenerata = New DataColumn("RataGenerata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRataGenerata.MaxLength = 1
            MyBase.Columns.Add(dcRataGenerata)
            dcDebitoRavv = New DataColumn("DebitoRavv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDebitoRavv.MaxLength = 1
            MyBase.Columns.Add(dcDebitoRavv)
            dcDaVerOrig = New DataColumn("DaVerOrig", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDaVerOrig.MaxLength = 8
            MyBase.Columns.Add(dcDaVerOrig)
            dcCodFisCoob = New DataColumn("CodFisCoob", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFisCoob.MaxLength = 16
            MyBase.Columns.Add(dcCodFisCoob)
            dcCodIdCood = New DataColumn("CodIdCood", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCodIdCood)
            dcCodCabAdd = New DataColumn("CodCabAdd", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCabAdd.MaxLength = 5
            MyBase.Columns.Add(dcCodCabAdd)
            dcRataRelativaA = New DataColumn("RataRelativaA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataRelativaA)
            dcVersato = New DataColumn("Versato", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVersato.MaxLength = 1
            MyBase.Columns.Add(dcVersato)
            dcTipoConsZERO = New DataColumn("TipoConsZERO", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoConsZERO)
            dcCodiceFornitoreZERO = New DataColumn("CodiceFornitoreZERO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodiceFornitoreZERO.MaxLength = 3
            MyBase.Columns.Add(dcCodiceFornitoreZERO)
            dcSospeso = New DataColumn("Sospeso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSospeso.MaxLength = 1
            MyBase.Columns.Add(dcSospeso)
            dcSospesoFinoA = New DataColumn("SospesoFinoA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSospesoFinoA.MaxLength = 8
            MyBase.Columns.Add(dcSospesoFinoA)
            dcDataVerCovid = New DataColumn("DataVerCovid", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataVerCovid.MaxLength = 8
            MyBase.Columns.Add(dcDataVerCovid)
            dcCodiceIBAN = New DataColumn("CodiceIBAN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodiceIBAN allows 27 characters, the widest string column after Banca's 30.
            dcCodiceIBAN.MaxLength = 27
            MyBase.Columns.Add(dcCodiceIBAN)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Storico = New DataColumn("Sys_Storico", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_Storico.MaxLength = 1
            ' Sys_Storico is marked "PK" and is also one of the four columns of the real primary
            ' key added below.
            dcSys_Storico.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcSys_Storico)
            ' Sys_Identity is filled by the table itself: the first row created gets 1, the next
            ' gets 2, and so on. The value is taken when NewRow is called, so a row created but
            ' never added still uses up a number.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic rejects DBNull and has no default or auto-increment. A caller must set it
            ' on every new row before adding it, or Rows.Add throws a NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The final True makes this constraint the table's primary key, in the order
            ' ChiavePadre, ChiaveMov, Sys_NumArc, Sys_Storico. As key columns, these four reject
            ' DBNull. Adding a second row with the same four values throws a ConstraintException,
            ' and Rows.Find matches key values in this order.
            MyBase.Constraints.Add(New UniqueConstraint("UqcF24_052", New DataColumn() {dcChiavePadre, dcChiaveMov, dcSys_NumArc, dcSys_Storico}, True))
        End Sub 'InitClass

        ''' <summary>
        ''' Each read-only property returns the column object created in InitClass. The row class
        ''' reads and writes its fields through these properties rather than by column name or
        ''' index.
        ''' </summary>
        Public ReadOnly Property FLAGColumn As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        ''' <summary>
        ''' ChiavePadreColumn is the first key column, and FindByKey expects its value first.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property
        ''' <summary>
        ''' ChiaveMovColumn is the second key column in FindByKey's argument order.
        ''' </summary>
        Public ReadOnly Property ChiaveMovColumn As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property DataRifColumn As DataColumn
            Get
                Return dcDataRif
            End Get
        End Property
        Public ReadOnly Property NumVerColumn As DataColumn
            Get
                Return dcNumVer
            End Get
        End Property
        Public ReadOnly Property VerChiusoColumn As DataColumn
            Get
                Return dcVerChiuso
            End Get
        End Property
        Public ReadOnly Property ModVerColumn As DataColumn
            Get
                Return dcModVer
            End Get
        End Property
        Public ReadOnly Property NumRateColumn As DataColumn
            Get
                Return dcNumRate
            End Get
        End Property
        Public ReadOnly Property DataGenColumn As DataColumn
            Get
                Return dcDataGen
            End Get
        End Property
        Public ReadOnly Property CodAbiColumn As DataColumn
            Get
                Return dcCodAbi
            End Get
        End Property
        Public ReadOnly Property CodCabColumn As DataColumn
            Get
                Return dcCodCab
            End Get
        End Property
        Public ReadOnly Property Tot_ImpDebColumn As DataColumn
            Get
                Return dcTot_ImpDeb
            End Get
        End Property
        Public ReadOnly Property Tot_CreUtiColumn As DataColumn
            Get
                Return dcTot_CreUti
            End Get
        End Property
        Public ReadOnly Property Tot_ImpVerColumn As DataColumn
            Get
                Return dcTot_ImpVer
            End Get
        End Property
        Public ReadOnly Property Tot_ImpMagColumn As DataColumn
            Get
                Return dcTot_ImpMag
            End Get
        End Property
        Public ReadOnly Property Tot_TotVerColumn As DataColumn
            Get
                Return dcTot_TotVer
            End Get
        End Property
        Public ReadOnly Property Tot_RataColumn As DataColumn
            Get
                Return dcTot_Rata
            End Get
        End Property
        Public ReadOnly Property NumRataColumn As DataColumn
            Get
                Return dcNumRata
            End Get
        End Property
        Public ReadOnly Property DataVerColumn As DataColumn
            Get
                Return dcDataVer
            End Get
        End Property
        Public ReadOnly Property NumRataUnicoColumn As DataColumn
            Get
                Return dcNumRataUnico
            End Get
        End Property
        Public ReadOnly Property CcColumn As DataColumn
            Get
                Return dcCc
            End Get
        End Property
        Public ReadOnly Property CodCINColumn As DataColumn
            Get
                Return dcCodCIN
            End Get
        End Property
        Public ReadOnly Property TipoConsColumn As DataColumn
            Get
                Return dcTipoCons
            End Get
        End Property
        Public ReadOnly Property CodiceFornitoreColumn As DataColumn
            Get
                Return dcCodiceFornitore
            End Get
        End Property
        Public ReadOnly Property TipoModColumn As DataColumn
            Get
                Return dcTipoMod
            End Get
        End Property
        Public ReadOnly Property AbiRifColumn As DataColumn
            Get
                Return dcAbiRif
            End Get
        End Property
        Public ReadOnly Property CabRifColumn As DataColumn
            Get
                Return dcCabRif
            End Get
        End Property
        Public ReadOnly Property CodSiaColumn As DataColumn
            Get
                Return dcCodSia
            End Get
        End Property
        Public ReadOnly Property CodSiaVeicColumn As DataColumn
            Get
                Return dcCodSiaVeic
            End Get
        End Property
        Public ReadOnly Property EseguitoRavvColumn As DataColumn
            Get
                Return dcEseguitoRavv
            End Get
        End Property
        Public ReadOnly Property BancaColumn As DataColumn
            Get
                Return dcBanca
            End Get
        End Property
        Public ReadOnly Property AgenziaColumn As DataColumn
            Get
                Return dcAgenzia
            End Get
        End Property
        Public ReadOnly Property ProvColumn As DataColumn
            Get
                Return dcProv
            End Get
        End Property
        Public ReadOnly Property PaeseIBANColumn As DataColumn
            Get
                Return dcPaeseIBAN
            End Get
        End Property
        Public ReadOnly Property CodContColumn As DataColumn
            Get
                Return dcCodCont
            End Get
        End Property
        Public ReadOnly Property TrasParFatColumn As DataColumn
            Get
                Return dcTrasParFat
            End Get
        End Property
        Public ReadOnly Property RataGenerataColumn As DataColumn
            Get
                Return dcRataGenerata
            End Get
        End Property
        Public ReadOnly Property DebitoRavvColumn As DataColumn
            Get
                Return dcDebitoRavv
            End Get
        End Property
        Public ReadOnly Property DaVerOrigColumn As DataColumn
            Get
                Return dcDaVerOrig
            End Get
        End Property
        Public ReadOnly Property CodFisCoobColumn As DataColumn
            Get
                Return dcCodFisCoob
            End Get
        End Property
        Public ReadOnly Property CodIdCoodColumn As DataColumn
            Get
                Return dcCodIdCood
            End Get
        End Property
        Public ReadOnly Property CodCabAddColumn As DataColumn
            Get
                Return dcCodCabAdd
            End Get
        End Property
        Public ReadOnly Property RataRelativaAColumn As DataColumn
            Get
                Return dcRataRelativaA
            End Get
        End Property
        Public ReadOnly Property VersatoColumn As DataColumn
            Get
                Return dcVersato
            End Get
        End Property
        Public ReadOnly Property TipoConsZEROColumn As DataColumn
            Get
                Return dcTipoConsZERO
            End Get
        End Property
        Public ReadOnly Property CodiceFornitoreZEROColumn As DataColumn
            Get
                Return dcCodiceFornitoreZERO
            End Get
        End Property
        Public ReadOnly Property SospesoColumn As DataColumn
            Get
                Return dcSospeso
            End Get
        End Property
        Public ReadOnly Property SospesoFinoAColumn As DataColumn
            Get
                Return dcSospesoFinoA
            End Get
        End Property
        Public ReadOnly Property DataVerCovidColumn As DataColumn
            Get
                Return dcDataVerCovid
            End Get
        End Property
        Public ReadOnly Property CodiceIBANColumn As DataColumn
            Get
                Return dcCodiceIBAN
            End Get
        End Property
        ''' <summary>
        ''' Sys_NumArcColumn is the third key column. It carries no "PK" marker but is still part of
        ''' the primary key.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        ''' <summary>
        ''' Sys_StoricoColumn is the fourth and last key column.
        ''' </summary>
        Public ReadOnly Property Sys_StoricoColumn As DataColumn
            Get
                Return dcSys_Storico
            End Get
        End Property
        ''' <summary>
        ''' Sys_IdentityColumn gives access to the auto-numbered column, for example so a caller can
        ''' read or adjust AutoIncrementSeed before creating rows.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Count is read directly from the row collection. It includes rows marked Deleted but not
        ''' yet accepted, because those stay in Rows until AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Returns the row at a zero-based position in Rows. The cast always succeeds because
        ''' NewRowFromBuilder creates only _F24_052Row instances. An index outside 0 to Count-1
        ''' throws from the row collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _F24_052Row
            Get
                Return CType(MyBase.Rows(index), _F24_052Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the schema and constraints without rows into a new instance of
        ''' this same type, so the cast holds. InitVars is then run on the new table so its own
        ''' setup is complete before the caller uses the returned table's column properties.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _F24_052DataTable = CType(MyBase.Clone, _F24_052DataTable)
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' Returns a detached row that has the table's schema and defaults, including its
        ''' Sys_Identity number. The row is not in the table until Add_F24_052Row is called, so it
        ''' is not counted and FindByKey cannot see it.
        ''' </summary>
        Public Function New_F24_052Row() As _F24_052Row
            Return CType(MyBase.NewRow, _F24_052Row)
        End Function
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, rather than marking it Deleted.
        ''' Its removal therefore leaves no pending change in the table. Removing a row that is not
        ''' in this table throws an ArgumentException.
        ''' </summary>
        Public Sub Remove_F24_052Row(ByVal row As _F24_052Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key, the non-null columns and MaxLength. A row whose four key
        ''' values match an existing row throws a ConstraintException, and a row built by a
        ''' different table is rejected.
        ''' </summary>
        Public Sub Add_F24_052Row(ByVal row As _F24_052Row)
            MyBase.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Enumerates the rows in Rows in their current order. The items are typed as Object but
        ''' are always _F24_052Row instances.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it makes a new row, including through NewRow and when rows
        ''' are loaded. Returning the typed row here is what makes the casts in Item, New_F24_052Row
        ''' and FindByKey valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _F24_052Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row class this table produces. It must name the same type
        ''' NewRowFromBuilder creates, so that row arrays built by the table hold the typed rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_F24_052Row)
        End Function
        ''' <summary>
        ''' Looks up a row by primary key. The four values must be passed in the key's order,
        ''' ChiavePadre, ChiaveMov, Sys_NumArc, Sys_Storico. Only rows already added are searched.
        ''' When nothing matches, Find returns Nothing and the cast passes Nothing through, so
        ''' callers must check the result before using it.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String, ByVal Sys_Storico As String) As _F24_052Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveMov, Sys_NumArc, Sys_Storico}), _F24_052Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _F24_052Row
        Inherits DataRowBase

        ''' <summary>
        ''' Runs only when the table builds a row through NewRowFromBuilder, since the constructor
        ''' is Friend and needs a DataRowBuilder from that table.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Stores the owning table with its typed class, so each property can reach its column
            ' object without looking the column up by name. This assignment relies on the row
            ' always being built by a _F24_052DataTable, which NewRowFromBuilder ensures.
            dtF24_052 = CType(MyBase.Table, _F24_052DataTable)
        End Sub

        ''' <summary>
        ''' Each property of this class follows the same pattern: the getter reads through the
        ''' table's column property with GetFieldString or GetFieldShort, and the setter stores
        ''' through SetField. FLAG's column was declared with MaxLength 1 in InitClass.
        ''' </summary>
        Public Property FLAG As String 'Char
            Get
                Return GetFieldString(dtF24_052.FLAGColumn)
            End Get
            Set(value As String)
                SetField(dtF24_052.FLAGColumn, value)
            End Set
        End Property

        Public Property DatVar As String 'Char
            Get
                Return GetFieldString(dtF24_052.DatVarColumn)
            End Get
            Set(value As String)
                SetField(dtF24_052.DatVarColumn, value)
            End Set
        End Property

        Public Property OraVar As String 'Char
            Get
                Return GetFieldString(dtF24_052.OraVarColumn)
            End Get
            Set(value As String)
                SetField(dtF24_052.OraVarColumn, value)
            End Set
        End Property

        Public Property FlagEdit As String 'Char
            Get
                Return GetFieldString(dtF24_052.FlagEditColumn)
            End Get
            Set(value As String)
                SetField(dtF24_052.FlagEditColumn, value)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre is a primary-key column. After the row is in the table, a new value that
        ''' duplicates another row's four key values is rejected by the unique constraint.
        ''' </summary>
        Public Property ChiavePadre As String 'Char
            Get
                Return GetFieldString(dtF24_052.ChiavePadreColumn)
            End Get
            Set(value As String)
                SetField(dtF24_052.ChiavePadreColumn, value)
            End Set
        End Property

        ''' <summary>
        ''' ChiaveMov is the second key column, so the same rule about unique key values applies to
        ''' it.
        ''' </summary>
        Public Property ChiaveMov As String 'Char
            Get
                Return GetFieldString(dtF24_052.ChiaveMovColumn)
            End Get
            Set(value As String)
                SetField(dtF24_052.ChiaveMovColumn, value)
            End Set
        End Property

        Public Property DataRif As String 'Char
            Get
                Return GetFieldString(dtF24_052.DataRifColumn)
            End Get
            Set(value As String)
                SetField(dtF24_052.DataRifColumn, value)
            End Set
        End Property

        ''' <summary>
        ''' NumVer is stored as a string of up to 2 characters, even though its name suggests a
        ''' number.
        ''' </summary>
        Public Property NumVer As String 'Char
            Get
                Return GetFieldString(dtF24_052.NumVerColumn)
            End Get
            Set(value As String)
                SetField(dtF24_052.NumVerColumn, value)
            End Set
        End Property

        Public Property VerChiuso As String 'Char
            Get
                Return GetFieldString(dtF24_052.VerChiusoColumn)
            End Get
            Set(value As String)
                SetField(dtF24_052.VerChiusoColumn, value)
            End Set
        End Property

        ''' <summary>
        ''' ModVer is read with GetFieldShort to match its Int16 column, and its setter takes a
        ''' Short, so out-of-range numbers are caught at the call site before they reach the column.
        ''' </summary>
        Public Property ModVer As Short 'SmallInt
            Get
                Return GetFieldShort(dtF24_052.ModVerColumn)
            End Get
            Set(value As Short)
                SetField(dtF24_052.ModVerColumn, value)
            End Set
        End Property

        ''' <summary>
        ''' NumRate also maps to an Int16 column, with the same range from -32768 to 32767.
        ''' </summary>
        Public Property NumRate As Short 'SmallInt
            Get
                Return GetFieldShort(dtF24_052.NumRateColumn)
            End Get
            Set(value As Short)
                SetField(dtF24_052.NumRateColumn, value)
            End Set
        End Property

        ''' <summary>
        ''' DataGen uses the same string accessors as the other string columns, limited to 8
        ''' characters by its column definition.
        ''' </summary>
        Public Property DataGen As String
            Get
                Return GetFieldString(dtF24_052.DataGenColumn)
            End Get
            Set(value As String)
                SetField(dtF24_052.DataGenColumn, value)
            End Set
        End Property

    End Class

End Class
