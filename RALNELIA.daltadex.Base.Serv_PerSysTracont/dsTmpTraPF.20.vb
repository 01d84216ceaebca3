Partial Public Class dsTmpTraPF
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class X808AC2DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds every column with the metadata used by the fixed-length export: ExtTipoCampoOrg,
        ''' ExtLenCampoOrg (field width), ExtLenDec, ExtTipoValidita and ExtDescrizioneOrg. Columns
        ''' get their ordinals in the order they are added here. Where MaxLength is set, it matches
        ''' ExtLenCampoOrg, and the typed setters truncate to the same width.
        ''' </summary>
        Private Sub InitClass()
            ' This column has width 0 in the layout, so it adds nothing to RetLenTab.
            dcX808_DB7402023TCO = New DataColumn("X808_DB7402023TCO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' This column is a String with no MaxLength, and its layout width of 0 is the value
            ' the X808_DB7402023TCO setter passes to Left. Every column in this method gets
            ' ExtLenDec 2 and ExtTipoValidita 0, whether it holds a string, a date, a Boolean or a
            ' Decimal, so those two keys do not tell column kinds apart.
            dcX808_DB7402023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            dcX808_DB7402023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            dcX808_DB7402023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_DB7402023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_DB7402023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "QUADRO AC FORNITORI (Contabilita')")
            Me.Columns.Add(dcX808_DB7402023TCO)
            ' This is the only column with ExtTipoCampoOrg 1. The other columns use 0, 2 or 4, and
            ' the code here gives no meaning for these codes.
            dcX808_FLAG = New DataColumn("X808_FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes the DataTable reject a longer string with an exception. The typed
            ' setter cuts to 1 first, so only writes that go straight through the row indexer can
            ' hit that limit.
            dcX808_FLAG.MaxLength = 1
            dcX808_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            dcX808_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX808_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            Me.Columns.Add(dcX808_FLAG)
            dcX808_Chiave = New DataColumn("X808_Chiave", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX808_Chiave.MaxLength = 2
            dcX808_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX808_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX808_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            Me.Columns.Add(dcX808_Chiave)
            ' The three codice fiscale columns (CodFis, CodFisC, CodFisF) share the same
            ' 16-character MaxLength, layout width and ExtTipoCampoOrg of 4. They differ only in
            ' name and description.
            dcX808_CodFis = New DataColumn("X808_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX808_CodFis.MaxLength = 16
            dcX808_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX808_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX808_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            Me.Columns.Add(dcX808_CodFis)
            dcX808_SubIns = New DataColumn("X808_SubIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX808_SubIns.MaxLength = 1
            dcX808_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX808_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX808_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            Me.Columns.Add(dcX808_SubIns)
            ' Date columns get no MaxLength, because that property applies only to string columns.
            ' Their width of 8 exists only in ExtLenCampoOrg and is counted in RetLenTab.
            dcX808_ImpDal = New DataColumn("X808_ImpDal", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX808_ImpDal.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX808_ImpDal.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX808_ImpDal.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_ImpDal.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_ImpDal.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            Me.Columns.Add(dcX808_ImpDal)
            dcX808_ImpAl = New DataColumn("X808_ImpAl", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX808_ImpAl.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX808_ImpAl.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX808_ImpAl.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_ImpAl.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_ImpAl.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            Me.Columns.Add(dcX808_ImpAl)
            ' A Boolean column is declared with width 1 in the layout.
            dcX808_Simulazione = New DataColumn("X808_Simulazione", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' A new row starts with False here. The typed setter stores DBNull for False, so the
            ' cell can hold either False or DBNull. The getter reads both as False, but a direct
            ' read of the cell tells them apart.
            dcX808_Simulazione.DefaultValue = False
            dcX808_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX808_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX808_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            Me.Columns.Add(dcX808_Simulazione)
            dcX808_TipoDich = New DataColumn("X808_TipoDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX808_TipoDich.MaxLength = 1
            ' TipoDich and CodEst are strings yet carry ExtTipoCampoOrg 2, the same code as the
            ' DateTime and Decimal columns, so the code does not follow the .NET type.
            dcX808_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX808_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX808_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            Me.Columns.Add(dcX808_TipoDich)
            dcX808_CodFisC = New DataColumn("X808_CodFisC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX808_CodFisC.MaxLength = 16
            dcX808_CodFisC.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX808_CodFisC.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX808_CodFisC.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_CodFisC.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_CodFisC.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE CONDOMINIO (CHIAVE)")
            Me.Columns.Add(dcX808_CodFisC)
            dcX808_CodFisF = New DataColumn("X808_CodFisF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX808_CodFisF.MaxLength = 16
            dcX808_CodFisF.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX808_CodFisF.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX808_CodFisF.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_CodFisF.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_CodFisF.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice fiscale")
            Me.Columns.Add(dcX808_CodFisF)
            ' A 45-character surname set through the typed property is stored as its first 40
            ' characters. The width of 40 here, the MaxLength and the Left call in the setter must
            ' stay equal.
            dcX808_Cognome = New DataColumn("X808_Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX808_Cognome.MaxLength = 40
            dcX808_Cognome.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX808_Cognome.ExtendedProperties.Add("ExtLenCampoOrg", 40)
            dcX808_Cognome.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_Cognome.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_Cognome.ExtendedProperties.Add("ExtDescrizioneOrg", "Cognome/Denominazione")
            Me.Columns.Add(dcX808_Cognome)
            dcX808_Nome = New DataColumn("X808_Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX808_Nome.MaxLength = 18
            dcX808_Nome.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX808_Nome.ExtendedProperties.Add("ExtLenCampoOrg", 18)
            dcX808_Nome.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_Nome.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_Nome.ExtendedProperties.Add("ExtDescrizioneOrg", "Nome")
            Me.Columns.Add(dcX808_Nome)
            dcX808_Sesso = New DataColumn("X808_Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX808_Sesso.MaxLength = 1
            dcX808_Sesso.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX808_Sesso.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX808_Sesso.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_Sesso.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_Sesso.ExtendedProperties.Add("ExtDescrizioneOrg", "Sesso (M/F)")
            Me.Columns.Add(dcX808_Sesso)
            dcX808_DatNas = New DataColumn("X808_DatNas", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX808_DatNas.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX808_DatNas.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX808_DatNas.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_DatNas.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_DatNas.ExtendedProperties.Add("ExtDescrizioneOrg", "Data di nascita (GGMMAAAA)")
            Me.Columns.Add(dcX808_DatNas)
            ' CodComNas, ComNas and ProNas each keep MaxLength equal to ExtLenCampoOrg (4, 28 and
            ' 2). A width change has to be made in both places, in the matching setter and in
            ' RetLenTab.
            dcX808_CodComNas = New DataColumn("X808_CodComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX808_CodComNas.MaxLength = 4
            dcX808_CodComNas.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX808_CodComNas.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX808_CodComNas.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_CodComNas.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_CodComNas.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
            Me.Columns.Add(dcX808_CodComNas)
            dcX808_ComNas = New DataColumn("X808_ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX808_ComNas.MaxLength = 28
            dcX808_ComNas.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX808_ComNas.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX808_ComNas.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_ComNas.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_ComNas.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune di nascita")
            Me.Columns.Add(dcX808_ComNas)
            dcX808_ProNas = New DataColumn("X808_ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX808_ProNas.MaxLength = 2
            dcX808_ProNas.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX808_ProNas.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX808_ProNas.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_ProNas.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_ProNas.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia di nascita")
            Me.Columns.Add(dcX808_ProNas)
            ' The purchases total is held as Decimal, with width 12 in the layout.
            dcX808_ImpAcq = New DataColumn("X808_ImpAcq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Decimal columns take no MaxLength, so nothing in the table limits the number of
            ' digits. The 12 is metadata only, and ExtLenDec 2 sits beside it for whatever reads
            ' the layout.
            dcX808_ImpAcq.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX808_ImpAcq.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX808_ImpAcq.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_ImpAcq.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_ImpAcq.ExtendedProperties.Add("ExtDescrizioneOrg", "Importo compl. acquisti beni servizi")
            Me.Columns.Add(dcX808_ImpAcq)
            ' CodEst is the last column added, so it gets the highest ordinal. A new column added
            ' after it would need its width added to RetLenTab.
            dcX808_CodEst = New DataColumn("X808_CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX808_CodEst.MaxLength = 3
            dcX808_CodEst.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX808_CodEst.ExtendedProperties.Add("ExtLenCampoOrg", 3)
            dcX808_CodEst.ExtendedProperties.Add("ExtLenDec", 2)
            dcX808_CodEst.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX808_CodEst.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice stato estero")
            Me.Columns.Add(dcX808_CodEst)
        End Sub 'InitClass

        ''' <summary>
        ''' Each Column property returns the field set in InitClass, and the row properties reach
        ''' their cells through these properties. A column added to InitClass therefore needs a
        ''' field, a property here, and a getter and setter in X808AC2Row.
        ''' </summary>
        Public ReadOnly Property X808_DB7402023TCOColumn() As DataColumn
            Get
                Return dcX808_DB7402023TCO
            End Get
        End Property
        Public ReadOnly Property X808_FLAGColumn() As DataColumn
            Get
                Return dcX808_FLAG
            End Get
        End Property
        Public ReadOnly Property X808_ChiaveColumn() As DataColumn
            Get
                Return dcX808_Chiave
            End Get
        End Property
        Public ReadOnly Property X808_CodFisColumn() As DataColumn
            Get
                Return dcX808_CodFis
            End Get
        End Property
        Public ReadOnly Property X808_SubInsColumn() As DataColumn
            Get
                Return dcX808_SubIns
            End Get
        End Property
        Public ReadOnly Property X808_ImpDalColumn() As DataColumn
            Get
                Return dcX808_ImpDal
            End Get
        End Property
        Public ReadOnly Property X808_ImpAlColumn() As DataColumn
            Get
                Return dcX808_ImpAl
            End Get
        End Property
        Public ReadOnly Property X808_SimulazioneColumn() As DataColumn
            Get
                Return dcX808_Simulazione
            End Get
        End Property
        Public ReadOnly Property X808_TipoDichColumn() As DataColumn
            Get
                Return dcX808_TipoDich
            End Get
        End Property
        Public ReadOnly Property X808_CodFisCColumn() As DataColumn
            Get
                Return dcX808_CodFisC
            End Get
        End Property
        Public ReadOnly Property X808_CodFisFColumn() As DataColumn
            Get
                Return dcX808_CodFisF
            End Get
        End Property
        Public ReadOnly Property X808_CognomeColumn() As DataColumn
            Get
                Return dcX808_Cognome
            End Get
        End Property
        Public ReadOnly Property X808_NomeColumn() As DataColumn
            Get
                Return dcX808_Nome
            End Get
        End Property
        Public ReadOnly Property X808_SessoColumn() As DataColumn
            Get
                Return dcX808_Sesso
            End Get
        End Property
        Public ReadOnly Property X808_DatNasColumn() As DataColumn
            Get
                Return dcX808_DatNas
            End Get
        End Property
        Public ReadOnly Property X808_CodComNasColumn() As DataColumn
            Get
                Return dcX808_CodComNas
            End Get
        End Property
        Public ReadOnly Property X808_ComNasColumn() As DataColumn
            Get
                Return dcX808_ComNas
            End Get
        End Property
        Public ReadOnly Property X808_ProNasColumn() As DataColumn
            Get
                Return dcX808_ProNas
            End Get
        End Property
        Public ReadOnly Property X808_ImpAcqColumn() As DataColumn
            Get
                Return dcX808_ImpAcq
            End Get
        End Property
        Public ReadOnly Property X808_CodEstColumn() As DataColumn
            Get
                Return dcX808_CodEst
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                ' Rows still holds rows that were marked Deleted but not yet accepted, so this
                ' count includes them.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Rows(index) throws when index is outside 0 to Count - 1.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As X808AC2Row
            Get
                ' The cast cannot fail, because NewRowFromBuilder creates every row as an
                ' X808AC2Row. A row that was marked Deleted is still returned, but reading its
                ' fields then throws.
                Return DirectCast(Rows(index), X808AC2Row)
            End Get

        End Property

        ''' <summary>
        ''' MyBase.Clone builds a new table with its own DataColumn objects. InitVars is called on
        ''' it before it is returned, ahead of any use of its typed column accessors.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The DirectCast relies on MyBase.Clone returning an instance of this same derived
            ' type. The clone has the same columns and extended properties but no rows.
            Dim cln As X808AC2DataTable = DirectCast(MyBase.Clone(), X808AC2DataTable)
            ' InitVars must run here, before the clone is returned to a caller that may read its
            ' typed column properties.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row belongs to
        ''' this table's schema but is not in Rows until AddX808AC2Row is called.
        ''' </summary>
        Public Function NewX808AC2Row() As X808AC2Row
            ' NewRow fills the row with the column defaults, for example False for
            ' X808_Simulazione. Every other column starts as DBNull because it has no default.
            Return DirectCast(Me.NewRow, X808AC2Row)
        End Function

        Public Sub RemoveX808AC2Row(ByVal row As X808AC2Row)
            ' Rows.Remove takes the row out of the table entirely instead of marking it Deleted. A
            ' later change-tracking pass will not see it as a deletion.
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub AddX808AC2Row(ByVal row As X808AC2Row)
            ' Rows.Add checks the row against the table's constraints, including MaxLength. It
            ' throws if the row belongs to another table or has already been added.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The enumeration yields DataRow objects, and each one can be cast to X808AC2Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator walks the live Rows collection. Adding or removing rows while it runs
            ' will invalidate it.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Every row this table creates is an X808AC2Row. Without this override, the DirectCast
        ''' calls in Item and NewX808AC2Row would fail.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The builder ties the new row to this table. That lets the row constructor read
            ' Me.Table and cast it to X808AC2DataTable.
            Return New X808AC2Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' GetRowType names the same type that NewRowFromBuilder creates, so the two must
            ' change together.
            Return GetType(X808AC2Row)
        End Function

        ''' <summary>
        ''' All metadata accessors read from the given column's ExtendedProperties. A column that
        ''' lacks the key gives Nothing, which CInt turns into 0.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                ' This accessor works on any DataColumn passed in, including one from another
                ' table. A Nothing argument throws NullReferenceException before the lookup.
                Return CInt(dc.ExtendedProperties("ExtTipoCampoOrg"))
            End Get
        End Property

        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                ' For the columns in InitClass, this returns the field width that RetLenTab adds
                ' up. For example, X808_Cognome gives 40 and X808_DB7402023TCO gives 0.
                Return CInt(dc.ExtendedProperties("ExtLenCampoOrg"))
            End Get
        End Property

        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                ' Every column built in InitClass gives 2 here.
                Return CInt(dc.ExtendedProperties("ExtLenDec"))
            End Get
        End Property

        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                ' Every column built in InitClass gives 0 here.
                Return CInt(dc.ExtendedProperties("ExtTipoValidita"))
            End Get
        End Property
        ''' <summary>
        ''' The record length for the fixed-length layout. It equals the sum of every ExtLenCampoOrg
        ''' added in InitClass: 0+1+2+16+1+8+8+1+1+16+16+40+18+1+8+4+28+2+12+3 = 186. Changing,
        ''' adding or removing a column length means changing this number too.
        ''' </summary>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                ' The constant does not read the columns, so it does not notice when a width in
                ' InitClass changes. Looping over Columns and adding ExtLenCampoOrg would give the
                ' same 186 for the current layout.
                Return 186
            End Get
        End Property


        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                ' A missing key gives Nothing from ExtendedProperties, and CStr passes that on as
                ' Nothing, not as an empty string.
                Return CStr(dc.ExtendedProperties("ExtDescrizioneOrg"))
            End Get
        End Property

    End Class 'X808AC2DataTable

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X808AC2Row
        Inherits DataRow

        ''' <summary>
        ''' Set once in the constructor and never reassigned here, so it always points to the table
        ''' that created the row.
        ''' </summary>
        Private dtX808AC2 As X808AC2DataTable

        ''' <summary>
        ''' The table is cached here as its typed form so each property can reach its DataColumn
        ''' without casting on every access. The builder attaches the row to its table before
        ''' Me.Table is read.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dtX808AC2 = DirectCast(Me.Table, X808AC2DataTable)
        End Sub
        Public Property X808_DB7402023TCO() As String
            Get
                ' Left truncates to the column length before storing, so an over-long value never
                ' hits the column's MaxLength check and is cut instead: a 20-character code keeps
                ' only its first 16. Values shorter than the limit are stored as given. Nothing
                ' and "" both compare equal to "" in Visual Basic, so both are stored as DBNull.
                Try
                    ' A DBNull cell cannot be cast to String and raises InvalidCastException. The
                    ' Catch turns that into "", so an empty cell and an empty string read the
                    ' same.
                    Return CType(Me(Me.dtX808AC2.X808_DB7402023TCOColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' Because an empty value is stored as DBNull, the getter can never return an empty
                ' string that was actually stored in the cell.
                If Value = "" Then
                    Me(Me.dtX808AC2.X808_DB7402023TCOColumn) = Convert.DBNull
                Else
                    ' Left with a length of 0 keeps no characters. A value such as "ABC" is
                    ' therefore stored as an empty string, not as DBNull, and reads back as "".
                    ' This matches the column's ExtLenCampoOrg of 0.
                    Me(Me.dtX808AC2.X808_DB7402023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property
        ''' <summary>
        ''' X808_FLAG, X808_Chiave, X808_CodFis, X808_SubIns, X808_TipoDich and X808_CodFisC all
        ''' follow the same pattern: "" reads for DBNull, DBNull is stored for "", and other text is
        ''' cut to the column width.
        ''' </summary>
        Public Property X808_FLAG() As String
            Get
                Try
                    ' Only InvalidCastException is caught. Other failures, such as reading a row
                    ' that was marked Deleted, still reach the caller.
                    Return CType(Me(Me.dtX808AC2.X808_FLAGColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX808AC2.X808_FLAGColumn) = Convert.DBNull
                Else
                    ' "XYZ" is stored as "X". The width of 1 matches MaxLength, so the column
                    ' check never throws on this path.
                    Me(Me.dtX808AC2.X808_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        Public Property X808_Chiave() As String
            Get
                Try
                    Return CType(Me(Me.dtX808AC2.X808_ChiaveColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX808AC2.X808_ChiaveColumn) = Convert.DBNull
                Else
                    ' A 5-character key such as "ABCDE" is stored as "AB". A single character is
                    ' stored as given, with no padding added here.
                    Me(Me.dtX808AC2.X808_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property
        Public Property X808_CodFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX808AC2.X808_CodFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX808AC2.X808_CodFisColumn) = Convert.DBNull
                Else
                    ' A 20-character code keeps its first 16 characters. Exactly 16 or fewer are
                    ' stored unchanged.
                    Me(Me.dtX808AC2.X808_CodFisColumn) = Left(Value, 16)
                End If
            End Set
        End Property
        Public Property X808_SubIns() As String
            Get
                Try
                    Return CType(Me(Me.dtX808AC2.X808_SubInsColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX808AC2.X808_SubInsColumn) = Convert.DBNull
                Else
                    Me(Me.dtX808AC2.X808_SubInsColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The DateTime properties use New DateTime(0), which is DateTime.MinValue, as their marker
        ''' for "no date" in both directions.
        ''' </summary>
        Public Property X808_ImpDal() As DateTime
            Get
                ' A DBNull cell fails the cast with InvalidCastException, so a missing date reads
                ' as New DateTime(0) rather than throwing.
                Try
                    ' A stored value that is a DateTime casts directly. Only DBNull, or another
                    ' type that cannot convert, goes to the Catch.
                    Return CType(Me(Me.dtX808AC2.X808_ImpDalColumn), DateTime)
                Catch e As InvalidCastException
                    Return New DateTime(0)
                End Try
            End Get
            Set(ByVal Value As DateTime)
                ' Setting DateTime.MinValue clears the cell to DBNull instead of storing that
                ' date. A later read then gives MinValue back through the Catch in the getter.
                If Value = New DateTime(0) Then
                    Me(Me.dtX808AC2.X808_ImpDalColumn) = Convert.DBNull
                Else
                    ' Any date other than New DateTime(0) is stored unchanged. The time part is
                    ' kept, even though the layout field has width 8.
                    Me(Me.dtX808AC2.X808_ImpDalColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Works the same as X808_ImpDal: MinValue and DBNull map to each other, and any other
        ''' date, including its time part, is stored as given.
        ''' </summary>
        Public Property X808_ImpAl() As DateTime
            Get
                Try
                    Return CType(Me(Me.dtX808AC2.X808_ImpAlColumn), DateTime)
                Catch e As InvalidCastException
                    Return New DateTime(0)
                End Try
            End Get
            Set(ByVal Value As DateTime)
                ' Writing New DateTime(0) stores DBNull, so the cell never holds MinValue itself.
                If Value = New DateTime(0) Then
                    Me(Me.dtX808AC2.X808_ImpAlColumn) = Convert.DBNull
                Else
                    Me(Me.dtX808AC2.X808_ImpAlColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' False is the "empty" value here. Writing False stores DBNull, and reading DBNull gives
        ''' False through the Catch.
        ''' </summary>
        Public Property X808_Simulazione() As Boolean
            Get
                Try
                    ' A cell that still holds the column default False casts directly. A cell
                    ' cleared to DBNull reaches False only through the exception path.
                    Return CType(Me(Me.dtX808AC2.X808_SimulazioneColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' After this branch the cell is DBNull, even though the column default is False.
                ' Code that checks IsNull on this column will see a difference between a new row
                ' and one set to False.
                If Value = False Then
                    Me(Me.dtX808AC2.X808_SimulazioneColumn) = Convert.DBNull
                Else
                    ' Only True is ever written as a value, so a stored Boolean in the cell is
                    ' True, unless it is the column default False from NewRow.
                    Me(Me.dtX808AC2.X808_SimulazioneColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The property type is String, even though the column metadata uses ExtTipoCampoOrg 2,
        ''' like the date columns. No conversion is done here.
        ''' </summary>
        Public Property X808_TipoDich() As String
            Get
                Try
                    Return CType(Me(Me.dtX808AC2.X808_TipoDichColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX808AC2.X808_TipoDichColumn) = Convert.DBNull
                Else
                    ' "AB" is stored as "A", matching the MaxLength of 1 given to this column in
                    ' InitClass.
                    Me(Me.dtX808AC2.X808_TipoDichColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' This is the condominium fiscal code from the column description, and it keeps the same
        ''' 16-character handling as X808_CodFis.
        ''' </summary>
        Public Property X808_CodFisC() As String
            Get
                Try
                    Return CType(Me(Me.dtX808AC2.X808_CodFisCColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX808AC2.X808_CodFisCColumn) = Convert.DBNull
                Else
                    ' Text longer than 16 characters is cut here, so the MaxLength of 16 set in
                    ' InitClass is never exceeded through this property.
                    Me(Me.dtX808AC2.X808_CodFisCColumn) = Left(Value, 16)
                End If
            End Set
        End Property
    End Class 'X808AC2Row

End Class 'dsTmpTraPF
