' Defines the typed table and row classes for the 740_004 table of the ds740_004 dataset. The
' table exposes each column through a read-only property backed by a cached DataColumn field, and
' it offers typed row creation, insertion, removal, indexing, enumeration and lookup by a
' four-part key. The table builds every row as a _740_004Row through NewRowFromBuilder, so Item,
' FindByKey and New_740_004Row can narrow plain DataRow results to the typed row. Each row caches
' its owning table, so every row property can reach its column and pass the column name to the
' base helpers GetFieldString, GetFieldShort, GetFieldDec and SetField. Option Strict Off lets
' those DataRow results convert implicitly, and the conversion is checked at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System

Partial Public Class ds740_004
    Inherits DataSetBase

	Partial Public Class _740_004DataTable
		Inherits DataTableBase
		Implements Collections.IEnumerable
	
        ''' <summary>
        ''' Every ...Column property in this class returns its cached dc field directly, with no
        ''' lookup by name, so a call does no work beyond the read. If the field does not hold this
        ''' table's column, the property returns Nothing, and a row property that reads ColumnName
        ''' from it throws NullReferenceException.
        ''' </summary>
        Public ReadOnly Property VarDimCod34Column() As DataColumn
            Get
                Return dcVarDimCod34
            End Get
        End Property

        ''' <summary>
        ''' Code and value columns come in pairs that share a number, such as Cod34 with Val34 and
        ''' Cod36 with Val36. The numbers skip values (34, then 36, with no 35), so code that walks
        ''' the series must use the numbers present here rather than a running count.
        ''' </summary>
        Public ReadOnly Property VarDimVal34Column() As DataColumn
            Get
                Return dcVarDimVal34
            End Get
        End Property

        Public ReadOnly Property VarDimCod36Column() As DataColumn
            Get
                Return dcVarDimCod36
            End Get
        End Property

        Public ReadOnly Property VarDimVal36Column() As DataColumn
            Get
                Return dcVarDimVal36
            End Get
        End Property

        Public ReadOnly Property VarDimCod37Column() As DataColumn
            Get
                Return dcVarDimCod37
            End Get
        End Property

        Public ReadOnly Property VarDimVal37Column() As DataColumn
            Get
                Return dcVarDimVal37
            End Get
        End Property

        Public ReadOnly Property VarDimCod38Column() As DataColumn
            Get
                Return dcVarDimCod38
            End Get
        End Property

        Public ReadOnly Property VarDimVal38Column() As DataColumn
            Get
                Return dcVarDimVal38
            End Get
        End Property

        Public ReadOnly Property VarDimCod41Column() As DataColumn
            Get
                Return dcVarDimCod41
            End Get
        End Property

        Public ReadOnly Property VarDimVal41Column() As DataColumn
            Get
                Return dcVarDimVal41
            End Get
        End Property

        Public ReadOnly Property VarDimCod42Column() As DataColumn
            Get
                Return dcVarDimCod42
            End Get
        End Property

        Public ReadOnly Property VarDimVal42Column() As DataColumn
            Get
                Return dcVarDimVal42
            End Get
        End Property

        Public ReadOnly Property VarDimCod43Column() As DataColumn
            Get
                Return dcVarDimCod43
            End Get
        End Property

        Public ReadOnly Property VarDimVal43Column() As DataColumn
            Get
                Return dcVarDimVal43
            End Get
        End Property

        Public ReadOnly Property VarDimCod44Column() As DataColumn
            Get
                Return dcVarDimCod44
            End Get
        End Property

        Public ReadOnly Property VarDimVal44Column() As DataColumn
            Get
                Return dcVarDimVal44
            End Get
        End Property

        Public ReadOnly Property VarDimCod45Column() As DataColumn
            Get
                Return dcVarDimCod45
            End Get
        End Property

        Public ReadOnly Property VarDimVal45Column() As DataColumn
            Get
                Return dcVarDimVal45
            End Get
        End Property

        Public ReadOnly Property VarDimCod47Column() As DataColumn
            Get
                Return dcVarDimCod47
            End Get
        End Property

        Public ReadOnly Property VarDimVal47Column() As DataColumn
            Get
                Return dcVarDimVal47
            End Get
        End Property

        Public ReadOnly Property VarDimCod49Column() As DataColumn
            Get
                Return dcVarDimCod49
            End Get
        End Property

        Public ReadOnly Property VarDimVal49Column() As DataColumn
            Get
                Return dcVarDimVal49
            End Get
        End Property

        Public ReadOnly Property VarDimCod50Column() As DataColumn
            Get
                Return dcVarDimCod50
            End Get
        End Property

        Public ReadOnly Property VarDimVal50Column() As DataColumn
            Get
                Return dcVarDimVal50
            End Get
        End Property

        Public ReadOnly Property VarDimCod53Column() As DataColumn
            Get
                Return dcVarDimCod53
            End Get
        End Property

        Public ReadOnly Property VarDimVal53Column() As DataColumn
            Get
                Return dcVarDimVal53
            End Get
        End Property

        Public ReadOnly Property VarDimCod54Column() As DataColumn
            Get
                Return dcVarDimCod54
            End Get
        End Property

        Public ReadOnly Property VarDimVal54Column() As DataColumn
            Get
                Return dcVarDimVal54
            End Get
        End Property

        Public ReadOnly Property VarDimCod55Column() As DataColumn
            Get
                Return dcVarDimCod55
            End Get
        End Property

        Public ReadOnly Property VarDimVal55Column() As DataColumn
            Get
                Return dcVarDimVal55
            End Get
        End Property

        Public ReadOnly Property VarDimCod56Column() As DataColumn
            Get
                Return dcVarDimCod56
            End Get
        End Property

        Public ReadOnly Property VarDimVal56Column() As DataColumn
            Get
                Return dcVarDimVal56
            End Get
        End Property

        Public ReadOnly Property VarDimCod57Column() As DataColumn
            Get
                Return dcVarDimCod57
            End Get
        End Property

        Public ReadOnly Property VarDimVal57Column() As DataColumn
            Get
                Return dcVarDimVal57
            End Get
        End Property

        ''' <summary>
        ''' The pair numbered 99 closes the VarDim series with both a code and a value column.
        ''' </summary>
        Public ReadOnly Property VarDimCod99Column() As DataColumn
            Get
                Return dcVarDimCod99
            End Get
        End Property

        Public ReadOnly Property VarDimVal99Column() As DataColumn
            Get
                Return dcVarDimVal99
            End Get
        End Property

        Public ReadOnly Property AltriCompPosDivSuccColumn() As DataColumn
            Get
                Return dcAltriCompPosDivSucc
            End Get
        End Property

        ''' <summary>
        ''' In the VarAum series the flag column comes before the 01 pair. Codes 03, 08, 09, 10, 11
        ''' and 99 have no value column of the same number; each is followed by a differently named
        ''' column instead, so a Val property must not be assumed for every Cod.
        ''' </summary>
        Public ReadOnly Property VarAumFlag01Column() As DataColumn
            Get
                Return dcVarAumFlag01
            End Get
        End Property

        Public ReadOnly Property VarAumCod01Column() As DataColumn
            Get
                Return dcVarAumCod01
            End Get
        End Property

        Public ReadOnly Property VarAumVal01Column() As DataColumn
            Get
                Return dcVarAumVal01
            End Get
        End Property

        Public ReadOnly Property VarAumCod02Column() As DataColumn
            Get
                Return dcVarAumCod02
            End Get
        End Property

        Public ReadOnly Property VarAumVal02Column() As DataColumn
            Get
                Return dcVarAumVal02
            End Get
        End Property

        Public ReadOnly Property VarAumCod03Column() As DataColumn
            Get
                Return dcVarAumCod03
            End Get
        End Property

        Public ReadOnly Property AlloggiSocialiColumn() As DataColumn
            Get
                Return dcAlloggiSociali
            End Get
        End Property

        Public ReadOnly Property VarAumCod04Column() As DataColumn
            Get
                Return dcVarAumCod04
            End Get
        End Property

        Public ReadOnly Property VarAumVal04Column() As DataColumn
            Get
                Return dcVarAumVal04
            End Get
        End Property

        Public ReadOnly Property VarAumCod06Column() As DataColumn
            Get
                Return dcVarAumCod06
            End Get
        End Property

        Public ReadOnly Property VarAumVal06Column() As DataColumn
            Get
                Return dcVarAumVal06
            End Get
        End Property

        Public ReadOnly Property VarAumCod08Column() As DataColumn
            Get
                Return dcVarAumCod08
            End Get
        End Property

        Public ReadOnly Property UtiliSoggEsteroColumn() As DataColumn
            Get
                Return dcUtiliSoggEstero
            End Get
        End Property

        Public ReadOnly Property VarAumCod09Column() As DataColumn
            Get
                Return dcVarAumCod09
            End Get
        End Property

        Public ReadOnly Property RedditoDaTrustColumn() As DataColumn
            Get
                Return dcRedditoDaTrust
            End Get
        End Property

        Public ReadOnly Property VarAumCod10Column() As DataColumn
            Get
                Return dcVarAumCod10
            End Get
        End Property

        Public ReadOnly Property RecRetiImpreseColumn() As DataColumn
            Get
                Return dcRecRetiImprese
            End Get
        End Property

        Public ReadOnly Property VarAumCod11Column() As DataColumn
            Get
                Return dcVarAumCod11
            End Get
        End Property

        Public ReadOnly Property PlusvResidenzaEsteroColumn() As DataColumn
            Get
                Return dcPlusvResidenzaEstero
            End Get
        End Property

        Public ReadOnly Property VarAumCod12Column() As DataColumn
            Get
                Return dcVarAumCod12
            End Get
        End Property

        Public ReadOnly Property VarAumVal12Column() As DataColumn
            Get
                Return dcVarAumVal12
            End Get
        End Property

        Public ReadOnly Property VarAumCod13Column() As DataColumn
            Get
                Return dcVarAumCod13
            End Get
        End Property

        Public ReadOnly Property VarAumVal13Column() As DataColumn
            Get
                Return dcVarAumVal13
            End Get
        End Property

        Public ReadOnly Property VarAumCod14Column() As DataColumn
            Get
                Return dcVarAumCod14
            End Get
        End Property

        Public ReadOnly Property VarAumVal14Column() As DataColumn
            Get
                Return dcVarAumVal14
            End Get
        End Property

        Public ReadOnly Property VarAumCod15Column() As DataColumn
            Get
                Return dcVarAumCod15
            End Get
        End Property

        Public ReadOnly Property VarAumVal15Column() As DataColumn
            Get
                Return dcVarAumVal15
            End Get
        End Property

        Public ReadOnly Property VarAumCod16Column() As DataColumn
            Get
                Return dcVarAumCod16
            End Get
        End Property

        Public ReadOnly Property VarAumVal16Column() As DataColumn
            Get
                Return dcVarAumVal16
            End Get
        End Property

        Public ReadOnly Property VarAumCod17Column() As DataColumn
            Get
                Return dcVarAumCod17
            End Get
        End Property

        Public ReadOnly Property VarAumVal17Column() As DataColumn
            Get
                Return dcVarAumVal17
            End Get
        End Property

        Public ReadOnly Property VarAumCod21Column() As DataColumn
            Get
                Return dcVarAumCod21
            End Get
        End Property

        Public ReadOnly Property VarAumVal21Column() As DataColumn
            Get
                Return dcVarAumVal21
            End Get
        End Property

        Public ReadOnly Property VarAumCod22Column() As DataColumn
            Get
                Return dcVarAumCod22
            End Get
        End Property

        Public ReadOnly Property VarAumVal22Column() As DataColumn
            Get
                Return dcVarAumVal22
            End Get
        End Property

        Public ReadOnly Property VarAumCod24Column() As DataColumn
            Get
                Return dcVarAumCod24
            End Get
        End Property

        Public ReadOnly Property VarAumVal24Column() As DataColumn
            Get
                Return dcVarAumVal24
            End Get
        End Property

        Public ReadOnly Property VarAumCod25Column() As DataColumn
            Get
                Return dcVarAumCod25
            End Get
        End Property

        Public ReadOnly Property VarAumVal25Column() As DataColumn
            Get
                Return dcVarAumVal25
            End Get
        End Property

        Public ReadOnly Property VarAumCod26Column() As DataColumn
            Get
                Return dcVarAumCod26
            End Get
        End Property

        Public ReadOnly Property VarAumVal26Column() As DataColumn
            Get
                Return dcVarAumVal26
            End Get
        End Property

        Public ReadOnly Property VarAumCod99Column() As DataColumn
            Get
                Return dcVarAumCod99
            End Get
        End Property

        Public ReadOnly Property AV_ImpEstereC2Column() As DataColumn
            Get
                Return dcAV_ImpEstereC2
            End Get
        End Property

        Public ReadOnly Property AltreSpPiuEsDedColumn() As DataColumn
            Get
                Return dcAltreSpPiuEsDed
            End Get
        End Property

        Public ReadOnly Property AltreSpDedRicaviColumn() As DataColumn
            Get
                Return dcAltreSpDedRicavi
            End Get
        End Property

        Public ReadOnly Property DeduzioneCarburantiColumn() As DataColumn
            Get
                Return dcDeduzioneCarburanti
            End Get
        End Property

        ''' <summary>
        ''' The G41 columns form their own group, and the period columns are declared from Periodo5
        ''' down to Periodo1. Each property still returns its own field, so the number in the name,
        ''' not the order here, identifies the period.
        ''' </summary>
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

        Public ReadOnly Property SpManutCompColumn() As DataColumn
            Get
                Return dcSpManutComp
            End Get
        End Property

        Public ReadOnly Property SpManutDedEsColumn() As DataColumn
            Get
                Return dcSpManutDedEs
            End Get
        End Property

        Public ReadOnly Property PatentBox_c2Column() As DataColumn
            Get
                Return dcPatentBox_c2
            End Get
        End Property

        Public ReadOnly Property DocumentazioneColumn() As DataColumn
            Get
                Return dcDocumentazione
            End Get
        End Property

        ''' <summary>
        ''' This is the one VarDim value column outside the numbered pairs above: it has a combined
        ''' number and no code column of its own.
        ''' </summary>
        Public ReadOnly Property VarDimVal28_29_IresColumn() As DataColumn
            Get
                Return dcVarDimVal28_29_Ires
            End Get
        End Property

        Public ReadOnly Property EsNaviPescaC3Column() As DataColumn
            Get
                Return dcEsNaviPescaC3
            End Get
        End Property

        Public ReadOnly Property NaviRegrIntColumn() As DataColumn
            Get
                Return dcNaviRegrInt
            End Get
        End Property

        Public ReadOnly Property ReddEsteroColumn() As DataColumn
            Get
                Return dcReddEstero
            End Get
        End Property

        Public ReadOnly Property ReddEstero_IresColumn() As DataColumn
            Get
                Return dcReddEstero_Ires
            End Get
        End Property

        Public ReadOnly Property ReddEsodatiColumn() As DataColumn
            Get
                Return dcReddEsodati
            End Get
        End Property

        Public ReadOnly Property NaviCrocieraColumn() As DataColumn
            Get
                Return dcNaviCrociera
            End Get
        End Property

        Public ReadOnly Property ReddAttTrasfColumn() As DataColumn
            Get
                Return dcReddAttTrasf
            End Get
        End Property

        Public ReadOnly Property ErogLib_c2_FlagColumn() As DataColumn
            Get
                Return dcErogLib_c2_Flag
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the fourth value FindByKey passes to Rows.Find, after ChiavePadre,
        ''' ChiaveCustom and ChiaveMov, so it is matched against the fourth primary key column.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Count reads Rows.Count on each call, so it is 0 for an empty table. It also counts every
        ''' row still in the collection, including rows marked Deleted whose changes are not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
			Get
				Return Rows.Count
			End Get
		End Property
		
		''' <summary>
		''' The base Clone copies the schema and constraints but no rows, and the copy holds new
		''' column objects. Calling InitVars on the copy before returning it is what ties the copy's
		''' column properties to its own columns rather than to this table's.
		''' </summary>
		Public Overloads Overrides Function Clone() As DataTable
			' CType throws InvalidCastException if the base Clone returns any other table type, so
			' this relies on the base creating an instance of the same class.
			Dim cln As _740_004DataTable = CType(MyBase.Clone,_740_004DataTable)
			cln.InitVars
			Return cln
		End Function
		
		''' <summary>
		''' The index is zero-based into Rows, and a negative or too large index throws
		''' IndexOutOfRangeException. The returned DataRow narrows to _740_004Row at run time, which
		''' succeeds because NewRowFromBuilder creates the rows of this table.
		''' </summary>
		Public Default ReadOnly Property Item(index As  Integer) As _740_004Row
			Get
				Return Rows(index)
			End Get
		End Property
		
		''' <summary>
		''' NewRow builds a detached row that carries the table's schema and column defaults,
		''' created through NewRowFromBuilder. The row is not in Rows until Add_740_004Row is
		''' called, so Count does not change and FindByKey cannot see it before then.
		''' </summary>
		Public Function New_740_004Row() As _740_004Row
			Return CType(NewRow,_740_004Row)
		End Function
		
		''' <summary>
		''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
		''' so no pending deletion stays behind for GetChanges.
		''' </summary>
		Public Sub Remove_740_004Row(row as _740_004Row)
			Rows.Remove(row)
		End Sub
		
		''' <summary>
		''' Rows.Add attaches a detached row of this table and enforces the table's constraints at
		''' that moment. Adding the same row twice, or a row that belongs to another table, throws
		''' ArgumentException, and a duplicate primary or unique key throws ConstraintException.
		''' </summary>
		Public Sub Add_740_004Row(row as _740_004Row) 
			Rows.Add(row)
		End Sub
		
		''' <summary>
		''' Lets For Each run straight over the table. Items come back typed as Object, so callers
		''' cast them, and each one is a _740_004Row because this table creates its rows through
		''' NewRowFromBuilder.
		''' </summary>
		Public Function GetEnumerator() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
		    Return Rows.GetEnumerator
		End Function
		
		''' <summary>
		''' DataTable calls this override whenever it needs a new row, whether from NewRow, from
		''' loading or from importing, so the rows of this table are _740_004Row. The builder goes
		''' straight to the row constructor, which caches the typed table.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
			Return New _740_004Row(builder)
		End Function
		
		''' <summary>
		''' Tells the base class which row type this table holds; it uses this when it creates row
		''' arrays, such as the ones Select returns, so those arrays can be cast to _740_004Row
		''' arrays.
		''' </summary>
		Protected Overrides Function GetRowType() As Type
			Return GetType(_740_004Row)
		End Function

        ''' <summary>
        ''' Rows.Find matches the four values against the primary key columns in the order
        ''' ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc. For example,
        ''' FindByKey("P","C","M","1") returns a row only if all four cells equal those strings; a
        ''' row that differs only by Sys_NumArc "2" is not returned. Find returns Nothing when no
        ''' row matches, throws MissingPrimaryKeyException if the table has no primary key, and
        ''' throws ArgumentException if the key does not have exactly four columns.
        ''' </summary>
        Public Function FindByKey(ChiavePadre as String, ChiaveCustom as String, ChiaveMov as String, Sys_NumArc as String) As _740_004Row
			Return rows.Find(new Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc})
		End Function
	End Class

	<System.Diagnostics.DebuggerStepThrough>
	Partial Public Class _740_004Row
		Inherits DataRowBase
	
		''' <summary>
		''' Friend keeps code outside the assembly from building rows directly, so those callers
		''' obtain rows through New_740_004Row or the table's own row creation.
		''' </summary>
		Friend Sub New(rb As DataRowBuilder)
			MyBase.New(rb)
            ' The base constructor has already set Table from the builder, even while the row is
            ' detached, so this cast is valid here. A DataRow belongs to one table for its whole
            ' life, so caching the cast once serves every property of the row.
            dt740_004 = CType(Table,_740_004DataTable)
		End Sub

        Public Property FLAG() As String
            Get
                ' The getters read the raw field, pass it to GetFieldString and then write the
                ' same variable back into the row only when it no longer matches the cell. A
                ' plain read is therefore no column assignment and raises no column change
                ' events. Whatever value ob holds after the helper call is what the row holds
                ' afterwards.
                Dim ob As Object = Me(dt740_004.FLAGColumn)
                Dim ret As String = GetFieldString(ob, dt740_004.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(dt740_004.FLAGColumn), ob) Then Me(dt740_004.FLAGColumn) = ob
                Return ret
            End Get
            Set
                ' Each setter reads the current cell, lets SetField work on that value, the new
                ' value and the column name, and then stores whatever ob holds. The store is
                ' unconditional, so every set goes through the DataRow indexer, with its type
                ' conversion and column change events, even when the value does not change.
                Dim ob As Object = Me(dt740_004.FLAGColumn)
                SetField(ob, value, dt740_004.FLAGColumn.ColumnName)
                Me(dt740_004.FLAGColumn) = ob
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim ob As Object = Me(dt740_004.DatVarColumn)
                Dim ret As String = GetFieldString(ob, dt740_004.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(dt740_004.DatVarColumn), ob) Then Me(dt740_004.DatVarColumn) = ob
                Return ret
            End Get
            Set
                Dim ob As Object = Me(dt740_004.DatVarColumn)
                SetField(ob, value, dt740_004.DatVarColumn.ColumnName)
                Me(dt740_004.DatVarColumn) = ob
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim ob As Object = Me(dt740_004.OraVarColumn)
                Dim ret As String = GetFieldString(ob, dt740_004.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(dt740_004.OraVarColumn), ob) Then Me(dt740_004.OraVarColumn) = ob
                Return ret
            End Get
            Set
                Dim ob As Object = Me(dt740_004.OraVarColumn)
                SetField(ob, value, dt740_004.OraVarColumn.ColumnName)
                Me(dt740_004.OraVarColumn) = ob
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim ob As Object = Me(dt740_004.FlagEditColumn)
                Dim ret As String = GetFieldString(ob, dt740_004.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(dt740_004.FlagEditColumn), ob) Then Me(dt740_004.FlagEditColumn) = ob
                Return ret
            End Get
            Set
                Dim ob As Object = Me(dt740_004.FlagEditColumn)
                SetField(ob, value, dt740_004.FlagEditColumn.ColumnName)
                Me(dt740_004.FlagEditColumn) = ob
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and ChiaveMov are the first three parts of the key that
        ''' FindByKey searches. Changing one of them on an attached row changes which FindByKey call
        ''' finds that row, and if the change makes the key equal to another row's key, the indexer
        ''' throws ConstraintException.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Dim ob As Object = Me(dt740_004.ChiavePadreColumn)
                Dim ret As String = GetFieldString(ob, dt740_004.ChiavePadreColumn.ColumnName)
                If Not Object.Equals(Me(dt740_004.ChiavePadreColumn), ob) Then Me(dt740_004.ChiavePadreColumn) = ob
                Return ret
            End Get
            Set
                Dim ob As Object = Me(dt740_004.ChiavePadreColumn)
                SetField(ob, value, dt740_004.ChiavePadreColumn.ColumnName)
                Me(dt740_004.ChiavePadreColumn) = ob
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim ob As Object = Me(dt740_004.ChiaveCustomColumn)
                Dim ret As String = GetFieldString(ob, dt740_004.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(dt740_004.ChiaveCustomColumn), ob) Then Me(dt740_004.ChiaveCustomColumn) = ob
                Return ret
            End Get
            Set
                Dim ob As Object = Me(dt740_004.ChiaveCustomColumn)
                SetField(ob, value, dt740_004.ChiaveCustomColumn.ColumnName)
                Me(dt740_004.ChiaveCustomColumn) = ob
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Dim ob As Object = Me(dt740_004.ChiaveMovColumn)
                Dim ret As String = GetFieldString(ob, dt740_004.ChiaveMovColumn.ColumnName)
                If Not Object.Equals(Me(dt740_004.ChiaveMovColumn), ob) Then Me(dt740_004.ChiaveMovColumn) = ob
                Return ret
            End Get
            Set
                Dim ob As Object = Me(dt740_004.ChiaveMovColumn)
                SetField(ob, value, dt740_004.ChiaveMovColumn.ColumnName)
                Me(dt740_004.ChiaveMovColumn) = ob
            End Set
        End Property

        ''' <summary>
        ''' Short properties read through GetFieldShort instead of GetFieldString but follow the
        ''' same read, compare and write-back steps, and their setters pass the Short straight to
        ''' SetField.
        ''' </summary>
        Public Property Provenienza() As Short
            Get
                Dim ob As Object = Me(dt740_004.ProvenienzaColumn)
                Dim ret As Short = GetFieldShort(ob, dt740_004.ProvenienzaColumn.ColumnName)
                If Not Object.Equals(Me(dt740_004.ProvenienzaColumn), ob) Then Me(dt740_004.ProvenienzaColumn) = ob
                Return ret
            End Get
            Set
                Dim ob As Object = Me(dt740_004.ProvenienzaColumn)
                SetField(ob, value, dt740_004.ProvenienzaColumn.ColumnName)
                Me(dt740_004.ProvenienzaColumn) = ob
            End Set
        End Property

        Public Property UnicoStp() As String
            Get
                Dim ob As Object = Me(dt740_004.UnicoStpColumn)
                Dim ret As String = GetFieldString(ob, dt740_004.UnicoStpColumn.ColumnName)
                If Not Object.Equals(Me(dt740_004.UnicoStpColumn), ob) Then Me(dt740_004.UnicoStpColumn) = ob
                Return ret
            End Get
            Set
                Dim ob As Object = Me(dt740_004.UnicoStpColumn)
                SetField(ob, value, dt740_004.UnicoStpColumn.ColumnName)
                Me(dt740_004.UnicoStpColumn) = ob
            End Set
        End Property

        Public Property Calc_G() As Short
            Get
                Dim ob As Object = Me(dt740_004.Calc_GColumn)
                Dim ret As Short = GetFieldShort(ob, dt740_004.Calc_GColumn.ColumnName)
                If Not Object.Equals(Me(dt740_004.Calc_GColumn), ob) Then Me(dt740_004.Calc_GColumn) = ob
                Return ret
            End Get
            Set
                ' This is a substring test on "0|1", not a split list. Because value is a Short,
                ' its text holds only digits and an optional minus sign, so only 0 and 1 pass. For
                ' example, 1 gives "1", which is found, so the set goes ahead; 10 gives "10",
                ' which does not occur in "0|1", and 2 and -1 fail the same way.
                If Not "0|1".Contains(value.ToString) Then
                    ' A rejected value shows a modal message box naming the value, then leaves the
                    ' property before the cell is read or written. The row keeps its old value, no
                    ' column event is raised, and the caller receives no exception.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_G della tabella 740_004", value.ToString))
                    Exit Property
                End If
                Dim ob As Object = Me(dt740_004.Calc_GColumn)
                SetField(ob, value, dt740_004.Calc_GColumn.ColumnName)
                Me(dt740_004.Calc_GColumn) = ob
            End Set
        End Property

        Public Property CodifOld() As String
            Get
                Dim ob As Object = Me(dt740_004.CodifOldColumn)
                Dim ret As String = GetFieldString(ob, dt740_004.CodifOldColumn.ColumnName)
                If Not Object.Equals(Me(dt740_004.CodifOldColumn), ob) Then Me(dt740_004.CodifOldColumn) = ob
                Return ret
            End Get
            Set
                Dim ob As Object = Me(dt740_004.CodifOldColumn)
                SetField(ob, value, dt740_004.CodifOldColumn.ColumnName)
                Me(dt740_004.CodifOldColumn) = ob
            End Set
        End Property

        Public Property CausaEsclPar() As Short
            Get
                Dim ob As Object = Me(dt740_004.CausaEsclParColumn)
                Dim ret As Short = GetFieldShort(ob, dt740_004.CausaEsclParColumn.ColumnName)
                If Not Object.Equals(Me(dt740_004.CausaEsclParColumn), ob) Then Me(dt740_004.CausaEsclParColumn) = ob
                Return ret
            End Get
            Set
                ' Unlike Calc_G, this setter and the Provenienza setter make no allowed-value
                ' check and accept any Short.
                Dim ob As Object = Me(dt740_004.CausaEsclParColumn)
                SetField(ob, value, dt740_004.CausaEsclParColumn.ColumnName)
                Me(dt740_004.CausaEsclParColumn) = ob
            End Set
        End Property

        Public Property DatCessAtt() As String
            Get
                Dim ob As Object = Me(dt740_004.DatCessAttColumn)
                Dim ret As String = GetFieldString(ob, dt740_004.DatCessAttColumn.ColumnName)
                If Not Object.Equals(Me(dt740_004.DatCessAttColumn), ob) Then Me(dt740_004.DatCessAttColumn) = ob
                Return ret
            End Get
            Set
                Dim ob As Object = Me(dt740_004.DatCessAttColumn)
                SetField(ob, value, dt740_004.DatCessAttColumn.ColumnName)
                Me(dt740_004.DatCessAttColumn) = ob
            End Set
        End Property

        Public Property BarArt() As String
            Get
                Dim ob As Object = Me(dt740_004.BarArtColumn)
                Dim ret As String = GetFieldString(ob, dt740_004.BarArtColumn.ColumnName)
                If Not Object.Equals(Me(dt740_004.BarArtColumn), ob) Then Me(dt740_004.BarArtColumn) = ob
                Return ret
            End Get
            Set
                Dim ob As Object = Me(dt740_004.BarArtColumn)
                SetField(ob, value, dt740_004.BarArtColumn.ColumnName)
                Me(dt740_004.BarArtColumn) = ob
            End Set
        End Property

        Public Property SocAgricola() As String
            Get
                Dim ob As Object = Me(dt740_004.SocAgricolaColumn)
                Dim ret As String = GetFieldString(ob, dt740_004.SocAgricolaColumn.ColumnName)
                If Not Object.Equals(Me(dt740_004.SocAgricolaColumn), ob) Then Me(dt740_004.SocAgricolaColumn) = ob
                Return ret
            End Get
            Set
                Dim ob As Object = Me(dt740_004.SocAgricolaColumn)
                SetField(ob, value, dt740_004.SocAgricolaColumn.ColumnName)
                Me(dt740_004.SocAgricolaColumn) = ob
            End Set
        End Property

        Public Property Att1094() As String
            Get
                Dim ob As Object = Me(dt740_004.Att1094Column)
                Dim ret As String = GetFieldString(ob, dt740_004.Att1094Column.ColumnName)
                If Not Object.Equals(Me(dt740_004.Att1094Column), ob) Then Me(dt740_004.Att1094Column) = ob
                Return ret
            End Get
            Set
                Dim ob As Object = Me(dt740_004.Att1094Column)
                SetField(ob, value, dt740_004.Att1094Column.ColumnName)
                Me(dt740_004.Att1094Column) = ob
            End Set
        End Property

        Public Property AzCong() As String
            Get
                Dim ob As Object = Me(dt740_004.AzCongColumn)
                Dim ret As String = GetFieldString(ob, dt740_004.AzCongColumn.ColumnName)
                If Not Object.Equals(Me(dt740_004.AzCongColumn), ob) Then Me(dt740_004.AzCongColumn) = ob
                Return ret
            End Get
            Set
                Dim ob As Object = Me(dt740_004.AzCongColumn)
                SetField(ob, value, dt740_004.AzCongColumn.ColumnName)
                Me(dt740_004.AzCongColumn) = ob
            End Set
        End Property

        Public Property ImpFam() As String
            Get
                Dim ob As Object = Me(dt740_004.ImpFamColumn)
                Dim ret As String = GetFieldString(ob, dt740_004.ImpFamColumn.ColumnName)
                If Not Object.Equals(Me(dt740_004.ImpFamColumn), ob) Then Me(dt740_004.ImpFamColumn) = ob
                Return ret
            End Get
            Set
                Dim ob As Object = Me(dt740_004.ImpFamColumn)
                SetField(ob, value, dt740_004.ImpFamColumn.ColumnName)
                Me(dt740_004.ImpFamColumn) = ob
            End Set
        End Property

		''' <summary>
		''' This is the only Decimal column handled here. The parameterless getter calls GetFieldDec
		''' with False, so it returns the same result as QuotaImpresa(False).
		''' </summary>
		Public Property QuotaImpresa() As decimal
			Get
                Dim ob As Object = Me(dt740_004.QuotaImpresaColumn)
                Dim ret As Decimal = GetFieldDec(ob, dt740_004.QuotaImpresaColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_004.QuotaImpresaColumn), ob) Then Me(dt740_004.QuotaImpresaColumn) = ob
                Return ret
			End Get
			Set
                Dim ob As Object = Me(dt740_004.QuotaImpresaColumn)
                SetField(ob, Value, dt740_004.QuotaImpresaColumn.ColumnName)
                Me(dt740_004.QuotaImpresaColumn) = ob
			End Set
        End Property


        ''' <summary>
        ''' This overload differs from the parameterless property only by passing bolNegative
        ''' through to GetFieldDec. It has no setter, so writes go through the parameterless
        ''' property; VB picks between the two by argument count.
        ''' </summary>
        Public ReadOnly Property QuotaImpresa(bolNegative As Boolean) As Decimal
            Get
                Dim ob As Object = Me(dt740_004.QuotaImpresaColumn)
                Dim ret As Decimal = GetFieldDec(ob, dt740_004.QuotaImpresaColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_004.QuotaImpresaColumn), ob) Then Me(dt740_004.QuotaImpresaColumn) = ob
                Return ret
			End Get
		End Property

        
    End Class

End Class
