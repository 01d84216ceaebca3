Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Collections

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_358
    Inherits DataSetBase

    Partial Public Class _740_358DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region " DataColumns and Indexer "

        ''' <summary>
        ''' Each accessor returns the stored DataColumn object. Callers can index rows with it
        ''' directly, which avoids a lookup by name.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The row's FLAG property indexes the row with this object on every get and set.
                ' If the field still held Nothing at that point, DataRow would throw
                ' ArgumentNullException for the missing column, so the field must be assigned
                ' before any row is read.
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and ChiaveMov, with Sys_ProcessId and Sys_UserNumber, are
        ''' the five values FindByKey passes to Rows.Find, in that order.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                ' FindByKey puts its ChiavePadre argument into keys(0). Rows.Find matches that
                ' slot to the first primary key column, so this column has to be first in the
                ' declared key for the String to be compared with the right values.
                Return dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' Like every getter in this region, this one does no lookup, no check and no caching of
        ''' its own. It returns whatever the field holds at the moment of the call, so a reference
        ''' taken before the table's setup has run would be Nothing.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ' FindByKey puts its ChiaveCustom argument into keys(1), between ChiavePadre and
                ' ChiaveMov, and Rows.Find compares it with the second primary key column.
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                ' The ChiaveMov argument fills keys(2), the last of the three String parts of the
                ' key, ahead of the two Int32 values.
                Return dcChiaveMov
            End Get
        End Property

        ''' <summary>
        ''' DataColumn is a reference type, so the object returned is this table's live column,
        ''' shared by every caller. Setting a property on it, such as Caption, MaxLength,
        ''' AllowDBNull or ReadOnly, changes the schema for all rows of the table and not only for
        ''' the caller that made the change.
        ''' </summary>
        Public ReadOnly Property G_BarArtColumn() As DataColumn
            Get
                ' A column object belongs to exactly one table. Indexing a row of another table
                ' with it makes DataRow throw ArgumentException, and that includes a row of a copy
                ' made by Clone. A cached column must therefore be read again from the table that
                ' owns the row.
                Return dcG_BarArt
            End Get
        End Property

        ''' <summary>
        ''' Passing this column together with a version, as in row(G_ImpatriatiColumn,
        ''' DataRowVersion.Original), reads the value as it stood at the last AcceptChanges. A row
        ''' added since then has no Original version, so that read throws VersionNotFoundException.
        ''' </summary>
        Public ReadOnly Property G_ImpatriatiColumn() As DataColumn
            Get
                ' A field that holds DBNull cannot be converted straight to a String or a number.
                ' row.IsNull with this same column object tests for DBNull first, without a lookup
                ' by name.
                Return dcG_Impatriati
            End Get
        End Property

        ''' <summary>
        ''' Field-level errors can be attached with row.SetColumnError and read back with
        ''' row.GetColumnError, passing the object returned here. The row then reports HasErrors
        ''' until its errors are cleared.
        ''' </summary>
        Public ReadOnly Property G1_CodifColumn() As DataColumn
            Get
                ' A value assigned through row(column) is converted to the column's DataType. A
                ' value that cannot be converted, such as non-numeric text for a numeric column,
                ' makes the assignment throw ArgumentException.
                Return dcG1_Codif
            End Get
        End Property

        ''' <summary>
        ''' The getters are ReadOnly, so callers cannot swap the column object through them and only
        ''' read what the field holds. Two calls return the same object while the field is
        ''' unchanged, so saved references can be compared with Is.
        ''' </summary>
        Public ReadOnly Property G1_CausaEsclStudiColumn() As DataColumn
            Get
                Return dcG1_CausaEsclStudi
            End Get
        End Property

        ''' <summary>
        ''' A lookup by name, such as row("...") or a DataView sort string, matches the returned
        ''' column's ColumnName and not the name of this property. Only ColumnName counts for those
        ''' lookups.
        ''' </summary>
        Public ReadOnly Property G2_RicArt85_c1Column() As DataColumn
            Get
                Return dcG2_RicArt85_c1
            End Get
        End Property

        Public ReadOnly Property G2_RicArt85_c2Column() As DataColumn
            Get
                ' When a value in this column changes, the table raises ColumnChanging and
                ' ColumnChanged with this object as e.Column. A handler can pick out the field by
                ' comparing e.Column with the getter's result using Is.
                Return dcG2_RicArt85_c2
            End Get
        End Property

        Public ReadOnly Property G3_AltriRicaviColumn() As DataColumn
            Get
                ' The column's Ordinal gives its position in the table. row.ItemArray lists values
                ' in Ordinal order, not in the order of the properties in this region.
                Return dcG3_AltriRicavi
            End Get
        End Property

        Public ReadOnly Property G5_AdegParStudiColumn() As DataColumn
            Get
                ' New_740_358Row fills each column with its DefaultValue, which is DBNull unless
                ' the schema sets another value. A field that is never assigned therefore reads as
                ' DBNull until something writes it.
                Return dcG5_AdegParStudi
            End Get
        End Property

        Public ReadOnly Property G5_RicNoAnnotatiColumn() As DataColumn
            Get
                ' If this column disallows DBNull and a new row still holds DBNull here,
                ' Add_740_358Row throws NoNullAllowedException. New_740_358Row itself accepts the
                ' DBNull default without complaint.
                Return dcG5_RicNoAnnotati
            End Get
        End Property

        Public ReadOnly Property G6_PlusvAut_c1Column() As DataColumn
            Get
                Return dcG6_PlusvAut_c1
            End Get
        End Property

        Public ReadOnly Property G6_PlusvAut_c2Column() As DataColumn
            Get
                Return dcG6_PlusvAut_c2
            End Get
        End Property

        Public ReadOnly Property G7_ContrAutColumn() As DataColumn
            Get
                Return dcG7_ContrAut
            End Get
        End Property

        ''' <summary>
        ''' Indexing a row by position, as row(column.Ordinal), reaches the same field as
        ''' row(column). Both avoid the name lookup that row("...") needs.
        ''' </summary>
        Public ReadOnly Property G10_VarAumCod01Column() As DataColumn
            Get
                Return dcG10_VarAumCod01
            End Get
        End Property

        Public ReadOnly Property G10_VarAumVal01Column() As DataColumn
            Get
                Return dcG10_VarAumVal01
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod02Column() As DataColumn
            Get
                Return dcG10_VarAumCod02
            End Get
        End Property

        Public ReadOnly Property G10_VarAumVal02Column() As DataColumn
            Get
                Return dcG10_VarAumVal02
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod03Column() As DataColumn
            Get
                Return dcG10_VarAumCod03
            End Get
        End Property

        ''' <summary>
        ''' RejectChanges on a row restores the Original value of every column, this one included.
        ''' For a row still in the Added state, it takes the row out of the table instead.
        ''' </summary>
        Public ReadOnly Property G10_AlloggiSocialiColumn() As DataColumn
            Get
                Return dcG10_AlloggiSociali
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod04Column() As DataColumn
            Get
                Return dcG10_VarAumCod04
            End Get
        End Property

        Public ReadOnly Property G10_VarAumVal04Column() As DataColumn
            Get
                Return dcG10_VarAumVal04
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod06Column() As DataColumn
            Get
                Return dcG10_VarAumCod06
            End Get
        End Property

        Public ReadOnly Property G10_VarAumVal06Column() As DataColumn
            Get
                Return dcG10_VarAumVal06
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod08Column() As DataColumn
            Get
                Return dcG10_VarAumCod08
            End Get
        End Property

        ''' <summary>
        ''' Aggregate expressions such as table.Compute take column names inside the expression
        ''' text. The returned object's ColumnName is what has to appear in that string, since the
        ''' object itself cannot be passed.
        ''' </summary>
        Public ReadOnly Property G10_UtiliSoggEsteroColumn() As DataColumn
            Get
                Return dcG10_UtiliSoggEstero
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod09Column() As DataColumn
            Get
                Return dcG10_VarAumCod09
            End Get
        End Property

        Public ReadOnly Property G10_RedditoDaTrustColumn() As DataColumn
            Get
                Return dcG10_RedditoDaTrust
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod10Column() As DataColumn
            Get
                Return dcG10_VarAumCod10
            End Get
        End Property

        Public ReadOnly Property G10_RecRetiImpreseColumn() As DataColumn
            Get
                Return dcG10_RecRetiImprese
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod11Column() As DataColumn
            Get
                Return dcG10_VarAumCod11
            End Get
        End Property

        Public ReadOnly Property G10_PlusvResidenzaEsColumn() As DataColumn
            Get
                Return dcG10_PlusvResidenzaEs
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod12Column() As DataColumn
            Get
                Return dcG10_VarAumCod12
            End Get
        End Property

        Public ReadOnly Property G10_VarAumVal12Column() As DataColumn
            Get
                Return dcG10_VarAumVal12
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod13Column() As DataColumn
            Get
                Return dcG10_VarAumCod13
            End Get
        End Property

        Public ReadOnly Property G10_VarAumVal13Column() As DataColumn
            Get
                Return dcG10_VarAumVal13
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod14Column() As DataColumn
            Get
                Return dcG10_VarAumCod14
            End Get
        End Property

        Public ReadOnly Property G10_VarAumVal14Column() As DataColumn
            Get
                Return dcG10_VarAumVal14
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod15Column() As DataColumn
            Get
                Return dcG10_VarAumCod15
            End Get
        End Property

        Public ReadOnly Property G10_VarAumVal15Column() As DataColumn
            Get
                Return dcG10_VarAumVal15
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod16Column() As DataColumn
            Get
                Return dcG10_VarAumCod16
            End Get
        End Property

        Public ReadOnly Property G10_VarAumVal16Column() As DataColumn
            Get
                Return dcG10_VarAumVal16
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod17Column() As DataColumn
            Get
                Return dcG10_VarAumCod17
            End Get
        End Property

        Public ReadOnly Property G10_VarAumVal17Column() As DataColumn
            Get
                Return dcG10_VarAumVal17
            End Get
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit a row also holds a Proposed version of this column.
        ''' Outside an edit, row(column) and row(column, DataRowVersion.Current) give the same
        ''' value.
        ''' </summary>
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return dcFiller01
            End Get
        End Property

        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                Return dcFiller02
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod21Column() As DataColumn
            Get
                Return dcG10_VarAumCod21
            End Get
        End Property

        Public ReadOnly Property G10_VarAumVal21Column() As DataColumn
            Get
                Return dcG10_VarAumVal21
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod22Column() As DataColumn
            Get
                Return dcG10_VarAumCod22
            End Get
        End Property

        Public ReadOnly Property G10_VarAumVal22Column() As DataColumn
            Get
                Return dcG10_VarAumVal22
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod24Column() As DataColumn
            Get
                Return dcG10_VarAumCod24
            End Get
        End Property

        Public ReadOnly Property G10_VarAumVal24Column() As DataColumn
            Get
                Return dcG10_VarAumVal24
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod25Column() As DataColumn
            Get
                Return dcG10_VarAumCod25
            End Get
        End Property

        Public ReadOnly Property G10_VarAumVal25Column() As DataColumn
            Get
                Return dcG10_VarAumVal25
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod26Column() As DataColumn
            Get
                Return dcG10_VarAumCod26
            End Get
        End Property

        Public ReadOnly Property G10_VarAumVal26Column() As DataColumn
            Get
                Return dcG10_VarAumVal26
            End Get
        End Property

        Public ReadOnly Property G10_VarAumCod99Column() As DataColumn
            Get
                Return dcG10_VarAumCod99
            End Get
        End Property

        Public ReadOnly Property G10_AltriCompPosDivSColumn() As DataColumn
            Get
                Return dcG10_AltriCompPosDivS
            End Get
        End Property

        Public ReadOnly Property G10_TotAltriCompPosColumn() As DataColumn
            Get
                Return dcG10_TotAltriCompPos
            End Get
        End Property

        ''' <summary>
        ''' For a String column with MaxLength set, assigning a longer value through row(column)
        ''' throws ArgumentException. A MaxLength of -1 means there is no limit.
        ''' </summary>
        Public ReadOnly Property G12_TotCompPosColumn() As DataColumn
            Get
                Return dcG12_TotCompPos
            End Get
        End Property

        Public ReadOnly Property G13_EsistInizArt92Column() As DataColumn
            Get
                Return dcG13_EsistInizArt92
            End Get
        End Property

        Public ReadOnly Property G13_EsistInizArt93Column() As DataColumn
            Get
                Return dcG13_EsistInizArt93
            End Get
        End Property

        Public ReadOnly Property G13_EsistInizArt94Column() As DataColumn
            Get
                Return dcG13_EsistInizArt94
            End Get
        End Property

        Public ReadOnly Property G13_TotEsistInizialiColumn() As DataColumn
            Get
                Return dcG13_TotEsistIniziali
            End Get
        End Property

        Public ReadOnly Property G15_CostiMatPrimeColumn() As DataColumn
            Get
                Return dcG15_CostiMatPrime
            End Get
        End Property

        Public ReadOnly Property G16_TotSpeseLavDipColumn() As DataColumn
            Get
                Return dcG16_TotSpeseLavDip
            End Get
        End Property

        Public ReadOnly Property G17_UtiliAssociatiColumn() As DataColumn
            Get
                Return dcG17_UtiliAssociati
            End Get
        End Property

        Public ReadOnly Property G18_QuoteAmmortamentColumn() As DataColumn
            Get
                Return dcG18_QuoteAmmortament
            End Get
        End Property

        Public ReadOnly Property G19_BeniNoSupEuro516Column() As DataColumn
            Get
                Return dcG19_BeniNoSupEuro516
            End Get
        End Property

        Public ReadOnly Property G20_CanoniLocFinanziColumn() As DataColumn
            Get
                Return dcG20_CanoniLocFinanzi
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod02Column() As DataColumn
            Get
                Return dcG22_VarDimCod02
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal02Column() As DataColumn
            Get
                Return dcG22_VarDimVal02
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod03Column() As DataColumn
            Get
                Return dcG22_VarDimCod03
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal03Column() As DataColumn
            Get
                Return dcG22_VarDimVal03
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod04Column() As DataColumn
            Get
                Return dcG22_VarDimCod04
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal04Column() As DataColumn
            Get
                Return dcG22_VarDimVal04
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod05Column() As DataColumn
            Get
                Return dcG22_VarDimCod05
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal05Column() As DataColumn
            Get
                Return dcG22_VarDimVal05
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod06Column() As DataColumn
            Get
                Return dcG22_VarDimCod06
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal06Column() As DataColumn
            Get
                Return dcG22_VarDimVal06
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod07Column() As DataColumn
            Get
                Return dcG22_VarDimCod07
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal07Column() As DataColumn
            Get
                Return dcG22_VarDimVal07
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod08Column() As DataColumn
            Get
                Return dcG22_VarDimCod08
            End Get
        End Property

        ''' <summary>
        ''' If the column's Unique flag is set, a second row with the same value makes Add or the
        ''' assignment throw ConstraintException.
        ''' </summary>
        Public ReadOnly Property G22_TotSpeRappColumn() As DataColumn
            Get
                Return dcG22_TotSpeRapp
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod09Column() As DataColumn
            Get
                Return dcG22_VarDimCod09
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal09Column() As DataColumn
            Get
                Return dcG22_VarDimVal09
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod10Column() As DataColumn
            Get
                Return dcG22_VarDimCod10
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal10Column() As DataColumn
            Get
                Return dcG22_VarDimVal10
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod11Column() As DataColumn
            Get
                Return dcG22_VarDimCod11
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal11Column() As DataColumn
            Get
                Return dcG22_VarDimVal11
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod12Column() As DataColumn
            Get
                Return dcG22_VarDimCod12
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal12Column() As DataColumn
            Get
                Return dcG22_VarDimVal12
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod13Column() As DataColumn
            Get
                Return dcG22_VarDimCod13
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal13Column() As DataColumn
            Get
                Return dcG22_VarDimVal13
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod14Column() As DataColumn
            Get
                Return dcG22_VarDimCod14
            End Get
        End Property

        Public ReadOnly Property G22_IrapVirtuale10Column() As DataColumn
            Get
                Return dcG22_IrapVirtuale10
            End Get
        End Property

        ''' <summary>
        ''' AcceptChanges copies each column's Current value to Original. After it, reading with
        ''' DataRowVersion.Original returns the same value as a plain read until the field is
        ''' written again.
        ''' </summary>
        Public ReadOnly Property G22_VarDimCod15Column() As DataColumn
            Get
                Return dcG22_VarDimCod15
            End Get
        End Property

        Public ReadOnly Property G22_IrapDipendenteColumn() As DataColumn
            Get
                Return dcG22_IrapDipendente
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod16Column() As DataColumn
            Get
                Return dcG22_VarDimCod16
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal16Column() As DataColumn
            Get
                Return dcG22_VarDimVal16
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod17Column() As DataColumn
            Get
                Return dcG22_VarDimCod17
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal17Column() As DataColumn
            Get
                Return dcG22_VarDimVal17
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod19Column() As DataColumn
            Get
                Return dcG22_VarDimCod19
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal19Column() As DataColumn
            Get
                Return dcG22_VarDimVal19
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod20Column() As DataColumn
            Get
                Return dcG22_VarDimCod20
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal20Column() As DataColumn
            Get
                Return dcG22_VarDimVal20
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod21Column() As DataColumn
            Get
                Return dcG22_VarDimCod21
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal21Column() As DataColumn
            Get
                Return dcG22_VarDimVal21
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod22Column() As DataColumn
            Get
                Return dcG22_VarDimCod22
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal22Column() As DataColumn
            Get
                Return dcG22_VarDimVal22
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod23Column() As DataColumn
            Get
                Return dcG22_VarDimCod23
            End Get
        End Property

        Public ReadOnly Property G22_ImuDedColumn() As DataColumn
            Get
                Return dcG22_ImuDed
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod26Column() As DataColumn
            Get
                Return dcG22_VarDimCod26
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal26Column() As DataColumn
            Get
                Return dcG22_VarDimVal26
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod27Column() As DataColumn
            Get
                Return dcG22_VarDimCod27
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal27Column() As DataColumn
            Get
                Return dcG22_VarDimVal27
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod28Column() As DataColumn
            Get
                Return dcG22_VarDimCod28
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal28Column() As DataColumn
            Get
                Return dcG22_VarDimVal28
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod29Column() As DataColumn
            Get
                Return dcG22_VarDimCod29
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal29Column() As DataColumn
            Get
                Return dcG22_VarDimVal29
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod30Column() As DataColumn
            Get
                Return dcG22_VarDimCod30
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal30Column() As DataColumn
            Get
                Return dcG22_VarDimVal30
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod31Column() As DataColumn
            Get
                Return dcG22_VarDimCod31
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal31Column() As DataColumn
            Get
                Return dcG22_VarDimVal31
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod34Column() As DataColumn
            Get
                Return dcG22_VarDimCod34
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal34Column() As DataColumn
            Get
                Return dcG22_VarDimVal34
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod36Column() As DataColumn
            Get
                Return dcG22_VarDimCod36
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal36Column() As DataColumn
            Get
                Return dcG22_VarDimVal36
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod37Column() As DataColumn
            Get
                Return dcG22_VarDimCod37
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal37Column() As DataColumn
            Get
                Return dcG22_VarDimVal37
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod38Column() As DataColumn
            Get
                Return dcG22_VarDimCod38
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal38Column() As DataColumn
            Get
                Return dcG22_VarDimVal38
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod41Column() As DataColumn
            Get
                Return dcG22_VarDimCod41
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal41Column() As DataColumn
            Get
                Return dcG22_VarDimVal41
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod42Column() As DataColumn
            Get
                Return dcG22_VarDimCod42
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal42Column() As DataColumn
            Get
                Return dcG22_VarDimVal42
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod43Column() As DataColumn
            Get
                Return dcG22_VarDimCod43
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal43Column() As DataColumn
            Get
                Return dcG22_VarDimVal43
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod44Column() As DataColumn
            Get
                Return dcG22_VarDimCod44
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal44Column() As DataColumn
            Get
                Return dcG22_VarDimVal44
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod45Column() As DataColumn
            Get
                Return dcG22_VarDimCod45
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal45Column() As DataColumn
            Get
                Return dcG22_VarDimVal45
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod47Column() As DataColumn
            Get
                Return dcG22_VarDimCod47
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal47Column() As DataColumn
            Get
                Return dcG22_VarDimVal47
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod99Column() As DataColumn
            Get
                Return dcG22_VarDimCod99
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal99Column() As DataColumn
            Get
                Return dcG22_VarDimVal99
            End Get
        End Property

        ''' <summary>
        ''' DataView Sort and RowFilter strings, and table.Select filters, name columns by
        ''' ColumnName. The object returned here supplies that text through its ColumnName property.
        ''' </summary>
        Public ReadOnly Property G22_TotAltriCompNegColumn() As DataColumn
            Get
                Return dcG22_TotAltriCompNeg
            End Get
        End Property

        Public ReadOnly Property G23_BonusCapColumn() As DataColumn
            Get
                Return dcG23_BonusCap
            End Get
        End Property

        Public ReadOnly Property G23_PatentBox_c2Column() As DataColumn
            Get
                Return dcG23_PatentBox_c2
            End Get
        End Property

        Public ReadOnly Property G23_DocumentazioneColumn() As DataColumn
            Get
                Return dcG23_Documentazione
            End Get
        End Property

        Public ReadOnly Property G23_EsNaviPescaC3Column() As DataColumn
            Get
                Return dcG23_EsNaviPescaC3
            End Get
        End Property

        Public ReadOnly Property G23_NaviRegrIntColumn() As DataColumn
            Get
                Return dcG23_NaviRegrInt
            End Get
        End Property

        Public ReadOnly Property G23_NaviCrocieraColumn() As DataColumn
            Get
                Return dcG23_NaviCrociera
            End Get
        End Property

        Public ReadOnly Property G23_ReddDetTOTColumn() As DataColumn
            Get
                Return dcG23_ReddDetTOT
            End Get
        End Property

        Public ReadOnly Property G24_TotCompNegColumn() As DataColumn
            Get
                Return dcG24_TotCompNeg
            End Get
        End Property

        Public ReadOnly Property G25_DifferenzaColumn() As DataColumn
            Get
                Return dcG25_Differenza
            End Get
        End Property

        Public ReadOnly Property G26_ReddPart_c1Column() As DataColumn
            Get
                Return dcG26_ReddPart_c1
            End Get
        End Property

        Public ReadOnly Property G26_ReddPart_c2Column() As DataColumn
            Get
                Return dcG26_ReddPart_c2
            End Get
        End Property

        Public ReadOnly Property G26_ReddPart_c3Column() As DataColumn
            Get
                Return dcG26_ReddPart_c3
            End Get
        End Property

        Public ReadOnly Property G26_ReddPart_TOTColumn() As DataColumn
            Get
                Return dcG26_ReddPart_TOT
            End Get
        End Property

        Public ReadOnly Property G27_PerdPart_c1Column() As DataColumn
            Get
                Return dcG27_PerdPart_c1
            End Get
        End Property

        Public ReadOnly Property G27_PerdPart_c2Column() As DataColumn
            Get
                Return dcG27_PerdPart_c2
            End Get
        End Property

        Public ReadOnly Property G27_PerdPart_TOTColumn() As DataColumn
            Get
                Return dcG27_PerdPart_TOT
            End Get
        End Property

        Public ReadOnly Property G28_PerditeNoCompColumn() As DataColumn
            Get
                Return dcG28_PerditeNoComp
            End Get
        End Property

        Public ReadOnly Property G28_ReddLordo_c2Column() As DataColumn
            Get
                Return dcG28_ReddLordo_c2
            End Get
        End Property

        Public ReadOnly Property G29_ErogLib_c2Column() As DataColumn
            Get
                Return dcG29_ErogLib_c2
            End Get
        End Property

        Public ReadOnly Property G30_ProvEse_c2Column() As DataColumn
            Get
                Return dcG30_ProvEse_c2
            End Get
        End Property

        Public ReadOnly Property G31_ReddPerd_EncSpPfColumn() As DataColumn
            Get
                Return dcG31_ReddPerd_EncSpPf
            End Get
        End Property

        Public ReadOnly Property G33_ConiugalePFColumn() As DataColumn
            Get
                Return dcG33_ConiugalePF
            End Get
        End Property

        Public ReadOnly Property G34_ReddEsteroColumn() As DataColumn
            Get
                Return dcG34_ReddEstero
            End Get
        End Property

        Public ReadOnly Property G34_ReddImprPFColumn() As DataColumn
            Get
                Return dcG34_ReddImprPF
            End Get
        End Property

        Public ReadOnly Property G35_PerditeComp_c2Column() As DataColumn
            Get
                Return dcG35_PerditeComp_c2
            End Get
        End Property

        Public ReadOnly Property G35_PerditeComp_c3Column() As DataColumn
            Get
                Return dcG35_PerditeComp_c3
            End Get
        End Property

        Public ReadOnly Property G35_PerditeComp_c4Column() As DataColumn
            Get
                Return dcG35_PerditeComp_c4
            End Get
        End Property

        Public ReadOnly Property G36_Reddito_ENC_PFColumn() As DataColumn
            Get
                Return dcG36_Reddito_ENC_PF
            End Get
        End Property

        Public ReadOnly Property G37_SituazioneColumn() As DataColumn
            Get
                Return dcG37_Situazione
            End Get
        End Property

        Public ReadOnly Property G37_AV_CreFondC2Column() As DataColumn
            Get
                Return dcG37_AV_CreFondC2
            End Get
        End Property

        Public ReadOnly Property G37_AV_CreEsteroC2Column() As DataColumn
            Get
                Return dcG37_AV_CreEsteroC2
            End Get
        End Property

        Public ReadOnly Property G37_AV_CreAltriC2Column() As DataColumn
            Get
                Return dcG37_AV_CreAltriC2
            End Get
        End Property

        ''' <summary>
        ''' row.HasVersion(DataRowVersion.Original) tells, before a read with Original, whether that
        ''' read will succeed. It is False for rows in the Added state.
        ''' </summary>
        Public ReadOnly Property G37_G35c5Column() As DataColumn
            Get
                Return dcG37_G35c5
            End Get
        End Property

        Public ReadOnly Property G37_AV_RitC2Column() As DataColumn
            Get
                Return dcG37_AV_RitC2
            End Get
        End Property

        Public ReadOnly Property G37_AV_EccTrasC2Column() As DataColumn
            Get
                Return dcG37_AV_EccTrasC2
            End Get
        End Property

        Public ReadOnly Property G37_AV_AccTrasC2Column() As DataColumn
            Get
                Return dcG37_AV_AccTrasC2
            End Get
        End Property

        Public ReadOnly Property G37_AV_ImpEstereC2Column() As DataColumn
            Get
                Return dcG37_AV_ImpEstereC2
            End Get
        End Property

        Public ReadOnly Property G38_InsusRimanenzeColumn() As DataColumn
            Get
                Return dcG38_InsusRimanenze
            End Get
        End Property

        Public ReadOnly Property G38_RimFinaliArt92Column() As DataColumn
            Get
                Return dcG38_RimFinaliArt92
            End Get
        End Property

        Public ReadOnly Property G38_RimFinaliArt93Column() As DataColumn
            Get
                Return dcG38_RimFinaliArt93
            End Get
        End Property

        Public ReadOnly Property G38_RimFinaliArt94Column() As DataColumn
            Get
                Return dcG38_RimFinaliArt94
            End Get
        End Property

        Public ReadOnly Property G41_Art167Column() As DataColumn
            Get
                Return dcG41_Art167
            End Get
        End Property

        Public ReadOnly Property G41_CodIdEstColumn() As DataColumn
            Get
                Return dcG41_CodIdEst
            End Get
        End Property

        Public ReadOnly Property G41_CodEstColumn() As DataColumn
            Get
                Return dcG41_CodEst
            End Get
        End Property

        Public ReadOnly Property G41_Periodo5Column() As DataColumn
            Get
                Return dcG41_Periodo5
            End Get
        End Property

        Public ReadOnly Property G41_Periodo4Column() As DataColumn
            Get
                Return dcG41_Periodo4
            End Get
        End Property

        Public ReadOnly Property G41_Periodo3Column() As DataColumn
            Get
                Return dcG41_Periodo3
            End Get
        End Property

        Public ReadOnly Property G41_Periodo2Column() As DataColumn
            Get
                Return dcG41_Periodo2
            End Get
        End Property

        Public ReadOnly Property G41_Periodo1Column() As DataColumn
            Get
                Return dcG41_Periodo1
            End Get
        End Property

        ''' <summary>
        ''' row.GetColumnsInError returns DataColumn objects. They are the same instances these
        ''' getters return, so a check such as Is G41_PerdNettaColumn finds whether this field has
        ''' an error.
        ''' </summary>
        Public ReadOnly Property G41_PerdNettaColumn() As DataColumn
            Get
                Return dcG41_PerdNetta
            End Get
        End Property

        Public ReadOnly Property G41_ReddImpColumn() As DataColumn
            Get
                Return dcG41_ReddImp
            End Get
        End Property

        Public ReadOnly Property G41_PerdNettaResColumn() As DataColumn
            Get
                Return dcG41_PerdNettaRes
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod49Column() As DataColumn
            Get
                Return dcG22_VarDimCod49
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal49Column() As DataColumn
            Get
                Return dcG22_VarDimVal49
            End Get
        End Property

        Public ReadOnly Property G22_VarDimCod50Column() As DataColumn
            Get
                Return dcG22_VarDimCod50
            End Get
        End Property

        Public ReadOnly Property G22_VarDimVal50Column() As DataColumn
            Get
                Return dcG22_VarDimVal50
            End Get
        End Property

        Public ReadOnly Property G34_ReddEsodatiColumn() As DataColumn
            Get
                Return dcG34_ReddEsodati
            End Get
        End Property

        Public ReadOnly Property G23_ReddAttTrasfColumn() As DataColumn
            Get
                Return dcG23_ReddAttTrasf
            End Get
        End Property

        Public ReadOnly Property G26_ReddPart_c3AColumn() As DataColumn
            Get
                Return dcG26_ReddPart_c3A
            End Get
        End Property

        Public ReadOnly Property G26_ReddPart_c3BColumn() As DataColumn
            Get
                Return dcG26_ReddPart_c3B
            End Get
        End Property

        Public ReadOnly Property G26_ReddPart_c3CColumn() As DataColumn
            Get
                Return dcG26_ReddPart_c3C
            End Get
        End Property

        Public ReadOnly Property G26_ReddPart_c3DColumn() As DataColumn
            Get
                Return dcG26_ReddPart_c3D
            End Get
        End Property

        Public ReadOnly Property G27_PerdPart_c2AColumn() As DataColumn
            Get
                Return dcG27_PerdPart_c2A
            End Get
        End Property

        Public ReadOnly Property G33_ConiugaleCPBc1Column() As DataColumn
            Get
                Return dcG33_ConiugaleCPBc1
            End Get
        End Property

        Public ReadOnly Property G33_ConiugaleCPBc2Column() As DataColumn
            Get
                Return dcG33_ConiugaleCPBc2
            End Get
        End Property

        Public ReadOnly Property G33_ConiugaleCPBc3Column() As DataColumn
            Get
                Return dcG33_ConiugaleCPBc3
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity is not one of the values FindByKey uses, so it cannot locate a row on
        ''' its own through that method.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                ' Code that needs a row by this column alone has to search for it, for example
                ' with table.Select and a filter on its ColumnName, or with a loop through
                ' GetEnumerator, because Rows.Find works only through the primary key.
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Sys_ProcessId is the fourth of the five FindByKey values.
        ''' </summary>
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                ' FindByKey always puts a number in keys(3), so a row whose Sys_ProcessId holds
                ' DBNull is never returned by it.
                Return dcSys_ProcessId
            End Get
        End Property

        ''' <summary>
        ''' Sys_UserNumber is the fifth and last of the five FindByKey values.
        ''' </summary>
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                ' A match needs all five slots to be equal at once. A row whose three String parts
                ' match but whose stored Sys_UserNumber is 4 is not returned for a call that
                ' passes 3.
                Return dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' The count includes rows in the Deleted state that have not been accepted yet,
        ''' because it is Rows.Count.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows made by New_740_358Row and not yet added are not counted. With three
                ' accepted rows, deleting one leaves Count at 3 until AcceptChanges and then 2.
                ' Deleting a row still in the Added state removes it at once, so Count drops right
                ' away.
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' The index is zero-based over Rows, so deleted rows that are not yet accepted are
        ''' returned too. An index outside 0 to Count - 1 throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_358Row
            Get
                ' This cast holds because NewRowFromBuilder builds only _740_358Row instances.
                Return CType(Me.Rows(index), _740_358Row)
            End Get
        End Property
#End Region

#Region " Clone, New and Remove Row"
        ''' <summary>
        ''' The base Clone copies the schema but not the contents. InitVars runs on the copy
        ''' before it is returned, so the copy's setup is tied to the copy and not to this
        ''' table.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The cast requires the base Clone to return an instance of this class; otherwise
            ' CType throws InvalidCastException. The copy gets new DataColumn objects of its own,
            ' which is why its fields cannot simply share this table's columns.
            Dim cln As _740_358DataTable = CType(MyBase.Clone, _740_358DataTable)
            ' This must come before the copy is handed out, because the column accessors of
            ' the copy read instance fields.
            cln.InitVars()
            ' The copy returned has no rows. Count on it is 0, and FindByKey returns Nothing for
            ' any key until rows are added to it.
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached and holds the column defaults. It is not counted, and
        ''' FindByKey cannot find it until Add_740_358Row is called.
        ''' </summary>
        Public Function New_740_358Row() As _740_358Row
            ' NewRow runs NewRowFromBuilder, so the cast succeeds. Each call builds a separate
            ' detached row. Two calls followed by one Add_740_358Row raise Count by one, and the
            ' unused row never enters the table.
            Return CType(Me.NewRow, _740_358Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once rather than marking it
        ''' Deleted. An adapter update therefore sees no deletion for it. A row that is not in
        ''' this table makes Rows.Remove throw ArgumentException.
        ''' </summary>
        Public Sub Remove_740_358Row(ByVal row As _740_358Row)
            ' After the call the row is Detached: Count is one lower and FindByKey with its key
            ' returns Nothing. The removal is accepted at once, so a later RejectChanges on the
            ' table does not bring the row back.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The row must come from New_740_358Row on this table and must not already be added. A
        ''' second row with the same primary key values makes Rows.Add throw
        ''' ConstraintException.
        ''' </summary>
        Public Sub Add_740_358Row(ByVal row As _740_358Row)
            ' Rows.Add checks the row against the schema at this point. DBNull in a primary key
            ' column throws NoNullAllowedException, and a row built by another table throws
            ' ArgumentException. A row that passes stays in the Added state until AcceptChanges,
            ' and FindByKey finds it from now on.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The enumerator yields rows typed as Object, so callers cast each one to _740_358Row.
        ''' Adding or removing rows while enumerating makes the enumerator throw
        ''' InvalidOperationException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator walks Rows in collection order, the same order Item uses, so the n-th
            ' row of a For Each loop is Item(n). Deleted rows that are not yet accepted are
            ' included, and reading their current values throws.
            GetEnumerator = Me.Rows.GetEnumerator
        End Function
#End Region
#Region "New RowType"
        ''' <summary>
        ''' DataTable calls this for NewRow and for loaded rows, so every row in this table is a
        ''' _740_358Row. Without it the typed casts in Item and FindByKey would fail.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The builder goes unchanged to the row's Friend constructor. That constructor caches
            ' the table reference the row's properties rely on, so each row made here can reach
            ' its columns without a cast per access.
            Return New _740_358Row(builder)
        End Function

        ''' <summary>
        ''' This must name the same type that NewRowFromBuilder builds, because DataTable uses
        ''' it when it creates row arrays for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' GetType is fixed at compile time. Renaming or replacing the row class therefore
            ' means changing this line and NewRowFromBuilder together, so that both keep naming
            ' the same type.
            Return GetType(_740_358Row)
        End Function
#End Region

#Region "FindByKey"
        ''' <summary>
        ''' Looks up a row by its five-part key and returns Nothing when no row matches.
        ''' Rows.Find compares the values against the table's primary key columns by position,
        ''' so the values must come in the same order as that key. If the table has no primary
        ''' key, Rows.Find throws MissingPrimaryKeyException. If the key has a different number
        ''' of columns, it throws instead of returning Nothing.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Int32, ByVal Sys_UserNumber As Int32) As _740_358Row
            ' In Visual Basic the bound is the upper index, so this makes five slots, 0 to 4,
            ' one per key value.
            Dim keys(4) As Object
            ' Rows.Find compares the String parts under the table's CaseSensitive setting. With
            ' CaseSensitive set to False, a ChiavePadre of "abc" finds a row stored as "ABC".
            keys(0) = ChiavePadre
            ' The String arguments are stored exactly as given, with no trimming or case change
            ' here. Any normalising has to happen before the call and must match how the key
            ' values were stored.
            keys(1) = ChiaveCustom
            ' For example, FindByKey("P", "C", "M", 7, 3) fills keys with "P", "C", "M", 7 and 3,
            ' and only a row whose key columns hold those five values in that order is returned.
            keys(2) = ChiaveMov
            ' The two Int32 values are boxed into the Object array and compared with the key
            ' columns like the string parts, so they must match the stored numbers exactly.
            keys(3) = Sys_ProcessId
            ' keys(4) fills the last slot. The array length of five must equal the number of
            ' primary key columns, so adding a column to the key needs a new parameter and a new
            ' slot here as well.
            keys(4) = Sys_UserNumber
            ' Rows.Find yields Nothing when no row matches, and CType of Nothing to the row class
            ' is Nothing rather than an error. Callers therefore test the result with Is Nothing
            ' before reading any field.
            Return CType(Me.Rows.Find(keys), _740_358Row)
        End Function


#End Region

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_358Row
        Inherits DataRowBase

        ''' <summary>
        ''' Only NewRowFromBuilder creates rows, so the cast to the typed table always succeeds
        ''' here. The cached reference saves a cast on every property access.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' Visual Basic requires the base constructor call to be the first statement, and the
            ' builder it receives links the row to its table. Friend access keeps code outside
            ' this assembly from calling the constructor. The DebuggerStepThrough attribute on the
            ' class makes the debugger step over this constructor and the row's properties instead
            ' of into them.
            MyBase.New(rb)
            ' Me.Table is already set by the builder when the base constructor returns, so it
            ' can be read here.
            Me.dt740_358 = CType(Me.Table, _740_358DataTable)
        End Sub

#Region " Properties "
        ''' <summary>
        ''' FLAG reads and writes the current version of the field, using the column name from
        ''' the cached table.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Reading the current value of a row in the Deleted state throws
                ' DeletedRowInaccessibleException. The base helper never sees such a row.
                Return Me.GetFieldString(Me.Item(Me.dt740_358.FLAGColumn), Me.dt740_358.FLAGColumn.ColumnName)
            End Get
            Set(value As String)

                ' The setter reads the current value first and passes it along with the new
                ' one. Because of that read, setting FLAG on a deleted row throws, just as the
                ' getter does.
                Me.SetField(Me.Item(Me.dt740_358.FLAGColumn), value, Me.dt740_358.FLAGColumn.ColumnName)

            End Set
        End Property
#End Region
    End Class
End Class
