Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraPF
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X815LMDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each ...Column property returns this instance's own DataColumn object. The row
        ''' properties read and write through these same objects. Use them for IsNull checks and for
        ''' the Ext... metadata lookups.
        ''' </summary>
        Public ReadOnly Property X815_DB7402023TCOColumn() As DataColumn
            Get
                ' Each column property reads its field on every call and builds nothing. The field
                ' is Nothing until it has been set on this instance. The row properties hand the
                ' returned object straight to the row indexer, so the table's fields must be set
                ' before any row property runs.
                Return Me.dcX815_DB7402023TCO
            End Get
        End Property
        
        ''' <summary>
        ''' This column sits behind the X815_FLAG row property, which keeps one character. The
        ''' getter returns "" for a null column, so IsNull on this column is the direct way to see
        ''' that the flag was never set.
        ''' </summary>
        Public ReadOnly Property X815_FLAGColumn() As DataColumn
            Get
                Return Me.dcX815_FLAG
            End Get
        End Property
        
        ''' <summary>
        ''' The X815_Chiave setter cuts text to 2 characters before it writes this column. A write
        ''' made straight through the row indexer with this column skips that cut and stores the
        ''' text whole.
        ''' </summary>
        Public ReadOnly Property X815_ChiaveColumn() As DataColumn
            Get
                Return Me.dcX815_Chiave
            End Get
        End Property
        
        ''' <summary>
        ''' The X815_CodFis setter keeps 16 characters because that number is written into the
        ''' setter itself. The setter does not read ExtLenCampoOrg for this column, so changing the
        ''' column's metadata does not change what gets stored.
        ''' </summary>
        Public ReadOnly Property X815_CodFisColumn() As DataColumn
            Get
                Return Me.dcX815_CodFis
            End Get
        End Property
        
        ''' <summary>
        ''' This column sits behind X815_SubIns, whose setter keeps one character: "XY" is stored as
        ''' "X".
        ''' </summary>
        Public ReadOnly Property X815_SubInsColumn() As DataColumn
            Get
                Return Me.dcX815_SubIns
            End Get
        End Property
        
        ''' <summary>
        ''' This Date column sits behind X815_ImpDal. IsNull on it shows an empty date directly.
        ''' Otherwise the caller has to compare the getter's result with #1/1/0001#, the value the
        ''' getter returns for null.
        ''' </summary>
        Public ReadOnly Property X815_ImpDalColumn() As DataColumn
            Get
                Return Me.dcX815_ImpDal
            End Get
        End Property
        
        ''' <summary>
        ''' This property returns its own field, separate from ImpDalColumn. The row properties
        ''' write the two dates one at a time, and nothing in them compares one date with the other.
        ''' </summary>
        Public ReadOnly Property X815_ImpAlColumn() As DataColumn
            Get
                Return Me.dcX815_ImpAl
            End Get
        End Property
        
        ''' <summary>
        ''' This Boolean column sits behind X815_Simulazione. The setter stores only True or DBNull,
        ''' so a row filter finds the set rows by testing for True and finds the False rows by
        ''' testing IS NULL.
        ''' </summary>
        Public ReadOnly Property X815_SimulazioneColumn() As DataColumn
            Get
                Return Me.dcX815_Simulazione
            End Get
        End Property
        
        Public ReadOnly Property X815_TipoDichColumn() As DataColumn
            Get
                Return Me.dcX815_TipoDich
            End Get
        End Property
        
        ''' <summary>
        ''' The row properties X815_Impresa, X815_Autonomo, X815_ImpFamBar, X815_BarCon and
        ''' X815_RipCodif write these columns with the same rule: True is stored and False becomes
        ''' DBNull.
        ''' </summary>
        Public ReadOnly Property X815_ImpresaColumn() As DataColumn
            Get
                Return Me.dcX815_Impresa
            End Get
        End Property
        
        Public ReadOnly Property X815_AutonomoColumn() As DataColumn
            Get
                Return Me.dcX815_Autonomo
            End Get
        End Property
        
        Public ReadOnly Property X815_ImpFamBarColumn() As DataColumn
            Get
                Return Me.dcX815_ImpFamBar
            End Get
        End Property
        
        Public ReadOnly Property X815_BarConColumn() As DataColumn
            Get
                Return Me.dcX815_BarCon
            End Get
        End Property
        
        Public ReadOnly Property X815_RipCodifColumn() As DataColumn
            Get
                Return Me.dcX815_RipCodif
            End Get
        End Property
        
        ''' <summary>
        ''' This column sits behind X815_LM1, whose setter keeps 6 characters. For example,
        ''' "ABCDEFGH" is stored as "ABCDEF".
        ''' </summary>
        Public ReadOnly Property X815_LM1Column() As DataColumn
            Get
                Return Me.dcX815_LM1
            End Get
        End Property
        
        Public ReadOnly Property X815_DesAtColumn() As DataColumn
            Get
                Return Me.dcX815_DesAt
            End Get
        End Property
        
        Public ReadOnly Property X815_LM1DatCesAttColumn() As DataColumn
            Get
                Return Me.dcX815_LM1DatCesAtt
            End Get
        End Property
        
        Public ReadOnly Property X815_Filler02Column() As DataColumn
            Get
                Return Me.dcX815_Filler02
            End Get
        End Property
        
        Public ReadOnly Property X815_RipRimFinColumn() As DataColumn
            Get
                Return Me.dcX815_RipRimFin
            End Get
        End Property
        
        Public ReadOnly Property X815_LM3DaContabColumn() As DataColumn
            Get
                Return Me.dcX815_LM3DaContab
            End Get
        End Property
        
        Public ReadOnly Property X815_LM5_AltCompNegColumn() As DataColumn
            Get
                Return Me.dcX815_LM5_AltCompNeg
            End Get
        End Property
        
        Public ReadOnly Property X815_LM5_L208Column() As DataColumn
            Get
                Return Me.dcX815_LM5_L208
            End Get
        End Property
        
        Public ReadOnly Property X815_LM5_Comma8Column() As DataColumn
            Get
                Return Me.dcX815_LM5_Comma8
            End Get
        End Property
        
        Public ReadOnly Property X815_LM5_Comma9Column() As DataColumn
            Get
                Return Me.dcX815_LM5_Comma9
            End Get
        End Property
        
        Public ReadOnly Property X815_LM5_Comma10Column() As DataColumn
            Get
                Return Me.dcX815_LM5_Comma10
            End Get
        End Property
        
        Public ReadOnly Property X815_LM07_AltriColumn() As DataColumn
            Get
                Return Me.dcX815_LM07_Altri
            End Get
        End Property
        
        Public ReadOnly Property X815_Impresa_IIColumn() As DataColumn
            Get
                Return Me.dcX815_Impresa_II
            End Get
        End Property
        
        Public ReadOnly Property X815_Autonomo_IIColumn() As DataColumn
            Get
                Return Me.dcX815_Autonomo_II
            End Get
        End Property
        
        Public ReadOnly Property X815_ImpFamBar_IIColumn() As DataColumn
            Get
                Return Me.dcX815_ImpFamBar_II
            End Get
        End Property
        
        Public ReadOnly Property X815_LM22c1Column() As DataColumn
            Get
                Return Me.dcX815_LM22c1
            End Get
        End Property
        
        Public ReadOnly Property X815_LM22c3Column() As DataColumn
            Get
                Return Me.dcX815_LM22c3
            End Get
        End Property
        
        Public ReadOnly Property X815_LM23c1Column() As DataColumn
            Get
                Return Me.dcX815_LM23c1
            End Get
        End Property
        
        Public ReadOnly Property X815_LM23c3Column() As DataColumn
            Get
                Return Me.dcX815_LM23c3
            End Get
        End Property
        
        Public ReadOnly Property X815_LM24c1Column() As DataColumn
            Get
                Return Me.dcX815_LM24c1
            End Get
        End Property
        
        Public ReadOnly Property X815_LM24c3Column() As DataColumn
            Get
                Return Me.dcX815_LM24c3
            End Get
        End Property
        
        Public ReadOnly Property X815_LM25c1Column() As DataColumn
            Get
                Return Me.dcX815_LM25c1
            End Get
        End Property
        
        Public ReadOnly Property X815_LM25c3Column() As DataColumn
            Get
                Return Me.dcX815_LM25c3
            End Get
        End Property
        
        Public ReadOnly Property X815_LM26c1Column() As DataColumn
            Get
                Return Me.dcX815_LM26c1
            End Get
        End Property
        
        Public ReadOnly Property X815_LM26c3Column() As DataColumn
            Get
                Return Me.dcX815_LM26c3
            End Get
        End Property
        
        Public ReadOnly Property X815_LM27c1Column() As DataColumn
            Get
                Return Me.dcX815_LM27c1
            End Get
        End Property
        
        Public ReadOnly Property X815_LM27c3Column() As DataColumn
            Get
                Return Me.dcX815_LM27c3
            End Get
        End Property
        
        Public ReadOnly Property X815_LM35_AltContrColumn() As DataColumn
            Get
                Return Me.dcX815_LM35_AltContr
            End Get
        End Property
        
        ''' <summary>
        ''' Each _2 property returns its own field, named with the _2 suffix, and not the field of
        ''' the property with the same name and no suffix. Code that handles both sets has to name
        ''' each column on its own.
        ''' </summary>
        Public ReadOnly Property X815_Impresa_II_2Column() As DataColumn
            Get
                Return Me.dcX815_Impresa_II_2
            End Get
        End Property
        
        Public ReadOnly Property X815_Autonomo_II_2Column() As DataColumn
            Get
                Return Me.dcX815_Autonomo_II_2
            End Get
        End Property
        
        Public ReadOnly Property X815_ImpFamBar_II_2Column() As DataColumn
            Get
                Return Me.dcX815_ImpFamBar_II_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM22c1_2Column() As DataColumn
            Get
                Return Me.dcX815_LM22c1_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM22c3_2Column() As DataColumn
            Get
                Return Me.dcX815_LM22c3_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM23c1_2Column() As DataColumn
            Get
                Return Me.dcX815_LM23c1_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM23c3_2Column() As DataColumn
            Get
                Return Me.dcX815_LM23c3_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM24c1_2Column() As DataColumn
            Get
                Return Me.dcX815_LM24c1_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM24c3_2Column() As DataColumn
            Get
                Return Me.dcX815_LM24c3_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM25c1_2Column() As DataColumn
            Get
                Return Me.dcX815_LM25c1_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM25c3_2Column() As DataColumn
            Get
                Return Me.dcX815_LM25c3_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM26c1_2Column() As DataColumn
            Get
                Return Me.dcX815_LM26c1_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM26c3_2Column() As DataColumn
            Get
                Return Me.dcX815_LM26c3_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM27c1_2Column() As DataColumn
            Get
                Return Me.dcX815_LM27c1_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM27c3_2Column() As DataColumn
            Get
                Return Me.dcX815_LM27c3_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM35_AltContr_2Column() As DataColumn
            Get
                Return Me.dcX815_LM35_AltContr_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c2_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c2_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c3Column() As DataColumn
            Get
                Return Me.dcX815_LM40c3
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c4_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c4_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c5_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c5_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c6_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c6_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c7_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c7_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c8_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c8_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c9_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c9_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c10_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c10_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c11_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c11_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c40_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c40_Man
            End Get
        End Property
        
        ''' <summary>
        ''' These columns are reached only through their fields, like every other column property
        ''' here. Their metadata comes from the Ext lookups below, which read the column's
        ''' ExtendedProperties.
        ''' </summary>
        Public ReadOnly Property X815_S25_c1NumColumn() As DataColumn
            Get
                Return Me.dcX815_S25_c1Num
            End Get
        End Property
        
        Public ReadOnly Property X815_S25_c2ImpColumn() As DataColumn
            Get
                Return Me.dcX815_S25_c2Imp
            End Get
        End Property
        
        Public ReadOnly Property X815_S25_c3NumColumn() As DataColumn
            Get
                Return Me.dcX815_S25_c3Num
            End Get
        End Property
        
        Public ReadOnly Property X815_S25_c4ImpColumn() As DataColumn
            Get
                Return Me.dcX815_S25_c4Imp
            End Get
        End Property
        
        Public ReadOnly Property X815_S26_c1NumColumn() As DataColumn
            Get
                Return Me.dcX815_S26_c1Num
            End Get
        End Property
        
        Public ReadOnly Property X815_S26_c2ImpColumn() As DataColumn
            Get
                Return Me.dcX815_S26_c2Imp
            End Get
        End Property
        
        Public ReadOnly Property X815_S26_c3NumColumn() As DataColumn
            Get
                Return Me.dcX815_S26_c3Num
            End Get
        End Property
        
        Public ReadOnly Property X815_S26_c4ImpColumn() As DataColumn
            Get
                Return Me.dcX815_S26_c4Imp
            End Get
        End Property
        
        Public ReadOnly Property X815_S32PossessoDocColumn() As DataColumn
            Get
                Return Me.dcX815_S32PossessoDoc
            End Get
        End Property
        
        Public ReadOnly Property X815_S32CompPositiviColumn() As DataColumn
            Get
                Return Me.dcX815_S32CompPositivi
            End Get
        End Property
        
        Public ReadOnly Property X815_S32CompNegativiColumn() As DataColumn
            Get
                Return Me.dcX815_S32CompNegativi
            End Get
        End Property
        
        Public ReadOnly Property X815_S40TotRitColumn() As DataColumn
            Get
                Return Me.dcX815_S40TotRit
            End Get
        End Property
        
        Public ReadOnly Property X815_S376Column() As DataColumn
            Get
                Return Me.dcX815_S376
            End Get
        End Property
        
        Public ReadOnly Property X815_S377Column() As DataColumn
            Get
                Return Me.dcX815_S377
            End Get
        End Property
        
        Public ReadOnly Property X815_S378Column() As DataColumn
            Get
                Return Me.dcX815_S378
            End Get
        End Property
        
        ''' <summary>
        ''' A filler column is still a real column with its own field. It is returned and looked up
        ''' exactly like the named columns around it.
        ''' </summary>
        Public ReadOnly Property X815_Filler01Column() As DataColumn
            Get
                Return Me.dcX815_Filler01
            End Get
        End Property
        
        Public ReadOnly Property X815_S381Column() As DataColumn
            Get
                Return Me.dcX815_S381
            End Get
        End Property
        
        Public ReadOnly Property X815_LM22c4Column() As DataColumn
            Get
                Return Me.dcX815_LM22c4
            End Get
        End Property
        
        Public ReadOnly Property X815_LM23c4Column() As DataColumn
            Get
                Return Me.dcX815_LM23c4
            End Get
        End Property
        
        Public ReadOnly Property X815_LM24c4Column() As DataColumn
            Get
                Return Me.dcX815_LM24c4
            End Get
        End Property
        
        Public ReadOnly Property X815_LM25c4Column() As DataColumn
            Get
                Return Me.dcX815_LM25c4
            End Get
        End Property
        
        Public ReadOnly Property X815_LM26c4Column() As DataColumn
            Get
                Return Me.dcX815_LM26c4
            End Get
        End Property
        
        Public ReadOnly Property X815_LM27c4Column() As DataColumn
            Get
                Return Me.dcX815_LM27c4
            End Get
        End Property
        
        Public ReadOnly Property X815_LM22c4_2Column() As DataColumn
            Get
                Return Me.dcX815_LM22c4_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM23c4_2Column() As DataColumn
            Get
                Return Me.dcX815_LM23c4_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM24c4_2Column() As DataColumn
            Get
                Return Me.dcX815_LM24c4_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM25c4_2Column() As DataColumn
            Get
                Return Me.dcX815_LM25c4_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM26c4_2Column() As DataColumn
            Get
                Return Me.dcX815_LM26c4_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM27c4_2Column() As DataColumn
            Get
                Return Me.dcX815_LM27c4_2
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c12_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c12_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c13_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c13_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM2Column() As DataColumn
            Get
                Return Me.dcX815_LM2
            End Get
        End Property
        
        Public ReadOnly Property X815_Filler03Column() As DataColumn
            Get
                Return Me.dcX815_Filler03
            End Get
        End Property
        
        Public ReadOnly Property X815_Filler04Column() As DataColumn
            Get
                Return Me.dcX815_Filler04
            End Get
        End Property
        
        Public ReadOnly Property X815_Filler05Column() As DataColumn
            Get
                Return Me.dcX815_Filler05
            End Get
        End Property
        
        Public ReadOnly Property X815_Filler06Column() As DataColumn
            Get
                Return Me.dcX815_Filler06
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c14_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c14_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c15_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c15_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c16_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c16_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c17_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c17_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c18_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c18_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c19_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c19_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c20_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c20_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c21_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c21_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c22_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c22_Man
            End Get
        End Property
        
        Public ReadOnly Property X815_LM40c23_ManColumn() As DataColumn
            Get
                Return Me.dcX815_LM40c23_Man
            End Get
        End Property
        
        ''' <summary>
        ''' Count returns Rows.Count, the value Item uses for its upper bound: valid indexes run
        ''' from 0 to Count - 1.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted that have not
                ' been accepted yet.
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As X815LMRow
            Get
                ' The index runs from 0 to Count - 1; anything outside that throws. A row marked
                ' Deleted is still returned, but reading its properties throws an exception that
                ' the row getters do not catch.
                Return CType(Me.Rows(index),X815LMRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            ' The column fields belong to each instance. MyBase.Clone copies only the schema into
            ' new DataColumn objects, so InitVars is called on the clone before it is returned.
            ' Its column properties are used only after that.
            Dim cln As X815LMDataTable = CType(MyBase.Clone,X815LMDataTable)
            cln.InitVars
            ' The override must return DataTable, so a caller casts the result back to
            ' X815LMDataTable before it can use the typed column properties and the row methods.
            Return cln
        End Function
        
        Public Function NewX815LMRow() As X815LMRow
            ' The new row is detached and has this table's schema; it joins the table only through
            ' AddX815LMRow.
            Return CType(Me.NewRow,X815LMRow)
        End Function
        
        ''' <summary>
        ''' After Remove, the row is Detached and belongs to no table, so AddX815LMRow can add it
        ''' again later. A row that is only marked Deleted, by contrast, stays in Rows and still
        ''' counts in Count.
        ''' </summary>
        Public Sub RemoveX815LMRow(ByVal row As X815LMRow)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending
            ' delete is left for a data adapter to send.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' A detached row made by another table's NewRow is refused as well, because the row still
        ''' refers to that table. Build rows for this table with NewX815LMRow.
        ''' </summary>
        Public Sub AddX815LMRow(ByVal row As X815LMRow)
            ' Rows.Add throws ArgumentException if the row already belongs to this or another
            ' table, so a row can be added only once.
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the underlying DataRowCollection, so items come back typed as Object. A
            ' For Each loop with an X815LMRow variable casts each item as it goes.
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Overriding NewRowFromBuilder and GetRowType makes NewRow, and rows loaded into this
        ''' table, come out as X815LMRow. The casts in NewX815LMRow and Item depend on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' A DataRow can only be built with the DataRowBuilder that the table supplies, so the
            ' builder is passed straight on to the typed row's Friend constructor.
            Return New X815LMRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type when it builds rows internally, for example on Load or
            ' ImportRow, so it must match the class made in NewRowFromBuilder.
            Return GetType(X815LMRow)
        End Function
        
        ''' <summary>
        ''' The dc argument is not checked against this table, so a column from any table works, and
        ''' its own metadata is read. Passing Nothing throws NullReferenceException when
        ''' ExtendedProperties is accessed.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                ' ExtendedProperties returns Nothing for a key that was never set, and
                ' CType(Nothing, Integer) gives 0. A column without this metadata therefore
                ' reports 0 instead of failing.
                Return CType(dc.ExtendedProperties("ExtTipoCampoOrg"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                ' A missing key gives 0 here as well, so a 0 length can mean the metadata is
                ' absent.
                Return CType(dc.ExtendedProperties("ExtLenCampoOrg"),Integer)
            End Get
        End Property
        
        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                ' A missing key gives 0, the same as a field with no decimals, so the two cannot
                ' be told apart.
                Return CType(dc.ExtendedProperties("ExtLenDec"),Integer)
            End Get
        End Property
        
        ''' <summary>
        ''' A missing key reads as 0 here, as it does in the other Ext lookups. A stored value that
        ''' Visual Basic cannot convert to Integer, such as non-numeric text, throws
        ''' InvalidCastException, and nothing here catches it. Text such as "12" converts to 12.
        ''' </summary>
        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoValidita"),Integer)
            End Get
        End Property
        
        ''' <summary>
        ''' This property depends on no instance state, so a clone and its source report the same
        ''' value.
        ''' </summary>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                ' A fixed value that is not computed from the columns, so adding or resizing a
                ' column leaves it unchanged.
                Return 935
            End Get
        End Property
        
        ''' <summary>
        ''' The CType conversion turns a stored non-string value into text. For example, a stored
        ''' Integer 5 comes back as "5".
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                ' A missing key returns Nothing, not an empty string.
                Return CType(dc.ExtendedProperties("ExtDescrizioneOrg"),String)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X815LMRow
        Inherits DataRow
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor ties the row to its table. Me.Table is read only after this
            ' call returns, so the typed cast in the next step sees the table that supplied the
            ' builder.
            MyBase.New(rb)
            ' The row keeps its table typed as X815LMDataTable so that each property reaches its
            ' column through the typed accessors. The constructor is Friend and is reached through
            ' this table's NewRowFromBuilder, which is why the cast here holds.
            Me.dtX815LM = CType(Me.Table,X815LMDataTable)
        End Sub
        
        Public Property X815_DB7402023TCO() As String
            Get
                Try 
                    ' There is no IsNull check here. When the column holds DBNull, the cast throws
                    ' InvalidCastException and the getter returns "" instead.
                    Return CType(Me(Me.dtX815LM.X815_DB7402023TCOColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX815LM.X815_DB7402023TCOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_DB7402023TCOColumn) = Left(value,0)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The getter and setter follow the same read-and-clear pattern as the other text
        ''' properties, and the setter keeps one character.
        ''' </summary>
        Public Property X815_FLAG() As String
            Get
                Try 
                    ' When the column holds DBNull, this cast throws and the catch below returns
                    ' "". Any other failure of the row access, such as reading a deleted row, is
                    ' not caught and reaches the caller.
                    Return CType(Me(Me.dtX815LM.X815_FLAGColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' In Visual Basic a Nothing string compares equal to "", so both Nothing and the
                ' empty string are stored as DBNull. A value made only of spaces is not empty and
                ' is stored as given.
                If (value = "") Then
                    Me(Me.dtX815LM.X815_FLAGColumn) = System.Convert.DBNull
                Else
                    ' Only the first character is kept: "YES" is stored as "Y". Text that is one
                    ' character long or shorter is stored unchanged.
                    Me(Me.dtX815LM.X815_FLAGColumn) = Left(value,1)
                End If
            End Set
        End Property
        
        Public Property X815_Chiave() As String
            Get
                Try 
                    ' The setter cuts stored text to 2 characters. Text written to the column by
                    ' another route, for example through the row indexer, comes back from this
                    ' getter uncut.
                    Return CType(Me(Me.dtX815LM.X815_ChiaveColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX815LM.X815_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' Only the first 2 characters are kept; "ABC" is stored as "AB".
                    Me(Me.dtX815LM.X815_ChiaveColumn) = Left(value,2)
                End If
            End Set
        End Property
        
        Public Property X815_CodFis() As String
            Get
                Try 
                    ' The getter never cuts text. What it returns is at most 16 characters only
                    ' when the value was written through the X815_CodFis setter.
                    Return CType(Me(Me.dtX815LM.X815_CodFisColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX815LM.X815_CodFisColumn) = System.Convert.DBNull
                Else
                    ' Text is cut to the field length before storing. Left keeps the first 16
                    ' characters, so a 20-character value loses its last 4, and no error is
                    ' raised. A shorter value is stored whole, without padding.
                    Me(Me.dtX815LM.X815_CodFisColumn) = Left(value,16)
                End If
            End Set
        End Property
        
        Public Property X815_SubIns() As String
            Get
                Try 
                    ' A null column reads as "", and the getter never returns Nothing, so callers
                    ' can use the result without a null check.
                    Return CType(Me(Me.dtX815LM.X815_SubInsColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX815LM.X815_SubInsColumn) = System.Convert.DBNull
                Else
                    ' Cut to a single character; "AB" is stored as "A".
                    Me(Me.dtX815LM.X815_SubInsColumn) = Left(value,1)
                End If
            End Set
        End Property
        
        Public Property X815_ImpDal() As Date
            Get
                Try 
                    ' Casting DBNull to Date throws InvalidCastException, and catching it is how a
                    ' null column becomes #1/1/0001#. Other failures are not caught, such as
                    ' DeletedRowInaccessibleException when reading a deleted row.
                    Return CType(Me(Me.dtX815LM.X815_ImpDalColumn),Date)
                Catch e As InvalidCastException
                    Return #1/1/0001#
                End Try
            End Get
            Set
                ' #1/1/0001# is Date.MinValue, the value of a Date that was never assigned, and it
                ' is treated as "no date" and stored as DBNull. Every other date is stored
                ' unchanged, whatever its year.
                If (value = #1/1/0001#) Then
                    Me(Me.dtX815LM.X815_ImpDalColumn) = System.Convert.DBNull
                Else
                    ' The date is stored with its time of day. Only the exact #1/1/0001# instant,
                    ' midnight, clears the column. A time later on that same day does not equal
                    ' it, so it is stored as a date.
                    Me(Me.dtX815LM.X815_ImpDalColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here checks that ImpAl falls on or after ImpDal; each date is stored
        ''' independently.
        ''' </summary>
        Public Property X815_ImpAl() As Date
            Get
                Try 
                    ' A null ImpAl reads as the earliest possible Date. It therefore compares
                    ' earlier than any stored ImpDal, and it equals a null ImpDal, which reads as
                    ' the same value.
                    Return CType(Me(Me.dtX815LM.X815_ImpAlColumn),Date)
                Catch e As InvalidCastException
                    Return #1/1/0001#
                End Try
            End Get
            Set
                If (value = #1/1/0001#) Then
                    Me(Me.dtX815LM.X815_ImpAlColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_ImpAlColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_Simulazione() As Boolean
            Get
                Try 
                    ' A null column reads as False through the caught cast exception, the same as
                    ' a stored False.
                    Return CType(Me(Me.dtX815LM.X815_SimulazioneColumn),Boolean)
                Catch e As InvalidCastException
                    Return false
                End Try
            End Get
            Set
                ' False is stored as DBNull, not as False, so a False written through this
                ' property never lands in the column as False. A Select or DataView filter testing
                ' the column for False finds none of these rows; test for null instead. Reading
                ' maps DBNull back to False.
                If value = False Then
                    Me(Me.dtX815LM.X815_SimulazioneColumn) = System.Convert.DBNull
                Else
                    ' This branch runs only when value is True, so the column receives True.
                    Me(Me.dtX815LM.X815_SimulazioneColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_TipoDich() As String
            Get
                Try 
                    ' Null reads as ""; the setter stores only the first character of any longer
                    ' value.
                    Return CType(Me(Me.dtX815LM.X815_TipoDichColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX815LM.X815_TipoDichColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_TipoDichColumn) = Left(value,1)
                End If
            End Set
        End Property
        
        Public Property X815_Impresa() As Boolean
            Get
                Try 
                    ' A False put into this column by another route, such as a load, also reads as
                    ' False. So this getter gives the same result for a stored False and for
                    ' DBNull.
                    Return CType(Me(Me.dtX815LM.X815_ImpresaColumn),Boolean)
                Catch e As InvalidCastException
                    Return false
                End Try
            End Get
            Set
                ' False clears the column, the same rule as X815_Simulazione, so filters on this
                ' column must test for True or for null, never for False.
                If value = False Then
                    Me(Me.dtX815LM.X815_ImpresaColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_ImpresaColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_Autonomo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_AutonomoColumn),Boolean)
                Catch e As InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If value = False Then
                    Me(Me.dtX815LM.X815_AutonomoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_AutonomoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_ImpFamBar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_ImpFamBarColumn),Boolean)
                Catch e As InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If value = False Then
                    Me(Me.dtX815LM.X815_ImpFamBarColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_ImpFamBarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_BarCon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_BarConColumn),Boolean)
                Catch e As InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If value = False Then
                    Me(Me.dtX815LM.X815_BarConColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_BarConColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_RipCodif() As Boolean
            Get
                Try 
                    ' DBNull and a missing True look alike here: both read as False, because the
                    ' caught cast exception returns false.
                    Return CType(Me(Me.dtX815LM.X815_RipCodifColumn),Boolean)
                Catch e As InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If value = False Then
                    Me(Me.dtX815LM.X815_RipCodifColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_RipCodifColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM1() As String
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM1Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' Nothing and "" both clear the column. Setting "" and then reading gives "" back
                ' through the getter's catch, and this round trip holds for every text property in
                ' this class.
                If (value = "") Then
                    Me(Me.dtX815LM.X815_LM1Column) = System.Convert.DBNull
                Else
                    ' Cut to 6 characters; anything longer loses its tail silently.
                    Me(Me.dtX815LM.X815_LM1Column) = Left(value,6)
                End If
            End Set
        End Property
        
    End Class
    
End Class
