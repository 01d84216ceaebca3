' Gives typed access to two tables of the dsTraVer_Dichiarazione dataset: a row class for F24_014
' and a table class for F24_052. Each _F24_014Row property reads and writes its cell through a
' type-specific helper inherited from DataRowBase, passing the column's current cell value and the
' column name. The row also reaches its F24_001 parent through a named relation. The F24_052 table
' keeps one private DataColumn reference per column, and InitVars fills them by name. So InitVars
' only yields usable references once the table's Columns collection holds those names.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _F24_014Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The getter hands GetFieldShort the raw cell value, obtained by indexing the row with the
        ''' column object, plus the column name. How a DBNull or non-numeric cell becomes a Short is
        ''' decided inside that helper, not here. Every property below follows this same read
        ''' pattern, changing only the helper and the column.
        ''' </summary>
        Public Property RataRelativaA() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_014.RataRelativaAColumn), dtF24_014.RataRelativaAColumn.ColumnName)
            End Get
            Set
                ' The setter passes SetField three things: the cell's current value, the new value
                ' and the column name. The type argument must match the property's declared type,
                ' Short here. If a column's type changes, the getter helper, the SetField type
                ' argument and the property type must all change together.
                Me.SetField(Of Short)(Me(dtF24_014.RataRelativaAColumn), value, dtF24_014.RataRelativaAColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The IBAN is kept as plain text through GetFieldString. Any length or format check is not
        ''' done in this property, so callers get back whatever string the cell holds.
        ''' </summary>
        Public Property CodiceIBAN() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.CodiceIBANColumn), dtF24_014.CodiceIBANColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(dtF24_014.CodiceIBANColumn), value, dtF24_014.CodiceIBANColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Short value is passed through unchanged, so any meaning given to particular values
        ''' is decided by the code that reads or writes it.
        ''' </summary>
        Public Property StatoOTPModF24() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_014.StatoOTPModF24Column), dtF24_014.StatoOTPModF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(dtF24_014.StatoOTPModF24Column), value, dtF24_014.StatoOTPModF24Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Versato, Sospeso and SospesoFinoA are all typed as String, not as Boolean or date. Their
        ''' content is stored and returned exactly as text, with no conversion in this class.
        ''' </summary>
        Public Property Versato() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.VersatoColumn), dtF24_014.VersatoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(dtF24_014.VersatoColumn), value, dtF24_014.VersatoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sospeso() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.SospesoColumn), dtF24_014.SospesoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(dtF24_014.SospesoColumn), value, dtF24_014.SospesoColumn.ColumnName)
            End Set
        End Property
        
        Public Property SospesoFinoA() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.SospesoFinoAColumn), dtF24_014.SospesoFinoAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(dtF24_014.SospesoFinoAColumn), value, dtF24_014.SospesoFinoAColumn.ColumnName)
            End Set
        End Property
        
        Public Property NoRipIBAN() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.NoRipIBANColumn), dtF24_014.NoRipIBANColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(dtF24_014.NoRipIBANColumn), value, dtF24_014.NoRipIBANColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Sys_ properties map columns whose names also appear among the F24_052 table fields
        ''' below. Each table still resolves the name against its own Columns collection.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.Sys_NumArcColumn), dtF24_014.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(dtF24_014.Sys_NumArcColumn), value, dtF24_014.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Storico() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.Sys_StoricoColumn), dtF24_014.Sys_StoricoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(dtF24_014.Sys_StoricoColumn), value, dtF24_014.Sys_StoricoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Sys_Identity, Sys_NumDic and KeyAutoDoc use GetFieldInt and SetField(Of Integer).
        ''' Assigning a value outside the Integer range fails at the caller's conversion, before
        ''' SetField is reached.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dtF24_014.Sys_IdentityColumn), dtF24_014.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(dtF24_014.Sys_IdentityColumn), value, dtF24_014.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dtF24_014.Sys_NumDicColumn), dtF24_014.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(dtF24_014.Sys_NumDicColumn), value, dtF24_014.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property KeyAutoDoc() As Integer
            Get
                Return Me.GetFieldInt(Me(dtF24_014.KeyAutoDocColumn), dtF24_014.KeyAutoDocColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(dtF24_014.KeyAutoDocColumn), value, dtF24_014.KeyAutoDocColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' StatoArch is a Short while its companions DatVarArch and OraVarArch hold date and time
        ''' as strings. Sorting or comparing those two follows string order, not chronological
        ''' order.
        ''' </summary>
        Public Property StatoArch() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_014.StatoArchColumn), dtF24_014.StatoArchColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(dtF24_014.StatoArchColumn), value, dtF24_014.StatoArchColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarArch() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.DatVarArchColumn), dtF24_014.DatVarArchColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(dtF24_014.DatVarArchColumn), value, dtF24_014.DatVarArchColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarArch() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.OraVarArchColumn), dtF24_014.OraVarArchColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(dtF24_014.OraVarArchColumn), value, dtF24_014.OraVarArchColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOpArch() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.SiglaOpArchColumn), dtF24_014.SiglaOpArchColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(dtF24_014.SiglaOpArchColumn), value, dtF24_014.SiglaOpArchColumn.ColumnName)
            End Set
        End Property
        
        Public Property Pubblica() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.PubblicaColumn), dtF24_014.PubblicaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(dtF24_014.PubblicaColumn), value, dtF24_014.PubblicaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Notifica() As String
            Get
                Return Me.GetFieldString(Me(dtF24_014.NotificaColumn), dtF24_014.NotificaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(dtF24_014.NotificaColumn), value, dtF24_014.NotificaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The relation is looked up by its literal name on every access, so renaming the relation
        ''' in the dataset schema requires changing both accessors here. When the row has no
        ''' matching parent, GetParentRow returns Nothing and the property does too. Otherwise the
        ''' result is cast to _F24_001Row, which fails if the relation's parent table creates a
        ''' different row type.
        ''' </summary>
        Public Overloads Property _F24_001RowParent() As _F24_001Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("F24_001F24_014")),_F24_001Row)
            End Get
            Set
                ' SetParentRow copies the parent's key values into this row's child key columns
                ' for the named relation, so assigning a parent rewrites those columns on this
                ' row.
                Me.SetParentRow(value, Me.Table.ParentRelations("F24_001F24_014"))
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _F24_052DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' These cached references let typed code skip a by-name lookup on each access. They stay
        ''' Nothing until InitVars runs. The DebuggerStepThrough attribute on the class makes the
        ''' debugger step over its members.
        ''' </summary>
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadre As DataColumn
        
        Private dcChiaveMov As DataColumn
        
        Private dcDataRif As DataColumn
        
        Private dcNumVer As DataColumn
        
        Private dcVerChiuso As DataColumn
        
        Private dcModVer As DataColumn
        
        Private dcNumRate As DataColumn
        
        Private dcDataGen As DataColumn
        
        Private dcCodAbi As DataColumn
        
        Private dcCodCab As DataColumn
        
        Private dcTot_ImpDeb As DataColumn
        
        Private dcTot_CreUti As DataColumn
        
        Private dcTot_ImpVer As DataColumn
        
        Private dcTot_ImpMag As DataColumn
        
        Private dcTot_TotVer As DataColumn
        
        Private dcTot_Rata As DataColumn
        
        Private dcNumRata As DataColumn
        
        Private dcDataVer As DataColumn
        
        Private dcNumRataUnico As DataColumn
        
        Private dcCc As DataColumn
        
        Private dcCodCIN As DataColumn
        
        Private dcTipoCons As DataColumn
        
        Private dcCodiceFornitore As DataColumn
        
        Private dcTipoMod As DataColumn
        
        Private dcAbiRif As DataColumn
        
        Private dcCabRif As DataColumn
        
        Private dcCodSia As DataColumn
        
        Private dcCodSiaVeic As DataColumn
        
        Private dcEseguitoRavv As DataColumn
        
        Private dcBanca As DataColumn
        
        Private dcAgenzia As DataColumn
        
        Private dcProv As DataColumn
        
        Private dcPaeseIBAN As DataColumn
        
        Private dcCodCont As DataColumn
        
        Private dcTrasParFat As DataColumn
        
        Private dcRataGenerata As DataColumn
        
        Private dcDebitoRavv As DataColumn
        
        Private dcDaVerOrig As DataColumn
        
        Private dcCodFisCoob As DataColumn
        
        Private dcCodIdCood As DataColumn
        
        Private dcCodCabAdd As DataColumn
        
        Private dcRataRelativaA As DataColumn
        
        Private dcVersato As DataColumn
        
        Private dcTipoConsZERO As DataColumn
        
        Private dcCodiceFornitoreZERO As DataColumn
        
        Private dcSospeso As DataColumn
        
        Private dcSospesoFinoA As DataColumn
        
        ''' <summary>
        ''' DataVerCovid, like the other date columns, is typed only by the DataColumn object
        ''' InitVars finds. This field adds no type information of its own.
        ''' </summary>
        Private dcDataVerCovid As DataColumn
        
        Private dcCodiceIBAN As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Storico As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        ''' <summary>
        ''' The base constructor receives the table name before InitClass runs, so the table is
        ''' already named when InitClass executes. The metadata values are then assigned after
        ''' InitClass returns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("F24_052")
            Me.InitClass()
            ' Both constructors assign the same five metadata values. Changing one of them means
            ' changing it in both, or tables built the two ways will disagree.
            Me.NomeDatabase = "TELROTRO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            Me.OrdineAggiornamento = 5
            Me.ProgramNs = "daltadex"
        End Sub
        
        ''' <summary>
        ''' Only the source table's name is taken here. This constructor neither copies the given
        ''' table's columns nor calls InitClass, so the cached column fields stay Nothing until
        ''' InitVars runs on a table that has the columns.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            Me.OrdineAggiornamento = 5
            Me.ProgramNs = "daltadex"
        End Sub
        
        ''' <summary>
        ''' Each field is resolved by exact column name through Columns(name), which returns Nothing
        ''' for a name the table lacks. So a missing or renamed column surfaces later as a null
        ''' reference, not here. The order of the assignments does not matter because each lookup is
        ''' independent.
        ''' </summary>
        Friend Sub InitVars()
            ' The fields hold references to specific DataColumn objects. If columns are removed
            ' and re-added, InitVars must run again, or the fields will still point at the old
            ' objects.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadre = Me.Columns("ChiavePadre")
            Me.dcChiaveMov = Me.Columns("ChiaveMov")
            Me.dcDataRif = Me.Columns("DataRif")
            Me.dcNumVer = Me.Columns("NumVer")
            Me.dcVerChiuso = Me.Columns("VerChiuso")
            Me.dcModVer = Me.Columns("ModVer")
            Me.dcNumRate = Me.Columns("NumRate")
            Me.dcDataGen = Me.Columns("DataGen")
            Me.dcCodAbi = Me.Columns("CodAbi")
            Me.dcCodCab = Me.Columns("CodCab")
            Me.dcTot_ImpDeb = Me.Columns("Tot_ImpDeb")
            Me.dcTot_CreUti = Me.Columns("Tot_CreUti")
            Me.dcTot_ImpVer = Me.Columns("Tot_ImpVer")
            Me.dcTot_ImpMag = Me.Columns("Tot_ImpMag")
            Me.dcTot_TotVer = Me.Columns("Tot_TotVer")
            Me.dcTot_Rata = Me.Columns("Tot_Rata")
            Me.dcNumRata = Me.Columns("NumRata")
            Me.dcDataVer = Me.Columns("DataVer")
            Me.dcNumRataUnico = Me.Columns("NumRataUnico")
            Me.dcCc = Me.Columns("Cc")
            Me.dcCodCIN = Me.Columns("CodCIN")
            Me.dcTipoCons = Me.Columns("TipoCons")
            Me.dcCodiceFornitore = Me.Columns("CodiceFornitore")
            Me.dcTipoMod = Me.Columns("TipoMod")
            Me.dcAbiRif = Me.Columns("AbiRif")
            Me.dcCabRif = Me.Columns("CabRif")
            Me.dcCodSia = Me.Columns("CodSia")
            Me.dcCodSiaVeic = Me.Columns("CodSiaVeic")
            Me.dcEseguitoRavv = Me.Columns("EseguitoRavv")
            Me.dcBanca = Me.Columns("Banca")
            Me.dcAgenzia = Me.Columns("Agenzia")
            Me.dcProv = Me.Columns("Prov")
            Me.dcPaeseIBAN = Me.Columns("PaeseIBAN")
            Me.dcCodCont = Me.Columns("CodCont")
            Me.dcTrasParFat = Me.Columns("TrasParFat")
            Me.dcRataGenerata = Me.Columns("RataGenerata")
            Me.dcDebitoRavv = Me.Columns("DebitoRavv")
            Me.dcDaVerOrig = Me.Columns("DaVerOrig")
            Me.dcCodFisCoob = Me.Columns("CodFisCoob")
            Me.dcCodIdCood = Me.Columns("CodIdCood")
            Me.dcCodCabAdd = Me.Columns("CodCabAdd")
            Me.dcRataRelativaA = Me.Columns("RataRelativaA")
            Me.dcVersato = Me.Columns("Versato")
            ' TipoConsZERO and CodiceFornitoreZERO are distinct columns from TipoCons and
            ' CodiceFornitore above. Each is looked up under its own exact name.
            Me.dcTipoConsZERO = Me.Columns("TipoConsZERO")
            Me.dcCodiceFornitoreZERO = Me.Columns("CodiceFornitoreZERO")
            Me.dcSospeso = Me.Columns("Sospeso")
            Me.dcSospesoFinoA = Me.Columns("SospesoFinoA")
            Me.dcDataVerCovid = Me.Columns("DataVerCovid")
            Me.dcCodiceIBAN = Me.Columns("CodiceIBAN")
            ' The Sys_ columns are resolved the same way as the others. Nothing in this method
            ' treats them as keys or read-only, so any such rule must be set where the columns are
            ' defined.
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Storico = Me.Columns("Sys_Storico")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
        
    End Class
    
End Class
