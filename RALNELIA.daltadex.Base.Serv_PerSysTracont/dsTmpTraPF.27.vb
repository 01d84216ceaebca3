' Defines a typed table for one fixed-width record layout and its row class. InitClass builds each
' DataColumn with a CLR type, a MaxLength on most text columns, and five extended properties that
' describe the field in the source record: a type code, a width, a decimals count, a validity code
' and a description. The table's read-only properties expose those columns and their extended
' properties, so callers can walk the fields generically. The row class caches its owning table
' and wraps each column in a typed property that maps DBNull to "" or Date(0) on read and back to
' DBNull on write.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraPF
    Inherits DataSetBase

    Partial Public Class X814RDDataTable
        Inherits DataTableBase
        Implements IEnumerable

        'Campi rilevati da X814 del tracciato 2023 (Adeguamento 4 Giugno 2024)

        Private Sub InitClass()

            ' Its ExtLenCampoOrg of 0 means this column adds nothing to the record width summed up
            ' in RetLenTab.
            dcX814_DB7402023TCO = New DataColumn("X814_DB7402023TCO", GetType(String), Nothing, MappingType.Element)
            ' These five key strings are the ones the ExtTipoCampoOrg, ExtLenCampoOrg, ExtLenDec,
            ' ExtTipoValidita and ExtDescrizioneOrg properties look up. If a key is renamed here
            ' but not there, those readers get Nothing, which the Integer ones turn into 0.
            dcX814_DB7402023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            dcX814_DB7402023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            dcX814_DB7402023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_DB7402023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_DB7402023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "QUADRO RD (Contabilita')")
            ' Columns are added in the order written, so each field's ordinal in Columns follows
            ' this sequence. Moving an Add shifts the index of every column after it.
            Columns.Add(dcX814_DB7402023TCO)

            'Campi rilevati da X814 del tracciato 2023 (Adeguamento 4 Giugno 2024)
            dcX814_FLAG = New DataColumn("X814_FLAG", GetType(String), Nothing, MappingType.Element)
            ' MaxLength equals ExtLenCampoOrg here. A DataColumn rejects a longer string with an
            ' ArgumentException, so the row setter cuts values with Left before storing them.
            dcX814_FLAG.MaxLength = 1
            dcX814_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            dcX814_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX814_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            Columns.Add(dcX814_FLAG)

            ' The two-character width is enforced both by MaxLength and by Left(value, 2) in the
            ' row setter.
            dcX814_Chiave = New DataColumn("X814_Chiave", GetType(String), Nothing, MappingType.Element)
            dcX814_Chiave.MaxLength = 2
            dcX814_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX814_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX814_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            Columns.Add(dcX814_Chiave)

            ' The setter keeps only the first 16 characters. A 20-character input is stored as its
            ' leading 16, which satisfies MaxLength.
            dcX814_CodFis = New DataColumn("X814_CodFis", GetType(String), Nothing, MappingType.Element)
            dcX814_CodFis.MaxLength = 16
            dcX814_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX814_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX814_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            Columns.Add(dcX814_CodFis)

            ' This is a one-character text column. The row setter stores Left(value, 1), so "AB"
            ' is saved as "A".
            dcX814_SubIns = New DataColumn("X814_SubIns", GetType(String), Nothing, MappingType.Element)
            dcX814_SubIns.MaxLength = 1
            dcX814_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX814_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX814_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            Columns.Add(dcX814_SubIns)

            ' This Date column is given a width of 8 in the record but no MaxLength, because
            ' MaxLength applies only to String columns. Eight characters of the 182 come from each
            ' such date field.
            dcX814_ImpDal = New DataColumn("X814_ImpDal", GetType(Date), Nothing, MappingType.Element)
            dcX814_ImpDal.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX814_ImpDal.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX814_ImpDal.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_ImpDal.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_ImpDal.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            Columns.Add(dcX814_ImpDal)

            ' This is the same Date arrangement as the column above. Together, ImpDal, ImpAl and
            ' DatCessAtt account for 24 of the 182 characters.
            dcX814_ImpAl = New DataColumn("X814_ImpAl", GetType(Date), Nothing, MappingType.Element)
            dcX814_ImpAl.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX814_ImpAl.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX814_ImpAl.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_ImpAl.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_ImpAl.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            Columns.Add(dcX814_ImpAl)

            ' With DefaultValue False, a row created by NewX814RDRow starts with False here
            ' instead of DBNull. The flag still occupies one character of record width.
            dcX814_Simulazione = New DataColumn("X814_Simulazione", GetType(Boolean), Nothing, MappingType.Element)
            dcX814_Simulazione.DefaultValue = False
            dcX814_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX814_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX814_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            Columns.Add(dcX814_Simulazione)

            ' This is a String column holding one character. Its ExtTipoCampoOrg code is 2, unlike
            ' the 4 used on most other text columns.
            dcX814_TipoDich = New DataColumn("X814_TipoDich", GetType(String), Nothing, MappingType.Element)
            dcX814_TipoDich.MaxLength = 1
            dcX814_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX814_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX814_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            Columns.Add(dcX814_TipoDich)

            ' This Boolean flag defaults to False, so new rows never hold DBNull here unless it is
            ' assigned explicitly.
            dcX814_RipCodif = New DataColumn("X814_RipCodif", GetType(Boolean), Nothing, MappingType.Element)
            dcX814_RipCodif.DefaultValue = False
            dcX814_RipCodif.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX814_RipCodif.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX814_RipCodif.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_RipCodif.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_RipCodif.ExtendedProperties.Add("ExtDescrizioneOrg", "Barrare con X per rip. Descrizione")
            Columns.Add(dcX814_RipCodif)

            ' At 46 characters, this is the widest field. It supplies 46 of the 182 summed in
            ' RetLenTab.
            dcX814_DesAtNew = New DataColumn("X814_DesAtNew", GetType(String), Nothing, MappingType.Element)
            dcX814_DesAtNew.MaxLength = 46
            dcX814_DesAtNew.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX814_DesAtNew.ExtendedProperties.Add("ExtLenCampoOrg", 46)
            dcX814_DesAtNew.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_DesAtNew.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_DesAtNew.ExtendedProperties.Add("ExtDescrizioneOrg", "RD1  Descrizione attivita'")
            Columns.Add(dcX814_DesAtNew)

            dcX814_CodifNew = New DataColumn("X814_CodifNew", GetType(String), Nothing, MappingType.Element)
            dcX814_CodifNew.MaxLength = 6
            dcX814_CodifNew.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX814_CodifNew.ExtendedProperties.Add("ExtLenCampoOrg", 6)
            dcX814_CodifNew.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_CodifNew.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_CodifNew.ExtendedProperties.Add("ExtDescrizioneOrg", "RD1  Codice attivita'")
            Columns.Add(dcX814_CodifNew)

            ' This Date column follows the same pattern: width 8, no MaxLength, and no
            ' DefaultValue, so new rows hold DBNull here.
            dcX814_DatCessAtt = New DataColumn("X814_DatCessAtt", GetType(Date), Nothing, MappingType.Element)
            dcX814_DatCessAtt.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX814_DatCessAtt.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX814_DatCessAtt.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_DatCessAtt.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_DatCessAtt.ExtendedProperties.Add("ExtDescrizioneOrg", "Data cessata attivita' (GGMMAAAA)")
            Columns.Add(dcX814_DatCessAtt)

            ' This is another one-character Boolean flag defaulting to False.
            dcX814_BarCon = New DataColumn("X814_BarCon", GetType(Boolean), Nothing, MappingType.Element)
            dcX814_BarCon.DefaultValue = False
            dcX814_BarCon.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX814_BarCon.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX814_BarCon.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_BarCon.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_BarCon.ExtendedProperties.Add("ExtDescrizioneOrg", "(X)  Azienda coniugale")
            Columns.Add(dcX814_BarCon)

            dcX814_BarFam = New DataColumn("X814_BarFam", GetType(Boolean), Nothing, MappingType.Element)
            dcX814_BarFam.DefaultValue = False
            dcX814_BarFam.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX814_BarFam.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX814_BarFam.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_BarFam.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_BarFam.ExtendedProperties.Add("ExtDescrizioneOrg", "(X)  Impresa familiare")
            Columns.Add(dcX814_BarFam)

            ' The eight Decimal columns each declare width 10 with ExtLenDec 2: D10Agri, D10Prod,
            ' D10Forn, D10EnergiaRinnov, D10Enoturismo, D10CommPiante, S32CompPositivi and
            ' S32CompNegativi. Together they make 80 of the 182 characters.
            dcX814_D10Agri = New DataColumn("X814_D10Agri", GetType(Decimal), Nothing, MappingType.Element)
            dcX814_D10Agri.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX814_D10Agri.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX814_D10Agri.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_D10Agri.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_D10Agri.ExtendedProperties.Add("ExtDescrizioneOrg", "RD10 Agriturismo")
            Columns.Add(dcX814_D10Agri)

            dcX814_D10Prod = New DataColumn("X814_D10Prod", GetType(Decimal), Nothing, MappingType.Element)
            dcX814_D10Prod.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX814_D10Prod.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX814_D10Prod.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_D10Prod.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_D10Prod.ExtendedProperties.Add("ExtDescrizioneOrg", "RD10 Produzione di beni")
            Columns.Add(dcX814_D10Prod)

            dcX814_D10Forn = New DataColumn("X814_D10Forn", GetType(Decimal), Nothing, MappingType.Element)
            dcX814_D10Forn.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX814_D10Forn.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX814_D10Forn.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_D10Forn.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_D10Forn.ExtendedProperties.Add("ExtDescrizioneOrg", "RD10 Fornitura di servizi")
            Columns.Add(dcX814_D10Forn)

            dcX814_D10EnergiaRinnov = New DataColumn("X814_D10EnergiaRinnov", GetType(Decimal), Nothing, MappingType.Element)
            dcX814_D10EnergiaRinnov.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX814_D10EnergiaRinnov.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX814_D10EnergiaRinnov.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_D10EnergiaRinnov.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_D10EnergiaRinnov.ExtendedProperties.Add("ExtDescrizioneOrg", "RD10 Energia da fonti rinnovabili")
            Columns.Add(dcX814_D10EnergiaRinnov)

            ' This Boolean is added between the D10 columns, so the D10 fields after it do not
            ' have consecutive ordinals with the earlier ones.
            dcX814_S32PossessoDoc = New DataColumn("X814_S32PossessoDoc", GetType(Boolean), Nothing, MappingType.Element)
            dcX814_S32PossessoDoc.DefaultValue = False
            dcX814_S32PossessoDoc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX814_S32PossessoDoc.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX814_S32PossessoDoc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_S32PossessoDoc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_S32PossessoDoc.ExtendedProperties.Add("ExtDescrizioneOrg", "RS32 Barr. Possesso documentazione(X)")
            Columns.Add(dcX814_S32PossessoDoc)

            ' The two S32 amount columns are added next to each other, so their ordinals are
            ' adjacent.
            dcX814_S32CompPositivi = New DataColumn("X814_S32CompPositivi", GetType(Decimal), Nothing, MappingType.Element)
            dcX814_S32CompPositivi.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX814_S32CompPositivi.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX814_S32CompPositivi.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_S32CompPositivi.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_S32CompPositivi.ExtendedProperties.Add("ExtDescrizioneOrg", "RS32 Componenti positivi")
            Columns.Add(dcX814_S32CompPositivi)

            dcX814_S32CompNegativi = New DataColumn("X814_S32CompNegativi", GetType(Decimal), Nothing, MappingType.Element)
            dcX814_S32CompNegativi.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX814_S32CompNegativi.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX814_S32CompNegativi.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_S32CompNegativi.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_S32CompNegativi.ExtendedProperties.Add("ExtDescrizioneOrg", "RS32 Componenti negativi")
            Columns.Add(dcX814_S32CompNegativi)

            ' This column is added after the S32 columns. It therefore comes later in Columns than
            ' the other D10 amounts, even though it belongs to the same D10 group by name.
            dcX814_D10Enoturismo = New DataColumn("X814_D10Enoturismo", GetType(Decimal), Nothing, MappingType.Element)
            dcX814_D10Enoturismo.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX814_D10Enoturismo.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX814_D10Enoturismo.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_D10Enoturismo.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_D10Enoturismo.ExtendedProperties.Add("ExtDescrizioneOrg", "RD10 Enoturismo")
            Columns.Add(dcX814_D10Enoturismo)

            dcX814_D10CommPiante = New DataColumn("X814_D10CommPiante", GetType(Decimal), Nothing, MappingType.Element)
            dcX814_D10CommPiante.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX814_D10CommPiante.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX814_D10CommPiante.ExtendedProperties.Add("ExtLenDec", 2)
            dcX814_D10CommPiante.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX814_D10CommPiante.ExtendedProperties.Add("ExtDescrizioneOrg", "RD10 Commercio di piante")
            Columns.Add(dcX814_D10CommPiante)

        End Sub 'InitClass


        ''' <summary>
        ''' Each Column property returns the field set in InitClass. Before InitClass has run, the
        ''' field still holds Nothing.
        ''' </summary>
        Public ReadOnly Property X814_DB7402023TCOColumn() As DataColumn
            Get
                Return dcX814_DB7402023TCO
            End Get
        End Property

        Public ReadOnly Property X814_FLAGColumn() As DataColumn
            Get
                Return dcX814_FLAG
            End Get
        End Property

        Public ReadOnly Property X814_ChiaveColumn() As DataColumn
            Get
                Return dcX814_Chiave
            End Get
        End Property

        Public ReadOnly Property X814_CodFisColumn() As DataColumn
            Get
                Return dcX814_CodFis
            End Get
        End Property

        Public ReadOnly Property X814_SubInsColumn() As DataColumn
            Get
                Return dcX814_SubIns
            End Get
        End Property

        Public ReadOnly Property X814_ImpDalColumn() As DataColumn
            Get
                Return dcX814_ImpDal
            End Get
        End Property

        Public ReadOnly Property X814_ImpAlColumn() As DataColumn
            Get
                Return dcX814_ImpAl
            End Get
        End Property

        Public ReadOnly Property X814_SimulazioneColumn() As DataColumn
            Get
                Return dcX814_Simulazione
            End Get
        End Property

        Public ReadOnly Property X814_TipoDichColumn() As DataColumn
            Get
                Return dcX814_TipoDich
            End Get
        End Property

        Public ReadOnly Property X814_RipCodifColumn() As DataColumn
            Get
                Return dcX814_RipCodif
            End Get
        End Property

        Public ReadOnly Property X814_DesAtNewColumn() As DataColumn
            Get
                Return dcX814_DesAtNew
            End Get
        End Property

        Public ReadOnly Property X814_CodifNewColumn() As DataColumn
            Get
                Return dcX814_CodifNew
            End Get
        End Property

        Public ReadOnly Property X814_DatCessAttColumn() As DataColumn
            Get
                Return dcX814_DatCessAtt
            End Get
        End Property

        Public ReadOnly Property X814_BarConColumn() As DataColumn
            Get
                Return dcX814_BarCon
            End Get
        End Property

        Public ReadOnly Property X814_BarFamColumn() As DataColumn
            Get
                Return dcX814_BarFam
            End Get
        End Property

        Public ReadOnly Property X814_D10AgriColumn() As DataColumn
            Get
                Return dcX814_D10Agri
            End Get
        End Property

        Public ReadOnly Property X814_D10ProdColumn() As DataColumn
            Get
                Return dcX814_D10Prod
            End Get
        End Property

        Public ReadOnly Property X814_D10FornColumn() As DataColumn
            Get
                Return dcX814_D10Forn
            End Get
        End Property

        Public ReadOnly Property X814_D10EnergiaRinnovColumn() As DataColumn
            Get
                Return dcX814_D10EnergiaRinnov
            End Get
        End Property

        Public ReadOnly Property X814_S32PossessoDocColumn() As DataColumn
            Get
                Return dcX814_S32PossessoDoc
            End Get
        End Property

        Public ReadOnly Property X814_S32CompPositiviColumn() As DataColumn
            Get
                Return dcX814_S32CompPositivi
            End Get
        End Property

        Public ReadOnly Property X814_S32CompNegativiColumn() As DataColumn
            Get
                Return dcX814_S32CompNegativi
            End Get
        End Property

        Public ReadOnly Property X814_D10EnoturismoColumn() As DataColumn
            Get
                Return dcX814_D10Enoturismo
            End Get
        End Property

        Public ReadOnly Property X814_D10CommPianteColumn() As DataColumn
            Get
                Return dcX814_D10CommPiante
            End Get
        End Property

        ''' <summary>
        ''' This counts every row in Rows, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' This is the default indexer, so table(i) returns a typed row. An index outside 0 to
        ''' Count - 1 throws from the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property X814RDRow(ByVal index As Integer) As X814RDRow
            Get
                Return CType(Rows(index), X814RDRow)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies the schema without the data. InitVars then runs on the copy before
        ''' the copy is returned, so the copy's own state is set up before callers use it.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As X814RDDataTable
            cln = CType(MyBase.Clone, X814RDDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast to X814RDRow succeeds. The new row
        ''' carries the column defaults but stays detached until AddX814RDRow is called.
        ''' </summary>
        Public Function NewX814RDRow() As X814RDRow
            Return CType(NewRow, X814RDRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection instead of marking it Deleted. Because
        ''' of that, it will not show up as a deletion in GetChanges.
        ''' </summary>
        Public Sub RemoveX814RDRow(ByVal row As X814RDRow)
            Rows.Remove(row)
        End Sub 'Remove

        ''' <summary>
        ''' This attaches a row made by NewX814RDRow. A row that belongs to another table, or that
        ''' is already in this one, makes Rows.Add throw.
        ''' </summary>
        Public Sub AddX814RDRow(ByVal row As X814RDRow)
            Rows.Add(row)
        End Sub 'Add

        ''' <summary>
        ''' This lets For Each walk the rows directly over the table. The items come out as Object
        ''' and must be cast to X814RDRow.
        ''' </summary>
        Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return (Rows.GetEnumerator)
        End Function 'GetEnumerator

        ''' <summary>
        ''' DataTable calls this whenever it builds a row, which is why every row of this table is
        ''' an X814RDRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New X814RDRow(builder)
        End Function 'NewRowFromBuilder

        ''' <summary>
        ''' DataTable uses this type when it creates row arrays, for example the result of Select,
        ''' so those arrays can be cast to X814RDRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X814RDRow)
        End Function

        ''' <summary>
        ''' ExtendedProperties.Item returns Object, which is converted to Integer on return. A
        ''' column without the key yields Nothing, which converts to 0.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties.Item("ExtTipoCampoOrg")
            End Get
        End Property

        ''' <summary>
        ''' For string columns, this value equals MaxLength. For the Date and Decimal columns, it is
        ''' the only width information the column carries.
        ''' </summary>
        Public ReadOnly Property ExtLenCampoOrg(dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties.Item("ExtLenCampoOrg")
            End Get
        End Property

        ''' <summary>
        ''' Every column in InitClass registers 2 here, so this returns 2 for any of them.
        ''' </summary>
        Public ReadOnly Property ExtLenDec(dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties.Item("ExtLenDec")
            End Get
        End Property

        ''' <summary>
        ''' Every column in InitClass registers 0 here.
        ''' </summary>
        Public ReadOnly Property ExtTipoValidita(dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties.Item("ExtTipoValidita")
            End Get
        End Property

        ''' <summary>
        ''' 182 is the sum of the ExtLenCampoOrg values in InitClass: 0 + 1 + 2 + 16 + 1 + 8 + 8 + 1
        ''' + 1 + 1 + 46 + 6 + 8 + 1 + 1 + 40 + 1 + 10 + 10 + 10 + 10. Adding or resizing a column
        ''' means this constant must change with it.
        ''' </summary>
        Public ReadOnly Property RetLenTab As Integer
            Get
                'Ritorna la lunghezza totale della tabella intesa come lunghezza tracciato
                RetLenTab = 182
            End Get
        End Property

        ''' <summary>
        ''' This returns the field description as registered. A column without the key yields
        ''' Nothing rather than "".
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(dc As DataColumn) As String
            Get
                Return dc.ExtendedProperties.Item("ExtDescrizioneOrg")
            End Get
        End Property

    End Class


    <DebuggerStepThrough()>
    Partial Public Class X814RDRow
        Inherits DataRow

        ''' <summary>
        ''' This field holds the owning table, cast once so that each property getter and setter can
        ''' reach the typed Column properties without casting again.
        ''' </summary>
        Private dtX814RD As X814RDDataTable

        ''' <summary>
        ''' The builder is supplied only by NewRowFromBuilder, so Me.Table is always an
        ''' X814RDDataTable and the cast succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dtX814RD = CType(Me.Table, X814RDDataTable)
        End Sub

        Public Property X814_DB7402023TCO() As String
            Get
                ' A DBNull cell cannot be cast to String and throws InvalidCastException. The
                ' Catch turns that case into "", so callers never see DBNull.
                Try
                    Return CType(Me(dtX814RD.X814_DB7402023TCOColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' In Visual Basic, Nothing = "" is True, so both Nothing and "" are stored as
                ' DBNull. This mirrors the getter, which returns "" for DBNull.
                If value = "" Then
                    Me(dtX814RD.X814_DB7402023TCOColumn) = Convert.DBNull
                Else
                    Me(dtX814RD.X814_DB7402023TCOColumn) = Left(value, 0)
                End If
            End Set
        End Property

        'Campi rilevati da X814 del tracciato 2023 (Adeguamento 4 Giugno 2024)
        Public Property X814_FLAG() As String
            Get
                Try
                    Return CType(Me(dtX814RD.X814_FLAGColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' An empty value clears the cell to DBNull. Otherwise, Left(value, 1) keeps the
                ' string within the one-character MaxLength.
                If value = "" Then
                    Me(dtX814RD.X814_FLAGColumn) = Convert.DBNull
                Else
                    Me(dtX814RD.X814_FLAGColumn) = Left(value, 1)
                End If
            End Set
        End Property

        Public Property X814_Chiave() As String
            Get
                Try
                    Return CType(Me(dtX814RD.X814_ChiaveColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' Any value longer than two characters is shortened. "ABC" is stored as "AB".
                If value = "" Then
                    Me(dtX814RD.X814_ChiaveColumn) = Convert.DBNull
                Else
                    Me(dtX814RD.X814_ChiaveColumn) = Left(value, 2)
                End If
            End Set
        End Property

        Public Property X814_CodFis() As String
            Get
                Try
                    Return CType(Me(dtX814RD.X814_CodFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' Clearing the value writes DBNull, which the getter will report back as "".
                If value = "" Then
                    Me(dtX814RD.X814_CodFisColumn) = Convert.DBNull
                Else
                    Me(dtX814RD.X814_CodFisColumn) = Left(value, 16)
                End If
            End Set
        End Property

        Public Property X814_SubIns() As String
            Get
                Try
                    Return CType(Me(dtX814RD.X814_SubInsColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' This follows the same pattern: an empty value becomes DBNull, and anything else
                ' is cut to one character.
                If value = "" Then
                    Me(dtX814RD.X814_SubInsColumn) = Convert.DBNull
                Else
                    Me(dtX814RD.X814_SubInsColumn) = Left(value, 1)
                End If
            End Set
        End Property

        Public Property X814_ImpDal() As Date
            Get
                ' DBNull cannot be cast to Date, so a missing value comes back as New Date(0),
                ' which is Date.MinValue.
                Try
                    Return CType(Me(dtX814RD.X814_ImpDalColumn), Date)
                Catch e As InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                ' Date.MinValue is treated as "no date" and stored as DBNull. That value therefore
                ' round-trips through the getter's Catch branch.
                If value = New Date(0) Then
                    Me(dtX814RD.X814_ImpDalColumn) = Convert.DBNull
                Else
                    Me(dtX814RD.X814_ImpDalColumn) = value
                End If
            End Set
        End Property

    End Class

End Class
