Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
  Inherits DataSetBase

  '<section id="F24_005">

  Partial Public Class _F24_005Row
    Inherits DataRowBase

#Region "F24_005Row - Proprieta' di accesso ai campi della riga"

    ''' <summary>Proprieta' tipizzata (stringa) per l'accesso al campo Sys_NumArc.</summary>
    ''' <remarks>Tipo: text</remarks>
    Public Property Sys_NumArc() As String
      Get
        ' Text fields go through GetFieldString and SetField with the column name, the same as the
        ' integer and decimal fields. Only the helper called changes with the type.
        Return GetFieldString(Me(dtF24_005.Sys_NumArcColumn), dtF24_005.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dtF24_005.Sys_NumArcColumn), value, dtF24_005.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (stringa) per l'accesso al campo Sys_Storico.</summary>
    ''' <remarks>Tipo: text</remarks>
    Public Property Sys_Storico() As String
      Get
        Return GetFieldString(Me(dtF24_005.Sys_StoricoColumn), dtF24_005.Sys_StoricoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dtF24_005.Sys_StoricoColumn), value, dtF24_005.Sys_StoricoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (intera) per l'accesso al campo Sys_Identity.</summary>
    ''' <remarks>Tipo: int4</remarks>
    Public Property Sys_Identity() As Integer
      Get
        Return GetFieldInt(Me(dtF24_005.Sys_IdentityColumn), dtF24_005.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal value As Integer)
        SetField(Me(dtF24_005.Sys_IdentityColumn), value, dtF24_005.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (intera) per l'accesso al campo Sys_NumDic.</summary>
    ''' <remarks>Tipo: int4</remarks>
    Public Property Sys_NumDic() As Integer
      Get
        Return GetFieldInt(Me(dtF24_005.Sys_NumDicColumn), dtF24_005.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal value As Integer)
        SetField(Me(dtF24_005.Sys_NumDicColumn), value, dtF24_005.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (decimale) per l'accesso al campo IntDiv2023.</summary>
    ''' <remarks>Tipo: DEC 9V2</remarks>
    Public Property IntDiv2023() As Decimal
      Get
        ' This parameterless form passes False, so it returns the same value as IntDiv2023(False).
        ' Writes go through this property, because the overload that takes the flag has no setter.
        Return GetFieldDec(Me(dtF24_005.IntDiv2023Column), dtF24_005.IntDiv2023Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtF24_005.IntDiv2023Column), value, dtF24_005.IntDiv2023Column.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (decimale) per l'accesso al campo IntDiv2023.</summary>
    ''' <remarks>Tipo: DEC 9V2</remarks>
    Public ReadOnly Property IntDiv2023(ByVal bolNegative As Boolean) As Decimal
      Get
        ' The flag is passed to GetFieldDec unchanged. Callers choose it per read; it is not
        ' stored on the row.
        Return GetFieldDec(Me(dtF24_005.IntDiv2023Column), dtF24_005.IntDiv2023Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>Proprieta' tipizzata (intera) per l'accesso al campo GiorniDiv2023.</summary>
    ''' <remarks>Tipo: INT 4</remarks>
    Public Property GiorniDiv2023() As Short
      Get
        ' The day count is read and written as Short, so it is limited to the Short range (up to
        ' 32767).
        Return GetFieldShort(Me(dtF24_005.GiorniDiv2023Column), dtF24_005.GiorniDiv2023Column.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dtF24_005.GiorniDiv2023Column), value, dtF24_005.GiorniDiv2023Column.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (intera) per l'accesso al campo RataSpe.</summary>
    ''' <remarks>Tipo: int2</remarks>
    Public Property RataSpe() As Short
      Get
        ' RataSpe and TotRateSpe are separate Short fields. Nothing in this class checks one
        ' against the other.
        Return GetFieldShort(Me(dtF24_005.RataSpeColumn), dtF24_005.RataSpeColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dtF24_005.RataSpeColumn), value, dtF24_005.RataSpeColumn.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (intera) per l'accesso al campo TotRateSpe.</summary>
    ''' <remarks>Tipo: int2</remarks>
    Public Property TotRateSpe() As Short
      Get
        Return GetFieldShort(Me(dtF24_005.TotRateSpeColumn), dtF24_005.TotRateSpeColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dtF24_005.TotRateSpeColumn), value, dtF24_005.TotRateSpeColumn.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (stringa) per l'accesso al campo RataGenerataSP.</summary>
    ''' <remarks>Tipo: text</remarks>
    Public Property RataGenerataSP() As String
      Get
        Return GetFieldString(Me(dtF24_005.RataGenerataSPColumn), dtF24_005.RataGenerataSPColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dtF24_005.RataGenerataSPColumn), value, dtF24_005.RataGenerataSPColumn.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (stringa) per l'accesso al campo RavvSpeciale.</summary>
    ''' <remarks>Tipo: text</remarks>
    Public Property RavvSpeciale() As String
      Get
        Return GetFieldString(Me(dtF24_005.RavvSpecialeColumn), dtF24_005.RavvSpecialeColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dtF24_005.RavvSpecialeColumn), value, dtF24_005.RavvSpecialeColumn.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (decimale) per l'accesso al campo ImpVers770.</summary>
    ''' <remarks>Tipo: DEC 9V2</remarks>
    Public Property ImpVers770() As Decimal
      Get
        ' Same pattern as IntDiv2023: the plain getter passes False, and the flag overload is
        ' read-only.
        Return GetFieldDec(Me(dtF24_005.ImpVers770Column), dtF24_005.ImpVers770Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtF24_005.ImpVers770Column), value, dtF24_005.ImpVers770Column.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (decimale) per l'accesso al campo ImpVers770.</summary>
    ''' <remarks>Tipo: DEC 9V2</remarks>
    Public ReadOnly Property ImpVers770(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtF24_005.ImpVers770Column), dtF24_005.ImpVers770Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>Proprieta' tipizzata (decimale) per l'accesso al campo IntDiv2024.</summary>
    ''' <remarks>Tipo: DEC 9V2</remarks>
    Public Property IntDiv2024() As Decimal
      Get
        Return GetFieldDec(Me(dtF24_005.IntDiv2024Column), dtF24_005.IntDiv2024Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtF24_005.IntDiv2024Column), value, dtF24_005.IntDiv2024Column.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (decimale) per l'accesso al campo IntDiv2024.</summary>
    ''' <remarks>Tipo: DEC 9V2</remarks>
    Public ReadOnly Property IntDiv2024(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtF24_005.IntDiv2024Column), dtF24_005.IntDiv2024Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>Proprieta' tipizzata (intera) per l'accesso al campo GiorniDiv2024.</summary>
    ''' <remarks>Tipo: INT 4</remarks>
    Public Property GiorniDiv2024() As Short
      Get
        Return GetFieldShort(Me(dtF24_005.GiorniDiv2024Column), dtF24_005.GiorniDiv2024Column.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dtF24_005.GiorniDiv2024Column), value, dtF24_005.GiorniDiv2024Column.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (stringa) per l'accesso al campo RavvNewAtto.</summary>
    ''' <remarks>Tipo: text</remarks>
    Public Property RavvNewAtto() As String
      Get
        Return GetFieldString(Me(dtF24_005.RavvNewAttoColumn), dtF24_005.RavvNewAttoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dtF24_005.RavvNewAttoColumn), value, dtF24_005.RavvNewAttoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (stringa) per l'accesso al campo RavvNewPrima.</summary>
    ''' <remarks>Tipo: text</remarks>
    Public Property RavvNewPrima() As String
      Get
        Return GetFieldString(Me(dtF24_005.RavvNewPrimaColumn), dtF24_005.RavvNewPrimaColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dtF24_005.RavvNewPrimaColumn), value, dtF24_005.RavvNewPrimaColumn.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (stringa) per l'accesso al campo RavvNewDopo.</summary>
    ''' <remarks>Tipo: text</remarks>
    Public Property RavvNewDopo() As String
      Get
        Return GetFieldString(Me(dtF24_005.RavvNewDopoColumn), dtF24_005.RavvNewDopoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dtF24_005.RavvNewDopoColumn), value, dtF24_005.RavvNewDopoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (stringa) per l'accesso al campo RataRavv2018_2019.</summary>
    ''' <remarks>Tipo: text</remarks>
    Public Property RataRavv2018_2019() As String
      Get
        Return GetFieldString(Me(dtF24_005.RataRavv2018_2019Column), dtF24_005.RataRavv2018_2019Column.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dtF24_005.RataRavv2018_2019Column), value, dtF24_005.RataRavv2018_2019Column.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (stringa) per l'accesso al campo RataRavvS2018_2019.</summary>
    ''' <remarks>Tipo: text</remarks>
    Public Property RataRavvS2018_2019() As String
      Get
        Return GetFieldString(Me(dtF24_005.RataRavvS2018_2019Column), dtF24_005.RataRavvS2018_2019Column.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dtF24_005.RataRavvS2018_2019Column), value, dtF24_005.RataRavvS2018_2019Column.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (decimale) per l'accesso al campo IntDiv2025.</summary>
    ''' <remarks>Tipo: DEC 9V2</remarks>
    Public Property IntDiv2025() As Decimal
      Get
        Return GetFieldDec(Me(dtF24_005.IntDiv2025Column), dtF24_005.IntDiv2025Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtF24_005.IntDiv2025Column), value, dtF24_005.IntDiv2025Column.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (decimale) per l'accesso al campo IntDiv2025.</summary>
    ''' <remarks>Tipo: DEC 9V2</remarks>
    Public ReadOnly Property IntDiv2025(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtF24_005.IntDiv2025Column), dtF24_005.IntDiv2025Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>Proprieta' tipizzata (intera) per l'accesso al campo GiorniDiv2025.</summary>
    ''' <remarks>Tipo: INT 4</remarks>
    Public Property GiorniDiv2025() As Short
      Get
        Return GetFieldShort(Me(dtF24_005.GiorniDiv2025Column), dtF24_005.GiorniDiv2025Column.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dtF24_005.GiorniDiv2025Column), value, dtF24_005.GiorniDiv2025Column.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (stringa) per l'accesso al campo CodFisCoob.</summary>
    ''' <remarks>Tipo: text</remarks>
    Public Property CodFisCoob() As String
      Get
        Return GetFieldString(Me(dtF24_005.CodFisCoobColumn), dtF24_005.CodFisCoobColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dtF24_005.CodFisCoobColumn), value, dtF24_005.CodFisCoobColumn.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' tipizzata (intera) per l'accesso al campo CodIdCood.</summary>
    ''' <remarks>Tipo: int2</remarks>
    Public Property CodIdCood() As Short
      Get
        Return GetFieldShort(Me(dtF24_005.CodIdCoodColumn), dtF24_005.CodIdCoodColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dtF24_005.CodIdCoodColumn), value, dtF24_005.CodIdCoodColumn.ColumnName)
      End Set
    End Property

    ''' <summary>Proprieta' che punta alla riga padre.</summary>
    Public Property _F24_001RowParent() As _F24_001Row
      Get
        ' The relation is looked up by name, so this string must match the relation registered
        ' between F24_001 and F24_005. GetParentRow returns Nothing when no parent row matches the
        ' linking key. DirectCast then requires the parent to be an _F24_001Row.
        Return DirectCast(GetParentRow(Table.ParentRelations("F24_001F24_005")), _F24_001Row)
      End Get
      Set(ByVal value As _F24_001Row)
        ' ADO.NET copies the parent's key values into this row's linking columns. The link is
        ' stored in those columns, not as an object reference.
        SetParentRow(value, Table.ParentRelations("F24_001F24_005"))
      End Set
    End Property

#End Region

  End Class

  '</section>

  '<section id="F24_009">

  <DebuggerStepThrough()> _
  Partial Public Class _F24_009DataTable
    Inherits DataTableBase
    Implements IEnumerable

#Region "F24_009DataTable - Riferimenti a colonne della tabella"

    ''' <summary>
    ''' These fields are filled by InitVars by column name. Until it runs they are Nothing.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOldOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcDataRif As DataColumn
    Private dcNumVer As DataColumn
    Private dcTribCre As DataColumn
    Private dcTribDeb As DataColumn
    Private dcNumOrdine As DataColumn
    Private dcNCreCol As DataColumn
    Private dcNDebCol As DataColumn
    Private dcCreDeb As DataColumn
    Private dcTipoTrib As DataColumn
    Private dcPerIns As DataColumn
    Private dcOraVar As DataColumn
    Private dcCreUtiUni As DataColumn
    Private dcTipoVer As DataColumn
    Private dcNumOrdCol As DataColumn
    Private dcFiller01 As DataColumn
    Private dcChiusa As DataColumn
    Private dcAnnoConsCre As DataColumn
    Private dcCreUtiVer As DataColumn
    Private dcTrimConsCre As DataColumn

    ''' <summary>
    ''' These four Sys_ columns have the same names as the Sys_ fields on F24_005 rows above.
    ''' </summary>
    Private dcSys_NumArc As DataColumn
    Private dcSys_Storico As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

#End Region

    Friend Sub New()
      MyBase.New("F24_009")
      ' InitClass runs before the table settings below are assigned.
      Call InitClass()
      NomeDatabase = "BNSTUDIO"
      YearForDbUnico = "0000"
      Schema = ""
      OrdineAggiornamento = 3
      ProgramNs = "daltadex"
    End Sub
    ''' <summary>
    ''' This constructor does not call InitClass and uses the argument only for its name. Columns
    ''' must therefore come from elsewhere, and InitVars must run after they are added.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      ' These settings repeat the ones in the parameterless constructor. Change both together, or
      ' tables built the two ways will differ.
      NomeDatabase = "BNSTUDIO"
      YearForDbUnico = "0000"
      Schema = ""
      OrdineAggiornamento = 3
      ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' DataColumnCollection's name indexer returns Nothing for an unknown name. A misspelled or
    ''' absent column therefore fails only later, when its field is first used. Run this once the
    ''' columns exist, and again if the column set is rebuilt.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = Columns("FLAG")
      dcDatVar = Columns("DatVar")
      dcOldOraVar = Columns("OldOraVar")
      dcFlagEdit = Columns("FlagEdit")
      dcChiavePadre = Columns("ChiavePadre")
      dcDataRif = Columns("DataRif")
      dcNumVer = Columns("NumVer")
      dcTribCre = Columns("TribCre")
      dcTribDeb = Columns("TribDeb")
      dcNumOrdine = Columns("NumOrdine")
      dcNCreCol = Columns("NCreCol")
      dcNDebCol = Columns("NDebCol")
      dcCreDeb = Columns("CreDeb")
      dcTipoTrib = Columns("TipoTrib")
      dcPerIns = Columns("PerIns")
      dcOraVar = Columns("OraVar")
      dcCreUtiUni = Columns("CreUtiUni")
      dcTipoVer = Columns("TipoVer")
      dcNumOrdCol = Columns("NumOrdCol")
      dcFiller01 = Columns("Filler01")
      dcChiusa = Columns("Chiusa")
      dcAnnoConsCre = Columns("AnnoConsCre")
      dcCreUtiVer = Columns("CreUtiVer")
      dcTrimConsCre = Columns("TrimConsCre")
      dcSys_NumArc = Columns("Sys_NumArc")
      dcSys_Storico = Columns("Sys_Storico")
      dcSys_Identity = Columns("Sys_Identity")
      dcSys_NumDic = Columns("Sys_NumDic")
    End Sub

  End Class

  '</section>

End Class
